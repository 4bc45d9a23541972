' Shows a list of agent records as a vertical stack of item controls in pnl_principal, and fills
' the detail text boxes and checkboxes with the record that is currently selected. Records come in
' through Cargar_os_elementos_na_lista or Engadir_elemento, which grow the parallel _elementos and
' _controis arrays together and wire each item's selection and check events back to this control.
' Selecting an item deselects the one selected before it, shows TPanel_tipos_axentes and reloads
' the detail fields. Checking an item is counted against Numero_de_axentes_a_seleccionar.
' Valeirar_control disposes every item and returns the arrays and counters to the empty state.
Imports Idiomas.IdiomasUtilidades
Imports Clase_estructuras_axente
Public Class Control_agentes_importar

#Region "Constructores"
    Sub New()

        ' Llamada necesaria para inicializar el diseñador.
        InitializeComponent()

    End Sub
#End Region


#Region "Variables"
    ''' <summary>
    ''' Parallel to _controis: the record at index i is shown by the item control at the same index,
    ''' and that item's Posicion is i.
    ''' </summary>
    Private _elementos() As Clase_estructuras_axente.Estructura_axente = New Clase_estructuras_axente.Estructura_axente() {}
    Private _controis() As Control_agentes_importar_item = New Control_agentes_importar_item() {}
    ''' <summary>
    ''' Index of the last element, not a count: -1 means the list is empty, and 2 means three
    ''' elements at indices 0 to 2.
    ''' </summary>
    Private _num_elementos As Integer = -1
    Private _posicion_control_actual As Integer = -1
    Private _idioma As Idiomas.IdiomasUtilidades.Idiomas
    Private _mostrar_elementos As Boolean = False
    Public Event Evento_modificouse(ByVal c As Control_agentes_importar)
    Public ReadOnly Property Elementos() As Clase_estructuras_axente.Estructura_axente()
        Get
            Return _elementos
        End Get
    End Property
    Public Property Modificado As Boolean
        Get
            Return _modificado
        End Get
        Set(ByVal valor As Boolean)
            ' The event fires only on a change from False to True, so setting True again while
            ' already modified raises nothing.
            If valor = True And _modificado = False Then RaiseEvent Evento_modificouse(Me)
            _modificado = valor
        End Set
    End Property
    Public Property Idioma As Idiomas.IdiomasUtilidades.Idiomas
        Get
            Return _idioma
        End Get
        Set(ByVal valor As Idiomas.IdiomasUtilidades.Idiomas)
            _idioma = valor
            Cargar_idioma(valor)
        End Set
    End Property
    Private _modificado As Boolean = False
    Private _cargando_datos As Boolean = False
    Private _eliminar As Boolean = False
    Public ConexionPrincipal As OleDb.OleDbConnection
    ''' <summary>
    ''' Upper limit for checked items; the default Integer.MaxValue means no practical limit.
    ''' </summary>
    Public Numero_de_axentes_a_seleccionar As Integer = Integer.MaxValue
    '//Numero de axentes seleccionados arrastrando elementos de la lista
    Private _num_axentes_seleccionados As Integer = 0
#End Region

    Public Sub Valeirar_control()
        Dim i As Integer

        ' Runs from 0 to _num_elementos, so with the empty value of -1 the loop body never runs.
        For i = 0 To Me._num_elementos

            Me.pnl_principal.Controls.Remove(Me._controis(i))
            Me._controis(i).Dispose()
        Next
        Me.TPanel_tipos_axentes.ocultar_des()
        Me.TPanel_tipos_axentes.Visible = False
        ' Resets every counter and array to the same state as a freshly built control, so
        ' Engadir_elemento starts again at index 0.
        Me._num_elementos = -1
        Me._controis = New Control_agentes_importar_item() {}
        Me._elementos = New Clase_estructuras_axente.Estructura_axente() {}
        Me._posicion_control_actual = -1
        Me._num_axentes_seleccionados = 0

    End Sub

    Private Sub Cargar_idioma(ByVal idioma As Idiomas.IdiomasUtilidades.Idiomas)

    End Sub

    Public Sub Cargar_os_elementos_na_lista(ByVal ls() As Clase_estructuras_axente.Estructura_axente)
        Dim i As Clase_estructuras_axente.Estructura_axente
        ' Keeps _cargando_datos True across all the additions; Cargar_os_datos_dun_elemento saves
        ' and restores this flag, so it does not clear it midway through the batch.
        Me._cargando_datos = True
        If ls Is Nothing = False Then
            If ls.Length > 0 Then
                For Each i In ls
                    Engadir_elemento(i)
                Next
            End If
        End If
        Me._cargando_datos = False
    End Sub
    Public Sub Engadir_elemento(ByVal e As Clase_estructuras_axente.Estructura_axente)
        Dim p1 As Point
        ' Moves the last index forward first, so both arrays are created or resized to hold
        ' exactly one more slot.
        Me._num_elementos += 1


        If Me._num_elementos = 0 Then
            Me._controis = New Control_agentes_importar_item(Me._num_elementos) {}
            Me._elementos = New Clase_estructuras_axente.Estructura_axente(Me._num_elementos) {}
        Else
            ' ReDim Preserve keeps the existing items and records and adds one slot at the new
            ' last index.
            ReDim Preserve Me._controis(Me._num_elementos)
            ReDim Preserve Me._elementos(Me._num_elementos)
        End If
        Me._elementos(Me._num_elementos) = e
        If Me._num_elementos > 0 Then
            ' Stacks the new item directly under the previous one: if the previous item sits at
            ' Y=1 with Height 30, the new one goes to Y=31. The first item goes to Y=1.
            p1 = New Point(0, Me._controis(Me._num_elementos - 1).Location.Y + Me._controis(Me._num_elementos - 1).Height)
        Else
            p1 = New Point(0, 1)
        End If
        Me._controis(Me._num_elementos) = New Control_agentes_importar_item
        Me._controis(Me._num_elementos).Cargando_datos = True
        Me._controis(Me._num_elementos).Posicion = Me._num_elementos
        ' Fills the item's text and check state and also the shared detail fields, so the newest
        ' element is the one shown.
        Cargar_os_datos_dun_elemento(Me._elementos(Me._num_elementos), Me._num_elementos)
        Me._controis(Me._num_elementos).Color_No_Seleccionado = Color.White
        Me._controis(Me._num_elementos).Color_Seleccionado = Color.FromArgb(CType(92, Byte), CType(120, Byte), CType(143, Byte))

        Me._controis(Me._num_elementos).Cargando_datos = False
        Me.pnl_principal.Controls.Add(Me._controis(Me._num_elementos))
        Me._posicion_control_actual = Me._num_elementos
        ' Both handlers identify the item through its Posicion, so Posicion must equal the array
        ' index set above.
        AddHandler Me._controis(Me._num_elementos).Evento_seleccionado, AddressOf Handles_Cambiou_o_elemento_seleccionado
        AddHandler Me._controis(Me._num_elementos).Evento_checkeado, AddressOf Handles_Evento_checkeado
        Me._controis(Me._num_elementos).Location = p1
        ' Marks the added item as selected, so the last element added ends up as the selected one.
        Me._controis(Me._num_elementos).Seleccionado = True
        Me._controis(Me._num_elementos).Txt_01.Focus()
    End Sub
    Private Sub Handles_Cambiou_o_elemento_seleccionado(ByVal l As Control_agentes_importar_item)
        '//O control cambiou, debemos de seleccionar o control seleccionado


        Dim p As Integer = l.Posicion
        ' Clears only the first other item found selected and then stops, since the code expects
        ' at most one selected item.
        For i As Integer = 0 To Me._num_elementos
            If p <> i And _controis(i).Seleccionado = True Then
                Me._controis(i).Seleccionado = False
                Exit For
            End If
        Next
        ' Hides the types panel first if it is already showing, so mostrar_des always starts from
        ' the hidden state.
        If Me.TPanel_tipos_axentes.Visible Then
            Me.TPanel_tipos_axentes.ocultar_des()
            Me.TPanel_tipos_axentes.Visible = False
        End If
        Me.TPanel_tipos_axentes.mostrar_des()
        Me.TPanel_tipos_axentes.Visible = True
        Me._posicion_control_actual = l.Posicion
        Cargar_os_datos_dun_elemento(Me._elementos(l.Posicion), l.Posicion)
    End Sub
    Private Sub Handles_Evento_checkeado(ByVal l As Control_agentes_importar_item)
        Dim p As Integer = l.Posicion
        ' Keeps a running count of checked items: a check adds one and an uncheck subtracts one.
        If l.Ckb_01.Checked = True Then
            Me._num_axentes_seleccionados += 1
        Else
            Me._num_axentes_seleccionados -= 1
        End If
        ' With a limit of 2, a third check brings the count to 3, which shows the message and
        ' unchecks the item again.
        If Me._num_axentes_seleccionados > Me.Numero_de_axentes_a_seleccionar Then
            Dim n As String = String.Format(Idiomas.IdiomasUtilidades.cargar_mensaxe("axentes_aviso_06", _idioma), Me.Numero_de_axentes_a_seleccionar)
            Idiomas.IdiomasUtilidades.mostrar_mensaxe(n, MsgBoxStyle.Information, False)

            l.Ckb_01.Checked = False
        End If
        ' Stores the item's final checked state, after any forced uncheck, into the record.
        Me._elementos(p).checkeado = l.Ckb_01.Checked
        ' Writes the field directly instead of using the Modificado property, so
        ' Evento_modificouse is not raised here.
        Me._modificado = True
    End Sub
    Private Sub Cargar_os_datos_dun_elemento(ByRef e As Clase_estructuras_axente.Estructura_axente, ByVal pos As Integer)

        ' Saves the caller's loading flag and clears it at the end only if it was False before, so
        ' a batch load stays marked as loading.
        Dim cargando_datos_anterior As Boolean = Me._cargando_datos
        Me._cargando_datos = True
        Me._controis(pos).Cargando_datos = True
        ' Shows "apellidos, nombre" only when both parts are non-empty: nombre "Ana" with
        ' apellidos "Pol" gives "Pol, Ana"; otherwise only nombre is shown.
        If Not e.axente.nombre = "" And Not e.axente.apellidos = "" Then
            Me._controis(pos).Texto_01 = e.axente.apellidos & ", " & e.axente.nombre
        Else
            Me._controis(pos).Texto_01 = e.axente.nombre
        End If
        Me._controis(pos).Checkeado = e.checkeado
        Me.TextApellido.Text = e.axente.apellidos 'Estructura_axente.apellidos
        Me.TextCCC.Text = e.axente.ccc 'Estructura_axente.ccc
        Me.TextColegiado_Cod.Text = e.axente.cod_colegiado 'Estructura_axente.cod_colegiado
        Me.TextColegio.Text = e.axente.colegio 'Estructura_axente.colegio
        Me.TextCorreoE.Text = e.axente.correo_e 'Estructura_axente.correo_e
        Me.Txt_titulacion.Text = e.axente.titulacion 'Estructura_axente.titulacion
        Me.TextCP.Text = e.axente.cp 'Estructura_axente.cp
        Me.TextDireccion.Text = e.axente.direccion 'Estructura_axente.direccion
        Me.TextNIF.Text = e.axente.dni_nif 'Estructura_axente.dni_nif
        Me.TextFax.Text = e.axente.fax 'Estructura_axente.fax
        Me.TextMovil.Text = e.axente.movil 'Estructura_axente.movil
        Me.TextMunicipio.Text = e.axente.municipio 'Estructura_axente.municipio
        Me.TextNombre.Text = e.axente.nombre 'Estructura_axente.nombre
        Me.TextObservaciones.Text = e.axente.observaciones 'Estructura_axente.observaciones
        Me.TextOtroTelefono.Text = e.axente.otros_tlfs 'Estructura_axente.otros_tlfs
        Me.TextProvincia.Text = e.axente.provincia 'Estructura_axente.provincia
        Me.TextTelefono.Text = e.axente.tlf 'Estructura_axente.tlf
        ' The nine checkboxes map one to one onto AgenteLOE_1 through AgenteLOE_9 of the record.
        Me.Ckb_01.Checked = e.axente.AgenteLOE_1
        Me.Ckb_02.Checked = e.axente.AgenteLOE_2
        Me.Ckb_03.Checked = e.axente.AgenteLOE_3
        Me.Ckb_04.Checked = e.axente.AgenteLOE_4
        Me.Ckb_05.Checked = e.axente.AgenteLOE_5
        Me.Ckb_06.Checked = e.axente.AgenteLOE_6
        Me.Ckb_07.Checked = e.axente.AgenteLOE_7
        Me.Ckb_08.Checked = e.axente.AgenteLOE_8
        Me.Ckb_09.Checked = e.axente.AgenteLOE_9
        Me._controis(pos).Cargando_datos = False
        If cargando_datos_anterior = False Then Me._cargando_datos = False
    End Sub

End Class
