' Builds the XML fragment for section 4.4 of the form from the state of its Yes radio buttons.
' Xerar_XML_HS4_4 checks each answer once, appends a localized paragraph for each selected
' subsection, and records in Boolean flags which subsections appeared. A second pass uses those
' flags to append the section title and the matching subsection titles, so every title comes after
' all the paragraphs in the returned string. Every text is read through
' Idiomas.IdiomasUtilidades.leer_arquivo_resx with the current language from idiomaToInt and the
' "Textos_xml_DB_HS4" resource.
Partial Public Class Form_Codigo_Tecnico_DB_HS_S4
    Inherits formulario_resx.form_resx

    Private Function Xerar_XML_HS4_4() As String

        ' Left unassigned, so it is Nothing until the first append; the & operator treats Nothing
        ' as an empty string, and if no button is checked the function returns Nothing.
        Dim Cadena_codigo As String

        ' Set by any selected subsection; it gates the whole title block below.
        Dim db_hs_s4_4 As Boolean = False

        ' One flag per subsection, kept so the titles can be added after all paragraphs, in the
        ' same order 1 to 5.
        Dim db_hs_s4_4_1 As Boolean = False
        Dim db_hs_s4_4_2 As Boolean = False
        Dim db_hs_s4_4_3 As Boolean = False
        Dim db_hs_s4_4_4 As Boolean = False
        Dim db_hs_s4_4_5 As Boolean = False


        ' Subsection 1 needs both the P47_01 answer and its nested follow-up to be Yes; each other
        ' subsection depends on a single button.
        If Radio_P47_01_Si.Checked = True And Radio_P47_01_Si_01_Si.Checked = True Then
            db_hs_s4_4 = True
            db_hs_s4_4_1 = True
            ' Paragraph text goes through pasar_texto_a_texto_xml_rtf before being wrapped in its
            ' tag, unlike the titles below, which are inserted exactly as read.
            Cadena_codigo = Cadena_codigo & "<db_hs_s4_4_1_01>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_4_1_01", idiomaToInt(), "Textos_xml_DB_HS4", True)) & "</db_hs_s4_4_1_01>"
        End If
        If Radio_P48_01_Si.Checked = True Then
            db_hs_s4_4 = True
            db_hs_s4_4_2 = True
            Cadena_codigo = Cadena_codigo & "<db_hs_s4_4_2_01>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_4_2_01", idiomaToInt(), "Textos_xml_DB_HS4", True)) & "</db_hs_s4_4_2_01>"
        End If
        If Radio_P48_02_Si.Checked = True Then
            db_hs_s4_4 = True
            db_hs_s4_4_3 = True
            Cadena_codigo = Cadena_codigo & "<db_hs_s4_4_3_01>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_4_3_01", idiomaToInt(), "Textos_xml_DB_HS4", True)) & "</db_hs_s4_4_3_01>"
        End If
        If Radio_P48_03_Si.Checked = True Then
            db_hs_s4_4 = True
            db_hs_s4_4_4 = True
            Cadena_codigo = Cadena_codigo & "<db_hs_s4_4_4_01>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_4_4_01", idiomaToInt(), "Textos_xml_DB_HS4", True)) & "</db_hs_s4_4_4_01>"
        End If
        If Radio_P48_04_Si.Checked = True Then
            db_hs_s4_4 = True
            db_hs_s4_4_5 = True
            Cadena_codigo = Cadena_codigo & "<db_hs_s4_4_5_01>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_4_5_01", idiomaToInt(), "Textos_xml_DB_HS4", True)) & "</db_hs_s4_4_5_01>"
        End If

        ' Example: with only P48_02 checked, the result holds the 4_3 paragraph, then the 4.4
        ' title, then the 4_3 title.
        If db_hs_s4_4 = True Then
            Cadena_codigo = Cadena_codigo & "<db_hs_s4_4_titulo>" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_4_titulo", idiomaToInt(), "Textos_xml_DB_HS4", True) & "</db_hs_s4_4_titulo>"

            If db_hs_s4_4_1 = True Then
                Cadena_codigo = Cadena_codigo & "<db_hs_s4_4_1_titulo>" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_4_1_titulo", idiomaToInt(), "Textos_xml_DB_HS4", True) & "</db_hs_s4_4_1_titulo>"
            End If
            If db_hs_s4_4_2 = True Then
                Cadena_codigo = Cadena_codigo & "<db_hs_s4_4_2_titulo>" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_4_2_titulo", idiomaToInt(), "Textos_xml_DB_HS4", True) & "</db_hs_s4_4_2_titulo>"
            End If
            If db_hs_s4_4_3 = True Then
                Cadena_codigo = Cadena_codigo & "<db_hs_s4_4_3_titulo>" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_4_3_titulo", idiomaToInt(), "Textos_xml_DB_HS4", True) & "</db_hs_s4_4_3_titulo>"
            End If
            If db_hs_s4_4_4 = True Then
                Cadena_codigo = Cadena_codigo & "<db_hs_s4_4_4_titulo>" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_4_4_titulo", idiomaToInt(), "Textos_xml_DB_HS4", True) & "</db_hs_s4_4_4_titulo>"
            End If
            If db_hs_s4_4_5 = True Then
                Cadena_codigo = Cadena_codigo & "<db_hs_s4_4_5_titulo>" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_hs_s4_4_5_titulo", idiomaToInt(), "Textos_xml_DB_HS4", True) & "</db_hs_s4_4_5_titulo>"
            End If

        End If

        Return Cadena_codigo

    End Function

End Class
