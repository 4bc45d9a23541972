' Manages a vertical list of Control_item_solo rows inside pnl_datos, each mirrored by an
' Item_solo in _elementos.Solos at the same index, so both arrays are always resized and reordered
' together. _num_elementos holds the last valid index and is -1 when the list is empty. Adding
' stacks a new row below the last one and makes it current, while removing closes the gap by
' shifting later rows up. Selecting a row highlights it and copies its stored values into the
' shared editing fields, and name edits are checked against the other rows before being stored.
' _cargando_datos suppresses the modified flag and change events while data is being loaded.
Imports Tipos_de_datos.Enumerados

Partial Public Class Control_solos
    Inherits System.Windows.Forms.UserControl

#Region "Eventos"
#End Region
#Region "Declaracions"
#End Region
#Region "Manexadores Control"
    ''' <summary>
    ''' Clearing the loading flag first makes Engadir_elemento set Modificado and raise
    ''' Evento_engadiuse_elemento for this user-driven addition, using a blank entry.
    ''' </summary>
    Private Sub LinkLabel_Engadir_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_Engadir.LinkClicked
        _cargando_datos = False
        Engadir_elemento(get_elemento_valeiro)
    End Sub
    Private Sub LinkLabel_Eliminar_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_Eliminar.LinkClicked
        ' Acts only when the list has at least one row and there is a current row to remove.
        If _num_elementos >= 0 And _posicion_control_actual > -1 Then
            ' The removed row's location becomes the slot where the first shifted row is placed.
            Dim pos_ant_ctrl As Point = _controis_nomes(_posicion_control_actual).Location
            Dim ctrl_eliminado As Control_item_solo = _controis_nomes(_posicion_control_actual)
            Me.pnl_datos.Controls.Remove(ctrl_eliminado)
            ' The handlers are detached before Dispose so the removed row can no longer route its
            ' events into this control.
            RemoveHandler ctrl_eliminado.Perdeu_o_foco_o_nome_da_porta_de_evacuacion, AddressOf Cambiou_o_nome_do_elemento_seleccionado
            RemoveHandler ctrl_eliminado.Evento_cambiou_o_nome_da_porta_de_evacuacion, AddressOf Cambiou_o_nome_do_elemento_seleccionado2
            RemoveHandler ctrl_eliminado.Evento_elemento_seleccionado, AddressOf Cambiou_o_elemento_seleccionado_seleccionado
            ctrl_eliminado.Dispose()
            ' _num_elementos now holds the new last index; -1 means the only row was removed.
            _num_elementos -= 1
            If _num_elementos = -1 Then
                _vacio = True
            End If
            If _num_elementos >= 0 Then
                ' Shifts every later row down one index. Example: rows 0..2 with row 0 removed
                ' gives _num_elementos = 1, so slot 0 takes old row 1 and slot 1 takes old row 2;
                ' old slot 2 still exists here, so i + 1 stays in bounds.
                For i As Integer = _posicion_control_actual To _num_elementos
                    _controis_nomes(i) = _controis_nomes(i + 1)
                    _elementos.Solos(i) = _elementos.Solos(i + 1)
                    ' Both the control and its entry get the new index, because handlers locate
                    ' the entry through the control's Posicion.
                    _controis_nomes(i).Posicion = i
                    _elementos.Solos(i).posicion = i
                    _controis_nomes(i).Location = pos_ant_ctrl
                    ' The next row goes directly below the one just moved, offset by that row's
                    ' height.
                    Dim np As New Point(pos_ant_ctrl.X, pos_ant_ctrl.Y + _controis_nomes(i + 1).Height)
                    pos_ant_ctrl = np
                Next
                ' After the shift the old last slot holds a duplicate; shrinking both arrays to
                ' _num_elementos + 1 drops it and keeps the two arrays the same length.
                ReDim Preserve _controis_nomes(_num_elementos)
                ReDim Preserve _elementos.Solos(_num_elementos)
                ' If the removed row was not the last, the row that took its index gets focus;
                ' otherwise the current position moves to the new last row.
                If _posicion_control_actual <= _num_elementos And _posicion_control_actual > -1 Then
                    _controis_nomes(_posicion_control_actual).Txt_Nome_elemento.Focus()
                ElseIf _num_elementos >= 0 Then
                    _posicion_control_actual = _num_elementos
                    _controis_nomes(_posicion_control_actual).Txt_Nome_elemento.Focus()
                End If
            Else
                ' With no rows left, the arrays and both positions return to their empty state and
                ' the TransPanels are hidden.
                _controis_nomes = Nothing
                _elementos = New Global.Tipos_de_datos.Estructuras.Item_solos
                _posicion_control_actual = -1
                _posicion_elemento_seleccionado = -1
                If TransPanel_02.Visible Then
                    Me.TransPanel_01.ocultar_des()
                    Me.TransPanel_01.Visible = False
                    Me.TransPanel_02.ocultar_des()
                    Me.TransPanel_02.Visible = False
                End If
            End If
            _modificado = True
            RaiseEvent Evento_eliminouse_elemento(Me)
        End If
    End Sub
#End Region
#Region "Xestion dos elementos na lista"
    ''' <summary>
    ''' Appends entry e as a new last row: grows both arrays, creates its control below the previous
    ''' one, wires its events and makes it the current, selected and focused row.
    ''' </summary>
    Private Sub Engadir_elemento(ByVal e As Tipos_de_datos.Estructuras.Item_solo)
        _num_elementos += 1
        ' For the first row the arrays may be Nothing, so they are created instead of preserved.
        If _num_elementos = 0 Then
            ReDim _controis_nomes(_num_elementos)
            ReDim _elementos.Solos(_num_elementos)
        Else
            ReDim Preserve _controis_nomes(_num_elementos)
            ReDim Preserve _elementos.Solos(_num_elementos)
        End If
        _elementos.Solos(_num_elementos) = e
        Dim np, p As Point
        ' Each row starts where the previous one ends. Example: a previous row at Y = 1 with
        ' height 20 puts the new row at Y = 21; the first row always sits at (0, 1).
        If _num_elementos > 0 Then
            p = New Point(0, _controis_nomes(_num_elementos - 1).Location.Y + _controis_nomes(_num_elementos - 1).Height)
            np = p
        Else
            p = New Point(0, 1)
            np = p
            _vacio = False
        End If
        _controis_nomes(_num_elementos) = New Control_item_solo
        ' The new row becomes the selected position in the structure and the current position in
        ' this control.
        _elementos.Posicion_solo_seleccionado = _num_elementos
        _controis_nomes(_num_elementos).Posicion = _num_elementos
        _controis_nomes(_num_elementos).Nome_do_elemento = e.Nome_solo
        _posicion_control_actual = _num_elementos
        _elementos.Solos(_num_elementos).posicion = _num_elementos

        Me.pnl_datos.Controls.Add(_controis_nomes(_num_elementos))
        _controis_nomes(_num_elementos).Location = np
        _controis_nomes(_num_elementos).Color_No_Seleccionado = Global.System.Drawing.Color.White
        _controis_nomes(_num_elementos).Color_Seleccionado = Global.System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        ' Focus loss runs the checked rename with a message, each name change runs the silent
        ' rename, and selection loads the row's data.
        AddHandler Me._controis_nomes(_num_elementos).Perdeu_o_foco_o_nome_da_porta_de_evacuacion, AddressOf Cambiou_o_nome_do_elemento_seleccionado
        AddHandler Me._controis_nomes(_num_elementos).Evento_cambiou_o_nome_da_porta_de_evacuacion, AddressOf Cambiou_o_nome_do_elemento_seleccionado2
        AddHandler Me._controis_nomes(_num_elementos).Evento_elemento_seleccionado, AddressOf Cambiou_o_elemento_seleccionado_seleccionado
        _controis_nomes(_num_elementos).Seleccionado = True
        _controis_nomes(_num_elementos).Txt_Nome_elemento.Focus()
        ' During bulk loading no modified flag or event is raised, so loading a saved list does
        ' not look like a user edit.
        If _cargando_datos = False Then
            Modificado = True
            RaiseEvent Evento_engadiuse_elemento(Me)
        End If
    End Sub
    ''' <summary>
    ''' Runs when a row's name box loses focus; it acts only for the current row and only when its
    ''' text differs from the stored name.
    ''' </summary>
    Private Sub Cambiou_o_nome_do_elemento_seleccionado(ByVal ctrl As Control_item_solo)
        If _controis_nomes IsNot Nothing Then
            If _posicion_control_actual = ctrl.Posicion Then
                If ctrl.Nome_do_elemento <> _elementos.Solos(ctrl.Posicion).Nome_solo Then
                    ' The control stored at that slot is compared against the names of every other
                    ' slot.
                    If Not Hai_mais_dun_elemento_co_mesmo_nome(_controis_nomes(ctrl.Posicion), ctrl.Posicion) Then
                        _elementos.Solos(ctrl.Posicion).Nome_solo = ctrl.Nome_do_elemento
                    Else
                        ' A repeated name is not stored; the message is shown in the loaded
                        ' language and focus returns to the name box so it can be corrected.
                        Idiomas.IdiomasUtilidades.mostrar_mensaxe(473, _idioma, MsgBoxStyle.Exclamation, "", False)
                        ctrl.Txt_Nome_elemento.Focus()
                    End If
                    ' The change event fires whether or not the new name was accepted.
                    If _cargando_datos = False Then
                        Modificado = True
                        RaiseEvent Evento_cambiou_os_datos_do_elemento_seleccionado(Me)
                    End If
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Stores every name change that no other entry uses; the message for a repeated name is
    ''' shown only in Cambiou_o_nome_do_elemento_seleccionado.
    ''' </summary>
    Private Sub Cambiou_o_nome_do_elemento_seleccionado2(ByVal ctrl As Control_item_solo)
        If _controis_nomes IsNot Nothing Then
            If _posicion_control_actual = ctrl.Posicion Then
                ' A repeated name is skipped without notice, so the stored name keeps its last
                ' unique value until the focus-loss check reports it.
                If Not Hai_mais_dun_elemento_co_mesmo_nome(ctrl, ctrl.Posicion) Then _elementos.Solos(ctrl.Posicion).Nome_solo = ctrl.Nome_do_elemento
                ' The modified flag and event follow every change of the current row's name,
                ' stored or not.
                If _cargando_datos = False Then
                    Modificado = True
                    RaiseEvent Evento_cambiou_os_datos_do_elemento_seleccionado(Me)
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Returns True when any row other than index pos shows the same non-empty name as e. Example:
    ''' names "A", "B", "A" with pos 0 finds a match at index 2 and returns True.
    ''' </summary>
    Private Function Hai_mais_dun_elemento_co_mesmo_nome(ByVal e As Control_item_solo, ByVal pos As Integer) As Boolean
        Dim l As Integer
        Hai_mais_dun_elemento_co_mesmo_nome = False
        l = 0
        If _controis_nomes IsNot Nothing Then
            For i As Integer = 0 To _controis_nomes.Length - 1
                If i <> pos Then
                    ' Empty names are never counted, so several unnamed rows can coexist.
                    If Not _controis_nomes(i).Nome_do_elemento = "" And _controis_nomes(i).Nome_do_elemento = e.Nome_do_elemento Then
                        l += 1
                    End If
                End If
            Next
        End If
        If l > 0 Then
            Hai_mais_dun_elemento_co_mesmo_nome = True
        End If
    End Function
#End Region
#Region "xestion da seleccion dun elemento"
    ''' <summary>
    ''' Copies entry e into the shared editing fields. e is passed ByRef, so defaults filled in for
    ''' unset choices are written back into the array element itself.
    ''' </summary>
    Private Sub Cargar_os_datos_dun_elemento(ByRef e As Tipos_de_datos.Estructuras.Item_solo)
        Dim pos As Integer
        Dim cd As Boolean
        pos = e.posicion
        ' The previous loading state is saved so a call made during bulk loading leaves the flag
        ' set afterwards.
        cd = _cargando_datos
        _cargando_datos = True
        _controis_nomes(pos).Nome_do_elemento = e.Nome_solo
        ' A value below 0 means no choice yet. If the combo already shows index 0, assigning it
        ' again would change nothing, so the default index and item text are written straight into
        ' the entry; otherwise the combo is moved to 0. The same pattern repeats for every combo
        ' below.
        If e.ePresencia_de_auga > -1 Then
            Ccf_presencia_auga.SelectedIndex = e.ePresencia_de_auga
        Else
            If Ccf_presencia_auga.SelectedIndex = 0 Then
                e.ePresencia_de_auga = 0
                e.sPresencia_de_auga = Ccf_presencia_auga.SelectedItem
            Else
                Ccf_presencia_auga.SelectedIndex = 0
            End If
        End If
        If e.eCoeficiente_permeabilidade > -1 Then
            Ccf_coef_permeabilidade.SelectedIndex = e.eCoeficiente_permeabilidade
        Else
            If Ccf_coef_permeabilidade.SelectedIndex = 0 Then
                e.eCoeficiente_permeabilidade = 0
                e.sCoeficiente_permeabilidade = Ccf_coef_permeabilidade.SelectedItem
            Else
                Ccf_coef_permeabilidade.SelectedIndex = 0
            End If
        End If
        Txt_grao_impermeabilidade_CTE.Text = e.sGrado_impermeabilidade_CTE
        If e.eGrado_impermeabilidade_muro > -1 Then
            Ccf_grado_impermeabilidade.SelectedIndex = e.eGrado_impermeabilidade_muro
        Else
            If Ccf_grado_impermeabilidade.SelectedIndex = 0 Then
                e.eGrado_impermeabilidade_muro = 0
                e.sGrado_impermeabilidade_muro = Ccf_grado_impermeabilidade.SelectedItem
            Else
                Ccf_grado_impermeabilidade.SelectedIndex = 0
            End If
        End If
        ' The flag maps to the first combo item when True and the second when False.
        If e.bE_in_situ Then
            Ccf_e_in_situ.SelectedIndex = 0
        Else
            Ccf_e_in_situ.SelectedIndex = 1
        End If
        If e.eTipo_de_muro > -1 Then
            Ccf_tipo_muro.SelectedIndex = e.eTipo_de_muro
        Else
            If Ccf_tipo_muro.SelectedIndex = 0 Then
                e.eTipo_de_muro = 0
                e.sTipo_de_muro = Ccf_tipo_muro.SelectedItem
            Else
                Ccf_tipo_muro.SelectedIndex = 0
            End If
        End If
        If e.eTipo_de_solo > -1 Then
            Ccf_tipo_solo.SelectedIndex = e.eTipo_de_solo
        Else
            If Ccf_tipo_solo.SelectedIndex = 0 Then
                e.eTipo_de_solo = 0
                e.sTipo_de_solo = Ccf_tipo_solo.SelectedItem
            Else
                Ccf_tipo_solo.SelectedIndex = 0
            End If
        End If
        If e.eTipo_intervencion_no_terreo > -1 Then
            Ccf_tipo_de_intervencion.SelectedIndex = e.eTipo_intervencion_no_terreo
        Else
            If Ccf_tipo_de_intervencion.SelectedIndex = 0 Then
                e.eTipo_intervencion_no_terreo = 0
                e.sTipo_intervencion_no_terreo = Ccf_tipo_de_intervencion.SelectedItem
            Else
                Ccf_tipo_de_intervencion.SelectedIndex = 0
            End If
        End If
        Txt_condicions_solo_CTE.Text = e.sCondicions_do_solo
        Ckb_C1.Checked = e.bConstitucion_do_muro_C1
        Ckb_C2.Checked = e.bConstitucion_do_muro_C2
        Ckb_C3.Checked = e.bConstitucion_do_muro_C3
        Ckb_I1.Checked = e.bImpermeabilizacion_do_muro_I1
        Ckb_I2.Checked = e.bImpermeabilizacion_do_muro_I2
        Ckb_D1.Checked = e.bDrenaxe_evacuacion_do_muro_D1
        Ckb_D2.Checked = e.bDrenaxe_evacuacion_do_muro_D2
        Ckb_D3.Checked = e.bDrenaxe_evacuacion_do_muro_D3
        Ckb_D4.Checked = e.bDrenaxe_evacuacion_do_muro_D4
        Ckb_V1.Checked = e.bVentilacion_camara_do_muro_V1
        Ckb_S1.Checked = e.bSelado_de_xuntas_S1
        Ckb_S2.Checked = e.bSelado_de_xuntas_S2
        Ckb_S3.Checked = e.bSelado_de_xuntas_S3
        Ckb_P1.Checked = e.bTratamento_pemimetrico_P1
        Ckb_P2.Checked = e.bTratamento_pemimetrico_P2
        ' Refreshing and the warning run only after every field holds this entry's values.
        actualizar_control()
        Cargar_o_mensaxe_da_advertencia(e, pos)
        ' The flag is cleared only if it was clear on entry.
        If Not cd Then
            _cargando_datos = False
        End If
    End Sub
    ''' <summary>
    ''' Selection must come first so the current position points at this row before its data is
    ''' loaded.
    ''' </summary>
    Private Sub Cambiou_o_elemento_seleccionado_seleccionado(ByVal l As Control_item_solo)
        Seleccionar_o_elemento(l.Posicion)
        Cargar_os_datos_dun_elemento(_elementos.Solos(l.Posicion))
    End Sub
    ''' <summary>
    ''' Makes row indice current, clears the highlight of every other row and, when the selection
    ''' changes, restarts the TransPanels and highlights the chosen row.
    ''' </summary>
    Public Sub Seleccionar_o_elemento(ByVal indice As Integer)
        'guarda o elemento seleccionado e destacao
        _posicion_control_actual = indice
        If _controis_nomes IsNot Nothing And indice > -1 Then
            If indice < _controis_nomes.Length Then
                For i As Integer = 0 To _controis_nomes.Length - 1
                    If i <> indice Then
                        If _controis_nomes(i).Seleccionado Then
                            _controis_nomes(i).Seleccionado = False
                        End If
                    Else
                        ' Reselecting the row that is already selected skips the panel restart.
                        If indice <> _posicion_elemento_seleccionado Then
                            If TransPanel_02.Visible Then
                                Me.TransPanel_01.ocultar_des()
                                Me.TransPanel_01.Visible = False
                                Me.TransPanel_02.ocultar_des()
                                Me.TransPanel_02.Visible = False
                            End If
                            Me.TransPanel_01.mostrar_des()
                            Me.TransPanel_01.Visible = True
                            Me.TransPanel_02.mostrar_des()
                            Me.TransPanel_02.Visible = True
                            _posicion_elemento_seleccionado = indice
                            If Not _controis_nomes(i).Seleccionado Then
                                _controis_nomes(i).Seleccionado = True
                            End If
                        End If
                    End If
                Next
            End If
        End If
        ' The index is stored even when it is out of range or there are no rows, so -1 clears the
        ' selection.
        _posicion_elemento_seleccionado = indice
        _elementos.Posicion_solo_seleccionado = indice
        ' Removal is possible only while some row is selected.
        If _posicion_elemento_seleccionado > -1 Then
            Me.Lkl_Eliminar.Enabled = True
        Else
            Me.Lkl_Eliminar.Enabled = False
        End If
    End Sub
#End Region
    ''' <summary>
    ''' Adds each stored entry in order; every addition makes its row current, so the last entry
    ''' ends up current. Events depend on the caller's _cargando_datos.
    ''' </summary>
    Private Sub Cargar_os_elementos_na_lista(ByVal ls As Tipos_de_datos.Estructuras.Item_solos)
        If ls.Solos IsNot Nothing Then
            For Each elemento As Tipos_de_datos.Estructuras.Item_solo In ls.Solos
                Engadir_elemento(elemento)
            Next
        End If
    End Sub
    ''' <summary>
    ''' Builds a blank entry: all flags False, every choice set to Clasificar and every text empty,
    ''' except the wall impermeability grade text, which is "1".
    ''' </summary>
    Private Function get_elemento_valeiro() As Tipos_de_datos.Estructuras.Item_solo
        get_elemento_valeiro.bConstitucion_do_muro_C1 = False
        get_elemento_valeiro.bConstitucion_do_muro_C2 = False
        get_elemento_valeiro.bConstitucion_do_muro_C3 = False
        get_elemento_valeiro.bDrenaxe_evacuacion_do_muro_D1 = False
        get_elemento_valeiro.bDrenaxe_evacuacion_do_muro_D2 = False
        get_elemento_valeiro.bDrenaxe_evacuacion_do_muro_D3 = False
        get_elemento_valeiro.bDrenaxe_evacuacion_do_muro_D4 = False
        get_elemento_valeiro.bImpermeabilizacion_do_muro_I1 = False
        get_elemento_valeiro.bImpermeabilizacion_do_muro_I2 = False
        get_elemento_valeiro.bVentilacion_camara_do_muro_V1 = False
        get_elemento_valeiro.bSelado_de_xuntas_S1 = False
        get_elemento_valeiro.bSelado_de_xuntas_S2 = False
        get_elemento_valeiro.bSelado_de_xuntas_S3 = False
        get_elemento_valeiro.bTratamento_pemimetrico_P1 = False
        get_elemento_valeiro.bTratamento_pemimetrico_P2 = False
        get_elemento_valeiro.bE_in_situ = False
        get_elemento_valeiro.eCoeficiente_permeabilidade = Tipos_de_datos.Enumerados.Tipo_de_dato_Coeficiente_de_permeabilidade.Clasificar
        get_elemento_valeiro.eGrado_impermeabilidade_muro = Tipos_de_datos.Enumerados.Tipo_de_dato_Grado_impermeabilidade.Clasificar
        get_elemento_valeiro.ePresencia_de_auga = Tipos_de_datos.Enumerados.Tipo_de_dato_Presencia_auga.Clasificar
        get_elemento_valeiro.eTipo_de_muro = Tipos_de_datos.Enumerados.Tipo_de_dato_Tipo_muro.Clasificar
        get_elemento_valeiro.eTipo_de_solo = Tipos_de_datos.Enumerados.Tipo_de_dato_Tipo_de_solo.Clasificar
        get_elemento_valeiro.eTipo_intervencion_no_terreo = Tipos_de_datos.Enumerados.Tipo_de_dato_Intervencion_no_terreo.Clasificar
        ' An empty name is exempt from the duplicate check, so new blank rows never clash with
        ' each other.
        get_elemento_valeiro.Nome_solo = ""
        get_elemento_valeiro.sCoeficiente_permeabilidade = ""
        get_elemento_valeiro.sCondicions_do_solo = ""
        get_elemento_valeiro.sConstitucion_do_muro_C1 = ""
        get_elemento_valeiro.sConstitucion_do_muro_C2 = ""
        get_elemento_valeiro.sConstitucion_do_muro_C3 = ""
        get_elemento_valeiro.sDrenaxe_evacuacion_do_muro_D1 = ""
        get_elemento_valeiro.sDrenaxe_evacuacion_do_muro_D2 = ""
        get_elemento_valeiro.sDrenaxe_evacuacion_do_muro_D3 = ""
        get_elemento_valeiro.sDrenaxe_evacuacion_do_muro_D4 = ""
        get_elemento_valeiro.sSelado_de_xuntas_S1 = ""
        get_elemento_valeiro.sSelado_de_xuntas_S2 = ""
        get_elemento_valeiro.sSelado_de_xuntas_S3 = ""
        get_elemento_valeiro.sTratamento_pemimetrico_P1 = ""
        get_elemento_valeiro.sTratamento_pemimetrico_P2 = ""
        get_elemento_valeiro.sGrado_impermeabilidade_CTE = ""
        get_elemento_valeiro.sGrado_impermeabilidade_muro = "1"
        get_elemento_valeiro.sImpermeabilizacion_do_muro_I1 = ""
        get_elemento_valeiro.sImpermeabilizacion_do_muro_I2 = ""
        get_elemento_valeiro.sPresencia_de_auga = ""
        get_elemento_valeiro.sTipo_de_muro = ""
        get_elemento_valeiro.sTipo_de_solo = ""
        get_elemento_valeiro.sTipo_intervencion_no_terreo = ""
        get_elemento_valeiro.sVentilacion_camara_do_muro_V1 = ""
    End Function
    ''' <summary>
    ''' Removes every row from the panel, hides the TransPanels and resets counts and positions to
    ''' the empty state.
    ''' </summary>
    Public Sub Valeirar_control()
        ' With _num_elementos at -1 the loop does not run, so an empty list with Nothing arrays is
        ' handled.
        For i As Integer = 0 To _num_elementos
            Me.pnl_datos.Controls.Remove(_controis_nomes(i))
        Next
        Me.TransPanel_01.ocultar_des()
        Me.TransPanel_01.Visible = False
        Me.TransPanel_02.ocultar_des()
        Me.TransPanel_02.Visible = False
        _num_elementos = -1
        _controis_nomes = Nothing
        _elementos.Solos = Nothing
        _elementos.Posicion_solo_seleccionado = -1
        _posicion_elemento_seleccionado = -1
        _posicion_control_actual = -1
        _vacio = True
    End Sub
    ''' <summary>
    ''' Stores the language for later messages, such as the duplicate-name warning, and loads the
    ''' link captions in that language.
    ''' </summary>
    Private Sub Cargar_idioma(ByVal idioma As Idiomas.IdiomasUtilidades.Idiomas)
        _idioma = idioma
        Lkl_Engadir.Text = Idiomas.IdiomasUtilidades.cargar_mensaxe(310, idioma)
        Lkl_Eliminar.Text = Idiomas.IdiomasUtilidades.cargar_mensaxe(309, idioma)
    End Sub

End Class
