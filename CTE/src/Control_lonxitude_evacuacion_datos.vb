' A user control that shows one room's evacuation-route data and edits its two project lengths,
' comparing each against the DB-SI maximum. Assigning Recinto copies the record into the text
' boxes. The TextChanged handlers that this load fires run while a loading flag is set, so they do
' not mark the data as modified. A later edit is parsed back into the held record, which sets
' Modificado, raises a change event and refreshes the warning. Focus on the control or any of its
' text boxes selects it, which swaps its background colour and raises a selection event.
Option Strict Off
Option Explicit On
Imports Tipos_de_datos.Estructuras
Imports Idiomas.IdiomasUtilidades
Public Class Control_lonxitude_evacuacion_datos

#Region "Declaracion de eventos"
    ''' <summary>
    ''' Raised only when the parsed maximum project length differs from the stored one.
    ''' </summary>
    Public Event Evento_Cambiou_a_lonxitude(ByVal ctrl_recinto As Control_lonxitude_evacuacion_datos)
    Public Event Evento_Control_seleccionado(ByVal ctrl_recinto As Control_lonxitude_evacuacion_datos)
    ''' <summary>
    ''' Raised only when the room has more than one exit and the parsed two-route project length
    ''' differs from the stored one.
    ''' </summary>
    Public Event Evento_cambiou_a_lonxitude_dos_percorridos(ByVal ctrl_recinto As Control_lonxitude_evacuacion_datos)
#End Region

    Public Property idioma() As Idiomas.IdiomasUtilidades.Idiomas
        Get
            Return _idioma
        End Get
        Set(ByVal Value As Idiomas.IdiomasUtilidades.Idiomas)
            _idioma = Value
        End Set
    End Property
    Public Property Recinto() As Tipos_de_datos.Estructuras.Recinto_novo
        Get
            Return _recinto
        End Get
        Set(ByVal Value As Tipos_de_datos.Estructuras.Recinto_novo)
            ' The flag must be set before Cargar_recinto runs, because filling the text boxes
            ' fires their TextChanged handlers. Those handlers then update and compare the record
            ' without setting _modificado.
            _cargando_datos = True
            _recinto = Value
            Cargar_recinto(Value)
            _cargando_datos = False
        End Set
    End Property


    Public property Posicion as Integer
        get 
            Return _posicion
        End Get
        Set(ByVal Value As Integer)
            _posicion = Value
        End Set
    End property

    ''' <summary>
    ''' Reads and writes the held record directly, so it must not be used before Recinto has been
    ''' assigned.
    ''' </summary>
    Public Property ID_recinto() As Integer
        Get
            Return _recinto.ID_recinto
        End Get
        Set(ByVal Value As Integer)
            _recinto.ID_recinto = Value
        End Set
    End Property


    Public Property Seleccionado() As Boolean
        Get
            Return _seleccionado
        End Get
        Set(ByVal Value As Boolean)
            ' The selection event is raised only on a change from unselected to selected.
            ' Deselecting changes the colours but raises nothing, and setting the same value again
            ' changes nothing.
            If Value And _seleccionado = False Then
                Me.BackColor = _color_seleccionado
                control_advertencia_01.CorDeFondo = _color_seleccionado
                _seleccionado = Value
                RaiseEvent Evento_Control_seleccionado(Me)
            ElseIf Not (Value) And _seleccionado Then
                Me.BackColor = _color_de_fondo
                control_advertencia_01.CorDeFondo = _color_de_fondo
                _seleccionado = Value
            End If
            ' Keeps the warning's background in step with the control's current colour, even when
            ' neither branch ran.
            control_advertencia_01.CorDeFondo = Me.BackColor
        End Set
    End Property

    Public Property color_de_fondo() As Color
        Get
            Return _color_de_fondo
        End Get
        Set(ByVal Value As Color)
            _color_de_fondo = Value
        End Set
    End Property
    Public Property color_seleccionado() As Color
        Get
            Return _color_seleccionado
        End Get
        Set(ByVal Value As Color)
            _color_seleccionado = Value
        End Set
    End Property

    Public Property Modificado() As Boolean
        Get
            Return _modificado
        End Get
        Set(ByVal value As Boolean)
            _modificado = value
        End Set
    End Property

    Private _recinto As Recinto_novo
    ''' <summary>
    ''' Starts at -1 and is only read or written through Posicion.
    ''' </summary>
    Private _posicion As Integer = -1
    ' Esta variable indicará si o control está ou non seleccionado.
    Private _seleccionado As Boolean = False
    ' Correspondencia da cor de fondo co estado seleccionado.
    Private _color_seleccionado As Color = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))

    Private _color_de_fondo As Color = Color.White
    Private _idioma As Idiomas.IdiomasUtilidades.Idiomas = Idiomas.IdiomasUtilidades.Idiomas.espanol

    Private _color_Readonly As Color = Color.FromArgb(226, 236, 242)
    Private _color_no_Readonly As Color = Color.White

    Private _modificado As Boolean = False

    ''' <summary>
    ''' True only inside the Recinto setter, which stops the load's own TextChanged events from
    ''' counting as user edits.
    ''' </summary>
    Private _cargando_datos As Boolean = False
    ''' <summary>
    ''' Entering any listed text box selects this control. An already selected control is left
    ''' alone, so the selection event is not raised again.
    ''' </summary>
    Private Sub control_datos_densidade_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.GotFocus, Txt_nome_recinto.GotFocus, Txt_lonx_max_proxecto.GotFocus, Txt_lonx_max_DBSI.GotFocus, Txt_l_recorridos_DBSI.GotFocus, Txt_l_recorridos_proxecto.GotFocus, Txt_num_saidas.GotFocus, Txt_mini_uso_vivenda.GotFocus
        If Not (_seleccionado) Then Seleccionado = True
    End Sub
    Private Sub Cargar_recinto(ByVal r As Recinto_novo)
        Txt_nome_recinto.Text = r.Nome_recinto
        Txt_mini_uso_vivenda.Text = r.sRecinto_mini_uso
        ' With Option Strict Off, each number is turned into text in the current culture, so 25.5
        ' shows as "25,5" under a comma-decimal culture.
        Txt_lonx_max_DBSI.Text = r.dRecinto_lonxitude_max_DBSI
        Txt_lonx_max_proxecto.Text = r.dRecinto_lonxitude_max_proxecto
        Txt_num_saidas.Text = r.iNumero_de_salidas
        ' With exactly one exit, the two-route boxes are hidden and their text is left as it was.
        ' With zero or fewer exits, neither branch runs, so their visibility and text stay
        ' unchanged.
        If r.iNumero_de_salidas = 1 Then
            Txt_l_recorridos_DBSI.Visible = False
            Txt_l_recorridos_proxecto.Visible = False
        ElseIf r.iNumero_de_salidas > 1 Then
            Txt_l_recorridos_DBSI.Visible = True
            Txt_l_recorridos_proxecto.Visible = True
            Txt_l_recorridos_DBSI.Text = r.dRecinto_lonxitude_max_dos_recorridos_DBSI
            Txt_l_recorridos_proxecto.Text = r.dRecinto_lonxitude_max_dos_recorridos_proxecto
        End If
        ' Runs even when the load triggered no TextChanged, for example when the new text equals
        ' the old text.
        Comprobar_as_lonxitudes()
    End Sub

    Private Sub Txt_l_recorridos_proxecto_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_l_recorridos_proxecto.TextChanged
        ' With a single exit, the two-route value is neither parsed nor stored, but the warning is
        ' still refreshed at the end.
        If _recinto.iNumero_de_salidas > 1 Then
            Dim longitude_recorridos As Double
            Try
                ' Dots and commas both become the current culture's decimal separator before
                ' parsing, so "12.5" and "12,5" are read as the same number.
                longitude_recorridos = Double.Parse(Txt_l_recorridos_proxecto.Text.Replace(".", System.Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator).Replace(",", System.Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator))
            Catch ex As Exception
                ' Empty or unparsable text is replaced by the stored value, e.g. 25.456 is shown
                ' as "25,456" or "25.456" by culture. This assignment fires TextChanged again, and
                ' that pass parses the stored value.
                Txt_l_recorridos_proxecto.Text = _recinto.dRecinto_lonxitude_max_dos_recorridos_proxecto.ToString("R")
                Exit Sub
            End Try

            ' Re-parsing the text written by the Catch branch gives back the stored value, so that
            ' pass fires no event and only refreshes the warning.
            If longitude_recorridos <> _recinto.dRecinto_lonxitude_max_dos_recorridos_proxecto Then
                _recinto.dRecinto_lonxitude_max_dos_recorridos_proxecto = longitude_recorridos

                ' The record is updated even while loading. Only the modified flag and the change
                ' events depend on the user.
                If Not _cargando_datos Then _modificado = True

                Comprobar_as_lonxitudes()
                RaiseEvent Evento_cambiou_a_lonxitude_dos_percorridos(Me)
                Exit Sub
            End If
        End If
        Comprobar_as_lonxitudes()
    End Sub
    ''' <summary>
    ''' Uses the same separator-tolerant parse and the same restore-on-failure approach as the
    ''' two-route handler, but with no exit-count condition.
    ''' </summary>
    Private Sub Txt_lonx_max_proxecto_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_lonx_max_proxecto.TextChanged
        Dim l0 As Double
        Try
            l0 = Double.Parse(Txt_lonx_max_proxecto.Text.Replace(".", System.Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator).Replace(",", System.Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator))
        Catch ex As Exception
            Txt_lonx_max_proxecto.Text = _recinto.dRecinto_lonxitude_max_proxecto.ToString("R")
            Exit Sub
        End Try
        ' For example, text "30,0" against a stored 30 parses as equal. Nothing is stored and no
        ' event is raised, but the warning is still refreshed.
        If l0 <> _recinto.dRecinto_lonxitude_max_proxecto Then
            _recinto.dRecinto_lonxitude_max_proxecto = l0
            If Not _cargando_datos Then _modificado = True
            Comprobar_as_lonxitudes()
            RaiseEvent Evento_Cambiou_a_lonxitude(Me)
        Else
            Comprobar_as_lonxitudes()
        End If
    End Sub

    ''' <summary>
    ''' Example: DB-SI 50 with project 60 gives the first warning. If there are also 2 exits with
    ''' two-route DB-SI 25 and project 30, the second clause is appended. The messages are fixed
    ''' Spanish text and do not follow idioma.
    ''' </summary>
    Private Sub Comprobar_as_lonxitudes()
        If _recinto.dRecinto_lonxitude_max_DBSI < _recinto.dRecinto_lonxitude_max_proxecto Then
            Me.Control_advertencia_01.mensaxe = "ADVERTENCIA: 'La longitud máxima hasta salida de planta no puede ser superior a la máxima segun el DB - SI'"
            ' Both comparisons use And, not AndAlso, so the exit count is tested after the
            ' lengths. The result is the same either way.
            If _recinto.dRecinto_lonxitude_max_dos_recorridos_DBSI < _recinto.dRecinto_lonxitude_max_dos_recorridos_proxecto And _recinto.iNumero_de_salidas > 1 Then
                Me.Control_advertencia_01.mensaxe &= " y 'La longitud máxima a un punto en que existan al menos dos recorridos de evacuación no puede ser superior a la máxima segun el DB - SI'"
            End If
            Me.Control_advertencia_01.Visible = True
        ElseIf _recinto.dRecinto_lonxitude_max_dos_recorridos_DBSI < _recinto.dRecinto_lonxitude_max_dos_recorridos_proxecto And _recinto.iNumero_de_salidas > 1 Then
            Me.Control_advertencia_01.mensaxe = "ADVERTENCIA: 'La longitud máxima a un punto en que existan al menos dos recorridos de evacuación no puede ser superior a la máxima segun el DB - SI'"
            Me.Control_advertencia_01.Visible = True
        Else
            ' An equal value is allowed. Only a project length strictly greater than its DB-SI
            ' value shows the warning.
            Me.Control_advertencia_01.Visible = False
        End If
    End Sub

End Class
