' A WinForms user control that edits a list of locals. Each local is a
' Control_local_ventas_portas_HS3_datos row stacked vertically in Pnl_controis, and the row at
' index i is mirrored by entry i of _elementos.vLocais. Rows added by hand carry ID_local -1 and
' are editable. Rows linked to the needs programme keep their ID, are read-only and cannot be
' deleted here. Child row events keep vLocais in sync and set Modificado, and _cargando_datos
' keeps reloads from counting as user changes. Setting Locais_programa_de_necesidades checks
' linked rows against that list and then rebuilds every row through the Locais setter.
Option Strict On
Option Explicit On
Imports Tipos_de_datos
Imports Tipos_de_datos.Estructuras
Imports Idiomas
Imports Idiomas.IdiomasUtilidades
#Region "Clase que implementa al ctrontrol usuario significativo"
Public Class Control_locais_ventas_portas_HS3
    Inherits Windows.Forms.UserControl
    ''' <summary>
    ''' Base name of the embedded RTF help resource; the language-specific extension from
    ''' get_extenxion_rtf_del_idioma is appended when it is loaded.
    ''' </summary>
    Const RTF_INFORMACION_01 = "DB_HS3_01_c_v_v_p"

#Region "Declaracions de variables"
    ''' <summary>
    ''' Holds vLocais, whose length and indices must always match _controis so that entry i
    ''' describes row i.
    ''' </summary>
    Dim _elementos As Tipo_locais_ventas_portas_HS3 'Locais Cubiertos 
    Dim _controis() As Control_local_ventas_portas_HS3_datos 'Controis
    ''' <summary>
    ''' Index of the last row, not a count: -1 means no rows and 0 means one row.
    ''' </summary>
    Dim _num_elementos As Integer = -1 ' por defecto
    ''' <summary>
    ''' Index of the current row, or -1 when there is none; the delete link acts on this row.
    ''' </summary>
    Dim _posicion_control_actual As Integer = -1 'POR DEFECTO
    Dim _idioma As IdiomasUtilidades.Idiomas
    Dim _modificado As Boolean = False
    ''' <summary>
    ''' While True, child change events still copy data into vLocais but do not set Modificado.
    ''' </summary>
    Dim _cargando_datos As Boolean = False
    Dim _eliminar As Boolean = False
    '--- Variables para crear as tuplas nas táboas de huecos que soportan -HS3- 
    Dim _tipo_de_obra As Enumerados.Tipo_de_obras = Enumerados.Tipo_de_obras.vivenda
    ''' <summary>
    ''' Needs-programme locals used by Actualizar_locais to validate linked rows, and passed to the
    ''' existing-locals form.
    ''' </summary>
    Dim _locais_programa_necesidades As Tipo_Item_local()
    Public conP As OleDb.OleDbConnection
#End Region

#Region "Constructor"
    ''' <summary>
    ''' The delete link starts disabled because there are no rows yet; Engadir_elemento enables it.
    ''' </summary>
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.Lkl_Eliminar.Enabled = False 'Eliminar deshabilitado
    End Sub
#End Region

#Region "Eventos"
    ''' <summary>
    ''' Raised by the Modificado setter only when the flag goes from False to True, so listeners
    ''' hear about a change once until the flag is reset.
    ''' </summary>
    Public Event Evento_modificouse(ByVal c As Control_locais_ventas_portas_HS3)
#End Region

#Region "Propiedades"
    Public Property Locais() As Tipo_locais_ventas_portas_HS3
        Get
            Return _elementos
        End Get
        Set(ByVal nv_locais As Tipo_locais_ventas_portas_HS3)
            ' Clearing first and wrapping the reload in _cargando_datos keeps the rebuilt rows
            ' from marking the control as modified.
            _cargando_datos = True
            Valeirar_control()
            Cargar_os_elementos_na_lista(nv_locais)
            _cargando_datos = False
        End Set
    End Property

    Public Property Locais_programa_de_necesidades() As Tipo_Item_local()
        Get
            Return _locais_programa_necesidades
        End Get
        Set(ByVal locais() As Tipo_Item_local)
            _locais_programa_necesidades = locais
            ' Setting the programme immediately re-checks the linked rows and rebuilds the list.
            Actualizar_locais()
        End Set
    End Property

    Public Property Modificado() As Boolean
        Get
            Return _modificado
        End Get
        Set(ByVal value As Boolean)
            ' Setting True again while already True raises nothing.
            If value = True And _modificado = False Then RaiseEvent Evento_modificouse(Me)
            _modificado = value
        End Set
    End Property

    Public Property Idioma() As IdiomasUtilidades.Idiomas
        Get
            Return _idioma
        End Get
        Set(ByVal value As IdiomasUtilidades.Idiomas)
            _idioma = value
            Cargar_idioma(value)
        End Set
    End Property

    Public Property Tipo_de_obra() As Enumerados.Tipo_de_obras
        Get
            Return _tipo_de_obra
        End Get
        Set(ByVal value As Enumerados.Tipo_de_obras)
            _tipo_de_obra = value
        End Set
    End Property

#End Region

#Region "Inserción/Eliminación de elementos"
    ''' <summary>
    ''' A new blank row is editable (read-only False), and clearing _cargando_datos lets the user's
    ''' edits to it mark the control as modified.
    ''' </summary>
    Private Sub LinkLabel_Engadir_elemento_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_Engadir.LinkClicked
        _cargando_datos = False
        Engadir_elemento(get_elemento_valeiro, False)
        Modificado = True
    End Sub
    ''' <summary>
    ''' Grows both arrays by one and places the new row directly below the previous one. For
    ''' example, if row 0 is at y=1 and is 25 high, row 1 goes to y=26. The new row becomes the
    ''' current, selected and focused row.
    ''' </summary>
    Private Sub Engadir_elemento(ByVal e As Tipo_local_ventas_portas_HS3, ByVal ro As Boolean)
        ' Engade unha caixa de texto  no area central.
        Dim sup As Point
        _num_elementos = _num_elementos + 1
        ' The first row needs a plain ReDim because Valeirar_control leaves both arrays as
        ' Nothing.
        If _num_elementos = 0 Then
            ReDim _controis(_num_elementos)
            ReDim Me._elementos.vLocais(_num_elementos)
        Else
            ReDim Preserve _controis(_num_elementos)
            ReDim Preserve Me._elementos.vLocais(_num_elementos)
        End If
        ' The element stores its own index so Cargar_os_datos_dun_elemento can find its row later.
        e.iposicion = _num_elementos
        If _num_elementos > 0 Then
            sup = New Point(0, _controis(_num_elementos - 1).Location.Y + _controis(_num_elementos - 1).Height)
        Else
            sup = New Point(0, 1)
        End If

        _controis(_num_elementos) = New Control_local_ventas_portas_HS3_datos()
        _controis(_num_elementos).Posicion = _num_elementos
        _controis(_num_elementos).Elemento = e
        ' vLocais takes back what the row reports through Elemento, so the array holds the row's
        ' view of the element.
        Me._elementos.vLocais(_num_elementos) = _controis(_num_elementos).Elemento
        _controis(_num_elementos).Color_No_Seleccionado = Color.White
        _controis(_num_elementos).Color_Seleccionado = Color.FromArgb(92, 120, 143)
        ' Linked locals are loaded with ro True, which makes the row's text field read-only.
        _controis(_num_elementos).Txt_01_readonly = ro 'Se é só lectura

        Me.Pnl_controis.Controls.Add(_controis(_num_elementos))
        _posicion_control_actual = _num_elementos

        ' Control seleccionado
        AddHandler _controis(_num_elementos).Evento_modificouse, AddressOf Handles_Cambiou_o_control_seleccionado
        AddHandler _controis(_num_elementos).Evento_elemento_seleccionado, AddressOf Handles_Cambiou_o_elemento_seleccionado

        _controis(_num_elementos).Location = sup
        _controis(_num_elementos).Seleccionado = True
        _controis(_num_elementos).Txt_01.Focus()


        Me.Lkl_Eliminar.Enabled = True
    End Sub
    Private Sub Lkl_Eliminar_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_Eliminar.LinkClicked
        If _posicion_control_actual > -1 And _posicion_control_actual <= _num_elementos Then
            ' Only manual rows (ID_local -1) can be deleted here; linked rows go through the
            ' existing-locals form or Actualizar_locais.
            If Me._elementos.vLocais(_posicion_control_actual).ID_local = -1 Then
                Eliminar_elemento(_posicion_control_actual)
                Modificado = True
            Else
                mostrar_mensaxe("eliminar_local_programa_necesidades", _idioma, MsgBoxStyle.Information, "", True)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Removes a row, then shifts each later row up one index and into the previous slot, renumbers
    ''' Posicion and iposicion, and shrinks both arrays. For example, deleting 1 of rows 0..3 moves
    ''' old row 2 to index 1 at the deleted row's location, and old row 3 to index 2 just below it.
    ''' </summary>
    Private Sub Eliminar_elemento(ByVal pos As Integer)
        If _num_elementos >= 0 And pos > -1 And pos <= _num_elementos Then
            Dim pt As System.Drawing.Point

            pt = _controis(pos).Location
            Me.Pnl_controis.Controls.Remove(_controis(pos))
            RemoveHandler _controis(pos).Evento_modificouse, AddressOf Handles_Cambiou_o_control_seleccionado
            RemoveHandler _controis(pos).Evento_elemento_seleccionado, AddressOf Handles_Cambiou_o_elemento_seleccionado
            _controis(pos).Dispose()
            Me._num_elementos = Me._num_elementos - 1

            If Me._num_elementos >= 0 Then
                ' Reading index i+1 is valid here because the arrays are only shrunk after the
                ' loop.
                For i = pos To Me._num_elementos
                    _controis(i) = _controis(i + 1)
                    Me._elementos.vLocais(i) = Me._elementos.vLocais(i + 1)
                    _controis(i).Posicion = i
                    Me._elementos.vLocais(i).iposicion = i
                    _controis(i).Location = pt 'Cambiamos de ubicación
                    ' _controis(i+1) still refers to the row just moved into slot i, so the next
                    ' slot starts below it.
                    pt = New Point(pt.X, pt.Y + _controis(i + 1).Height)
                Next
                'Actualizamos o número de elementos
                ReDim Preserve _controis(Me._num_elementos)
                ReDim Preserve Me._elementos.vLocais(Me._num_elementos)

                ' Focus goes to the row that took over the deleted index or, if the last row was
                ' deleted, to the new last row.
                If pos <= Me._num_elementos And pos > -1 Then
                    _posicion_control_actual = pos
                    _eliminar = True
                    _controis(pos).Txt_01.Focus()
                Else
                    If Me._num_elementos >= 0 Then
                        _posicion_control_actual = Me._num_elementos
                        _eliminar = True
                        _controis(_posicion_control_actual).Txt_01.Focus()
                    End If
                End If
            Else
                ' Deleting the only row returns the control to its empty state and disables the
                ' delete link.
                _controis = Nothing
                Me._elementos = New Tipo_locais_ventas_portas_HS3
                _posicion_control_actual = -1
                Me.Lkl_Eliminar.Enabled = False
            End If
        End If
    End Sub
    ''' <summary>
    ''' Pushes an element back into the row found through its iposicion, with _cargando_datos forced
    ''' on so the row's change event does not mark the control modified.
    ''' </summary>
    Private Sub Cargar_os_datos_dun_elemento(ByRef e As Tipo_local_ventas_portas_HS3)
        ' Esta función pasa os datos dun elemento estructrurado, para que se visualicen no control do formulario
        Dim pos As Integer
        Dim car_dat As Boolean
        pos = e.iposicion
        car_dat = Me._cargando_datos
        Me._cargando_datos = True
        Me._controis(pos).Elemento = e
        ' If loading was already in progress, the flag is left True for the caller.
        If car_dat = False Then Me._cargando_datos = False 'A súa anterior posición
    End Sub
#End Region

#Region "Manexadores de Eventos dos controis HS3"
    ''' <summary>
    ''' Keeps a single selected row. It clears the first other row still marked selected, records
    ''' the new current row, and refreshes that row from vLocais.
    ''' </summary>
    Private Sub Handles_Cambiou_o_elemento_seleccionado(ByVal l As Control_local_ventas_portas_HS3_datos)
        'EN este manexador de eventos se recibe un elemento sobre o que se vai a seleccionar
        Dim pos As Integer
        pos = l.Posicion
        'Quitar o elemento seleccionado
        For i = 0 To Me._num_elementos
            ' Exit For assumes at most one other row was selected.
            If pos <> i And Me._controis(i).Seleccionado = True Then
                Me._controis(i).Seleccionado = False
                Exit For
            End If
        Next
        Me._posicion_control_actual = l.Posicion
        'Objeto para visualizar o tipo que se selecciona
        Cargar_os_datos_dun_elemento(Me._elementos.vLocais(l.Posicion))
    End Sub
#End Region

#Region "Manexadores de eventos dos controis do formulario"
    Private Sub Handles_Cambiou_o_control_seleccionado(ByVal ctrl As Control_local_ventas_portas_HS3_datos)
        If Me._controis IsNot Nothing Then
            ' Only edits from the current row are copied into vLocais; change events from other
            ' rows are ignored.
            If Me._posicion_control_actual = ctrl.Posicion Then
                Me._elementos.vLocais(ctrl.Posicion) = ctrl.Elemento
                'Si está cargando datos non se debe modificar o elemento
                If Me._cargando_datos = False Then Modificado = True
            End If
        End If
    End Sub
#End Region

#Region "Carga os elementos e devolve elemento valeiro"
    Private Sub Cargar_os_elementos_na_lista(ByVal ls As Tipo_locais_ventas_portas_HS3)
        Dim l As Tipo_local_ventas_portas_HS3
        ' A list with a Nothing vLocais produces no rows.
        If ls.vLocais IsNot Nothing Then
            For Each l In ls.vLocais
                ' Rows with a real programme ID are loaded read-only; manual rows stay editable.
                If l.ID_local <> -1 Then
                    Engadir_elemento(l, True)
                Else
                    Engadir_elemento(l, False)
                End If
            Next
        End If
    End Sub
    ''' <summary>
    ''' Template for a manual row: ID_local -1 marks it as manual, and the areas start at 1.
    ''' Engadir_elemento overwrites iposicion.
    ''' </summary>
    Private Function get_elemento_valeiro() As Tipo_local_ventas_portas_HS3
        get_elemento_valeiro.bCheckeado = False
        get_elemento_valeiro.dSupMinimaHS3 = 1
        get_elemento_valeiro.dSupMinimaProyecto = 1
        get_elemento_valeiro.dSupUtil = 1
        get_elemento_valeiro.iposicion = 0
        get_elemento_valeiro.sNome = ""
        get_elemento_valeiro.ID_local = -1
        get_elemento_valeiro.ID_local_HS3 = 0
    End Function
    Public Sub Valeirar_control()
        ' With _num_elementos at -1 the loop does not run, so the control can be cleared when it
        ' is already empty.
        For i = 0 To Me._num_elementos
            Me.Pnl_controis.Controls.Remove(_controis(i))
            RemoveHandler _controis(i).Evento_modificouse, AddressOf Handles_Cambiou_o_control_seleccionado
            RemoveHandler _controis(i).Evento_elemento_seleccionado, AddressOf Handles_Cambiou_o_elemento_seleccionado
            _controis(i).Dispose()
        Next
        Me._num_elementos = -1
        Me._controis = Nothing
        Me._elementos.vLocais = Nothing
        Me._elementos.iPosicion_local = -1
        Me._posicion_control_actual = -1
    End Sub

#End Region

#Region "Idiomas"

    Private Sub Cargar_idioma(ByVal idioma As Idiomas.IdiomasUtilidades.Idiomas)
        ' Link texts come from message keys for the chosen language.
        Lkl_Engadir.Text = cargar_mensaxe("310", idioma)
        Lkl_Eliminar.Text = cargar_mensaxe("309", idioma)
        Lkl_engadir_locais_existentes.Text = cargar_mensaxe("engadir_locais_existentes", idioma)
    End Sub

#End Region

#Region "Información ampliada"
    ''' <summary>
    ''' Shows the help RTF for the current language in a modal window titled with message 478.
    ''' </summary>
    Private Sub Lkl_04_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_04.LinkClicked
        Dim rtf As New controles.Form_Informacion_Rtf(controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
        rtf.titulo_formulario = cargar_mensaxe("478", Me._idioma)
        rtf.Titulo = rtf.titulo_formulario
        rtf.pe_de_paxina = ""
        rtf.Cargar_rtf(Get_Stream_Recurso_Incrustado(RTF_INFORMACION_01 & get_extenxion_rtf_del_idioma(Me._idioma)), RichTextBoxStreamType.RichText)
        rtf.ShowDialog()
    End Sub

#End Region

    ''' <summary>
    ''' Opens the existing-locals picker with the current list and the programme. On OK with
    ''' changes, entries are matched to rows by ID_local. A matched entry that is unchecked removes
    ''' its row, and an unmatched entry that is checked is added read-only. If no rows exist yet,
    ''' each checked entry is simply added.
    ''' </summary>
    Private Sub Lkl_engadir_locais_existentes_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_engadir_locais_existentes.LinkClicked
        Dim frm_locais_existenetes As New Form_mostrar_locais_ventas_portas
        frm_locais_existenetes.Locais_in = Me._elementos
        frm_locais_existenetes.Locais_necesidades = Me._locais_programa_necesidades
        frm_locais_existenetes.conP = conP
        If frm_locais_existenetes.ShowDialog = DialogResult.OK Then
            If frm_locais_existenetes.Modificado Then
                Dim elementos As Tipo_locais_ventas_portas_HS3
                elementos = frm_locais_existenetes.Locais_HS3_OUT
                Dim numm As Integer
                Dim numh As Integer
                Dim pos_enc As Integer
                Dim i, j, k, l As Integer
                If Me._controis IsNot Nothing Then
                    If elementos.vLocais IsNot Nothing Then
                        numm = elementos.vLocais.Length
                        numh = Me._elementos.vLocais.Length
                        pos_enc = -1
                        For i = 0 To numm - 1
                            pos_enc = -1
                            If Me._elementos.vLocais IsNot Nothing Then
                                ' Recomputed on each pass because earlier passes may have added or
                                ' removed rows, and deleting the last row leaves vLocais as
                                ' Nothing.
                                numh = Me._elementos.vLocais.Length
                            Else
                                numh = 0
                            End If
                            For j = 0 To numh - 1
                                If Me._elementos.vLocais(j).ID_local = elementos.vLocais(i).ID_local Then
                                    pos_enc = j
                                    Exit For
                                End If
                            Next
                            'Se encontramos xa o elemento 
                            If pos_enc > -1 Then
                                'E está desmarcado, eliminámolo do listado
                                If elementos.vLocais(i).bCheckeado = False Then
                                    Eliminar_elemento(pos_enc)
                                End If
                            Else
                                'Se non o encontramos
                                'E está marcardo
                                If elementos.vLocais(i).bCheckeado = True Then
                                    Engadir_elemento(elementos.vLocais(i), True)
                                End If
                            End If
                        Next
                    End If
                Else
                    If elementos.vLocais IsNot Nothing Then
                        k = elementos.vLocais.Length
                        For l = 0 To k - 1
                            If elementos.vLocais(l).bCheckeado Then
                                Engadir_elemento(elementos.vLocais(l), True)
                            End If
                        Next
                    End If
                End If
                ' Any accepted change from the picker marks the control modified, even when no row
                ' was actually added or removed.
                Modificado = True
            End If
        End If
        ' The picker is disposed whether or not the dialog returned OK.
        frm_locais_existenetes.Dispose()
    End Sub
    ''' <summary>
    ''' Checks each linked row (ID_local above -1) against the programme by iId. A row whose ID is
    ''' missing is turned into a manual row with ID_local -1. A found row gets its name and useful
    ''' area from the programme. If the programme is Nothing, every linked row becomes manual. For
    ''' example, a row with ID 7 absent from the programme is reloaded as editable and deletable.
    ''' </summary>
    Private Sub Actualizar_locais()
        'Realizamos unhas comprobacions sobre os locais que imos crear
        If Me._elementos.vLocais IsNot Nothing Then
            'Se hay locais definidos facemos a comprobación
            Dim num_locais_HS3, num_locais_programa_necesidades As Integer
            Dim i, k, l As Integer
            Dim encontrado As Boolean
            Dim pos_local_enc As Integer
            num_locais_HS3 = Me._elementos.vLocais.Length
            For i = 0 To num_locais_HS3 - 1
                If Me._elementos.vLocais(i).ID_local > -1 Then '1 iId -1 di que é un local manual
                    If _locais_programa_necesidades IsNot Nothing Then
                        'se hay locais definidos no programa de estudo programa de necesidades facemos a comprobación
                        'para iso, tal e como está deseñado o formulario, debemos comprobar que o local segue existiendo
                        'no programa de necesidades
                        num_locais_programa_necesidades = _locais_programa_necesidades.Length
                        encontrado = False
                        pos_local_enc = -1
                        For k = 0 To num_locais_programa_necesidades - 1
                            If Me._elementos.vLocais(i).ID_local = _locais_programa_necesidades(k).iId Then
                                encontrado = True
                                pos_local_enc = k
                                Exit For
                            End If
                        Next
                        If encontrado = False Then
                            'O que significa que o elemento non existe polo que hay que eliminalo
                            Me._elementos.vLocais(i).ID_local = -1
                        Else
                            If pos_local_enc > -1 Then
                                'Significa que hay que actualizar o seu nome respecto ao definido no programa de necesidades
                                Me._elementos.vLocais(i).sNome = _locais_programa_necesidades(pos_local_enc).sNombre_local
                                Me._elementos.vLocais(i).dSupUtil = _locais_programa_necesidades(pos_local_enc).dSuperficie_local
                            End If
                        End If
                    Else
                        Me._elementos.vLocais(i).ID_local = -1
                    End If
                End If
            Next
        End If
        ' Rebuilding through the Locais setter refreshes the read-only state from the updated IDs
        ' without marking the control modified.
        Me.Locais = Me._elementos
    End Sub

    ''' <summary>
    ''' Shows the same help RTF as Lkl_04, but with an empty title.
    ''' </summary>
    Private Sub Lkl_03_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_03.LinkClicked
        Dim informacion As controles.Form_Informacion_Rtf = New controles.Form_Informacion_Rtf(controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
        informacion.titulo_formulario = ""
        informacion.Titulo = informacion.titulo_formulario
        informacion.pe_de_paxina = ""
        informacion.Cargar_rtf(Get_Stream_Recurso_Incrustado(RTF_INFORMACION_01 & get_extenxion_rtf_del_idioma(Me._idioma)), RichTextBoxStreamType.RichText)
        informacion.ShowDialog()
    End Sub
End Class
#End Region
