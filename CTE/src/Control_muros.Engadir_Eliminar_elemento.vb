' Keeps a list of walls as two parallel arrays indexed alike: the row controls stacked in
' pnl_datos and the wall records in _elementos.Muros. _num_elementos holds the last index, and -1
' means the list is empty. Adding grows both arrays, places the new row under the last one and
' selects it; deleting removes the current row, shifts the later rows up one slot and on screen,
' and shrinks both arrays. Choosing a row highlights it and then fills the panel's boxes from its
' record, with _cargando_datos raised so that filling is not reported as a user change. Name edits
' are stored only when no other row has the same name, and a language change rewords the links and
' the stored warnings.
Imports Idiomas.IdiomasUtilidades
Imports Tipos_de_datos.Enumerados
Imports Tipos_de_datos.Estructuras


Partial Public Class Control_muros
    Inherits System.Windows.Forms.UserControl

#Region "Eventos"
#End Region

#Region "Variables"
#End Region
#Region "funcions privadas"
    ''' <summary>
    ''' A click adds an empty wall. Clearing _cargando_datos first makes Engadir_elemento mark the
    ''' control modified and raise Evento_engadiuse_elemento, which it skips while that flag is set.
    ''' </summary>
    Private Sub LinkLabel_Engadir_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_Engadir.LinkClicked
        _cargando_datos = False
        Engadir_elemento(get_elemento_valeiro)
    End Sub


    ''' <summary>
    ''' Removes the row at _posicion_control_actual from both arrays. Example with rows 0, 1, 2 and
    ''' row 0 removed: _num_elementos drops to 1, the loop copies slot 1 into 0 and slot 2 into 1,
    ''' and each moved row takes the screen spot of the one above it. ReDim Preserve then drops the
    ''' duplicated last slot.
    ''' </summary>
    Private Sub LinkLabel_Eliminar_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_Eliminar.LinkClicked
        If _num_elementos >= 0 And _posicion_control_actual > -1 Then

            ' This starts at the removed row's location. Each shifted row is put here, and the
            ' spot then moves down by that row's height, so the list closes the gap.
            Dim posicion_control As Point
            posicion_control = _controis_nomes(_posicion_control_actual).Location


            pnl_datos.Controls.Remove(_controis_nomes(_posicion_control_actual))
            _controis_nomes(_posicion_control_actual).Dispose()

            _num_elementos -= 1

            ' _num_elementos is the last index, so -1 after the decrement means no row is left.
            If _num_elementos = -1 Then
                _vacio = True
            End If

            If _num_elementos >= 0 Then

                ' The bound is the new last index, so index + 1 reaches at most the old last slot,
                ' which still exists until the ReDim below.
                For index As Integer = _posicion_control_actual To _num_elementos

                    _controis_nomes(index) = _controis_nomes(index + 1)

                    _elementos.Muros(index) = _elementos.Muros(index + 1)

                    ' Rows and records carry their own index, so both are renumbered to match
                    ' their new slot. Name checks, selection and loading look rows up by this
                    ' value.
                    _controis_nomes(index).Posicion = index
                    _elementos.Muros(index).posicion = index

                    _controis_nomes(index).Location = posicion_control

                    ' _controis_nomes(index + 1) still refers to the same row that was just copied
                    ' into index, so this adds the moved row's own height.
                    Dim tmp As New Drawing.Point(posicion_control.X, posicion_control.Y + _controis_nomes(index + 1).Height)
                    posicion_control = tmp
                Next

                ReDim Preserve _controis_nomes(_num_elementos)
                ReDim Preserve _elementos.Muros(_num_elementos)


                ' Focus goes to the row that moved into the freed slot; if the last row was
                ' removed, the index is past the end. Example: rows 0 to 2 with row 2 removed: the
                ' loop does not run, _num_elementos is 1, so _posicion_control_actual becomes 1
                ' and that row gets focus.
                If _posicion_control_actual <= _num_elementos And _posicion_control_actual > -1 Then
                    _controis_nomes(_posicion_control_actual).Txt_Nome_elemento.Focus()
                Else
                    If _num_elementos >= 0 Then
                        _posicion_control_actual = _num_elementos
                        _controis_nomes(_posicion_control_actual).Txt_Nome_elemento.Focus()
                    End If
                End If

            Else

                ' With the last row gone, the arrays and indices go back to their empty values and
                ' the detail panels are hidden, since no wall is left to show.
                _controis_nomes = Nothing
                _elementos = New Item_muros
                _posicion_control_actual = -1
                _posicion_elemento_seleccionado = -1
                If Me.TransPanel_02.Visible Then
                    TransPanel_01.ocultar_des()
                    TransPanel_01.Visible = False
                    Me.TransPanel_02.ocultar_des()
                    Me.TransPanel_02.Visible = False
                End If
            End If

            ' A delete is reported whatever the value of _cargando_datos, unlike an add.
            _modificado = True
            RaiseEvent Evento_eliminouse_elemento(Me)
        End If
    End Sub


    ''' <summary>
    ''' Appends a wall record and its row at index _num_elementos + 1 and makes the new row current
    ''' and selected. The first element uses a plain ReDim because the arrays may be Nothing at that
    ''' point; later ones use ReDim Preserve to keep the existing entries.
    ''' </summary>
    Private Sub Engadir_elemento(ByVal e As Item_muro)
        ' anadimos sitio para el nuevo elemento que anadimos
        _num_elementos += 1
        If _num_elementos = 0 Then
            ReDim _controis_nomes(_num_elementos)
            ReDim _elementos.Muros(_num_elementos)
        Else
            ReDim Preserve _controis_nomes(_num_elementos)
            ReDim Preserve _elementos.Muros(_num_elementos)
        End If

        ' Item_muro is a structure, so the record is copied into the slot, and the posicion
        ' written below changes the stored copy, not the caller's value.
        _elementos.Muros(_num_elementos) = e

        Dim posicion_control As Drawing.Point

        ' Rows are stacked: each new row starts at the bottom edge of the previous one, and the
        ' first sits at Y = 1. Example: a previous row at Y = 1 with height 25 puts the new row at
        ' Y = 26.
        If _num_elementos > 0 Then
            Dim tmp As New Drawing.Point(0, _controis_nomes(_num_elementos - 1).Location.Y + _controis_nomes(_num_elementos - 1).Height)
            posicion_control = tmp
        Else
            Dim tmp As New Drawing.Point(0, 1)
            posicion_control = tmp
            _vacio = False
        End If

        _controis_nomes(_num_elementos) = New Control_item_muro
        ' The new wall becomes the selected one in the record collection as well as the current
        ' row in the control.
        _elementos.Posicion_muro_seleccionado = _num_elementos


        _controis_nomes(_num_elementos).Posicion = _num_elementos
        _controis_nomes(_num_elementos).Nome_do_elemento = e.Nome_muro

        _posicion_control_actual = _num_elementos
        _elementos.Muros(_num_elementos).posicion = _num_elementos

        pnl_datos.Controls.Add(_controis_nomes(_num_elementos))
        _controis_nomes(_num_elementos).Location = posicion_control
        _controis_nomes(_num_elementos).Color_No_Seleccionado = Color.White
        _controis_nomes(_num_elementos).Color_Seleccionado = Color.FromArgb(92, 120, 143)

        ' Focus loss validates the name and warns on a repeat, each text change stores the name
        ' without a message, and a click on the row routes to selection and loading of its data.
        AddHandler _controis_nomes(_num_elementos).Perdeu_o_foco_o_nome_da_porta_de_evacuacion, AddressOf Cambiou_o_nome_do_elemento_seleccionado
        AddHandler _controis_nomes(_num_elementos).Evento_cambiou_o_nome_da_porta_de_evacuacion, AddressOf Cambiou_o_nome_do_elemento_seleccionado2
        AddHandler _controis_nomes(_num_elementos).Evento_elemento_seleccionado, AddressOf Cambiou_o_elemento_seleccionado_seleccionado
        _controis_nomes(_num_elementos).Seleccionado = True


        _controis_nomes(_num_elementos).Txt_Nome_elemento.Focus()
        ' While _cargando_datos is set the add is not reported, so neither the modified flag nor
        ' Evento_engadiuse_elemento is raised.
        If Not _cargando_datos Then
            Me.Modificado = True
            RaiseEvent Evento_engadiuse_elemento(Me)
        End If

    End Sub

    ''' <summary>
    ''' Handles the row's focus-loss event, but only for the current row and only when its text
    ''' differs from the stored name. A unique name is stored. A repeated one leaves the old name in
    ''' place, shows message 473 and puts focus back in the box. The control is marked modified in
    ''' both cases unless data is loading.
    ''' </summary>
    Private Sub Cambiou_o_nome_do_elemento_seleccionado(ByVal ctrl As Control_item_muro)
        If Not _controis_nomes Is Nothing Then
            If _posicion_control_actual = ctrl.Posicion Then
                If ctrl.Nome_do_elemento <> _elementos.Muros(ctrl.Posicion).Nome_muro Then
                    If Not Hai_mais_dun_elemento_co_mesmo_nome(_controis_nomes(ctrl.Posicion), ctrl.Posicion) Then
                        _elementos.Muros(ctrl.Posicion).Nome_muro = ctrl.Nome_do_elemento
                    Else
                        mostrar_mensaxe(473, _idioma, MsgBoxStyle.Exclamation, "", False)
                        ctrl.Txt_Nome_elemento.Focus()
                    End If

                    If Not _cargando_datos Then
                        Me.Modificado = True
                        RaiseEvent Evento_cambiou_os_datos_do_elemento_seleccionado(Me)
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' This runs for every name change and stores the text only when no other row has the same
    ''' name. The message for a repeated name is shown only when focus is lost.
    ''' </summary>
    Private Sub Cambiou_o_nome_do_elemento_seleccionado2(ByVal ctrl As Control_item_muro)
        If Not _controis_nomes Is Nothing Then
            If _posicion_control_actual = ctrl.Posicion Then
                If Not Hai_mais_dun_elemento_co_mesmo_nome(ctrl, ctrl.Posicion) Then
                    _elementos.Muros(ctrl.Posicion).Nome_muro = ctrl.Nome_do_elemento
                End If
                ' The modified flag and the event are raised even when the name was a repeat and
                ' nothing was stored.
                If Not _cargando_datos Then
                    Me.Modificado = True
                    RaiseEvent Evento_cambiou_os_datos_do_elemento_seleccionado(Me)
                End If
            End If
        End If
    End Sub


    ''' <summary>
    ''' Counts the other rows, skipping index pos, whose non-blank name equals e's name. Blank names
    ''' are never counted, so several unnamed rows are allowed. Example: names A, B, A with pos 2
    ''' and e named A finds a match at index 0 and returns True. It compares the row controls' text,
    ''' not the stored records.
    ''' </summary>
    Private Function Hai_mais_dun_elemento_co_mesmo_nome(ByVal e As Control_item_muro, ByVal pos As Integer) As Boolean
        Dim i As Integer
        Hai_mais_dun_elemento_co_mesmo_nome = False
        i = 0
        If Not _controis_nomes Is Nothing Then
            For index As Integer = 0 To _controis_nomes.Length - 1
                If index <> pos Then
                    If _controis_nomes(index).Nome_do_elemento <> "" Then
                        If _controis_nomes(index).Nome_do_elemento = e.Nome_do_elemento Then
                            i = i + 1
                        End If
                    End If
                End If
            Next
        End If

        If i > 0 Then Hai_mais_dun_elemento_co_mesmo_nome = True
    End Function

    ''' <summary>
    ''' Fills the panel's boxes and check boxes from one wall record. e is passed ByRef, so when the
    ''' caller passes an array element, the defaults written below land in _elementos.Muros. The
    ''' previous _cargando_datos value is saved, and the flag is cleared at the end only if it was
    ''' clear before, so a caller that is already loading keeps it set.
    ''' </summary>
    Private Sub Cargar_os_datos_dun_elemento(ByRef e As Item_muro)
        Dim posicion As Integer
        Dim tmp_Cargando As Boolean
        posicion = e.posicion
        tmp_Cargando = _cargando_datos
        _cargando_datos = True

        _controis_nomes(posicion).Nome_do_elemento = e.Nome_muro

        ' A stored index of -1 means no value. If the box already shows index 0, the record takes
        ' index 0 and that item's text directly; otherwise the box is moved to 0. Records from
        ' get_elemento_valeiro hold 0 here, not -1, so they take the first branch. The same
        ' pattern repeats for the other boxes below.
        If e.ePresencia_de_auga > -1 Then
            Ccf_presencia_auga.SelectedIndex = e.ePresencia_de_auga
        Else
            If Ccf_presencia_auga.SelectedIndex = 0 Then
                e.ePresencia_de_auga = CType(0, Tipo_de_dato_Presencia_auga)
                e.sPresencia_de_auga = Ccf_presencia_auga.SelectedItem
            Else
                Ccf_presencia_auga.SelectedIndex = 0
            End If
        End If

        If e.eCoeficiente_permeabilidade > -1 Then
            Ccf_coef_permeabilidade.SelectedIndex = e.eCoeficiente_permeabilidade
        Else
            If Ccf_coef_permeabilidade.SelectedIndex = 0 Then
                e.eCoeficiente_permeabilidade = CType(0, Tipo_de_dato_Coeficiente_de_permeabilidade)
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
                e.eGrado_impermeabilidade_muro = CType(0, Tipo_de_dato_Grado_impermeabilidade)
                e.sGrado_impermeabilidade_muro = Ccf_grado_impermeabilidade.SelectedItem
            Else
                Ccf_grado_impermeabilidade.SelectedIndex = 0
            End If
        End If

        ' For these yes/no boxes, index 0 stands for True and index 1 for False.
        If e.bE_de_fabrica = True Then
            ccf_muro_fabrica.SelectedIndex = 0
        Else
            ccf_muro_fabrica.SelectedIndex = 1
        End If
        If e.bE_in_situ = True Then
            Ccf_e_in_situ.SelectedIndex = 0
        Else
            Ccf_e_in_situ.SelectedIndex = 1
        End If


        If e.eTipo_de_muro > -1 Then
            ccf_tipo_muro.SelectedIndex = e.eTipo_de_muro
        Else
            If ccf_tipo_muro.SelectedIndex = 0 Then
                e.eTipo_de_muro = CType(0, Tipo_de_dato_Tipo_muro)
                e.sTipo_de_muro = ccf_tipo_muro.SelectedItem
            Else
                ccf_tipo_muro.SelectedIndex = 0
            End If
        End If

        If e.eTipo_impermeabilizacion_muro > -1 Then
            Ccf_tipo_impermeabilizacion.SelectedIndex = e.eTipo_impermeabilizacion_muro
        Else
            If Ccf_tipo_impermeabilizacion.SelectedIndex = 0 Then
                e.eTipo_impermeabilizacion_muro = CType(0, Tipo_de_dato_Impermeabilizacion)
                e.sTipo_impermeabilizacion_muro = Ccf_tipo_impermeabilizacion.SelectedItem
            Else
                Ccf_tipo_impermeabilizacion.SelectedIndex = 0
            End If
        End If

        ' The basement count always comes from the control's _numero_sotos. It is written into the
        ' record, so each loaded wall takes the current value instead of keeping its own.
        e.iNumero_de_sotos = _numero_sotos

        Txt_num_sotos.Text = _numero_sotos

        Txt_condicions_muro_CTE.Text = e.sCondicions_do_muro

        Ckb_C1.Checked = e.bConstitucion_do_muro_C1
        Ckb_C2.Checked = e.bConstitucion_do_muro_C2
        Ckb_C3.Checked = e.bConstitucion_do_muro_C3

        Ckb_I1.Checked = e.bImpermeabilizacion_do_muro_I1
        Ckb_I2.Checked = e.bImpermeabilizacion_do_muro_I2
        Ckb_I3.Checked = e.bImpermeabilizacion_do_muro_I3

        Ckb_D1.Checked = e.bDrenaxe_evacuacion_do_muro_D1
        Ckb_D2.Checked = e.bDrenaxe_evacuacion_do_muro_D2
        Ckb_D3.Checked = e.bDrenaxe_evacuacion_do_muro_D3
        Ckb_D4.Checked = e.bDrenaxe_evacuacion_do_muro_D4
        Ckb_D5.Checked = e.bDrenaxe_evacuacion_do_muro_D5

        Ckb_V1.Checked = e.bVentilacion_camara_do_muro_V1
        ' actualizar_control and the warning run only after every box is filled, so they see the
        ' whole record.
        actualizar_control()

        Cargar_o_mensaxe_da_advertencia(e, posicion)

        If tmp_Cargando = False Then
            _cargando_datos = False
        End If

    End Sub

    ''' <summary>
    ''' Selection comes first, so _posicion_control_actual and the panels are set for the clicked
    ''' row before its record is loaded into the boxes.
    ''' </summary>
    Private Sub Cambiou_o_elemento_seleccionado_seleccionado(ByVal l As Control_item_muro)
        Seleccionar_o_elemento(l.Posicion)
        Cargar_os_datos_dun_elemento(_elementos.Muros(l.Posicion))
    End Sub


    ''' <summary>
    ''' Makes indice the current row. Other rows lose their highlight. When indice differs from the
    ''' row already selected, the detail panels are hidden and shown again and the row is
    ''' highlighted. The index is stored even when it is -1 or out of range, and -1 disables the
    ''' delete link.
    ''' </summary>
    Public Sub Seleccionar_o_elemento(ByVal indice As Integer)
        _posicion_control_actual = indice
        If Not _controis_nomes Is Nothing And indice > -1 Then
            If indice < _controis_nomes.Length Then
                For index As Integer = 0 To _controis_nomes.Length - 1

                    If index <> indice Then
                        If _controis_nomes(index).Seleccionado Then
                            _controis_nomes(index).Seleccionado = False
                        End If
                    Else
                        If indice <> _posicion_elemento_seleccionado Then

                            If Me.TransPanel_02.Visible Then
                                TransPanel_01.ocultar_des()
                                TransPanel_01.Visible = False
                                Me.TransPanel_02.ocultar_des()
                                Me.TransPanel_02.Visible = False
                            End If
                            TransPanel_01.mostrar_des()
                            TransPanel_01.Visible = True

                            Me.TransPanel_02.mostrar_des()
                            Me.TransPanel_02.Visible = True

                            _posicion_elemento_seleccionado = indice
                            If _controis_nomes(index).Seleccionado = False Then
                                _controis_nomes(index).Seleccionado = True
                            End If
                        End If
                    End If

                Next
            End If
        End If

        ' This is stored after the loop so that the comparison above still saw the previously
        ' selected index.
        _posicion_elemento_seleccionado = indice
        _elementos.Posicion_muro_seleccionado = indice

        If _posicion_elemento_seleccionado > -1 Then
            Lkl_Eliminar.Enabled = True
        Else
            Lkl_Eliminar.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Appends each record in order through Engadir_elemento, which sets posicion to the new slot
    ''' and selects each added row, so the last one ends up current. A Nothing array adds nothing.
    ''' </summary>
    Private Sub Cargar_os_elementos_na_lista(ByVal ls As Item_muros)
        If Not ls.Muros Is Nothing Then
            For Each elemento As Item_muro In ls.Muros
                Engadir_elemento(elemento)
            Next
        End If
    End Sub


    ''' <summary>
    ''' Builds a blank wall record: the flags False, the texts empty, the enum fields at their zero
    ''' value through Nothing and no basements. Only sGrado_impermeabilidade_muro starts with text.
    ''' </summary>
    Private Function get_elemento_valeiro() As Item_muro
        Dim tmp As Item_muro
        tmp.bConstitucion_do_muro_C1 = False
        tmp.bConstitucion_do_muro_C2 = False
        tmp.bConstitucion_do_muro_C3 = False
        tmp.bDrenaxe_evacuacion_do_muro_D1 = False
        tmp.bDrenaxe_evacuacion_do_muro_D2 = False
        tmp.bDrenaxe_evacuacion_do_muro_D3 = False
        tmp.bDrenaxe_evacuacion_do_muro_D4 = False
        tmp.bDrenaxe_evacuacion_do_muro_D5 = False
        tmp.bImpermeabilizacion_do_muro_I1 = False
        tmp.bImpermeabilizacion_do_muro_I2 = False
        tmp.bImpermeabilizacion_do_muro_I3 = False
        tmp.bVentilacion_camara_do_muro_V1 = False
        tmp.bE_de_fabrica = Nothing
        tmp.eCoeficiente_permeabilidade = Nothing
        tmp.eGrado_impermeabilidade_muro = Nothing
        tmp.ePresencia_de_auga = Nothing
        tmp.eTipo_de_muro = Nothing
        tmp.eTipo_impermeabilizacion_muro = Nothing
        tmp.iNumero_de_sotos = 0
        tmp.Nome_muro = ""
        tmp.sCoeficiente_permeabilidade = ""
        tmp.sCondicions_do_muro = ""
        tmp.sConstitucion_do_muro_C1 = ""
        tmp.sConstitucion_do_muro_C2 = ""
        tmp.sConstitucion_do_muro_C3 = ""
        tmp.sDrenaxe_evacuacion_do_muro_D1 = ""
        tmp.sDrenaxe_evacuacion_do_muro_D2 = ""
        tmp.sDrenaxe_evacuacion_do_muro_D3 = ""
        tmp.sDrenaxe_evacuacion_do_muro_D4 = ""
        tmp.sDrenaxe_evacuacion_do_muro_D5 = ""
        tmp.sGrado_impermeabilidade_CTE = ""
        tmp.sGrado_impermeabilidade_muro = "1"
        tmp.sImpermeabilizacion_do_muro_I1 = ""
        tmp.sImpermeabilizacion_do_muro_I2 = ""
        tmp.sImpermeabilizacion_do_muro_I3 = ""
        tmp.sPresencia_de_auga = ""
        tmp.sTipo_de_muro = ""
        tmp.sTipo_impermeabilizacion_muro = ""
        tmp.sVentilacion_camara_do_muro_V1 = ""
        Return tmp
    End Function

    ''' <summary>
    ''' Removes and disposes each row and returns all indices and flags to their empty values. With
    ''' _num_elementos at -1 the loop does not run, so an already empty list is only reset.
    ''' </summary>
    Public Sub Valeirar_control()
        For index As Integer = 0 To _num_elementos
            pnl_datos.Controls.Remove(_controis_nomes(index))
            _controis_nomes(index).Dispose()
        Next

        TransPanel_01.ocultar_des()
        TransPanel_01.Visible = False
        Me.TransPanel_02.ocultar_des()
        Me.TransPanel_02.Visible = False

        _num_elementos = -1
        _controis_nomes = Nothing
        _elementos.Muros = Nothing
        _elementos.Posicion_muro_seleccionado = -1
        _posicion_elemento_seleccionado = -1
        _posicion_control_actual = -1
        _vacio = True


    End Sub

    Private Sub Cargar_idioma(ByVal idioma As Idiomas.IdiomasUtilidades.Idiomas)
        ' The previous language is kept so that the old wording of each listed warning fragment
        ' can be found inside the rows' stored texts and replaced with the new wording.
        Dim idioma_anterior As Idiomas.IdiomasUtilidades.Idiomas = _idioma
        _idioma = idioma
        Lkl_Engadir.Text = cargar_mensaxe(310, idioma)
        Lkl_Eliminar.Text = cargar_mensaxe(309, idioma)
        ' The walls' warnings in the list, worded again in the new language. The warning routine
        ' reads the panel's boxes, so it is run again only for the wall the panel shows.
        If Not _controis_nomes Is Nothing Then
            For Each c As Control_item_muro In _controis_nomes
                For Each clave As String In New String() {"DB_HS_muros_advertencia_03", "DB_HS_muros_advertencia_04", "DB_HS_muros_mensaxe_01", "DB_HS_muros_mensaxe_02", "DB_HS_muros_mensaxe_03", "DB_HS_muros_mensaxe_05"}
                    If c.Mensaxe_de_advertencia <> "" Then c.Mensaxe_de_advertencia = c.Mensaxe_de_advertencia.Replace(cargar_mensaxe(clave, idioma_anterior), cargar_mensaxe(clave, idioma))
                Next
            Next
            If _posicion_control_actual > -1 Then Cargar_o_mensaxe_da_advertencia(_elementos.Muros(_posicion_control_actual), _posicion_control_actual)
        End If
        Calcular_o_ancho_dos_controis_control_combo_flat()
    End Sub


#End Region

End Class
