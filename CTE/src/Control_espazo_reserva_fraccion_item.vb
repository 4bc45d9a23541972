' Edits one fraction row of a form: a check box, a name, and the Cf, Gf, Tf, Mf and Ff values of
' an Item_fraccion held in _fraccion. Setting Fraccion copies the item into the fields through
' Cargar_fraccion while _cargando_fraccion is True, so edits from loading are neither stored nor
' reported as modifications. After that, each typed Cf, Gf or Tf value is parsed, kept in
' _fraccion and multiplied into Ff by Calcular_Ff, and Modificado raises Evento_modificouse.
' Ticking the check box enables the fields, marks the row selected, recolours it and raises
' Evento_elemento_seleccionado.
Imports funciones.funciones

Public Class Control_espazo_reserva_fraccion_item

    Public Sub New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()
        ' Field initializers have already run here, so the row starts in the unselected colour,
        ' white unless changed later.
        Me.BackColor = _Color_no_seleccionado
        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().

    End Sub
    Public Event Evento_modificouse(ByVal e As Control_espazo_reserva_fraccion_item)
    Public Event Evento_elemento_seleccionado(ByVal c_r As CTE.Control_espazo_reserva_fraccion_item)

    Private _Color_seleccionado As Color = Color.FromArgb(92, 120, 143)
    Private _Color_no_seleccionado As Color = Color.White
    Private _Seleccionado As Boolean = False

    Private _identificador_do_mensaxe As String
    Private _fraccion As Tipos_de_datos.Estructuras.Item_fraccion
    Private _modificado As Boolean = False
    ''' <summary>
    ''' Starts True, so until Fraccion is first set, typed values are not stored and Modificado
    ''' stays False.
    ''' </summary>
    Private _cargando_fraccion As Boolean = True
    Public Property Fraccion() As Tipos_de_datos.Estructuras.Item_fraccion
        Get
            Return _fraccion
        End Get
        Set(ByVal value As Tipos_de_datos.Estructuras.Item_fraccion)
            ' The flag stays True for the whole load, so the TextChanged handlers fired by
            ' Cargar_fraccion neither overwrite _fraccion nor raise Evento_modificouse.
            _cargando_fraccion = True
            _fraccion = value
            Me.Cargar_fraccion(value)
            _cargando_fraccion = False
        End Set
    End Property


    Public Property V_Checkeado() As Boolean
        Get
            Return Me.Ckb_F_01.Checked
        End Get
        Set(ByVal value As Boolean)
            ' If the value differs, this fires Ckb_F_01_CheckedChanged, which already calls Estado
            ' and sets Modificado. The call below makes Estado run even when the check state is
            ' unchanged.
            Ckb_F_01.Checked = value
            Me.Estado(value)
        End Set
    End Property
    Private _posicion As Integer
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
    Public Property Seleccionado() As Boolean
        Get
            Return _Seleccionado
        End Get
        Set(ByVal value As Boolean)
            ' Only a change of state does anything, and the selection event is raised only on the
            ' change from unselected to selected.
            If value = True And _Seleccionado = False Then
                Me.BackColor = _Color_seleccionado
                _Seleccionado = value
                Me.Control_advertencia.BackColor = _Color_seleccionado
                RaiseEvent Evento_elemento_seleccionado(Me)
            ElseIf value = False And _Seleccionado = True Then
                Me.BackColor = _Color_no_seleccionado
                Me.Control_advertencia.BackColor = _Color_no_seleccionado
                _Seleccionado = value
            End If
        End Set
    End Property
    '   codigo do mensaxe que se debe enviar cando se preme no botón de ver mais (Sempre sera o código da pagina 3)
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
            Return Me.Txt_F_01.Text
        End Get
        Set(ByVal value As String)
            Txt_F_01.Text = value
        End Set
    End Property
    Public Property V_Gf() As Double
        Get
            Return _fraccion.dGf
        End Get
        Set(ByVal value As Double)
            ' The text assignment fires the Gf handler. Outside loading, it parses the formatted
            ' text back into dGf, so dGf is kept to at most four decimals, for example 1.23456
            ' becomes 1.2346, and Ff is recalculated.
            _fraccion.dGf = value
            Txt_F_Gf_01.Text = Format(value, "############0.####")
        End Set
    End Property
    Public Property V_Ff() As Double
        Get
            Return _fraccion.dFf
        End Get
        Set(ByVal value As Double)
            _fraccion.dFf = value
            Txt_F_Ff_01.Text = Format(value, "############0.####")
        End Set
    End Property
    Public Property V_Tf() As Double
        Get
            Return _fraccion.dTf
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
    ''' <summary>
    ''' Each text assignment fires its TextChanged handler, which leaves _fraccion unchanged while
    ''' loading.
    ''' </summary>
    Public Sub Cargar_fraccion(ByVal a As Tipos_de_datos.Estructuras.Item_fraccion)
        ' If this changes the check state, CheckedChanged runs Estado, which can change the
        ' selection and raise Evento_elemento_seleccionado even while loading.
        Ckb_F_01.Checked = a.bCheckeado
        Txt_F_01.Text = a.sNome_fraccion
        Txt_F_Cf_01.Text = Format(a.dCf, "############0.####")
        Txt_F_Gf_01.Text = Format(a.dGf, "############0.####")
        Txt_F_Tf_01.Text = Format(a.dTf, "############0.####")
        Txt_F_Ff_01.Text = Format(a.dFf, "############0.####")
        ' dMf is only displayed. No handler in this class writes it back.
        Txt_F_Mf_01.Text = Format(a.dMf, "############0.####")
        ' Overwrites the loaded dFf with Gf × Tf × Cf taken from _fraccion, which the Fraccion
        ' setter assigned before this call.
        Me.Calcular_Ff()
    End Sub
    Public Property Modificado() As Boolean
        Get
            Return _modificado
        End Get
        Set(ByVal value As Boolean)
            ' False is always stored. True is stored and reported only when no load is in
            ' progress.
            If value = False Or _cargando_fraccion = False Then _modificado = value
            If value = True And _cargando_fraccion = False Then
                RaiseEvent Evento_modificouse(Me)
            End If
        End Set
    End Property
    Public Property Mostrar_advertencia() As Boolean
        Get
            Return Me.Control_advertencia.Visible
        End Get
        Set(ByVal value As Boolean)
            Me.Control_advertencia.Visible = value
        End Set
    End Property
    Private Sub Ckb_F_01_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ckb_F_01.CheckedChanged
        ' Keeps the field state, bCheckeado and the selection in line with the check box.
        Me.Estado(Ckb_F_01.Checked)
        Modificado = True
    End Sub
    Private Sub Estado(ByVal v As Boolean)
        Txt_F_Tf_01.Enabled = v
        Txt_F_Ff_01.Enabled = v
        Txt_F_Gf_01.Enabled = v
        Txt_F_01.Enabled = v
        Txt_F_Cf_01.Enabled = v
        Txt_F_Mf_01.Enabled = v
        _fraccion.bCheckeado = v
        ' Unticking clears the selection and restores the unselected colour. Ticking selects the
        ' row and raises Evento_elemento_seleccionado.
        Me.Seleccionado = v
    End Sub

    Private Sub Txt_F_Tf_01_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_F_Tf_01.TextChanged
        ' Unparseable text is put back to the last stored value. That assignment raises this
        ' handler once more, and the reparsed value then goes through the ElseIf branch.
        Dim valor As Double = obten_doble_NaN(Txt_F_Tf_01.Text)
        If Double.IsNaN(valor) Then
            Txt_F_Tf_01.Text = Format(_fraccion.dTf, "############0.####")
        ElseIf Not _cargando_fraccion Then
            _fraccion.dTf = valor
            Calcular_Ff()
        End If
        ' Also runs after a revert and during loading, where the Modificado setter ignores it.
        Modificado = True
    End Sub

    Private Sub Txt_F_Cf_01_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_F_Cf_01.TextChanged
        ' Same parse, revert and store steps as the Tf handler, for Cf.
        Dim valor As Double = obten_doble_NaN(Txt_F_Cf_01.Text)
        If Double.IsNaN(valor) Then
            Txt_F_Cf_01.Text = Format(_fraccion.dCf, "############0.####")
        ElseIf Not _cargando_fraccion Then
            _fraccion.dCf = valor
            Calcular_Ff()
        End If
        Modificado = True
    End Sub

    Private Sub Txt_F_Gf_01_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_F_Gf_01.TextChanged
        ' Same parse, revert and store steps as the Tf handler, for Gf.
        Dim valor As Double = obten_doble_NaN(Txt_F_Gf_01.Text)
        If Double.IsNaN(valor) Then
            Txt_F_Gf_01.Text = Format(_fraccion.dGf, "############0.####")
        ElseIf Not _cargando_fraccion Then
            _fraccion.dGf = valor
            Calcular_Ff()
        End If
        Modificado = True
    End Sub
    Private Sub Calcular_Ff()
        Try
            ' Example: Gf 2, Tf 3 and Cf 0.5 give Ff 3, shown as "3". Gf 0.1, Tf 0.1 and Cf 0.5
            ' give 0.005, shown as "0.005".
            _fraccion.dFf = _fraccion.dGf * _fraccion.dTf * _fraccion.dCf
        Catch ex As Exception
            _fraccion.dFf = 0
        End Try
        ' The format shows up to four decimals and no thousands separator, so 0.00004 is shown as
        ' "0".
        Txt_F_Ff_01.Text = Format(_fraccion.dFf, "############0.####")
    End Sub
End Class
