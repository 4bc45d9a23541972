' Builds the XML fragments for the fire-safety form's signage, smoke control, manual-installation
' signage and firefighter-intervention sections. Each answer is read from a pair of Si/No radio
' buttons, and the matching text is looked up by key in the "textos_xml" resources for the
' language given by idiomaToInt. Each function opens its element tags literally, appends the
' chosen text and closes the tags, then returns the concatenated string. The functions only read
' control state and the _Mostrar_columna_seca flag, so they can be called in any order. When
' neither radio of a pair is checked, that question's element is left empty.
Imports Idiomas

Partial Public Class Form_Codigo_Tecnico_DB_SI
    Inherits formulario_resx.form_resx

    ''' <summary>
    ''' Funcion que devuelve el XML de las sinalizacions. Apartado 3.7
    ''' </summary>
    ''' <returns>string</returns>
    Private Function XML_Sinalizacions() As String
        ' xml receives the final result. xml_hijos gathers the seven child elements first, so they
        ' are only kept once it is known whether any question was answered.
        Dim xml As String = ""
        Dim xml_hijos As String = ""
        ' se_rellena becomes True as soon as either option of any one of the seven questions is
        ' checked. It decides between the full output and the bare placeholder below.
        Dim se_rellena As Boolean = False
        ' Every block follows the same pattern: open tag, Si text or No text, close tag. With
        ' neither radio checked the pair stays empty, e.g.
        ' "<rotulo_saidas_do_recinto></rotulo_saidas_do_recinto>".
        xml_hijos += "<rotulo_saidas_do_recinto>"
        If Radio_P15_01_Si.Checked Then
            se_rellena = True
            xml_hijos += IdiomasUtilidades.leer_arquivo_resx("texto_sinalizacion_01", idiomaToInt, "textos_xml", True)
        ElseIf Radio_P15_01_No.Checked Then
            xml_hijos += IdiomasUtilidades.leer_arquivo_resx("texto_sinalizacion_02", idiomaToInt, "textos_xml", True)
            se_rellena = True
        End If
        xml_hijos += "</rotulo_saidas_do_recinto>"

        xml_hijos += "<rotulo_saidas_de_emerxencia>"
        If Radio_P15_02_Si.Checked Then
            xml_hijos += IdiomasUtilidades.leer_arquivo_resx("texto_sinalizacion_03", idiomaToInt, "textos_xml", True)
            se_rellena = True
        ElseIf Radio_P15_02_No.Checked Then
            xml_hijos += IdiomasUtilidades.leer_arquivo_resx("texto_sinalizacion_04", idiomaToInt, "textos_xml", True)
            se_rellena = True
        End If
        xml_hijos += "</rotulo_saidas_de_emerxencia>"

        xml_hijos += "<sinais_de_direccion_no_recinto>"
        If Radio_P15_03_Si.Checked Then
            xml_hijos += IdiomasUtilidades.leer_arquivo_resx("texto_sinalizacion_05", idiomaToInt, "textos_xml", True)
            se_rellena = True
        ElseIf Radio_P15_03_No.Checked Then
            xml_hijos += IdiomasUtilidades.leer_arquivo_resx("texto_sinalizacion_06", idiomaToInt, "textos_xml", True)
            se_rellena = True
        End If
        xml_hijos += "</sinais_de_direccion_no_recinto>"

        ' Element order does not follow question numbering here. P16_02 feeds the ambiguous-routes
        ' element and P16_01 the ambiguous-exits element, and P15_05 below comes before P15_04.
        xml_hijos += "<sinais_de_direccion_en_percorridos_ambiguos>"
        If Radio_P16_02_Si.Checked Then
            xml_hijos += IdiomasUtilidades.leer_arquivo_resx("texto_sinalizacion_07", idiomaToInt, "textos_xml", True)
            se_rellena = True
        ElseIf Radio_P16_02_No.Checked Then
            xml_hijos += IdiomasUtilidades.leer_arquivo_resx("texto_sinalizacion_08", idiomaToInt, "textos_xml", True)
            se_rellena = True
        End If
        xml_hijos += "</sinais_de_direccion_en_percorridos_ambiguos>"

        xml_hijos += "<sinais_en_saidas_ambiguas>"
        If Radio_P16_01_Si.Checked Then
            xml_hijos += IdiomasUtilidades.leer_arquivo_resx("texto_sinalizacion_09", idiomaToInt, "textos_xml", True)
            se_rellena = True
        ElseIf Radio_P16_01_No.Checked Then
            xml_hijos += IdiomasUtilidades.leer_arquivo_resx("texto_sinalizacion_10", idiomaToInt, "textos_xml", True)
            se_rellena = True
        End If
        xml_hijos += "</sinais_en_saidas_ambiguas>"

        xml_hijos += "<sinais_dimensionado_de_saidas>"
        If Radio_P15_05_Si.Checked Then
            xml_hijos += IdiomasUtilidades.leer_arquivo_resx("texto_sinalizacion_11", idiomaToInt, "textos_xml", True)
            se_rellena = True
        ElseIf Radio_P15_05_No.Checked Then
            xml_hijos += IdiomasUtilidades.leer_arquivo_resx("texto_sinalizacion_12", idiomaToInt, "textos_xml", True)
            se_rellena = True
        End If
        xml_hijos += "</sinais_dimensionado_de_saidas>"

        xml_hijos += "<cumpre_condicions_do_tamano_das_sinais>"
        If Radio_P15_04_Si.Checked Then
            xml_hijos += IdiomasUtilidades.leer_arquivo_resx("texto_sinalizacion_13", idiomaToInt, "textos_xml", True)
            se_rellena = True
        ElseIf Radio_P15_04_No.Checked Then
            xml_hijos += IdiomasUtilidades.leer_arquivo_resx("texto_sinalizacion_14", idiomaToInt, "textos_xml", True)
            se_rellena = True
        End If
        xml_hijos += "</cumpre_condicions_do_tamano_das_sinais>"

        ' Worked example: if only P15_03 No is checked, the result is SI_3_7 holding
        ' texto_sinalizacion_15, followed by six empty child elements and
        ' sinais_de_direccion_no_recinto holding texto_sinalizacion_06. If nothing is checked, the
        ' result is only "<SI_3_7> </SI_3_7>" and all children are dropped.
        If se_rellena = True Then
            xml += "<SI_3_7>" + IdiomasUtilidades.leer_arquivo_resx("texto_sinalizacion_15", idiomaToInt, "textos_xml", True) + "</SI_3_7>"
            ' The child elements are appended as siblings after the SI_3_7 element, not nested
            ' inside it.
            xml += xml_hijos
        Else
            xml += "<SI_3_7> </SI_3_7>"
        End If

        Return xml
    End Function

    ''' <summary>
    ''' Apartado 4_1. Dispositivos de deteccion,de control e de extinción do incendio
    ''' </summary>
    Private Function XML_Control_do_fume_do_lume() As String
        ' The wrapper element is always emitted, even when no option is selected, so the result is
        ' never an empty string.
        Dim xml As String = ""
        xml += "<control_do_fume_do_lume>"
        ' flat67 opens a three-way choice, where the first checked of flat55, flat54 and flat56
        ' (in that order) picks text 01, 02 or 03. If flat67 is checked but none of those three
        ' is, the element stays empty. flat66 yields text 04 without looking at the sub-options.
        If Control_radio_flat67.Checked Then
            If Control_radio_flat55.Checked Then
                xml += IdiomasUtilidades.leer_arquivo_resx("control_do_fume_do_lume_01", idiomaToInt, "textos_xml", True)
            ElseIf Control_radio_flat54.Checked Then
                xml += IdiomasUtilidades.leer_arquivo_resx("control_do_fume_do_lume_02", idiomaToInt, "textos_xml", True)
            ElseIf Control_radio_flat56.Checked Then
                xml += IdiomasUtilidades.leer_arquivo_resx("control_do_fume_do_lume_03", idiomaToInt, "textos_xml", True)

            End If
        ElseIf Control_radio_flat66.Checked Then
            xml += IdiomasUtilidades.leer_arquivo_resx("control_do_fume_do_lume_04", idiomaToInt, "textos_xml", True)
        End If
        xml += "</control_do_fume_do_lume>"
        Return xml
    End Function

    ''' <summary>
    ''' Apartado 4.2. XML sinalizacions das instalacions manuais de proteccion contra lumes
    ''' </summary>
    Private Function XML_sinalizacions_das_instalacions_manuais_de_proteccion_contra_lumes() As String
        ' Two independent questions, each always wrapped in its own element. An unanswered
        ' question leaves its element empty and does not affect the other.
        Dim xml As String = ""
        xml += "<medios_de_proteccion_4_2>"
        If Radio_P23_01_Si.Checked Then
            xml += IdiomasUtilidades.leer_arquivo_resx("4_2_Sinalizacion_das_instalacions_manuais_01", idiomaToInt, "textos_xml", True)
        ElseIf Radio_P23_01_No.Checked Then
            xml += IdiomasUtilidades.leer_arquivo_resx("4_2_Sinalizacion_das_instalacions_manuais_02", idiomaToInt, "textos_xml", True)
        End If
        xml += "</medios_de_proteccion_4_2>"
        xml += "<sinais_existentes_4_2>"
        If Radio_P23_02_Si.Checked Then
            xml += IdiomasUtilidades.leer_arquivo_resx("4_2_Sinalizacion_das_instalacions_manuais_03", idiomaToInt, "textos_xml", True)
        ElseIf Radio_P23_02_No.Checked Then
            xml += IdiomasUtilidades.leer_arquivo_resx("4_2_Sinalizacion_das_instalacions_manuais_04", idiomaToInt, "textos_xml", True)
        End If
        xml += "</sinais_existentes_4_2>"
        Return xml
    End Function

    ''' <summary>
    ''' Apartado 5. Intervención dos bombeiros. Operacions de socorro
    ''' </summary>
    Private Function XML_Intervencion_dos_bombeiros_SI_5() As String
        ' The result holds three wrapper elements in fixed order: approach, surroundings, facade
        ' access.
        Dim xml As String = ""

        '5.1 Aproximación aos edificios

        xml += "<aproximacion_aos_edificios_5_1>"
        ' P24_01 Si gates both approach sub-questions. P24_02 No and P24_03 No both use key _02,
        ' so two No answers append that same text twice.
        If Radio_P24_01_Si.Checked = True Then
            If Radio_P24_02_Si.Checked = True Then
                xml += IdiomasUtilidades.leer_arquivo_resx("5_Intervencion_dos_bombeiros_01", idiomaToInt, "textos_xml", True)
            ElseIf Radio_P24_02_No.Checked Then
                xml += IdiomasUtilidades.leer_arquivo_resx("5_Intervencion_dos_bombeiros_02", idiomaToInt, "textos_xml", True)
            End If

            If Radio_P24_03_Si.Checked = True Then
                xml += IdiomasUtilidades.leer_arquivo_resx("5_Intervencion_dos_bombeiros_03", idiomaToInt, "textos_xml", True)

            ElseIf Radio_P24_03_No.Checked = True Then
                xml += IdiomasUtilidades.leer_arquivo_resx("5_Intervencion_dos_bombeiros_02", idiomaToInt, "textos_xml", True)
            End If

        ElseIf Radio_P24_01_No.Checked Then
            ' P24_01 No replaces both sub-answers with text 04, whatever P24_02 and P24_03 hold.
            xml += IdiomasUtilidades.leer_arquivo_resx("5_Intervencion_dos_bombeiros_04", idiomaToInt, "textos_xml", True)
        End If
        xml += "</aproximacion_aos_edificios_5_1>"

        '5.1 Entorno dos edificios

        xml += "<entorno_dos_edificios_5_1>"
        ' The same P24_01 answer also gates the three surroundings questions P26_02, P26_03 and
        ' P26_01. Each No appends key _06, so that text can appear up to three times in a row.
        If Radio_P24_01_Si.Checked = True Then
            If Radio_P26_02_Si.Checked = True Then
                xml += IdiomasUtilidades.leer_arquivo_resx("5_Intervencion_dos_bombeiros_05", idiomaToInt, "textos_xml", True)
            ElseIf Radio_P26_02_No.Checked = True Then
                xml += IdiomasUtilidades.leer_arquivo_resx("5_Intervencion_dos_bombeiros_06", idiomaToInt, "textos_xml", True)
            End If


            If Radio_P26_03_Si.Checked = True Then
                xml += IdiomasUtilidades.leer_arquivo_resx("5_Intervencion_dos_bombeiros_07", idiomaToInt, "textos_xml", True)
            ElseIf Radio_P26_03_No.Checked = True Then
                xml += IdiomasUtilidades.leer_arquivo_resx("5_Intervencion_dos_bombeiros_06", idiomaToInt, "textos_xml", True)
            End If

            If Radio_P26_01_Si.Checked = True Then
                xml += IdiomasUtilidades.leer_arquivo_resx("5_Intervencion_dos_bombeiros_08", idiomaToInt, "textos_xml", True)
            ElseIf Radio_P26_01_No.Checked = True Then
                xml += IdiomasUtilidades.leer_arquivo_resx("5_Intervencion_dos_bombeiros_06", idiomaToInt, "textos_xml", True)
            End If

        ElseIf Radio_P24_01_No.Checked = True Then
            xml += IdiomasUtilidades.leer_arquivo_resx("5_Intervencion_dos_bombeiros_09", idiomaToInt, "textos_xml", True)
        End If
        ' The P26_04 question is only written while _Mostrar_columna_seca is True. It is evaluated
        ' independently of P24_01, so its text can follow the _09 text from the No branch.
        If Me._Mostrar_columna_seca = True Then
            If Radio_P26_04_Si.Checked = True Then
                xml += IdiomasUtilidades.leer_arquivo_resx("5_Intervencion_dos_bombeiros_10", idiomaToInt, "textos_xml", True)
            ElseIf Radio_P26_04_No.Checked = True Then
                xml += IdiomasUtilidades.leer_arquivo_resx("5_Intervencion_dos_bombeiros_11", idiomaToInt, "textos_xml", True)
            End If
        End If

        ' P25_01 gates P25_03 the same way P24_01 gates its sub-questions: Si then Si/No gives
        ' text 13 or 14, while No gives 15 without consulting P25_03. This text still lands inside
        ' entorno_dos_edificios_5_1.
        If Radio_P25_01_Si.Checked Then
            If Radio_P25_03_Si.Checked Then
                xml += IdiomasUtilidades.leer_arquivo_resx("5_Intervencion_dos_bombeiros_13", idiomaToInt, "textos_xml", True)
            ElseIf Radio_P25_03_No.Checked Then
                xml += IdiomasUtilidades.leer_arquivo_resx("5_Intervencion_dos_bombeiros_14", idiomaToInt, "textos_xml", True)
            End If
        ElseIf Radio_P25_01_No.Checked Then
            xml += IdiomasUtilidades.leer_arquivo_resx("5_Intervencion_dos_bombeiros_15", idiomaToInt, "textos_xml", True)
        End If

        ' P25_02 gates P25_04 the same way. Its Si option is the control named Radio_P25_04_SiI.
        If Radio_P25_02_Si.Checked Then
            ' With P25_02 Si checked but neither P25_04 option checked, nothing is appended for
            ' this pair.
            If Radio_P25_04_SiI.Checked Then
                xml += IdiomasUtilidades.leer_arquivo_resx("5_Intervencion_dos_bombeiros_16", idiomaToInt, "textos_xml", True)
            ElseIf Radio_P25_04_No.Checked Then
                xml += IdiomasUtilidades.leer_arquivo_resx("5_Intervencion_dos_bombeiros_17", idiomaToInt, "textos_xml", True)
            End If
        ElseIf Radio_P25_02_No.Checked Then
            xml += IdiomasUtilidades.leer_arquivo_resx("5_Intervencion_dos_bombeiros_18", idiomaToInt, "textos_xml", True)
        End If
        ' The surroundings element therefore contains, in order: the P26 answers or text 09, the
        ' optional P26_04 answer, the P25_01/P25_03 text and the P25_02/P25_04 text.
        xml += "</entorno_dos_edificios_5_1>"

        '5.2 Accesibilidade por fachada
        xml += "<accesibilidade_por_fachada_5_2>"
        ' Facade access is gated by panel visibility rather than by an answer. A checked radio
        ' inside a panel whose Visible is False contributes nothing, and if both panels are hidden
        ' the element is emitted empty.
        If Pnl_Jus_Inc_Int_Con_Acc_Fac_P27.Visible = True Then
            If Radio_P27_01_Si.Checked = True Then
                xml += IdiomasUtilidades.leer_arquivo_resx("5_Intervencion_dos_bombeiros_19", idiomaToInt, "textos_xml", True)
            ElseIf Radio_P27_01_No.Checked = True Then
                xml += IdiomasUtilidades.leer_arquivo_resx("5_Intervencion_dos_bombeiros_20", idiomaToInt, "textos_xml", True)
            End If
        End If

        ' This panel is checked independently of the previous one, so both facade texts can appear
        ' together, the P27_01 text first.
        If Pnl_Jus_Inc_Int_Con_Acc_Apa_P27.Visible = True Then
            If Radio_P27_02_Si.Checked = True Then
                xml += IdiomasUtilidades.leer_arquivo_resx("5_Intervencion_dos_bombeiros_21", idiomaToInt, "textos_xml", True)
            ElseIf Radio_P27_02_No.Checked = True Then
                xml += IdiomasUtilidades.leer_arquivo_resx("5_Intervencion_dos_bombeiros_22", idiomaToInt, "textos_xml", True)
            End If
        End If
        xml += "</accesibilidade_por_fachada_5_2>"
        Return xml
    End Function

End Class
