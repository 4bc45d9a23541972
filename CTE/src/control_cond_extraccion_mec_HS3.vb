' Edits a list of extraction-condition records as a stack of row controls with one shared detail
' panel. Records live in _elementos.vConds_extraccion_mec and row controls in _controis at the
' same indices. Adding, removing and reloading keep both arrays, each record's iposicion and each
' row's Posicion equal. Picking a row sets _posicion_control_actual and fills the detail fields,
' whose change handlers write back into the record at that index, recompute the minimum section
' from Qvt and the situation, and update the warning. Edits raise Evento_modificouse through
' Modificado, while _cargando_datos holds off that flag during programmatic loads.
Imports controles

Public Class Control_cond_extraccion_mec_HS3
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Raised only when Modificado goes from False to True, so listeners get one notice per run of
    ''' edits until the flag is set back to False.
    ''' </summary>
    Public Event Evento_modificouse(ByVal c As Control_cond_extraccion_mec_HS3)

    Private Const RTF_INFORMACION_01 As String = "DB_HS3_01_c_e_v_m"
    Private Const RTF_INFORMACION_02 As String = "DB_HS3_02_c_e_v_m"
    Private Const RTF_INFORMACION_03 As String = "DB_HS3_03_c_e_v_m"
    Private Const RTF_INFORMACION_04 As String = "DB_HS3_04_c_e_v_m"


    ''' <summary>
    ''' Holds the records; vConds_extraccion_mec is Nothing when the list is empty, and its entry k
    ''' always pairs with _controis(k).
    ''' </summary>
    Private _elementos As Tipos_de_datos.Estructuras.Tipo_conds_extraccion_mec_HS3
    Private _controis() As Control_cond_extraccion_mec_HS3_datos
    ''' <summary>
    ''' Index of the last record, which is the count minus one; -1 means an empty list and makes
    ''' every For i = 0 To _num_elementos loop skip.
    ''' </summary>
    Private _num_elementos As Integer = -1
    ''' <summary>
    ''' Index of the record shown in the detail panel and the one the delete link removes; -1 when
    ''' no record is current.
    ''' </summary>
    Private _posicion_control_actual As Integer = -1
    Private _idioma As Idiomas.IdiomasUtilidades.Idiomas
    Private _mostrar_elementos As Boolean = False
    Private _modificado As Boolean = False
    ''' <summary>
    ''' While True, the handlers still store values but do not set Modificado.
    ''' </summary>
    Private _cargando_datos As Boolean = False
    Private _tipo_de_obra As Tipos_de_datos.Enumerados.Tipo_de_obras = Tipos_de_datos.Enumerados.Tipo_de_obras.normal
    Private _eliminar As Boolean = False

    Public Property Elementos() As Tipos_de_datos.Estructuras.Tipo_conds_extraccion_mec_HS3
        Get
            Return _elementos
        End Get
        Set(ByVal value As Tipos_de_datos.Estructuras.Tipo_conds_extraccion_mec_HS3)
            ' Loading mode is on around the rebuild, so recreating the rows does not mark the
            ' control modified.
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
            ' Only the False to True transition raises the event; setting True again, or setting
            ' False, raises nothing.
            If value = True And _modificado = False Then
                RaiseEvent Evento_modificouse(Me)
            End If
            _modificado = value
        End Set
    End Property
    Public Property Idioma() As Idiomas.IdiomasUtilidades.Idiomas
        Get
            Return _idioma
        End Get
        Set(ByVal value As Idiomas.IdiomasUtilidades.Idiomas)
            _idioma = value
            ' Only the add and delete link texts follow the language here; the info links read
            ' _idioma when clicked.
            Cargar_idioma(value)
        End Set
    End Property
    Public Property Tipo_de_obra() As Tipos_de_datos.Enumerados.Tipo_de_obras
        Get
            Return _tipo_de_obra
        End Get
        Set(ByVal value As Tipos_de_datos.Enumerados.Tipo_de_obras)
            _tipo_de_obra = value
        End Set
    End Property

    Public Sub New()
        MyBase.New()
        InitializeComponent()
        ' Delete stays disabled until the first row is added.
        Lkl_Eliminar.Enabled = False
    End Sub
    Private Sub LinkLabel_Engadir_elemento_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_Engadir.LinkClicked
        ' A blank record added by the user counts as an edit, so loading mode is cleared first and
        ' Modificado is set afterwards.
        _cargando_datos = False
        Engadir_elemento(get_elemento_valeiro())
        Modificado = True
    End Sub
    Private Sub Engadir_elemento(ByVal e As Tipos_de_datos.Estructuras.Tipo_cond_extraccion_mec_HS3)
        ' Grows both arrays by one; the first slot uses a plain ReDim because both arrays are
        ' Nothing after clearing or after the last row is deleted.
        _num_elementos += 1
        Dim po As Point
        If _num_elementos = 0 Then
            ReDim _controis(_num_elementos)
            ReDim _elementos.vConds_extraccion_mec(_num_elementos)
        Else
            ReDim Preserve _controis(_num_elementos)
            ReDim Preserve _elementos.vConds_extraccion_mec(_num_elementos)
        End If
        ' The record is stored with its new index, so any iposicion in the caller's data is
        ' replaced.
        _elementos.vConds_extraccion_mec(_num_elementos) = e
        _elementos.iPosicion = _num_elementos
        _elementos.vConds_extraccion_mec(_num_elementos).iposicion = _num_elementos

        ' Rows stack from y = 1 with no gap: if the previous row sits at y 31 and is 30 high, the
        ' new one goes at y 61.
        If _num_elementos > 0 Then
            po = New Point(0, _controis(_num_elementos - 1).Location.Y + _controis(_num_elementos - 1).Height)

        Else
            po = New Point(0, 1)
        End If

        _controis(_num_elementos) = New Control_cond_extraccion_mec_HS3_datos
        _controis(_num_elementos).Cargando_datos = True
        _controis(_num_elementos).Posicion = _num_elementos
        _controis(_num_elementos).Texto_01 = e.sNome

        _controis(_num_elementos).Color_No_Seleccionado = System.Drawing.Color.White
        _controis(_num_elementos).Color_Seleccionado = System.Drawing.Color.FromArgb(CType(92, Byte), CType(120, Byte), CType(143, Byte))
        _controis(_num_elementos).Cargando_datos = False
        pnl_principal.Controls.Add(_controis(_num_elementos))
        ' The new row becomes the current one, so the detail handlers write into the new record.
        _posicion_control_actual = _num_elementos
        ' The handlers are attached only after the name is set, so filling the row text cannot
        ' reach Handles_Cambiou_o_control_seleccionado.
        AddHandler _controis(_num_elementos).Evento_cambiou_Txt_01, AddressOf Handles_Cambiou_o_control_seleccionado
        AddHandler _controis(_num_elementos).Evento_elemento_seleccionado, AddressOf Handles_Cambiou_o_elemento_seleccionado
        _controis(_num_elementos).Location = po
        _controis(_num_elementos).Seleccionado = True
        _controis(_num_elementos).Txt_01.Focus()
        Lkl_Eliminar.Enabled = True
    End Sub

    Private Sub Lkl_Eliminar_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_Eliminar.LinkClicked
        If _posicion_control_actual > -1 And _posicion_control_actual <= _num_elementos Then
            Eliminar_elemento(_posicion_control_actual)
            Modificado = True

        End If
    End Sub
    ''' <summary>
    ''' Removes the row at pos and closes the gap: each later row and record moves down one slot,
    ''' takes the index and location of the one before it, and both arrays are then cut to the new
    ''' length.
    ''' </summary>
    Private Sub Eliminar_elemento(ByVal pos As Integer)
        Dim po As Point, i As Integer

        If _num_elementos >= 0 And pos > -1 And pos <= _num_elementos Then
            po = _controis(pos).Location
            pnl_principal.Controls.Remove(_controis(pos))
            _num_elementos -= 1
            If _num_elementos >= 0 Then
                ' With three rows and pos = 1, _num_elementos drops to 1 and one pass moves row 2
                ' into slot 1 at the removed row's location; with pos = 2 the loop does not run at
                ' all.
                For i = pos To _num_elementos
                    _controis(i) = _controis(i + 1)
                    _elementos.vConds_extraccion_mec(i) = _elementos.vConds_extraccion_mec(i + 1)
                    _controis(i).Posicion = i
                    _elementos.vConds_extraccion_mec(i).iposicion = i

                    _controis(i).Location = po
                    ' After the shift, slots i and i + 1 hold the same row, so this adds the
                    ' height of the row just moved.
                    po = New Point(po.X, po.Y + _controis(i + 1).Height)
                Next
                ReDim Preserve _controis(_num_elementos)
                ReDim Preserve _elementos.vConds_extraccion_mec(_num_elementos)

                ' Selection stays on the same index when a row moved into it, otherwise it moves
                ' to the new last row.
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
                ' Removing the only remaining row resets both arrays to the empty state that
                ' Engadir_elemento expects and hides the detail panel.
                _controis = Nothing
                _elementos = New Tipos_de_datos.Estructuras.Tipo_conds_extraccion_mec_HS3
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
    ''' Setting the detail texts fires their TextChanged handlers, which parse them back into the
    ''' record at _posicion_control_actual, so callers must set that index first. Loading mode is
    ''' forced on meanwhile and put back to False only if it was False on entry.
    ''' </summary>
    Private Sub Cargar_os_datos_dun_elemento(ByRef e As Tipos_de_datos.Estructuras.Tipo_cond_extraccion_mec_HS3)
        Dim pos As Integer, cc As Boolean

        pos = e.iposicion
        cc = _cargando_datos
        _cargando_datos = True
        _controis(pos).Cargando_datos = True
        _controis(pos).Texto_01 = e.sNome
        _controis(pos).Cargando_datos = False
        ' A negative situation falls back to the first entry.
        If e.eSituacion > -1 Then
            ccf_03.SelectedIndex = e.eSituacion
        Else
            ccf_03.SelectedIndex = 0
        End If
        ' The index may be the one shown already, which raises no SelectedIndexChanged: its text is stored here.
        e.sSituacion = ccf_03.SelectedItem
        ' The format keeps up to two decimals and at least one integer digit: 2.5 shows as 2.5, 3
        ' as 3 and 0.004 as 0.
        Txt_01.Text = Format(e.dQvt, "##########0.##")
        Txt_02.Text = Format(e.dSeccion_de_nominal_minima_DBHS3, "##########0.##")
        Txt_03.Text = Format(e.dSeccion_de_nominal_minima_proyecto, "##########0.##")

        ' Recomputed after the fields are filled, so the stored DB value and the warning match the
        ' loaded Qvt and situation.
        Calcular_Seccion_nominal_minima_DB_HS3(e)

        If cc = False Then
            _cargando_datos = False
        End If
    End Sub
    Private Sub Handles_Cambiou_o_elemento_seleccionado(ByVal l As Control_cond_extraccion_mec_HS3_datos)
        Dim pos As Integer = l.Posicion
        Dim i As Integer
        ' Only the first other selected row is cleared, which is enough while at most one row is
        ' selected at a time.
        For i = 0 To _num_elementos
            If pos <> i And _controis(i).Seleccionado Then
                _controis(i).Seleccionado = False
                Exit For
            End If
        Next

        ' A visible panel is hidden first, so it is shown afresh on every pick.
        If TransPanel_02.Visible Then
            TransPanel_02.ocultar_des()
            TransPanel_02.Visible = False
        End If
        TransPanel_02.mostrar_des()
        TransPanel_02.Visible = True
        ' The index must be set before loading, because the detail handlers fired by the load
        ' write to this position.
        _posicion_control_actual = l.Posicion
        Cargar_os_datos_dun_elemento(_elementos.vConds_extraccion_mec(l.Posicion))
    End Sub

    ''' <summary>
    ''' Copies a row's edited name into its record, but only for the current row, and flags a change
    ''' only when the text differs and no load is running.
    ''' </summary>
    Private Sub Handles_Cambiou_o_control_seleccionado(ByVal ctrl As Control_cond_extraccion_mec_HS3_datos)
        If _controis IsNot Nothing Then
            If _posicion_control_actual = ctrl.Posicion Then
                If ctrl.Texto_01 <> _elementos.vConds_extraccion_mec(ctrl.Posicion).sNome Then
                    _elementos.vConds_extraccion_mec(ctrl.Posicion).sNome = ctrl.Texto_01
                    If _cargando_datos = False Then
                        Modificado = True
                    End If
                End If
            End If
        End If
    End Sub

    Private Sub Cargar_os_elementos_na_lista(ByVal ls As Tipos_de_datos.Estructuras.Tipo_conds_extraccion_mec_HS3)
        ' A value whose array is Nothing adds no rows and leaves the control empty.
        If ls.vConds_extraccion_mec IsNot Nothing Then
            For Each i As Tipos_de_datos.Estructuras.Tipo_cond_extraccion_mec_HS3 In ls.vConds_extraccion_mec
                Engadir_elemento(i)
            Next
        End If
    End Sub
    ''' <summary>
    ''' A blank record has situation 0, so its DB section uses the 2.5 factor until the situation is
    ''' changed.
    ''' </summary>
    Private Function get_elemento_valeiro() As Tipos_de_datos.Estructuras.Tipo_cond_extraccion_mec_HS3
        Dim e As Tipos_de_datos.Estructuras.Tipo_cond_extraccion_mec_HS3
        e.dQvt = 0
        e.dSeccion_de_nominal_minima_DBHS3 = 0
        e.dSeccion_de_nominal_minima_proyecto = 0
        e.eSituacion = 0
        e.iposicion = 0
        e.sSituacion = ""
        e.sNome = ""

        Return e
    End Function
    Public Sub Valeirar_control()
        Dim i As Integer
        ' With _num_elementos at -1 this loop does not run.
        For i = 0 To _num_elementos
            pnl_principal.Controls.Remove(_controis(i))
        Next
        TransPanel_02.ocultar_des()
        TransPanel_02.Visible = False
        _num_elementos = -1
        _controis = Nothing
        _elementos.vConds_extraccion_mec = Nothing
        _elementos.iPosicion = -1
        _posicion_control_actual = -1
    End Sub
    Private Sub Cargar_idioma(ByVal idioma As Idiomas.IdiomasUtilidades.Idiomas)
        ' Link texts come from the language catalogue by message number.
        Lkl_Engadir.Text = Idiomas.IdiomasUtilidades.cargar_mensaxe(310, idioma)
        Lkl_Eliminar.Text = Idiomas.IdiomasUtilidades.cargar_mensaxe(309, idioma)

    End Sub

    Private Sub Lkl_04_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)

        Dim frm_rtf As Form_Informacion_Rtf
        frm_rtf = New Form_Informacion_Rtf(Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
        frm_rtf.titulo_formulario = Idiomas.IdiomasUtilidades.cargar_mensaxe(478, _idioma)
        frm_rtf.Titulo = frm_rtf.titulo_formulario
        frm_rtf.pe_de_paxina = ""

        frm_rtf.Cargar_rtf(Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(_idioma)), RichTextBoxStreamType.RichText)
        frm_rtf.ShowDialog()

    End Sub

    ''' <summary>
    ''' Stores the situation text on every valid pick, but recomputes and flags a change only when
    ''' the index differs from the stored one.
    ''' </summary>
    Private Sub ccf_03_SelectedIndexChanged_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles ccf_03.SelectedIndexChanged
        ' Exits when no record is current, as happens while the list is empty.
        If _elementos.vConds_extraccion_mec Is Nothing OrElse _posicion_control_actual < 0 OrElse _posicion_control_actual >= _elementos.vConds_extraccion_mec.Length Then Exit Sub
        Dim s As Integer = ccf_03.SelectedIndex
        If s > -1 Then
            _elementos.vConds_extraccion_mec(_posicion_control_actual).sSituacion = ccf_03.SelectedItem
        End If

        If s <> _elementos.vConds_extraccion_mec(_posicion_control_actual).eSituacion And s > -1 Then
            _elementos.vConds_extraccion_mec(_posicion_control_actual).eSituacion = ccf_03.SelectedIndex

            Calcular_Seccion_nominal_minima_DB_HS3(_elementos.vConds_extraccion_mec(_posicion_control_actual))

            If _cargando_datos = False Then
                Modificado = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Stores Qvt and recomputes the DB section even when the value is unchanged, so the derived
    ''' field stays in step; only a real change sets Modificado.
    ''' </summary>
    Private Sub Txt_01_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_01.TextChanged
        If _elementos.vConds_extraccion_mec Is Nothing OrElse _posicion_control_actual < 0 OrElse _posicion_control_actual >= _elementos.vConds_extraccion_mec.Length Then Exit Sub
        Dim d As Double
        Try
            ' Any dot is turned into a comma before parsing with the current culture.
            d = Double.Parse(Txt_01.Text.Replace(".", ","))
        Catch ex As Exception
            Txt_01.Text = Format(_elementos.vConds_extraccion_mec(_posicion_control_actual).dQvt, "##########0.##")
            Exit Sub
        End Try
        Dim cambiou As Boolean = d <> _elementos.vConds_extraccion_mec(_posicion_control_actual).dQvt
        _elementos.vConds_extraccion_mec(_posicion_control_actual).dQvt = d
        Calcular_Seccion_nominal_minima_DB_HS3(_elementos.vConds_extraccion_mec(_posicion_control_actual))
        If cambiou Then
            If _cargando_datos = False Then
                Modificado = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Writes straight into the caller's array element because it is passed ByRef. With dQvt 10,
    ''' situation 0 gives 25 and situation 1 gives 20; any other situation keeps the stored value.
    ''' </summary>
    Private Sub Calcular_Seccion_nominal_minima_DB_HS3(ByRef e As Tipos_de_datos.Estructuras.Tipo_cond_extraccion_mec_HS3)
        Select Case e.eSituacion

            Case 0  ' contiguos
                e.dSeccion_de_nominal_minima_DBHS3 = 2.5 * e.dQvt
            Case 1  ' en cubirta
                e.dSeccion_de_nominal_minima_DBHS3 = 2 * e.dQvt
        End Select
        Txt_02.Text = Format(e.dSeccion_de_nominal_minima_DBHS3, "##########0.##")
        Comprobar_advertencia()
    End Sub

    ''' <summary>
    ''' Stores the project section; a change here only re-checks the warning, since the DB section
    ''' does not depend on it.
    ''' </summary>
    Private Sub Txt_03_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_03.TextChanged
        If _elementos.vConds_extraccion_mec IsNot Nothing Then
            If _posicion_control_actual > -1 And _posicion_control_actual < _elementos.vConds_extraccion_mec.Length Then

                Dim d As Double
                Try
                    d = Double.Parse(Txt_03.Text.Replace(".", ","))
                Catch ex As Exception
                    ' A failed parse writes the stored number back unformatted, so it may show
                    ' more decimals than the other boxes.
                    Txt_03.Text = _elementos.vConds_extraccion_mec(_posicion_control_actual).dSeccion_de_nominal_minima_proyecto
                    Exit Sub
                End Try
                Dim cambiou As Boolean = d <> _elementos.vConds_extraccion_mec(_posicion_control_actual).dSeccion_de_nominal_minima_proyecto
                _elementos.vConds_extraccion_mec(_posicion_control_actual).dSeccion_de_nominal_minima_proyecto = d
                Comprobar_advertencia()
                If cambiou Then
                    If _cargando_datos = False Then
                        Modificado = True
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Shows the warning on the detail panel and on the current row when the DB minimum exceeds the
    ''' project section: 25 against 20 warns, 25 against 25 does not.
    ''' </summary>
    Private Sub Comprobar_advertencia()
        If _elementos.vConds_extraccion_mec IsNot Nothing Then
            If _posicion_control_actual > -1 And _posicion_control_actual < _elementos.vConds_extraccion_mec.Length Then
                If _elementos.vConds_extraccion_mec(_posicion_control_actual).dSeccion_de_nominal_minima_DBHS3 > _elementos.vConds_extraccion_mec(_posicion_control_actual).dSeccion_de_nominal_minima_proyecto Then
                    Control_advertencia_1.Visible = True
                    _controis(_posicion_control_actual).Mostrar_advertencia = True
                Else
                    Control_advertencia_1.Visible = False
                    _controis(_posicion_control_actual).Mostrar_advertencia = False
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Each info link opens a modal RTF window that loads the embedded resource named by its
    ''' constant plus the language's RTF extension; Lkl_04 uses the first constant and Lkl_01 to
    ''' Lkl_03 use the second to fourth.
    ''' </summary>
    Private Sub Lkl_04_LinkClicked_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_04.LinkClicked

        Dim frm_rtf As Form_Informacion_Rtf
        frm_rtf = New Form_Informacion_Rtf(Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
        frm_rtf.titulo_formulario = ""
        frm_rtf.Titulo = frm_rtf.titulo_formulario
        frm_rtf.pe_de_paxina = ""

        frm_rtf.Cargar_rtf(Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(RTF_INFORMACION_01 & Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(_idioma)), RichTextBoxStreamType.RichText)
        frm_rtf.ShowDialog()

    End Sub

    Private Sub Lkl_01_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_01.LinkClicked
        Dim frm_rtf As Form_Informacion_Rtf
        frm_rtf = New Form_Informacion_Rtf(Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
        frm_rtf.titulo_formulario = ""
        frm_rtf.Titulo = frm_rtf.titulo_formulario
        frm_rtf.pe_de_paxina = ""

        frm_rtf.Cargar_rtf(Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(RTF_INFORMACION_02 & Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(_idioma)), RichTextBoxStreamType.RichText)
        frm_rtf.ShowDialog()
    End Sub

    Private Sub Lkl_02_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_02.LinkClicked
        Dim frm_rtf As Form_Informacion_Rtf
        frm_rtf = New Form_Informacion_Rtf(Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
        frm_rtf.titulo_formulario = ""
        frm_rtf.Titulo = frm_rtf.titulo_formulario
        frm_rtf.pe_de_paxina = ""

        frm_rtf.Cargar_rtf(Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(RTF_INFORMACION_03 & Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(_idioma)), RichTextBoxStreamType.RichText)
        frm_rtf.ShowDialog()
    End Sub

    Private Sub Lkl_03_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_03.LinkClicked
        Dim frm_rtf As Form_Informacion_Rtf
        frm_rtf = New Form_Informacion_Rtf(Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
        frm_rtf.titulo_formulario = ""
        frm_rtf.Titulo = frm_rtf.titulo_formulario
        frm_rtf.pe_de_paxina = ""

        frm_rtf.Cargar_rtf(Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(RTF_INFORMACION_04 & Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(_idioma)), RichTextBoxStreamType.RichText)
        frm_rtf.ShowDialog()
    End Sub
End Class
