' A user control that edits one fraction item: a check box, a name and five numeric text boxes,
' backed by the Item_fraccion held in _fraccion. Assigning Fraccion fills the boxes while
' _cargando_fraccion is true, so the resulting TextChanged events neither store values nor raise
' Evento_modificouse. Later edits to Tf, Cf or Gf are parsed, stored and followed by a
' recomputation of SU as Gf*Tf*Cf*Mf. Checking the box enables the inputs and marks the control
' selected, which recolours it and raises Evento_elemento_seleccionado.
Imports Tipos_de_datos.Estructuras
Imports funciones.funciones
Public Class Control_almacen_fraccion_item


    Private _Color_seleccionado As Color = Color.FromArgb(92, 120, 143)
    Private _Color_no_seleccionado As Color = Color.White
    Private _Seleccionado As Boolean = False
    Private _identificador_do_mensaxe As String

    Dim _fraccion As Item_fraccion
    Dim _modificado As Boolean = False
    ''' <summary>
    ''' Starts true, so text changes before the first Fraccion assignment are not stored; Modificado
    ''' still sets _modificado during loading but raises no event.
    ''' </summary>
    Dim _cargando_fraccion As Boolean = True
    Property Fraccion() As Item_fraccion
        Get
            Fraccion = _fraccion
        End Get
        Set(ByVal value As Item_fraccion)
            ' Raised before filling the boxes so the TextChanged handlers skip writing back into
            ' _fraccion, and cleared only after Calcular_SU has run.
            _cargando_fraccion = True
            _fraccion = value 'igualamos la fracción
            Cargar_fraccion(value)
            _cargando_fraccion = False
        End Set
    End Property

    ''' <summary>
    ''' SU is recomputed from _fraccion, not from a, so the shown SU matches a only when a is the
    ''' current _fraccion, as when called from the Fraccion setter. The loaded dSU is shown briefly
    ''' and then replaced. The format keeps at least one integer digit and up to four decimals, e.g.
    ''' 3.14159 shows as "3.1416".
    ''' </summary>
    Public Sub Cargar_fraccion(ByVal a As Item_fraccion)
        Ckb_F_01.Checked = a.bCheckeado
        Txt_F_01.Text = a.sNome_fraccion
        'Especificaciones técnicas
        Txt_F_Cf_01.Text = Format(a.dCf, "############0.####")
        Txt_F_Gf_01.Text = Format(a.dGf, "############0.####")
        Txt_F_Mf_01.Text = Format(a.dMf, "############0.####")
        Txt_F_SU_01.Text = Format(a.dSU, "############0.####")
        Txt_F_Tf_01.Text = Format(a.dTf, "############0.####")
        'Calculamos SU
        Calcular_SU()

    End Sub
    Public Property V_Checkeado() As Boolean
        Get
            V_Checkeado = Ckb_F_01.Checked
        End Get
        Set(ByVal value As Boolean)
            Ckb_F_01.Checked = value 'Tamén hace que se chame ao evento Ckb_F_01_CheckedChanged e se chame a Activa_elementos(False)
            ' CheckedChanged fires only when the value actually changes, so Estado is called here
            ' to apply the state in every case; a second call has no further effect because
            ' Seleccionado ignores a repeated value.
            Estado(value) 'Forzamos o cambio
        End Set
    End Property
    Private _posicion As Integer

    Public Property Posicion() As Integer
        Get
            Posicion = _posicion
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
    Public Event Evento_elemento_seleccionado(ByVal c_r As Control_almacen_fraccion_item)
    Public Property Seleccionado() As Boolean
        Get
            Return _Seleccionado
        End Get
        Set(ByVal value As Boolean)
            ' Only transitions act: repeating the current value does nothing, and the event is
            ' raised on selecting, never on deselecting. A new colour takes effect only at the
            ' next transition.
            If value = True And _Seleccionado = False Then
                Me.BackColor = _Color_seleccionado
                Control_advertencia.BackColor = _Color_seleccionado
                _Seleccionado = value
                RaiseEvent Evento_elemento_seleccionado(Me)
            ElseIf value = False And _Seleccionado = True Then
                Me.BackColor = _Color_no_seleccionado
                Control_advertencia.BackColor = _Color_no_seleccionado
                _Seleccionado = value
            End If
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
    Public Property V_Nome_fraccion() As String
        Get
            V_Nome_fraccion = Txt_F_01.Text
        End Get
        Set(ByVal value As String)
            Txt_F_01.Text = value
        End Set
    End Property
    Public Property V_Gf() As Double
        Get
            V_Gf = _fraccion.dGf
        End Get
        Set(ByVal value As Double)
            ' Writing the text fires Txt_F_Gf_01_TextChanged, which, when not loading, stores
            ' whatever obten_doble_NaN returns for the formatted text, recomputes SU and marks the
            ' control modified.
            _fraccion.dGf = value
            Txt_F_Gf_01.Text = Format(value, "############0.####")
        End Set
    End Property
    Public Property V_Mf() As Double
        Get
            V_Mf = _fraccion.dMf
        End Get
        Set(ByVal value As Double)
            ' Txt_F_Mf_01 has no TextChanged handler here, so this neither recomputes SU nor sets
            ' Modificado; the new Mf enters SU at the next Calcular_SU.
            _fraccion.dMf = value
            Txt_F_Mf_01.Text = Format(value, "############0.####")
        End Set
    End Property
    Public Property V_Superficie_unitaria() As Double
        Get
            V_Superficie_unitaria = _fraccion.dSU
        End Get
        Set(ByVal value As Double)
            ' The next Calcular_SU overwrites this value with the product of the four factors.
            _fraccion.dSU = value
            Txt_F_SU_01.Text = Format(value, "############0.####")
        End Set
    End Property
    Public Property V_Tf() As Double
        Get
            V_Tf = _fraccion.dTf
        End Get
        Set(ByVal value As Double)
            _fraccion.dTf = value
            Txt_F_Tf_01.Text = Format(value, "############0.####")
        End Set
    End Property
    Public Property V_Cf() As Double
        Get
            Return _fraccion.dCf
        End Get
        Set(ByVal value As Double)
            _fraccion.dCf = value
            Txt_F_Cf_01.Text = Format(value, "############0.####")
        End Set
    End Property
    Public Event Evento_modificouse(ByVal e As Control_almacen_fraccion_item)

    Public Property Modificado() As Boolean
        Get
            Return _modificado
        End Get
        Set(ByVal value As Boolean)
            _modificado = value
            ' Setting False, or any value while loading, never raises the event.
            If value = True And _cargando_fraccion = False Then
                RaiseEvent Evento_modificouse(Me)
            End If
        End Set
    End Property

    Public Property Mostrar_advertencia() As Boolean
        Get
            Mostrar_advertencia = Control_advertencia.Visible
        End Get
        Set(ByVal value As Boolean)
            Control_advertencia.Visible = value
        End Set
    End Property

    Public Sub New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()
        ''Color inicial para fondo de control
        Me.BackColor = _Color_no_seleccionado

    End Sub

    ''' <summary>
    ''' Runs on user clicks and also when Cargar_fraccion or V_Checkeado changes the check state.
    ''' </summary>
    Private Sub Ckb_F_01_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ckb_F_01.CheckedChanged
        Estado(Ckb_F_01.Checked)
        Modificado = True
    End Sub
    Private Sub Estado(ByVal v As Boolean)
        'modificamos a opción de check no obxeto e as estradas dos elementos habilitamos ou inabilitamos para ser escritos
        Txt_F_Tf_01.Enabled = v
        Txt_F_SU_01.Enabled = v
        Txt_F_Mf_01.Enabled = v
        Txt_F_Gf_01.Enabled = v
        Txt_F_01.Enabled = v
        Txt_F_Cf_01.Enabled = v
        _fraccion.bCheckeado = v
        ' Checking therefore selects the control and raises Evento_elemento_seleccionado;
        ' unchecking deselects it.
        Me.Seleccionado = v

    End Sub

    Private Sub Txt_F_Tf_01_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_F_Tf_01.TextChanged
        ' Text that yields NaN is replaced by the last stored value; that assignment re-enters
        ' this handler with parseable text. E.g. typing "abc" with dTf = 2 resets the text to "2",
        ' which is then stored and SU recomputed. While loading, parseable values are not stored
        ' because _fraccion already holds them.
        Dim v As Double = obten_doble_NaN(Txt_F_Tf_01.Text)
        If Double.IsNaN(v) Then
            Txt_F_Tf_01.Text = Format(_fraccion.dTf, "############0.####")
        ElseIf Not _cargando_fraccion Then
            _fraccion.dTf = v
            Calcular_SU()

        End If
        Modificado = True
    End Sub

    Private Sub Txt_F_Cf_01_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_F_Cf_01.TextChanged
        Dim v As Double = obten_doble_NaN(Txt_F_Cf_01.Text)
        If Double.IsNaN(v) Then
            Txt_F_Cf_01.Text = Format(_fraccion.dCf, "############0.####")
        ElseIf Not _cargando_fraccion Then
            _fraccion.dCf = v
            Calcular_SU()

        End If
        Modificado = True

    End Sub
    Private Sub Txt_F_Gf_01_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_F_Gf_01.TextChanged
        Dim v As Double = obten_doble_NaN(Txt_F_Gf_01.Text)
        If Double.IsNaN(v) Then
            Txt_F_Gf_01.Text = Format(_fraccion.dGf, "############0.####")
        ElseIf Not _cargando_fraccion Then
            _fraccion.dGf = v
            Calcular_SU()

        End If
        Modificado = True

    End Sub
    ''' <summary>
    ''' Example: Gf = 2, Tf = 3, Cf = 0.5, Mf = 4 gives SU = 12. Txt_F_SU_01 has no TextChanged
    ''' handler, so writing it causes no re-entry.
    ''' </summary>
    Private Sub Calcular_SU()
        Try
            _fraccion.dSU = _fraccion.dGf * _fraccion.dTf * _fraccion.dCf * _fraccion.dMf
        Catch ex As Exception
            ' On any exception SU falls back to zero, and the zero is still displayed below.
            _fraccion.dSU = 0
        End Try
        Txt_F_SU_01.Text = Format(_fraccion.dSU, "############0.####")

    End Sub

End Class
