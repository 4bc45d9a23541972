''' <summary>
''' Edits one Tipo_local_ventas_portas_HS3 record as a selectable row of text boxes for its sNome,
''' its dSupUtil, its computed dSupMinimaHS3 and its dSupMinimaProyecto. Assigning Elemento fills
''' the boxes. The TextChanged handlers then check each edit and write it back into the held record.
''' They recompute dSupMinimaHS3 as one twentieth of dSupUtil and show the warning control whenever
''' dSupMinimaProyecto falls below it. Evento_modificouse reports edits and is held back while
''' Cargando_datos is True, and focus on the control or any box selects the row.
''' </summary>
Public Class Control_local_ventas_portas_HS3_datos

    Public Event Evento_elemento_seleccionado(ByVal c_r As Control_local_ventas_portas_HS3_datos)
    Public Event Evento_modificouse(ByVal c_r As Control_local_ventas_portas_HS3_datos)
    Private _elemento As Tipos_de_datos.Estructuras.Tipo_local_ventas_portas_HS3
    ''' <summary>
    ''' True while Cargar_datos_elemento fills the boxes, so the TextChanged handlers still update
    ''' the record but raise no Evento_modificouse.
    ''' </summary>
    Public Cargando_datos As Boolean = False
    Public Property Elemento() As Tipos_de_datos.Estructuras.Tipo_local_ventas_portas_HS3
        Get
            Return _elemento
        End Get
        Set(ByVal value As Tipos_de_datos.Estructuras.Tipo_local_ventas_portas_HS3)
            _elemento = value
            ' Every assignment reloads all boxes from the new record and recomputes the HS3
            ' minimum and the warning.
            Cargar_datos_elemento()
        End Set
    End Property
    Private _txt_01_readonly As Boolean = False
    Public Property Txt_01_readonly() As Boolean
        Get
            Return _txt_01_readonly
        End Get
        Set(ByVal value As Boolean)
            _txt_01_readonly = value
            ' Only Txt_01 and Txt_02 are locked or unlocked; Txt_03 and Txt_04 keep their state.
            ' Locked boxes get a grey-blue background instead of white.
            If value = True Then
                Txt_01.ReadOnly = True
                Txt_01.BackColor = Color.FromArgb(226, 236, 242)
                Txt_02.ReadOnly = True
                Txt_02.BackColor = Color.FromArgb(226, 236, 242)
            Else
                Txt_01.ReadOnly = False
                Txt_01.BackColor = Color.White
                Txt_02.ReadOnly = False
                Txt_02.BackColor = Color.White
            End If
        End Set
    End Property
    ''' <summary>
    ''' The getter reads the record but the setter only writes the box; sNome is updated afterwards
    ''' by Txt_01_TextChanged.
    ''' </summary>
    Public Property Texto_01() As String
        Get
            Return _elemento.sNome
        End Get
        Set(ByVal value As String)
            Txt_01.Text = value
        End Set
    End Property
    Public Property Texto_02() As Double
        Get
            Return _elemento.dSupUtil
        End Get
        Set(ByVal value As Double)
            Try
                ' The pattern shows at most two decimals with the culture's separator, so 12.345
                ' shows as 12.35. Txt_02_TextChanged then parses this rounded text back into
                ' dSupUtil.
                Txt_02.Text = Format(value, "########0.##")
            Catch ex As Exception

            End Try
        End Set
    End Property
    Public Property Texto_03() As Double
        Get
            Return _elemento.dSupMinimaHS3
        End Get
        Set(ByVal value As Double)
            Try
                ' Display only: no handler here reads Txt_03 back into the record.
                Txt_03.Text = Format(value, "########0.##")
            Catch ex As Exception

            End Try
        End Set
    End Property

    Public Property Texto_04() As Double
        Get
            Return _elemento.dSupMinimaProyecto
        End Get
        Set(ByVal value As Double)
            Try
                Txt_04.Text = Format(value, "########0.##")
            Catch ex As Exception

            End Try
        End Set
    End Property

    Private _posicion As Integer
    Public Property Posicion() As Integer
        Get
            Return _posicion
        End Get
        Set(ByVal value As Integer)
            ' Only stored; nothing in this class reads it.
            _posicion = value
        End Set
    End Property

    Private _Color_seleccionado As Color = Color.FromArgb(92, 120, 143)
    Public Property Color_Seleccionado() As Color
        Get
            Return _Color_seleccionado
        End Get
        Set(ByVal value As Color)
            _Color_seleccionado = value
        End Set
    End Property

    Private _Color_no_seleccionado As Color = Color.White
    Public Property Color_No_Seleccionado() As Color
        Get
            Return _Color_no_seleccionado
        End Get
        Set(ByVal value As Color)
            _Color_no_seleccionado = value
        End Set
    End Property
    Private _Seleccionado As Boolean = False
    Public Property Seleccionado() As Boolean
        Get
            Return _Seleccionado
        End Get
        Set(ByVal value As Boolean)
            ' Only a real change of state acts, so setting the current value again does nothing.
            ' The selection event is raised on selecting but not on deselecting, and the warning's
            ' CorDeFondo is kept equal to the row background.
            If value = True And _Seleccionado = False Then
                Me.BackColor = _Color_seleccionado
                _Seleccionado = value
                Control_advertencia.CorDeFondo = Me.BackColor
                RaiseEvent Evento_elemento_seleccionado(Me)
            ElseIf value = False And _Seleccionado = True Then
                Me.BackColor = _Color_no_seleccionado
                _Seleccionado = value
                Control_advertencia.CorDeFondo = Me.BackColor
            End If
        End Set
    End Property

    Public Property Mensaxe_de_advertencia() As String
        Get
            Return Control_advertencia.mensaxe
        End Get
        Set(ByVal value As String)
            Control_advertencia.mensaxe = value
        End Set
    End Property
    Public Property Mostrar_advertencia() As Boolean
        Get
            Return Control_advertencia.Visible
        End Get
        Set(ByVal value As Boolean)
            ' Comparar_minimo overrides this on the next surface change or reload, so a value set
            ' here lasts only until then.
            Control_advertencia.Visible = value
        End Set
    End Property

    Private _identificador_do_mensaxe As String
    Public Property Identificador_do_mensaxe() As String
        Get
            Return _identificador_do_mensaxe
        End Get
        Set(ByVal value As String)
            _identificador_do_mensaxe = value
        End Set
    End Property

    Public Sub New()

        ' Llamada necesaria para el Diseñador de Windows Forms.
        InitializeComponent()
        ' Matches the initial False of _Seleccionado, so the row starts in the unselected colour.
        Me.BackColor = _Color_no_seleccionado

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
    End Sub
    Private Sub Cargar_datos_elemento()
        ' Set before the Texto assignments, because each of them can fire a TextChanged handler
        ' that checks this flag.
        Cargando_datos = True
        Texto_01 = _elemento.sNome
        ' Txt_03 is not loaded here. It is filled through Calcular_minimo_HS3, which runs
        ' after the boxes are loaded.
        Texto_02 = _elemento.dSupUtil
        Texto_04 = _elemento.dSupMinimaProyecto
        ' The Texto setters fire TextChanged only when the box text actually changes. This call
        ' makes sure Txt_03 and the warning are refreshed even when the boxes already held these
        ' values.
        Calcular_minimo_HS3()
        Cargando_datos = False
    End Sub
    Private Sub Txt_01_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_01.TextChanged
        ' Runs before the loading check, so sNome follows the box both while loading and on user
        ' edits.
        _elemento.sNome = Txt_01.Text
        If Cargando_datos = False Then
            RaiseEvent Evento_modificouse(Me)
        End If
    End Sub
    Private Sub Txt_02_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_02.TextChanged
        Dim valor As Double
        Try
            ' Dots are turned into the culture's decimal separator so that a dot typed as the
            ' decimal point still parses under a culture whose decimal separator is a comma.
            valor = Double.Parse(Txt_02.Text.Replace(".", Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator))
        Catch ex As Exception
            ' Unparsable text, such as an empty box, is replaced by the last accepted value. That
            ' assignment fires this handler again with the restored text.
            Txt_02.Text = Format(_elemento.dSupUtil, "#########0.##")
            Exit Sub
        End Try
        ' Zero and negative values are rejected in the same way, so an edit here never stores a
        ' value of zero or below.
        If valor > 0 Then
            _elemento.dSupUtil = valor
        Else
            Txt_02.Text = Format(_elemento.dSupUtil, "#########0.##")
            Exit Sub
        End If
        ' The HS3 minimum and the warning follow every accepted change of the useful surface.
        Calcular_minimo_HS3()
        If Cargando_datos = False Then
            RaiseEvent Evento_modificouse(Me)
        End If
    End Sub
    Private Sub Txt_04_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_04.TextChanged
        Dim valor As Double
        Try
            ' Uses the same parsing and rejection rules as Txt_02. An accepted value only reruns
            ' the comparison, since it does not feed the HS3 minimum.
            valor = Double.Parse(Txt_04.Text.Replace(".", Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator))
        Catch ex As Exception
            Txt_04.Text = Format(_elemento.dSupMinimaProyecto, "#########0.##")
            Exit Sub
        End Try
        If valor > 0 Then
            _elemento.dSupMinimaProyecto = valor
        Else
            Txt_04.Text = Format(_elemento.dSupMinimaProyecto, "#########0.##")
            Exit Sub
        End If
        Comparar_minimo()
        If Cargando_datos = False Then
            RaiseEvent Evento_modificouse(Me)
        End If
    End Sub
    Private Sub Calcular_minimo_HS3()
        If _elemento.dSupUtil > 0 Then
            ' For example, a dSupUtil of 150 gives a dSupMinimaHS3 of 7.5.
            _elemento.dSupMinimaHS3 = _elemento.dSupUtil / 20
        Else
            _elemento.dSupMinimaHS3 = 0
        End If
        Texto_03 = _elemento.dSupMinimaHS3
        Comparar_minimo()
    End Sub
    Private Sub Comparar_minimo()
        ' The test is strictly below: with an HS3 minimum of 7.5, a project value of 6 shows the
        ' warning and 7.5 hides it.
        If _elemento.dSupMinimaProyecto < _elemento.dSupMinimaHS3 Then
            Control_advertencia.Visible = True
        Else
            Control_advertencia.Visible = False
        End If
    End Sub

    Private Sub Me_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.GotFocus
        ' Focus on the control itself or on any of its four boxes selects the row. The
        ' Seleccionado setter ignores repeat selections, so the event fires once.
        Seleccionado = True
    End Sub

    Private Sub Txt_01_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_01.GotFocus
        Seleccionado = True
    End Sub
    Private Sub Txt_02_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_02.GotFocus
        Seleccionado = True
    End Sub
    Private Sub Txt_03_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_03.GotFocus
        Seleccionado = True
    End Sub
    Private Sub Txt_04_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_04.GotFocus
        Seleccionado = True
    End Sub

End Class
