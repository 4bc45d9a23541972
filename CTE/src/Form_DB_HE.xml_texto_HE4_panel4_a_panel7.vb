' Builds the XML fragments for the HE4 part of the generated document: the minimum solar
' contribution to domestic hot water, the general conditions and components, the primary circuit,
' the working fluid and frost protection. Each private function reads the form's radio buttons,
' check boxes, text boxes and child controls at call time. It wraps element tags around either
' fixed texts taken from embedded resources or values the user typed. Resource names are a base
' key followed by the extension that get_extension_del_idioma returns for idiomaToInt, so the
' output language follows that field. None of these functions calls another, and they share only
' the form's controls and idiomaToInt.
Partial Public Class Form_DB_HE
    Inherits formulario_resx.form_resx

    ''' <summary>
    ''' Devuleve el texto xml para el panel 4 de la seccion HE 4 - contribucion solar minima de ACS
    ''' </summary>
    ''' <returns>string con el texto xml</returns>

    Private Function xml_texto_HE4_panel4() As String
        ' Grows by concatenation into a run of sibling elements with no single root, so whatever
        ' receives the result has to place it inside an enclosing element.
        Dim cadena_xml As String = ""
        ' The Yes answer produces the full justification (tables, values, optional sections). Any
        ' other state falls to the Else branch, which writes only the "does not apply" text.
        If radio_contribucion_solar_minima_si.Checked Then
            cadena_xml &= "<aplicacion_HE4>"
            ' Same pattern as every resource read in this file: build the name (for example
            ' "DB_HE4_aplicacion_si" plus the language extension), read the whole stream, escape
            ' it with pasar_texto_a_texto_xml, and wrap it in its tag.
            Dim sr As New IO.StreamReader(Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado("DB_HE4_aplicacion_si" & Idiomas.IdiomasUtilidades.get_extension_del_idioma(idiomaToInt)))
            cadena_xml &= funciones.clase_xml.pasar_texto_a_texto_xml(sr.ReadToEnd)
            cadena_xml &= "</aplicacion_HE4>"

            '***********************
            'Contribucion solar minima 
            cadena_xml &= "<aplica_HE4>"
            ' The same variable is pointed at a new reader; the earlier reader is not used again
            ' after its ReadToEnd.
            sr = New IO.StreamReader(Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado("DB_HE4_aplica_seccion" & Idiomas.IdiomasUtilidades.get_extension_del_idioma(idiomaToInt)))
            cadena_xml &= funciones.clase_xml.pasar_texto_a_texto_xml(sr.ReadToEnd)
            cadena_xml &= "</aplica_HE4>"

            '************************
            'INSERSION DE DEMANDA ACS
            cadena_xml &= "<zona_climatica_contribucion>"
            ' The climatic zone of the ACS contribution control is written here ahead of the
            ' demand table. The same value is written again later as zona_climatica_solar, so both
            ' elements appear.
            cadena_xml &= funciones.clase_xml.pasar_texto_a_texto_xml(Control_DB_HE4_Contribucion_solar1.ZonaClimatica)
            cadena_xml &= "</zona_climatica_contribucion>"


            ' The demand-criteria combo chooses the table layout. Index 0 uses the 60-degree
            ' table, whose rows carry no temperatures. Index 1 uses the other-temperature table,
            ' whose rows add two temperature columns. Any other index, such as -1 when nothing is
            ' selected, writes no demand table, and output continues straight to the contribution
            ' section.
            Select Case ccf_db_HE4_criterios_demanda.SelectedIndex
                'La fiocha la ha rellendo por temperatura objetivo
                Case 0
                    cadena_xml &= "<tabla_criterios_solar>"
                    ' The header text for the 60-degree table goes inside tabla_criterios_solar.
                    ' Case 1 instead wraps its header in tabla_contribucion_solar.
                    sr = New IO.StreamReader(Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado("DB_HE4_aplica_seccion_criterios60" & Idiomas.IdiomasUtilidades.get_extension_del_idioma(idiomaToInt)))
                    cadena_xml &= funciones.clase_xml.pasar_texto_a_texto_xml(sr.ReadToEnd)
                    cadena_xml &= "</tabla_criterios_solar>"

                    ' When Criterios is Nothing, only the header above is written. An empty array
                    ' also gives no rows, because For 0 To -1 runs zero times.
                    If Not Control_DH_HE4_criterios_demanda_60_grados1.Criterios Is Nothing Then
                        For j = 0 To Control_DH_HE4_criterios_demanda_60_grados1.Criterios.Length - 1
                            ' Each criterion becomes one contribucion_solar_tabla element. Its
                            ' numeric fields go through ToString without a format provider, so for
                            ' floating-point fields the decimal separator follows the thread's
                            ' current culture.
                            Dim c As Tipos_de_datos.Estructuras.DB_HE4_criterio_demanda = Control_DH_HE4_criterios_demanda_60_grados1.Criterios(j)
                            cadena_xml &= "<contribucion_solar_tabla>"
                            cadena_xml &= "<criterio_he4>" & funciones.clase_xml.pasar_texto_a_texto_xml(c.sCriterio_demanda) & "</criterio_he4>"
                            cadena_xml &= "<unidad_criterio_he4>" & funciones.clase_xml.pasar_texto_a_texto_xml(c.sUnidad_medida) & "</unidad_criterio_he4>"
                            cadena_xml &= "<num_unidades_criterio_he4>" & funciones.clase_xml.pasar_texto_a_texto_xml(c.dnumero_unidades.ToString) & "</num_unidades_criterio_he4>"
                            cadena_xml &= "<litros_acs_he4>" & funciones.clase_xml.pasar_texto_a_texto_xml(c.dLitros.ToString) & "</litros_acs_he4>"
                            cadena_xml &= "<demanda_he4>" & funciones.clase_xml.pasar_texto_a_texto_xml(c.dDemanda.ToString) & "</demanda_he4>"
                            cadena_xml &= "</contribucion_solar_tabla>"
                            ' This element sits inside the loop, so it is repeated after every
                            ' row. With 3 criteria the output is row, total, row, total, row,
                            ' total, and with no criteria there is no total.
                            cadena_xml &= "<suma_criterios>" & funciones.clase_xml.pasar_texto_a_texto_xml(tb_total_demanda_60_grados.Text) & "</suma_criterios>"

                        Next
                    End If
                ' Same row layout as case 0, plus the temperature fields taken from each
                ' criterion.
                Case 1
                    ' This header uses the tag name tabla_contribucion_solar, which the
                    ' contribution section below also uses, so in this case that tag appears
                    ' twice.
                    cadena_xml &= "<tabla_contribucion_solar>"
                    sr = New IO.StreamReader(Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado("DB_HE4_aplica_seccion_criteriosno60" & Idiomas.IdiomasUtilidades.get_extension_del_idioma(idiomaToInt)))
                    cadena_xml &= funciones.clase_xml.pasar_texto_a_texto_xml(sr.ReadToEnd)

                    cadena_xml &= "</tabla_contribucion_solar>"

                    If Not Control_DB_HE4_criterios_demanda_diferente60_grados1.Criterios Is Nothing Then
                        For j = 0 To Control_DB_HE4_criterios_demanda_diferente60_grados1.Criterios.Length - 1
                            Dim c As Tipos_de_datos.Estructuras.DB_HE4_criterio_demanda = Control_DB_HE4_criterios_demanda_diferente60_grados1.Criterios(j)
                            cadena_xml &= "<contribucion_solar_tabla>"
                            cadena_xml &= "<criterio_he4>" & funciones.clase_xml.pasar_texto_a_texto_xml(c.sCriterio_demanda) & "</criterio_he4>"
                            cadena_xml &= "<unidad_criterio_he4>" & funciones.clase_xml.pasar_texto_a_texto_xml(c.sUnidad_medida) & "</unidad_criterio_he4>"
                            cadena_xml &= "<num_unidades_criterio_he4>" & funciones.clase_xml.pasar_texto_a_texto_xml(c.dnumero_unidades.ToString) & "</num_unidades_criterio_he4>"
                            cadena_xml &= "<litros_acs_he4>" & funciones.clase_xml.pasar_texto_a_texto_xml(c.dLitros.ToString) & "</litros_acs_he4>"
                            ' The element names do not follow the field names:
                            ' temperatura_media_he4 receives dTemp_Agua_Fria and
                            ' temperatura_agua_he4 receives dTemp_Referencia. Anything that reads
                            ' these tags depends on this mapping.
                            cadena_xml &= "<temperatura_media_he4>" & funciones.clase_xml.pasar_texto_a_texto_xml(c.dTemp_Agua_Fria.ToString) & "</temperatura_media_he4>"
                            cadena_xml &= "<temperatura_agua_he4>" & funciones.clase_xml.pasar_texto_a_texto_xml(c.dTemp_Referencia.ToString) & "</temperatura_agua_he4>"
                            cadena_xml &= "<demanda_he4>" & funciones.clase_xml.pasar_texto_a_texto_xml(c.dDemanda.ToString) & "</demanda_he4>"
                            cadena_xml &= "</contribucion_solar_tabla>"

                            cadena_xml &= "<suma_criterios>" & funciones.clase_xml.pasar_texto_a_texto_xml(tb_total_demanda_60_grados.Text) & "</suma_criterios>"


                        Next
                    End If
            End Select


            cadena_xml &= "<tabla_contribucion_solar>"
            ' The contribution-section header is written in every Yes case, whatever the combo
            ' selection.
            Dim sr1 As New IO.StreamReader(Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado("DB_HE4_aplica_seccion_contribucion_solar" & Idiomas.IdiomasUtilidades.get_extension_del_idioma(idiomaToInt)))
            cadena_xml &= funciones.clase_xml.pasar_texto_a_texto_xml(sr1.ReadToEnd)
            cadena_xml &= "</tabla_contribucion_solar>"

            ' Every value from here to End With comes from the ACS solar contribution control, not
            ' from the pool control used further down.
            With Control_DB_HE4_Contribucion_solar1
                cadena_xml &= "<fuente_energetica>"
                ' The property is lower-cased before matching, so "Joule" selects the control
                ' named radio_DB_HE4_fuente_joule. Any other value, empty included, leaves
                ' fuente_energetica empty. For the two matched values, Find searches nested
                ' controls and takes element (0), so if no control has that name, indexing the
                ' empty result throws.
                Select Case LCase(.fuente_energetica)
                    ' The chosen option's caption, in the window's language.
                    Case "general", "joule" : cadena_xml &= funciones.clase_xml.pasar_texto_a_texto_xml(.Controls.Find("radio_DB_HE4_fuente_" & LCase(.fuente_energetica), True)(0).Text)

                End Select
                cadena_xml &= "</fuente_energetica>"


                cadena_xml &= "<calculo_demanda_ACS>"
                ' The computed demand, converted with ToString and escaped like the other values.
                cadena_xml &= funciones.clase_xml.pasar_texto_a_texto_xml(.demanda.ToString)
                cadena_xml &= "</calculo_demanda_ACS>"

                cadena_xml &= "<zona_climatica_solar>"
                cadena_xml &= funciones.clase_xml.pasar_texto_a_texto_xml(.ZonaClimatica)
                cadena_xml &= "</zona_climatica_solar>"

                ' The required minimum and the project's contribution are written one after the
                ' other, so the document can set one against the other.
                cadena_xml &= "<contribucion_solar_minima>"
                cadena_xml &= funciones.clase_xml.pasar_texto_a_texto_xml(.ContribucionMinima.ToString)
                cadena_xml &= "</contribucion_solar_minima>"

                cadena_xml &= "<contribucion_solar_proxecto>"
                cadena_xml &= funciones.clase_xml.pasar_texto_a_texto_xml(.Contribucion_proyecto.ToString)
                cadena_xml &= "</contribucion_solar_proxecto>"
            End With

            If radio_piscina_cubierta_si.Checked Then 'Porque antes de ecivir onicialmnete la Contribucion solar minimas del ACS, hay que comprbar que piscina subierta esta a no pues si es a si en la funcion de calculo ya se ha minimizado.

                cadena_xml &= "<tabla_contribucion_solar_minima>"
                sr = New IO.StreamReader(Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado("DB_HE4_aplica_seccion_contribucion_solar_piscina" & Idiomas.IdiomasUtilidades.get_extension_del_idioma(idiomaToInt)))
                cadena_xml &= funciones.clase_xml.pasar_texto_a_texto_xml(sr.ReadToEnd)
                cadena_xml &= "</tabla_contribucion_solar_minima>"

                ' The pool control's values reuse the zona_climatica_solar tag. When the covered
                ' pool is Yes, that tag therefore appears twice: first for ACS, then for the pool.
                With Control_DB_HE4_contribucion_piscina

                    cadena_xml &= "<zona_climatica_solar>"
                    cadena_xml &= funciones.clase_xml.pasar_texto_a_texto_xml(.ZonaClimatica)
                    cadena_xml &= "</zona_climatica_solar>"

                    cadena_xml &= "<contribucion_solar_minima_piscina>"
                    cadena_xml &= funciones.clase_xml.pasar_texto_a_texto_xml(.ContribucionMinima.ToString)
                    cadena_xml &= "</contribucion_solar_minima_piscina>"

                    cadena_xml &= "<contribucion_solar_proxecto_piscina>"
                    cadena_xml &= funciones.clase_xml.pasar_texto_a_texto_xml(.Contribucion_proyecto.ToString)
                    cadena_xml &= "</contribucion_solar_proxecto_piscina>"

                End With
            End If

            ' The zone radiation table text is written in every Yes case, after the contribution
            ' values and any pool block.
            cadena_xml &= "<tabla_radiacion_solar_zona>"
            Dim sr2 As New IO.StreamReader(Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado("DB_HE4_aplica_seccion_tabla_zona_climatica" & Idiomas.IdiomasUtilidades.get_extension_del_idioma(idiomaToInt)))
            cadena_xml &= funciones.clase_xml.pasar_texto_a_texto_xml(sr2.ReadToEnd)
            cadena_xml &= "</tabla_radiacion_solar_zona>"

            'Si la contribucion minima no llega al minimo se justifica inotrduccendo estos campos
            If Control_DB_HE4_Contribucion_solar1.advertencia_contribucion Or (radio_piscina_cubierta_si.Checked And Control_DB_HE4_contribucion_piscina.advertencia_contribucion) Then
                ' Or and And here do not short-circuit, so every operand is evaluated. The pool
                ' warning only counts when the covered-pool radio is Yes. For example, an ACS
                ' warning of False with a pool warning of True but pool set to No skips this whole
                ' block.
                cadena_xml &= "<justificacion_no_contribucion>"
                Dim sr_imposibilidad_solar As New IO.StreamReader(Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado("DB_HE4_aplica_seccion_justificacion_no_contribucion" & Idiomas.IdiomasUtilidades.get_extension_del_idioma(idiomaToInt)))
                cadena_xml &= funciones.clase_xml.pasar_texto_a_texto_xml(sr_imposibilidad_solar.ReadToEnd)
                cadena_xml &= "</justificacion_no_contribucion>"

                cadena_xml &= "<justificacion_no_cumplir_contribucion>"
                ' The user's free-text justification is escaped like the resource texts. If the
                ' box is empty, the element is written empty.
                cadena_xml &= funciones.clase_xml.pasar_texto_a_texto_xml(RichTb_justificacion_imposibilidad_contribucion_solar.Text)
                cadena_xml &= "</justificacion_no_cumplir_contribucion>"

            End If

            If radio_db_he4_ocupaciones_parciales_si.Checked And radio_db_he4_ocupaciones_parciales_si.Checked Then
                ' The partial-occupation text is added only when its Yes radio is checked.
                cadena_xml &= "<ocupaciones_parciales>"
                Dim sr_ocupaciones_parciales As New IO.StreamReader(Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado("DB_HE4_ocupaciones_parciales" & Idiomas.IdiomasUtilidades.get_extension_del_idioma(idiomaToInt)))
                cadena_xml &= funciones.clase_xml.pasar_texto_a_texto_xml(sr_ocupaciones_parciales.ReadToEnd)
                cadena_xml &= "</ocupaciones_parciales>"
            End If

            If radio_db_he4_contribucion_110_si.Checked Then
                ' One contribucion_110 element holds the general text followed by a further
                ' embedded text for each checked measure box, checked in the order A, B, C, D,
                ' with no separator between the pieces.
                cadena_xml &= "<contribucion_110>"
                Dim sr_contribucion_110 As New IO.StreamReader(Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado("DB_HE4_contribucion_110" & Idiomas.IdiomasUtilidades.get_extension_del_idioma(idiomaToInt)))
                cadena_xml &= funciones.clase_xml.pasar_texto_a_texto_xml(sr_contribucion_110.ReadToEnd)

                If ck_db_he4_contribucion_110_medidaA.Checked Then
                    Dim sr1_contribucion_110 As New IO.StreamReader(Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado("DB_HE4_contribucion_110_medidaA" & Idiomas.IdiomasUtilidades.get_extension_del_idioma(idiomaToInt)))
                    cadena_xml &= funciones.clase_xml.pasar_texto_a_texto_xml(sr1_contribucion_110.ReadToEnd)
                End If
                If ck_db_he4_contribucion_110_medidaB.Checked Then
                    Dim sr4_contribucion_110 As New IO.StreamReader(Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado("DB_HE4_contribucion_110_medidaB" & Idiomas.IdiomasUtilidades.get_extension_del_idioma(idiomaToInt)))
                    cadena_xml &= funciones.clase_xml.pasar_texto_a_texto_xml(sr4_contribucion_110.ReadToEnd)
                End If
                If ck_db_he4_contribucion_110_medidaC.Checked Then
                    Dim sr2_contribucion_110 As New IO.StreamReader(Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado("DB_HE4_contribucion_110_medidaC" & Idiomas.IdiomasUtilidades.get_extension_del_idioma(idiomaToInt)))
                    cadena_xml &= funciones.clase_xml.pasar_texto_a_texto_xml(sr2_contribucion_110.ReadToEnd)
                End If
                If ck_db_he4_contribucion_110_medidaD.Checked Then
                    Dim sr3_contribucion_110 As New IO.StreamReader(Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado("DB_HE4_contribucion_110_medidaC" & Idiomas.IdiomasUtilidades.get_extension_del_idioma(idiomaToInt)))
                    cadena_xml &= funciones.clase_xml.pasar_texto_a_texto_xml(sr3_contribucion_110.ReadToEnd)


                End If
                cadena_xml &= "</contribucion_110>"
            End If

            If radio_db_he4_vigilancia_instalacion_si.Checked Then
                ' The installation-monitoring text is added only when its Yes radio is checked.
                cadena_xml &= "<vigilancia_instalacion>"
                Dim sr_vigilancia_instalacion As New IO.StreamReader(Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado("DB_HE4_vigilancia_instalacion" & Idiomas.IdiomasUtilidades.get_extension_del_idioma(idiomaToInt)))
                cadena_xml &= funciones.clase_xml.pasar_texto_a_texto_xml(sr_vigilancia_instalacion.ReadToEnd)
                cadena_xml &= "</vigilancia_instalacion>"
            End If


        Else
            ' In this branch the result holds only aplicacion_HE4. No table, value or optional
            ' section from the Yes branch is produced.
            cadena_xml &= "<aplicacion_HE4>"
            Dim sr_no As New IO.StreamReader(Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado("DB_HE4_aplicacion_no" & Idiomas.IdiomasUtilidades.get_extension_del_idioma(idiomaToInt)))
            cadena_xml &= funciones.clase_xml.pasar_texto_a_texto_xml(sr_no.ReadToEnd)
            cadena_xml &= "</aplicacion_HE4>"

        End If
        Return cadena_xml
    End Function

#Region "HE4 - Panel5 - Condiciones generales"

    ''' <summary>
    ''' Retorna el texto xml para las condiciones generales y componentes 
    ''' </summary>
    ''' <returns>String --> xml con las condciones generales y componentres</returns>
    ''' <remarks>importante DBHE4 es la intalacion de consumo interior de acs</remarks>
    Private Function xml_texto_HE4_condiciones_generales() As String

        ' Always returns the condiciones_generales_componentes wrapper, which is empty if neither
        ' radio is checked. The two checks are separate Ifs, so if both radios were checked, both
        ' texts would be appended.
        Dim xml As String = ""
        xml &= "<condiciones_generales_componentes>"

        If radio_DB_HE4_condiciones_componentes_memorias.Checked Then

            ' Text from leer_arquivo_resx is appended as returned, without
            ' pasar_texto_a_texto_xml, so each entry in textos_xml_DB_HE4 has to be valid XML
            ' content already.
            xml &= Idiomas.IdiomasUtilidades.leer_arquivo_resx("condiciones_generales_componentes_memorias", idiomaToInt, "textos_xml_DB_HE4", False)

        End If
        If radio_DB_HE4_condiciones_componentes_usuario.Checked Then

            ' The user option adds two entries in a fixed order: general conditions first, then
            ' components.
            xml &= Idiomas.IdiomasUtilidades.leer_arquivo_resx("condiciones_generales_usuario", idiomaToInt, "textos_xml_DB_HE4", False)

            xml &= Idiomas.IdiomasUtilidades.leer_arquivo_resx("componentes_usuario", idiomaToInt, "textos_xml_DB_HE4", False)

        End If
        xml &= "</condiciones_generales_componentes>"
        Return xml
    End Function
    ''' <summary>
    ''' Writes the two user rich text boxes using their plain Text property, escaped with the RTF
    ''' variant. Each is followed by " \par ", the RTF paragraph control word, so this content is
    ''' meant to end up inside RTF output.
    ''' </summary>
    Private Function xml_texto_HE4_condiciones_generales_usuario() As String
        Dim xml As String = ""
        xml &= "<condiciones_generales_usuario>"
        xml &= funciones.funciones.pasar_texto_a_texto_xml_rtf(RichTextBox_condiciones_generales.Text) & " \par "

        xml &= "</condiciones_generales_usuario>"
        xml &= "<componentes_usuario>"
        xml &= funciones.funciones.pasar_texto_a_texto_xml_rtf(RichTextBox_componentes_instalacion.Text) & " \par "
        xml &= "</componentes_usuario>"
        Return xml
    End Function

#End Region

#Region "HE4 - Panel6 - condicion componentes grales"
    ''' <summary>
    ''' Esta funcion devuelve el texto para el panel 5 de la instalacion de acs- condiciones generales del circuito primario
    ''' </summary>
    ''' <returns>string con el txto xml para esta dala</returns>
    Private Function xml_texto_HE4_panel5() As String
        ' Every checked condition appends its resource text, in this fixed order, into a single
        ' condiciones_generales element with no separator. If no condition applies, the element is
        ' empty.
        Dim cadena As String = ""
        cadena &= "<condiciones_generales>"

        If radio_condiciones_generales_circuito_primario_si.Checked Then

            Dim sr As New IO.StreamReader(Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado("DB_HE4_condiciones_generales_circuito_primario" & Idiomas.IdiomasUtilidades.get_extension_del_idioma(idiomaToInt)))

            cadena &= funciones.clase_xml.pasar_texto_a_texto_xml(sr.ReadToEnd)
        End If

        ' Both answers are required. For example, 10 m of collection Yes with forced circulation
        ' No adds nothing.
        If radio_condiciones_generales_10m_captacion_si.Checked And radio_condiciones_generales_10m_captacion_circulacion_forzada_si.Checked Then

            Dim sr As New IO.StreamReader(Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado("DB_HE4_condiciones_generales_10m_captacion" & Idiomas.IdiomasUtilidades.get_extension_del_idioma(idiomaToInt)))

            cadena &= funciones.clase_xml.pasar_texto_a_texto_xml(sr.ReadToEnd)
        End If

        ' The text is added only when water at 60 degrees is Yes and galvanized steel is No.
        If radio_condiciones_generales_agua_60_si.Checked And radio_condiciones_generales_agua_60_acero_galvanizado_no.Checked Then

            Dim sr As New IO.StreamReader(Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado("DB_HE4_condiciones_generales_agua_60" & Idiomas.IdiomasUtilidades.get_extension_del_idioma(idiomaToInt)))

            cadena &= funciones.clase_xml.pasar_texto_a_texto_xml(sr.ReadToEnd)

        End If

        ' The regulations text is added only when its Yes radio is checked.
        If radio_condiciones_generales_reglamentacion_si.Checked Then

            Dim sr As New IO.StreamReader(Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado("DB_HE4_condiciones_generales_reglamentacion" & Idiomas.IdiomasUtilidades.get_extension_del_idioma(idiomaToInt)))

            cadena &= funciones.clase_xml.pasar_texto_a_texto_xml(sr.ReadToEnd)

        End If

        ' The electrolytic sleeves text is added only when its Yes radio is checked.
        If radio_condiciones_generales_manguitos_electroliticos_si.Checked Then

            Dim sr As New IO.StreamReader(Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado("DB_HE4_condiciones_generales_manguitos" & Idiomas.IdiomasUtilidades.get_extension_del_idioma(idiomaToInt)))

            cadena &= funciones.clase_xml.pasar_texto_a_texto_xml(sr.ReadToEnd)

        End If
        cadena &= "</condiciones_generales>"

        Return cadena
    End Function

#End Region
#Region "HE4- Panel7 - Fluido de trabajo"

    ''' <summary>
    ''' Devuelve el texto xml del diu del panel 6 - Fluido de trabajo de la instalacion de ACS en funcion de lso datos introducidos
    ''' </summary>
    ''' <returns>string con el diu y el texto xml</returns>

    Private Function xml_texto_HE4_panel6() As String
        ' The carrier-fluid text comes first, then the texts for whichever primary-circuit fluid
        ' radios are checked, then at most one pH text. All of them go into one fluido_trabajo
        ' element.
        Dim cadena As String = ""
        cadena &= "<fluido_trabajo>"
        If radio_fluido_trabajo_fluido_portador_si.Checked Then
            Dim sr As New IO.StreamReader(Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado("DB_HE4_fluido_portador" & Idiomas.IdiomasUtilidades.get_extension_del_idioma(idiomaToInt)))

            cadena &= funciones.clase_xml.pasar_texto_a_texto_xml(sr.ReadToEnd)
        End If
        ' Each primary-circuit fluid radio is tested with its own If, not an ElseIf, so the
        ' appended texts are exactly those of the radios that are checked.
        If radio_fluido_trabajo_fluido_circuito_primario_red.Checked Then
            Dim sr As New IO.StreamReader(Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado("DB_HE4_fluido_tipo1" & Idiomas.IdiomasUtilidades.get_extension_del_idioma(idiomaToInt)))

            cadena &= funciones.clase_xml.pasar_texto_a_texto_xml(sr.ReadToEnd)
        End If
        If radio_fluido_trabajo_fluido_circuito_primario_desmineralizada.Checked Then
            Dim sr As New IO.StreamReader(Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado("DB_HE4_fluido_tipo2" & Idiomas.IdiomasUtilidades.get_extension_del_idioma(idiomaToInt)))

            cadena &= funciones.clase_xml.pasar_texto_a_texto_xml(sr.ReadToEnd)
        End If
        If radio_fluido_trabajo_fluido_circuito_primario_aditivos.Checked Then
            Dim sr As New IO.StreamReader(Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado("DB_HE4_fluido_tipo3" & Idiomas.IdiomasUtilidades.get_extension_del_idioma(idiomaToInt)))

            cadena &= funciones.clase_xml.pasar_texto_a_texto_xml(sr.ReadToEnd)
        End If
        If radio_fluido_trabajo_fluido_circuito_primario_otros.Checked Then
            Dim sr As New IO.StreamReader(Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado("DB_HE4_fluido_tipo4" & Idiomas.IdiomasUtilidades.get_extension_del_idioma(idiomaToInt)))

            cadena &= funciones.clase_xml.pasar_texto_a_texto_xml(sr.ReadToEnd)
        End If

        ' The Yes answer takes priority. The "no" text needs both the No radio and the
        ' treated-water radio. If neither case holds, no pH text is written.
        If radio_fluido_trabajo_fluido_agua_ph20_si.Checked Then
            Dim sr As New IO.StreamReader(Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado("DB_HE4_fluido_ph20_si" & Idiomas.IdiomasUtilidades.get_extension_del_idioma(idiomaToInt)))

            cadena &= funciones.clase_xml.pasar_texto_a_texto_xml(sr.ReadToEnd)
        ElseIf radio_fluido_trabajo_fluido_agua_ph20_no.Checked And radio_fluido_trabajo_fluido_agua_ph20_no_agua_tratada.Checked Then
            Dim sr As New IO.StreamReader(Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado("DB_HE4_fluido_ph20_no" & Idiomas.IdiomasUtilidades.get_extension_del_idioma(idiomaToInt)))

            cadena &= funciones.clase_xml.pasar_texto_a_texto_xml(sr.ReadToEnd)


        End If

        cadena &= "</fluido_trabajo>"

        ' Composition and specific heat are written after fluido_trabajo has closed, as siblings
        ' of it, and only for the "other fluid" choice. Both text boxes are escaped with the RTF
        ' variant.
        If radio_fluido_trabajo_fluido_circuito_primario_otros.Checked Then

            cadena &= "<composicion_fluido_trabajo>"
            cadena &= funciones.funciones.pasar_texto_a_texto_xml_rtf(tb_fluido_trabajo_fluido_circuito_primario_otros_composicion.Text)
            cadena &= "</composicion_fluido_trabajo>"


            cadena &= "<calor_especifico_fluido_trabajo>"
            cadena &= funciones.funciones.pasar_texto_a_texto_xml_rtf(tb_fluido_trabajo_fluido_circuito_primario_otros_calor_especifico.Text)
            cadena &= "</calor_especifico_fluido_trabajo>"

        End If

        Return cadena
    End Function

#End Region
#Region "HE4 - Panel7 - PRoteccion heladas"

    ''' <summary>
    ''' Retorna el texto xml para la seccion de proteccion contra heladas
    ''' </summary>
    ''' <returns>STring con el codigo xml que lo integra</returns>
    Private Function xml_texto_HE4_panel7() As String
        ' The ElseIf chain writes at most one text, taken from the first case that holds, in this
        ' priority order: permanent damage, enclosure below zero and protected, another system at
        ' the same level, chemical product. For example, with permanent damage Yes and chemical
        ' product also checked, only the permanent-damage text appears.
        Dim cadena As String = ""
        cadena &= "<proteccion_heladas>"
        If radio_temperatura_danhos_permanentes_si.Checked Then

            Dim Sr As New IO.StreamReader(Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado("DB_HE4_proteccion_heladas_danhos_permanentes" & Idiomas.IdiomasUtilidades.get_extension_del_idioma(idiomaToInt)))

            cadena &= funciones.clase_xml.pasar_texto_a_texto_xml(Sr.ReadToEnd)
        ElseIf radio_recinto_bajo_0_si.Checked And radio_recinto_bajo_0_si_protegido_helada_si.Checked Then
            Dim Sr As New IO.StreamReader(Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado("DB_HE4_proteccion_heladas_recintos_0" & Idiomas.IdiomasUtilidades.get_extension_del_idioma(idiomaToInt)))

            cadena &= funciones.clase_xml.pasar_texto_a_texto_xml(Sr.ReadToEnd)

        ElseIf radio_sistema_proteccion_heladas_otro.Checked And radio_sistema_proteccion_heladas_otro_mismo_nivel_si.Checked Then
            Dim Sr As New IO.StreamReader(Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado("DB_HE4_proteccion_heladas_otro_sistema" & Idiomas.IdiomasUtilidades.get_extension_del_idioma(idiomaToInt)))

            cadena &= funciones.clase_xml.pasar_texto_a_texto_xml(Sr.ReadToEnd)

        ElseIf radio_sistema_proteccion_heladas_producto_quimico.Checked Then
            Dim Sr As New IO.StreamReader(Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado("DB_HE4_proteccion_heladas_producto_quimico" & Idiomas.IdiomasUtilidades.get_extension_del_idioma(idiomaToInt)))

            cadena &= funciones.clase_xml.pasar_texto_a_texto_xml(Sr.ReadToEnd)

        End If
        ' If no case in the chain holds, proteccion_heladas is closed empty.
        cadena &= "</proteccion_heladas>"
        ' temperatura_sistema is written on every call, whatever the choices above. The textbox
        ' text is appended through pasar_texto_a_texto_xml.
        cadena &= "<temperatura_sistema>"
        cadena &= funciones.clase_xml.pasar_texto_a_texto_xml(tb_proteccion_heladas_temperatura_sistema.Text)

        cadena &= "</temperatura_sistema>"
        ' The returned string holds two sibling elements, proteccion_heladas then
        ' temperatura_sistema, with no common root.
        Return cadena
    End Function

#End Region


End Class
