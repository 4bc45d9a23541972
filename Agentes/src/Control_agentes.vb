' Edits a list of building agents, each shown as an item control stacked in a panel, with nine
' check boxes that set the agent-type flags of the selected item. Two parallel arrays hold each
' agent's data and its item control at the same index, and _num_elementos is the last used index,
' so every add, delete and selection works by index arithmetic on both arrays. Selecting an item
' sets _posicion_control_actual and then copies that item's flags into the check boxes. The boxes'
' CheckedChanged handlers write back into the element at that position, so the position must be
' set before loading. _cargando_datos stops these write-backs from marking the control modified,
' an element counts as valid only while at least one flag is set, and agents come from a create
' dialog, an edit dialog or an import chosen by Tipo_de_consulta.
Imports Agentes.Clase_estructuras_axente
Imports Idiomas

Public Class Control_agentes
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Base names of the embedded RTF resources for the nine info panels; Cargar_idioma_Infos
    ''' appends a language-dependent extension to each one.
    ''' </summary>
    Private Const RTF_INFORMACION_01 As String = "Rtf_info_axentes_promotor"
    Private Const RTF_INFORMACION_02 As String = "Rtf_info_axentes_proyectista"
    Private Const RTF_INFORMACION_03 As String = "Rtf_info_axentes_constructor"
    Private Const RTF_INFORMACION_04 As String = "Rtf_info_axentes_director_obra"
    Private Const RTF_INFORMACION_05 As String = "Rtf_info_axentes_director_ejec_obra"
    Private Const RTF_INFORMACION_06 As String = "Rtf_info_axentes_entidades"
    Private Const RTF_INFORMACION_07 As String = "Rtf_info_axentes_sumministradores"
    Private Const RTF_INFORMACION_08 As String = "Rtf_info_axentes_propietarios"
    Private Const RTF_INFORMACION_09 As String = "Rtf_info_axentes_otro_tipo"

    ''' <summary>
    ''' _elementos and _controis are parallel: index i of each belongs to the same agent, and both
    ''' hold _num_elementos + 1 slots after every add or delete.
    ''' </summary>
    Private _elementos() As Clase_estructuras_axente.Estructura_axente = New Estructura_axente() {}
    Private _controis() As Control_agentes_item = New Control_agentes_item() {}
    ''' <summary>
    ''' Index of the last element, not a count: -1 means the list is empty, which is why loops run
    ''' from 0 To _num_elementos.
    ''' </summary>
    Private _num_elementos As Integer = -1
    ''' <summary>
    ''' Index of the selected item, or -1 when there is none; every check box handler writes into
    ''' the element at this index.
    ''' </summary>
    Private _posicion_control_actual As Integer = -1

    Private _idioma As IdiomasUtilidades.Idiomas

    Private _mostrar_elementos As Boolean = False

    Private _modificado As Boolean = False
    ''' <summary>
    ''' True while data is being pushed into the check boxes, so their CheckedChanged handlers
    ''' update the element without setting Modificado.
    ''' </summary>
    Private _cargando_datos As Boolean = False

    ''' <summary>
    ''' Connections supplied by the host: the main and catalog ones go to the create and edit
    ''' dialogs, and the secondary one is the import source in B_Proxecto mode.
    ''' </summary>
    Public ConexionPrincipal As OleDb.OleDbConnection
    Public ConexionCat As OleDb.OleDbConnection
    Public ConexionSecundaria As OleDb.OleDbConnection

    Private _eliminar As Boolean = False


    ''' <summary>
    ''' Chooses the import path in Btn_importar_Click: A_Estudo imports from a chosen project
    ''' folder, and B_Proxecto imports from ConexionSecundaria.
    ''' </summary>
    Public Tipo_de_consulta As Enumerado_tipo_consulta = Enumerado_tipo_consulta.A_Estudo
    Public Ruta_proxectos As String = ""
    Public Version As String = ""
    ''' <summary>
    ''' Project versions accepted on import besides an exact match with Version; when this is
    ''' Nothing, only an exact match is accepted.
    ''' </summary>
    Public Versiones_compatibles() As String = New String() {}

    Public Event Evento_modificouse(ByVal c As Control_agentes)

    Public Enum Enumerado_tipo_consulta
        A_Estudo
        B_Proxecto
    End Enum

    Public ReadOnly Property Elementos() As Estructura_axente()
        Get
            Return _elementos
        End Get
    End Property

    Public Property Modificado() As Boolean
        Get
            Return _modificado
        End Get
        Set(ByVal value As Boolean)
            ' The event fires only on the change from False to True: setting True three times in a
            ' row raises it once, and it fires again only after the flag has been reset to False.
            If value = True And _modificado = False Then
                RaiseEvent Evento_modificouse(Me)
            End If
            _modificado = value
        End Set
    End Property

    Public Property Idioma() As IdiomasUtilidades.Idiomas
        Get
            Return _idioma
        End Get
        Set(ByVal value As IdiomasUtilidades.Idiomas)
            _idioma = value
            ' Changing the language reloads the RTF text of all nine info panels.
            Cargar_idioma(value)
        End Set
    End Property

    ''' <summary>The window f opened from this list speaks the language of the window that holds the list.</summary>
    Private Sub Dar_idioma(ByVal f As formulario_resx.form_resx, Optional ByVal modificar_tamaño As Boolean = True)
        ' The host form must be a form_resx: any other form makes the cast throw, and a control
        ' not yet placed on a form leaves dono as Nothing.
        Dim dono As formulario_resx.form_resx = CType(FindForm(), formulario_resx.form_resx)
        f.add_dir_idiomas(dono.dir_idiomas)
        f.cargar_idioma(dono.idioma(), modificar_tamaño)
    End Sub

    Private Sub Btn_crear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_crear.Click
        Dim f As Form_axentes_datos
        ' The catalog connection is passed both to the constructor and, below, as Conexion_CAT.
        f = New Form_axentes_datos(ConexionCat)
        Dar_idioma(f)
        f.Conexion = ConexionPrincipal
        f.Conexion_CAT = ConexionCat
        ' A cancelled dialog adds nothing and leaves the modified flag as it was.
        If (f.ShowDialog = Windows.Forms.DialogResult.OK) Then
            Engadir_elemento(f.Axente)
            Modificado = True
        End If
    End Sub

    Public Sub Engadir_elemento(ByVal e As Estructura_axente)
        Dim pt, pt_nova As Point
        ' The arrays grow by one slot; for the first element (index 0) there is nothing to keep,
        ' so a plain ReDim is enough.
        _num_elementos += 1
        If (_num_elementos = 0) Then
            ReDim _controis(_num_elementos), _elementos(_num_elementos)
        Else
            ReDim Preserve _controis(_num_elementos), _elementos(_num_elementos)
        End If
        _elementos(_num_elementos) = e
        ' Items stack downwards with no gap: the first sits at Y = 1 and each later one at the
        ' previous item's Y plus its height, so a first item of height 30 puts the second at Y =
        ' 31.
        If _num_elementos > 0 Then
            pt_nova = New Point(0, _controis(_num_elementos - 1).Location.Y + _controis(_num_elementos - 1).Height)
            pt = pt_nova
        Else
            pt_nova = New Point(0, 1)
            pt = pt_nova
        End If
        _controis(_num_elementos) = New Control_agentes_item

        ' The new item becomes the current position before its data is loaded, so the check box
        ' handlers fired by the load write into the new element and not into the one selected
        ' before.
        _posicion_control_actual = _num_elementos
        _controis(_num_elementos).Cargando_datos = True
        ' Posicion tells the item its own index, which the selection handler uses to find the
        ' matching element.
        _controis(_num_elementos).Posicion = _num_elementos
        Cargar_os_datos_dun_elemento(_elementos(_num_elementos), _num_elementos)
        _controis(_num_elementos).Color_No_Seleccionado = System.Drawing.Color.White
        _controis(_num_elementos).Color_Seleccionado = System.Drawing.Color.FromArgb(92, 120, 143)
        _controis(_num_elementos).Cargando_datos = False
        pnl_principal.Controls.Add(_controis(_num_elementos))
        ' Marks the new element valid, or shows its warning, depending on whether any flag is set.
        Comprobar_advertencia()
        Btn_editar.Enabled = True
        Btn_eliminar.Enabled = True
        ' The handler is attached before the item is marked selected below, so a selection event
        ' raised by that assignment is already handled here.
        AddHandler _controis(_num_elementos).Evento_seleccionado, AddressOf Handles_Cambiou_o_elemento_seleccionado
        _controis(_num_elementos).Location = pt
        _controis(_num_elementos).Seleccionado = True
        _controis(_num_elementos).Txt_01.Focus()
    End Sub


    Private Sub Eliminar_elemento(ByVal pos As Integer)
        Dim ii As Integer
        Dim pt, pt_aux, pt_sig As Point
        ' An empty list or a position outside 0 to _num_elementos makes this do nothing.
        If (_num_elementos >= 0 And pos >= 0 And pos <= _num_elementos) Then
            pt = _controis(pos).Location
            pnl_principal.Controls.Remove(_controis(pos))
            _num_elementos -= 1
            ' Later items move down one slot, each taking the location freed by the one before it.
            ' For three items and pos = 1, item 2 moves into slot 1 at the removed item's
            ' location, then the arrays shrink to two slots. Index ii + 1 is read before the
            ' shrink, so it still exists.
            If _num_elementos >= 0 Then
                pt_aux = pt
                For ii = pos To _num_elementos
                    _controis(ii) = _controis(ii + 1)
                    _elementos(ii) = _elementos(ii + 1)
                    ' Posicion is renumbered so each moved item still reports its own index when
                    ' it is selected.
                    _controis(ii).Posicion = ii
                    _controis(ii).Location = pt_aux
                    pt_sig = New Point(pt_aux.X, pt_aux.Y + _controis(ii + 1).Height)
                    pt_aux = pt_sig
                Next
                ReDim Preserve _controis(_num_elementos), _elementos(_num_elementos)
                ' Selection passes to the item that moved into the removed slot; when the last
                ' item was removed, pos is now past the end, so selection passes to the new last
                ' item.
                If pos <= _num_elementos And pos >= 0 Then
                    _posicion_control_actual = pos
                    _eliminar = True
                    _controis(pos).Txt_01.Focus()
                Else
                    If _num_elementos >= 0 Then
                        _posicion_control_actual = _num_elementos
                        _eliminar = True
                        _controis(_posicion_control_actual).Txt_01.Focus()
                    End If
                End If
            Else
                ' Removing the only item resets the whole control to its empty state.
                Valeirar_control()
            End If
        End If
    End Sub

    Private Sub Cargar_os_datos_dun_elemento(ByRef e As Estructura_axente, ByVal pos As Integer)
        ' The previous value is kept so that a caller already in loading mode, such as
        ' Cargar_os_elementos_na_lista, stays in loading mode after this returns.
        Dim formaneterior As Boolean = _cargando_datos
        _cargando_datos = True
        _controis(pos).Cargando_datos = True
        ' The item shows "surname, name" only when both parts are non-empty; otherwise it shows
        ' only nombre, even when nombre is empty and apellidos is not.
        If (e.axente.nombre <> "" And e.axente.apellidos <> "") Then
            _controis(pos).Texto_01 = e.axente.apellidos + ", " + e.axente.nombre
        Else
            _controis(pos).Texto_01 = e.axente.nombre
        End If
        ' Only boxes whose state actually changes raise CheckedChanged, and those handlers write
        ' the same value back into the element at _posicion_control_actual.
        ck_AxenteLOE_1.Checked = e.axente.AgenteLOE_1
        ck_AxenteLOE_2.Checked = e.axente.AgenteLOE_2
        ck_AxenteLOE_3.Checked = e.axente.AgenteLOE_3
        ck_AxenteLOE_4.Checked = e.axente.AgenteLOE_4
        ck_AxenteLOE_5.Checked = e.axente.AgenteLOE_5
        ck_AxenteLOE_6.Checked = e.axente.AgenteLOE_6
        ck_AxenteLOE_7.Checked = e.axente.AgenteLOE_7
        ck_AxenteLOE_8.Checked = e.axente.AgenteLOE_8
        ck_AxenteLOE_9.Checked = e.axente.AgenteLOE_9
        _controis(pos).Cargando_datos = False
        If Not (formaneterior) Then
            _cargando_datos = False
        End If
    End Sub

    Private Sub Handles_Cambiou_o_elemento_seleccionado(ByVal l As Control_agentes_item)
        Dim i, pos_eliminar As Integer
        pos_eliminar = l.Posicion
        ' At most one other item can be selected, so the loop stops after deselecting the first
        ' one it finds.
        For i = 0 To _num_elementos
            If pos_eliminar <> i And _controis(i).Seleccionado Then
                _controis(i).Seleccionado = False
                Exit For
            End If
        Next
        ' When the panel is already visible it is hidden first, so mostrar_des always runs from a
        ' hidden state.
        If TPanel_tipos_axentes.Visible Then
            Me.TPanel_tipos_axentes.ocultar_des()
            Me.TPanel_tipos_axentes.Visible = False
        End If
        Me.TPanel_tipos_axentes.mostrar_des()
        Me.TPanel_tipos_axentes.Visible = True
        ' The position is set before loading for the same reason as in Engadir_elemento.
        _posicion_control_actual = l.Posicion
        Cargar_os_datos_dun_elemento(_elementos(l.Posicion), l.Posicion)
    End Sub

    Public Sub Cargar_os_elementos_na_lista(ByVal ls() As Estructura_axente)
        Dim e As Estructura_axente
        ' Loading mode stays on across the whole batch, so no check box change made while adding
        ' sets Modificado. The new agents are appended to the current items rather than replacing
        ' them, and Nothing or an empty array adds nothing.
        _cargando_datos = True
        If Not (ls Is Nothing) Then
            If ls.Length > 0 Then
                For Each e In ls
                    Engadir_elemento(e)
                Next
            End If
        End If
        _cargando_datos = False
    End Sub

    Public Sub Valeirar_control()
        Dim i As Integer
        ' Every item is removed from the panel, then the arrays and indexes return to the empty
        ' state (-1), and editing and deleting are disabled because both need a selection.
        For i = 0 To _num_elementos
            pnl_principal.Controls.Remove(_controis(i))
        Next
        Me.TPanel_tipos_axentes.ocultar_des()
        Me.TPanel_tipos_axentes.Visible = False
        _num_elementos = -1
        _controis = New Control_agentes_item() {}
        _elementos = New Estructura_axente() {}
        _posicion_control_actual = -1
        Btn_editar.Enabled = False
        Btn_eliminar.Enabled = False
    End Sub

    Private Sub Cargar_idioma(ByVal idioma As IdiomasUtilidades.Idiomas)
        Cargar_idioma_Infos(idioma)
    End Sub

    Private Sub Comprobar_advertencia()
        ' Only the selected element is checked; with no selection nothing changes.
        If (_posicion_control_actual > -1 And _posicion_control_actual < _elementos.Length) Then
            ' An element is valid when at least one of the nine flags is set: flag 3 alone gives
            ' valid and no warning, while no flags set gives the warning and valid = False.
            If _elementos(_posicion_control_actual).axente.AgenteLOE_1 Or _elementos(_posicion_control_actual).axente.AgenteLOE_2 Or _elementos(_posicion_control_actual).axente.AgenteLOE_3 Or _elementos(_posicion_control_actual).axente.AgenteLOE_4 Or _elementos(_posicion_control_actual).axente.AgenteLOE_5 Or _elementos(_posicion_control_actual).axente.AgenteLOE_6 Or _elementos(_posicion_control_actual).axente.AgenteLOE_7 Or _elementos(_posicion_control_actual).axente.AgenteLOE_8 Or _elementos(_posicion_control_actual).axente.AgenteLOE_9 Then
                _controis(_posicion_control_actual).Mostrar_advertencia = False
                _elementos(_posicion_control_actual).valido = True
            Else
                _controis(_posicion_control_actual).Mostrar_advertencia = True
                _elementos(_posicion_control_actual).valido = False
            End If
        End If
    End Sub

    Private Sub Btn_editar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_editar.Click
        Dim f As Form_axentes_datos
        ' Edits the selected element; the result is applied only when the dialog returns OK and
        ' reports a change.
        If (_posicion_control_actual > -1 And _posicion_control_actual <= _num_elementos) Then
            f = New Form_axentes_datos(_elementos(_posicion_control_actual), ConexionCat)
            Dar_idioma(f)
            f.Conexion = ConexionPrincipal
            f.Conexion_CAT = ConexionCat
            If (f.ShowDialog = Windows.Forms.DialogResult.OK And f.Modificado = True) Then
                ' The dialog's agent is shown in the selected item, and its flags reach _elementos
                ' through the check box handlers as each box changes.
                Cargar_os_datos_dun_elemento(f.Axente, _posicion_control_actual)
                Modificado = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Each of the nine handlers copies its box into the matching flag of the selected element,
    ''' recomputes validity, and sets Modificado unless data is being loaded.
    ''' </summary>
    Private Sub ck_AxenteLOE_1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ck_AxenteLOE_1.CheckedChanged
        If (_posicion_control_actual > -1 And _posicion_control_actual < _elementos.Length) Then
            _elementos(_posicion_control_actual).axente.AgenteLOE_1 = ck_AxenteLOE_1.Checked
            Comprobar_advertencia()
            If Not (_cargando_datos) Then Modificado = True
        End If
    End Sub

    Private Sub ck_AxenteLOE_2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ck_AxenteLOE_2.CheckedChanged
        If (_posicion_control_actual > -1 And _posicion_control_actual < _elementos.Length) Then
            _elementos(_posicion_control_actual).axente.AgenteLOE_2 = ck_AxenteLOE_2.Checked
            Comprobar_advertencia()
            If Not (_cargando_datos) Then
                Modificado = True
            End If
        End If
    End Sub

    Private Sub ck_AxenteLOE_3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ck_AxenteLOE_3.CheckedChanged
        If (_posicion_control_actual > -1 And _posicion_control_actual < _elementos.Length) Then
            _elementos(_posicion_control_actual).axente.AgenteLOE_3 = ck_AxenteLOE_3.Checked
            Comprobar_advertencia()
            If Not (_cargando_datos) Then
                Modificado = True
            End If
        End If
    End Sub

    Private Sub ck_AxenteLOE_4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ck_AxenteLOE_4.CheckedChanged
        If (_posicion_control_actual > -1 And _posicion_control_actual < _elementos.Length) Then
            _elementos(_posicion_control_actual).axente.AgenteLOE_4 = ck_AxenteLOE_4.Checked
            Comprobar_advertencia()
            If Not (_cargando_datos) Then
                Modificado = True
            End If
        End If
    End Sub

    Private Sub ck_AxenteLOE_5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ck_AxenteLOE_5.CheckedChanged
        If (_posicion_control_actual > -1 And _posicion_control_actual < _elementos.Length) Then
            _elementos(_posicion_control_actual).axente.AgenteLOE_5 = ck_AxenteLOE_5.Checked
            Comprobar_advertencia()
            If Not (_cargando_datos) Then
                Modificado = True
            End If
        End If
    End Sub

    Private Sub ck_AxenteLOE_6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ck_AxenteLOE_6.CheckedChanged
        If (_posicion_control_actual > -1 And _posicion_control_actual < _elementos.Length) Then
            _elementos(_posicion_control_actual).axente.AgenteLOE_6 = ck_AxenteLOE_6.Checked
            Comprobar_advertencia()
            If Not (_cargando_datos) Then
                Modificado = True
            End If
        End If
    End Sub

    Private Sub ck_AxenteLOE_7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ck_AxenteLOE_7.CheckedChanged
        If (_posicion_control_actual > -1 And _posicion_control_actual < _elementos.Length) Then
            _elementos(_posicion_control_actual).axente.AgenteLOE_7 = ck_AxenteLOE_7.Checked
            Comprobar_advertencia()
            If Not (_cargando_datos) Then
                Modificado = True
            End If
        End If
    End Sub

    Private Sub ck_AxenteLOE_8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ck_AxenteLOE_8.CheckedChanged
        If (_posicion_control_actual > -1 And _posicion_control_actual < _elementos.Length) Then
            _elementos(_posicion_control_actual).axente.AgenteLOE_8 = ck_AxenteLOE_8.Checked
            Comprobar_advertencia()
            If Not (_cargando_datos) Then
                Modificado = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Flag 9 follows the same steps; because the range check uses _elementos.Length, a box change
    ''' with an empty list (position -1) is ignored.
    ''' </summary>
    Private Sub ck_AxenteLOE_9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ck_AxenteLOE_9.CheckedChanged
        If (_posicion_control_actual > -1 And _posicion_control_actual < _elementos.Length) Then
            _elementos(_posicion_control_actual).axente.AgenteLOE_9 = ck_AxenteLOE_9.Checked
            Comprobar_advertencia()
            If Not (_cargando_datos) Then
                Modificado = True
            End If
        End If
    End Sub

    Private Sub Btn_importar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_importar.Click
        ' Imported agents are appended to the current ones, and the control is marked modified
        ' only when at least one agent was actually added.
        Select Case Tipo_de_consulta
            Case Enumerado_tipo_consulta.A_Estudo
                Dim f As New Form_carga_proxecto(Ruta_proxectos)
                Dim dir As String = ""

                Dar_idioma(f, False)
                If f.ShowDialog = Windows.Forms.DialogResult.OK Then
                    ' An exact version match goes straight on; otherwise the version must appear
                    ' in Versiones_compatibles, and when that list is Nothing the import stops
                    ' with a message. Exit Select leaves the whole import.
                    If Version = f.version Then
                    ElseIf Not (Versiones_compatibles Is Nothing) Then
                        If Array.IndexOf(Versiones_compatibles, f.version) = -1 Then
                            IdiomasUtilidades.mostrar_mensaxe(String.Format(IdiomasUtilidades.cargar_mensaxe("axentes_aviso_07", _idioma), f.version, Me.Version), MsgBoxStyle.Information, False)
                            Exit Select
                        End If
                    Else
                        IdiomasUtilidades.mostrar_mensaxe("La versión " & f.version & " del proyecto es incompatible a la versión" & Me.Version & " del programa de memorias", MsgBoxStyle.Information, False)
                        Exit Select
                    End If
                    ' The chosen folder must exist, and the data is read from the file
                    ' P_000001.mdb inside it through the Jet OLE DB provider.
                    dir = f.tbx_ruta_proxecto.Text
                    If Not (dir Is Nothing) And dir <> "" Then
                        If IO.Directory.Exists(dir) Then
                            Dim f2 As New Form_importar_axentes_proxecto
                            Dim index1 As Integer
                            Dar_idioma(f2, False)
                            ' The new connection is kept in ConexionSecundaria, replacing whatever
                            ' the host had set there.
                            ConexionSecundaria = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source= " & dir & IO.Path.DirectorySeparatorChar & "P_000001.mdb")
                            f2.ConexionPrincipal = ConexionSecundaria
                            ' The dialog receives the current agents as input and returns the
                            ' chosen ones; nothing is added unless its list loads and it closes
                            ' with OK.
                            f2.Agentes_de_entrada = _elementos
                            If f2.Cargar_os_axentes_da_bd_na_lista() Then
                                If f2.ShowDialog = Windows.Forms.DialogResult.OK Then
                                    Dim agentes() As Estructura_axente
                                    agentes = f2.Agentes_resultado
                                    If Not (agentes Is Nothing) Then
                                        If agentes.Length > 0 Then
                                            ' Imported agents are appended one by one, and each
                                            ' one becomes the selected item as it is added. Each
                                            ' comes as a new agent (id -1): its id is the other
                                            ' database's, and saving would update the row of
                                            ' that id here instead of inserting it.
                                            For index1 = 0 To agentes.Length - 1
                                                agentes(index1).axente.id = -1
                                                Me.Engadir_elemento(agentes(index1))
                                            Next
                                            Modificado = True
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            ' In project mode the source is ConexionSecundaria as the host (or an earlier study
            ' import) left it, and the steps match the study case, including the id reset to -1.
            Case Enumerado_tipo_consulta.B_Proxecto
                Dim f As New Form_importar_axentes_estudo
                Dim index1 As Integer
                Dar_idioma(f, False)
                f.ConexionPrincipal = ConexionSecundaria
                f.Agentes_de_entrada = _elementos
                If f.Cargar_os_axentes_da_bd_na_lista() Then
                    If f.ShowDialog = Windows.Forms.DialogResult.OK Then
                        Dim agentes() As Estructura_axente
                        agentes = f.Agentes_resultado
                        If Not (agentes Is Nothing) Then
                            If agentes.Length > 0 Then
                                For index1 = 0 To agentes.Length - 1
                                    agentes(index1).axente.id = -1
                                    Me.Engadir_elemento(agentes(index1))
                                Next
                                Modificado = True
                            End If
                        End If
                    End If
                End If
        End Select
    End Sub

    Private Sub Btn_eliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_eliminar.Click
        ' Deletion needs a selection and a confirmation; MsgBoxStyle.DefaultButton2 makes the
        ' second button the dialog's default.
        If (_posicion_control_actual > -1 And _posicion_control_actual < _elementos.Length) Then
            Dim f As New Form_mensaxe(IdiomasUtilidades.cargar_mensaxe("eliminar_axente", _idioma), IdiomasUtilidades.cargar_mensaxe("22", _idioma), IdiomasUtilidades.cargar_mensaxe("23", _idioma), "Advertencia", MsgBoxStyle.DefaultButton2)
            If f.ShowDialog = Windows.Forms.DialogResult.OK Then
                Eliminar_elemento(_posicion_control_actual)
                Modificado = True
            End If
        End If
    End Sub

    Private Sub Cargar_idioma_Infos(ByVal idioma As IdiomasUtilidades.Idiomas)
        Dim st As IO.Stream
        ' Each panel reads the stream of an embedded RTF resource named by its constant plus the
        ' extension for the given language, and the same call repeats for all nine panels.
        st = IdiomasUtilidades.Get_Stream_Recurso_Incrustado(RTF_INFORMACION_01 & IdiomasUtilidades.get_extenxion_rtf_del_idioma(idioma))
        Control_info_imagen_01.Cargar_RTF_con_imaxe(st, RichTextBoxStreamType.RichText, "", "", "", controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
        st = IdiomasUtilidades.Get_Stream_Recurso_Incrustado(RTF_INFORMACION_02 & IdiomasUtilidades.get_extenxion_rtf_del_idioma(idioma))
        Control_info_imagen_02.Cargar_RTF_con_imaxe(st, RichTextBoxStreamType.RichText, "", "", "", controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
        st = IdiomasUtilidades.Get_Stream_Recurso_Incrustado(RTF_INFORMACION_03 & IdiomasUtilidades.get_extenxion_rtf_del_idioma(idioma))
        Control_info_imagen_03.Cargar_RTF_con_imaxe(st, RichTextBoxStreamType.RichText, "", "", "", controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
        st = IdiomasUtilidades.Get_Stream_Recurso_Incrustado(RTF_INFORMACION_04 & IdiomasUtilidades.get_extenxion_rtf_del_idioma(idioma))
        Control_info_imagen_04.Cargar_RTF_con_imaxe(st, RichTextBoxStreamType.RichText, "", "", "", controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
        st = IdiomasUtilidades.Get_Stream_Recurso_Incrustado(RTF_INFORMACION_05 & IdiomasUtilidades.get_extenxion_rtf_del_idioma(idioma))
        Control_info_imagen_05.Cargar_RTF_con_imaxe(st, RichTextBoxStreamType.RichText, "", "", "", controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
        st = IdiomasUtilidades.Get_Stream_Recurso_Incrustado(RTF_INFORMACION_06 & IdiomasUtilidades.get_extenxion_rtf_del_idioma(idioma))
        Control_info_imagen_06.Cargar_RTF_con_imaxe(st, RichTextBoxStreamType.RichText, "", "", "", controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
        st = IdiomasUtilidades.Get_Stream_Recurso_Incrustado(RTF_INFORMACION_07 & IdiomasUtilidades.get_extenxion_rtf_del_idioma(idioma))
        Control_info_imagen_07.Cargar_RTF_con_imaxe(st, RichTextBoxStreamType.RichText, "", "", "", controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
        st = IdiomasUtilidades.Get_Stream_Recurso_Incrustado(RTF_INFORMACION_08 & IdiomasUtilidades.get_extenxion_rtf_del_idioma(idioma))
        Control_info_imagen_08.Cargar_RTF_con_imaxe(st, RichTextBoxStreamType.RichText, "", "", "", controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
        st = IdiomasUtilidades.Get_Stream_Recurso_Incrustado(RTF_INFORMACION_09 & IdiomasUtilidades.get_extenxion_rtf_del_idioma(idioma))
        Control_info_imagen_09.Cargar_RTF_con_imaxe(st, RichTextBoxStreamType.RichText, "", "", "", controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
    End Sub
End Class
