' Turns the answers on the DB HS4 form into the XML text for report subsection 3, returned as one
' string for a caller to place inside a larger document. Xerar_XML_HS4_3 reads the Checked state
' of the form's radio buttons and check boxes. For each answer that applies, it looks up a text
' with leer_arquivo_resx in the language given by idiomaToInt and wraps it in a tag. The work runs
' in two passes over local Boolean flags: the question blocks append paragraphs and raise flags,
' then a closing pass turns the raised flags into heading elements. No state survives between
' calls, so every call rebuilds the string from the current control states. Xerar_XML_HS4_2 in the
' other part of this class appends the same section 3 heading and the same two supply paragraphs,
' under identical conditions.
Imports System.Data.SqlClient
Imports Acceso_a_datos.Gestor_Formularios
Imports formularios.Cache_datos_Formularios
Imports formularios.forms_comunes.Cargador_formularios
Imports Tipos_de_datos
Imports Acceso_a_datos
Imports formularios
Imports Mapas
Imports Acceso_a_datos.depuracion_datos

Partial Public Class Form_Codigo_Tecnico_DB_HS_S4
    Inherits formulario_resx.form_resx

#Region "Xerador XML"

    ''' <summary>
    ''' Builds subsection 3 of the DB HS4 part of the report as a flat run of XML elements with no
    ''' enclosing root element. Every text comes from the resource set "Textos_xml_DB_HS4" in the
    ''' language chosen by idiomaToInt. Paragraphs are written first, in question order. The
    ''' headings for optional subsections are appended only after every answer has been read,
    ''' because only then is it known whether a subsection has content. As a result, the order of
    ''' elements in the returned string does not follow the section numbering. If nothing is ticked,
    ''' the result still holds the headings for 3, 3.2, 3.2.1 and 3.2.2 and no paragraphs.
    ''' </summary>
    Private Function Xerar_XML_HS4_3() As String
        ' txt starts as Nothing. The & operator treats Nothing as an empty string, so the first
        ' append needs no initial value.
        Dim txt As String
        Dim mostrarSeccion_CargaFuego As Boolean = True
        ' Raised by either P13_02 option and read once, near the end of the heading pass. No block
        ' resets a flag to False, so one qualifying answer is enough to keep its heading.
        Dim mostrarSeccion_3_1 As Boolean = False
        Dim mostrarSeccion_3_2_Titulo As Boolean = True
        Dim mostrarSeccion_3_2_1_Titulo As Boolean = True
        ' Raised only by P15_01, or by P15_02 together with its follow-up. Both sit inside the
        ' P14_01 Yes branch, so with P14_01 at No this heading cannot appear.
        Dim mostrarSeccion_3_2_1_1_Titulo As Boolean = False
        ' Raised by the P17_01 follow-ups and by P18, P19, P20, P21, P22 and P23. All of them sit
        ' inside the P14_01 Yes branch.
        Dim mostrarSeccion_3_2_1_2_Titulo As Boolean = False
        ' Comes from P18_01, or from P18_02, which is read only while P17_01 is Yes.
        Dim mostrarSeccion_3_2_1_2_1_Titulo As Boolean = False
        ' Comes from P19_01 to P19_04, or from P19_05, which is read only while P17_01 is Yes.
        Dim mostrarSeccion_3_2_1_2_2_Titulo As Boolean = False
        ' Comes only from the three follow-ups of P17_01.
        Dim mostrarSeccion_3_2_1_2_3_Titulo As Boolean = False
        ' Comes from P20_01 alone, or from P20_02 together with its follow-up.
        Dim mostrarSeccion_3_2_1_2_4_Titulo As Boolean = False
        ' Comes from P21_01 to P21_04. The middle two also need their follow-ups.
        Dim mostrarSeccion_3_2_1_2_5_Titulo As Boolean = False
        ' Comes from any of P22_01 to P22_04.
        Dim mostrarSeccion_3_2_1_2_6_Titulo As Boolean = False
        ' Comes from any of P23_01 to P23_03.
        Dim mostrarSeccion_3_2_1_2_7_Titulo As Boolean = False
        ' Comes only from P24_01.
        Dim mostrarSeccion_3_2_1_3_Titulo As Boolean = False
        ' Comes only from P25_01 together with its follow-up.
        Dim mostrarSeccion_3_2_1_4_Titulo As Boolean = False
        ' Raised whenever P14_01 is Yes and either P25_02 or P28_01 is anything but Yes, because
        ' their Else branches set it unconditionally. With both at Yes, it depends on their
        ' follow-ups and on the P26 and P27 answers.
        Dim mostrarSeccion_3_2_1_5_Titulo As Boolean = False
        Dim mostrarSeccion_3_2_1_5_1_Titulo As Boolean = False
        Dim mostrarSeccion_3_2_1_5_2_Titulo As Boolean = False
        ' Raised only inside the P29_01 Yes branch, which also holds P30 and P31.
        Dim mostrarSeccion_3_2_1_6_Titulo As Boolean = False
        ' Comes from the first P29_01 follow-up.
        Dim mostrarSeccion_3_2_1_6_1_Titulo As Boolean = False
        ' Comes from the second P29_01 follow-up.
        Dim mostrarSeccion_3_2_1_6_2_Titulo As Boolean = False
        ' Comes from the third P29_01 follow-up and from P30_01 and P30_02.
        Dim mostrarSeccion_3_2_1_6_3_Titulo As Boolean = False
        ' Comes from P30_03 and P30_04.
        Dim mostrarSeccion_3_2_1_6_4_Titulo As Boolean = False
        ' Comes from the P31 answers: A, B and P31_02 to P31_04.
        Dim mostrarSeccion_3_2_1_6_5_Titulo As Boolean = False
        Dim mostrarSeccion_3_2_2_Titulo As Boolean = True
        ' Raised only inside the P32_01 Yes branch, by P32_01's follow-ups and by P33, P34, P35
        ' and P36.
        Dim mostrarSeccion_3_2_2_1_Titulo As Boolean = False
        ' Raised only by P37_01 to P37_03, inside the P32_01 Yes branch.
        Dim mostrarSeccion_3_2_2_2_Titulo As Boolean = False
        ' Parent of the six 3.3.x flags below. Each block in 3.3 raises it together with its own
        ' child flag.
        Dim mostrarSeccion_3_3_Titulo As Boolean = False
        ' Raised by the P38 answers.
        Dim mostrarSeccion_3_3_1_Titulo As Boolean = False
        ' Raised by the P39 answers.
        Dim mostrarSeccion_3_3_2_Titulo As Boolean = False
        ' Raised only by P40_01.
        Dim mostrarSeccion_3_3_3_Titulo As Boolean = False
        ' Raised by P41_01 and by the P41_02 branches.
        Dim mostrarSeccion_3_3_4_Titulo As Boolean = False
        ' Raised by P42_01 and by P42_02 with its follow-up.
        Dim mostrarSeccion_3_3_5_Titulo As Boolean = False
        ' Raised by the P43 answers and check boxes.
        Dim mostrarSeccion_3_3_6_Titulo As Boolean = False
        ' Raised by P44_01 to P44_05. The last of these also needs its follow-up.
        Dim mostrarSeccion_3_4_Titulo As Boolean = False
        ' Raised by P45_01, or by P45_02 together with its follow-up.
        Dim mostrarSeccion_3_5_Titulo As Boolean = False
        ' Raised only when P46_01 or P46_02 is Yes together with its follow-up.
        Dim mostrarSeccion_3_6_Titulo As Boolean = False
        ' The heading for section 3 is always written. Headings are not passed through
        ' funciones.pasar_texto_a_texto_xml_rtf, so their resource text goes between the tags
        ' exactly as read.
        txt = txt & "<db_hs_s4_3_titulo>" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_titulo", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_3_titulo>"

        ' The Unica and Multiple paths are tested separately. If both pass, both paragraphs are
        ' written.
        If Radio_P13_01_Unica.Checked = True And Radio_P13_01_Unica_01_Si.Checked = True Then
            ' Paragraph text is passed through funciones.pasar_texto_a_texto_xml_rtf before it is
            ' placed between the tags. Headings skip this step, so a text moved between a heading
            ' key and a paragraph key is treated differently.
            txt = txt & "<db_hs_s4_3_01>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_01", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_3_01>"
        End If
        ' VB's And evaluates both Checked reads even when the first is False. Reading Checked has
        ' no side effect, so the outcome equals a short-circuit test.
        If Radio_P13_01_Multiple.Checked = True And Radio_P13_01_Multiple_01_Si.Checked = True Then
            txt = txt & "<db_hs_s4_3_02>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_02", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_3_02>"
        End If
        ' Either 3.1 answer sets the flag. The 3.1 heading itself is appended in the heading pass
        ' near the end.
        If Radio_P13_02_a.Checked = True Then
            ' The flag and the paragraph are set in the same branch. The 3.1 heading therefore
            ' appears exactly when at least one of its two paragraphs was written.
            mostrarSeccion_3_1 = True
            txt = txt & "<db_hs_s4_3_1_01>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_1_01", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_3_1_01>"
        End If
        ' This is not an Else of option a. If both a and b report Checked, both paragraphs are
        ' written, a first.
        If Radio_P13_02_b.Checked = True Then
            mostrarSeccion_3_1 = True
            txt = txt & "<db_hs_s4_3_1_02>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_1_02", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_3_1_02>"
        End If

        ' The 3.2 and 3.2.1 headings are written unconditionally, even when no paragraph of theirs
        ' follows.
        txt = txt & "<db_hs_s4_3_2_titulo>" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_2_titulo", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_3_2_titulo>"
        ' Both fixed headings come before the P14_01 branch, so the 3.2.1 heading precedes either
        ' its No paragraph or its Yes paragraphs. Its sub-headings are only appended in the
        ' heading pass at the end.
        txt = txt & "<db_hs_s4_3_2_1_titulo>" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_2_1_titulo", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_3_2_1_titulo>"


        ' Every block that can raise a 3.2.1.x flag sits inside this Yes branch. With P14_01 at No
        ' or unanswered, the heading pass writes none of the 3.2.1.x headings, even if answers
        ' further down the form are still ticked.
        If Radio_P14_01_Si.Checked = True Then
            If Radio_P15_01_Si.Checked = True Then
                mostrarSeccion_3_2_1_1_Titulo = True
                txt = txt & "<db_hs_s4_3_2_1_1_01>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_2_1_1_01", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_3_2_1_1_01>"
            End If
            ' A follow-up answer counts only while its parent answer is Yes. A follow-up left
            ' ticked under a different parent answer is ignored. The same "parent And follow-up"
            ' test recurs throughout the method.
            If Radio_P15_02_Si.Checked = True And Radio_P15_02_Si_si.Checked = True Then
                mostrarSeccion_3_2_1_1_Titulo = True
                txt = txt & "<db_hs_s4_3_2_1_1_02>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_2_1_1_02", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_3_2_1_1_02>"
            End If

            ' P17_01 gates its own three follow-ups and also P18_02 and P19_05. Their siblings
            ' P18_01 and P19_01 to P19_04 further down are read whatever P17_01 says. Moving a
            ' block across this block's End If changes which answers count.
            If Radio_P17_01_Si.Checked = True Then
                ' The three follow-ups are tested independently. Any mix of them writes that many
                ' 3.2.1.2.3 paragraphs, in the order 01, 02, 03.
                If Radio_P17_01_Si_01_Si.Checked = True Then
                    mostrarSeccion_3_2_1_2_Titulo = True
                    mostrarSeccion_3_2_1_2_3_Titulo = True
                    txt = txt & "<db_hs_s4_3_2_1_2_3_01>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_2_1_2_3_01", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_3_2_1_2_3_01>"
                End If
                If Radio_P17_01_Si_02_Si.Checked = True Then
                    mostrarSeccion_3_2_1_2_Titulo = True
                    mostrarSeccion_3_2_1_2_3_Titulo = True
                    txt = txt & "<db_hs_s4_3_2_1_2_3_02>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_2_1_2_3_02", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_3_2_1_2_3_02>"
                End If
                If Radio_P17_01_Si_03_Si.Checked = True Then
                    mostrarSeccion_3_2_1_2_Titulo = True
                    mostrarSeccion_3_2_1_2_3_Titulo = True
                    txt = txt & "<db_hs_s4_3_2_1_2_3_03>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_2_1_2_3_03", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_3_2_1_2_3_03>"
                End If

                ' P18_02 writes paragraph 2_1_02 here, before P18_01 writes 2_1_01 further down.
                ' With both at Yes, the 02 element therefore precedes the 01 element in the
                ' output.
                If Radio_P18_02_Si.Checked = True Then
                    mostrarSeccion_3_2_1_2_Titulo = True
                    mostrarSeccion_3_2_1_2_1_Titulo = True
                    txt = txt & "<db_hs_s4_3_2_1_2_1_02>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_2_1_2_1_02", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_3_2_1_2_1_02>"
                End If
                ' As with P18_02, when P19_05 and any of P19_01 to P19_04 all pass, paragraph
                ' 2_2_05 lands ahead of 2_2_01 to 2_2_04.
                If Radio_P19_05_Si.Checked = True Then
                    mostrarSeccion_3_2_1_2_Titulo = True
                    mostrarSeccion_3_2_1_2_2_Titulo = True
                    txt = txt & "<db_hs_s4_3_2_1_2_2_05>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_2_1_2_2_05", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_3_2_1_2_2_05>"
                End If
            End If

            ' Read whenever P14_01 is Yes, whatever P17_01 says.
            If Radio_P18_01_Si.Checked = True Then
                mostrarSeccion_3_2_1_2_Titulo = True
                mostrarSeccion_3_2_1_2_1_Titulo = True
                txt = txt & "<db_hs_s4_3_2_1_2_1_01>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_2_1_2_1_01", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_3_2_1_2_1_01>"
            End If

            ' P19_01 to P19_04 each add one 3.2.1.2.2 paragraph, with the tag number matching the
            ' question number.
            If Radio_P19_01_Si.Checked = True Then
                mostrarSeccion_3_2_1_2_Titulo = True
                mostrarSeccion_3_2_1_2_2_Titulo = True
                txt = txt & "<db_hs_s4_3_2_1_2_2_01>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_2_1_2_2_01", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_3_2_1_2_2_01>"
            End If
            If Radio_P19_02_Si.Checked = True Then
                mostrarSeccion_3_2_1_2_Titulo = True
                mostrarSeccion_3_2_1_2_2_Titulo = True
                txt = txt & "<db_hs_s4_3_2_1_2_2_02>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_2_1_2_2_02", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_3_2_1_2_2_02>"
            End If
            If Radio_P19_03_Si.Checked = True Then
                mostrarSeccion_3_2_1_2_Titulo = True
                mostrarSeccion_3_2_1_2_2_Titulo = True
                txt = txt & "<db_hs_s4_3_2_1_2_2_03>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_2_1_2_2_03", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_3_2_1_2_2_03>"
            End If

            If Radio_P19_04_Si.Checked = True Then
                mostrarSeccion_3_2_1_2_Titulo = True
                mostrarSeccion_3_2_1_2_2_Titulo = True
                txt = txt & "<db_hs_s4_3_2_1_2_2_04>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_2_1_2_2_04", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_3_2_1_2_2_04>"
            End If

            ' P20_01 needs no follow-up. P20_02 below needs one.
            If Radio_P20_01_Si.Checked = True Then
                mostrarSeccion_3_2_1_2_Titulo = True
                mostrarSeccion_3_2_1_2_4_Titulo = True
                txt = txt & "<db_hs_s4_3_2_1_2_4_01>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_2_1_2_4_01", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_3_2_1_2_4_01>"
            End If
            If Radio_P20_02_Si.Checked = True And Radio_P20_02_Si_01_Si.Checked = True Then
                mostrarSeccion_3_2_1_2_Titulo = True
                mostrarSeccion_3_2_1_2_4_Titulo = True
                txt = txt & "<db_hs_s4_3_2_1_2_4_02>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_2_1_2_4_02", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_3_2_1_2_4_02>"
            End If

            ' P21_01 and P21_04 stand alone, while P21_02 and P21_03 also need their follow-ups.
            ' All four feed 3.2.1.2.5.
            If Radio_P21_01_Si.Checked = True Then
                mostrarSeccion_3_2_1_2_Titulo = True
                mostrarSeccion_3_2_1_2_5_Titulo = True
                txt = txt & "<db_hs_s4_3_2_1_2_5_01>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_2_1_2_5_01", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_3_2_1_2_5_01>"
            End If
            If Radio_P21_02_Si.Checked = True And Radio_P21_02_Si_01_Si.Checked = True Then
                mostrarSeccion_3_2_1_2_Titulo = True
                mostrarSeccion_3_2_1_2_5_Titulo = True
                txt = txt & "<db_hs_s4_3_2_1_2_5_02>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_2_1_2_5_02", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_3_2_1_2_5_02>"
            End If
            If Radio_P21_03_Si.Checked = True And Radio_P21_03_Si_01_Si.Checked = True Then
                mostrarSeccion_3_2_1_2_Titulo = True
                mostrarSeccion_3_2_1_2_5_Titulo = True
                txt = txt & "<db_hs_s4_3_2_1_2_5_03>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_2_1_2_5_03", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_3_2_1_2_5_03>"
            End If

            If Radio_P21_04_Si.Checked = True Then
                mostrarSeccion_3_2_1_2_Titulo = True
                mostrarSeccion_3_2_1_2_5_Titulo = True
                txt = txt & "<db_hs_s4_3_2_1_2_5_04>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_2_1_2_5_04", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_3_2_1_2_5_04>"
            End If

            ' The four P22 answers are independent, and each adds its own 3.2.1.2.6 paragraph.
            If Radio_P22_01_Si.Checked = True Then
                mostrarSeccion_3_2_1_2_Titulo = True
                mostrarSeccion_3_2_1_2_6_Titulo = True
                txt = txt & "<db_hs_s4_3_2_1_2_6_01>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_2_1_2_6_01", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_3_2_1_2_6_01>"
            End If
            If Radio_P22_02_Si.Checked = True Then
                mostrarSeccion_3_2_1_2_Titulo = True
                mostrarSeccion_3_2_1_2_6_Titulo = True
                txt = txt & "<db_hs_s4_3_2_1_2_6_02>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_2_1_2_6_02", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_3_2_1_2_6_02>"
            End If
            If Radio_P22_03_Si.Checked = True Then
                mostrarSeccion_3_2_1_2_Titulo = True
                mostrarSeccion_3_2_1_2_6_Titulo = True
                txt = txt & "<db_hs_s4_3_2_1_2_6_03>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_2_1_2_6_03", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_3_2_1_2_6_03>"
            End If
            If Radio_P22_04_Si.Checked = True Then
                mostrarSeccion_3_2_1_2_Titulo = True
                mostrarSeccion_3_2_1_2_6_Titulo = True
                txt = txt & "<db_hs_s4_3_2_1_2_6_04>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_2_1_2_6_04", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_3_2_1_2_6_04>"
            End If

            ' The three P23 answers are independent and feed 3.2.1.2.7.
            If Radio_P23_01_Si.Checked = True Then
                mostrarSeccion_3_2_1_2_Titulo = True
                mostrarSeccion_3_2_1_2_7_Titulo = True
                txt = txt & "<db_hs_s4_3_2_1_2_7_01>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_2_1_2_7_01", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_3_2_1_2_7_01>"
            End If
            If Radio_P23_02_Si.Checked = True Then
                mostrarSeccion_3_2_1_2_Titulo = True
                mostrarSeccion_3_2_1_2_7_Titulo = True
                txt = txt & "<db_hs_s4_3_2_1_2_7_02>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_2_1_2_7_02", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_3_2_1_2_7_02>"
            End If

            If Radio_P23_03_Si.Checked = True Then
                mostrarSeccion_3_2_1_2_Titulo = True
                mostrarSeccion_3_2_1_2_7_Titulo = True
                txt = txt & "<db_hs_s4_3_2_1_2_7_03>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_2_1_2_7_03", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_3_2_1_2_7_03>"
            End If

            If Radio_P24_01_Si.Checked = True Then
                mostrarSeccion_3_2_1_3_Titulo = True
                txt = txt & "<db_hs_s4_3_2_1_3_01>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_2_1_3_01", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_3_2_1_3_01>"
            End If

            ' The same holds for 3.2.1.4. Its heading appears only alongside this paragraph.
            If Radio_P25_01_Si.Checked = True And Radio_P25_01_Si_01_Si.Checked = True Then
                mostrarSeccion_3_2_1_4_Titulo = True
                txt = txt & "<db_hs_s4_3_2_1_4_01>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_2_1_4_01", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_3_2_1_4_01>"
            End If

            ' Only the Yes answer of P25_02 is tested. The Else branch runs for No and also when
            ' neither answer is ticked. It writes resource 5_1_04 under the tag
            ' db_hs_s4_3_2_1_5_1_01, the same tag the Yes path uses for resource 5_1_01. The
            ' If/Else lets only one of the two through.
            If Radio_P25_02_Si.Checked = True Then
                ' With P25_02 at Yes but this follow-up not Yes, no 5_1_01 element is written. The
                ' 3.2.1.5.1 heading can still come from the P26 boxes or from P27.
                If Radio_P25_02_Si_01_Si.Checked = True Then
                    mostrarSeccion_3_2_1_5_Titulo = True
                    mostrarSeccion_3_2_1_5_1_Titulo = True
                    txt = txt & "<db_hs_s4_3_2_1_5_1_01>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_2_1_5_1_01", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_3_2_1_5_1_01>"
                End If
                ' Check boxes P26_01 and P26_02 pick one of three texts for the single tag
                ' db_hs_s4_3_2_1_5_1_02. Both ticked gives resource _02_03, only P26_01 gives
                ' _02_01, only P26_02 gives _02_02, and neither writes nothing. The combined case
                ' must be tested first, since each single-box branch would also match it.
                If Ckb_P26_01.Checked = True And Ckb_P26_02.Checked = True Then
                    mostrarSeccion_3_2_1_5_Titulo = True
                    mostrarSeccion_3_2_1_5_1_Titulo = True
                    txt = txt & "<db_hs_s4_3_2_1_5_1_02>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_2_1_5_1_02_03", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_3_2_1_5_1_02>"
                Else
                    ' Reached only when the two boxes are not both ticked, so True here means
                    ' P26_01 alone.
                    If Ckb_P26_01.Checked = True Then
                        mostrarSeccion_3_2_1_5_Titulo = True
                        mostrarSeccion_3_2_1_5_1_Titulo = True
                        txt = txt & "<db_hs_s4_3_2_1_5_1_02>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_2_1_5_1_02_01", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_3_2_1_5_1_02>"
                    Else
                        ' Reached only when P26_01 is clear, so True here means P26_02 alone.
                        If Ckb_P26_02.Checked = True Then
                            mostrarSeccion_3_2_1_5_Titulo = True
                            mostrarSeccion_3_2_1_5_1_Titulo = True
                            txt = txt & "<db_hs_s4_3_2_1_5_1_02>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_2_1_5_1_02_02", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_3_2_1_5_1_02>"
                        End If
                    End If
                End If
                ' P27_01 is read only while P25_02 is Yes. Together with its follow-up, it writes
                ' paragraph 5_1_03.
                If Radio_P27_01_Si.Checked = True And Radio_P27_01_Si_01_Si.Checked = True Then
                    mostrarSeccion_3_2_1_5_Titulo = True
                    mostrarSeccion_3_2_1_5_1_Titulo = True
                    txt = txt & "<db_hs_s4_3_2_1_5_1_03>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_2_1_5_1_03", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_3_2_1_5_1_03>"
                End If

            Else
                mostrarSeccion_3_2_1_5_Titulo = True
                mostrarSeccion_3_2_1_5_1_Titulo = True
                txt = txt & "<db_hs_s4_3_2_1_5_1_01>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_2_1_5_1_04", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_3_2_1_5_1_01>"
            End If



            ' Same pattern as P25_02. Anything but Yes, including no answer at all, writes
            ' resource 5_2_03 under the tag db_hs_s4_3_2_1_5_2_01. The Yes path shares that tag
            ' with resource 5_2_01.
            If Radio_P28_01_Si.Checked = True Then
                ' With P28_01 at Yes, its first follow-up writes 5_2_01 using its own key 5_2_01.
                If Radio_P28_01_Si_01_Si.Checked = True Then
                    mostrarSeccion_3_2_1_5_Titulo = True
                    mostrarSeccion_3_2_1_5_2_Titulo = True
                    txt = txt & "<db_hs_s4_3_2_1_5_2_01>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_2_1_5_2_01", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_3_2_1_5_2_01>"
                End If
                ' The second follow-up has a follow-up of its own, and both must be Yes.
                If Radio_P28_01_Si_02_Si.Checked = True And Radio_P28_01_Si_02_Si_01_Si.Checked = True Then
                    mostrarSeccion_3_2_1_5_Titulo = True
                    mostrarSeccion_3_2_1_5_2_Titulo = True
                    txt = txt & "<db_hs_s4_3_2_1_5_2_02>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_2_1_5_2_02", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_3_2_1_5_2_02>"
                End If

            Else
                mostrarSeccion_3_2_1_5_Titulo = True
                mostrarSeccion_3_2_1_5_2_Titulo = True
                txt = txt & "<db_hs_s4_3_2_1_5_2_01>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_2_1_5_2_03", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_3_2_1_5_2_01>"
            End If

            If Radio_P29_01_Si.Checked = True Then
                ' Each of the three follow-ups opens a different subsection: 3.2.1.6.1, then
                ' 3.2.1.6.2, then 3.2.1.6.3.
                If Radio_P29_01_Si_01_Si.Checked = True Then
                    mostrarSeccion_3_2_1_6_Titulo = True
                    mostrarSeccion_3_2_1_6_1_Titulo = True
                    txt = txt & "<db_hs_s4_3_2_1_6_1_01>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_2_1_6_1_01", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_3_2_1_6_1_01>"
                End If
                If Radio_P29_01_Si_02_Si.Checked = True Then
                    mostrarSeccion_3_2_1_6_Titulo = True
                    mostrarSeccion_3_2_1_6_2_Titulo = True
                    txt = txt & "<db_hs_s4_3_2_1_6_2_01>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_2_1_6_2_01", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_3_2_1_6_2_01>"
                End If
                If Radio_P29_01_Si_03_Si.Checked = True Then
                    mostrarSeccion_3_2_1_6_Titulo = True
                    mostrarSeccion_3_2_1_6_3_Titulo = True
                    txt = txt & "<db_hs_s4_3_2_1_6_3_01>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_2_1_6_3_01", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_3_2_1_6_3_01>"
                End If

                ' P30_01 and P30_02 add to 3.2.1.6.3, the same subsection as the third P29
                ' follow-up. P30_03 and P30_04 add to 3.2.1.6.4.
                If Radio_P30_01_Si.Checked = True Then
                    ' These blocks come after the third P29 follow-up. When all three pass, the
                    ' 3.2.1.6.3 paragraphs appear in the order 01, 02, 03.
                    mostrarSeccion_3_2_1_6_Titulo = True
                    mostrarSeccion_3_2_1_6_3_Titulo = True
                    txt = txt & "<db_hs_s4_3_2_1_6_3_02>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_2_1_6_3_02", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_3_2_1_6_3_02>"
                End If
                If Radio_P30_02_Si.Checked = True Then
                    mostrarSeccion_3_2_1_6_Titulo = True
                    mostrarSeccion_3_2_1_6_3_Titulo = True
                    txt = txt & "<db_hs_s4_3_2_1_6_3_03>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_2_1_6_3_03", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_3_2_1_6_3_03>"
                End If


                ' P30_03 and P30_04 are the only sources of 3.2.1.6.4.
                If Radio_P30_03_Si.Checked = True Then
                    mostrarSeccion_3_2_1_6_Titulo = True
                    mostrarSeccion_3_2_1_6_4_Titulo = True
                    txt = txt & "<db_hs_s4_3_2_1_6_4_01>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_2_1_6_4_01", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_3_2_1_6_4_01>"
                End If
                If Radio_P30_04_Si.Checked = True Then
                    mostrarSeccion_3_2_1_6_Titulo = True
                    mostrarSeccion_3_2_1_6_4_Titulo = True
                    txt = txt & "<db_hs_s4_3_2_1_6_4_02>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_2_1_6_4_02", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_3_2_1_6_4_02>"
                End If

                If Radio_P31_01_A.Checked = True Then
                    mostrarSeccion_3_2_1_6_Titulo = True
                    mostrarSeccion_3_2_1_6_5_Titulo = True
                    txt = txt & "<db_hs_s4_3_2_1_6_5_01>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_2_1_6_5_01", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_3_2_1_6_5_01>"
                End If
                ' P31_01_A and P31_01_B write under the same tag db_hs_s4_3_2_1_6_5_01 with
                ' different resource keys. They are tested independently, so if both are checked
                ' that tag occurs twice.
                If Radio_P31_01_B.Checked = True Then
                    mostrarSeccion_3_2_1_6_Titulo = True
                    mostrarSeccion_3_2_1_6_5_Titulo = True
                    txt = txt & "<db_hs_s4_3_2_1_6_5_01>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_2_1_6_5_02", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_3_2_1_6_5_01>"
                End If

                ' Tags 6_5_02 to 6_5_04 read resource keys 6_5_03 to 6_5_05, one number apart.
                If Radio_P31_02_Si.Checked = True Then
                    mostrarSeccion_3_2_1_6_Titulo = True
                    mostrarSeccion_3_2_1_6_5_Titulo = True
                    txt = txt & "<db_hs_s4_3_2_1_6_5_02>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_2_1_6_5_03", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_3_2_1_6_5_02>"
                End If
                If Radio_P31_03_Si.Checked = True Then
                    mostrarSeccion_3_2_1_6_Titulo = True
                    mostrarSeccion_3_2_1_6_5_Titulo = True
                    txt = txt & "<db_hs_s4_3_2_1_6_5_03>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_2_1_6_5_04", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_3_2_1_6_5_03>"
                End If
                ' Example: with P31_04 at Yes, the element db_hs_s4_3_2_1_6_5_04 carries the text
                ' of key db_hs_s4_3_2_1_6_5_05. A renumbered key must keep this offset.
                If Radio_P31_04_Si.Checked = True Then
                    mostrarSeccion_3_2_1_6_Titulo = True
                    mostrarSeccion_3_2_1_6_5_Titulo = True
                    txt = txt & "<db_hs_s4_3_2_1_6_5_04>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_2_1_6_5_05", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_3_2_1_6_5_04>"
                End If
            End If

        Else
            ' No is tested explicitly here, unlike the Else branches of P25_02 and P28_01. If
            ' P14_01 is unanswered, nothing is written for 3.2.1 beyond its heading.
            If Radio_P14_01_No.Checked = True Then
                ' This paragraph belongs to 3.2.1 itself and raises no flag, so no sub-heading
                ' follows it.
                txt = txt & "<db_hs_s4_3_2_1_01>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_2_1_01", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_3_2_1_01>"
            End If
        End If

        ' Like 3.2.1, the 3.2.2 heading is always written, whatever P32_01 says.
        txt = txt & "<db_hs_s4_3_2_2_titulo>" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_2_2_titulo", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_3_2_2_titulo>"

        ' Every 3.2.2.x flag is raised only inside this Yes branch, the same way P14_01 gates
        ' 3.2.1.
        If Radio_P32_01_Si.Checked = True Then
            ' The first follow-up stands alone. The second needs its own follow-up as well.
            If Radio_P32_01_Si_01_Si.Checked = True Then
                mostrarSeccion_3_2_2_1_Titulo = True
                txt = txt & "<db_hs_s4_3_2_2_1_01>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_2_2_1_01", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_3_2_2_1_01>"
            End If

            If Radio_P32_01_Si_02_Si.Checked = True And Radio_P32_01_Si_02_Si_01_Si.Checked = True Then
                mostrarSeccion_3_2_2_1_Titulo = True
                txt = txt & "<db_hs_s4_3_2_2_1_02>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_2_2_1_02", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_3_2_2_1_02>"
            End If
            ' P33_01 and both P34 answers are nested here, so P34 counts only while P32_01 and
            ' P33_01 are both Yes.
            If Radio_P33_01_Si.Checked = True Then
                If Radio_P33_01_Si_01_Si.Checked = True Then
                    mostrarSeccion_3_2_2_1_Titulo = True
                    txt = txt & "<db_hs_s4_3_2_2_1_03>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_2_2_1_03", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_3_2_2_1_03>"
                End If
                ' A and B are tested as If/Else, so at most one text goes under the tag
                ' db_hs_s4_3_2_2_1_04, and A wins if both are checked. The tag stays _04 while B
                ' reads resource key _05.
                If Radio_P33_01_Si_02_A.Checked = True Then
                    mostrarSeccion_3_2_2_1_Titulo = True
                    txt = txt & "<db_hs_s4_3_2_2_1_04>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_2_2_1_04", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_3_2_2_1_04>"
                Else
                    If Radio_P33_01_Si_02_B.Checked = True Then
                        mostrarSeccion_3_2_2_1_Titulo = True
                        txt = txt & "<db_hs_s4_3_2_2_1_04>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_2_2_1_05", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_3_2_2_1_04>"
                    End If
                End If

                ' Tags and keys stay one apart here: element 05 carries key 06 and element 06
                ' carries key 07. This follows on from B's use of key 05 above.
                If Radio_P34_01_Si.Checked = True Then
                    mostrarSeccion_3_2_2_1_Titulo = True
                    txt = txt & "<db_hs_s4_3_2_2_1_05>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_2_2_1_06", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_3_2_2_1_05>"
                End If
                If Radio_P34_02_Si.Checked = True Then
                    mostrarSeccion_3_2_2_1_Titulo = True
                    txt = txt & "<db_hs_s4_3_2_2_1_06>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_2_2_1_07", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_3_2_2_1_06>"
                End If

            End If

            ' Yes with its follow-up and No with its follow-up produce the same element from the
            ' same resource key _08. The Else keeps it from being written twice.
            If Radio_P35_01_Si.Checked = True And Radio_P35_01_Si_01_Si.Checked = True Then
                mostrarSeccion_3_2_2_1_Titulo = True
                txt = txt & "<db_hs_s4_3_2_2_1_07>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_2_2_1_08", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_3_2_2_1_07>"
            Else
                If Radio_P35_01_No.Checked = True And Radio_P35_01_No_01_Si.Checked = True Then
                    mostrarSeccion_3_2_2_1_Titulo = True
                    txt = txt & "<db_hs_s4_3_2_2_1_07>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_2_2_1_08", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_3_2_2_1_07>"
                End If
            End If

            ' The same offset continues: element 08 carries key 09 and element 09 carries key 10.
            If Radio_P36_01_Si.Checked = True Then
                mostrarSeccion_3_2_2_1_Titulo = True
                txt = txt & "<db_hs_s4_3_2_2_1_08>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_2_2_1_09", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_3_2_2_1_08>"
            End If
            If Radio_P36_02_Si.Checked = True Then
                mostrarSeccion_3_2_2_1_Titulo = True
                txt = txt & "<db_hs_s4_3_2_2_1_09>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_2_2_1_10", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_3_2_2_1_09>"
            End If

            If Radio_P37_01_Si.Checked = True Then
                mostrarSeccion_3_2_2_2_Titulo = True
                txt = txt & "<db_hs_s4_3_2_2_2_01>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_2_2_2_01", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_3_2_2_2_01>"
            End If
            If Radio_P37_02_Si.Checked = True Then
                mostrarSeccion_3_2_2_2_Titulo = True
                txt = txt & "<db_hs_s4_3_2_2_2_02>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_2_2_2_02", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_3_2_2_2_02>"
            End If
            If Radio_P37_03_Si.Checked = True Then
                mostrarSeccion_3_2_2_2_Titulo = True
                txt = txt & "<db_hs_s4_3_2_2_2_03>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_2_2_2_03", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_3_2_2_2_03>"
            End If

        Else
            ' No is tested explicitly. If P32_01 is unanswered, 3.2.2 gets only its heading.
            If Radio_P32_01_No.Checked = True Then
                ' Like the 3.2.1 No paragraph, this one raises no flag.
                txt = txt & "<db_hs_s4_3_2_2_01>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_2_2_01", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_3_2_2_01>"
            End If
        End If

        ' Sections 3.3 to 3.6 do not depend on P14_01 or P32_01. They are read for every set of
        ' answers.
        If Radio_P38_01_Si.Checked = True Then
            ' P38_01 is tested on its Yes button, while P38_02 and P38_03 below are tested on
            ' their No buttons. For those two questions, a No answer is what writes a paragraph.
            mostrarSeccion_3_3_Titulo = True
            mostrarSeccion_3_3_1_Titulo = True
            txt = txt & "<db_hs_s4_3_3_1_01>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_3_1_01", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_3_3_1_01>"
        End If
        If Radio_P38_02_No.Checked = True Then
            mostrarSeccion_3_3_Titulo = True
            mostrarSeccion_3_3_1_Titulo = True
            txt = txt & "<db_hs_s4_3_3_1_02>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_3_1_02", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_3_3_1_02>"
        End If
        If Radio_P38_03_No.Checked = True Then
            mostrarSeccion_3_3_Titulo = True
            mostrarSeccion_3_3_1_Titulo = True
            txt = txt & "<db_hs_s4_3_3_1_03>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_3_1_03", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_3_3_1_03>"
        End If
        ' Unlike the other P38 answers, P38_04 also needs its follow-up.
        If Radio_P38_04_Si.Checked = True And Radio_P38_04_Si_01_Si.Checked = True Then
            mostrarSeccion_3_3_Titulo = True
            mostrarSeccion_3_3_1_Titulo = True
            txt = txt & "<db_hs_s4_3_3_1_04>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_3_1_04", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_3_3_1_04>"
        End If

        ' P39_01 stands alone, while P39_02 needs its follow-up.
        If Radio_P39_01_Si.Checked = True Then
            mostrarSeccion_3_3_Titulo = True
            mostrarSeccion_3_3_2_Titulo = True
            txt = txt & "<db_hs_s4_3_3_2_01>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_3_2_01", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_3_3_2_01>"
        End If
        If Radio_P39_02_Si.Checked = True And Radio_P39_02_Si_01_Si.Checked = True Then
            mostrarSeccion_3_3_Titulo = True
            mostrarSeccion_3_3_2_Titulo = True
            txt = txt & "<db_hs_s4_3_3_2_02>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_3_2_02", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_3_3_2_02>"
        End If

        ' P40_01 is the only source of 3.3.3, so that heading and its paragraph travel together.
        If Radio_P40_01_Si.Checked = True Then
            mostrarSeccion_3_3_Titulo = True
            mostrarSeccion_3_3_3_Titulo = True
            txt = txt & "<db_hs_s4_3_3_3_01>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_3_3_01", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_3_3_3_01>"
        End If

        ' P41_01 writes 3_3_4_01 regardless of P41_02, and both can contribute to 3.3.4.
        If Radio_P41_01_Si.Checked = True Then
            mostrarSeccion_3_3_Titulo = True
            mostrarSeccion_3_3_4_Titulo = True
            txt = txt & "<db_hs_s4_3_3_4_01>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_3_4_01", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_3_3_4_01>"
        End If
        ' The 3.3 and 3.3.4 flags are set before the follow-up is read. So P41_02 Yes writes both
        ' headings even when neither follow-up answer is ticked.
        If Radio_P41_02_Si.Checked = True Then
            mostrarSeccion_3_3_Titulo = True
            mostrarSeccion_3_3_4_Titulo = True
            ' Both follow-up answers write under the tag db_hs_s4_3_3_4_02, with resource keys _02
            ' and _03. The No path below uses the same tag with key _04, so at most one such
            ' element is written.
            If Radio_P41_02_Si_01_Si.Checked = True Then
                txt = txt & "<db_hs_s4_3_3_4_02>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_3_4_02", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_3_3_4_02>"
            Else
                If Radio_P41_02_Si_01_No.Checked = True Then
                    txt = txt & "<db_hs_s4_3_3_4_02>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_3_4_03", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_3_3_4_02>"
                End If
            End If
        Else
            ' Unlike the Yes path, the No path sets the headings only when its follow-up is also
            ' Yes.
            If Radio_P41_02_No.Checked = True And Radio_P41_02_No_01_Si.Checked = True Then
                mostrarSeccion_3_3_Titulo = True
                mostrarSeccion_3_3_4_Titulo = True
                txt = txt & "<db_hs_s4_3_3_4_02>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_3_4_04", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_3_3_4_02>"
            End If
        End If

        ' P42_02 is tested before P42_01. Paragraph 3_3_5_01 therefore comes from the second
        ' question and 3_3_5_02 from the first.
        If Radio_P42_02_Si.Checked = True And Radio_P42_02_Si_01_No.Checked = True Then
            ' Here the follow-up must be No rather than Yes: P42_02 at Yes with its follow-up at
            ' No writes 3_3_5_01.
            mostrarSeccion_3_3_Titulo = True
            mostrarSeccion_3_3_5_Titulo = True
            txt = txt & "<db_hs_s4_3_3_5_01>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_3_5_01", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_3_3_5_01>"
        End If
        ' P42_01 has no follow-up.
        If Radio_P42_01_Si.Checked = True Then
            mostrarSeccion_3_3_Titulo = True
            mostrarSeccion_3_3_5_Titulo = True
            txt = txt & "<db_hs_s4_3_3_5_02>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_3_5_02", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_3_3_5_02>"
        End If

        If Radio_P43_01_Si.Checked = True Then
            ' Check boxes P43_01 and P43_02 share the lead paragraph 3_3_6_01. P43_01 adds
            ' 3_3_6_02 and P43_02 adds 3_3_6_03, so both ticked gives 01, 02, 03 and only P43_02
            ' gives 01 then 03. The combined case comes first because the single-box tests sit in
            ' the Else branches.
            If Ckb_P43_01.Checked = True And Ckb_P43_02.Checked = True Then
                mostrarSeccion_3_3_Titulo = True
                mostrarSeccion_3_3_6_Titulo = True
                txt = txt & "<db_hs_s4_3_3_6_01>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_3_6_01", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_3_3_6_01>"
                txt = txt & "<db_hs_s4_3_3_6_02>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_3_6_02", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_3_3_6_02>"
                txt = txt & "<db_hs_s4_3_3_6_03>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_3_6_03", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_3_3_6_03>"
            Else
                ' Reached only when the two boxes are not both ticked, so True here means P43_01
                ' alone. That case gives paragraphs 01 then 02.
                If Ckb_P43_01.Checked = True Then
                    mostrarSeccion_3_3_Titulo = True
                    mostrarSeccion_3_3_6_Titulo = True
                    txt = txt & "<db_hs_s4_3_3_6_01>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_3_6_01", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_3_3_6_01>"
                    txt = txt & "<db_hs_s4_3_3_6_02>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_3_6_02", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_3_3_6_02>"
                Else
                    If Ckb_P43_02.Checked = True Then
                        mostrarSeccion_3_3_Titulo = True
                        mostrarSeccion_3_3_6_Titulo = True
                        txt = txt & "<db_hs_s4_3_3_6_01>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_3_6_01", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_3_3_6_01>"
                        txt = txt & "<db_hs_s4_3_3_6_03>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_3_6_03", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_3_3_6_03>"
                    End If
                End If
            End If
        Else
            ' With P43_01 answered No, only check box P43_04 is read, and it adds paragraphs
            ' 3_3_6_04 and 3_3_6_05. P43_01 and P43_02 play no part on this path.
            If Radio_P43_01_No.Checked = True Then
                If Ckb_P43_04.Checked = True Then
                    mostrarSeccion_3_3_Titulo = True
                    mostrarSeccion_3_3_6_Titulo = True
                    txt = txt & "<db_hs_s4_3_3_6_04>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_3_6_04", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_3_3_6_04>"
                    txt = txt & "<db_hs_s4_3_3_6_05>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_3_6_05", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_3_3_6_05>"
                End If
            End If
        End If
        ' P43_03 and P43_02 are read after the P43_01 branch, whatever its answer, and add
        ' paragraphs 06 to 08 to 3.3.6.
        If Radio_P43_03_Si.Checked = True Then
            ' The two follow-ups are independent. The first gives paragraph 06, the second gives
            ' 07, and both can appear.
            If Radio_P43_03_Si_01_Si.Checked = True Then
                mostrarSeccion_3_3_Titulo = True
                mostrarSeccion_3_3_6_Titulo = True
                txt = txt & "<db_hs_s4_3_3_6_06>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_3_6_06", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_3_3_6_06>"
            End If
            If Radio_P43_03_Si_02_Si.Checked = True Then
                mostrarSeccion_3_3_Titulo = True
                mostrarSeccion_3_3_6_Titulo = True
                txt = txt & "<db_hs_s4_3_3_6_07>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_3_6_07", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_3_3_6_07>"
            End If
        End If
        ' Radio_P43_02_Si is a separate control from the check box Ckb_P43_02 read above, and the
        ' two are tested independently.
        If Radio_P43_02_Si.Checked = True And Radio_P43_02_Si_01_Si.Checked = True Then
            mostrarSeccion_3_3_Titulo = True
            mostrarSeccion_3_3_6_Titulo = True
            txt = txt & "<db_hs_s4_3_3_6_08>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_3_6_08", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_3_3_6_08>"
        End If

        ' P44_01 to P44_04 stand alone, while P44_05 also needs its follow-up. All five feed 3.4.
        If Radio_P44_01_Si.Checked = True Then
            mostrarSeccion_3_4_Titulo = True
            txt = txt & "<db_hs_s4_3_4_01>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_4_01", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_3_4_01>"
        End If
        If Radio_P44_02_Si.Checked = True Then
            mostrarSeccion_3_4_Titulo = True
            txt = txt & "<db_hs_s4_3_4_02>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_4_02", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_3_4_02>"
        End If
        If Radio_P44_03_Si.Checked = True Then
            mostrarSeccion_3_4_Titulo = True
            txt = txt & "<db_hs_s4_3_4_03>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_4_03", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_3_4_03>"
        End If
        If Radio_P44_04_Si.Checked = True Then
            mostrarSeccion_3_4_Titulo = True
            txt = txt & "<db_hs_s4_3_4_04>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_4_04", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_3_4_04>"
        End If
        If Radio_P44_05_Si.Checked = True And Radio_P44_05_Si_01_Si.Checked = True Then
            mostrarSeccion_3_4_Titulo = True
            txt = txt & "<db_hs_s4_3_4_05>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_4_05", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_3_4_05>"
        End If

        ' 3.5 comes from P45_01 alone, or from P45_02 with its follow-up.
        If Radio_P45_01_Si.Checked = True Then
            mostrarSeccion_3_5_Titulo = True
            txt = txt & "<db_hs_s4_3_5_01>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_5_01", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_3_5_01>"
        End If
        If Radio_P45_02_Si.Checked = True And Radio_P45_02_Si_01_Si.Checked = True Then
            mostrarSeccion_3_5_Titulo = True
            txt = txt & "<db_hs_s4_3_5_02>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_5_02", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_3_5_02>"
        End If

        ' Both 3.6 answers need their follow-ups, so the 3.6 heading only appears with at least
        ' one follow-up at Yes.
        If Radio_P46_01_Si.Checked = True And Radio_P46_01_Si_01_Si.Checked = True Then
            mostrarSeccion_3_6_Titulo = True
            txt = txt & "<db_hs_s4_3_6_01>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_6_01", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_3_6_01>"
        End If
        If Radio_P46_02_Si.Checked = True And Radio_P46_02_Si_01_Si.Checked = True Then
            mostrarSeccion_3_6_Titulo = True
            txt = txt & "<db_hs_s4_3_6_02>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_6_02", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_3_6_02>"
        End If

        ' Heading pass. A heading is written only when some block above set its flag. The flags
        ' for 3.2.1.2.x, 3.2.1.5.x, 3.2.1.6.x and the 3.3.x subsections are read only inside their
        ' parent's check. Any block that sets a child flag must therefore also set the parent
        ' flag, or the child heading is dropped without notice.
        If mostrarSeccion_3_2_1_1_Titulo = True Then
            ' Every heading is appended after all paragraphs, so a heading's position in the
            ' string does not show where it belongs. Only its tag name ties it to its subsection.
            txt = txt & "<db_hs_s4_3_2_1_1_titulo>" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_2_1_1_titulo", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_3_2_1_1_titulo>"
        End If
        ' The 3.2.1.2.1 to 3.2.1.2.7 headings sit inside this check. They follow the parent
        ' heading in subsection order, regardless of the order in which their paragraphs were
        ' written.
        If mostrarSeccion_3_2_1_2_Titulo = True Then
            txt = txt & "<db_hs_s4_3_2_1_2_titulo>" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_2_1_2_titulo", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_3_2_1_2_titulo>"
            If mostrarSeccion_3_2_1_2_1_Titulo = True Then
                txt = txt & "<db_hs_s4_3_2_1_2_1_titulo>" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_2_1_2_1_titulo", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_3_2_1_2_1_titulo>"
            End If
            If mostrarSeccion_3_2_1_2_2_Titulo = True Then
                txt = txt & "<db_hs_s4_3_2_1_2_2_titulo>" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_2_1_2_2_titulo", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_3_2_1_2_2_titulo>"
            End If
            If mostrarSeccion_3_2_1_2_3_Titulo = True Then
                txt = txt & "<db_hs_s4_3_2_1_2_3_titulo>" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_2_1_2_3_titulo", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_3_2_1_2_3_titulo>"
            End If
            If mostrarSeccion_3_2_1_2_4_Titulo = True Then
                txt = txt & "<db_hs_s4_3_2_1_2_4_titulo>" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_2_1_2_4_titulo", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_3_2_1_2_4_titulo>"
            End If
            If mostrarSeccion_3_2_1_2_5_Titulo = True Then
                txt = txt & "<db_hs_s4_3_2_1_2_5_titulo>" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_2_1_2_5_titulo", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_3_2_1_2_5_titulo>"
            End If
            If mostrarSeccion_3_2_1_2_6_Titulo = True Then
                txt = txt & "<db_hs_s4_3_2_1_2_6_titulo>" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_2_1_2_6_titulo", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_3_2_1_2_6_titulo>"
            End If
            If mostrarSeccion_3_2_1_2_7_Titulo = True Then
                txt = txt & "<db_hs_s4_3_2_1_2_7_titulo>" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_2_1_2_7_titulo", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_3_2_1_2_7_titulo>"
            End If
        End If
        If mostrarSeccion_3_2_1_3_Titulo = True Then
            txt = txt & "<db_hs_s4_3_2_1_3_titulo>" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_2_1_3_titulo", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_3_2_1_3_titulo>"
        End If
        If mostrarSeccion_3_2_1_4_Titulo = True Then
            txt = txt & "<db_hs_s4_3_2_1_4_titulo>" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_2_1_4_titulo", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_3_2_1_4_titulo>"
        End If

        ' 5.1 and 5.2 are checked only inside this block. Both child flags are always raised
        ' together with this parent.
        If mostrarSeccion_3_2_1_5_Titulo = True Then
            txt = txt & "<db_hs_s4_3_2_1_5_titulo>" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_2_1_5_titulo", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_3_2_1_5_titulo>"
            If mostrarSeccion_3_2_1_5_1_Titulo = True Then
                txt = txt & "<db_hs_s4_3_2_1_5_1_titulo>" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_2_1_5_1_titulo", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_3_2_1_5_1_titulo>"
            End If
            If mostrarSeccion_3_2_1_5_2_Titulo = True Then
                txt = txt & "<db_hs_s4_3_2_1_5_2_titulo>" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_2_1_5_2_titulo", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_3_2_1_5_2_titulo>"
            End If
        End If

        If mostrarSeccion_3_1 = True Then
            txt = txt & "<db_hs_s4_3_1_titulo>" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_1_titulo", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_3_1_titulo>"
        End If

        ' This flag and its five children can only have been raised under P29_01 Yes.
        If mostrarSeccion_3_2_1_6_Titulo = True Then
            txt = txt & "<db_hs_s4_3_2_1_6_titulo>" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_2_1_6_titulo", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_3_2_1_6_titulo>"
            If mostrarSeccion_3_2_1_6_1_Titulo = True Then
                txt = txt & "<db_hs_s4_3_2_1_6_1_titulo>" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_2_1_6_1_titulo", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_3_2_1_6_1_titulo>"
            End If
            If mostrarSeccion_3_2_1_6_2_Titulo = True Then
                txt = txt & "<db_hs_s4_3_2_1_6_2_titulo>" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_2_1_6_2_titulo", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_3_2_1_6_2_titulo>"
            End If
            If mostrarSeccion_3_2_1_6_3_Titulo = True Then
                txt = txt & "<db_hs_s4_3_2_1_6_3_titulo>" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_2_1_6_3_titulo", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_3_2_1_6_3_titulo>"
            End If
            If mostrarSeccion_3_2_1_6_4_Titulo = True Then
                txt = txt & "<db_hs_s4_3_2_1_6_4_titulo>" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_2_1_6_4_titulo", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_3_2_1_6_4_titulo>"
            End If
            If mostrarSeccion_3_2_1_6_5_Titulo = True Then
                txt = txt & "<db_hs_s4_3_2_1_6_5_titulo>" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_2_1_6_5_titulo", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_3_2_1_6_5_titulo>"
            End If
        End If

        ' This flag and the next can only have been raised under P32_01 Yes.
        If mostrarSeccion_3_2_2_1_Titulo = True Then
            txt = txt & "<db_hs_s4_3_2_2_1_titulo>" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_2_2_1_titulo", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_3_2_2_1_titulo>"
        End If

        If mostrarSeccion_3_2_2_2_Titulo = True Then
            txt = txt & "<db_hs_s4_3_2_2_2_titulo>" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_2_2_2_titulo", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_3_2_2_2_titulo>"
        End If


        ' The 3.3 heading is written whenever any of P38 to P43 contributed, and each 3.3.x
        ' heading is written only inside it.
        If mostrarSeccion_3_3_Titulo = True Then
            txt = txt & "<db_hs_s4_3_3_titulo>" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_3_titulo", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_3_3_titulo>"
            If mostrarSeccion_3_3_1_Titulo = True Then
                txt = txt & "<db_hs_s4_3_3_1_titulo>" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_3_1_titulo", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_3_3_1_titulo>"
            End If
            If mostrarSeccion_3_3_2_Titulo = True Then
                txt = txt & "<db_hs_s4_3_3_2_titulo>" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_3_2_titulo", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_3_3_2_titulo>"
            End If
            If mostrarSeccion_3_3_3_Titulo = True Then
                txt = txt & "<db_hs_s4_3_3_3_titulo>" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_3_3_titulo", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_3_3_3_titulo>"
            End If
            If mostrarSeccion_3_3_4_Titulo = True Then
                txt = txt & "<db_hs_s4_3_3_4_titulo>" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_3_4_titulo", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_3_3_4_titulo>"
            End If
            If mostrarSeccion_3_3_5_Titulo = True Then
                txt = txt & "<db_hs_s4_3_3_5_titulo>" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_3_5_titulo", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_3_3_5_titulo>"
            End If
            If mostrarSeccion_3_3_6_Titulo = True Then
                txt = txt & "<db_hs_s4_3_3_6_titulo>" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_3_6_titulo", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_3_3_6_titulo>"
            End If

        End If

        ' 3.4, 3.5 and 3.6 have no child headings and come last, in numeric order.
        If mostrarSeccion_3_4_Titulo = True Then
            txt = txt & "<db_hs_s4_3_4_titulo>" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_4_titulo", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_3_4_titulo>"
        End If

        If mostrarSeccion_3_5_Titulo = True Then
            txt = txt & "<db_hs_s4_3_5_titulo>" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_5_titulo", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_3_5_titulo>"
        End If
        If mostrarSeccion_3_6_Titulo = True Then
            txt = txt & "<db_hs_s4_3_6_titulo>" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_6_titulo", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_3_6_titulo>"
        End If


        Return txt
    End Function

#End Region

End Class
