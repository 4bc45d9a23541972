''' <summary>
''' Runs a multi-step form that justifies a project's urban-planning rules and produces a report. It
''' loads saved parameters, agents and project data from the project database into the controls,
''' tracks edits with the modificado flag, and writes them back. The steps are panels held in
''' paneles in display order. The navigation links and clicks on the progress bar choose a step by
''' index. Choosing assisted or free-text mode inserts or removes panels 2 to 4 after Pnl_01.
''' Saving, by button or on close when modificado is set, rewrites Datos_Norm_Urb_valencia; then
''' Xerar_rtf writes an XML file, has clase_xml turn it into RTF and renames the result to the
''' catalogue file name that the viewer button opens.
''' </summary>
Public Class Form_Proy_Basi_normativa_urbanistica_valencia

    ''' <summary>
    ''' Project database connection: every load and save in this form goes through it, and it is
    ''' handed to the agent lists, the static-value helpers and clase_xml.
    ''' </summary>
    Public conexion_P As OleDb.OleDbConnection
    ''' <summary>
    ''' Only passed on to form_modificar_proxecto in modificar_datos_proxecto.
    ''' </summary>
    Public conexion_G As OleDb.OleDbConnection
    ''' <summary>
    ''' Used by Xerar_rtf to look up the report file name and directory for Id_Form and the current
    ''' language, and also passed to form_modificar_proxecto.
    ''' </summary>
    Public conexion_CAT As OleDb.OleDbConnection
    Public ruta_proyecto As String
    ''' <summary>
    ''' Dirty flag: set by the change handlers wired in asigna_eventos, by list edits and by
    ''' modificar_datos_proxecto, and cleared only when grabar_datos finishes its inserts without a
    ''' database error. The Closing handler saves when it is True.
    ''' </summary>
    Public modificado As Boolean = False
    ''' <summary>
    ''' Report base name. Xerar_rtf sets it to a template name while generating and then restores
    ''' the catalogue name, so afterwards it names the file that btn_visualizar opens.
    ''' </summary>
    Public fichero As String
    Public directorio As String

    ''' <summary>
    ''' Wizard steps in display order. panel_actual indexes this array, and progressCaracteristicas
    ''' shows panel_actual + 1. Load fills slot 0 with Pnl_01, and Poner_Panel and Quitar_Panel grow
    ''' and shrink the array.
    ''' </summary>
    Private paneles(0) As Panel
    Private panel_actual As Integer
    Private plantilla As String
    Private acceso_bd As New Acceso_datos.Acceso_datos
    ''' <summary>
    ''' Last viewer opened by btn_visualizar, kept so that the next click closes it before opening a
    ''' new one.
    ''' </summary>
    Private form_visualizador As VisualizadorRTF.visualizadorRTF
    ''' <summary>
    ''' Name of the date label that last opened Control_fecha; Control_fecha_eventData uses it to
    ''' choose which textbox gets the picked date.
    ''' </summary>
    Private nome_label As String

    Public Event evento_estado(ByVal menu As String)

    Public Sub New()
        MyBase.New()
        InitializeComponent()
        AddHandler MyBase.Closing, AddressOf Form_Proyecto_Basico_normativa_urbanistica_Closing
        ' All three go-to controls open form_modificar_proxecto; 02 and 03 both request the
        ' localizacion section.
        AddHandler Control_ir_a_01.Evento_click_co_rato, AddressOf Control_ir_a_01_Evento_click_co_rato
        AddHandler Control_ir_a_02.Evento_click_co_rato, AddressOf Control_ir_a_02_Evento_click_co_rato
        AddHandler Control_ir_a_03.Evento_click_co_rato, AddressOf Control_ir_a_03_Evento_click_co_rato
    End Sub

    Private Sub LinkLabel_anterior_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel_anterior.LinkClicked
        Dim i As Integer

        ' At the first panel nothing moves, but the progress bar and the links are still brought
        ' back in step.
        If panel_actual > 0 Then
            panel_actual = panel_actual - 1

            ' Every panel is hidden first, so only the new current one stays visible.
            For i = 0 To paneles.Length - 1
                paneles(i).Visible = False
            Next

            paneles(panel_actual).Visible = True
            paneles(panel_actual).BringToFront()
        End If
        ' The progress bar counts from 1, while panel_actual counts from 0.
        progressCaracteristicas.PosicionActual = panel_actual + 1
        comprobar_lb_siguiente_y_anterior()
    End Sub
    Private Sub LinkLabel_siguiente_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel_siguiente.LinkClicked
        Dim i As Integer

        ' At the last panel the click only brings the bar and the links back in step.
        If panel_actual < paneles.Length - 1 Then
            panel_actual = panel_actual + 1

            For i = 0 To paneles.Length - 1
                paneles(i).Visible = False
            Next

            paneles(panel_actual).Visible = True
            paneles(panel_actual).BringToFront()
        End If

        progressCaracteristicas.PosicionActual = panel_actual + 1
        comprobar_lb_siguiente_y_anterior()
    End Sub

    Private Sub progressCaracteristicas_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles progressCaracteristicas.MouseDown
        Dim inicio As Integer
        Dim fin As Integer
        Dim pasos As Integer
        Dim pos_pasos As Double
        Dim aux As Double

        inicio = sender.location.x
        fin = sender.size.width
        pasos = progressCaracteristicas.PasosTotales
        ' Width of one step in pixels, measured across the bar's own width, as e.X is. With the
        ' designer bar (width 809) and 4 steps: 809 / 4 = 202.25. A click at e.X = 450 gives
        ' Floor(450 / 202.25) = 2, the third panel. A click at e.X = 808 gives 3, the last panel.
        aux = fin / pasos
        ' The step index is the floor of the click position over the unrounded step width.
        pos_pasos = Math.Floor(e.X / aux)
        ' Only a step inside the bar's range changes the panel. The check uses PasosTotales while
        ' the index goes into paneles; Poner_Panel and Quitar_Panel set PasosTotales to
        ' paneles.Length after each change.
        If pos_pasos < progressCaracteristicas.PasosTotales And pos_pasos >= 0 Then
            ' pos_pasos is a Double, and assigning it narrows it to Integer; this is exact because
            ' the value was already floored.
            panel_actual = pos_pasos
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
    ''' Inserts p directly after p_anterior. Nothing changes if p is already in the list, so
    ''' repeated calls do nothing, or if p_anterior is absent, so callers must add panels in chain
    ''' order. Example: with {Pnl_01, Pnl_03}, Poner_Panel(Pnl_02, Pnl_01) grows the size from 2 to
    ''' 3, the loop copies slot 1 into slot 2, and Pnl_02 goes into slot 1.
    ''' </summary>
    Private Sub Poner_Panel(ByVal p As Panel, ByVal p_anterior As Panel)
        Dim indice As Integer
        Dim indice_a As Integer
        Dim tam_paneles As Integer
        Dim i As Integer

        indice = Array.IndexOf(paneles, p)

        indice_a = Array.IndexOf(paneles, p_anterior)

        If indice = -1 And indice_a > -1 Then
            tam_paneles = paneles.Length
            ' ReDim to upper bound tam_paneles adds exactly one slot at the end, which holds
            ' Nothing until the shift fills it.
            ReDim Preserve paneles(tam_paneles)
            ' The shift runs from the end downward, so no element is overwritten before it is
            ' copied; when p goes last the loop body never runs.
            For i = tam_paneles To indice_a + 2 Step -1
                paneles(i) = paneles(i - 1)
            Next
            paneles(indice_a + 1) = p
            ' The step count follows the list length, so the click range check and the link
            ' visibility match the list.
            progressCaracteristicas.PasosTotales = paneles.Length
        End If
        comprobar_lb_siguiente_y_anterior()
    End Sub
    ''' <summary>
    ''' Removes p by shifting the later panels one slot left and then dropping the last slot. An
    ''' absent panel leaves the list unchanged.
    ''' </summary>
    Private Sub Quitar_Panel(ByVal p As Panel)
        Dim indice As Integer
        Dim tam_paneles As Integer
        Dim i As Integer

        indice = Array.IndexOf(paneles, p)
        If indice > -1 Then
            tam_paneles = paneles.Length
            For i = indice To tam_paneles - 2
                paneles(i) = paneles(i + 1)
            Next
            ' ReDim to upper bound tam_paneles - 2 keeps tam_paneles - 1 elements; removing the
            ' only element would leave an empty array.
            ReDim Preserve paneles(tam_paneles - 2)
            progressCaracteristicas.PasosTotales = paneles.Length
        End If
        comprobar_lb_siguiente_y_anterior()
    End Sub
    ''' <summary>
    ''' Decides the navigation from the progress bar's values rather than from paneles. With one
    ''' step the bar and both links are hidden. Otherwise 'next' hides on the last step and
    ''' 'previous' on the first, both compared 1-based.
    ''' </summary>
    Private Sub comprobar_lb_siguiente_y_anterior()
        If progressCaracteristicas.PasosTotales = 1 Then
            progressCaracteristicas.Visible = False
            LinkLabel_anterior.Visible = False
            LinkLabel_siguiente.Visible = False
        Else
            If progressCaracteristicas.Visible = False Then progressCaracteristicas.Visible = True
            If progressCaracteristicas.PosicionActual = progressCaracteristicas.PasosTotales Then
                LinkLabel_siguiente.Visible = False
            Else
                LinkLabel_siguiente.Visible = True
            End If
            If progressCaracteristicas.PosicionActual = 1 Then
                LinkLabel_anterior.Visible = False
            Else
                LinkLabel_anterior.Visible = True
            End If
        End If
    End Sub

    Public Overrides Sub recargar_formulario()
        recargar_idioma()
    End Sub
    Private Sub recargar_idioma()

    End Sub

    ''' <summary>
    ''' Edits inside the parameter list are not wired by asigna_eventos, so the list's own event
    ''' sets the flag.
    ''' </summary>
    Private Sub Control_lista_normativa_urbanistica_Evento_elemento_modificado(ByVal control As controles.Control_lista_normativa_urbanistica) Handles Control_lista_normativa_urbanistica1.Evento_elemento_modificado
        modificado = True
    End Sub

#Region "Fecha"
    ''' <summary>
    ''' Shows the shared date picker at a fixed spot beside the municipal-plan date and records
    ''' which label opened it.
    ''' </summary>
    Private Sub Lbl_fecha_plan_muni_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lbl_fecha_plan_muni.Click
        With Control_fecha
            .Visible = True
            .Location = New Point(562, 86)
            .BringToFront()
        End With
        nome_label = Lbl_fecha_plan_muni.Name
    End Sub

    ''' <summary>
    ''' Same picker, placed lower, for the complementary-plan date.
    ''' </summary>
    Private Sub Lbl_fecha_plan_comp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lbl_fecha_plan_comp.Click
        With Control_fecha
            .Visible = True
            .Location = New Point(562, 204)
            .BringToFront()
        End With
        nome_label = Lbl_fecha_plan_comp.Name
    End Sub

    Private Sub Control_fecha_pechaData(ByVal a As String) Handles Control_fecha.pechaData
        Control_fecha.Visible = False
    End Sub

    ''' <summary>
    ''' The Date becomes text through Visual Basic's implicit conversion, so its format follows the
    ''' current culture. If no label was recorded, neither textbox changes.
    ''' </summary>
    Private Sub Control_fecha_eventData(ByVal a As Date) Handles Control_fecha.eventData
        Select Case nome_label
            Case Lbl_fecha_plan_muni.Name
                Txt_fecha_plan_muni.Text = a
            Case Lbl_fecha_plan_comp.Name
                Txt_fecha_plan_comp.Text = a
        End Select
    End Sub

#End Region

    ''' <summary>
    ''' Order matters. conexion_P and ruta_proyecto must be set before the form loads; agent lists
    ''' and stored values are filled first; change handlers are attached last, so filling the
    ''' controls here does not set modificado.
    ''' </summary>
    Private Sub Form_Proy_Basi_normativa_urbanistica_valencia_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Control_lista_axentes_Promotor.ConexionPrincipal = conexion_P
        Control_lista_axentesArquitectos.ConexionPrincipal = conexion_P


        Agentes.Clase_estructuras_axente.Cargar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_Promotor, Me.Name, conexion_P)
        Agentes.Clase_estructuras_axente.Cargar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentesArquitectos, Me.Name, conexion_P)
        panel_actual = 0
        ' paneles starts with a single slot, and Pnl_01 is always the first step;
        ' Colocacion_Asistencia_programa never removes it.
        paneles(0) = Pnl_01
        paneles(panel_actual).Visible = True
        paneles(panel_actual).BringToFront()

        ' Restores saved control values from the table named after the form plus _controis, the
        ' same table grabar_datos writes.
        funciones.Clase_paneis_estaticos.Cargar_valores_da_taboa_dun_formulario(Me, conexion_P, Me.Name & "_controis")

        Dim tx_controis(0) As controles.TextControl_01
        tx_controis(0) = TextControl_011
        ' The rich text for TextControl_011 is read from ruta_proyecto/07 BD/Textos/<form name>,
        ' the same folder Gardar_TextControis writes to.
        funciones.funciones.Cargar_TextControis(tx_controis, ruta_proyecto & IO.Path.DirectorySeparatorChar & "07 BD" & IO.Path.DirectorySeparatorChar & "Textos" & IO.Path.DirectorySeparatorChar & Me.Name)

        cargar_valores()

        comprobar_lb_siguiente_y_anterior()
        asigna_eventos(Me.Controls)
    End Sub
    ''' <summary>
    ''' Recursively attaches evento_modificado to the change event of each editable control. Types
    ''' are matched by exact lower-cased full name, so a subclass of a listed type is not wired.
    ''' Listed container types are searched recursively, and any other control is skipped along with
    ''' its children.
    ''' </summary>
    Private Sub asigna_eventos(ByVal coleccion_controles As Control.ControlCollection)

        For Each ctrl As Control In coleccion_controles

            Select Case LCase(ctrl.GetType.ToString)
                Case "system.windows.forms.checkbox"
                    Dim chk As CheckBox
                    chk = ctrl
                    AddHandler chk.CheckedChanged, AddressOf evento_modificado
                Case "controles.control_radio_flat"
                    Dim radio As controles.control_radio_flat
                    radio = ctrl
                    AddHandler radio.CheckedChanged, AddressOf evento_modificado

                Case "system.windows.forms.textbox"
                    Dim txt As TextBox
                    txt = ctrl
                    AddHandler txt.TextChanged, AddressOf evento_modificado

                Case "controles.textbox_num"
                    Dim tbx As controles.Textbox_num
                    tbx = ctrl
                    AddHandler tbx.TextChanged, AddressOf evento_modificado

                Case "system.windows.forms.panel", "system.windows.forms.groupbox", "controles.panelredondeado", "documentos_tortafen.checks", "controles.groupb", "controles.transpanel"
                    asigna_eventos(ctrl.Controls)
                Case "system.windows.forms.radiobutton"
                    Dim crb As RadioButton
                    crb = ctrl
                    AddHandler crb.CheckedChanged, AddressOf evento_modificado
                Case "system.windows.forms.checkedlistbox"
                    Dim clb As CheckedListBox
                    clb = ctrl
                    ' For CheckedListBox, the selection change marks the form modified, not a
                    ' change in checked state.
                    AddHandler clb.SelectedValueChanged, AddressOf evento_modificado
                Case "system.windows.forms.datetimepicker"
                    Dim dt As DateTimePicker
                    dt = ctrl
                    AddHandler dt.ValueChanged, AddressOf evento_modificado

            End Select
        Next
    End Sub
    Private Sub evento_modificado(ByVal sender As Object, ByVal e As System.EventArgs)
        modificado = True
    End Sub
    ''' <summary>
    ''' Writes status 1 for this form and language; the Btn_rematar path writes 2 instead.
    ''' </summary>
    Private Sub grabar_estado()
        funciones.funciones.grabar_estado(Id_Form, idiomaToInt(), 1, conexion_P)
        RaiseEvent evento_estado("memoria")
    End Sub
    Private Sub grabar_estado_finalizar()
        funciones.funciones.grabar_estado(Id_Form, idiomaToInt(), 2, conexion_P)
        RaiseEvent evento_estado("memoria")
    End Sub
    ''' <summary>
    ''' Saves in this order: rich-text files, both agent lists, static control values, then the
    ''' parameter table. The report is regenerated last, whether or not the database writes
    ''' succeeded.
    ''' </summary>
    Private Sub grabar_datos()

        Dim tx_controis(0) As controles.TextControl_01
        tx_controis(0) = TextControl_011
        funciones.funciones.Gardar_TextControis(tx_controis, ruta_proyecto & IO.Path.DirectorySeparatorChar & "07 BD" & IO.Path.DirectorySeparatorChar & "Textos" & IO.Path.DirectorySeparatorChar & Me.Name)
        Agentes.Clase_estructuras_axente.Gardar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_Promotor.Name, Me.Name, Control_lista_axentes_Promotor.Elementos, conexion_P)
        Agentes.Clase_estructuras_axente.Gardar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentesArquitectos.Name, Me.Name, Control_lista_axentesArquitectos.Elementos, conexion_P)
        funciones.Clase_paneis_estaticos.Gardar_valores_na_taboa_dun_formulario(Me, conexion_P, Me.Name & "_controis")
        acceso_bd.conexion = conexion_P
        Dim resultado_bd As String
        ' The table is cleared and then refilled, so after a run without errors it holds exactly
        ' the list's non-blank rows. If the delete fails, no insert is tried.
        resultado_bd = acceso_bd.ejecuta_actualizacion("DELETE FROM Datos_Norm_Urb_valencia")


        Dim i As Integer
        Dim sql As String
        Dim par As Tipos_de_datos.Clase_parametro_urbanistico
        If resultado_bd = "" Then
            If Not Control_lista_normativa_urbanistica1._controis Is Nothing Then
                For i = 0 To Control_lista_normativa_urbanistica1._controis.Length - 1
                    par = Control_lista_normativa_urbanistica1._controis(i).Parametro_urbanistico

                    ' Rows with all three fields blank are not stored; cargar_valores applies the
                    ' same test when reading.
                    If Not par.Parametro = "" Or Not par.Normativa = "" Or Not par.Proxecto = "" Then
                        ' Single quotes are doubled, so a value such as d'Alt is written as
                        ' 'd''Alt' inside the SQL literal.
                        sql = "INSERT INTO " & "Datos_Norm_Urb_valencia" & " (Parametro,Normativa,proxecto) VALUES ('" & Replace(par.Parametro, "'", "''") & "', '" & Replace(par.Normativa, "'", "''") & "', '" & Replace(par.Proxecto, "'", "''") & "')"
                        resultado_bd = acceso_bd.ejecuta_actualizacion(sql)
                        ' Stops at the first failing insert; the rows already inserted stay in the
                        ' table.
                        If resultado_bd <> "" Then Exit For
                    End If
                Next
            End If
        End If
        ' modificado stays True on any error, so closing the form tries to save again.
        If resultado_bd = "" Then
            modificado = False
        Else
            MsgBox(resultado_bd)
        End If

        Xerar_rtf()

    End Sub
    ''' <summary>
    ''' Builds the report. It fetches the catalogue file name and directory, writes an XML file
    ''' under a template name, has clase_xml produce RTF from it, and renames
    ''' &lt;template&gt;_gen.rtf to &lt;catalogue name&gt;_gen.rtf. fic_aux holds the catalogue name
    ''' while fichero holds the template name.
    ''' </summary>
    Private Sub Xerar_rtf()
        Dim fic_aux, fichero_aux, fic_notas_pinga_gen, fic_notas_pinga_ppal As String

        fichero_aux = ""

        Dim xml_base As New funciones.clase_xml(conexion_P, conexion_P, ruta_proyecto, idiomaToInt(), Nothing)


        fichero = funciones.funciones.get_fichero_rtf(Id_Form, idiomaToInt(), conexion_CAT, "documentos")
        directorio = funciones.funciones.get_directorio_rtf(Id_Form, idiomaToInt(), conexion_CAT, "documentos")

        fic_aux = fichero

        Dim arq_dec As IO.StreamWriter
        Dim texto_rtf As String
        ' Builds the XML declaration and the stylesheet processing instruction from Chr codes,
        ' then opens the informe root element, which is closed after the body is written.
        texto_rtf = Chr(60) & Chr(63) & "xml version=" & Chr(34) & "1.0" & Chr(34) & " encoding=" & Chr(34) & "UTF-8" & Chr(34) & " " & Chr(63) & Chr(62)
        texto_rtf &= "<" & Chr(63) & "xml-stylesheet href=" & Chr(34) & "24-NBE_CT-79KG.xslt" & Chr(34) & " type=" & Chr(34) & "text/xsl" & Chr(34) & Chr(63) & ">"
        texto_rtf &= "<informe>"
        texto_rtf &= "<titulo_rtf>" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("titulo_general", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), "Justificacion_normativa_urbanistica", True) & "</titulo_rtf>"


        ' Assisted mode writes the fixed text and the field data into the XML. Free-text mode
        ' writes only the title and gets its body from TextControl_011 after RTF generation.
        If Radio_01_asistencia.Checked Then
            fichero = "plantilla_B_T1"
            texto_rtf &= "<texto_rtf>" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("just_norm_urba_valencia", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), "Justificacion_normativa_urbanistica", True) & "</texto_rtf>"
            texto_rtf &= Xml_asistencia()

        ElseIf Radio_01_texto.Checked Then
            fichero = "plantilla_A_T1"
        End If

        ' directorio is appended to ruta_proyecto with no separator added between them. Any
        ' existing file is overwritten, and the text is written as UTF-8.
        arq_dec = New IO.StreamWriter(ruta_proyecto & directorio & IO.Path.DirectorySeparatorChar & fichero & ".xml", False, System.Text.Encoding.UTF8)
        arq_dec.WriteLine(texto_rtf)
        arq_dec.WriteLine("</informe>")
        arq_dec.Close()
        ' The rename below expects this call to leave <template>_gen.rtf in the same folder.
        xml_base.gen_rtf(fichero, directorio, True, False, False, False, False, False, "", True)

        fic_notas_pinga_gen = ruta_proyecto & directorio & IO.Path.DirectorySeparatorChar & fic_aux & "_gen.rtf"
        fic_notas_pinga_ppal = ruta_proyecto & directorio & IO.Path.DirectorySeparatorChar & fichero & "_gen.rtf"

        If Radio_01_texto.Checked Then
            Dim ruta As String
            ruta = ruta_proyecto & directorio & IO.Path.DirectorySeparatorChar & fichero
            Dim nomes_mems(0) As String
            nomes_mems(0) = "mem_texto_rtf_mem"
            Dim texcontrols(0) As controles.TextControl_01
            texcontrols(0) = TextControl_011
            ' Free-text mode: the marker name mem_texto_rtf_mem, TextControl_011 and the path of
            ' the generated _gen.rtf go to Insertar_textos_TXTextControl, with
            ' TextControl_08_invisible as the working control.
            funciones.funciones.Insertar_textos_TXTextControl(nomes_mems, texcontrols, ruta, TextControl_08_invisible.TextControl, "_gen.rtf")


        End If
        ' File.Move throws when the destination exists, so the previous report is deleted first.
        ' Both steps show their errors to the user.
        If IO.File.Exists(fic_notas_pinga_gen) Then
            Try
                IO.File.Delete(fic_notas_pinga_gen)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If

        Try
            IO.File.Move(fic_notas_pinga_ppal, fic_notas_pinga_gen)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' Restores the catalogue name so btn_visualizar opens the renamed file.
        fichero = fic_aux
    End Sub
    ''' <summary>
    ''' Returns the body fragment for assisted mode: project fields, promoter and architect lists,
    ''' parameter rows, plan data and land classification. Each value is escaped with
    ''' pasar_texto_a_texto_xml_rtf.
    ''' </summary>
    Private Function Xml_asistencia() As String
        Dim texto As String
        texto = ""

        texto &= "<municipio>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Txt_municipio.Text) & "</municipio>"
        texto &= "<proxecto>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Txt_proyecto.Text) & "</proxecto>"
        texto &= "<numero>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Txt_numero.Text) & "</numero>"
        texto &= "<emplazamiento>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Txt_emplazamento.Text) & "</emplazamiento>"
        texto &= "<num_ref_catastral>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Txt_referencia.Text) & "</num_ref_catastral>"
        texto &= "<presupuesto>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Txt_presupuesto.Text) & "</presupuesto>"

        Dim i, j As Integer
        texto &= "<promotora>"
        If Not Control_lista_axentes_Promotor.Elementos Is Nothing Then
            For i = 0 To Control_lista_axentes_Promotor.Elementos.Length - 1
                ' Texto_01 is escaped with pasar_texto_a_texto_xml_rtf, and " \par " is an RTF
                ' paragraph break between agents. The loop counts Elementos but indexes Controis,
                ' so Controis needs at least as many entries.
                texto &= funciones.funciones.pasar_texto_a_texto_xml_rtf(Control_lista_axentes_Promotor.Controis(i).Texto_01) & " \par "
            Next
        End If
        texto &= "</promotora>"
        texto &= "<arquitecto>"
        If Not Control_lista_axentesArquitectos.Elementos Is Nothing Then
            For j = 0 To Control_lista_axentesArquitectos.Elementos.Length - 1
                texto &= funciones.funciones.pasar_texto_a_texto_xml_rtf(Control_lista_axentesArquitectos.Controis(j).Texto_01) & " \par "
            Next
        End If
        texto &= "</arquitecto>"

        Dim k As Integer
        Dim controis() As controles.Control_item_normativa_urbanistica
        Dim ctrl_aux As controles.Control_item_normativa_urbanistica
        ' A missing list still produces one empty parametro_urbanistico element, while a list
        ' whose items are all blank produces none.
        If Not Control_lista_normativa_urbanistica1._controis Is Nothing Then
            k = 0
            controis = Control_lista_normativa_urbanistica1._controis
            For Each ctrl_aux In controis

                If Not ctrl_aux.Parametro = "" Or Not ctrl_aux.Normativa = "" Or Not ctrl_aux.Proyecto = "" Then

                    texto &= "<parametro_urbanistico>"

                    texto &= "<parametro>"
                    texto &= funciones.funciones.pasar_texto_a_texto_xml_rtf(ctrl_aux.Parametro)
                    texto &= "</parametro>"

                    texto &= "<normativa>"
                    texto &= funciones.funciones.pasar_texto_a_texto_xml_rtf(ctrl_aux.Normativa)
                    texto &= "</normativa>"

                    texto &= "<proyecto>"
                    texto &= funciones.funciones.pasar_texto_a_texto_xml_rtf(ctrl_aux.Proyecto)
                    texto &= "</proyecto>"

                    texto &= "</parametro_urbanistico>"
                End If
            Next
        Else
            texto &= "<parametro_urbanistico> </parametro_urbanistico>"
        End If

        texto &= "<plan_muni>"
        ' Carriage returns become RTF \par and tabs become \tab before escaping. Line feeds are
        ' left alone, so 'a' CR LF 'b' becomes 'a \par ' LF 'b'.
        texto &= funciones.funciones.pasar_texto_a_texto_xml_rtf(Replace(Replace(txt_plan_municipal.Text, Chr(13), " \par "), Chr(9), " \tab "))
        texto &= "</plan_muni>"
        texto &= "<plan_muni_fech>"
        texto &= funciones.funciones.pasar_texto_a_texto_xml_rtf(Replace(Replace(Txt_fecha_plan_muni.Text, Chr(13), " \par "), Chr(9), " \tab "))
        texto &= "</plan_muni_fech>"

        texto &= "<plan_comp>"
        texto &= funciones.funciones.pasar_texto_a_texto_xml_rtf(Replace(Replace(Txt_plan_complementario.Text, Chr(13), " \par "), Chr(9), " \tab "))
        texto &= "</plan_comp>"
        texto &= "<plan_comp_fech>"
        texto &= funciones.funciones.pasar_texto_a_texto_xml_rtf(Replace(Replace(Txt_fecha_plan_comp.Text, Chr(13), " \par "), Chr(9), " \tab "))
        texto &= "</plan_comp_fech>"

        texto &= "<clas_uso_suelo>"
        texto &= funciones.funciones.pasar_texto_a_texto_xml_rtf(Replace(Replace(Txt_uso_del_suelo.Text, Chr(13), " \par "), Chr(9), " \tab "))
        texto &= "</clas_uso_suelo>"
        texto &= "<zona_ordenacion>"
        texto &= funciones.funciones.pasar_texto_a_texto_xml_rtf(Replace(Replace(Txt_zona_ordenacion.Text, Chr(13), " \par "), Chr(9), " \tab "))
        texto &= "</zona_ordenacion>"

        Return texto
    End Function
    ''' <summary>
    ''' Fills the form from the project database. Each non-blank row of Datos_Norm_Urb_valencia
    ''' becomes a list item, in the order the query returns them. The first Datos_Proyecto row for
    ''' this ruta_proyecto fills the municipality, project name and number.
    ''' </summary>
    Private Sub cargar_valores()

        acceso_bd.conexion = conexion_P

        Dim ds As DataSet
        Dim sql, resultado_bd As String


        ds = acceso_bd.ejecuta_consulta("SELECT * FROM " & "Datos_Norm_Urb_valencia", resultado_bd)
        Dim i As Integer
        Dim par As Tipos_de_datos.Clase_parametro_urbanistico
        For i = 0 To ds.Tables(0).Rows.Count - 1
            par = New Tipos_de_datos.Clase_parametro_urbanistico
            par.Parametro = funciones.funciones.FixNull(ds.Tables(0).Rows(i).Item("parametro"))
            par.Normativa = funciones.funciones.FixNull(ds.Tables(0).Rows(i).Item("Normativa"))
            par.Proxecto = funciones.funciones.FixNull(ds.Tables(0).Rows(i).Item("proxecto"))


            If Not par.Normativa = "" Or Not par.Parametro = "" Or Not par.Proxecto = "" Then
                Control_lista_normativa_urbanistica1.Engadir_elemento(par)
            End If
        Next

        ' Apostrophes in ruta_proyecto are doubled to build the SQL string literal.
        sql = ("SELECT * FROM " & "Datos_Proyecto where ruta_proyecto = '" & Replace(ruta_proyecto, "'", "''") & "'")
        ds = acceso_bd.ejecuta_consulta(sql, resultado_bd)
        If resultado_bd = "" Then
            If ds.Tables(0).Rows.Count > 0 Then
                Txt_municipio.Text = funciones.funciones.FixNull(ds.Tables(0).Rows(0).Item("municipio"))
                Txt_proyecto.Text = funciones.funciones.FixNull(ds.Tables(0).Rows(0).Item("nombre_proy"))
                Txt_numero.Text = funciones.funciones.FixNull(ds.Tables(0).Rows(0).Item("numero_direccion"))
            End If
        End If

        ' Any error while closing the connection is ignored.
        Try
            acceso_bd.cerrar_conexion()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Here the status is written before the data, while the Closing handler saves the data first.
    ''' </summary>
    Private Sub Btn_grabar_datos_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn_grabar_datos.Click
        grabar_estado()
        grabar_datos()
    End Sub

    ''' <summary>
    ''' Same as saving, but records status 2.
    ''' </summary>
    Private Sub Btn_rematar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn_rematar.Click
        grabar_estado_finalizar()
        grabar_datos()
    End Sub
    ''' <summary>
    ''' Regenerates the report from the current controls, even if they are unsaved. It closes any
    ''' earlier viewer first, then opens the result in a new viewer in the same MDI parent at this
    ''' form's position.
    ''' </summary>
    Private Sub btn_visualizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_visualizar.Click
        If Not form_visualizador Is Nothing Then
            form_visualizador.Close()
            form_visualizador = Nothing
        End If
        Xerar_rtf()

        Dim visualizador As New VisualizadorRTF.visualizadorRTF
        visualizador.fichero = ruta_proyecto & directorio & IO.Path.DirectorySeparatorChar & fichero & "_gen.rtf"
        visualizador.MdiParent = Me.ParentForm
        visualizador.Left = Me.Left
        visualizador.Top = Me.Top
        visualizador.Show()
        form_visualizador = visualizador
    End Sub
    Private Sub lb_cierra_form_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lb_cierra_form.Click
        Me.Close()
    End Sub

    Private Sub Radio_01_asistencia_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_01_asistencia.CheckedChanged
        Colocacion_Asistencia_programa()
    End Sub
    Private Sub Radio_01_texto_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_01_texto.CheckedChanged
        Colocacion_Asistencia_programa()
    End Sub
    ''' <summary>
    ''' Assisted mode hides TPanel_P01_01_01 and adds panels 2 to 4 after Pnl_01; each call relies
    ''' on the panel added by the call before it. Free-text mode shows TPanel_P01_01_01 and removes
    ''' those panels. Either branch changes nothing when the panels are already in the wanted state.
    ''' </summary>
    Private Sub Colocacion_Asistencia_programa()
        If Radio_01_asistencia.Checked Then
            TPanel_P01_01_01.ocultar_des()
            TPanel_P01_01_01.Visible = False
            Poner_Panel(Pnl_02, Pnl_01)
            Poner_Panel(Pnl_03, Pnl_02)
            Poner_Panel(Pnl_04, Pnl_03)
        ElseIf Radio_01_texto.Checked Then
            TPanel_P01_01_01.mostrar_des()
            TPanel_P01_01_01.Visible = True
            Quitar_Panel(Pnl_02)
            Quitar_Panel(Pnl_03)
            Quitar_Panel(Pnl_04)
        End If
    End Sub


    ''' <summary>
    ''' Saves pending edits on close without asking. e.Cancel is never set, so the close always goes
    ''' ahead.
    ''' </summary>
    Private Sub Form_Proyecto_Basico_normativa_urbanistica_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
        If modificado Then
            grabar_datos()
            grabar_estado()
        End If
    End Sub

    Private Sub Control_ir_a_01_Evento_click_co_rato()
        modificar_datos_proxecto(forms_comunes.tipo_datos_proxecto.nome_proxecto)
    End Sub
    Private Sub Control_ir_a_02_Evento_click_co_rato()
        modificar_datos_proxecto(forms_comunes.tipo_datos_proxecto.localizacion)
    End Sub
    Private Sub Control_ir_a_03_Evento_click_co_rato()
        modificar_datos_proxecto(forms_comunes.tipo_datos_proxecto.localizacion)
    End Sub
    ''' <summary>
    ''' Opens the project-data dialog and acts only on OK. It then rereads the first Datos_Proyecto
    ''' row, refreshes the three project textboxes and marks the form modified. Unlike
    ''' cargar_valores, this query does not filter by ruta_proyecto.
    ''' </summary>
    Private Sub modificar_datos_proxecto(ByVal tipo As forms_comunes.tipo_datos_proxecto)
        Dim formulario As New forms_comunes.form_modificar_proxecto(conexion_CAT, conexion_P, conexion_G, tipo)
        If formulario.ShowDialog() <> DialogResult.OK Then Exit Sub
        Dim resultado_bd As String = ""
        acceso_bd.conexion = conexion_P
        Dim ds As DataSet = acceso_bd.ejecuta_consulta("SELECT * FROM Datos_Proyecto", resultado_bd)
        If resultado_bd = "" AndAlso ds.Tables(0).Rows.Count > 0 Then
            Txt_municipio.Text = funciones.funciones.FixNull(ds.Tables(0).Rows(0).Item("municipio"))
            Txt_proyecto.Text = funciones.funciones.FixNull(ds.Tables(0).Rows(0).Item("nombre_proy"))
            Txt_numero.Text = funciones.funciones.FixNull(ds.Tables(0).Rows(0).Item("numero_direccion"))
            modificado = True
        End If
    End Sub
End Class
