' Builds one string of XML elements for the form's section 2 and section 3 content, without an
' enclosing root element. Each element's text comes from
' Idiomas.IdiomasUtilidades.leer_arquivo_resx, called with a key equal to the element name, the
' idiomaToInt value and the "Textos_xml_DB_HS4" resource name. The radio-button states decide
' which paragraphs are appended. The comprobar_2_x flags record whether any paragraph of a
' subsection was written, so that the subsection's title is appended at the end only when it has
' content.
Imports funciones.funciones
Imports Idiomas

Partial Public Class Form_Codigo_Tecnico_DB_HS_S4
    Inherits formulario_resx.form_resx

    Private Function Xerar_XML_HS4_2() As String
        Dim contido As String

        Dim comprobar_dh As Boolean = True
        Dim comprobar_sh As Boolean = True
        Dim comprobar_evacuacion As Boolean = True

        Dim comprobar_2_1_2 As Boolean = False
        Dim comprobar_2_1_3 As Boolean = False
        Dim comprobar_2_1_4 As Boolean = False
        Dim comprobar_2_2 As Boolean = False
        Dim comprobar_2_3 As Boolean = False

        ' The three title elements are always emitted, and their text is inserted without
        ' pasar_texto_a_texto_xml_rtf, unlike the body paragraphs that follow.
        contido &= "<db_hs_s4_2_titulo>" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_2_titulo", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_2_titulo>"
        contido &= "<db_hs_s4_2_1_titulo>" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_2_1_titulo", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_2_1_titulo>"
        contido &= "<db_hs_s4_2_1_1_titulo>" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_2_1_1_titulo", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_2_1_1_titulo>"
        contido &= "<db_hs_s4_2_1_1_02>" & pasar_texto_a_texto_xml_rtf(Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_2_1_1_02", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_2_1_1_02>"
        ' The user's flow text from Txt_caudal goes through the same conversion as the resource
        ' paragraphs; an empty text box still produces the element, with no content inside it.
        contido &= "<db_hs_s4_2_1_1_02_01>" & pasar_texto_a_texto_xml_rtf(Txt_caudal.Text) & "</db_hs_s4_2_1_1_02_01>"
        contido &= "<db_hs_s4_2_1_1_03>" & pasar_texto_a_texto_xml_rtf(Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_2_1_1_03", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_2_1_1_03>"
        contido &= "<db_hs_s4_2_1_1_03_01>" & pasar_texto_a_texto_xml_rtf(Txt_presion.Text) & "</db_hs_s4_2_1_1_03_01>"


        ' Each single-line If covers only its own append, so the paragraph is omitted whenever the
        ' Si button is not checked, whatever else is selected.
        If Radio_P03_01_Si.Checked = True Then contido &= "<db_hs_s4_2_1_1_01>" & pasar_texto_a_texto_xml_rtf(Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_2_1_1_01", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_2_1_1_01>"
        If Radio_P04_01_Si.Checked = True Then contido &= "<db_hs_s4_2_1_1_04>" & pasar_texto_a_texto_xml_rtf(Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_2_1_1_04", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_2_1_1_04>"
        ' Here the Si and No answers choose between two alternative paragraphs, 05 and 06; if
        ' neither button is checked, neither element is written.
        If Radio_P05_01_Si.Checked = True Then
            contido &= "<db_hs_s4_2_1_1_05>" & pasar_texto_a_texto_xml_rtf(Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_2_1_1_05", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_2_1_1_05>"
        ElseIf Radio_P05_01_No.Checked = True Then
            contido &= "<db_hs_s4_2_1_1_06>" & pasar_texto_a_texto_xml_rtf(Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_2_1_1_06", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_2_1_1_06>"
        End If
        If Radio_P05_02_Si.Checked = True Then contido &= "<db_hs_s4_2_1_1_07>" & pasar_texto_a_texto_xml_rtf(Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_2_1_1_07", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_2_1_1_07>"

        ' In a single-line If, both statements joined by the colon run only when the condition
        ' holds, so the flag is set exactly when this paragraph is appended.
        If Radio_P06_01_Si.Checked = True Then comprobar_2_1_2 = True : contido &= "<db_hs_s4_2_1_2_01>" & pasar_texto_a_texto_xml_rtf(Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_2_1_2_01", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_2_1_2_01>"
        If Radio_P06_02_Si.Checked = True Then comprobar_2_1_2 = True : contido &= "<db_hs_s4_2_1_2_02>" & pasar_texto_a_texto_xml_rtf(Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_2_1_2_02", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_2_1_2_02>"
        If Radio_P07_01_Si.Checked = True Then comprobar_2_1_2 = True : contido &= "<db_hs_s4_2_1_2_03>" & pasar_texto_a_texto_xml_rtf(Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_2_1_2_03", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_2_1_2_03>"
        If Radio_P07_02_Si.Checked = True Then comprobar_2_1_2 = True : contido &= "<db_hs_s4_2_1_2_04>" & pasar_texto_a_texto_xml_rtf(Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_2_1_2_04", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_2_1_2_04>"

        If Radio_P08_01_Si.Checked = True Then comprobar_2_1_3 = True : contido &= "<db_hs_s4_2_1_3_01>" & pasar_texto_a_texto_xml_rtf(Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_2_1_3_01", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_2_1_3_01>"
        If Radio_P09_01_Si.Checked = True Then comprobar_2_1_3 = True : contido &= "<db_hs_s4_2_1_3_02>" & pasar_texto_a_texto_xml_rtf(Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_2_1_3_02", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_2_1_3_02>"
        If Radio_P09_02_Si.Checked = True Then comprobar_2_1_3 = True : contido &= "<db_hs_s4_2_1_3_03>" & pasar_texto_a_texto_xml_rtf(Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_2_1_3_03", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_2_1_3_03>"
        If Radio_P09_03_Si.Checked = True Then comprobar_2_1_3 = True : contido &= "<db_hs_s4_2_1_3_04>" & pasar_texto_a_texto_xml_rtf(Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_2_1_3_04", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_2_1_3_04>"

        ' Checking Radio_P10_01_Si is not enough here: GBox_P10_01 must also be visible. A checked
        ' button inside a hidden group box therefore adds nothing and leaves the flag as it was.
        If Radio_P10_01_Si.Checked = True And GBox_P10_01.Visible = True Then comprobar_2_1_4 = True : contido &= "<db_hs_s4_2_1_4_01>" & pasar_texto_a_texto_xml_rtf(Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_2_1_4_01", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_2_1_4_01>"
        If Radio_P10_02_Si.Checked = True Then comprobar_2_1_4 = True : contido &= "<db_hs_s4_2_1_4_02>" & pasar_texto_a_texto_xml_rtf(Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_2_1_4_02", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_2_1_4_02>"

        ' The paragraph needs both the parent Si answer and its nested Si answer; with only the
        ' parent checked, nothing is written and comprobar_2_2 stays False.
        If Radio_P11_01_Si.Checked = True And Radio_P11_01_Si_01_Si.Checked = True Then comprobar_2_2 = True : contido &= "<db_hs_s4_2_2_01>" & pasar_texto_a_texto_xml_rtf(Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_2_2_01", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_2_2_01>"

        If Radio_P12_01_Si.Checked = True Then comprobar_2_3 = True : contido &= "<db_hs_s4_2_3_01>" & pasar_texto_a_texto_xml_rtf(Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_2_3_01", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_2_3_01>"
        ' For example, with Radio_P12_02_Si checked and Radio_P12_02_Si_01_Si unchecked, 2_3_02 is
        ' skipped, and comprobar_2_3 is True only if 2_3_01 or 2_3_03 was added.
        If Radio_P12_02_Si.Checked = True And Radio_P12_02_Si_01_Si.Checked = True Then comprobar_2_3 = True : contido &= "<db_hs_s4_2_3_02>" & pasar_texto_a_texto_xml_rtf(Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_2_3_02", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_2_3_02>"
        If Radio_P12_03_Si.Checked = True And Radio_P12_03_Si_01_Si.Checked = True Then comprobar_2_3 = True : contido &= "<db_hs_s4_2_3_03>" & pasar_texto_a_texto_xml_rtf(Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_2_3_03", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_2_3_03>"


        ' The section 3 title is unconditional, while its two paragraphs below depend on the Unica
        ' or Multiple choice together with that choice's nested Si button.
        contido &= "<db_hs_s4_3_titulo>" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_titulo", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_3_titulo>"

        If Radio_P13_01_Unica.Checked = True And Radio_P13_01_Unica_01_Si.Checked = True Then contido &= "<db_hs_s4_3_01>" & pasar_texto_a_texto_xml_rtf(Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_01", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_3_01>"
        If Radio_P13_01_Multiple.Checked = True And Radio_P13_01_Multiple_01_Si.Checked = True Then contido &= "<db_hs_s4_3_02>" & pasar_texto_a_texto_xml_rtf(Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_3_02", idiomaToInt, "Textos_xml_DB_HS4", True)) & "</db_hs_s4_3_02>"

        ' These subsection titles are appended after the section 3 elements, so their position in
        ' the string does not follow the section order; a subsection with no selected paragraph
        ' contributes no title at all.
        If comprobar_2_1_2 = True Then contido &= "<db_hs_s4_2_1_2_titulo>" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_2_1_2_titulo", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_2_1_2_titulo>"
        If comprobar_2_1_3 = True Then contido &= "<db_hs_s4_2_1_3_titulo>" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_2_1_3_titulo", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_2_1_3_titulo>"
        If comprobar_2_1_4 = True Then contido &= "<db_hs_s4_2_1_4_titulo>" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_2_1_4_titulo", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_2_1_4_titulo>"
        If comprobar_2_2 = True Then contido &= "<db_hs_s4_2_2_titulo>" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_2_2_titulo", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_2_2_titulo>"
        If comprobar_2_3 = True Then contido &= "<db_hs_s4_2_3_titulo>" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_2_3_titulo", idiomaToInt, "Textos_xml_DB_HS4", True) & "</db_hs_s4_2_3_titulo>"

        ' The caller receives the concatenated fragment as is; no element is checked or escaped
        ' here beyond what pasar_texto_a_texto_xml_rtf does to the body texts.
        Return contido
    End Function

End Class
