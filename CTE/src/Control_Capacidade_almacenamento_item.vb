''' <summary>
''' A user control that shows one storage-capacity record, lets the user edit its project capacity
''' and its two combo choices, and warns when the values break the capacity or surface rules. The
''' record lives in _fraccion. Assigning Fraccion pushes it into the textboxes and combos. Those
''' assignments fire the control's own change handlers, which write the values back into _fraccion
''' and rerun the warning check. _cargando_datos is held True during loading so the handlers do not
''' raise Evento_hubo_cambios. Once loading ends, every user edit raises that event with the control
''' itself as the argument.
''' </summary>
Public Class Control_Capacidade_almacenamento_item

    Public Event Evento_hubo_cambios(ByVal e As Control_Capacidade_almacenamento_item)

    Private _fraccion As Tipos_de_datos.Estructuras.Item_fraccion_e_a_i
    Private _posicion As Integer

    Private _Color_seleccionado As Color = Color.FromArgb(92, 120, 143)
    Private _Color_no_seleccionado As Color = Color.White
    Private _Seleccionado As Boolean = False

    Private _identificador_do_mensaxe As String
    ''' <summary>
    ''' Starts True so that handlers fired while InitializeComponent builds the controls do not
    ''' raise Evento_hubo_cambios; New clears it at the end.
    ''' </summary>
    Private _cargando_datos As Boolean = True


    Public Property Fraccion() As Tipos_de_datos.Estructuras.Item_fraccion_e_a_i
        Get
            Return _fraccion
        End Get
        Set(ByVal value As Tipos_de_datos.Estructuras.Item_fraccion_e_a_i)
            _fraccion = value

            ' Cargar_fraccion sets Text and SelectedIndex, which fire the handlers below; the flag
            ' stops those programmatic changes from being reported as user edits.
            _cargando_datos = True
            Cargar_fraccion(value)
            _cargando_datos = False
        End Set
    End Property

    Public Property Posicion() As Integer
        Get
            Return _posicion
        End Get
        Set(ByVal value As Integer)
            _posicion = value
        End Set
    End Property

    Public Property Color_Seleccionado() As Color
        Get
            Return _Color_seleccionado
        End Get
        Set(ByVal value As Color)
            _Color_seleccionado = value
        End Set
    End Property

    Public Property Color_No_Seleccionado() As Color
        Get
            Return _Color_no_seleccionado
        End Get
        Set(ByVal value As Color)
            _Color_no_seleccionado = value
        End Set
    End Property

    Public Property Identificador_do_mensaxe() As String
        Get
            Return _identificador_do_mensaxe
        End Get
        Set(ByVal value As String)
            _identificador_do_mensaxe = value
        End Set
    End Property

    ''' <summary>
    ''' Works on the textbox only; _fraccion.sNome_fraccion is neither read nor updated here.
    ''' </summary>
    Public Property V_Nome_fraccion() As String
        Get
            Return Txt_F_01.Text
        End Get
        Set(ByVal value As String)
            Txt_F_01.Text = value

        End Set
    End Property

    Public Property V_CA() As Double
        Get
            Return _fraccion.dCA
        End Get
        Set(ByVal value As Double)
            _fraccion.dCA = value

            ' The format gives at most four decimals and no digit grouping, e.g. 0.123456 shows as
            ' "0.1235" and 12 as "12".
            Txt_CA.Text = Format(value, "############0.####")

            Calcular_C_HS()
        End Set
    End Property

    Public Property V_Pv() As Double
        Get
            Return _fraccion.dPv
        End Get
        Set(ByVal value As Double)
            ' Pv has no textbox; changing it only recomputes C_HS and the warnings.
            _fraccion.dPv = value
            Calcular_C_HS()
        End Set
    End Property

    Public ReadOnly Property V_C_HS() As Double
        Get
            Return _fraccion.dC_HS

        End Get
    End Property

    Public Property V_C_P() As Double
        Get
            Return _fraccion.dC_P
        End Get
        Set(ByVal value As Double)
            _fraccion.dC_P = value

            Txt_C_P.Text = Format(value, "############0.####")

            Comprobar_advertencias()
        End Set
    End Property

    Public Sub New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' Establecemos o estilo non seleccionado.
        BackColor = _Color_no_seleccionado


        _cargando_datos = False
    End Sub


    Private Sub Calcular_C_HS()
        ' The HS capacity is Pv times CA, e.g. Pv 1.5 and CA 40 give 60.
        _fraccion.dC_HS = _fraccion.dPv * _fraccion.dCA
        Txt_C_HS.Text = Format(_fraccion.dC_HS, "############0.####")
        Comprobar_advertencias()
    End Sub

    Public Sub Cargar_fraccion(ByVal a As Tipos_de_datos.Estructuras.Item_fraccion_e_a_i)

        Txt_F_01.Text = a.sNome_fraccion
        ' This stored value is only shown briefly, because Calcular_C_HS at the end replaces it
        ' with Pv × CA.
        Txt_C_HS.Text = Format(a.dC_HS, "############0.####")
        Txt_C_P.Text = Format(a.dC_P, "############0.####")
        Txt_CA.Text = Format(a.dCA, "############0.####")

        ' The combo handler copies the index back into eSituacion and takes sSituacion from the
        ' item text. eSituacion and eSuperficie must therefore be valid indices in the combo
        ' lists.
        Ccf_Situacion.SelectedIndex = a.eSituacion
        Ccf_Superficie_planta.SelectedIndex = a.eSuperficie

        Calcular_C_HS()


    End Sub

    Public Sub Comprobar_advertencias()
        Dim hai_advertencia As Boolean = False

        ' The message is cleared first, so only the warnings found in this pass remain.
        Control_advertencia.mensaxe = ""

        ' The branches are checked in order and only one capacity warning is shown. For example,
        ' C_P 40 with C_HS 60 reports only the 45 dm³ rule. A surface index of 1 adds its own line
        ' in every branch.
        If _fraccion.dC_P < 45 Then
            Control_advertencia.mensaxe = "ADVERTENCIA: La capacidad del proyecto debe ser superior a 45 dm³"

            If _fraccion.eSuperficie = 1 Then
                Control_advertencia.mensaxe += Environment.NewLine & "ADVERTENCIA: La superficie no puede ser menor a 30x30cm"
            End If

            hai_advertencia = True
        ElseIf _fraccion.dC_P < _fraccion.dC_HS Then
            Control_advertencia.mensaxe = "ADVERTENCIA: La capacidad del proyecto no puede ser menor a la calculada por el DB HS"

            If _fraccion.eSuperficie = 1 Then
                Control_advertencia.mensaxe += Environment.NewLine & "ADVERTENCIA: La superficie no puede ser menor a 30x30cm"
            End If

            hai_advertencia = True
        ElseIf _fraccion.eSuperficie = 1 Then
            Control_advertencia.mensaxe = "ADVERTENCIA: La superficie no puede ser menor a 30x30cm"
            hai_advertencia = True
        End If

        Control_advertencia.Visible = hai_advertencia

    End Sub

    Private Sub Txt_C_P_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_C_P.TextChanged

        Dim vCP As Double = funciones.funciones.obten_doble_NaN(Txt_C_P.Text)
        ' Text that cannot be parsed is replaced by the last accepted value. Setting Text here
        ' runs this handler again with the valid text.
        If Double.IsNaN(vCP) Then
            Txt_C_P.Text = Format(_fraccion.dC_P, "############0.####")

        Else
            _fraccion.dC_P = vCP

            Comprobar_advertencias()

        End If


        ' The event is raised even when the input was rejected and restored.
        If _cargando_datos = False Then
            RaiseEvent Evento_hubo_cambios(Me)
        End If
    End Sub

    Private Sub Ccf_Superficie_planta_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ccf_Superficie_planta.SelectedIndexChanged
        Dim indice As Integer = Ccf_Superficie_planta.SelectedIndex

        ' An index of -1 means nothing is selected; the record keeps its previous surface values.
        If indice > -1 Then
            _fraccion.eSuperficie = indice
            _fraccion.sSuperficie = CStr(Ccf_Superficie_planta.SelectedItem)

            Comprobar_advertencias()
        End If

        If _cargando_datos = False Then
            RaiseEvent Evento_hubo_cambios(Me)
        End If
    End Sub

    ''' <summary>
    ''' Situation does not affect any warning, so the check is not rerun here.
    ''' </summary>
    Private Sub Ccf_Situacion_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ccf_Situacion.SelectedIndexChanged

        Dim indice As Integer = Ccf_Situacion.SelectedIndex

        If indice > -1 Then
            _fraccion.eSituacion = indice
            _fraccion.sSituacion = CStr(Ccf_Situacion.SelectedItem)
        End If

        If _cargando_datos = False Then
            RaiseEvent Evento_hubo_cambios(Me)
        End If
    End Sub
End Class
