' Keeps a list of facade entries, each shown as a name control stacked down a panel and paired by
' index with a facade record in _elementos.Fachadas; _num_elementos holds the last index (-1 when
' empty) and _posicion_control_actual the current one. Selecting a name moves the position and
' then loads that facade into the check boxes and combos. Every edit is written back into the
' facade at the current position, and the environment class, wind exposure and minimum
' impermeability degree are recomputed from the shared tables. A warning appears when the chosen
' degree is below that minimum. While _cargando_datos is set, the same handlers run but no change
' is flagged and no event is raised.
Partial Public Class Control_fachadas
    Inherits System.Windows.Forms.UserControl


#Region "M\joe9fA9todos dos bot\joes9feCF5ns"
    ''' <summary>
    ''' Clears _cargando_datos first so that an entry added by the user always sets Modificado and
    ''' raises Evento_engadiuse_elemento. The new entry starts from the blank facade of
    ''' get_elemento_valeiro and becomes the current one.
    ''' </summary>
    Private Sub LinkLabel_Engadir_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_Engadir.LinkClicked
        _cargando_datos = False
        Engadir_elemento(get_elemento_valeiro)

    End Sub

    Private Sub LinkLabel_Eliminar_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_Eliminar.LinkClicked
        Dim p As Point
        Dim y As Point

        ' Requires at least one entry and a current position; _num_elementos is the index of the
        ' last entry, so 0 already means one entry.
        If _num_elementos >= 0 And _posicion_control_actual > -1 Then
            ' The removed control's location is where the next control moves to; each later
            ' control then takes the spot of the one before it.
            p = _controis_nomes(_posicion_control_actual).Location

            Me.pnl_datos.Controls.Remove(_controis_nomes(_posicion_control_actual))
            Liberar_control(_controis_nomes(_posicion_control_actual))

            _num_elementos -= 1


            ' An index of -1 is the empty state that Engadir_elemento and Valeirar_control also
            ' use.
            If _num_elementos = -1 Then _vacio = True

            If _num_elementos >= 0 Then

                ' Shifts every later control and facade down one slot and renumbers it. Example:
                ' entries 0..3, remove 1: the count drops to 2, slot 1 takes old 2 and slot 2
                ' takes old 3, each moved to p. Removing the last position, 3, runs no pass.
                For i As Integer = _posicion_control_actual To _num_elementos

                    _controis_nomes(i) = _controis_nomes(i + 1)
                    _elementos.Fachadas(i) = _elementos.Fachadas(i + 1)
                    _controis_nomes(i).Posicion = i
                    _elementos.Fachadas(i).posicion = i
                    _controis_nomes(i).Location = p
                    ' Slot i+1 still holds the control just copied into slot i, because the arrays
                    ' shrink only after the loop, so the next spot is p moved down by that
                    ' control's height.
                    y = New Point(p.X, p.Y + _controis_nomes(i + 1).Height)
                    p = y

                Next

                ' Dropping the last slot, now a duplicate of the one before it, keeps both arrays
                ' at _num_elementos + 1 entries and in step by index.
                ReDim Preserve _controis_nomes(_num_elementos)
                ReDim Preserve _elementos.Fachadas(_num_elementos)

                ' Focus goes to the entry that took the removed one's place. When the last entry
                ' was removed, the position moves back to the new last one, e.g. removing 3 of
                ' 0..3 focuses 2.
                If _posicion_control_actual <= _num_elementos And _posicion_control_actual > -1 Then

                    _controis_nomes(_posicion_control_actual).Txt_Nome_elemento.Focus()
                ElseIf _num_elementos >= 0 Then
                    _posicion_control_actual = _num_elementos
                    _controis_nomes(_posicion_control_actual).Txt_Nome_elemento.Focus()
                End If


            Else 'Si eliminamos o ultimo elemento

                ' With no entries left, the name array is dropped and the data is replaced by a
                ' new default Item_fachadas. Both positions go back to -1, the value the rest of
                ' the code tests for an empty list.
                _controis_nomes = Nothing
                _elementos = Activator.CreateInstance(GetType(Tipos_de_datos.Estructuras.Item_fachadas))
                _posicion_control_actual = -1
                _posicion_elemento_seleccionado = -1
                If Me.TransPanel_02.Visible = True Then
                    Me.TransPanel_01.ocultar_des()
                    Me.TransPanel_01.Visible = False
                    Me.TransPanel_02.ocultar_des()
                    Me.TransPanel_02.Visible = False
                End If

            End If

            ' Marked as changed and reported in both cases, whether or not entries remain.
            _modificado = True
            RaiseEvent Evento_eliminouse_elemento(Me)

        End If


    End Sub

    ''' <summary>
    ''' Un elemento de mortalos
    ''' </summary>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Engadir_elemento(ByVal e As Tipos_de_datos.Estructuras.Item_fachada)
        Dim y As Point
        Dim x As Point
        ' Raises the last index first; going from -1 to 0 creates fresh arrays, and later growth
        ' keeps existing contents with ReDim Preserve. Either way the control and data arrays
        ' always end with the same length.
        _num_elementos = _num_elementos + 1


        If _num_elementos = 0 Then
            ReDim _controis_nomes(_num_elementos)
            ReDim _elementos.Fachadas(_num_elementos)

        Else

            ReDim Preserve _controis_nomes(_num_elementos)
            ReDim Preserve _elementos.Fachadas(_num_elementos)

        End If
        _elementos.Fachadas(_num_elementos) = e

        ' Each entry sits right under the previous one: a previous entry at Y = 1 with Height 25
        ' puts the new one at Y = 26. The first entry starts at (0, 1).
        If _num_elementos > 0 Then
            ' Coordenadas do punto inicial do elemento
            x = New Point(0, _controis_nomes(_num_elementos - 1).Location.Y + _controis_nomes(_num_elementos - 1).Height)
            y = x
        Else

            ' Coordenadas do punto inicial do elemento
            x = New Point(0, 1)
            y = x
            _vacio = False

        End If


        'Creamolo novo control
        _controis_nomes(_num_elementos) = New Control_item_fachada
        ' The new entry becomes both selected and current. Its facade records its own index in
        ' posicion, which Cargar_os_datos_dun_elemento reads to find its name control.
        _elementos.Posicion_fachada_seleccionada = _num_elementos
        _controis_nomes(_num_elementos).Posicion = _num_elementos
        ' Indicamoslle o seu nome
        _controis_nomes(_num_elementos).Nome_do_elemento = e.Nome_fachada
        _posicion_control_actual = _num_elementos
        _elementos.Fachadas(_num_elementos).posicion = _num_elementos
        'Engadimolo no panel para a sua vizualizacion
        pnl_datos.Controls.Add(_controis_nomes(_num_elementos))
        ' Indicamos a coordenada de inicio
        _controis_nomes(_num_elementos).Location = y
        ' Marcamoslle as cores de seleccion
        _controis_nomes(_num_elementos).Color_No_Seleccionado = Color.White
        _controis_nomes(_num_elementos).Color_Seleccionado = Color.FromArgb(92, 120, 143)
        '... E engadimoslle o evento do seu seleccionado 
        AddHandler _controis_nomes(_num_elementos).Perdeu_o_foco_o_nome_da_porta_de_evacuacion, AddressOf Cambiou_o_nome_do_elemento_seleccionado
        AddHandler _controis_nomes(_num_elementos).Evento_cambiou_o_nome_da_porta_de_evacuacion, AddressOf Cambiou_o_nome_do_elemento_seleccionado2
        AddHandler _controis_nomes(_num_elementos).Evento_elemento_seleccionado, AddressOf Cambiou_o_elemento_seleccionado_seleccionado
        _controis_nomes(_num_elementos).Seleccionado = True
        _controis_nomes(_num_elementos).Txt_Nome_elemento.Focus()

        ' While _cargando_datos is set, as when a whole list is loaded, adding an entry is not a
        ' change and raises no event.
        If _cargando_datos = False Then
            Modificado = True
            RaiseEvent Evento_engadiuse_elemento(Me)
        End If

    End Sub

#End Region

    ''' <summary>
    ''' Runs when the name box loses focus, and only for the current entry whose typed name differs
    ''' from the stored one. A name another entry already uses is not stored: a message is shown,
    ''' focus returns to the box and the old stored name stays.
    ''' </summary>
    Private Sub Cambiou_o_nome_do_elemento_seleccionado(ByVal ctrl As Control_item_fachada)
        If Not _controis_nomes Is Nothing Then
            If _posicion_control_actual = ctrl.Posicion Then
                If ctrl.Nome_do_elemento <> _elementos.Fachadas(ctrl.Posicion).Nome_fachada Then
                    If Hai_mais_dun_elemento_co_mesmo_nome(_controis_nomes(ctrl.Posicion), ctrl.Posicion) = False Then
                        _elementos.Fachadas(ctrl.Posicion).Nome_fachada = ctrl.Nome_do_elemento
                    Else
                        Idiomas.IdiomasUtilidades.mostrar_mensaxe(473, _idioma, MsgBoxStyle.Exclamation, "", False)
                        ctrl.Txt_Nome_elemento.Focus()
                    End If


                    ' Outside loading, this marks a change and raises the event even when the name
                    ' was rejected as a duplicate.
                    If _cargando_datos = False Then
                        Modificado = True
                        RaiseEvent Evento_cambiou_os_datos_do_elemento_seleccionado(Me)
                    End If

                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Runs on each name change reported by the entry control. It skips the comparison with the
    ''' stored name, so outside loading it marks a change on every call for the current entry.
    ''' </summary>
    Private Sub Cambiou_o_nome_do_elemento_seleccionado2(ByVal ctrl As Control_item_fachada)
        If Not _controis_nomes Is Nothing Then
            If _posicion_control_actual = ctrl.Posicion Then
                ' This handler stores the name only when no other item uses it. The message for a
                ' duplicate is shown by Cambiou_o_nome_do_elemento_seleccionado.
                If Hai_mais_dun_elemento_co_mesmo_nome(_controis_nomes(ctrl.Posicion), ctrl.Posicion) = False Then
                    _elementos.Fachadas(ctrl.Posicion).Nome_fachada = ctrl.Nome_do_elemento
                End If


                If _cargando_datos = False Then
                    Modificado = True
                    RaiseEvent Evento_cambiou_os_datos_do_elemento_seleccionado(Me)
                End If

            End If
        End If
    End Sub

    ''' <summary>
    ''' Counts other entries whose name control shows the same non-empty name as e, skipping pos so
    ''' an entry never clashes with itself; an empty name is never a duplicate. Example: names A, B,
    ''' A with pos 0 and e showing A finds one match and returns True.
    ''' </summary>
    Private Function Hai_mais_dun_elemento_co_mesmo_nome(ByVal e As Control_item_fachada, ByVal pos As Integer) As Boolean
        Dim ll As Boolean = False 'Variable auxiliar booleana, true significa que almenos hay mais dun elemento co mesmo nome
        Dim i As Integer = 0
        If Not _controis_nomes Is Nothing Then
            For j As Integer = 0 To _controis_nomes.Length - 1
                If j <> pos Then
                    If Not _controis_nomes(j).Nome_do_elemento = "" And _controis_nomes(j).Nome_do_elemento = e.Nome_do_elemento Then
                        i = i + 1
                    End If
                End If
            Next j
        End If
        If i > 0 Then
            ll = True
        End If

        Return ll
    End Function

    ''' <summary>
    ''' Carga os datos correspondentes a un elemento
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Cargar_os_datos_dun_elemento(ByRef e As Tipos_de_datos.Estructuras.Item_fachada)
        ' e is passed ByRef, so defaults written into it below reach the caller's facade record
        ' and not a separate copy.
        Dim i As Integer, b As Boolean
        i = e.posicion

        ' The earlier flag is kept in b and restored only if it was False, so a call made during a
        ' list load leaves it set. While set, the handlers fired by the boxes below still write
        ' into the current facade but flag no change.
        b = _cargando_datos
        _cargando_datos = True

        ' Only boxes whose state really changes raise CheckedChanged, so the handlers run just for
        ' those.
        _controis_nomes(i).Nome_do_elemento = e.Nome_fachada
        Ckb_C1.Checked = e.bComposicion_da_folla_C1
        Ckb_C2.Checked = e.bComposicion_da_folla_C2
        Ckb_H1.Checked = e.bHigroscopicidade_do_material_H1
        Ckb_B1.Checked = e.bResistencia_filtracion_barrera_B1
        Ckb_B2.Checked = e.bResistencia_filtracion_barrera_B2
        Ckb_B3.Checked = e.bResistencia_filtracion_barrera_B3
        Ckb_R1.Checked = e.bResistencia_filtracion_exterior_R1
        Ckb_R2.Checked = e.bResistencia_filtracion_exterior_R2
        Ckb_R3.Checked = e.bResistencia_filtracion_exterior_R3
        Ckb_J1.Checked = e.bResistencia_filtracion_juntas_J1
        Ckb_J2.Checked = e.bResistencia_filtracion_juntas_J2
        Ckb_N1.Checked = e.bResistencia_filtracion_revestimento_N1
        Ckb_N2.Checked = e.bResistencia_filtracion_revestimento_N2
        ' A stored index of -1 means no choice. If the combo already shows index 0, setting it
        ' again raises no SelectedIndexChanged, so index 0 and its item text go straight into e.
        ' Otherwise setting index 0 makes the handler store them in the current facade.
        If e.eAltura_do_edificio > -1 Then
            Me.Ccf_altura_edificio.SelectedIndex = e.eAltura_do_edificio
        Else
            If Me.Ccf_altura_edificio.SelectedIndex = 0 Then 'Columna a 0 por defecto "Elija unha opcion"
                e.eAltura_do_edificio = 0
                e.sAltura_do_edificio = Me.Ccf_altura_edificio.SelectedItem
            Else
                Me.Ccf_altura_edificio.SelectedIndex = 0
            End If
        End If

        ' Same rule as the height combo: a stored index is shown as is, and -1 is turned into
        ' index 0.
        If e.eClase_de_terreo > -1 Then
            Me.Ccf_tipo_terreo.SelectedIndex = e.eClase_de_terreo
        Else
            If Me.Ccf_tipo_terreo.SelectedIndex = 0 Then 'Columna a 0 por defecto "Elija unha opcion"
                e.eClase_de_terreo = 0
                e.sClase_de_terreo = Me.Ccf_tipo_terreo.SelectedItem
            Else
                Me.Ccf_tipo_terreo.SelectedIndex = 0
            End If
        End If

        If e.eE_dunha_folla > -1 Then
            Me.Ccf_E_dunha_folla.SelectedIndex = e.eE_dunha_folla
        Else
            If Me.Ccf_E_dunha_folla.SelectedIndex = 0 Then 'Columna a 0 por defecto "Elija unha opcion"
                e.eE_dunha_folla = 0
                e.sE_dunha_folla = Me.Ccf_E_dunha_folla.SelectedItem
            Else
                Me.Ccf_E_dunha_folla.SelectedIndex = 0
            End If
        End If

        If e.eExiste_revestimento_exterior > -1 Then
            Me.Ccf_revestimento_exterior.SelectedIndex = e.eExiste_revestimento_exterior
        Else
            If Me.Ccf_revestimento_exterior.SelectedIndex = 0 Then 'Columna a 0 por defecto "Elija unha opcion"
                e.eExiste_revestimento_exterior = 0
                e.sExiste_revestimento_exterior = Me.Ccf_revestimento_exterior.SelectedItem
            Else
                Me.Ccf_revestimento_exterior.SelectedIndex = 0
            End If
        End If

        If e.eGrao_de_impermeabilidade > -1 Then
            Me.Ccf_grao_impermeabilidade.SelectedIndex = e.eGrao_de_impermeabilidade
        Else
            If Me.Ccf_grao_impermeabilidade.SelectedIndex = 0 Then 'Columna a 0 por defecto "Elija unha opcion"
                e.eGrao_de_impermeabilidade = 0
                e.sGrao_de_impermeabilidade = Me.Ccf_grao_impermeabilidade.SelectedItem
            Else
                Me.Ccf_grao_impermeabilidade.SelectedIndex = 0
            End If
        End If

        If e.eZona_eolica > -1 Then
            Me.Ccf_zona_eolica.SelectedIndex = e.eZona_eolica
        Else
            If Me.Ccf_zona_eolica.SelectedIndex = 0 Then 'Columna a 0 por defecto "Elija unha opcion"
                e.eZona_eolica = 0
                e.sZona_eolica = Me.Ccf_zona_eolica.SelectedItem
            Else
                Me.Ccf_zona_eolica.SelectedIndex = 0
            End If
        End If

        If e.eZona_pluviometrica > -1 Then
            Me.Ccf_zona_pluviometrica_promedios.SelectedIndex = e.eZona_pluviometrica
        Else
            If Me.Ccf_zona_pluviometrica_promedios.SelectedIndex = 0 Then 'Columna a 0 por defecto "Elija unha opcion"
                e.eZona_pluviometrica = 0
                e.sZona_pluviometrica = Me.Ccf_zona_pluviometrica_promedios.SelectedItem
            Else
                Me.Ccf_zona_pluviometrica_promedios.SelectedIndex = 0
            End If
        End If

        ' Recomputed once all combos hold this facade's values, since each handler fired above saw
        ' a half-loaded form. It writes the derived texts into the facade at the current position,
        ' the one e refers to when selection came first.
        actualizar_control()

        ' Reads the minimum degree through e, so it sees the value actualizar_control has just
        ' stored when e is the current facade.
        Cargar_o_mensaxe_da_advertencia(e, i)




        If b = False Then _cargando_datos = False

    End Sub

    ''' <summary>
    ''' Selection must come first: it sets _posicion_control_actual, and the change handlers fired
    ''' while loading write into the facade at that position.
    ''' </summary>
    Private Sub Cambiou_o_elemento_seleccionado_seleccionado(ByVal l As Control_item_fachada)

        Seleccionar_o_elemento(l.Posicion)
        Cargar_os_datos_dun_elemento(_elementos.Fachadas(l.Posicion))

    End Sub

    ''' <summary>
    ''' Records indice as current and selected even when it is -1 or past the end; then no entry
    ''' control changes. Others are deselected, and the chosen entry is marked and the detail panels
    ''' redrawn only when it differs from the previous selection, so reselecting it leaves the
    ''' panels alone.
    ''' </summary>
    Public Sub Seleccionar_o_elemento(ByVal indice As Integer)
        _posicion_control_actual = indice
        If Not _controis_nomes Is Nothing And indice > -1 Then
            If indice < _controis_nomes.Length Then
                For iii As Integer = 0 To _controis_nomes.Length - 1
                    If iii <> indice Then
                        If _controis_nomes(iii).Seleccionado Then
                            _controis_nomes(iii).Seleccionado = False
                        End If
                    Else
                        If indice <> _posicion_elemento_seleccionado Then
                            If Me.TransPanel_02.Visible = True Then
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

                            If _controis_nomes(iii).Seleccionado = False Then
                                _controis_nomes(iii).Seleccionado = True
                            End If
                        End If
                    End If

                Next
            End If

        End If
        ' Set again here so the position is stored even when the loop above did not run.
        _posicion_elemento_seleccionado = indice
        _elementos.Posicion_fachada_seleccionada = indice

        ' The remove link works only while some position is selected.
        If _posicion_elemento_seleccionado > -1 Then
            Lkl_Eliminar.Enabled = True
        Else
            Lkl_Eliminar.Enabled = False
        End If

    End Sub

    ''' <summary>
    '''  Carga unha Tipos_de_datos.Estructuras.Item_fachadas no formulario que son os datos 
    ''' </summary>
    ''' <param name="ls">
    ''' Tipos_de_datos.Estructuras.Item_fachadas con todos os datos
    ''' </param>
    ''' <remarks></remarks>
    Private Sub Cargar_os_elementos_na_lista(ByVal ls As Tipos_de_datos.Estructuras.Item_fachadas)
        ' Adds each facade in stored order through Engadir_elemento, so indices are renumbered
        ' from 0 and the last one ends up current; a Nothing array adds nothing. Whether each
        ' addition counts as a change depends on _cargando_datos, which Engadir_elemento checks.
        Dim i As Tipos_de_datos.Estructuras.Item_fachada

        If Not ls.Fachadas Is Nothing Then
            For Each i In ls.Fachadas
                Engadir_elemento(i)

            Next i
        End If

    End Sub

    ''' <summary>
    ''' Devolve un elemento valeiro
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function get_elemento_valeiro() As Tipos_de_datos.Estructuras.Item_fachada
        ' All flags are False and all combo indices 0, so a new entry never takes the -1 no-choice
        ' path of Cargar_os_datos_dun_elemento. Fields not set here, such as the name, keep their
        ' defaults.
        Dim mm As Tipos_de_datos.Estructuras.Item_fachada
        mm.bComposicion_da_folla_C1 = False
        mm.bComposicion_da_folla_C2 = False
        mm.bHigroscopicidade_do_material_H1 = False
        mm.bResistencia_filtracion_barrera_B1 = False
        mm.bResistencia_filtracion_barrera_B2 = False
        mm.bResistencia_filtracion_barrera_B3 = False
        mm.bResistencia_filtracion_exterior_R1 = False
        mm.bResistencia_filtracion_exterior_R2 = False
        mm.bResistencia_filtracion_exterior_R3 = False
        mm.bResistencia_filtracion_juntas_J1 = False
        mm.bResistencia_filtracion_juntas_J2 = False
        mm.bResistencia_filtracion_revestimento_N1 = False
        mm.bResistencia_filtracion_revestimento_N2 = False
        mm.eAltura_do_edificio = 0
        mm.eClase_de_terreo = 0
        mm.eE_dunha_folla = 0
        mm.eExiste_revestimento_exterior = 0
        mm.eGrao_de_impermeabilidade = 0
        mm.eZona_eolica = 0
        mm.eZona_pluviometrica = 0
        mm.sAltura_do_edificio = ""

        Return mm

    End Function

    ''' <summary>
    ''' Runs from 0 to _num_elementos, so an empty list (-1) removes nothing. Afterwards every
    ''' position is -1 and _vacio is True, the state from which Engadir_elemento creates fresh
    ''' arrays.
    ''' </summary>
    Public Sub Valeirar_control()
        For yy As Integer = 0 To _num_elementos
            Me.pnl_datos.Controls.Remove(_controis_nomes(yy))
            Liberar_control(_controis_nomes(yy))
        Next
        Me.TransPanel_01.ocultar_des()
        Me.TransPanel_01.Visible = False
        Me.TransPanel_02.ocultar_des()
        Me.TransPanel_02.Visible = False
        _num_elementos = -1
        _controis_nomes = Nothing
        _elementos.Fachadas = Nothing
        _elementos.Posicion_fachada_seleccionada = -1
        _posicion_elemento_seleccionado = -1
        _posicion_control_actual = -1
        _vacio = True
    End Sub


    ''' <summary>
    ''' Detaches the three handlers attached in Engadir_elemento before disposing, so the disposed
    ''' entry no longer calls back into this control.
    ''' </summary>
    Private Sub Liberar_control(ByVal c As Control_item_fachada)
        RemoveHandler c.Perdeu_o_foco_o_nome_da_porta_de_evacuacion, AddressOf Cambiou_o_nome_do_elemento_seleccionado
        RemoveHandler c.Evento_cambiou_o_nome_da_porta_de_evacuacion, AddressOf Cambiou_o_nome_do_elemento_seleccionado2
        RemoveHandler c.Evento_elemento_seleccionado, AddressOf Cambiou_o_elemento_seleccionado_seleccionado
        c.Dispose()
    End Sub

    ''' <summary>
    ''' Stores the language used later for messages and help texts. Only entries whose warning text
    ''' is non-empty get the new wording, so entries without a warning stay blank.
    ''' </summary>
    Private Sub Cargar_idioma(ByVal idioma As Idiomas.IdiomasUtilidades.Idiomas)
        _idioma = idioma

        Lkl_Engadir.Text = Idiomas.IdiomasUtilidades.cargar_mensaxe(310, idioma)
        Lkl_Eliminar.Text = Idiomas.IdiomasUtilidades.cargar_mensaxe(309, idioma)
        ' The degree's warning, and the facades' entries in the list that show it, in the new language
        Control_advertencia_grao_impermeabilidade.mensaxe = Idiomas.IdiomasUtilidades.cargar_mensaxe("DB_HS_fachadas_advertencia_01", idioma)
        If Not _controis_nomes Is Nothing Then
            For Each c As Control_item_fachada In _controis_nomes
                If c.Mensaxe_de_advertencia <> "" Then c.Mensaxe_de_advertencia = Control_advertencia_grao_impermeabilidade.mensaxe
            Next
        End If

        Calcular_o_ancho_dos_controis_control_combo_flat()
    End Sub

#Region "Datos da fachada seleccionada"
    ' Degree of exposure to wind (V1 strongest .. V3) by building height (rows: <=15, 16-40, 41-100,
    ' >100 m) and wind zone A, B, C, for a rough (E1) and an open (E0) setting.
    Private Shared ReadOnly Exposicion_E1(,) As Integer = {{3, 3, 3}, {3, 3, 2}, {2, 2, 1}, {2, 2, 1}}
    Private Shared ReadOnly Exposicion_E0(,) As Integer = {{3, 3, 2}, {2, 2, 1}, {1, 1, 1}, {1, 1, 1}}
    ' Minimum degree of impermeability by exposure (V1, V2, V3) and rain zone I .. V.
    Private Shared ReadOnly Grao_minimo(,) As Integer = {{5, 5, 4, 3, 2}, {5, 4, 3, 3, 2}, {5, 4, 3, 2, 1}}

    Private Sub Control_fachadas_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Applies whatever language is already held in _idioma when the control first loads.
        Cargar_idioma(_idioma)
    End Sub

    ' Setting (terrain types I-III open E0, IV-V rough E1), exposure to wind and the minimum degree
    ' of impermeability of the selected facade.
    Private Sub actualizar_control()
        ' Nothing is computed without a current facade. Combo indices are used directly as table
        ' indices: height 0-3, wind zone 0-2 and rain zone 0-4. A -1 (no choice) leaves the
        ' matching boxes as they were.
        If _elementos.Fachadas Is Nothing Or _posicion_control_actual < 0 Then Exit Sub
        Dim terreo As Integer = Ccf_tipo_terreo.SelectedIndex
        Dim zona_eolica As Integer = Ccf_zona_eolica.SelectedIndex
        Dim altura As Integer = Ccf_altura_edificio.SelectedIndex
        Dim zona_pluviometrica As Integer = Ccf_zona_pluviometrica_promedios.SelectedIndex
        If terreo > -1 Then Txt_entorno_edificio.Text = If(terreo <= 2, "E0", "E1")
        If terreo > -1 And zona_eolica > -1 And altura > -1 Then
            ' Example: terrain index 3 gives E1; height index 1 and wind zone index 2 read
            ' Exposicion_E1(1, 2) = 2, shown as V2. With terrain, height and zone all 0, it is E0
            ' and Exposicion_E0(0, 0) = 3, shown as V3.
            Dim v As Integer = If(terreo <= 2, Exposicion_E0(altura, zona_eolica), Exposicion_E1(altura, zona_eolica))
            Txt_grado_de_exposicion_ao_vento.Text = "V" & v
            If zona_pluviometrica > -1 Then
                ' v runs from 1 to 3, so v - 1 picks the Grao_minimo row. Continuing the V2
                ' example, rain zone index 0 gives Grao_minimo(1, 0) = 5.
                Txt_grao_impermeabilidade_CTE.Text = CStr(Grao_minimo(v - 1, zona_pluviometrica))
            End If
        End If
        ' Kept in the facade even when a box or combo already showed it for the one before, as on loading
        With _elementos.Fachadas(_posicion_control_actual)
            .sZona_pluviometrica = CStr(Ccf_zona_pluviometrica_promedios.SelectedItem)
            .sGrao_de_impermeabilidade = CStr(Ccf_grao_impermeabilidade.SelectedItem)
            .sClase_de_entorno = Txt_entorno_edificio.Text
            .sGrao_de_exposicion_ao_vento = Txt_grado_de_exposicion_ao_vento.Text
            .sGrao_impermeabilidade_CTE = Txt_grao_impermeabilidade_CTE.Text
        End With
    End Sub

    ' Warns when the degree chosen for the facade is below the minimum the site calls for.
    Private Sub Cargar_o_mensaxe_da_advertencia(ByVal e As Tipos_de_datos.Estructuras.Item_fachada, ByVal pos As Integer)
        ' Without a position there is no entry control to mark.
        If pos < 0 Then Exit Sub
        Dim grao_minimo_CTE As Integer = 0
        Integer.TryParse(e.sGrao_impermeabilidade_CTE, grao_minimo_CTE)
        ' Degree index i stands for degree i + 1. With minimum 5, index 2 (degree 3) warns because
        ' 3 < 5, while index 4 (degree 5) does not. A minimum text that is empty or not a number
        ' parses to 0 and never warns, nor does degree index -1.
        Dim advertir As Boolean = grao_minimo_CTE > 0 And e.eGrao_de_impermeabilidade > -1 And e.eGrao_de_impermeabilidade + 1 < grao_minimo_CTE
        ' The single warning box follows the facade checked last, while each entry keeps its own
        ' flag and text, which Cargar_idioma later translates.
        Control_advertencia_grao_impermeabilidade.Visible = advertir
        _controis_nomes(pos).Mostrar_advertencia = advertir
        _controis_nomes(pos).Mensaxe_de_advertencia = If(advertir, Control_advertencia_grao_impermeabilidade.mensaxe, "")
    End Sub

    ''' <summary>
    ''' Shared tail of the edit handlers: derived boxes are recomputed first, then the warning is
    ''' checked against the updated facade. Callers must already have checked that a current
    ''' position exists.
    ''' </summary>
    Private Sub Cambiou_a_fachada()
        actualizar_control()
        Cargar_o_mensaxe_da_advertencia(_elementos.Fachadas(_posicion_control_actual), _posicion_control_actual)
        If Not _cargando_datos Then
            Modificado = True
            RaiseEvent Evento_cambiou_os_datos_do_elemento_seleccionado(Me)
        End If
    End Sub

    ''' <summary>
    ''' Each combo handler stores both the index and the item text into the current facade, then
    ''' runs Cambiou_a_fachada. The guard skips everything when no facade is current or the list is
    ''' empty.
    ''' </summary>
    Private Sub Ccf_zona_pluviometrica_promedios_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ccf_zona_pluviometrica_promedios.SelectedIndexChanged
        If _posicion_control_actual > -1 And Not _elementos.Fachadas Is Nothing Then
            _elementos.Fachadas(_posicion_control_actual).eZona_pluviometrica = Ccf_zona_pluviometrica_promedios.SelectedIndex
            _elementos.Fachadas(_posicion_control_actual).sZona_pluviometrica = CStr(Ccf_zona_pluviometrica_promedios.SelectedItem)
            Cambiou_a_fachada()
        End If
    End Sub

    Private Sub Ccf_tipo_terreo_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ccf_tipo_terreo.SelectedIndexChanged
        If _posicion_control_actual > -1 And Not _elementos.Fachadas Is Nothing Then
            _elementos.Fachadas(_posicion_control_actual).eClase_de_terreo = Ccf_tipo_terreo.SelectedIndex
            _elementos.Fachadas(_posicion_control_actual).sClase_de_terreo = CStr(Ccf_tipo_terreo.SelectedItem)
            Cambiou_a_fachada()
        End If
    End Sub

    Private Sub Ccf_zona_eolica_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ccf_zona_eolica.SelectedIndexChanged
        If _posicion_control_actual > -1 And Not _elementos.Fachadas Is Nothing Then
            _elementos.Fachadas(_posicion_control_actual).eZona_eolica = Ccf_zona_eolica.SelectedIndex
            _elementos.Fachadas(_posicion_control_actual).sZona_eolica = CStr(Ccf_zona_eolica.SelectedItem)
            Cambiou_a_fachada()
        End If
    End Sub

    Private Sub Ccf_altura_edificio_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ccf_altura_edificio.SelectedIndexChanged
        If _posicion_control_actual > -1 And Not _elementos.Fachadas Is Nothing Then
            _elementos.Fachadas(_posicion_control_actual).eAltura_do_edificio = Ccf_altura_edificio.SelectedIndex
            _elementos.Fachadas(_posicion_control_actual).sAltura_do_edificio = CStr(Ccf_altura_edificio.SelectedItem)
            Cambiou_a_fachada()
        End If
    End Sub

    Private Sub Ccf_grao_impermeabilidade_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ccf_grao_impermeabilidade.SelectedIndexChanged
        If _posicion_control_actual > -1 And Not _elementos.Fachadas Is Nothing Then
            _elementos.Fachadas(_posicion_control_actual).eGrao_de_impermeabilidade = Ccf_grao_impermeabilidade.SelectedIndex
            _elementos.Fachadas(_posicion_control_actual).sGrao_de_impermeabilidade = CStr(Ccf_grao_impermeabilidade.SelectedItem)
            Cambiou_a_fachada()
        End If
    End Sub

    Private Sub Ccf_E_dunha_folla_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ccf_E_dunha_folla.SelectedIndexChanged
        If _posicion_control_actual > -1 And Not _elementos.Fachadas Is Nothing Then
            _elementos.Fachadas(_posicion_control_actual).eE_dunha_folla = Ccf_E_dunha_folla.SelectedIndex
            _elementos.Fachadas(_posicion_control_actual).sE_dunha_folla = CStr(Ccf_E_dunha_folla.SelectedItem)
            Cambiou_a_fachada()
        End If
    End Sub

    Private Sub Ccf_revestimento_exterior_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ccf_revestimento_exterior.SelectedIndexChanged
        If _posicion_control_actual > -1 And Not _elementos.Fachadas Is Nothing Then
            _elementos.Fachadas(_posicion_control_actual).eExiste_revestimento_exterior = Ccf_revestimento_exterior.SelectedIndex
            _elementos.Fachadas(_posicion_control_actual).sExiste_revestimento_exterior = CStr(Ccf_revestimento_exterior.SelectedItem)
            Cambiou_a_fachada()
        End If
    End Sub

    ''' <summary>
    ''' Each check box stores its state in the matching flag of the current facade and then runs
    ''' Cambiou_a_fachada, which marks a change only outside loading.
    ''' </summary>
    Private Sub Ckb_B1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ckb_B1.CheckedChanged
        If _posicion_control_actual > -1 And Not _elementos.Fachadas Is Nothing Then
            _elementos.Fachadas(_posicion_control_actual).bResistencia_filtracion_barrera_B1 = Ckb_B1.Checked
            Cambiou_a_fachada()
        End If
    End Sub

    Private Sub Ckb_B2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ckb_B2.CheckedChanged
        If _posicion_control_actual > -1 And Not _elementos.Fachadas Is Nothing Then
            _elementos.Fachadas(_posicion_control_actual).bResistencia_filtracion_barrera_B2 = Ckb_B2.Checked
            Cambiou_a_fachada()
        End If
    End Sub

    Private Sub Ckb_B3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ckb_B3.CheckedChanged
        If _posicion_control_actual > -1 And Not _elementos.Fachadas Is Nothing Then
            _elementos.Fachadas(_posicion_control_actual).bResistencia_filtracion_barrera_B3 = Ckb_B3.Checked
            Cambiou_a_fachada()
        End If
    End Sub

    Private Sub Ckb_C1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ckb_C1.CheckedChanged
        If _posicion_control_actual > -1 And Not _elementos.Fachadas Is Nothing Then
            _elementos.Fachadas(_posicion_control_actual).bComposicion_da_folla_C1 = Ckb_C1.Checked
            Cambiou_a_fachada()
        End If
    End Sub

    Private Sub Ckb_C2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ckb_C2.CheckedChanged
        If _posicion_control_actual > -1 And Not _elementos.Fachadas Is Nothing Then
            _elementos.Fachadas(_posicion_control_actual).bComposicion_da_folla_C2 = Ckb_C2.Checked
            Cambiou_a_fachada()
        End If
    End Sub

    Private Sub Ckb_H1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ckb_H1.CheckedChanged
        If _posicion_control_actual > -1 And Not _elementos.Fachadas Is Nothing Then
            _elementos.Fachadas(_posicion_control_actual).bHigroscopicidade_do_material_H1 = Ckb_H1.Checked
            Cambiou_a_fachada()
        End If
    End Sub

    Private Sub Ckb_J1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ckb_J1.CheckedChanged
        If _posicion_control_actual > -1 And Not _elementos.Fachadas Is Nothing Then
            _elementos.Fachadas(_posicion_control_actual).bResistencia_filtracion_juntas_J1 = Ckb_J1.Checked
            Cambiou_a_fachada()
        End If
    End Sub

    Private Sub Ckb_J2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ckb_J2.CheckedChanged
        If _posicion_control_actual > -1 And Not _elementos.Fachadas Is Nothing Then
            _elementos.Fachadas(_posicion_control_actual).bResistencia_filtracion_juntas_J2 = Ckb_J2.Checked
            Cambiou_a_fachada()
        End If
    End Sub

    Private Sub Ckb_N1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ckb_N1.CheckedChanged
        If _posicion_control_actual > -1 And Not _elementos.Fachadas Is Nothing Then
            _elementos.Fachadas(_posicion_control_actual).bResistencia_filtracion_revestimento_N1 = Ckb_N1.Checked
            Cambiou_a_fachada()
        End If
    End Sub

    Private Sub Ckb_N2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ckb_N2.CheckedChanged
        If _posicion_control_actual > -1 And Not _elementos.Fachadas Is Nothing Then
            _elementos.Fachadas(_posicion_control_actual).bResistencia_filtracion_revestimento_N2 = Ckb_N2.Checked
            Cambiou_a_fachada()
        End If
    End Sub

    Private Sub Ckb_R1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ckb_R1.CheckedChanged
        If _posicion_control_actual > -1 And Not _elementos.Fachadas Is Nothing Then
            _elementos.Fachadas(_posicion_control_actual).bResistencia_filtracion_exterior_R1 = Ckb_R1.Checked
            Cambiou_a_fachada()
        End If
    End Sub

    Private Sub Ckb_R2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ckb_R2.CheckedChanged
        If _posicion_control_actual > -1 And Not _elementos.Fachadas Is Nothing Then
            _elementos.Fachadas(_posicion_control_actual).bResistencia_filtracion_exterior_R2 = Ckb_R2.Checked
            Cambiou_a_fachada()
        End If
    End Sub

    Private Sub Ckb_R3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ckb_R3.CheckedChanged
        If _posicion_control_actual > -1 And Not _elementos.Fachadas Is Nothing Then
            _elementos.Fachadas(_posicion_control_actual).bResistencia_filtracion_exterior_R3 = Ckb_R3.Checked
            Cambiou_a_fachada()
        End If
    End Sub

    ''' <summary>
    ''' The derived boxes are filled by actualizar_control. Each change is stored in the current
    ''' facade and the warning rechecked, without setting Modificado or raising an event.
    ''' </summary>
    Private Sub Txt_entorno_edificio_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_entorno_edificio.TextChanged
        If _posicion_control_actual > -1 And Not _elementos.Fachadas Is Nothing Then
            _elementos.Fachadas(_posicion_control_actual).sClase_de_entorno = Txt_entorno_edificio.Text
            Cargar_o_mensaxe_da_advertencia(_elementos.Fachadas(_posicion_control_actual), _posicion_control_actual)
        End If
    End Sub

    Private Sub Txt_grado_de_exposicion_ao_vento_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_grado_de_exposicion_ao_vento.TextChanged
        If _posicion_control_actual > -1 And Not _elementos.Fachadas Is Nothing Then
            _elementos.Fachadas(_posicion_control_actual).sGrao_de_exposicion_ao_vento = Txt_grado_de_exposicion_ao_vento.Text
            Cargar_o_mensaxe_da_advertencia(_elementos.Fachadas(_posicion_control_actual), _posicion_control_actual)
        End If
    End Sub

    ''' <summary>
    ''' Cargar_o_mensaxe_da_advertencia parses this box's number as the minimum degree, so it is
    ''' stored before that check runs.
    ''' </summary>
    Private Sub Txt_grao_impermeabilidade_CTE_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_grao_impermeabilidade_CTE.TextChanged
        If _posicion_control_actual > -1 And Not _elementos.Fachadas Is Nothing Then
            _elementos.Fachadas(_posicion_control_actual).sGrao_impermeabilidade_CTE = Txt_grao_impermeabilidade_CTE.Text
            Cargar_o_mensaxe_da_advertencia(_elementos.Fachadas(_posicion_control_actual), _posicion_control_actual)
        End If
    End Sub

    Private Sub Txt_condicions_solo_CTE_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_condicions_solo_CTE.TextChanged
        If _posicion_control_actual > -1 And Not _elementos.Fachadas Is Nothing Then
            _elementos.Fachadas(_posicion_control_actual).sCondicions_da_solucion_da_fachada = Txt_condicions_solo_CTE.Text
            Cargar_o_mensaxe_da_advertencia(_elementos.Fachadas(_posicion_control_actual), _posicion_control_actual)
        End If
    End Sub

    ''' <summary>
    ''' Hooked to four text boxes. The tooltip takes the box's text at hover time, so it follows any
    ''' later change to the box.
    ''' </summary>
    Private Sub control_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_condicions_solo_CTE.MouseHover, Txt_entorno_edificio.MouseHover, Txt_grado_de_exposicion_ao_vento.MouseHover, Txt_grao_impermeabilidade_CTE.MouseHover
        Dim caixa As TextBox = CType(sender, TextBox)
        ToolTip.SetToolTip(caixa, caixa.Text)
    End Sub

    ''' <summary>
    ''' The help text is an embedded resource named nome_rtf plus the extension for the current
    ''' language. The form opens modally, so this returns only when it is closed.
    ''' </summary>
    Private Sub Mostrar_rtf(ByVal nome_rtf As String, ByVal titulo As String)
        Dim f As New controles.Form_Informacion_Rtf(controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
        f.titulo_formulario = titulo
        f.Titulo = titulo
        f.pe_de_paxina = ""
        f.Cargar_rtf(Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(nome_rtf & Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(_idioma)), RichTextBoxStreamType.RichText)
        f.ShowDialog()
    End Sub

    ''' <summary>
    ''' Each help link opens its matching embedded text, titled with the link's own text.
    ''' </summary>
    Private Sub Lkl_2_3_1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_2_3_1.LinkClicked
        Mostrar_rtf(C_RTF_FACHADAS_2_3_1, Lkl_2_3_1.Text)
    End Sub

    Private Sub Lkl_2_3_2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_2_3_2.LinkClicked
        Mostrar_rtf(C_RTF_FACHADAS_2_3_2, Lkl_2_3_2.Text)
    End Sub

    Private Sub Lkl_B_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_B.LinkClicked
        Mostrar_rtf(C_RTF_FACHADAS_B, Lkl_B.Text)
    End Sub

    Private Sub Lkl_C_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_C.LinkClicked
        Mostrar_rtf(C_RTF_FACHADAS_C, Lkl_C.Text)
    End Sub

    Private Sub Lkl_H_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_H.LinkClicked
        Mostrar_rtf(C_RTF_FACHADAS_H, Lkl_H.Text)
    End Sub

    Private Sub Lkl_J_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_J.LinkClicked
        Mostrar_rtf(C_RTF_FACHADAS_J, Lkl_J.Text)
    End Sub

    Private Sub Lkl_N_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_N.LinkClicked
        Mostrar_rtf(C_RTF_FACHADAS_N, Lkl_N.Text)
    End Sub

    Private Sub Lkl_R_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_R.LinkClicked
        Mostrar_rtf(C_RTF_FACHADAS_R, Lkl_R.Text)
    End Sub

    Private Sub Lkl_clase_entorno_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_clase_entorno.LinkClicked
        Mostrar_rtf(C_RTF_FACHADAS_CLASE_ENTORNO, Lkl_clase_entorno.Text)
    End Sub

    Private Sub Lkl_condicions_muro_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_condicions_muro.LinkClicked
        Mostrar_rtf(C_RTF_FACHADAS_CONDICIONS_ESIXIDAS, Lkl_condicions_muro.Text)
    End Sub

    Private Sub Lkl_grao_impermeabilidade_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_grao_impermeabilidade.LinkClicked
        Mostrar_rtf(C_RTF_FACHADAS_GRAO_IMPERMEABILIDADE, Lkl_grao_impermeabilidade.Text)
    End Sub

    Private Sub Lkl_tipo_terreo_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_tipo_terreo.LinkClicked
        Mostrar_rtf(C_RTF_FACHADAS_TIPO_TERREO, Lkl_tipo_terreo.Text)
    End Sub

    Private Sub Lkl_zona_eolica_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_zona_eolica.LinkClicked
        Mostrar_rtf(C_RTF_FACHADAS_ZONA_EOLICA, Lkl_zona_eolica.Text)
    End Sub

    Private Sub Lkl_zona_pluviometrica_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_zona_pluviometrica.LinkClicked
        Mostrar_rtf(C_RTF_FACHADAS_ZONA_PLUVIOMETRICA, Lkl_zona_pluviometrica.Text)
    End Sub

#End Region
End Class
