' Builds the Section 1 part of the DB HS report and handles saving, wizard panel order and
' language loading for the form. The XML_S1_* functions turn checked radio answers into XML
' fragments of localized text. xerar_rtf writes the section XML (from Xerar_XML_S1 in assisted
' mode) into a file under a template name, has clase_xml render it to RTF, and renames the result
' after the form's own file name. Saving runs grabar_datos, then xerar_rtf, then grabar_estado,
' with the status window F open during the work. The paneles array holds the wizard's panel order;
' Poner_Panel and Quitar_Panel insert and remove panels and keep the progress bar's step total
' equal to its length.
Imports funciones.funciones
Imports System.IO
Imports Idiomas.IdiomasUtilidades
Imports System.Text
Imports controles
Imports funciones
Partial Public Class Form_Codigo_Tecnico_DB_HS
    Inherits formulario_resx.form_resx
#Region "xeraxion Seccion 1"
    ''' <summary>
    ''' Returns an empty string unless Radio_P03_01_Si is checked. Each entry is emitted only when
    ''' its parent Si radio and its nested Si radios are all checked, and emitting one raises the
    ''' flag of its subsection and of section 3. The titles are appended after all entries, one per
    ''' flagged level. For example, if only the 3_2_02 pair is checked, the result is
    ''' &lt;db_hs_3_2_02&gt; followed by &lt;db_hs_3_titulo&gt; and &lt;db_hs_3_2_titulo&gt;, with
    ''' no 3_1 or 3_3 title.
    ''' </summary>
    Private Function XML_S1_3_Dimensionado() As String
        Dim xml As String
        Dim usar_S1_3 As Boolean
        Dim usar_S1_3_1 As Boolean
        Dim usar_S1_3_2 As Boolean
        Dim usar_S1_3_3 As Boolean
        usar_S1_3 = False
        usar_S1_3_1 = False
        usar_S1_3_2 = False
        usar_S1_3_3 = False

        xml = ""
        If Radio_P03_01_Si.Checked Then
            If Radio_P50_01_Si.Checked And Radio_P50_01_Si_01_Si.Checked Then
                usar_S1_3 = True
                usar_S1_3_1 = True
                xml = xml & _
                 "<db_hs_3_1_01>" & _
                     leer_arquivo_resx("db_hs_3_1_01", idiomaToInt(), "textos_xml_db_hs", True) & _
                 "</db_hs_3_1_01>"
            End If
            If Radio_P50_01_Si.Checked And Radio_P51_01_Si_01_Si.Checked Then
                usar_S1_3 = True
                usar_S1_3_1 = True
                xml = xml & _
                "<db_hs_3_1_02>" & _
                    leer_arquivo_resx("db_hs_3_1_02", idiomaToInt(), "textos_xml_db_hs", True) & _
               "</db_hs_3_1_02>"
            End If

            ' This entry needs three levels checked, the parent and two nested Si radios, unlike
            ' the two-level checks around it.
            If Radio_P52_01_Si.Checked And Radio_P52_01_Si_02_Si.Checked And Radio_P52_01_Si_02_Si_01_Si.Checked Then
                usar_S1_3 = True
                usar_S1_3_2 = True
                xml = xml & _
                "<db_hs_3_2_01>" & _
                    leer_arquivo_resx("db_hs_3_2_01", idiomaToInt(), "textos_xml_db_hs", True) & _
                 "</db_hs_3_2_01>"
            End If
            If Radio_P52_01_Si.Checked And Radio_P52_01_Si_01_Si.Checked Then
                usar_S1_3 = True
                usar_S1_3_2 = True
                xml = xml & _
                "<db_hs_3_2_02>" & _
                    leer_arquivo_resx("db_hs_3_2_02", idiomaToInt(), "textos_xml_db_hs", True) & _
                 "</db_hs_3_2_02>"
            End If

            If Radio_P53_01_Si.Checked And Radio_P53_01_Si_01_Si.Checked Then
                usar_S1_3 = True
                usar_S1_3_3 = True
                xml = xml & _
                "<db_hs_3_3_01>" & _
                   leer_arquivo_resx("db_hs_3_3_01", idiomaToInt(), "textos_xml_db_hs", True) & _
               "</db_hs_3_3_01>"
            End If
            If Radio_P53_01_Si.Checked And Radio_P53_01_Si_02_Si.Checked Then
                usar_S1_3 = True
                usar_S1_3_3 = True
                xml = xml & _
               "<db_hs_3_3_02>" & _
                  leer_arquivo_resx("db_hs_3_3_02", idiomaToInt(), "textos_xml_db_hs", True) & _
              "</db_hs_3_3_02>"
            End If
            ' Titles come last and only for levels that got at least one entry, so a subsection
            ' with no entries never gets a heading.
            If usar_S1_3 Then
                xml = xml & _
                "<db_hs_3_titulo>" & _
                    leer_arquivo_resx("db_hs_3_titulo", idiomaToInt(), "textos_xml_db_hs", True) & _
                "</db_hs_3_titulo>"
            End If
            If usar_S1_3_1 Then
                xml = xml & _
                      "<db_hs_3_1_titulo>" & _
                          leer_arquivo_resx("db_hs_3_1_titulo", idiomaToInt(), "textos_xml_db_hs", True) & _
                      "</db_hs_3_1_titulo>"
            End If
            If usar_S1_3_2 Then
                xml = xml & _
                       "<db_hs_3_2_titulo>" & _
                           leer_arquivo_resx("db_hs_3_2_titulo", idiomaToInt(), "textos_xml_db_hs", True) & _
                       "</db_hs_3_2_titulo>"
            End If
            If usar_S1_3_3 Then
                xml = xml & _
                      "<db_hs_3_3_titulo>" & _
                          leer_arquivo_resx("db_hs_3_3_titulo", idiomaToInt(), "textos_xml_db_hs", True) & _
                      "</db_hs_3_3_titulo>"
            End If
        End If
        Return xml
    End Function

    ''' <summary>
    ''' Follows the same scheme as section 3 but is not gated on Radio_P03_01_Si. The four P54
    ''' answers each fill subsection 4.1.1 on their own, the P55 and P56 pairs fill 4.1.2, and the
    ''' three-level P57 chain fills 4.1.3. Every entry also raises the 4 and 4.1 flags, so any
    ''' single entry brings both of those titles.
    ''' </summary>
    Private Function XML_S1_4_Productos_de_construccion() As String
        Dim xml As String
        Dim usar_S1_4 As Boolean
        Dim usar_S1_4_1 As Boolean
        Dim usar_S1_4_1_1 As Boolean
        Dim usar_S1_4_1_2 As Boolean
        Dim usar_S1_4_1_3 As Boolean
        usar_S1_4 = False
        usar_S1_4_1 = False
        usar_S1_4_1_1 = False
        usar_S1_4_1_2 = False
        usar_S1_4_1_3 = False

        xml = ""
        If Radio_P54_01_Si.Checked Then
            usar_S1_4 = True
            usar_S1_4_1 = True
            usar_S1_4_1_1 = True
            xml = xml & _
                "<db_hs_4_1_1_01>" & _
                   leer_arquivo_resx("db_hs_4_1_1_01", idiomaToInt(), "textos_xml_db_hs", True) & _
               "</db_hs_4_1_1_01>"
        End If
        If Radio_P54_02_Si.Checked Then
            usar_S1_4 = True
            usar_S1_4_1 = True
            usar_S1_4_1_1 = True
            xml = xml & _
                "<db_hs_4_1_1_02>" & _
                   leer_arquivo_resx("db_hs_4_1_1_02", idiomaToInt(), "textos_xml_db_hs", True) & _
               "</db_hs_4_1_1_02>"
        End If
        If Radio_P54_03_Si.Checked Then
            usar_S1_4 = True
            usar_S1_4_1 = True
            usar_S1_4_1_1 = True
            xml = xml & _
                "<db_hs_4_1_1_03>" & _
                   leer_arquivo_resx("db_hs_4_1_1_03", idiomaToInt(), "textos_xml_db_hs", True) & _
               "</db_hs_4_1_1_03>"
        End If
        If Radio_P54_04_Si.Checked Then
            usar_S1_4 = True
            usar_S1_4_1 = True
            usar_S1_4_1_1 = True
            xml = xml & _
                "<db_hs_4_1_1_04>" & _
                   leer_arquivo_resx("db_hs_4_1_1_04", idiomaToInt(), "textos_xml_db_hs", True) & _
               "</db_hs_4_1_1_04>"
        End If
        If Radio_P55_02_Si.Checked And Radio_P55_02_Si_01_Si.Checked Then
            usar_S1_4 = True
            usar_S1_4_1 = True
            usar_S1_4_1_2 = True
            xml = xml & _
                "<db_hs_4_1_2_02>" & _
                leer_arquivo_resx("db_hs_4_1_2_02", idiomaToInt(), "textos_xml_db_hs", True) & _
                "</db_hs_4_1_2_02>"
        End If
        If Radio_P56_01_Si.Checked And Radio_P56_01_Si_01_Si.Checked Then
            usar_S1_4 = True
            usar_S1_4_1 = True
            usar_S1_4_1_2 = True
            xml = xml & _
                "<db_hs_4_1_2_03>" & _
                leer_arquivo_resx("db_hs_4_1_2_03", idiomaToInt(), "textos_xml_db_hs", True) & _
                "</db_hs_4_1_2_03>"
        End If
        If Radio_P56_02_Si.Checked And Radio_P56_02_Si_01_Si.Checked Then
            usar_S1_4 = True
            usar_S1_4_1 = True
            usar_S1_4_1_2 = True
            xml = xml & _
                "<db_hs_4_1_2_04>" & _
                leer_arquivo_resx("db_hs_4_1_2_04", idiomaToInt(), "textos_xml_db_hs", True) & _
                "</db_hs_4_1_2_04>"
        End If
        If Radio_P57_01_Si.Checked And Radio_P57_01_Si_01_Si.Checked And Radio_P57_01_Si_01_Si_01_Si.Checked Then
            usar_S1_4 = True
            usar_S1_4_1 = True
            usar_S1_4_1_3 = True
            xml = xml & _
                "<db_hs_4_1_3_01>" & _
                leer_arquivo_resx("db_hs_4_1_3_01", idiomaToInt(), "textos_xml_db_hs", True) & _
                "</db_hs_4_1_3_01>"
        End If
        ' Title order is outer to inner: 4, then 4.1, then whichever of 4.1.1, 4.1.2 and 4.1.3
        ' were flagged, each after all the entries.
        If usar_S1_4 Then
            xml = xml & _
                "<db_hs_4_titulo>" & _
                    leer_arquivo_resx("db_hs_4_titulo", idiomaToInt(), "textos_xml_db_hs", True) & _
                "</db_hs_4_titulo>"
        End If
        If usar_S1_4_1 Then
            xml = xml & _
                "<db_hs_4_1_titulo>" & _
                    leer_arquivo_resx("db_hs_4_1_titulo", idiomaToInt(), "textos_xml_db_hs", True) & _
                "</db_hs_4_1_titulo>"
        End If
        If usar_S1_4_1_1 Then
            xml = xml & _
                "<db_hs_4_1_1_titulo>" & _
                    leer_arquivo_resx("db_hs_4_1_1_titulo", idiomaToInt(), "textos_xml_db_hs", True) & _
                "</db_hs_4_1_1_titulo>"
        End If
        If usar_S1_4_1_2 Then
            xml = xml & _
                "<db_hs_4_1_2_titulo>" & _
                    leer_arquivo_resx("db_hs_4_1_2_titulo", idiomaToInt(), "textos_xml_db_hs", True) & _
                "</db_hs_4_1_2_titulo>"

        End If
        If usar_S1_4_1_3 Then
            xml = xml & _
                "<db_hs_4_1_3_titulo>" & _
                    leer_arquivo_resx("db_hs_4_1_3_titulo", idiomaToInt(), "textos_xml_db_hs", True) & _
                "</db_hs_4_1_3_titulo>"

        End If
        Return xml
    End Function

    ''' <summary>
    ''' Three P74 answers fill subsection 5.2 and the fourth fills 5.3, and any of them adds the
    ''' section 5 title. Output order follows the radio order, not the key numbers. With P74_02 and
    ''' P74_03 both checked, &lt;db_hs_5_2_03&gt; comes before &lt;db_hs_5_2_02&gt;.
    ''' </summary>
    Private Function XML_S1_5_Construccion() As String
        Dim xml As String
        Dim usar_S1_5 As Boolean
        Dim usar_S1_5_2 As Boolean
        Dim usar_S1_5_3 As Boolean

        usar_S1_5 = False
        usar_S1_5_2 = False
        usar_S1_5_3 = False

        xml = ""
        If Radio_P74_01_Si.Checked Then
            usar_S1_5 = True
            usar_S1_5_2 = True
            xml = xml & _
                "<db_hs_5_2_01>" & _
                  leer_arquivo_resx("db_hs_5_2_01", idiomaToInt(), "textos_xml_db_hs", True) & _
            "</db_hs_5_2_01>"
        End If
        If Radio_P74_02_Si.Checked Then
            usar_S1_5 = True
            usar_S1_5_2 = True
            xml = xml & _
                    "<db_hs_5_2_03>" & _
                      leer_arquivo_resx("db_hs_5_2_03", idiomaToInt(), "textos_xml_db_hs", True) & _
                    "</db_hs_5_2_03>"
        End If
        If Radio_P74_03_Si.Checked Then
            usar_S1_5 = True
            usar_S1_5_2 = True
            xml = xml & _
                    "<db_hs_5_2_02>" & _
                      leer_arquivo_resx("db_hs_5_2_02", idiomaToInt(), "textos_xml_db_hs", True) & _
                    "</db_hs_5_2_02>"
        End If
        If Radio_P74_04_Si.Checked Then
            usar_S1_5 = True
            usar_S1_5_3 = True
            xml = xml & _
                "<db_hs_5_3_01>" & _
                  leer_arquivo_resx("db_hs_5_3_01", idiomaToInt(), "textos_xml_db_hs", True) & _
                "</db_hs_5_3_01>"
        End If
        If usar_S1_5 Then
            xml = xml & _
                    "<db_hs_5_titulo>" & _
                        leer_arquivo_resx("db_hs_5_titulo", idiomaToInt(), "textos_xml_db_hs", True) & _
                    "</db_hs_5_titulo>"
        End If
        If usar_S1_5_2 Then
            xml = xml & _
                    "<db_hs_5_2_titulo>" & _
                        leer_arquivo_resx("db_hs_5_2_titulo", idiomaToInt(), "textos_xml_db_hs", True) & _
                    "</db_hs_5_2_titulo>"
        End If
        If usar_S1_5_3 Then
            xml = xml & _
                    "<db_hs_5_3_titulo>" & _
                        leer_arquivo_resx("db_hs_5_3_titulo", idiomaToInt(), "textos_xml_db_hs", True) & _
                    "</db_hs_5_3_titulo>"
        End If
        Return xml
    End Function

    ''' <summary>
    ''' One answer gives one entry. The section 6 title is added after it only when that entry was
    ''' emitted, so an unchecked P75_01 gives an empty string.
    ''' </summary>
    Private Function XML_S1_6_Mantenimiento_y_conservacion() As String
        Dim xml As String
        Dim usar_S1_6 As Boolean

        usar_S1_6 = False

        xml = ""
        If Radio_P75_01_Si.Checked Then
            usar_S1_6 = True
            xml = xml & _
                "<db_hs_6_01>" & _
                  leer_arquivo_resx("db_hs_6_01", idiomaToInt(), "textos_xml_db_hs", True) & _
                "</db_hs_6_01>"
        End If
        If usar_S1_6 Then
            xml = xml & _
                   "<db_hs_6_titulo>" & _
                       leer_arquivo_resx("db_hs_6_titulo", idiomaToInt(), "textos_xml_db_hs", True) & _
                   "</db_hs_6_titulo>"
        End If
        Return xml
    End Function

    ''' <summary>
    ''' Unlike the other section functions, this one passes the appendix text through
    ''' pasar_texto_a_texto_xml_rtf before wrapping it, and it adds no title element.
    ''' </summary>
    Private Function XML_S1_Apendice_A() As String
        Dim xml As String
        Dim usar_S1_Apendice_A As Boolean

        usar_S1_Apendice_A = False

        xml = ""
        If Radio_P76_01_Si.Checked Then
            xml = xml & "<db_hs_s1_apendice_a>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(leer_arquivo_resx("db_hs_s1_apendice_a", idiomaToInt(), "textos_xml_db_hs", True)) & "</db_hs_s1_apendice_a>"


        End If
        Return xml
    End Function

    ''' <summary>
    ''' The current Fichero is saved and replaced by a template name for generation, then restored,
    ''' also when a step throws, so Fichero never stays pointing at the template.
    ''' </summary>
    Public Sub xerar_rtf()
        ' The renderer is built from the form's connections, project path and language. It is used
        ' only after the XML file has been written and closed.
        Dim xml_tc As New funciones.clase_xml(_conexionP, _conexionCat, _ruta_proxecto, idioma, Nothing)
        Dim xml_documento As String
        Dim f_memoria_temporal As String
        Dim f_memoria_temporal_OK As String
        ' The name is saved before the Try so that the Finally block can restore it on every path.
        f_memoria_temporal = Fichero


        Try
        '########## Xeracion do XML que vai no mneu
        Fichero = "plantilla_B_T2"
        ' xml_documento starts as Nothing, and VB string concatenation treats it as empty, so the
        ' section title becomes the first element.
        xml_documento = xml_documento & _
                 "<titulo_rtf>" & _
                     leer_arquivo_resx("db_hs_seccion_01", idiomaToInt(), "Textos_xml_DB_HS", True) & _
                 "</titulo_rtf>"
        ' There are three cases. Assisted mode adds the generated Section 1 XML. Text mode adds
        ' nothing and switches to the A template, whose output later receives the user's own text.
        ' Answering No adds a fixed text. If Radio_P03_01_Si is checked but neither mode is, only
        ' the title is written, with template B.
        If Radio_P03_01_Si.Checked Then
            If Radio_01_asistencia.Checked Then
                xml_documento = xml_documento & Xerar_XML_S1()
            ElseIf Radio_01_texto.Checked Then
                Fichero = "plantilla_A_T2"
            End If
        ElseIf Radio_P03_01_No.Checked Then
            xml_documento = xml_documento & _
                    "<texto_rtf>" & _
                        leer_arquivo_resx("db_hs_seccion_01_texto_02", idiomaToInt(), "textos_xml_db_hs", True) & _
                    "</texto_rtf>"
        End If

        ' ############### Escribir no XML
        Dim sw As New StreamWriter(_ruta_proxecto & Directorio & System.IO.Path.DirectorySeparatorChar & Fichero & ".xml", False, System.Text.Encoding.UTF8)
        ' The stylesheet reference is named after the current template, so template A and template
        ' B each point to their own .xslt file.
        sw.WriteLine("<?xml version=""1.0"" encoding=""UTF-8"" ?>")
        sw.WriteLine("      <?xml-stylesheet href=""" & Fichero & ".xslt"" type=""text/xsl""?>")
        sw.WriteLine(" <informe> ")
        ' The accent conversion runs once on the joined document, so it covers the title, the
        ' section XML and the fixed text alike, before anything is written.
        xml_documento = funciones.funciones.pasar_texto_a_texto_xml_rtf_acentos(xml_documento)
        sw.WriteLine(xml_documento)
        sw.WriteLine(" </informe> ")
        ' Closing flushes the writer, so the file is complete on disk when gen_rtf runs next.
        sw.Close()

        ' ########## Xeracion do RTF 
        xml_tc.gen_rtf(Fichero, Directorio, True, True, True, True, True, True, "", True)

        '########## Renombrar para que se poidan unir
        Dim Ficheiro_docx_orixe As String
        Dim Ficheiro_docx_orixe_renombrado As String
        ' The target is named after the form's own file name saved in f_memoria_temporal, while
        ' the source keeps the template name that gen_rtf was given. For example, with template B
        ' and a saved name X, <dir>/plantilla_B_T2_gen.rtf becomes <dir>/X_gen.rtf.
        Ficheiro_docx_orixe_renombrado = _ruta_proxecto & Directorio & System.IO.Path.DirectorySeparatorChar & f_memoria_temporal & "_gen.rtf"
        Ficheiro_docx_orixe = _ruta_proxecto & Directorio & System.IO.Path.DirectorySeparatorChar & Fichero & "_gen.rtf"

        ' In text mode the content of TextControl_011 is inserted into the generated file under
        ' the name mem_texto_rtf_mem, with the invisible control passed as a helper. This happens
        ' before the rename, while the file still has the template name built into
        ' memoria_e_anexos.
        If Radio_01_texto.Checked Then
            Dim memoria_e_anexos As String
            Dim controis_a_usar_memoria_e_anexos(0) As String
            Dim controis_usar_memoria_e_anexos(0) As controles.TextControl_01

            memoria_e_anexos = _ruta_proxecto & Directorio & System.IO.Path.DirectorySeparatorChar & Fichero
            controis_a_usar_memoria_e_anexos(0) = "mem_texto_rtf_mem"
            controis_usar_memoria_e_anexos(0) = TextControl_011

            funciones.funciones.Insertar_textos_TXTextControl(controis_a_usar_memoria_e_anexos, controis_usar_memoria_e_anexos, memoria_e_anexos, TextControl_08_invisible.TextControl, "_gen.rtf")
        End If

        ' File.Move throws if the destination exists, so any earlier output under the form's name
        ' is deleted first. An error of either step is passed on, so the caller shows it and
        ' skips the steps after this one.
        If System.IO.File.Exists(Ficheiro_docx_orixe_renombrado) = True Then
            Try
                System.IO.File.Delete(Ficheiro_docx_orixe_renombrado)
            Catch ex As Exception
                Throw
            End Try
        End If
        Try
            System.IO.File.Move(Ficheiro_docx_orixe, Ficheiro_docx_orixe_renombrado)
        Catch ex As Exception
            Throw
        End Try

        Finally
            ' Restoring Fichero here makes the mark removal act on the renamed file, not the template
            ' output, and after an error the next save still names its output after the form.
            Fichero = f_memoria_temporal
        End Try


        ' This call sits after the Try block. After any exception, it and xerar_rtf_HS are skipped
        ' and the exception reaches the caller once the Finally block has run.
        funciones.funciones.Quitar_marcas_en_RTF(_ruta_proxecto & Directorio & System.IO.Path.DirectorySeparatorChar & Fichero & "_gen.rtf")


        ' xerar_rtf_HS runs only after this section's file has been renamed and had its marks
        ' removed.
        Me.xerar_rtf_HS()

    End Sub
#End Region

    ''' <summary>
    ''' Makes the same call as grabar_estado but stores state 2 instead of 1. It then raises
    ''' evento_estado with "memoria", so subscribers are told only after the state is stored.
    ''' </summary>
    Private Sub grabar_estado_finalizar()
        funciones.funciones.grabar_estado(88, Me.idiomaToInt, 2, Me._conexionP)
        RaiseEvent evento_estado("memoria")
    End Sub

    ''' <summary>
    ''' Runs the whole save path, including the status window.
    ''' </summary>
    Private Sub btn_Grabar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Grabar.Click
        Grabando_datos()
    End Sub

    ''' <summary>
    ''' The order is save data, then generate the RTF, then record the state. An exception at any
    ''' step skips the rest and is shown to the user, so state 1 is recorded only when the first
    ''' two succeed. F is closed in every case.
    ''' </summary>
    Private Sub Sub_Grabando_datos()
        Try
            grabar_datos()
            xerar_rtf()
            grabar_estado()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
        If Not Me.F Is Nothing Then
            Me.F.Close()
        End If
    End Sub

    ''' <summary>
    ''' Called after a successful save and RTF build, and also from the Closing handler, which does
    ''' not build the RTF.
    ''' </summary>
    Private Sub grabar_estado()
        funciones.funciones.grabar_estado(88, Me.idiomaToInt, 1, Me._conexionP)
        RaiseEvent evento_estado("memoria")
    End Sub

    ''' <summary>
    ''' Inserts p right after p_anterior, but only when p is not already in paneles and p_anterior
    ''' is. The tail is shifted right, working from the end down. For example, with [A,B,C] and
    ''' p_anterior A, ReDim gives [A,B,C,Nothing], the loop copies C to slot 3 and B to slot 2, and
    ''' p lands in slot 1, giving [A,p,B,C]. The navigation labels are rechecked even when nothing
    ''' was inserted.
    ''' </summary>
    Private Sub Poner_Panel(ByVal p As Panel, ByVal p_anterior As Panel)
        Dim indice_buscar As Integer
        Dim indice As Integer
        indice_buscar = Array.IndexOf(paneles, p)
        indice = Array.IndexOf(paneles, p_anterior)
        If indice_buscar = -1 And indice > -1 Then
            Dim n_paneis As Integer
            n_paneis = paneles.Length
            ReDim Preserve paneles(n_paneis)
            ' The loop runs backwards so each element is copied before its slot is overwritten.
            ' When p_anterior is the last panel, the loop does not run and p is appended at the
            ' end.
            For I1 = n_paneis To indice + 2 Step -1
                paneles(I1) = paneles(I1 - 1)
            Next
            paneles(indice + 1) = p
            progressCaracteristicas.PasosTotales = paneles.Length
        End If
        Comprobar_lbl_siguiente_y_anterior()

    End Sub
    ''' <summary>
    ''' Removes p and closes the gap by shifting later panels left one place, then drops the last
    ''' slot. For example, removing B from [A,B,C,D] copies C to slot 1 and D to slot 2, and the
    ''' ReDim leaves [A,C,D]. A panel that is not in the array changes nothing except the label
    ''' check.
    ''' </summary>
    Private Sub Quitar_Panel(ByVal p As Panel)
        Dim indice_buscar As Integer
        indice_buscar = Array.IndexOf(paneles, p)
        If indice_buscar > -1 Then
            Dim n_paneis As Integer
            n_paneis = paneles.Length
            For I1 = indice_buscar To n_paneis - 2
                paneles(I1) = paneles(I1 + 1)
            Next
            ' An upper bound of n_paneis - 2 means a length of n_paneis - 1. Removing the only
            ' panel leaves an empty array with upper bound -1.
            ReDim Preserve paneles(n_paneis - 2)
            progressCaracteristicas.PasosTotales = paneles.Length

        End If
        Comprobar_lbl_siguiente_y_anterior()
    End Sub

    ''' <summary>
    ''' Reloads each panel's texts for the current language, then the tooltips, and calls
    ''' Iniciar_Ficheiro_RTF last, after all panels are set.
    ''' </summary>
    Private Sub Cargar_idiomas_nos_paneis()
        Cargar_idioma_Panel_01(idiomaToInt)
        Cargar_idioma_Panel_03(idiomaToInt)
        Cargar_idioma_Panel_DB_HS_05_02(idiomaToInt)
        Cargar_idioma_Panel_DB_HS_06_02(idiomaToInt)
        Cargar_idioma_Panel_DB_HS_06_03(idiomaToInt)
        Cargar_idioma_Panel_DB_HS_06_05(idiomaToInt)
        Cargar_idioma_Panel_DB_HS_06_06(idiomaToInt)
        Cargar_idioma_Panel_DB_HS_06_07(idiomaToInt)
        Cargar_idioma_Panel_DB_HS_06_08(idiomaToInt)
        Cargar_idioma_Panel_DB_HS_06_09(idiomaToInt)
        Cargar_idioma_Panel_DB_HS_06_11(idiomaToInt)
        Cargar_idioma_Panel_DB_HS_06_14(idiomaToInt)
        Cargar_idioma_Panel_DB_HS_07(idiomaToInt)
        Cargar_idioma_Panel_DB_HS_08(idiomaToInt)
        Cargar_idioma_Panel_DB_HS_09(idiomaToInt)
        Cargar_idioma_Panel_DB_HS_10(idiomaToInt)
        Cargar_idioma_Panel_DB_HS_11(idiomaToInt)
        Cargar_idioma_Panel_DB_HS_12(idiomaToInt)
        Cargar_idioma_Panel_DB_HS_13(idiomaToInt)
        Cargar_idioma_Panel_DB_HS_16(idiomaToInt)
        Cargar_idioma_Panel_DB_HS_17(idiomaToInt)
        Cargar_idioma_Panel_DB_HS_22(idiomaToInt)
        Cargar_idioma_Panel_DB_HS_24(idiomaToInt)
        Cargar_idioma_Panel_DB_HS_31(idiomaToInt)
        Cargar_idioma_Panel_DB_HS_35(idiomaToInt)
        Cargar_idioma_Panel_DB_HS_38(idiomaToInt)
        Cargar_idioma_Panel_DB_HS_53(idiomaToInt)
        Cargar_idioma_Panel_DB_HS_54(idiomaToInt)
        Cargar_idioma_Panel_DB_HS_74(idiomaToInt)
        Cargar_idioma_Panel_DB_HS_75(idiomaToInt)
        Cargar_idioma_Panel_DB_HS_76(idiomaToInt)
        Cargar_mensages_tooltip()
        Iniciar_Ficheiro_RTF()
    End Sub

    ''' <summary>
    ''' Saves the rich text first, then every control's value into the table named after the form
    ''' plus _controis, then the walls, floors and facades lists. modificado is cleared only after
    ''' all of these return, so a failure leaves it True and the Closing handler will try to save
    ''' again.
    ''' </summary>
    Private Sub grabar_datos()
        Dim controis(0) As controles.TextControl_01
        controis(0) = TextControl_011
        ' The path is <project>/07 BD/Textos/<form name>, built with the platform's directory
        ' separator.
        funciones.funciones.Gardar_TextControis(controis, _ruta_proxecto & System.IO.Path.DirectorySeparatorChar & "07 BD" & System.IO.Path.DirectorySeparatorChar & "Textos" & System.IO.Path.DirectorySeparatorChar & Me.Name)
        funciones.Clase_paneis_estaticos.Gardar_valores_na_taboa_dun_formulario(Me, Me._conexionP, Me.Name & "_controis")
        Gardar_muros_na_BD(Control_muros.Muros)
        Gardar_solos_na_BD(Control_solos.solos)
        Gardar_fachadas_na_BD(control_fachadas.Fachadas)
        modificado = False

    End Sub

    ''' <summary>
    ''' Replaces the items with the localized text of each key and widens the drop-down to fit the
    ''' widest text measured in the control's font. The width only ever grows, so a drop-down left
    ''' wider by an earlier list stays that wide. Passing Nothing as indices leaves the combo empty
    ''' with blank text.
    ''' </summary>
    Private Sub cargar_combo_box(ByRef ccf As controles.control_combo_flat, ByVal indices() As String)
        Dim texto As String
        Dim g As Graphics = ccf.CreateGraphics()
        Dim size As SizeF
        Dim ancho As Integer

        ccf.Items.Clear()
        ccf.Text = ""
        If Not indices Is Nothing Then
            For Each indice As String In indices
                texto = cargar_mensaxe(indice, idiomaToInt)
                ccf.Items.Add(texto)
                size = g.MeasureString(texto, ccf.Font)
                ' MeasureString returns a Single, and assigning it to an Integer rounds to the
                ' nearest whole pixel, so 120.6 becomes 121.
                ancho = size.Width
                If ccf.DropDownWidth < ancho Then
                    ccf.DropDownWidth = ancho
                End If

            Next indice

        End If

    End Sub

    ''' <summary>
    ''' Loads the information control's RTF from the embedded resource named RTF_P02 plus the
    ''' extension for the given language, with display mode ata_que_se_peche.
    ''' </summary>
    Private Sub Cargar_idioma_Panel_01(ByVal idioma As Idiomas.IdiomasUtilidades.Idiomas)
        Control_informacion_P04_04_01.Cargar_RTF(Get_Stream_Recurso_Incrustado(RTF_P02 & get_extenxion_rtf_del_idioma(idioma)), RichTextBoxStreamType.RichText, "", "", "", controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
    End Sub

    ''' <summary>
    ''' Same loading as Cargar_idioma_Panel_01, but it uses RTF_P01 and the P03_01 information
    ''' control.
    ''' </summary>
    Private Sub Cargar_idioma_Panel_03(ByVal idioma As Idiomas.IdiomasUtilidades.Idiomas)
        Control_informacion_P03_01.Cargar_RTF(Get_Stream_Recurso_Incrustado(RTF_P01 & get_extenxion_rtf_del_idioma(idioma)), RichTextBoxStreamType.RichText, "", "", "", controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
    End Sub

    ''' <summary>
    ''' Does nothing when paneles is Nothing or when the current panel already has that name.
    ''' Otherwise a linear search finds the first panel with the name, brings it to the front and
    ''' sets the progress position, which is one-based: index 2 shows as step 3. An unknown name
    ''' leaves everything unchanged.
    ''' </summary>
    Private Sub Ir_ao_panel(ByVal nome_panel As String)
        If Not paneles Is Nothing Then
            If paneles(panel_actual).Name = nome_panel Then Return
            Dim panel_buscado As Integer
            Dim panel_ant As Integer
            panel_buscado = -1
            panel_ant = panel_actual
            For I1 = 0 To paneles.Length - 1
                If paneles(I1).Name = nome_panel Then
                    panel_buscado = I1
                    Exit For
                End If
            Next I1
            If panel_buscado > -1 Then
                panel_actual = panel_buscado
                paneles(panel_actual).BringToFront()
                progressCaracteristicas.PosicionActual = panel_actual + 1
                Comprobar_lbl_siguiente_y_anterior()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Only the P03_01 information control receives the loaded tooltip text.
    ''' </summary>
    Private Sub Cargar_mensages_tooltip()
        Dim txt As String
        Dim txt_ir As String
        txt = cargar_mensaxe("texto_tooltip_control_informacion", idiomaToInt)
        txt_ir = cargar_mensaxe("texto_tooltip_control_ir_a", idiomaToInt)
        Control_informacion_P03_01._txt_tooltip = txt
    End Sub


    ''' <summary>
    ''' CheckedChanged fires both when the radio is checked and when it is cleared, so the section
    ''' layout is redone on every change of the answer.
    ''' </summary>
    Private Sub Radio_P03_01_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P03_01_Si.CheckedChanged
        Colocacion_seccion_DB_HS_1()
    End Sub

    
#Region "Campos, botons e informe dos elementos"
    ''' <summary>
    ''' These are base names of embedded RTF resources; the language-specific extension is appended
    ''' before loading.
    ''' </summary>
    Private Const RTF_P01 As String = "DB_HS_P01"
    Private Const RTF_P02 As String = "DB_HS_P02"
    Private Const RTF_P05_02_01 As String = "DB_HS_P05_02_01"
    Private Const RTF_P05_02_02 As String = "DB_HS_P05_02_02"
    Private Const RTF_P06_02_01 As String = "DB_HS_P06_02_01"
    Private Const RTF_P06_03_01 As String = "DB_HS_P06_03_01"
    Private Const RTF_P06_03_02 As String = "DB_HS_P06_03_02"
    Private Const RTF_P06_04_01 As String = "DB_HS_P06_04_01"
    Private Const RTF_P06_09_01 As String = "DB_HS_P06_09_01"
    Private Const RTF_P22_01_01 As String = "DB_HS_P22_01_01"
    Private Const RTF_P24_01 As String = "DB_HS_P24_01"
    Private Const RTF_P35_01 As String = "DB_HS_P35_01"
    Private Const RTF_P38_02 As String = "DB_HS_P38_02"

    Public Es_de_aplicacion As Boolean
    Private _num_sotos As Integer
    Private _Visualizar As Boolean
    Private acceso_bd As Acceso_datos.Acceso_datos
    Private funciones_recursos As Funciones_Instalaciones
    Private func As funciones.funciones

    ''' <summary>
    ''' The status window is created and shown before the work starts, and Sub_Grabando_datos closes
    ''' it in every case.
    ''' </summary>
    Private Sub Grabando_datos()
        F = New controles.Form_Mensaxe_Estado(controles.Form_Mensaxe_Estado.Tipo_mensaxe.A2_Grabando)
        F.Show()
        Sub_Grabando_datos()
    End Sub

    ''' <summary>
    ''' Uses the same pattern with the finishing message, then hands over to Sub_Rematando_datos.
    ''' </summary>
    Private Sub Rematando_datos()
        F = New controles.Form_Mensaxe_Estado(controles.Form_Mensaxe_Estado.Tipo_mensaxe.A0_Finalizando)
        F.Show()
        Sub_Rematando_datos()
    End Sub

    ''' <summary>
    ''' Kept so that the next Visualizar click closes the previous viewer before opening a new one.
    ''' </summary>
    Private form_visualizadorRTF As VisualizadorRTF.visualizadorRTF

    Private Sub btn_Visualizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Visualizar.Click
        F = New controles.Form_Mensaxe_Estado(controles.Form_Mensaxe_Estado.Tipo_mensaxe.A1_Visualizando)
        F.Show()
        Sub_Visualizando_datos()
        If Not form_visualizadorRTF Is Nothing Then form_visualizadorRTF.Close()
        ' The path is built from the directory and file entries that the catalog connection
        ' returns for this form and language, with _gen.rtf appended, the same suffix xerar_rtf
        ' gives its output.
        form_visualizadorRTF = funciones.clase_xml.visualizar_rtf(Me, _ruta_proxecto & funciones.funciones.get_directorio_rtf(Id_Form, idiomaToInt, _conexionCat, "documentos") & IO.Path.DirectorySeparatorChar & funciones.funciones.get_fichero_rtf(Id_Form, idiomaToInt, _conexionCat, "documentos") & "_gen.rtf")
    End Sub

    ''' <summary>
    ''' When the form closes with unsaved changes, the data and state 1 are saved, but the RTF is
    ''' not regenerated.
    ''' </summary>
    Private Sub Form_Codigo_Tecnico_DB_HS_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        If modificado Then
            grabar_datos()
            grabar_estado()
        End If
    End Sub

    ' Each wall, floor and facade goes into the report with its data and the solutions it calls for.
    Private Function Xerar_XML_muros() As String
        Dim texto As String = ""
        Dim ms As Tipos_de_datos.Estructuras.Item_muros = Control_muros.Muros
        ' A Nothing list gives an empty string. An empty list does too, because the wrapper is
        ' added only when at least one wall was written.
        If ms.Muros Is Nothing Then Return ""
        For Each m As Tipos_de_datos.Estructuras.Item_muro In ms.Muros
            ' Every field goes through pasar_texto_a_texto_xml_rtf before it is placed between its
            ' tags.
            texto &= "<muro><nome>" & pasar_texto_a_texto_xml_rtf(m.Nome_muro) & "</nome>" & _
                "<tipo>" & pasar_texto_a_texto_xml_rtf(m.sTipo_de_muro) & "</tipo>" & _
                "<impermeabilizacion>" & pasar_texto_a_texto_xml_rtf(m.sTipo_impermeabilizacion_muro) & "</impermeabilizacion>" & _
                "<presencia_auga>" & pasar_texto_a_texto_xml_rtf(m.sPresencia_de_auga) & "</presencia_auga>" & _
                "<coeficiente_permeabilidade>" & pasar_texto_a_texto_xml_rtf(m.sCoeficiente_permeabilidade) & "</coeficiente_permeabilidade>" & _
                "<grao_impermeabilidade>" & pasar_texto_a_texto_xml_rtf(m.sGrado_impermeabilidade_muro) & "</grao_impermeabilidade>" & _
                "<condicions>" & pasar_texto_a_texto_xml_rtf(m.sCondicions_do_muro) & "</condicions></muro>"
        Next
        ' The labels block sits before the items inside the wrapper. etiquetas_xml builds it from
        ' the db_hs_muro_ prefix and the same field names used as item tags, in the same order.
        If texto <> "" Then texto = "<db_hs_muros><etiquetas>" & etiquetas_xml("db_hs_muro_", idiomaToInt, "textos_xml_db_hs", "nome", "tipo", "impermeabilizacion", "presencia_auga", "coeficiente_permeabilidade", "grao_impermeabilidade", "condicions") & "</etiquetas>" & texto & "</db_hs_muros>"
        Return texto
    End Function

    ''' <summary>
    ''' Uses the same scheme as Xerar_XML_muros for floors, with their own fields. A Nothing or
    ''' empty list gives an empty string.
    ''' </summary>
    Private Function Xerar_XML_solos() As String
        Dim texto As String = ""
        Dim ss As Tipos_de_datos.Estructuras.Item_solos = Control_solos.solos
        If ss.Solos Is Nothing Then Return ""
        For Each s As Tipos_de_datos.Estructuras.Item_solo In ss.Solos
            texto &= "<solo><nome>" & pasar_texto_a_texto_xml_rtf(s.Nome_solo) & "</nome>" & _
                "<tipo_muro>" & pasar_texto_a_texto_xml_rtf(s.sTipo_de_muro) & "</tipo_muro>" & _
                "<tipo_solo>" & pasar_texto_a_texto_xml_rtf(s.sTipo_de_solo) & "</tipo_solo>" & _
                "<intervencion_terreo>" & pasar_texto_a_texto_xml_rtf(s.sTipo_intervencion_no_terreo) & "</intervencion_terreo>" & _
                "<presencia_auga>" & pasar_texto_a_texto_xml_rtf(s.sPresencia_de_auga) & "</presencia_auga>" & _
                "<coeficiente_permeabilidade>" & pasar_texto_a_texto_xml_rtf(s.sCoeficiente_permeabilidade) & "</coeficiente_permeabilidade>" & _
                "<grao_impermeabilidade>" & pasar_texto_a_texto_xml_rtf(s.sGrado_impermeabilidade_muro) & "</grao_impermeabilidade>" & _
                "<condicions>" & pasar_texto_a_texto_xml_rtf(s.sCondicions_do_solo) & "</condicions></solo>"
        Next
        If texto <> "" Then texto = "<db_hs_solos><etiquetas>" & etiquetas_xml("db_hs_solo_", idiomaToInt, "textos_xml_db_hs", "nome", "tipo_muro", "tipo_solo", "intervencion_terreo", "presencia_auga", "coeficiente_permeabilidade", "grao_impermeabilidade", "condicions") & "</etiquetas>" & texto & "</db_hs_solos>"
        Return texto
    End Function

    ''' <summary>
    ''' Uses the same scheme for facades. A Nothing or empty list gives an empty string, and every
    ''' field is converted before it is placed between its tags.
    ''' </summary>
    Private Function Xerar_XML_fachadas() As String
        Dim texto As String = ""
        Dim fs As Tipos_de_datos.Estructuras.Item_fachadas = control_fachadas.Fachadas
        If fs.Fachadas Is Nothing Then Return ""
        For Each f As Tipos_de_datos.Estructuras.Item_fachada In fs.Fachadas
            texto &= "<fachada><nome>" & pasar_texto_a_texto_xml_rtf(f.Nome_fachada) & "</nome>" & _
                "<zona_pluviometrica>" & pasar_texto_a_texto_xml_rtf(f.sZona_pluviometrica) & "</zona_pluviometrica>" & _
                "<clase_entorno>" & pasar_texto_a_texto_xml_rtf(f.sClase_de_entorno) & "</clase_entorno>" & _
                "<grao_exposicion_vento>" & pasar_texto_a_texto_xml_rtf(f.sGrao_de_exposicion_ao_vento) & "</grao_exposicion_vento>" & _
                "<grao_impermeabilidade>" & pasar_texto_a_texto_xml_rtf(f.sGrao_de_impermeabilidade) & "</grao_impermeabilidade>" & _
                "<condicions>" & pasar_texto_a_texto_xml_rtf(f.sCondicions_da_solucion_da_fachada) & "</condicions></fachada>"
        Next
        ' The label names list the same six fields as the item tags, in the same order, under the
        ' db_hs_fachada_ prefix.
        If texto <> "" Then texto = "<db_hs_fachadas><etiquetas>" & etiquetas_xml("db_hs_fachada_", idiomaToInt, "textos_xml_db_hs", "nome", "zona_pluviometrica", "clase_entorno", "grao_exposicion_vento", "grao_impermeabilidade", "condicions") & "</etiquetas>" & texto & "</db_hs_fachadas>"
        Return texto
    End Function
#End Region
End Class
