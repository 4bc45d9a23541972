' Runs a multi-panel agents form whose panels are shown one at a time, moved through with
' previous/next links or by clicking a step bar, and added or removed at run time. On load it
' fills nine info boxes from embedded RTF, attaches change handlers, restores control values, a
' text control and nine agent lists, and then clears the modified flag. Saving writes those values
' back under the same table names, paths and keys. It then builds an XML file from the title and
' the agent lists and generates an RTF document from it, recording state 1 on save and state 2 on
' finish. Closing with unsaved changes saves automatically.
#Region "Imports"

Imports Idiomas.Recursos_Idiomas
Imports Idiomas.IdiomasUtilidades
Imports Tipos_de_datos.Enumerados
Imports System.IO
#End Region

Partial Public Class frm_LE_Agentes
    Inherits formulario_resx.form_resx

    ''' <summary>
    ''' Steps back one panel. paneles holds the panels in display order and panel_actual is the
    ''' zero-based index of the shown one. Every navigation path hides all panels and then shows and
    ''' raises only the current one, so exactly one panel stays visible.
    ''' </summary>
    Private Sub LinkLabel_anterior_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_anterior.LinkClicked
        'como quedan despois de liberarse os paneles...
        'paneles-> 0- PanelAxente0... n- PanelAxenten
        'pasoactual= paneles+1
        'panel_actual = 'indice en vector paneles de paneles visibles 

        'En la variable media=TotalWidth/numero de paneles
        'En pasosActuales ponemos Int(x/media) yasí localizamos el panel en que hemos pulsado y el que se configura y mostra.

        'controlar si es o panel 0, que solo hay
        If panel_actual > 0 Then
            panel_actual = panel_actual - 1
            Dim i As Integer
            For i = 0 To paneles.Length - 1
                paneles(i).Visible = False
            Next
            paneles(panel_actual).Visible = True
            paneles(panel_actual).BringToFront()
        End If
        ' Runs even when already on the first panel, so the step bar is always resynced. The bar
        ' counts from 1, so index 0 is position 1.
        progressCaracteristicas.PosicionActual = panel_actual + 1
        comprobar_lb_siguiente_y_anterior()
    End Sub

    ''' <summary>
    ''' Advances one panel the same way, unless panel_actual is already the last index of paneles.
    ''' </summary>
    Private Sub LinkLabel_siguiente_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_seguinte.LinkClicked
        If panel_actual < paneles.Length - 1 Then
            panel_actual = panel_actual + 1
            Dim i As Integer
            For i = 0 To paneles.Length - 1
                paneles(i).Visible = False
            Next
            paneles(panel_actual).Visible = True
            paneles(panel_actual).BringToFront()
        End If
        progressCaracteristicas.PosicionActual = panel_actual + 1
        comprobar_lb_siguiente_y_anterior()
    End Sub

    ''' <summary>
    ''' Maps a click on the step bar to a panel by giving each step an equal slice of the bar's
    ''' width. For example, a width of 300 with 3 steps gives slices of 100, so a click at X=250
    ''' gives Floor(2.5)=2, the third panel. A click that maps outside 0 to PasosTotales-1, or onto
    ''' the current panel, changes nothing.
    ''' </summary>
    Private Sub progressCaracteristicas_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles progressCaracteristicas.MouseDown
        Dim panelAmostrar As Integer
        ' sender is the bar itself, since only its MouseDown is handled here.
        Dim width As Integer = sender.size.width
        Dim totalPasos As Integer = progressCaracteristicas.PasosTotales
        Dim media = width / totalPasos
        panelAmostrar = Math.Floor(e.X / media)
        ' The bound is checked against PasosTotales and not paneles.Length. Poner_Panel and
        ' Quitar_Panel keep the two equal, so a change to one must also update the other.
        If panelAmostrar < progressCaracteristicas.PasosTotales And panelAmostrar >= 0 And panelAmostrar <> panel_actual Then
            panel_actual = panelAmostrar
            Dim i As Integer
            For i = 0 To paneles.Length - 1
                paneles(i).Visible = False
            Next
            paneles(panel_actual).Visible = True
            paneles(panel_actual).BringToFront()
        End If
        progressCaracteristicas.PosicionActual = panel_actual + 1
        comprobar_lb_siguiente_y_anterior()

    End Sub

    ''' <summary>
    ''' Judges from the bar's 1-based position: "next" is hidden on the last step and "previous" on
    ''' the first. The whole bar is hidden when there is at most one step. Callers set
    ''' PosicionActual and PasosTotales before calling this.
    ''' </summary>
    Private Sub comprobar_lb_siguiente_y_anterior()
        If progressCaracteristicas.PosicionActual = progressCaracteristicas.PasosTotales Then
            Lkl_seguinte.Visible = False
        Else
            Lkl_seguinte.Visible = True
        End If
        If progressCaracteristicas.PosicionActual = 1 Then
            Lkl_anterior.Visible = False
        Else
            Lkl_anterior.Visible = True
        End If
        If progressCaracteristicas.PasosTotales <= 1 Then
            progressCaracteristicas.Visible = False
        Else
            progressCaracteristicas.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Inserts panel p directly after p_anterior. It does nothing if p is already in paneles or if
    ''' p_anterior is not, so repeated calls cannot add duplicates.
    ''' </summary>
    Private Sub Poner_Panel(ByVal p As Panel, ByVal p_anterior As Panel)
        Dim Pos_panel As Integer = Array.IndexOf(paneles, p)
        Dim pos_panel_anterior As Integer = Array.IndexOf(paneles, p_anterior)

        If (Pos_panel = -1) And (pos_panel_anterior > -1) Then
            '1º actualizamos vector en que están os paneles
            Dim lon As Integer = paneles.Length
            ' ReDim with the old length as upper bound grows the array by one slot, and the loop
            ' shifts each panel after p_anterior one place right. For example, [A,B,C] with X
            ' inserted after A goes to [A,B,C,Nothing], then [A,B,C,C], then [A,B,B,C], and
            ' finally [A,X,B,C].
            ReDim Preserve paneles(lon)
            For n As Integer = lon To (pos_panel_anterior + 2) Step -1
                paneles(n) = paneles(n - 1)
            Next
            'engadimoslle o panel
            p.SendToBack()
            ' The new panel is made visible but sent to the back, so the panel being shown stays
            ' on top. panel_actual and PosicionActual are not changed here.
            p.Visible = True
            paneles(pos_panel_anterior + 1) = p

            'actualizamos o progressbar
            progressCaracteristicas.PasosTotales = paneles.Length
            comprobar_lb_siguiente_y_anterior()
        End If
    End Sub


    ''' <summary>
    ''' Removes p from paneles while keeping panel_actual on a valid panel. It does nothing if p is
    ''' not in the array.
    ''' </summary>
    Private Sub Quitar_Panel(ByVal p As Panel)
        Dim Pos_panel As Integer = Array.IndexOf(paneles, p)
        If Pos_panel > -1 Then
            paneles(Pos_panel).Visible = False
            'ocultamoslle o panel
            '1º actualizamos o vector de paneles restante
            Dim lon As Integer = paneles.Length
            ' Shifts the later panels one place left. ReDim with upper bound lon-2 then drops the
            ' last slot, so removing the only panel leaves an empty array.
            For n As Integer = Pos_panel To (lon - 2)
                paneles(n) = paneles(n + 1)
            Next
            ReDim Preserve paneles(lon - 2)
            ' Steps panel_actual back in two cases: the removed panel was before it, so the same
            ' panel stays shown, or it now points past the end. For example, [A,B,C] showing C at
            ' index 2: removing A gives [B,C] at index 1, still C, and removing C gives [A,B] at
            ' index 1, which is B.
            If panel_actual > 0 And (Pos_panel < panel_actual Or panel_actual > paneles.Length - 1) Then
                panel_actual = panel_actual - 1
            End If
            ' With no panels left, the show step is skipped and the bar is given 0 steps.
            If paneles.Length > 0 Then
                For i As Integer = 0 To paneles.Length - 1
                    paneles(i).Visible = False
                Next
                paneles(panel_actual).Visible = True
                paneles(panel_actual).BringToFront()
            End If
            '2º actualizamos o progressbar
            progressCaracteristicas.PasosTotales = paneles.Length
            ' The position is set after the total so that both describe the shortened array.
            progressCaracteristicas.PosicionActual = panel_actual + 1
            comprobar_lb_siguiente_y_anterior()
        End If
    End Sub

    Private Sub lb_cierra_form_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lb_cierra_form.Click
        Close()
    End Sub

    ''' <summary>
    ''' Order matters here. Handlers are attached before values are restored, so restoring fires
    ''' evento_modificado, and cargarAxente also sets modificado. The flag is cleared only at the
    ''' very end, so a freshly opened form does not count as changed.
    ''' </summary>
    Private Sub frm_LE_Agentes_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'inicializar o vector de paneles
        paneles(0) = Me.PanelAgente0
        paneles(0).BringToFront()

        cargaRtfsInfos()

        asigna_eventos(Me.Controls)


        ' Restores control values from the table named after the form plus "_controis", the same
        ' table GrabarDatos writes to.
        funciones.Clase_paneis_estaticos.Cargar_valores_da_taboa_dun_formulario(Me, _conexionP, (Me.Name & "_controis"))

        funciones.funciones.ComprobaCarpetaDocumentosLE(ruta_proyecto)


        cargarAxentesdaBd()


        Dim control() As controles.TextControl_01 = {Me.TextControl_011}
        ' The text control is loaded from ruta_proyecto\07 BD\Textos\<form name>, the same path
        ' GrabarDatos saves it to.
        funciones.funciones.Cargar_TextControis(control, ruta_proyecto & System.IO.Path.DirectorySeparatorChar & "07 BD" & System.IO.Path.DirectorySeparatorChar & "Textos" & System.IO.Path.DirectorySeparatorChar & Name)

        ' Each agent list's inner list is switched to owner-drawn fixed-height items, so its items
        ' are painted through the DrawItem event instead of the default drawing.
        Ctrl_ListaAxente1.Lista.DrawMode = DrawMode.OwnerDrawFixed
        Ctrl_ListaAxente_Proyectista.Lista.DrawMode = DrawMode.OwnerDrawFixed
        Ctrl_ListaAxente_Constructor.Lista.DrawMode = DrawMode.OwnerDrawFixed
        Ctrl_ListaAxente_ControlCalidad.Lista.DrawMode = DrawMode.OwnerDrawFixed
        Ctrl_ListaAxente_DirectorObra.Lista.DrawMode = DrawMode.OwnerDrawFixed
        Ctrl_ListaAxente_DirectorEjecucion_Obra.Lista.DrawMode = DrawMode.OwnerDrawFixed
        Ctrl_ListaAxente_Propietarios.Lista.DrawMode = DrawMode.OwnerDrawFixed
        Ctrl_ListaAxente_Suministrador.Lista.DrawMode = DrawMode.OwnerDrawFixed
        Ctrl_ListaAxente_OutrosAxentes.Lista.DrawMode = DrawMode.OwnerDrawFixed


        modificado = False


    End Sub

    ''' <summary>
    ''' Loads each of the nine agent lists from the "&lt;form name&gt;_listas" table, keyed by the
    ''' list control's Name. GrabarDatos uses the same keys, so control names act as storage keys.
    ''' </summary>
    Private Sub cargarAxentesdaBd()
        carga_listaAxente(Ctrl_ListaAxente1, Ctrl_ListaAxente1.Name, Me.Name & "_listas", _conexionP)
        carga_listaAxente(Ctrl_ListaAxente_Proyectista, Ctrl_ListaAxente_Proyectista.Name, Me.Name & "_listas", _conexionP)
        carga_listaAxente(Ctrl_ListaAxente_Constructor, Ctrl_ListaAxente_Constructor.Name, Me.Name & "_listas", _conexionP)
        carga_listaAxente(Ctrl_ListaAxente_DirectorObra, Ctrl_ListaAxente_DirectorObra.Name, Me.Name & "_listas", _conexionP)
        carga_listaAxente(Ctrl_ListaAxente_DirectorEjecucion_Obra, Ctrl_ListaAxente_DirectorEjecucion_Obra.Name, Me.Name & "_listas", _conexionP)
        carga_listaAxente(Ctrl_ListaAxente_ControlCalidad, Ctrl_ListaAxente_ControlCalidad.Name, Me.Name & "_listas", _conexionP)
        carga_listaAxente(Ctrl_ListaAxente_Suministrador, Ctrl_ListaAxente_Suministrador.Name, Me.Name & "_listas", _conexionP)
        carga_listaAxente(Ctrl_ListaAxente_Propietarios, Ctrl_ListaAxente_Propietarios.Name, Me.Name & "_listas", _conexionP)
        carga_listaAxente(Ctrl_ListaAxente_OutrosAxentes, Ctrl_ListaAxente_OutrosAxentes.Name, Me.Name & "_listas", _conexionP)

    End Sub

    ''' <summary>
    ''' Builds the display text as "name surnames", or just the name when surnames are empty, which
    ''' avoids a trailing space. It adds the agent to the list and marks the form modified.
    ''' </summary>
    Private Sub cargarAxente(ByVal lista As ctrl_ListaAxente, ByVal axente As Agentes.Agente)
        Dim axente_string As String
        If axente.apellidos <> "" Then
            axente_string = axente.nombre & " " & axente.apellidos
        Else
            axente_string = axente.nombre
        End If

        lista.engadirElementoLista(axente_string, axente)
        modificado = True
    End Sub
    ''' <summary>
    ''' Fills the nine info boxes from embedded RTF resources named RTF_01 to RTF_09 plus a suffix
    ''' chosen from the current language, so the resource name read depends on the language. The
    ''' author comment, label text and file suffix are all passed as empty strings.
    ''' </summary>
    Private Sub cargaRtfsInfos()

        Dim comentarios_autor As String = ""
        Dim etiqueta_texto_autor As String = comentarios_autor         'text del label
        Dim suffixe_arquivo As String = ""               'suffixe para o arquivo rtf

        Dim pStream As IO.Stream
        Dim extension As String = ""

     
        'info1
        extension = get_extenxion_rtf_del_idioma(idiomaToInt())

        'hay que poner ya el rootnamespace en las propiedades del proyector por que sino no se ve por la carpeta documentacion
        pStream = Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(RTF_01 & extension)
        Control_informacion_01.Cargar_RTF(pStream, System.Windows.Forms.RichTextBoxStreamType.RichText, comentarios_autor, suffixe_arquivo, etiqueta_texto_autor, controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)

        pStream = Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(RTF_02 & extension)
        Control_informacion_02.Cargar_RTF(pStream, System.Windows.Forms.RichTextBoxStreamType.RichText, comentarios_autor, suffixe_arquivo, etiqueta_texto_autor, controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)

        pStream = Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(RTF_03 & extension)
        Control_informacion_03.Cargar_RTF(pStream, System.Windows.Forms.RichTextBoxStreamType.RichText, comentarios_autor, suffixe_arquivo, etiqueta_texto_autor, controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)


        'info1
        pStream = Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(RTF_04 & extension)
        Control_informacion_04.Cargar_RTF(pStream, System.Windows.Forms.RichTextBoxStreamType.RichText, comentarios_autor, suffixe_arquivo, etiqueta_texto_autor, controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)

        pStream = Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(RTF_05 & extension)
        Control_informacion_05.Cargar_RTF(pStream, System.Windows.Forms.RichTextBoxStreamType.RichText, comentarios_autor, suffixe_arquivo, etiqueta_texto_autor, controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)

        pStream = Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(RTF_06 & extension)
        Control_informacion_06.Cargar_RTF(pStream, System.Windows.Forms.RichTextBoxStreamType.RichText, comentarios_autor, suffixe_arquivo, etiqueta_texto_autor, controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)

        'info1
        pStream = Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(RTF_07 & extension)
        Control_informacion_07.Cargar_RTF(pStream, System.Windows.Forms.RichTextBoxStreamType.RichText, comentarios_autor, suffixe_arquivo, etiqueta_texto_autor, controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)

        pStream = Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(RTF_08 & extension)
        Control_informacion_08.Cargar_RTF(pStream, System.Windows.Forms.RichTextBoxStreamType.RichText, comentarios_autor, suffixe_arquivo, etiqueta_texto_autor, controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)

        pStream = Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(RTF_09 & extension)
        Control_informacion_09.Cargar_RTF(pStream, System.Windows.Forms.RichTextBoxStreamType.RichText, comentarios_autor, suffixe_arquivo, etiqueta_texto_autor, controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)

    End Sub

    ''' <summary>
    ''' Recursively attaches evento_modificado to the change event of each editable control. Types
    ''' are matched by their full lowercase runtime type name, so a subclass of a listed type gets
    ''' no handler. Only the listed container types are walked into.
    ''' </summary>
    Private Sub asigna_eventos(ByVal coleccion_controles As System.Windows.Forms.Control.ControlCollection)

        Dim controlHijo As Control
        For Each controlHijo In coleccion_controles


            Select Case LCase(controlHijo.GetType.ToString)
                Case "system.windows.forms.checkbox"
                    Dim c As CheckBox
                    c = CType(controlHijo, CheckBox)
                    AddHandler c.CheckedChanged, AddressOf evento_modificado

                Case "controles.control_radio_flat"
                    Dim c As controles.control_radio_flat
                    c = CType(controlHijo, controles.control_radio_flat)
                    AddHandler c.CheckedChanged, AddressOf evento_modificado
                Case "system.windows.forms.textbox"

                    Dim c As TextBox
                    c = CType(controlHijo, TextBox)
                    AddHandler c.TextChanged, AddressOf evento_modificado



                Case "controles.textbox_num"

                    Dim c As controles.Textbox_num
                    c = CType(controlHijo, controles.Textbox_num)
                    AddHandler c.TextChanged, AddressOf evento_modificado


                ' For these container types, the method calls itself on their children, so
                ' controls nested at any depth inside them are wired too.
                Case "gui.forms.winpanel", "system.windows.forms.panel", "system.windows.forms.groupbox", "gui.forms.winroundpanel", "documentos_tortafen.checks", "controles.groupb", "controles.transpanel"
                    asigna_eventos(controlHijo.Controls)


                Case "system.windows.forms.radiobutton"
                    Dim c As RadioButton
                    c = CType(controlHijo, RadioButton)
                    AddHandler c.CheckedChanged, AddressOf evento_modificado

                Case "system.windows.forms.checkedlistbox"
                    Dim c As CheckedListBox
                    c = CType(controlHijo, CheckedListBox)
                    AddHandler c.SelectedValueChanged, AddressOf evento_modificado

                Case "system.windows.forms.datetimepicker"
                    Dim c As DateTimePicker
                    c = CType(controlHijo, DateTimePicker)
                    AddHandler c.ValueChanged, AddressOf evento_modificado
            End Select

        Next
    End Sub

    ''' <summary>
    ''' Both tracked control changes and the delete links listed in Handles mark the form modified,
    ''' which triggers the save on close.
    ''' </summary>
    Private Sub evento_modificado(ByVal sender As Object, ByVal e As System.EventArgs) Handles Lkl_Eliminar_01.LinkClicked, Lkl_eliminar_02.LinkClicked, Lkl_elimina_03.LinkClicked, Lkl_eliminar_04.LinkClicked, LinkLabel2.LinkClicked, LinkLabel4.LinkClicked, LinkLabel6.LinkClicked, LinkLabel8.LinkClicked, LinkLabel10.LinkClicked
        modificado = True
    End Sub

    Private Sub btn_Grabar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Grabar.Click
        grabar_estado()
    End Sub

    ''' <summary>
    ''' Closing with pending changes saves the data and regenerates the document, recording state 1.
    ''' </summary>
    Private Sub frm_LE_Agentes_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        If modificado Then
            grabar_estado()
        End If
    End Sub


    ''' <summary>
    ''' Writes control values, the text control and the nine agent lists back under the same table,
    ''' path and keys the load step reads. It then clears the modified flag.
    ''' </summary>
    Private Sub GrabarDatos()
        funciones.Clase_paneis_estaticos.Gardar_valores_na_taboa_dun_formulario(Me, _conexionP, Me.Name & "_controis")
        funciones.funciones.Gardar_TextControis(New controles.TextControl_01() {Me.TextControl_011}, ruta_proyecto & System.IO.Path.DirectorySeparatorChar & "07 BD" & System.IO.Path.DirectorySeparatorChar & "Textos" & System.IO.Path.DirectorySeparatorChar & Name)

        garda_listaAxente(Ctrl_ListaAxente1, Ctrl_ListaAxente1.Name, Me.Name & "_listas", _conexionP)
        garda_listaAxente(Ctrl_ListaAxente_Proyectista, Ctrl_ListaAxente_Proyectista.Name, Me.Name & "_listas", _conexionP)
        garda_listaAxente(Ctrl_ListaAxente_Constructor, Ctrl_ListaAxente_Constructor.Name, Me.Name & "_listas", _conexionP)
        garda_listaAxente(Ctrl_ListaAxente_DirectorObra, Ctrl_ListaAxente_DirectorObra.Name, Me.Name & "_listas", _conexionP)
        garda_listaAxente(Ctrl_ListaAxente_DirectorEjecucion_Obra, Ctrl_ListaAxente_DirectorEjecucion_Obra.Name, Me.Name & "_listas", _conexionP)
        garda_listaAxente(Ctrl_ListaAxente_ControlCalidad, Ctrl_ListaAxente_ControlCalidad.Name, Me.Name & "_listas", _conexionP)
        garda_listaAxente(Ctrl_ListaAxente_Suministrador, Ctrl_ListaAxente_Suministrador.Name, Me.Name & "_listas", _conexionP)
        garda_listaAxente(Ctrl_ListaAxente_Propietarios, Ctrl_ListaAxente_Propietarios.Name, Me.Name & "_listas", _conexionP)
        garda_listaAxente(Ctrl_ListaAxente_OutrosAxentes, Ctrl_ListaAxente_OutrosAxentes.Name, Me.Name & "_listas", _conexionP)
        modificado = False

    End Sub

    ''' <summary>
    ''' Regenerates the RTF and opens it in a new viewer under the same MDI parent. A viewer left
    ''' open from an earlier click is closed first, so only one stays open.
    ''' </summary>
    Private Sub btn_Visualizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Visualizar.Click
        generar_rtf()
        If Not Form_visualizadorRTF Is Nothing Then
            Form_visualizadorRTF.Close()
        End If
        Form_visualizadorRTF = New VisualizadorRTF.visualizadorRTF
        ' This is where generar_rtf leaves its final output, after fichero has been restored to
        ' the catalog name.
        Form_visualizadorRTF.fichero = ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & "_gen.rtf"
        Form_visualizadorRTF.MdiParent = Me.MdiParent
        Form_visualizadorRTF.Show()
    End Sub

    Private Sub btn_Rematar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_Rematar.Click
        grabar_estado_finalizar()
    End Sub

    ''' <summary>
    ''' Saves the data first, then builds the document from it, then stores state 1 and raises
    ''' evento_estado. grabar_estado_finalizar follows the same steps but stores state 2.
    ''' </summary>
    Private Sub grabar_estado()
        GrabarDatos()
        generar_rtf()
        funciones.funciones.grabar_estado(Id_Form, idiomaToInt(), 1, _conexionP)
        modificado = False
        RaiseEvent evento_estado("memoria")
    End Sub

    Private Sub grabar_estado_finalizar()
        GrabarDatos()
        generar_rtf()
        funciones.funciones.grabar_estado(Id_Form, idiomaToInt(), 2, _conexionP)
        modificado = False
        RaiseEvent evento_estado("memoria")
    End Sub

    ''' <summary>
    ''' Genera o rtf. Carga na clase o XML cos datos.
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub generar_rtf()

        Dim Fich_XSLT As String
        Dim _xml As New funciones.clase_xml(_conexionP, _conexionCat, ruta_proyecto, idioma, Nothing)
        ' The file name and folder come from the catalog connection for this form and language.
        ' They are reread on every call and overwrite the fields.
        fichero = funciones.funciones.get_fichero_rtf(Id_Form, idiomaToInt, _conexionCat, "documentos")
        directorio = funciones.funciones.get_directorio_rtf(Id_Form, idiomaToInt, _conexionCat, "documentos")

        ' In text mode, Plantilla replaces fichero, so montar_xml writes Plantilla.xml and the
        ' generated output is later looked for as Plantilla_gen.rtf. Fich_XSLT keeps the catalog
        ' name and is only set and read in this mode.
        If Radio_01_texto.Checked Then
            Fich_XSLT = Me.fichero
            Me.fichero = Me.Plantilla
        End If
        ' montar_xml reads fichero and directorio, so it must run after both are set and after the
        ' swap above.
        montar_xml()
        ' Generation is called with the same fichero and directorio that montar_xml has just
        ' written to.
        _xml.gen_rtf(Me.fichero, directorio, False, False, False, False, False, False, "", True)

        If Radio_01_texto.Checked Then
            Dim ruta_fich_rtf_completa As String = ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & Fich_XSLT & "_gen.rtf"
            Dim ruta_rtf_texto_deste_doc_comoxeralretf As String = ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & Me.fichero & "_gen.rtf"
            Dim ruta_proyecto_mais_ruta_rtf As String = ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & Me.fichero
            Dim nombres_textcontrols_a_meter_o_texto() As String = {"mem_texto_rtf_mem"}
            Dim textcontrols_a_meter_o_texto() As controles.TextControl_01 = {Me.TextControl_011}
            ' Passes TextControl_011 paired with the name mem_texto_rtf_mem, together with a
            ' hidden text control, to fill the generated template document.
            funciones.funciones.Insertar_textos_TXTextControl(nombres_textcontrols_a_meter_o_texto, textcontrols_a_meter_o_texto, ruta_proyecto_mais_ruta_rtf, TextControl_08_invisible.TextControl, "_gen.rtf")
            ' File.Move throws if the destination already exists, so any earlier output is deleted
            ' first. A failed delete or move is reported to the user and leaves the old file in place.
            If IO.File.Exists(ruta_fich_rtf_completa) Then
                Try
                    IO.File.Delete(ruta_fich_rtf_completa)
                Catch ex As Exception
                    MsgBox(ex.Message, MsgBoxStyle.Exclamation)
                End Try
            End If
            Try
                ' Renames the filled template output to the catalog file name, where
                ' btn_Visualizar looks for it.
                IO.File.Move(ruta_rtf_texto_deste_doc_comoxeralretf, ruta_fich_rtf_completa)
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Exclamation)
            End Try
            ' The catalog name is restored even when the move failed, so later calls and the
            ' viewer use it again.
            Me.fichero = Fich_XSLT

        End If

    End Sub

    ''' <summary>
    ''' Writes fichero.xml in directorio as UTF-8, replacing any earlier copy. The whole body is
    ''' built as one string, and the agent parts already carry RTF control words as plain text.
    ''' </summary>
    Private Sub montar_xml()
        Dim cadea As String = ""
        Dim arquivo_xml As New IO.StreamWriter(ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & ".xml", False, System.Text.Encoding.UTF8)



        cadea = "<?xml version=""1.0"" encoding=""UTF-8"" ?>"
        cadea = cadea & "<?xml-stylesheet href=""24-NBE_CT-79KG.xslt"" type=""text/xsl""?><informe>"

        cadea = cadea & "<titulo_rtf>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(lb_titulo.Text) & "</titulo_rtf>"
        ' The agents block is only written when Radio_01_asistencia is ticked. Otherwise the report
        ' holds just the title.
        If Radio_01_asistencia.Checked Then
            ' The nine agent types are written in this fixed order, each from its own list
            ' control, matching the order the lists are loaded and saved.
            cadea = cadea + "<agentes>"
            cadea += xmlAgente(Ctrl_ListaAxente1, Enumerado_tipo_axente_LOE.Promotor)
            cadea += xmlAgente(Ctrl_ListaAxente_Proyectista, Enumerado_tipo_axente_LOE.Proyectista)
            cadea += xmlAgente(Ctrl_ListaAxente_Constructor, Enumerado_tipo_axente_LOE.Constructor)
            cadea += xmlAgente(Ctrl_ListaAxente_DirectorObra, Enumerado_tipo_axente_LOE.DirectorObra)
            cadea += xmlAgente(Ctrl_ListaAxente_DirectorEjecucion_Obra, Enumerado_tipo_axente_LOE.DirectorEjecucionObra)
            cadea += xmlAgente(Ctrl_ListaAxente_ControlCalidad, Enumerado_tipo_axente_LOE.EntLabControlCalidad)
            cadea += xmlAgente(Ctrl_ListaAxente_Suministrador, Enumerado_tipo_axente_LOE.Suministradores)
            cadea += xmlAgente(Ctrl_ListaAxente_Propietarios, Enumerado_tipo_axente_LOE.PropietarioUsuario)
            cadea += xmlAgente(Ctrl_ListaAxente_OutrosAxentes, Enumerado_tipo_axente_LOE.OutrosAxentes)
            cadea += "</agentes>"
        End If

        ' Accent conversion runs over the whole string, tags included, after every part has been
        ' added. The closing tag is written separately afterwards.
        cadea = funciones.funciones.pasar_texto_a_texto_xml_rtf_acentos(cadea)


        arquivo_xml.WriteLine(cadea)

        arquivo_xml.WriteLine("</informe>")
        arquivo_xml.Close()
    End Sub

    ''' <summary>
    ''' Builds the RTF text for one agent type. It starts with a bold heading from the language
    ''' resource for that type, followed by two paragraph breaks. For example, two agents give the
    ''' heading, then "name surnames \par " for each agent, then a final "\par ".
    ''' </summary>
    Private Function xmlAgente(ByVal lista As ctrl_ListaAxente, ByVal tipo As Enumerado_tipo_axente_LOE) As String
        Dim cadea_axentes As String
        ' A type outside the nine cases leaves cadea_axentes as Nothing. A non-empty list then
        ' starts with no heading, because concatenating Nothing yields just the other text.
        Select Case tipo
            Case Enumerado_tipo_axente_LOE.Promotor
                cadea_axentes = " {\b " & mostrar_mensaje("texto_LE_axentes_01", False) & "}\par\par "
            Case Enumerado_tipo_axente_LOE.Proyectista
                cadea_axentes = " {\b " & mostrar_mensaje("texto_LE_axentes_02", False) & "}\par\par "
            Case Enumerado_tipo_axente_LOE.Constructor
                cadea_axentes = " {\b " & mostrar_mensaje("texto_LE_axentes_03", False) & "}\par\par "
            Case Enumerado_tipo_axente_LOE.DirectorObra
                cadea_axentes = " {\b " & mostrar_mensaje("texto_LE_axentes_04", False) & "}\par\par "
            Case Enumerado_tipo_axente_LOE.DirectorEjecucionObra
                cadea_axentes = " {\b " & mostrar_mensaje("texto_LE_axentes_05", False) & "}\par\par "
            Case Enumerado_tipo_axente_LOE.EntLabControlCalidad
                cadea_axentes = " {\b " & mostrar_mensaje("texto_LE_axentes_06", False) & "}\par\par "
            Case Enumerado_tipo_axente_LOE.Suministradores
                cadea_axentes = " {\b " & mostrar_mensaje("texto_LE_axentes_07", False) & "}\par\par "
            Case Enumerado_tipo_axente_LOE.PropietarioUsuario
                cadea_axentes = " {\b " & mostrar_mensaje("texto_LE_axentes_08", False) & "}\par\par "
            Case Enumerado_tipo_axente_LOE.OutrosAxentes
                cadea_axentes = " {\b " & mostrar_mensaje("texto_LE_axentes_09", False) & "}\par\par "
        End Select

        ' An empty list returns "", so its heading is left out of the report. A non-empty list
        ' gives its heading, one "name surnames" line per agent and one empty line.
        If lista.AxentesLOE.Length > 0 Then

            For i As Integer = 0 To lista.AxentesLOE.Length - 1
                Dim axen As Agentes.Agente
                axen = lista.AxentesLOE(i).axente
                ' Unlike cargarAxente, the surname is always appended after a space, so an agent
                ' without surnames ends with a trailing space. Only the name text is escaped for
                ' XML; the RTF words around it are not.
                cadea_axentes = cadea_axentes & Global.funciones.clase_xml.pasar_texto_a_texto_xml(axen.nombre & " " & axen.apellidos) & " \par "
                axen = Nothing
            Next
            cadea_axentes += "\par "
            'devolvemos o texto do contido de axentes enriba
            Return cadea_axentes
        End If
        Return ""
    End Function

End Class
