' A Windows Forms user control that edits a list of entries, showing one row control per entry
' stacked in pnl_principal and a detail panel with the fields of the selected entry. The arrays
' _controis and _elementos.vConds_extraccion_hib are kept index-aligned: _num_elementos is their
' last index (-1 when empty) and _posicion_control_actual is the selected index. Selecting a row
' loads its entry into the detail fields, and each detail handler writes back into the selected
' entry and recomputes sClasesDeTiro and the minimum section from eNumPlantas, sZona_Termica and
' dQvt. While _cargando_datos is True, handlers still store values but do not mark the control
' modified. Modificado raises Evento_modificouse only when it changes from False to True.
Imports Tipos_de_datos
Public Class Control_cond_extraccion_hib_HS3

    ''' <summary>
    ''' Raised only by the Modificado setter, and only on a False-to-True change, so listeners are
    ''' told once until Modificado is set back to False.
    ''' </summary>
    Public Event Evento_modificouse(ByVal c As Control_cond_extraccion_hib_HS3)
    ''' <summary>
    ''' The edited data. Its vConds_extraccion_hib array has the same length and order as _controis,
    ''' and each entry's iposicion equals its array index.
    ''' </summary>
    Private _elementos As Estructuras.Tipo_conds_extraccion_hib_HS3

    ''' <summary>
    ''' Row controls, one per entry at the same index. Nothing while the list is empty.
    ''' </summary>
    Private _controis() As Control_cond_extraccion_hib_HS3_datos
    ''' <summary>
    ''' Last valid index of both arrays. The arrays have _num_elementos + 1 slots, so -1 means
    ''' empty.
    ''' </summary>
    Private _num_elementos As Integer = -1
    ''' <summary>
    ''' Index of the selected entry. Every detail-field handler writes to this slot and does nothing
    ''' when it is -1 or out of range.
    ''' </summary>
    Private _posicion_control_actual As Integer = -1
    Private _idioma As Idiomas.IdiomasUtilidades.Idiomas
    Private _mostrar_elementos As Boolean = False
    Private _modificado As Boolean = False
    ''' <summary>
    ''' Set by the Elementos setter and by Cargar_os_datos_dun_elemento, so that values echoed back
    ''' by control events are stored without setting Modificado.
    ''' </summary>
    Private _cargando_datos As Boolean = False
    Private _tipo_de_obra As Enumerados.Tipo_de_obras = Enumerados.Tipo_de_obras.nueva_inspeccion
    Private _eliminar As Boolean = False
    Private _f_mapa As Mapas.form_mapa
    Public _conexionP As OleDb.OleDbConnection
    Public _conexionCat As OleDb.OleDbConnection
    Public _conexionG As OleDb.OleDbConnection
    ''' <summary>
    ''' Copied into each new blank entry by get_elemento_valeiro, and pushed into every entry by
    ''' Actualizar_zona_termica.
    ''' </summary>
    Public Zona_temica As String = ""
    ''' <summary>
    ''' RTF DE AJUDA DA VENTANA
    ''' </summary>
    Private Const RTF_INFORMACION_01 As String = "DB_HS3_qvt_c_e_v_h"
    ''' <summary>
    ''' Each help link appends the rtf extension for the current language to one of these prefixes
    ''' to pick an embedded resource.
    ''' </summary>
    Private Const RTF_INFORMACION_02 As String = "DB_HS3_zona_termica_c_e_v_h"
    Private Const RTF_INFORMACION_03 As String = "DB_HS3_clases_tiro_c_e_v_h"
    Private Const RTF_INFORMACION_04 As String = "DB_HS3_seccion_hs3_c_e_v_h"
    Private Const RTF_INFORMACION_05 As String = "DB_HS3_01_c_e_v_h"
    ''' <summary>
    ''' Para asinar e obter os datos
    ''' </summary>
    Public Property Elementos() As Estructuras.Tipo_conds_extraccion_hib_HS3
        Get
            Return _elementos
        End Get
        Set(ByVal value As Estructuras.Tipo_conds_extraccion_hib_HS3)
            ' The setter rebuilds the list from the new value: it clears every row, then adds one
            ' row per incoming entry. Entries are renumbered to their new index and the last one
            ' added ends up selected. The flag stays raised for the whole rebuild so nothing
            ' reached from it sets Modificado.
            _cargando_datos = True
            Valeirar_control()
            Cargar_os_elementos_na_lista(value)
            _cargando_datos = False
        End Set
    End Property
    Public Property Modificado() As Boolean
        Get
            Return _modificado
        End Get
        Set(ByVal value As Boolean)
            ' Setting True while already True raises nothing. Setting False is silent and re-arms
            ' the event.
            If value = True And _modificado = False Then RaiseEvent Evento_modificouse(Me)
            _modificado = value
        End Set
    End Property

    Public Property Idioma() As Idiomas.IdiomasUtilidades.Idiomas
        Get
            Return _idioma
        End Get
        Set(ByVal value As Idiomas.IdiomasUtilidades.Idiomas)
            ' Link texts are reloaded at once, so the language can change after the control is
            ' shown.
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

    ''' <summary>
    ''' The list starts empty, so there is nothing to delete until Engadir_elemento enables the
    ''' link.
    ''' </summary>
    Public Sub New()

        ' Chamada necesaria para o deseñador.
        InitializeComponent()

        ' Engadir calquera inicialización despois da chamada de InitializeComponent().
        Me.Lkl_Eliminar.Enabled = False
    End Sub

    Private Sub LinkLabel_Engadir_elemento_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_Engadir.LinkClicked
        ' Clears the loading flag so that edits made after a manual add count as modifications.
        _cargando_datos = False
        Engadir_elemento(get_elemento_valeiro())
        Modificado = True
    End Sub

    ''' <summary>
    ''' Appends an entry at the new last index. It grows both arrays, numbers the entry, places a
    ''' new row just below the previous one, and makes that row the selected one. For example, with
    ''' one row at Y=1 and height 30, the second row goes to Y=31.
    ''' </summary>
    Private Sub Engadir_elemento(ByVal e As Estructuras.Tipo_cond_extraccion_hib_HS3)
        _num_elementos += 1
        ' The first entry uses a plain ReDim because the arrays may be Nothing after clearing.
        ' Later entries use Preserve to keep the existing slots.
        If _num_elementos = 0 Then
            ReDim _controis(_num_elementos)
            ReDim _elementos.vConds_extraccion_hib(_num_elementos)
        Else
            ReDim Preserve _controis(_num_elementos)
            ReDim Preserve _elementos.vConds_extraccion_hib(_num_elementos)
        End If
        _elementos.vConds_extraccion_hib(_num_elementos) = e
        ' The structure's iPosicion follows the last added index, not the selection.
        _elementos.iPosicion = _num_elementos
        _elementos.vConds_extraccion_hib(_num_elementos).iposicion = _num_elementos
        Dim posicion As System.Drawing.Point
        If _num_elementos > 0 Then
            ' The new row starts at the previous row's bottom edge, so rows stack without gaps.
            ' Only the first row starts at Y=1.
            posicion = New System.Drawing.Point(0, _controis(_num_elementos - 1).Location.Y + _controis(_num_elementos - 1).Height)
        Else
            posicion = New System.Drawing.Point(0, 1)
        End If
        _controis(_num_elementos) = New Control_cond_extraccion_hib_HS3_datos
        _controis(_num_elementos).Cargando_datos = True
        _controis(_num_elementos).Posicion = _num_elementos
        _controis(_num_elementos).Texto_01 = e.sNome
        _controis(_num_elementos).Color_No_Seleccionado = System.Drawing.Color.White
        _controis(_num_elementos).Color_Seleccionado = System.Drawing.Color.FromArgb(92, 120, 143)
        _controis(_num_elementos).Cargando_datos = False
        pnl_principal.Controls.Add(_controis(_num_elementos))
        ' The current position moves to the new row before its handlers are attached and it is
        ' selected, so any events it raises refer to the new entry.
        _posicion_control_actual = _num_elementos
        AddHandler _controis(_num_elementos).Evento_cambiou_Txt_01, AddressOf Handles_Cambiou_o_control_seleccionado
        AddHandler _controis(_num_elementos).Evento_elemento_seleccionado, AddressOf Handles_Cambiou_o_elemento_seleccionado
        _controis(_num_elementos).Location = posicion
        _controis(_num_elementos).Seleccionado = True
        _controis(_num_elementos).Txt_01.Focus()
        ' At least one entry now exists, so deletion is allowed.
        Lkl_Eliminar.Enabled = True
    End Sub

    ''' <summary>
    ''' Acts only when a valid row is selected, and marks the control modified after the removal.
    ''' </summary>
    Private Sub Lkl_Eliminar_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_Eliminar.LinkClicked
        If _posicion_control_actual > -1 And _posicion_control_actual <= _num_elementos Then
            Eliminar_elemento(_posicion_control_actual)
            Modificado = True
        End If
    End Sub

    ''' <summary>
    ''' Removes the row and entry at pos, then shifts every later slot down by one, renumbering each
    ''' and moving each row up into the freed place. For example, rows at Y=1, 31 and 61 with height
    ''' 30, after deleting pos 0, end at Y=1 and 31. If the list becomes empty, all state is reset
    ''' instead.
    ''' </summary>
    Private Sub Eliminar_elemento(ByVal pos As Integer)
        If _num_elementos >= 0 And pos > -1 And pos <= _num_elementos Then
            ' The deleted row's location is kept, because the first shifted row takes exactly that
            ' place.
            Dim posicion As System.Drawing.Point = _controis(pos).Location
            pnl_principal.Controls.Remove(_controis(pos))
            ' Handlers are detached before Dispose so the discarded row can no longer call into
            ' this control.
            RemoveHandler _controis(pos).Evento_cambiou_Txt_01, AddressOf Handles_Cambiou_o_control_seleccionado
            RemoveHandler _controis(pos).Evento_elemento_seleccionado, AddressOf Handles_Cambiou_o_elemento_seleccionado
            _controis(pos).Dispose()
            ' Decremented before the shift, so the loop stops at the new last index while still
            ' reading i + 1 inside the old array bounds.
            _num_elementos -= 1
            If _num_elementos >= 0 Then
                For i As Integer = pos To _num_elementos
                    _controis(i) = _controis(i + 1)
                    _elementos.vConds_extraccion_hib(i) = _elementos.vConds_extraccion_hib(i + 1)
                    _controis(i).Posicion = i
                    _elementos.vConds_extraccion_hib(i).iposicion = i
                    _controis(i).Location = posicion
                    ' The next free Y moves down by the height of the row just moved. At this
                    ' point _controis(i + 1) still refers to that same row, since the next pass
                    ' has not overwritten it yet.
                    posicion = New System.Drawing.Point(posicion.X, posicion.Y + _controis(i + 1).Height)
                Next
                ' Drops the trailing slot, which now duplicates the last shifted entry.
                ReDim Preserve _controis(_num_elementos)
                ReDim Preserve _elementos.vConds_extraccion_hib(_num_elementos)
                ' After a middle deletion, the row that moved into pos is selected. After deleting
                ' the last row, pos is past the end, so the new last row is selected.
                If pos <= _num_elementos And pos > -1 Then
                    _posicion_control_actual = pos
                    _eliminar = True
                    _controis(pos).Txt_01.Focus()
                ElseIf _num_elementos >= 0 Then
                    _posicion_control_actual = _num_elementos
                    _eliminar = True
                    _controis(_posicion_control_actual).Txt_01.Focus()
                End If
            Else
                ' Empty list: both arrays are discarded, delete is disabled and the detail panel
                ' is hidden.
                _controis = Nothing
                _elementos = New Estructuras.Tipo_conds_extraccion_hib_HS3
                _posicion_control_actual = -1
                Lkl_Eliminar.Enabled = False
                If TransPanel_02.Visible Then
                    TransPanel_02.ocultar_des()
                    TransPanel_02.Visible = False
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Fills the detail fields from one entry and then recomputes its class and section. Setting
    ''' those controls fires their change handlers, which write to the entry at
    ''' _posicion_control_actual, so callers must set that position to this entry first.
    ''' </summary>
    Private Sub Cargar_os_datos_dun_elemento(ByRef e As Estructuras.Tipo_cond_extraccion_hib_HS3)
        Dim cargando As Boolean
        Dim pos As Integer = e.iposicion
        ' The caller's flag is saved so that a load nested inside the Elementos setter does not
        ' clear the flag early.
        cargando = _cargando_datos
        _cargando_datos = True
        _controis(pos).Cargando_datos = True
        _controis(pos).Texto_01 = e.sNome
        _controis(pos).Cargando_datos = False
        ' A negative eNumPlantas shows the first item of the list instead.
        If e.eNumPlantas > -1 Then
            ccf_03.SelectedIndex = e.eNumPlantas
        Else
            ccf_03.SelectedIndex = 0
        End If
        ' The format keeps at least one integer digit and at most two decimals, so 0 shows as 0
        ' and 12.5 shows as 12.5 with the culture's separator.
        Txt_01.Text = Format(e.dQvt, "##########0.##")
        Txt_02.Text = e.sZona_Termica
        Txt_03.Text = e.sClasesDeTiro
        Txt_04.Text = e.sSeccion_de_conds_extraccion_minima_DBHS3
        Txt_05.Text = e.sSeccion_de_conds_extraccion_minima_proyecto
        ' Checking one radio of a pair fires its CheckedChanged handler, which stores the flag
        ' back and refreshes the warning.
        If e.bRadio_01 Then
            Radio_01_Si.Checked = True
        Else
            Radio_01_No.Checked = True
        End If
        If e.bRadio_01_01 Then
            Radio_01_Si_01_Si.Checked = True
        Else
            Radio_01_Si_01_No.Checked = True
        End If
        ' Calcular_Seccion_cond_extraccion_DB_HS3 also rewrites Txt_03 and Txt_04 with the
        ' recomputed values.
        Comprobar_advertencia()
        Calcular_Seccion_cond_extraccion_DB_HS3(e)
        If Not cargando Then _cargando_datos = False
    End Sub

    ''' <summary>
    ''' Clears the first other selected row it finds, then re-shows the detail panel for the newly
    ''' selected row.
    ''' </summary>
    Private Sub Handles_Cambiou_o_elemento_seleccionado(ByVal ctrl As Control_cond_extraccion_hib_HS3_datos)
        Dim pos As Integer = ctrl.Posicion
        For i As Integer = 0 To _num_elementos
            If Not (pos = i) And _controis(i).Seleccionado Then
                _controis(i).Seleccionado = False
                Exit For
            End If
        Next
        If TransPanel_02.Visible Then
            TransPanel_02.ocultar_des()
            TransPanel_02.Visible = False
        End If
        TransPanel_02.mostrar_des()
        TransPanel_02.Visible = True
        ' The position must change before loading, because the field handlers fired during the
        ' load write to the current position.
        _posicion_control_actual = ctrl.Posicion
        Cargar_os_datos_dun_elemento(_elementos.vConds_extraccion_hib(ctrl.Posicion))
    End Sub

    ''' <summary>
    ''' Copies a row's edited name into its entry. This happens only for the selected row and only
    ''' when the text really differs. The control is marked modified only outside loading.
    ''' </summary>
    Private Sub Handles_Cambiou_o_control_seleccionado(ByVal ctrl As Control_cond_extraccion_hib_HS3_datos)
        If Not _controis Is Nothing Then
            If _posicion_control_actual = ctrl.Posicion Then
                If ctrl.Texto_01 <> _elementos.vConds_extraccion_hib(ctrl.Posicion).sNome Then
                    _elementos.vConds_extraccion_hib(ctrl.Posicion).sNome = ctrl.Texto_01
                    If Not _cargando_datos Then Modificado = True
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Adds the entries in their stored order. A Nothing array leaves the list empty.
    ''' </summary>
    Private Sub Cargar_os_elementos_na_lista(ByVal ls As Estructuras.Tipo_conds_extraccion_hib_HS3)
        If Not ls.vConds_extraccion_hib Is Nothing Then
            For Each elemento As Estructuras.Tipo_cond_extraccion_hib_HS3 In ls.vConds_extraccion_hib
                Engadir_elemento(elemento)
            Next
        End If
    End Sub

    ''' <summary>
    ''' Blank entry for a manual add. bRadio_01_01 is True, so no warning is shown, and
    ''' sZona_Termica takes the last zone chosen on the map.
    ''' </summary>
    Private Function get_elemento_valeiro() As Estructuras.Tipo_cond_extraccion_hib_HS3
        Dim elemento As Estructuras.Tipo_cond_extraccion_hib_HS3
        elemento.bRadio_01 = False
        elemento.bRadio_01_01 = True
        elemento.dQvt = 0
        elemento.dSeccion_de_conds_extraccion_minima_DBHS3 = 0
        elemento.dSeccion_de_conds_extraccion_minima_proyecto = 0
        elemento.eNumPlantas = 0
        elemento.iposicion = 0
        elemento.sClasesDeTiro = ""
        elemento.sNome = ""
        elemento.sNumPlantas = "0"
        elemento.sSeccion_de_conds_extraccion_minima_DBHS3 = ""
        elemento.sSeccion_de_conds_extraccion_minima_proyecto = ""
        elemento.sZona_Termica = Zona_temica
        Return elemento
    End Function

    ''' <summary>
    ''' Removes and disposes every row, hides the detail panel and resets the counters. The loop
    ''' does not run when the list is already empty (_num_elementos = -1). It does not touch
    ''' Modificado.
    ''' </summary>
    Public Sub Valeirar_control()
        For i As Integer = 0 To _num_elementos
            pnl_principal.Controls.Remove(_controis(i))
            RemoveHandler _controis(i).Evento_cambiou_Txt_01, AddressOf Handles_Cambiou_o_control_seleccionado
            RemoveHandler _controis(i).Evento_elemento_seleccionado, AddressOf Handles_Cambiou_o_elemento_seleccionado
            _controis(i).Dispose()
        Next
        TransPanel_02.ocultar_des()
        TransPanel_02.Visible = False
        ' Resetting to -1 makes the next Engadir_elemento take the plain ReDim path.
        _num_elementos = -1
        _controis = Nothing
        _elementos.vConds_extraccion_hib = Nothing
        _elementos.iPosicion = -1
        _posicion_control_actual = -1
    End Sub

    ''' <summary>
    ''' Link texts come from message ids 310 and 309 in the given language.
    ''' </summary>
    Private Sub Cargar_idioma(ByVal idioma_novo As Idiomas.IdiomasUtilidades.Idiomas)
        Lkl_Engadir.Text = Idiomas.IdiomasUtilidades.cargar_mensaxe(CStr(310), idioma_novo)
        Lkl_Eliminar.Text = Idiomas.IdiomasUtilidades.cargar_mensaxe(CStr(309), idioma_novo)
    End Sub

    Private Sub Lkl_04_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        Dim f_informacion As New controles.Form_Informacion_Rtf(controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
        f_informacion.titulo_formulario = Idiomas.IdiomasUtilidades.cargar_mensaxe("478", _idioma)
        f_informacion.Titulo = f_informacion.titulo_formulario
        f_informacion.pe_de_paxina = ""
        f_informacion.Cargar_rtf(Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado("" & Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(_idioma)), System.Windows.Forms.RichTextBoxStreamType.RichText)
        f_informacion.ShowDialog()
    End Sub

    ''' <summary>
    ''' Always stores the item text. It recomputes and marks the control modified only when the
    ''' index differs from the stored eNumPlantas, so loading an entry's own value changes nothing
    ''' further.
    ''' </summary>
    Private Sub ccf_03_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ccf_03.SelectedIndexChanged
        If _elementos.vConds_extraccion_hib Is Nothing OrElse _posicion_control_actual < 0 OrElse _posicion_control_actual >= _elementos.vConds_extraccion_hib.Length Then Exit Sub
        Dim indice As Integer = ccf_03.SelectedIndex
        If indice > -1 Then _elementos.vConds_extraccion_hib(_posicion_control_actual).sNumPlantas = CStr(ccf_03.SelectedItem)
        ' For example, choosing index 3 while the stored value is 1 sets eNumPlantas to 3 and
        ' recomputes the class for the current zone.
        If Not (indice = _elementos.vConds_extraccion_hib(_posicion_control_actual).eNumPlantas) And indice > -1 Then
            _elementos.vConds_extraccion_hib(_posicion_control_actual).eNumPlantas = ccf_03.SelectedIndex
            Calcular_Seccion_cond_extraccion_DB_HS3(_elementos.vConds_extraccion_hib(_posicion_control_actual))
            If Not _cargando_datos Then Modificado = True
        End If
    End Sub

    ''' <summary>
    ''' Validates the typed flow and stores it in the selected entry. Invalid or out-of-range text
    ''' is replaced with the stored value. That replacement fires this handler again, parses back to
    ''' the stored value and stops.
    ''' </summary>
    Private Sub Txt_01_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_01.TextChanged
        If _elementos.vConds_extraccion_hib Is Nothing OrElse _posicion_control_actual < 0 OrElse _posicion_control_actual >= _elementos.vConds_extraccion_hib.Length Then Exit Sub
        Dim caudal As Double
        Try
            ' Dots are turned into commas before parsing with the current culture. Empty or
            ' non-numeric text throws, so clearing the box restores the previous number.
            caudal = Double.Parse(Txt_01.Text.Replace(".", ","))
        Catch ex As Exception
            Txt_01.Text = Format(_elementos.vConds_extraccion_hib(_posicion_control_actual).dQvt, "##########0.##")
            Exit Sub
        End Try
        ' The accepted range is 0 to 1000 inclusive. For example, 1200 shows a message and the
        ' text reverts, for instance to 50.
        If caudal < 0 Then
            Idiomas.IdiomasUtilidades.mostrar_mensaxe("caudal_positivo", _idioma, MsgBoxStyle.Exclamation, "", False)
            Txt_01.Text = Format(_elementos.vConds_extraccion_hib(_posicion_control_actual).dQvt, "##########0.##")
        ElseIf caudal > 1000 Then
            Idiomas.IdiomasUtilidades.mostrar_mensaxe("caudal_maximo_1000", _idioma, MsgBoxStyle.Exclamation, "", False)
            Txt_01.Text = Format(_elementos.vConds_extraccion_hib(_posicion_control_actual).dQvt, "##########0.##")
        Else
            ' Only a changed in-range value is stored and triggers the recompute.
            If caudal <> _elementos.vConds_extraccion_hib(_posicion_control_actual).dQvt Then
                _elementos.vConds_extraccion_hib(_posicion_control_actual).dQvt = caudal
                Calcular_Seccion_cond_extraccion_DB_HS3(_elementos.vConds_extraccion_hib(_posicion_control_actual))
                If Not _cargando_datos Then Modificado = True
            End If
        End If
    End Sub

    Private Sub Txt_02_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_02.TextChanged
        ' Compares the raw text but stores it trimmed. The box is read-only and is filled from the
        ' map or from the stored element. Before the first section there is no element to store into.
        If _elementos.vConds_extraccion_hib Is Nothing OrElse _posicion_control_actual < 0 OrElse _posicion_control_actual >= _elementos.vConds_extraccion_hib.Length Then Exit Sub
        If Txt_02.Text <> _elementos.vConds_extraccion_hib(_posicion_control_actual).sZona_Termica Then
            _elementos.vConds_extraccion_hib(_posicion_control_actual).sZona_Termica = Txt_02.Text.Trim()
            Calcular_Seccion_cond_extraccion_DB_HS3(_elementos.vConds_extraccion_hib(_posicion_control_actual))
            If Not _cargando_datos Then Modificado = True
        End If
    End Sub

    ''' <summary>
    ''' Two-step lookup that writes into the caller's slot through ByRef. First sClasesDeTiro is
    ''' picked from eNumPlantas and the trimmed, upper-cased zone. Then the minimum section is
    ''' picked from the dQvt band and that class. For example, eNumPlantas 2 with zone "y" gives
    ''' T-3, and dQvt 400 falls in the band up to 500, giving 1 x 900.
    ''' </summary>
    Private Sub Calcular_Seccion_cond_extraccion_DB_HS3(ByRef e As Estructuras.Tipo_cond_extraccion_hib_HS3)
        ' A zone that matches no case leaves the previous sClasesDeTiro unchanged. Any eNumPlantas
        ' outside 0 to 6 gives T-1 whatever the zone.
        Select Case e.eNumPlantas
            Case 0
                Select Case e.sZona_Termica.Trim().ToUpper()
                    Case "W", "X"
                        e.sClasesDeTiro = "T-3"
                    Case "Y", "Z"
                        e.sClasesDeTiro = "T-4"
                End Select
            Case 1
                Select Case e.sZona_Termica.Trim().ToUpper()
                    Case "W"
                        e.sClasesDeTiro = "T-2"
                    Case "Y", "X"
                        e.sClasesDeTiro = "T-3"
                    Case "Z"
                        e.sClasesDeTiro = "T-4"
                End Select
            Case 2
                Select Case e.sZona_Termica.Trim().ToUpper()
                    Case "W", "X"
                        e.sClasesDeTiro = "T-2"
                    Case "Y", "Z"
                        e.sClasesDeTiro = "T-3"
                End Select
            Case 3
                Select Case e.sZona_Termica.Trim().ToUpper()
                    Case "W", "X", "Y"
                        e.sClasesDeTiro = "T-2"
                    Case "Z"
                        e.sClasesDeTiro = "T-3"
                End Select
            Case 4
                Select Case e.sZona_Termica.Trim().ToUpper()
                    Case "W"
                        e.sClasesDeTiro = "T-1"
                    Case "Y", "X"
                        e.sClasesDeTiro = "T-2"
                    Case "Z"
                        e.sClasesDeTiro = "T-3"
                End Select
            Case 5
                Select Case e.sZona_Termica.Trim().ToUpper()
                    Case "W", "X"
                        e.sClasesDeTiro = "T-1"
                    Case "Y"
                        e.sClasesDeTiro = "T-2"
                    Case "Z"
                        e.sClasesDeTiro = "T-3"
                End Select
            Case 6
                Select Case e.sZona_Termica.Trim().ToUpper()
                    Case "W", "X", "Y"
                        e.sClasesDeTiro = "T-1"
                    Case "Z"
                        e.sClasesDeTiro = "T-2"
                End Select
            Case Else
                e.sClasesDeTiro = "T-1"
        End Select
        Txt_03.Text = e.sClasesDeTiro
        ' Bands include their upper limit: up to 100, 300, 500, 750 and 1000. So 300 uses the
        ' second band and 300.5 uses the third. Above 1000, or with an unknown class, the previous
        ' section is kept.
        If e.dQvt <= 100 Then
            Select Case e.sClasesDeTiro.Trim()
                Case "T-1"
                    e.sSeccion_de_conds_extraccion_minima_DBHS3 = "1 x 225"
                Case "T-2"
                    e.sSeccion_de_conds_extraccion_minima_DBHS3 = "1 x 400"
                Case "T-3"
                    e.sSeccion_de_conds_extraccion_minima_DBHS3 = "1 x 625"
                Case "T-4"
                    e.sSeccion_de_conds_extraccion_minima_DBHS3 = "1 x 625"
            End Select
        ElseIf e.dQvt <= 300 Then
            Select Case e.sClasesDeTiro.Trim()
                Case "T-1"
                    e.sSeccion_de_conds_extraccion_minima_DBHS3 = "1 x 400"
                Case "T-2"
                    e.sSeccion_de_conds_extraccion_minima_DBHS3 = "1 x 625"
                Case "T-3"
                    e.sSeccion_de_conds_extraccion_minima_DBHS3 = "1 x 625"
                Case "T-4"
                    e.sSeccion_de_conds_extraccion_minima_DBHS3 = "1 x 900"
            End Select
        ElseIf e.dQvt <= 500 Then
            Select Case e.sClasesDeTiro.Trim()
                Case "T-1"
                    e.sSeccion_de_conds_extraccion_minima_DBHS3 = "1 x 625"
                Case "T-2"
                    e.sSeccion_de_conds_extraccion_minima_DBHS3 = "1 x 900"
                Case "T-3"
                    e.sSeccion_de_conds_extraccion_minima_DBHS3 = "1 x 900"
                Case "T-4"
                    e.sSeccion_de_conds_extraccion_minima_DBHS3 = "2 x 900"
            End Select
        ElseIf e.dQvt <= 750 Then
            Select Case e.sClasesDeTiro.Trim()
                Case "T-1"
                    e.sSeccion_de_conds_extraccion_minima_DBHS3 = "1 x 625"
                Case "T-2"
                    e.sSeccion_de_conds_extraccion_minima_DBHS3 = "1 x 900"
                Case "T-3"
                    e.sSeccion_de_conds_extraccion_minima_DBHS3 = "1 x 900 + 1 x 625"
                Case "T-4"
                    e.sSeccion_de_conds_extraccion_minima_DBHS3 = "3 x 900"
            End Select
        ElseIf e.dQvt <= 1000 Then
            Select Case e.sClasesDeTiro.Trim()
                Case "T-1"
                    e.sSeccion_de_conds_extraccion_minima_DBHS3 = "1 x 900"
                Case "T-2"
                    e.sSeccion_de_conds_extraccion_minima_DBHS3 = "1 x 900 + 1 x 625"
                Case "T-3"
                    e.sSeccion_de_conds_extraccion_minima_DBHS3 = "2 x 900"
                Case "T-4"
                    e.sSeccion_de_conds_extraccion_minima_DBHS3 = "3 x 900 + 1 x 625"
            End Select
        End If
        ' Txt_04 always shows the stored section, including a stale one kept by the cases above.
        Txt_04.Text = e.sSeccion_de_conds_extraccion_minima_DBHS3
    End Sub

    ''' <summary>
    ''' Only the radio that became checked runs its body, so each toggle stores bRadio_01 once and
    ''' shows or hides the nested panel.
    ''' </summary>
    Private Sub Radio_01_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_01_Si.CheckedChanged
        If Radio_01_Si.Checked Then
            TPanel_P01_01_01.mostrar_des()
            TPanel_P01_01_01.Visible = True
            If Not _elementos.vConds_extraccion_hib Is Nothing Then
                If _posicion_control_actual > -1 And _posicion_control_actual < _elementos.vConds_extraccion_hib.Length Then _elementos.vConds_extraccion_hib(_posicion_control_actual).bRadio_01 = True
            End If
            Comprobar_advertencia()
            If Not _cargando_datos Then Modificado = True
        End If
    End Sub

    Private Sub Radio_01_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_01_No.CheckedChanged
        If Radio_01_No.Checked Then
            TPanel_P01_01_01.ocultar_des()
            TPanel_P01_01_01.Visible = False
            If Not _elementos.vConds_extraccion_hib Is Nothing Then
                If _posicion_control_actual > -1 And _posicion_control_actual < _elementos.vConds_extraccion_hib.Length Then _elementos.vConds_extraccion_hib(_posicion_control_actual).bRadio_01 = False
            End If
            Comprobar_advertencia()
            If Not _cargando_datos Then Modificado = True
        End If
    End Sub

    ''' <summary>
    ''' The nested pair stores bRadio_01_01. Modificado is set through Comprobar_advertencia, not
    ''' here.
    ''' </summary>
    Private Sub Radio_01_Si_01_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_01_Si_01_Si.CheckedChanged
        If Radio_01_Si_01_Si.Checked Then
            If Not _elementos.vConds_extraccion_hib Is Nothing Then
                If _posicion_control_actual > -1 And _posicion_control_actual < _elementos.vConds_extraccion_hib.Length Then _elementos.vConds_extraccion_hib(_posicion_control_actual).bRadio_01_01 = True
            End If
            Comprobar_advertencia()
        End If
    End Sub

    Private Sub Radio_01_Si_01_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_01_Si_01_No.CheckedChanged
        If Radio_01_Si_01_No.Checked Then
            If Not _elementos.vConds_extraccion_hib Is Nothing Then
                If _posicion_control_actual > -1 And _posicion_control_actual < _elementos.vConds_extraccion_hib.Length Then _elementos.vConds_extraccion_hib(_posicion_control_actual).bRadio_01_01 = False
            End If
            Comprobar_advertencia()
        End If
    End Sub

    ''' <summary>
    ''' Shows the warning on the selected row and in Control_advertencia_02 whenever
    ''' Radio_01_Si_01_No is checked. It reads the radio, not the stored bRadio_01_01. Outside
    ''' loading it also marks the control modified.
    ''' </summary>
    Private Sub Comprobar_advertencia()
        If Not _elementos.vConds_extraccion_hib Is Nothing Then
            If _posicion_control_actual > -1 And _posicion_control_actual < _elementos.vConds_extraccion_hib.Length Then
                If Radio_01_Si_01_No.Checked Then
                    _controis(_posicion_control_actual).Mostrar_advertencia = True
                    Control_advertencia_02.Visible = True
                Else
                    _controis(_posicion_control_actual).Mostrar_advertencia = False
                    Control_advertencia_02.Visible = False
                End If
                If Not _cargando_datos Then Modificado = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Stored as typed, without validation.
    ''' </summary>
    Private Sub Txt_05_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_05.TextChanged
        If Not _elementos.vConds_extraccion_hib Is Nothing Then
            If _posicion_control_actual > -1 And _posicion_control_actual < _elementos.vConds_extraccion_hib.Length Then _elementos.vConds_extraccion_hib(_posicion_control_actual).sSeccion_de_conds_extraccion_minima_proyecto = Txt_05.Text
        End If
        If Not _cargando_datos Then Modificado = True
    End Sub

    ''' <summary>
    ''' Opens the map with the three connections. The language settings come from the hosting form,
    ''' which must be a formulario_resx.form_resx for these casts to succeed. On OK, the chosen zone
    ''' is shown in Txt_02 and then copied into every entry.
    ''' </summary>
    Private Sub Control_ir_a_01_Evento_click_co_rato() Handles Control_ir_a_01.Evento_click_co_rato
        _f_mapa = New Mapas.form_mapa(_conexionCat, _conexionP, _conexionG, True)
        _f_mapa.add_dir_idiomas(CType(FindForm(), formulario_resx.form_resx).dir_idiomas)
        _f_mapa.cargar_idioma(CType(FindForm(), formulario_resx.form_resx).idioma())
        If _f_mapa.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            Zona_temica = _f_mapa.sZonaTermicaCTE
            ' Setting Txt_02 before Actualizar_zona_termica lets Txt_02_TextChanged still see a
            ' difference and recompute the selected entry. In the other order, the comparison
            ' would match and the recompute would be skipped.
            Txt_02.Text = Zona_temica
            Actualizar_zona_termica()
            If Not _cargando_datos Then Modificado = True
        End If
        ' The map form is disposed whether or not OK was pressed.
        _f_mapa.Dispose()
    End Sub

    ''' <summary>
    ''' Sets every entry's zone without recomputing its class. Entries other than the selected one
    ''' are recomputed when they are next selected, since loading always calls the calculation.
    ''' </summary>
    Public Sub Actualizar_zona_termica()
        If Not _elementos.vConds_extraccion_hib Is Nothing Then
            Dim num As Integer = _elementos.vConds_extraccion_hib.Length
            For i As Integer = 0 To num - 1
                _elementos.vConds_extraccion_hib(i).sZona_Termica = Zona_temica
            Next
        End If
    End Sub

    Private Sub Cargar_ToolTip()
        ToolTip_01.GetToolTip(Control_ir_a_01)
    End Sub

    ''' <summary>
    ''' Re-applies the current language once the control loads.
    ''' </summary>
    Private Sub Control_cond_extraccion_hib_HS3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Cargar_ToolTip()
        Cargar_idioma(Idioma)
    End Sub

    ''' <summary>
    ''' Each help link opens a modal RTF viewer on the embedded resource for its constant and the
    ''' current language, then disposes it after it closes.
    ''' </summary>
    Private Sub Lkl_01_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_01.LinkClicked
        Dim f_informacion As New controles.Form_Informacion_Rtf(controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
        f_informacion.titulo_formulario = ""
        f_informacion.Titulo = f_informacion.titulo_formulario
        f_informacion.pe_de_paxina = ""
        f_informacion.Cargar_rtf(Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(RTF_INFORMACION_01 & Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(_idioma)), System.Windows.Forms.RichTextBoxStreamType.RichText)
        f_informacion.ShowDialog()
        f_informacion.Dispose()
    End Sub

    Private Sub Lkl_02_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_02.LinkClicked
        Dim f_informacion As New controles.Form_Informacion_Rtf(controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
        f_informacion.titulo_formulario = ""
        f_informacion.Titulo = f_informacion.titulo_formulario
        f_informacion.pe_de_paxina = ""
        f_informacion.Cargar_rtf(Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(RTF_INFORMACION_02 & Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(_idioma)), System.Windows.Forms.RichTextBoxStreamType.RichText)
        f_informacion.ShowDialog()
        f_informacion.Dispose()
    End Sub

    ''' <summary>
    ''' This link uses RTF_INFORMACION_03.
    ''' </summary>
    Private Sub Lkl_04_LinkClicked_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_04.LinkClicked
        Dim f_informacion As New controles.Form_Informacion_Rtf(controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
        f_informacion.titulo_formulario = ""
        f_informacion.Titulo = f_informacion.titulo_formulario
        f_informacion.pe_de_paxina = ""
        f_informacion.Cargar_rtf(Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(RTF_INFORMACION_03 & Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(_idioma)), System.Windows.Forms.RichTextBoxStreamType.RichText)
        f_informacion.ShowDialog()
        f_informacion.Dispose()
    End Sub

    ''' <summary>
    ''' This link uses RTF_INFORMACION_04.
    ''' </summary>
    Private Sub Lkl_05_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_05.LinkClicked
        Dim f_informacion As New controles.Form_Informacion_Rtf(controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
        f_informacion.titulo_formulario = ""
        f_informacion.Titulo = f_informacion.titulo_formulario
        f_informacion.pe_de_paxina = ""
        f_informacion.Cargar_rtf(Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(RTF_INFORMACION_04 & Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(_idioma)), System.Windows.Forms.RichTextBoxStreamType.RichText)
        f_informacion.ShowDialog()
        f_informacion.Dispose()
    End Sub

    ''' <summary>
    ''' This link uses RTF_INFORMACION_05.
    ''' </summary>
    Private Sub Lkl_07_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_07.LinkClicked
        Dim f_informacion As New controles.Form_Informacion_Rtf(controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
        f_informacion.titulo_formulario = ""
        f_informacion.Titulo = f_informacion.titulo_formulario
        f_informacion.pe_de_paxina = ""
        f_informacion.Cargar_rtf(Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(RTF_INFORMACION_05 & Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(_idioma)), System.Windows.Forms.RichTextBoxStreamType.RichText)
        f_informacion.ShowDialog()
        f_informacion.Dispose()
    End Sub

End Class
