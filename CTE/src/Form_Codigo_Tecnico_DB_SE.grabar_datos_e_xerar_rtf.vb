' Builds and saves one form of a building-code compliance questionnaire and turns its answers into
' an RTF report. Answers are kept in two places: the text of TextControl_011 in a file under the
' project folder, and the other control values in a database table named after the form. Report
' generation writes an XML file of resource texts chosen by the checked options, has clase_xml
' turn it into RTF, and renames the result to the catalog's file name. The save, finish and view
' buttons each open the status window F, run their steps in a fixed order and close F. The
' modificado flag, set through asigna_eventos and the mode radios, decides whether closing the
' form saves.
Imports funciones.funciones
Partial Public Class Form_Codigo_Tecnico_DB_SE
    Inherits formulario_resx.form_resx
    ''' <summary>
    ''' Base names of three embedded RTF resources; the language's RTF extension is appended before
    ''' lookup, so each language needs its own resource under the same base name.
    ''' </summary>
    Private Const RTF_P11 As String = "DB_SE_cumplimiento_A"
    Private Const RTF_P12 As String = "DB_SE_cumplimiento_F"
    Private Const RTF_P13 As String = "DB_SE_cumplimiento_M"


#Region "Presentacion_textos"
    ''' <summary>
    ''' Loads the three compliance help texts for the given language into the three information
    ''' controls of panel 05, one resource per control, each read as rich text.
    ''' </summary>
    Private Sub Cargar_idioma_Panel_DB_SE_05(ByVal idioma As Idiomas.IdiomasUtilidades.Idiomas)
        Dim Stream_RTF As System.IO.Stream
        Dim path_relativo_rtf As String
        Dim fichero_rtf As String
        Dim nivel_grises As String

        'procesamiento de textos 01

        Stream_RTF = Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(RTF_P11 & Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(idioma))
        ' The three values are reset before each load, so all three controls get the same path,
        ' grey level and file arguments.
        path_relativo_rtf = ""
        fichero_rtf = path_relativo_rtf
        nivel_grises = ""
        Me.Control_informacion_pnl05_01.Cargar_RTF(Stream_RTF, RichTextBoxStreamType.RichText, path_relativo_rtf, nivel_grises, fichero_rtf)

        'procesamiento de textos 02

        Stream_RTF = Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(RTF_P12 & Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(idioma))
        path_relativo_rtf = ""
        fichero_rtf = path_relativo_rtf
        nivel_grises = ""
        Me.Control_informacion_pnl05_02.Cargar_RTF(Stream_RTF, RichTextBoxStreamType.RichText, path_relativo_rtf, nivel_grises, fichero_rtf)

        'procesamiento de textos 03

        Stream_RTF = Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(RTF_P13 & Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(idioma))
        path_relativo_rtf = ""
        fichero_rtf = path_relativo_rtf
        nivel_grises = ""
        Me.Control_informacion_pnl05_03.Cargar_RTF(Stream_RTF, RichTextBoxStreamType.RichText, path_relativo_rtf, nivel_grises, fichero_rtf)

    End Sub
#End Region

#Region "Gardar_datos"
    ''' <summary>
    ''' Saves the answers in two steps: the TextControl content to a file named after the form's
    ''' Name, for example &lt;project&gt;\07 BD\Textos\&lt;form Name&gt; on Windows, and then the
    ''' other control values to the table &lt;form Name&gt;_controis.
    ''' </summary>
    Private Sub grabar_datos()
        Dim T(0) As controles.TextControl_01
        T(0) = Me.TextControl_011
        funciones.funciones.Gardar_TextControis(T, _ruta_proxecto & System.IO.Path.DirectorySeparatorChar & "07 BD" & System.IO.Path.DirectorySeparatorChar & "Textos" & System.IO.Path.DirectorySeparatorChar & Me.Name)
        funciones.Clase_paneis_estaticos.Gardar_valores_na_taboa_dun_formulario(Me, Me._conexionP, Me.Name & "_controis")
        ' Cleared only after both saves return, so if either throws the flag stays set and closing
        ' the form tries the save again.
        Me.modificado = False


    End Sub
    ''' <summary>
    ''' Records progress code 1 for this form and language, then tells listeners through
    ''' evento_estado, with "memoria" as the argument.
    ''' </summary>
    Private Sub grabar_estado()
        funciones.funciones.grabar_estado(Id_Form, idiomaToInt, 1, Me._conexionP)
        RaiseEvent evento_estado("memoria")
    End Sub
    Private Sub btn_Grabar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Grabar.Click
        Grabando_datos()
    End Sub
    ''' <summary>
    ''' Same as grabar_estado but records code 2; only the finish path uses it.
    ''' </summary>
    Private Sub grabar_estado_finalizar()
        funciones.funciones.grabar_estado(Id_Form, idiomaToInt, 2, Me._conexionP)
        RaiseEvent evento_estado("memoria")
    End Sub
    Private Sub btn_Rematar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Rematar.Click
        Rematando_datos()
    End Sub
    Private Sub Lbl_pecha_DB_SU_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lbl_pecha_DB_SE.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Walks the control tree and attaches evento_modificado to the change event of each supported
    ''' control, so any edit sets modificado. Types are matched by their lower-cased full name, so a
    ''' subclass is wired only if its own name is listed. Other types, including the TextControl,
    ''' get no handler here. Calling this twice on the same controls attaches each handler twice.
    ''' </summary>
    Private Sub asigna_eventos(ByVal coleccion_controles As System.Windows.Forms.Control.ControlCollection)
        'aqui hay que asignar el evento "modificado" a todos los controles del fomulario
        For Each C As System.Windows.Forms.Control In coleccion_controles
            Dim tipo As String = LCase(C.GetType.ToString)
            Select Case tipo
                Case "system.windows.forms.checkbox"
                    Dim CH As CheckBox = C
                    AddHandler CH.CheckedChanged, AddressOf evento_modificado
                Case "controles.control_radio_flat"
                    Dim RC As controles.control_radio_flat = C
                    AddHandler RC.CheckedChanged, AddressOf evento_modificado
                    ' Flat radios also get radio_check_panel, which shows or hides the panel and
                    ' warning they name.
                    AddHandler RC.cambia_check, AddressOf Me.radio_check_panel
                Case "system.windows.forms.textbox"
                    Dim TX As System.Windows.Forms.TextBox = C
                    AddHandler TX.TextChanged, AddressOf evento_modificado
                Case "controles.textbox_num"
                    Dim TN As controles.Textbox_num = C
                    AddHandler TN.TextChanged, AddressOf evento_modificado
                ' Containers are not wired themselves; their children are processed recursively.
                Case "system.windows.forms.panel", "system.windows.forms.groupbox", "controles.panelredondeado", "documentos_tortafen.checks", "controles.groupb", "controles.transpanel"
                    Me.asigna_eventos(C.Controls)
                Case "system.windows.forms.radiobutton"
                    Dim RD As System.Windows.Forms.RadioButton = C
                    AddHandler RD.CheckedChanged, AddressOf Me.evento_modificado
                Case "system.windows.forms.checkedlistbox"
                    Dim CL As System.Windows.Forms.CheckedListBox = C
                    AddHandler CL.SelectedValueChanged, AddressOf Me.evento_modificado
                Case "system.windows.forms.datetimepicker"
                    Dim DTP As System.Windows.Forms.DateTimePicker = C
                    AddHandler DTP.ValueChanged, AddressOf Me.evento_modificado
            End Select

        Next
    End Sub

    Private Sub evento_modificado(ByVal sender As Object, ByVal e As System.EventArgs)
        modificado = True
    End Sub

    ''' <summary>
    ''' Shows the TransPanel named in sPanel when the radio is checked and hides it when unchecked,
    ''' then does the same for the warning control named in sAdvertencia. An empty name skips that
    ''' part, and a name that is not found changes nothing.
    ''' </summary>
    Private Sub radio_check_panel(ByVal rd As controles.control_radio_flat)
        Dim pn As controles.TransPanel
        Dim ctr As controles.control_advertencia
        If rd.sPanel <> "" Then
            If CType(rd, System.Windows.Forms.RadioButton).Checked Then
                pn = obter_panel(rd.sPanel, Me)
                If Not pn Is Nothing Then
                    pn.mostrar_des()
                End If
            Else
                pn = obter_panel(rd.sPanel, Me)
                If Not pn Is Nothing Then
                    pn.ocultar_des()
                End If
            End If
        End If
        If rd.sAdvertencia <> "" Then
            If CType(rd, System.Windows.Forms.RadioButton).Checked Then
                ctr = obter_advertencia(rd.sAdvertencia, Me)
                If Not ctr Is Nothing Then
                    ctr.Visible = True
                End If
            Else
                ctr = obter_advertencia(rd.sAdvertencia, Me)
                If Not ctr Is Nothing Then
                    ctr.Visible = False
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Depth-first search by Name that returns the first match, or Nothing. It only descends into
    ''' controls whose short type name is exactly Panel, Groupb or TransPanel, which is a narrower
    ''' set than asigna_eventos walks, so a panel inside a GroupBox is not found. A control with the
    ''' searched name must be a TransPanel, or the assignment to p throws.
    ''' </summary>
    Private Function obter_panel(ByVal snome As String, ByVal contenedor As System.Windows.Forms.Control) As controles.TransPanel
        Dim p As controles.TransPanel
        Dim p2 As controles.TransPanel

        For Each C As System.Windows.Forms.Control In contenedor.Controls
            If C.Name = snome Then
                p = C
                Exit For
            End If
            Dim tipo As String = C.GetType.Name.ToString
            Select Case tipo
                Case "Panel"
                    p2 = obter_panel(snome, C)
                Case "Groupb"
                    p2 = obter_panel(snome, C)
                Case "TransPanel"
                    p2 = obter_panel(snome, C)
            End Select

            ' A match found inside a child container ends the loop, so earlier siblings take
            ' priority over later ones.
            If Not p2 Is Nothing Then
                p = p2
                Exit For
            End If
        Next
        Return p

    End Function
    ''' <summary>
    ''' Same search as obter_panel, for warning controls; a control with the searched name must be a
    ''' control_advertencia, or the assignment to p throws.
    ''' </summary>
    Private Function obter_advertencia(ByVal snome As String, ByVal contenedor As System.Windows.Forms.Control) As controles.control_advertencia
        Dim p As controles.control_advertencia
        Dim p2 As controles.control_advertencia

        For Each C As System.Windows.Forms.Control In contenedor.Controls
            If C.Name = snome Then
                p = C
                Exit For
            End If
            Dim tipo As String = C.GetType.Name.ToString
            Select Case tipo
                Case "Panel"
                    p2 = obter_advertencia(snome, C)
                Case "Groupb"
                    p2 = obter_advertencia(snome, C)
                Case "TransPanel"
                    p2 = obter_advertencia(snome, C)
            End Select

            If Not p2 Is Nothing Then
                p = p2
                Exit For
            End If
        Next
        Return p

    End Function
#End Region

#Region "Xeracion_textos_Rtf"
    ''' <summary>
    ''' Generates the report. The catalog gives the final file name and folder. The XML and the
    ''' intermediate RTF use a template name instead, and the generated file is renamed to the
    ''' catalog name at the end. The folder is appended to _ruta_proxecto with no separator in
    ''' between, so one of the two must supply it.
    ''' </summary>
    Private Sub xerar_rtf()
        Dim rtfcat, path As String

        Dim MIsXerarRtf As New funciones.funciones


        rtfcat = funciones.funciones.get_fichero_rtf(Me.Id_Form, idiomaToInt, Me._conexionCat, "documentos")
        path = funciones.funciones.get_directorio_rtf(Me.Id_Form, idiomaToInt, Me._conexionCat, "documentos")
        Dim clX As New funciones.clase_xml(Me._conexionP, Me._conexionCat, Me._ruta_proxecto, Me.idioma)
        ' Keeps the catalog name before rtfcat is overwritten with the template name; it is the
        ' target name of the final rename.
        Dim rtfalternativo As String = rtfcat

        ' The template follows the mode: free-text mode uses "plantilla", guided mode uses
        ' "plantilla_DB_SI"; the XML, its .xslt reference and the intermediate _gen.rtf all take
        ' this name.
        If Me.Radio_01_texto.Checked = True Then
            rtfcat = "plantilla"
        Else
            rtfcat = "plantilla_DB_SI"
        End If

        Dim sXml As String

        sXml = ""
        ' The title is added in every case; with the guided radio unchecked the XML holds only the
        ' title.
        sXml = sXml & "<titulo_rtf>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(mostrar_mensaje("titulo_DB_SE", False)) & "</titulo_rtf>"

        ' Each block adds one element whose content is read from the textos_xml_db_se resources in
        ' the current language, and the element names must match what the template's stylesheet
        ' expects.
        If Me.Radio_01_asistencia.Checked = True Then
            If Me.Radio_P01_Si.Checked = True Then
                sXml = sXml & "<texto_rtf>" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("introduccion_01", idiomaToInt, "textos_xml_db_se") & "</texto_rtf>"
                sXml = sXml & "<inicio_db_si>" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("inicio_db_si", idiomaToInt, "textos_xml_db_se") & "</inicio_db_si>"
                ' The DB SE introduction is added once if any of the three basis options is Yes,
                ' before the individual basis texts.
                If Me.Radio_P01_01_Si.Checked = True Or Me.Radio_P01_02_Si.Checked = True Or Me.Radio_P01_03_Si.Checked = True Then

                    sXml = sXml & "<inicio_db_se>" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("inicio_db_se", idiomaToInt, "textos_xml_db_se") & "</inicio_db_se>"

                End If
                sXml = sXml & "<titulo_bases_calculo>" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("titulo_bases_calculo", idiomaToInt, "textos_xml_db_se") & "</titulo_bases_calculo>"
                If Me.Radio_P01_01_Si.Checked = True Then
                    sXml = sXml & "<texto_estados_limite>" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("texto_estados_limite", idiomaToInt, "textos_xml_db_se") & "</texto_estados_limite>"
                End If
                If Me.Radio_P01_02_Si.Checked = True Then
                    sXml = sXml & "<texto_resistencia_estabilidad>" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("texto_resistencia_estabilidad", idiomaToInt, "textos_xml_db_se") & "</texto_resistencia_estabilidad>"
                End If
                If Me.Radio_P01_03_Si.Checked = True Then
                    sXml = sXml & "<texto_aptitud_servicio>" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("texto_aptitud_servicio", idiomaToInt, "textos_xml_db_se") & "</texto_aptitud_servicio>"
                End If

                If Me.Radio_P01_04_si.Checked = True Then
                    sXml = sXml & "<titulo_acciones_edificacion>" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("titulo_acciones_edificacion", idiomaToInt, "textos_xml_db_se") & "</titulo_acciones_edificacion>"
                    sXml = sXml & "<inicio_db_se_ae>" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("inicio_db_se_ae", idiomaToInt, "textos_xml_db_se") & "</inicio_db_se_ae>"
                End If
                ' Everything down to the closing End If needs the foundations answer. The P03 and
                ' P04 texts are left out whenever Radio_P02_01_Si is unchecked, even if their own
                ' options are checked.
                If Me.Radio_P02_01_Si.Checked = True Then
                    sXml = sXml & "<titulo_cimientos>" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("titulo_cimientos", idiomaToInt, "textos_xml_db_se") & "</titulo_cimientos>"
                    sXml = sXml & "<inicio_db_se_c>" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("inicio_db_se_c", idiomaToInt, "textos_xml_db_se") & "</inicio_db_se_c>"
                    If Me.Radio_P02_01_Si_01_si.Checked = True Then
                        sXml = sXml & "<texto_cimientos_estados_limite>" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("texto_cimientos_estados_limite", idiomaToInt, "textos_xml_db_se") & "</texto_cimientos_estados_limite>"
                    End If

                    ' Each foundation text needs both its main option and its nested option set to
                    ' Yes; for example, direct foundations checked with the nested answer No add
                    ' nothing.
                    If Me.Radio_P02_01_Si_02_si.Checked = True And Me.Radio_P02_01_Si_02_si_01_si.Checked = True Then
                        sXml = sXml & "<texto_cimentaciones_directas>" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("texto_cimentaciones_directas", idiomaToInt, "textos_xml_db_se") & "</texto_cimentaciones_directas>"
                    End If
                    If Me.Radio_P02_01_Si_03_si.Checked = True And Me.Radio_P02_01_Si_03_si_01_si.Checked = True Then
                        sXml = sXml & "<texto_cimentaciones_profundas>" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("texto_cimentaciones_profundas", idiomaToInt, "textos_xml_db_se") & "</texto_cimentaciones_profundas>"
                    End If
                    If Me.Radio_P03_01_Si.Checked = True And Me.Radio_P03_01_Si_01_si.Checked = True Then
                        sXml = sXml & "<texto_elementos_contencion>" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("texto_elementos_contencion", idiomaToInt, "textos_xml_db_se") & "</texto_elementos_contencion>"
                    End If
                    If Me.Radio_P03_02_Si.Checked = True And Me.Radio_P03_02_Si_01_si.Checked = True Then
                        sXml = sXml & "<texto_acondicionamiento_terreno>" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("texto_acondicionamiento_terreno", idiomaToInt, "textos_xml_db_se") & "</texto_acondicionamiento_terreno>"
                    End If
                    If Me.Radio_P04_01_si.Checked = True And Me.Radio_P04_01_si_01_si.Checked = True Then
                        sXml = sXml & "<texto_refuerzo_terreno>" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("texto_refuerzo_terreno", idiomaToInt, "textos_xml_db_se") & "</texto_refuerzo_terreno>"
                    End If
                    If Me.Radio_P04_02_si.Checked = True And Me.Radio_P04_02_si_01_si.Checked = True Then
                        sXml = sXml & "<texto_anclaje_terreno>" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("texto_anclaje_terreno", idiomaToInt, "textos_xml_db_se") & "</texto_anclaje_terreno>"
                    End If
                End If
                ' These three blocks sit outside the foundations branch. They depend only on
                ' Radio_P01_Si and their own pair of options.
                If Me.Radio_P05_01_si.Checked = True And Me.Radio_P05_01_si_01_si.Checked = True Then
                    sXml = sXml & "<texto_cumprimento_aceiro>" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("texto_cumprimento_aceiro", idiomaToInt, "textos_xml_db_se") & "</texto_cumprimento_aceiro>"
                    sXml = sXml & "<inicio_db_se_a>" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("inicio_db_se_a", idiomaToInt, "textos_xml_db_se") & "</inicio_db_se_a>"
                End If
                If Me.Radio_P05_02_si.Checked = True And Me.Radio_P05_02_si_01_si.Checked = True Then
                    sXml = sXml & "<texto_cumprimento_fabrica>" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("texto_cumprimento_fabrica", idiomaToInt, "textos_xml_db_se") & "</texto_cumprimento_fabrica>"
                    sXml = sXml & "<inicio_db_se_f>" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("inicio_db_se_f", idiomaToInt, "textos_xml_db_se") & "</inicio_db_se_f>"
                End If
                If Me.Radio_P05_03_si.Checked = True And Me.Radio_P05_03_si_01_si.Checked = True Then
                    sXml = sXml & "<texto_cumprimento_madeira>" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("texto_cumprimento_madeira", idiomaToInt, "textos_xml_db_se") & "</texto_cumprimento_madeira>"
                    sXml = sXml & "<inicio_db_se_m>" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("inicio_db_se_m", idiomaToInt, "textos_xml_db_se") & "</inicio_db_se_m>"
                End If
            Else
                ' Guided mode with P01 answered No adds one general message in place of all the
                ' detailed sections.
                sXml = sXml & "<texto_rtf>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(mostrar_mensaje("texto_DB_SE", False)) & "</texto_rtf>"
            End If
        End If


        Dim str As System.IO.StreamWriter
        ' Opened with append set to False, so an earlier XML of the same template is overwritten;
        ' the written encoding matches the UTF-8 declared in the header.
        str = New System.IO.StreamWriter(Me._ruta_proxecto & path & System.IO.Path.DirectorySeparatorChar & rtfcat & ".xml", False, System.Text.Encoding.UTF8)

        str.WriteLine("<?xml version=""1.0"" encoding=""UTF-8"" ?>")
        ' The stylesheet reference uses the template name, so <template>.xslt must sit beside the
        ' XML in the same folder.
        str.WriteLine("      <?xml-stylesheet href=""" & rtfcat & ".xslt"" type=""text/xsl""?>")
        str.WriteLine(" <informe> ")
        ' The accent conversion runs on the body after it is fully built, so it covers the
        ' resource texts as well; the header and root element lines do not go through it.
        sXml = funciones.funciones.pasar_texto_a_texto_xml_rtf_acentos(sXml)
        str.WriteLine(sXml)
        str.WriteLine(" </informe> ")
        str.Close()
        ' Turns <template>.xml into the intermediate RTF; the steps below expect
        ' <template>_gen.rtf to exist after this call.
        clX.gen_rtf(rtfcat, path, True, True, True, True, True, True)

        ' In free-text mode the user's text from TextControl_011 is inserted at the
        ' mem_texto_rtf_mem mark of the generated document before the rename, using the hidden
        ' TextControl for the work.
        If Me.Radio_01_texto.Checked = True Then
            ' With catalog name N and template plantilla, the file
            ' <project><folder>\plantilla_gen.rtf is moved to <project><folder>\N_gen.rtf.
            Dim fichero_rtf_gen As String = Me._ruta_proxecto & path & System.IO.Path.DirectorySeparatorChar & rtfalternativo & "_gen.rtf"
            Dim fichero_rtf_gen_norm As String = Me._ruta_proxecto & path & System.IO.Path.DirectorySeparatorChar & rtfcat & "_gen.rtf"

            Dim path_documentos As String = Me._ruta_proxecto & path & System.IO.Path.DirectorySeparatorChar & rtfcat
            Dim vs(0) As String
            Dim Vv(0) As controles.TextControl_01
            vs(0) = "mem_texto_rtf_mem"
            Vv(0) = Me.TextControl_011
            funciones.funciones.Insertar_textos_TXTextControl(vs, Vv, path_documentos, Me.TextControl_08_invisible.TextControl, "_gen.rtf")

            ' File.Move throws if the destination already exists, so the previous output is
            ' deleted first. An error of either step is passed on, so the caller shows it and
            ' skips the steps after this one.
            If System.IO.File.Exists(fichero_rtf_gen) Then
                Try
                    System.IO.File.Delete(fichero_rtf_gen)
                Catch ex As Exception
                    Throw
                End Try

            End If
            Try
                ' File.Move throws FileNotFoundException if generation left no <template>_gen.rtf,
                ' and the error reaches the caller's message box.
                System.IO.File.Move(fichero_rtf_gen_norm, fichero_rtf_gen)
            Catch ex As Exception
                Throw
            End Try
            rtfcat = rtfalternativo
        Else
            ' Guided mode makes the same rename, from <template>_gen.rtf to <catalog
            ' name>_gen.rtf, with no text inserted.
            Dim fichero_rtf_gen As String = Me._ruta_proxecto & path & System.IO.Path.DirectorySeparatorChar & rtfalternativo & "_gen.rtf"
            Dim fichero_rtf_gen_norm As String = Me._ruta_proxecto & path & System.IO.Path.DirectorySeparatorChar & rtfcat & "_gen.rtf"
            If System.IO.File.Exists(fichero_rtf_gen) Then
                Try
                    System.IO.File.Delete(fichero_rtf_gen)
                Catch ex As Exception
                    Throw
                End Try

            End If
            Try
                System.IO.File.Move(fichero_rtf_gen_norm, fichero_rtf_gen)
            Catch ex As Exception
                Throw
            End Try
            rtfcat = rtfalternativo
        End If

    End Sub
#End Region

#Region "Programacion_Botons"
    ''' <summary>
    ''' Choosing guided mode hides and collapses TPanel and marks the form as changed. coloca_paneis
    ''' runs on both check and uncheck, so the layout is recomputed after each switch.
    ''' </summary>
    Private Sub Radio_01_asistencia_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_01_asistencia.CheckedChanged

        If Me.Radio_01_asistencia.Checked = True Then
            Me.TPanel.ocultar_des()
            Me.TPanel.Visible = False
            Me.modificado = True
        End If
        Me.coloca_paneis()

    End Sub


    ''' <summary>
    ''' Choosing free-text mode shows TPanel; the changed flag is set on both check and uncheck, so
    ''' leaving this mode also marks the form as changed.
    ''' </summary>
    Private Sub Radio_01_texto_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_01_texto.CheckedChanged


        If Me.Radio_01_texto.Checked = True Then
            Me.TPanel.mostrar_des()
            Me.TPanel.Visible = True
        End If
        Me.modificado = True

    End Sub

    ''' <summary>
    ''' Reads the TextControl content back from the same file path that grabar_datos writes to.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim T(0) As controles.TextControl_01
        T(0) = Me.TextControl_011
        funciones.funciones.Cargar_TextControis(T, _ruta_proxecto & System.IO.Path.DirectorySeparatorChar & "07 BD" & System.IO.Path.DirectorySeparatorChar & "Textos" & System.IO.Path.DirectorySeparatorChar & Me.Name)

    End Sub
#End Region

    ' The status window shows while the step runs; the step closes it.
    Private Sub Grabando_datos()
        F = New controles.Form_Mensaxe_Estado(controles.Form_Mensaxe_Estado.Tipo_mensaxe.A2_Grabando)
        F.Show()
        Sub_Grabando_datos()
    End Sub

    ''' <summary>
    ''' Same pattern as Grabando_datos, with the finishing message and the finishing step.
    ''' </summary>
    Private Sub Rematando_datos()
        F = New controles.Form_Mensaxe_Estado(controles.Form_Mensaxe_Estado.Tipo_mensaxe.A0_Finalizando)
        F.Show()
        Sub_Rematando_datos()
    End Sub

    ''' <summary>
    ''' Generates the report and then opens the result. Any earlier viewer is closed first, so only
    ''' one stays open. The path opened is &lt;catalog name&gt;_gen.rtf, the name xerar_rtf renames
    ''' to. A failed generation is shown as a message, and the viewer still opens whatever file is
    ''' at that path.
    ''' </summary>
    Private Sub btn_Visualizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Visualizar.Click
        F = New controles.Form_Mensaxe_Estado(controles.Form_Mensaxe_Estado.Tipo_mensaxe.A1_Visualizando)
        F.Show()
        Sub_Xerando_datos()
        If Not Form_visualizadorRTF Is Nothing Then Form_visualizadorRTF.Close()
        Form_visualizadorRTF = funciones.clase_xml.visualizar_rtf(Me, _ruta_proxecto & funciones.funciones.get_directorio_rtf(Id_Form, idiomaToInt, _conexionCat, "documentos") & IO.Path.DirectorySeparatorChar & funciones.funciones.get_fichero_rtf(Id_Form, idiomaToInt, _conexionCat, "documentos") & "_gen.rtf")
    End Sub

    ''' <summary>
    ''' Closing saves the answers and records progress code 1 only when something changed; the
    ''' report is not regenerated here.
    ''' </summary>
    Private Sub Form_Codigo_Tecnico_DB_SE_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        If modificado Then
            grabar_datos()
            grabar_estado()
        End If
    End Sub

#Region "sub_procesos"
    ''' <summary>
    ''' Runs generation alone; the error is shown and swallowed, so F is closed whether or not
    ''' generation succeeded.
    ''' </summary>
    Private Sub Sub_Xerando_datos()


        Try

            xerar_rtf()

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try

        If Not F Is Nothing Then F.Close()

    End Sub
    Private Sub Sub_Grabando_datos()


        ' The order matters. Answers are saved before the report is built, and progress is
        ' recorded last. Any exception skips the later steps and is shown to the user, so
        ' progress is only recorded when saving and generation both succeed.
        Try

            grabar_datos()
            xerar_rtf()
            grabar_estado()

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try

        If Not F Is Nothing Then F.Close()

    End Sub
    ''' <summary>
    ''' Same order as Sub_Grabando_datos, but the last step records the finished state, code 2; it
    ''' is reached only when saving and generation both succeed.
    ''' </summary>
    Private Sub Sub_Rematando_datos()


        Try

            grabar_datos()
            xerar_rtf()
            grabar_estado_finalizar()

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try

        If Not F Is Nothing Then F.Close()

    End Sub
#End Region

    ''' <summary>
    ''' Signature of evento_estado handlers: one string, which this form passes as "memoria".
    ''' </summary>
    Public Delegate Sub evento_estadoEventHandler(ByVal menu As String)

End Class
