' Builds the HE4 part of an XML document from the form's answers, and keeps that part of the
' form's controls in step with those answers. Each xml_texto_HE4_* function opens its own element,
' checks radio buttons and combo boxes, and appends language-specific fragments read from the
' "textos_xml_DB_HE4" resources for the language returned by idiomaToInt(). The other routines
' show or enable dependent groups, wire a shared hover panel (panel_mensaxe) to labels, open info
' files, and read the climatic zone from the project database through oconn_P. That zone sets two
' things: the temperature shown in the steam-trap label, and whether the trap sentence is written
' at all. The hover text appears only after carga_lb_Um_advertencias has attached its handlers.
Imports funciones.funciones

Partial Public Class Form_DB_HE
    Inherits formulario_resx.form_resx

#Region "Generacion XML"

    ''' <summary>
    ''' Appends one pump sentence for each "yes" answer. Texts 4 and 5 are written only when a small
    ''' or a large pump is selected and its power question is answered "no". Because VB's And
    ''' evaluates both sides, every radio is read even when the first check fails, which has no
    ''' effect here.
    ''' </summary>
    Private Function xml_texto_HE4_panel37_bombas() As String
        Dim texto_xml As String

        ' The wrapper tags are always emitted, so with no answers the result is
        ' "<componentes_bombas></componentes_bombas>" rather than an empty string.
        texto_xml = ""


        texto_xml = texto_xml + "<componentes_bombas>"

        If radio_componentes_bombas_materiales_si.Checked = True Then
            ' Each resx lookup takes a key, the current language index and the resource set name,
            ' so the same key yields the sentence in the user's language.
            texto_xml = texto_xml + Idiomas.IdiomasUtilidades.leer_arquivo_resx("componentes_bombas_1", idiomaToInt(), "textos_xml_DB_HE4", False)
        End If

        If radio_componentes_bombas_caudal_nominal_si.Checked = True Then
            texto_xml = texto_xml + Idiomas.IdiomasUtilidades.leer_arquivo_resx("componentes_bombas_2", idiomaToInt(), "textos_xml_DB_HE4", False)
        End If


        If radio_componentes_bombas_pequenho.Checked = True And radio_componentes_bombas_pequenho_potencia_no.Checked = True Then
            texto_xml = texto_xml + Idiomas.IdiomasUtilidades.leer_arquivo_resx("componentes_bombas_4", idiomaToInt(), "textos_xml_DB_HE4", False)
        End If

        If radio_componentes_bombas_grande.Checked = True And radio_componentes_bombas_grande_potencia_no.Checked = True Then
            texto_xml = texto_xml + Idiomas.IdiomasUtilidades.leer_arquivo_resx("componentes_bombas_5", idiomaToInt(), "textos_xml_DB_HE4", False)
        End If

        If radio_componentes_bombas_purga_si.Checked = True Then
            texto_xml = texto_xml + Idiomas.IdiomasUtilidades.leer_arquivo_resx("componentes_bombas_6", idiomaToInt(), "textos_xml_DB_HE4", False)
        End If



        texto_xml = texto_xml + "</componentes_bombas>"

        Return texto_xml
    End Function

    ''' <summary>
    ''' Builds the piping element from three combo selections and one radio. A SelectedIndex of -1,
    ''' meaning nothing chosen, matches no Case, so that combo contributes nothing instead of
    ''' failing.
    ''' </summary>
    Private Function xml_texto_HE4_panel38_tuberias() As String
        Dim texto_xml As String

        texto_xml = ""


        texto_xml = texto_xml + "<componentes_tuberias>"


        ' The primary circuit's material appends text 1 or 2; its unions (threaded, welded,
        ' flanged) append text 3, 4 or 5.
        Select Case combo_componentes_tuberias_material.SelectedIndex
            Case 0
                texto_xml = texto_xml + Idiomas.IdiomasUtilidades.leer_arquivo_resx("componentes_tuberias_1", idiomaToInt(), "textos_xml_DB_HE4", False)

            Case 1
                texto_xml = texto_xml + Idiomas.IdiomasUtilidades.leer_arquivo_resx("componentes_tuberias_2", idiomaToInt(), "textos_xml_DB_HE4", False)

        End Select

        Select Case combo_componentes_tuberias_uniones.SelectedIndex
            Case 0
                texto_xml = texto_xml + Idiomas.IdiomasUtilidades.leer_arquivo_resx("componentes_tuberias_3", idiomaToInt(), "textos_xml_DB_HE4", False)

            Case 1
                texto_xml = texto_xml + Idiomas.IdiomasUtilidades.leer_arquivo_resx("componentes_tuberias_4", idiomaToInt(), "textos_xml_DB_HE4", False)

            Case 2
                texto_xml = texto_xml + Idiomas.IdiomasUtilidades.leer_arquivo_resx("componentes_tuberias_5", idiomaToInt(), "textos_xml_DB_HE4", False)

        End Select

        ' The paint text is independent of the material and union choices and follows them in the
        ' output order.
        If radio_componentes_tuberias_pintura_si.Checked = True Then
            texto_xml = texto_xml + Idiomas.IdiomasUtilidades.leer_arquivo_resx("componentes_tuberias_6", idiomaToInt(), "textos_xml_DB_HE4", False)
        End If


        ' The secondary circuit's indexes 0, 1 and 2 map to texts 7, 8 and 9. Any other index,
        ' including -1, writes nothing.
        Select Case combo_componentes_tuberias_circuito_secundario.SelectedIndex
            Case 0
                texto_xml = texto_xml + Idiomas.IdiomasUtilidades.leer_arquivo_resx("componentes_tuberias_7", idiomaToInt(), "textos_xml_DB_HE4", False)

            Case 1
                texto_xml = texto_xml + Idiomas.IdiomasUtilidades.leer_arquivo_resx("componentes_tuberias_8", idiomaToInt(), "textos_xml_DB_HE4", False)

            Case 2
                texto_xml = texto_xml + Idiomas.IdiomasUtilidades.leer_arquivo_resx("componentes_tuberias_9", idiomaToInt(), "textos_xml_DB_HE4", False)

        End Select


        texto_xml = texto_xml + "</componentes_tuberias>"


        Return texto_xml
    End Function

    ''' <summary>
    ''' Valves produce at most three pieces: the "yes" sentence, the user's own criteria when the
    ''' answer is "no", and the safety-valve sentence, always in that order.
    ''' </summary>
    Private Function xml_texto_HE4_panel39_valvulas() As String
        Dim texto_xml As String

        texto_xml = ""


        texto_xml = texto_xml + "<componentes_valvulas>"

        If radio_componentes_valvulas_si.Checked = True Then

            texto_xml = texto_xml + Idiomas.IdiomasUtilidades.leer_arquivo_resx("componentes_valvulas_1", idiomaToInt(), "textos_xml_DB_HE4", False)

        End If

        ' Requiring non-empty text stops a "no" answer with a blank box from adding a lone "\par "
        ' paragraph break.
        If radio_componentes_valvulas_no.Checked = True And RichTextBox_criterios_eleccion_valvulas.Text <> "" Then

            ' When valves answer no, the user's own criteria text from the rich text box is
            ' converted to XML text and written in place of a resx entry, ending its line as they do.
            texto_xml = texto_xml + funciones.funciones.pasar_texto_a_texto_xml_rtf(RichTextBox_criterios_eleccion_valvulas.Text) + "\par "

        End If


        If radio_componentes_valvulas_seguridad_si.Checked = True Then

            texto_xml = texto_xml + Idiomas.IdiomasUtilidades.leer_arquivo_resx("componentes_valvulas_2", idiomaToInt(), "textos_xml_DB_HE4", False)

        End If

        texto_xml = texto_xml + "</componentes_valvulas>"

        Return texto_xml
    End Function


    ''' <summary>
    ''' Each expansion-vessel sentence needs both the vessel type answered "yes" and its follow-up
    ''' answered "yes", so an answer left on a hidden follow-up has no effect when the vessel type
    ''' is "no".
    ''' </summary>
    Private Function xml_texto_HE4_panel40_vasos_expansion() As String
        Dim texto_xml As String

        texto_xml = ""


        texto_xml = texto_xml + "<componentes_vasos_expansion>"

        If radio_componentes_vasos_expansion_abiertos_si.Checked = True And radio_componentes_vasos_expansion_abiertos_llenado_si.Checked = True Then
            texto_xml = texto_xml + Idiomas.IdiomasUtilidades.leer_arquivo_resx("componentes_vasos_expansion_1", idiomaToInt(), "textos_xml_DB_HE4", False)
        End If


        If radio_componentes_vasos_expansion_cerrados_si.Checked = True And radio_componentes_vasos_expansion_cerrados_expansion_si.Checked = True Then
            texto_xml = texto_xml + Idiomas.IdiomasUtilidades.leer_arquivo_resx("componentes_vasos_expansion_2", idiomaToInt(), "textos_xml_DB_HE4", False)
        End If

        If radio_componentes_vasos_expansion_cerrados_si.Checked = True And radio_componentes_vasos_expansion_cerrados_transferencia_si.Checked = True Then

            ' Inside the closed-vessel transfer branch, texts 3 and 4 are independent, so both,
            ' either or neither can be written.
            If radio_componentes_vasos_expansion_cerrados_transferencia_dimensionado_si.Checked = True Then
                texto_xml = texto_xml + Idiomas.IdiomasUtilidades.leer_arquivo_resx("componentes_vasos_expansion_3", idiomaToInt(), "textos_xml_DB_HE4", False)
            End If

            ' Text 4 needs the insulation answer "no" and the outdoor-exposure answer "yes"
            ' together.
            If radio_componentes_vasos_expansion_cerrados_transferencia_aislamiento_no.Checked = True And radio_componentes_vasos_expansion_cerrados_transferencia_intemperie_si.Checked = True Then
                texto_xml = texto_xml + Idiomas.IdiomasUtilidades.leer_arquivo_resx("componentes_vasos_expansion_4", idiomaToInt(), "textos_xml_DB_HE4", False)
            End If

        End If


        texto_xml = texto_xml + "</componentes_vasos_expansion>"

        Return texto_xml
    End Function

    ''' <summary>
    ''' Text 1 covers steam with automatic traps. The steam "no" branch can add text 2, which
    ''' carries the zone temperature, and text 3, which is written for non-automatic traps.
    ''' </summary>
    Private Function xml_texto_HE4_panel42_purgadores() As String
        Dim texto_xml As String
        Dim plan_general As System.IO.StreamReader
        Dim linea_leer As String
        Dim zona_climatica As String
        Dim temperatura_zona_climatica As String
        Dim texto_purgador_2 As String

        texto_xml = ""


        texto_xml = texto_xml + "<componentes_purgadores>"

        If radio_componentes_purgadores_vapor_si.Checked = True And radio_componentes_purgadores_vapor_si_automaticos_si.Checked = True Then
            texto_xml = texto_xml + Idiomas.IdiomasUtilidades.leer_arquivo_resx("componentes_purgadores_1", idiomaToInt(), "textos_xml_DB_HE4", False)
        End If

        If radio_componentes_purgadores_vapor_no.Checked = True Then
            If radio_componentes_purgadores_vapor_no_automaticos_si.Checked = True And radio_componentes_purgadores_vapor_no_automaticos_si_estancamiento_si.Checked = True Then
                ' The zone is read from the database on every call, so the XML reflects the
                ' location stored at generation time, not necessarily what calcular_zona_climatica
                ' last displayed.
                zona_climatica = ""
                zona_climatica = obtener_zona_Climatica_DB_HE4()

                ' This zone-to-temperature mapping duplicates the one in calcular_zona_climatica,
                ' so both must be changed together or the label and the XML will disagree.
                Select Case zona_climatica
                    Case "I"
                        temperatura_zona_climatica = "130"
                    Case "II"
                        temperatura_zona_climatica = "130"
                    Case "III"
                        temperatura_zona_climatica = "130"
                    Case "IV"
                        temperatura_zona_climatica = "150"
                    Case "V"
                        temperatura_zona_climatica = "150"
                End Select

                ' The resx text for this key carries the placeholder "_____", which is replaced by
                ' the zone temperature. For zone IV the text ends up containing "150". With no zone
                ' stored the window leaves the question unanswerable, and no sentence is written.
                texto_purgador_2 = Replace(Idiomas.IdiomasUtilidades.leer_arquivo_resx("componentes_purgadores_2", idiomaToInt(), "textos_xml_DB_HE4", False), "_____", temperatura_zona_climatica)
                If zona_climatica <> "" Then texto_xml = texto_xml + texto_purgador_2
            End If

            ' Text 3 depends only on the non-automatic answer, not on the zone, so it is written
            ' even when no zone is stored.
            If radio_componentes_purgadores_vapor_no_automaticos_no.Checked = True Then
                texto_xml = texto_xml + Idiomas.IdiomasUtilidades.leer_arquivo_resx("componentes_purgadores_3", idiomaToInt(), "textos_xml_DB_HE4", False)
            End If

        End If


        texto_xml = texto_xml + "</componentes_purgadores>"

        Return texto_xml
    End Function

    ''' <summary>
    ''' Builds the filling-system element in a fixed order: risk sentences, then the filling-method
    ''' sentence, then deposits, antifreeze, mains water, contributions and automatic filling.
    ''' </summary>
    Private Function xml_texto_HE4_panel43_sistema_llenado() As String
        Dim texto_xml As String

        texto_xml = ""


        texto_xml = texto_xml + "<componentes_sistema_llenado>"

        If radio_sistema_llenado_riesgo_heladas_si.Checked = True Then
            texto_xml = texto_xml + Idiomas.IdiomasUtilidades.leer_arquivo_resx("componentes_sistema_llenado_1", idiomaToInt(), "textos_xml_DB_HE4", False)
        End If

        If radio_sistema_llenado_pureza_agua_si.Checked = True Then
            texto_xml = texto_xml + Idiomas.IdiomasUtilidades.leer_arquivo_resx("componentes_sistema_llenado_2", idiomaToInt(), "textos_xml_DB_HE4", False)
        End If

        ' Text 3 depends on frost risk or water-purity risk being present together with alguna_si.
        ' Only when neither risk is present can the ninguna branch add text 4, or, with ninguna_no,
        ' text 5 if manual filling is chosen (its question shows on ninguna_no).
        If radio_sistema_llenado_riesgo_heladas_si.Checked = True Or radio_sistema_llenado_pureza_agua_si.Checked = True Then
            If radio_sistema_llenado_alguna_si.Checked = True Then
                texto_xml = texto_xml + Idiomas.IdiomasUtilidades.leer_arquivo_resx("componentes_sistema_llenado_3", idiomaToInt(), "textos_xml_DB_HE4", False)
            End If
        Else
            If radio_sistema_llenado_ninguna_si.Checked = True Then
                texto_xml = texto_xml + Idiomas.IdiomasUtilidades.leer_arquivo_resx("componentes_sistema_llenado_4", idiomaToInt(), "textos_xml_DB_HE4", False)
            ElseIf radio_sistema_llenado_ninguna_no_manual_si.Checked = True Then
                texto_xml = texto_xml + Idiomas.IdiomasUtilidades.leer_arquivo_resx("componentes_sistema_llenado_5", idiomaToInt(), "textos_xml_DB_HE4", False)
            End If
        End If

        ' Deposits and antifreeze each add their own text and, together, also gate text 8 further
        ' down.
        If radio_sistema_llenado_deposiciones_si.Checked = True Then
            texto_xml = texto_xml + Idiomas.IdiomasUtilidades.leer_arquivo_resx("componentes_sistema_llenado_6", idiomaToInt(), "textos_xml_DB_HE4", False)
        End If

        ' The manual-refill sentence is nested under antifreeze "yes", so a refill answer left set
        ' while antifreeze is "no" is ignored.
        If radio_sistema_llenado_anticongelante_si.Checked = True Then
            If radio_sistema_llenado_anticongelante_si_relleno_manual_si.Checked = True Then
                texto_xml = texto_xml + Idiomas.IdiomasUtilidades.leer_arquivo_resx("componentes_sistema_llenado_7", idiomaToInt(), "textos_xml_DB_HE4", False)
            End If
        End If


        ' Text 8 needs at least one of deposits or antifreeze to be "yes" and the mains-water
        ' answer to be "no". For example, antifreeze "yes" with mains water "no" writes it even
        ' when deposits is "no".
        If radio_sistema_llenado_deposiciones_si.Checked = True Or radio_sistema_llenado_anticongelante_si.Checked = True Then
            If radio_sistema_llenado_agua_red_no.Checked = True Then
                texto_xml = texto_xml + Idiomas.IdiomasUtilidades.leer_arquivo_resx("componentes_sistema_llenado_8", idiomaToInt(), "textos_xml_DB_HE4", False)
            End If
        End If

        If radio_sistema_llenado_aportes_si.Checked = True Then
            texto_xml = texto_xml + Idiomas.IdiomasUtilidades.leer_arquivo_resx("componentes_sistema_llenado_9", idiomaToInt(), "textos_xml_DB_HE4", False)
        End If

        ' Texts 10 and 11 are tested separately. If neither automatic radio is checked, neither
        ' text is written.
        If radio_sistema_llenado_automaticas_si.Checked = True Then
            texto_xml = texto_xml + Idiomas.IdiomasUtilidades.leer_arquivo_resx("componentes_sistema_llenado_10", idiomaToInt(), "textos_xml_DB_HE4", False)
        End If

        If radio_sistema_llenado_automaticas_no.Checked = True Then
            texto_xml = texto_xml + Idiomas.IdiomasUtilidades.leer_arquivo_resx("componentes_sistema_llenado_11", idiomaToInt(), "textos_xml_DB_HE4", False)
        End If


        texto_xml = texto_xml + "</componentes_sistema_llenado>"

        Return texto_xml
    End Function

    ''' <summary>
    ''' Sentence 2 needs both the probes answer and its sensor follow-up. Sentences 1, 3, 4 and 5
    ''' each depend on a single radio.
    ''' </summary>
    Private Function xml_texto_HE4_panel45_sistema_electrico() As String
        Dim texto_xml As String

        texto_xml = ""


        texto_xml = texto_xml + "<componentes_sistema_electrico>"

        If radio_sistema_electrico_localizacion_si.Checked = True Then
            texto_xml = texto_xml + Idiomas.IdiomasUtilidades.leer_arquivo_resx("componentes_sistema_electrico_1", idiomaToInt(), "textos_xml_DB_HE4", False)
        End If


        If radio_sistema_electrico_sondas_si.Checked = True And radio_sistema_electrico_sondas_si_sensores_si.Checked = True Then
            texto_xml = texto_xml + Idiomas.IdiomasUtilidades.leer_arquivo_resx("componentes_sistema_electrico_2", idiomaToInt(), "textos_xml_DB_HE4", False)
        End If

        If radio_sistema_electrico_sensores_si.Checked = True Then
            texto_xml = texto_xml + Idiomas.IdiomasUtilidades.leer_arquivo_resx("componentes_sistema_electrico_3", idiomaToInt(), "textos_xml_DB_HE4", False)
        End If

        If radio_sistema_electrico_sondas_ubicacion_si.Checked = True Then
            texto_xml = texto_xml + Idiomas.IdiomasUtilidades.leer_arquivo_resx("componentes_sistema_electrico_4", idiomaToInt(), "textos_xml_DB_HE4", False)
        End If

        If radio_sistema_electrico_sondas_union_si.Checked = True Then
            texto_xml = texto_xml + Idiomas.IdiomasUtilidades.leer_arquivo_resx("componentes_sistema_electrico_5", idiomaToInt(), "textos_xml_DB_HE4", False)
        End If

        texto_xml = texto_xml + "</componentes_sistema_electrico>"

        Return texto_xml
    End Function

    ''' <summary>
    ''' Writes the tilt and orientation angles and the two losses as typed, then selects limits from
    ''' the collector placement. The limit sentence is added only when no limit is exceeded.
    ''' </summary>
    Private Function xml_texto_HE4_panel_final_perdidas() As String
        Dim texto_xml As String
        Dim perdidas_limite_caso_general As Boolean

        Dim caso_inclinacion As Integer
        Dim limite_perdidas_orientacion As Double
        Dim limite_perdidas_radiacion As Double
        Dim limite_perdidas_total_caso As Double
        Dim perdidas_orientacion As Double
        Dim perdidas_radiacion As Double
        Dim plan_general As System.IO.StreamReader
        Dim linea_leer As String


        texto_xml = ""
        perdidas_limite_caso_general = False


        ' The textbox contents are copied verbatim into the elements, so the XML holds exactly
        ' what the user typed, not a parsed number.
        texto_xml = texto_xml + "<angulo_beta>"
        texto_xml = texto_xml + tb_DB_HE4_inclinacion.Text
        texto_xml = texto_xml + "</angulo_beta>"

        texto_xml = texto_xml + "<angulo_alfa>"
        texto_xml = texto_xml + tb_DB_HE4_orientacion.Text
        texto_xml = texto_xml + "</angulo_alfa>"

        ' Each placement case sets three limits: orientation, shading and their combined total. If
        ' nothing is selected (index -1), all three stay at the Double default 0, so any positive
        ' loss counts as exceeding them.
        Select Case combo_colocacion_captadores.SelectedIndex
            Case 0 'Instalación General
                caso_inclinacion = 0
                limite_perdidas_orientacion = 10
                limite_perdidas_radiacion = 10
                limite_perdidas_total_caso = 15
                texto_xml = texto_xml + "<caso_colocacion_captadores>"
                texto_xml = texto_xml + Idiomas.IdiomasUtilidades.leer_arquivo_resx("perdidas_colocacion_captores_1", idiomaToInt(), "textos_xml_DB_HE4", False)
                texto_xml = texto_xml + "</caso_colocacion_captadores>"

            Case 1
                caso_inclinacion = 1
                limite_perdidas_orientacion = 20
                limite_perdidas_radiacion = 15
                limite_perdidas_total_caso = 30
                texto_xml = texto_xml + "<caso_colocacion_captadores>"
                texto_xml = texto_xml + Idiomas.IdiomasUtilidades.leer_arquivo_resx("perdidas_colocacion_captores_2", idiomaToInt(), "textos_xml_DB_HE4", False)
                texto_xml = texto_xml + "</caso_colocacion_captadores>"

            Case 2
                caso_inclinacion = 2
                limite_perdidas_orientacion = 40
                limite_perdidas_radiacion = 20
                limite_perdidas_total_caso = 50
                texto_xml = texto_xml + "<caso_colocacion_captadores>"
                texto_xml = texto_xml + Idiomas.IdiomasUtilidades.leer_arquivo_resx("perdidas_colocacion_captores_3", idiomaToInt(), "textos_xml_DB_HE4", False)
                texto_xml = texto_xml + "</caso_colocacion_captadores>"

        End Select
        '************************************************************************************

        perdidas_orientacion = obten_doble(tb_DB_HE4_perdidas_orientacion.Text)
        ' The numeric values from obten_doble drive the comparisons, while the raw text is what
        ' gets written to the XML.
        perdidas_radiacion = obten_doble(tb_perdidas_por_sombras.Text)
        '************************************************************************************
        texto_xml = texto_xml + "<perdidas_orientacion>"
        texto_xml = texto_xml + tb_DB_HE4_perdidas_orientacion.Text
        texto_xml = texto_xml + "</perdidas_orientacion>"

        texto_xml = texto_xml + "<perdidas_radiacion>"
        texto_xml = texto_xml + tb_perdidas_por_sombras.Text
        texto_xml = texto_xml + "</perdidas_radiacion>"

        ' The three checks use strict "greater than", so a loss exactly equal to its limit still
        ' passes. For example, with case 0 (10/10/15), losses of 8 and 7 give a total of 15, which
        ' is not above 15, so the limit sentence is written.
        If perdidas_orientacion > limite_perdidas_orientacion Then
            perdidas_limite_caso_general = True
        End If

        If perdidas_radiacion > limite_perdidas_radiacion Then
            perdidas_limite_caso_general = True
        End If

        ' The total check can fail even when each part passes. With case 1 (20/15/30), losses of
        ' 18 and 14 are each within their limits, but 32 > 30 sets the flag, so no perdidas_limite
        ' element appears.
        If perdidas_orientacion + perdidas_radiacion > limite_perdidas_total_caso Then
            perdidas_limite_caso_general = True
        End If

        If Not (perdidas_limite_caso_general) Then
            texto_xml = texto_xml + "<perdidas_limite>"
            texto_xml = texto_xml + Idiomas.IdiomasUtilidades.leer_arquivo_resx("perdidas_limite", idiomaToInt(), "textos_xml_DB_HE4", False)
            texto_xml = texto_xml + "</perdidas_limite>"
        End If

        Return texto_xml
    End Function

    ''' <summary>
    ''' Embeds the whole maintenance plan for the current language. The resource name is
    ''' "DB_HE4_plan_mantenimiento" followed by the language's extension, so each language needs its
    ''' own embedded file.
    ''' </summary>
    Private Function xml_texto_HE4_plan_mantenimiento() As String
        Dim texto_xml As String
        Dim plan_general As System.IO.StreamReader


        texto_xml = ""

        texto_xml = texto_xml + "<plan_mantenimiento>"

        plan_general = New System.IO.StreamReader(Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado("DB_HE4_plan_mantenimiento" & Idiomas.IdiomasUtilidades.get_extension_del_idioma(idiomaToInt())))
        ' The entire resource text is read at once and converted with pasar_texto_a_texto_xml
        ' before it is placed inside the element.
        texto_xml = texto_xml + funciones.clase_xml.pasar_texto_a_texto_xml(plan_general.ReadToEnd)
        plan_general.Close()
        texto_xml = texto_xml + "</plan_mantenimiento>"


        Return texto_xml
    End Function


#End Region


#Region "Cambian comportamiento de contoroles dentro formulario"

    ''' <summary>
    ''' CheckedChanged fires on both checking and unchecking, so choosing any other option in the
    ''' group runs the else branch and disables both the group and the control-type panel.
    ''' </summary>
    Private Sub radio_condiciones_generales_10m_captacion_circulacion_forzada_si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles radio_condiciones_generales_10m_captacion_circulacion_forzada_si.CheckedChanged
        If radio_condiciones_generales_10m_captacion_circulacion_forzada_si.Checked = True Then
            Groupb65.Enabled = True
            TransPanel_he4_tipo_control.Enabled = True
        Else
            Groupb65.Enabled = False
            TransPanel_he4_tipo_control.Enabled = False
        End If
    End Sub


    ''' <summary>
    ''' The parallel and series handlers both set Groupb104 and agree on the result: parallel shows
    ''' it and series hides it. Whichever of the two fires last on a switch leaves the correct
    ''' state. sender.checked is resolved at run time through late binding.
    ''' </summary>
    Private Sub radio_sistema_captacion_fila_captadores_paralelo_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles radio_sistema_captacion_fila_captadores_paralelo.CheckedChanged

        If sender.checked = True Then

            Groupb104.Visible = True

        Else
            Groupb104.Visible = False

        End If

    End Sub

    Private Sub radio_sistema_captacion_fila_captadores_serie_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles radio_sistema_captacion_fila_captadores_serie.CheckedChanged
        If sender.checked = True Then
            Groupb104.Visible = False
        Else
            Groupb104.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Groupb126 holds the closed-vessel follow-up questions. Hiding it does not clear their
    ''' answers, and the XML builder guards against that by also checking cerrados_si.
    ''' </summary>
    Private Sub radio_componentes_vasos_expansion_cerrados_si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles radio_componentes_vasos_expansion_cerrados_si.CheckedChanged

        If sender.checked = True Then
            Groupb126.Visible = True
        Else
            Groupb126.Visible = False
        End If

    End Sub

#End Region

#Region "Control pasa raton por riba de looks labels advertencias"
    ''' <summary>
    ''' Must run once before hover help works. AddHandler does not skip handlers already attached,
    ''' so a second call would make every hover and leave run twice.
    ''' </summary>
    Private Sub carga_lb_Um_advertencias()

        carga_lb_Um_manejadores(Panel22)
        carga_lb_Um_manejadores(Panel23)
        carga_lb_Um_manejadores(Panel24)
        carga_lb_Um_manejadores(Panel25)
        carga_lb_Um_manejadores(Panel26)
        carga_lb_Um_manejadores(Panel27)
        carga_lb_Um_manejadores(Panel28)
        carga_lb_Um_manejadores(Panel29)
        carga_lb_Um_manejadores(Panel30)
        carga_lb_Um_manejadores(Panel31)
        carga_lb_Um_manejadores(Panel32)
        carga_lb_Um_manejadores(Panel33)
        carga_lb_Um_manejadores(Panel34)
        carga_lb_Um_manejadores(Panel35)
        carga_lb_Um_manejadores(Panel36)
        carga_lb_Um_manejadores(Panel37)
        carga_lb_Um_manejadores(Panel38)
        carga_lb_Um_manejadores(Panel39)
        carga_lb_Um_manejadores(Panel40)
        carga_lb_Um_manejadores(Panel41)
        carga_lb_Um_manejadores(Panel42)
        carga_lb_Um_manejadores(Panel43)
        carga_lb_Um_manejadores(Panel44)
        carga_lb_Um_manejadores(Panel45)
        carga_lb_Um_manejadores(Panel46)
        carga_lb_Um_manejadores(Panel47)
        carga_lb_Um_manejadores(Panel48)
        carga_lb_Um_manejadores(Panel49)
        carga_lb_Um_manejadores(Panel50)


    End Sub

    Private Sub carga_lb_Um_manejadores(ByVal panel As System.Windows.Forms.Panel)
        Dim ctl_temporal As System.Windows.Forms.Control


        ' Only direct children of the panel are visited, so labels placed inside a group box or
        ' another container within the panel get no hover help.
        For Each ctl_temporal In panel.Controls

            ' The exact type name is compared, so subclasses such as LinkLabel (whose GetType is
            ' System.Windows.Forms.LinkLabel) are excluded.
            If ctl_temporal.GetType.ToString = "System.Windows.Forms.Label" Then

                AddHandler ctl_temporal.MouseHover, AddressOf PasaRatoPorRiba
                AddHandler ctl_temporal.MouseLeave, AddressOf MarchaRatodeEnriba

            End If

        Next

    End Sub

    ''' <summary>
    ''' Shows panel_mensaxe near the cursor with the text whose resx key is stored in the label's
    ''' Tag. MousePosition is in screen coordinates, and the primary screen's width is used as the
    ''' right edge.
    ''' </summary>
    Private Sub PasaRatoPorRiba(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim locacion As System.Drawing.Point
        Dim tag As String
        Dim width_iframe As Integer
        Dim height_iframe As Integer


        locacion = Windows.Forms.Control.MousePosition

        tag = ""
        tag = sender.tag


        ' A Tag of Nothing also equals "" under VB string comparison, so labels without a tag
        ' return here and show no panel.
        If tag = "" Then
            Exit Sub
        End If


        ' If half the panel would extend past the right edge, the panel is placed entirely left of
        ' the cursor; otherwise it is centred on it. For example, with a 200-wide panel, x = 1850
        ' and a 1920-wide screen, 1950 > 1920, so the left edge becomes 1650.
        If (locacion.X + (panel_mensaxe.Width / 2)) > Windows.Forms.Screen.PrimaryScreen.Bounds.Width Then
            width_iframe = locacion.X - (panel_mensaxe.Width)
        Else
            width_iframe = locacion.X - (panel_mensaxe.Width / 2)
        End If

        ' The panel normally sits 5 pixels above the cursor. If that would go above the top, it
        ' moves 24 pixels below instead. For example, with an 80-high panel and y = 50, 50 - 80 -
        ' 5 = -35, so the top becomes 74.
        If ((locacion.Y - panel_mensaxe.Height) - 5) < 0 Then
            height_iframe = locacion.Y + 24 'pointer size
        Else
            height_iframe = (locacion.Y - panel_mensaxe.Height) - 5
        End If

        ' The same Tag value doubles as the resx key in textos_xml_DB_HE4, so a Tag without a
        ' matching entry shows whatever the lookup returns for a missing key.
        panel_mensaxe.mensaxe = Idiomas.IdiomasUtilidades.leer_arquivo_resx(sender.tag, idiomaToInt(), "textos_xml_DB_HE4", False)
        panel_mensaxe.Location = New Point(width_iframe, height_iframe)
        panel_mensaxe.Visible = True
        panel_mensaxe.Show()

    End Sub

    ''' <summary>
    ''' Only hides the panel, leaving its text and position in place to be overwritten on the next
    ''' hover.
    ''' </summary>
    Private Sub MarchaRatodeEnriba(ByVal sender As Object, ByVal e As System.EventArgs)

        panel_mensaxe.Visible = False

    End Sub

#End Region


#Region "Muestra info"
    ''' <summary>
    ''' One handler serves all these labels, so each opens the same orientation info file. To add a
    ''' label, append it to the Handles list.
    ''' </summary>
    Private Sub Label8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label8.Click, _
     Label25.Click, _
       Label43.Click, _
         Label46.Click, _
          Label49.Click, _
           Label50.Click, _
            Label55.Click, _
     Label68.Click, _
     Label114.Click, _
      Label154.Click, _
       Label211.Click, _
        Label212.Click, _
     Label238.Click, _
     Label239.Click, _
      Label240.Click, _
       Label241.Click, _
    Label280.Click, _
     Label296.Click, _
      Label311.Click, _
       Label327.Click, _
        Label336.Click, _
         Label376.Click


        mostrar_info_DB_HE("DB_HE1_info_orientacion_red.rtf", False, "Orientación")

    End Sub

    ''' <summary>
    ''' Shared handler for these labels, all opening the enclosure-types info file.
    ''' </summary>
    Private Sub Label11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label11.Click, _
    Label29.Click, _
     Label67.Click, _
      Label160.Click, _
       Label195.Click, _
      Label234.Click, _
      Label270.Click, _
     Label302.Click, _
    Label361.Click, _
  Label381.Click, _
 Label403.Click

        mostrar_info_DB_HE("DB_HE1_info_tipos_peches.rtf", False, "Cerramientos definidos en la envolvente térmica")

    End Sub

    Private Sub Label_info_CTER_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label45.Click, Label213.Click

        ' The file name carries the three-character language code, so a separate RTF must exist
        ' for each language.
        mostrar_info_DB_HE("DB_HE1_info_C_Ter_" & Get_idioma_en_tres_caracteres() & ".rtf", False, "Cerramientos en contacto con el terreno")

    End Sub

#End Region

#Region "Calcula Zona Climatica de puss"
    ''' <summary>
    ''' With no stored zone, the steam-trap group is disabled and a link is shown instead. Otherwise
    ''' the group is enabled, the link hidden, and the label text is given the zone's temperature.
    ''' </summary>
    Private Sub calcular_zona_climatica()
        Dim zona_climatica As String
        Dim temperatura_zona_climatica As String
        Dim texto_lb_purgadores_no_automaticos As String

        zona_climatica = ""
        zona_climatica = obtener_zona_Climatica_DB_HE4()

        If zona_climatica = "" Then
            Gb_zona_climatica_purgador.Enabled = False
            Link_zona_climatica_DB_HE.Visible = True
            Exit Sub
        End If

        Gb_zona_climatica_purgador.Enabled = True
        Link_zona_climatica_DB_HE.Visible = False

        Select Case zona_climatica

            Case "I"
                temperatura_zona_climatica = "130"

            Case "II"
                temperatura_zona_climatica = "130"

            Case "III"
                temperatura_zona_climatica = "130"

            Case "IV"
                temperatura_zona_climatica = "150"

            Case "V"
                temperatura_zona_climatica = "150"

        End Select

        ' The resx text for this key contains its own key name as the placeholder, and Replace
        ' substitutes the temperature. For zone II that placeholder becomes "130".
        texto_lb_purgadores_no_automaticos = Replace(Idiomas.IdiomasUtilidades.leer_arquivo_resx("temperatura_zona_climatica_purgador", idiomaToInt(), "textos_xml_DB_HE4", False), "temperatura_zona_climatica_purgador", temperatura_zona_climatica)

        lb_purgadores_vapor_no_automaticos.Text = texto_lb_purgadores_no_automaticos

    End Sub

    ''' <summary>
    ''' Reads the first row of Datos_Localizacion and maps valor_zona_climatica_CTE values 1 to 5 to
    ''' "I" to "V". It returns "" when there is no connection, a non-empty error_txt after the
    ''' query, no rows, or any other value.
    ''' </summary>
    Function obtener_zona_Climatica_DB_HE4() As String
        Dim consulta As String
        Dim ds As DataSet
        Dim zona_climatica As String

        zona_climatica = ""

        If Not oconn_P Is Nothing Then
            consulta = ""
            ' Points the shared acceso_bd at oconn_P before querying, so a later use of acceso_bd
            ' in this form also runs on this connection.
            acceso_bd.conexion = oconn_P
            consulta = "select * from Datos_Localizacion"
            ds = acceso_bd.ejecuta_consulta(consulta, error_txt)

            If error_txt = "" Then
                If ds.Tables(0).Rows.Count > 0 Then
                    ' Only row 0 is read, so if the table held several rows, the others would be
                    ' ignored. FixNull is applied first so that a null field does not reach the
                    ' Select Case.
                    Select Case funciones.funciones.FixNull(ds.Tables(0).Rows(0).Item("valor_zona_climatica_CTE"))
                        Case 1
                            zona_climatica = "I"
                        Case 2
                            zona_climatica = "II"
                        Case 3
                            zona_climatica = "III"
                        Case 4
                            zona_climatica = "IV"
                        Case 5
                            zona_climatica = "V"
                    End Select
                End If
            End If
        End If
        Return zona_climatica
    End Function


    ''' <summary>
    ''' Runs coloca_paneles on every change of this radio, both when it is checked and when it is
    ''' unchecked.
    ''' </summary>
    Private Sub radio_DB_HE4_condiciones_componentes_memorias_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles radio_DB_HE4_condiciones_componentes_memorias.CheckedChanged
        coloca_paneles()
    End Sub

#End Region

End Class
