' Turns the HE form's state into XML fragments. Each function reads form controls, form fields or
' embedded language resources and returns a string of sibling elements with no enclosing root. The
' load-table builder copies displayed label and textbox text, the entries of arrayFm_alta, and one
' numbered group of tags for each entry of array_oCondensaciones_alta. The limit-value and
' permeability builders choose fixed figures by the first letter of sZona_climatica. Every text
' builder loads an embedded resource named by a base name plus the extension for idiomaToInt.
' xml_generales also appends whatever xml_desc_peches produces.
Imports Idiomas
Imports constantes_he
Imports Acceso_B_Datos
Imports TipoSerializable

Partial Public Class Form_DB_HE
    Inherits formulario_resx.form_resx

#Region "XML"

#Region "XML NAVEGAR (CARGAR CSV)"
    ''' <summary>
    ''' Copies the figures shown on the load table into a flat run of sibling elements, exactly as
    ''' the controls display them, with no number conversion. The result has no root element, so it
    ''' has to be placed inside a parent element. With no As clause, the declared return type is
    ''' Object.
    ''' </summary>
    Private Function xml_estructura_ficha2_carga_alta(ByVal carga As String)
        Dim oXml As funciones.clase_xml
        ' Every append adds one complete element, so lines can be removed or reordered without
        ' unbalancing tags.
        Dim sResultado As String = ""

        oXml = New funciones.clase_xml(oconn_P, oconn_CAT, ruta_proyecto, idioma, Nothing)

        ' The umax_alta tags are numbered by their position in the output, not by control name.
        ' For example, tb_ficha2_alta3 feeds umax_alta_7, and labels and textboxes alternate in
        ' the sequence.
        sResultado = sResultado & "<umax_alta_1>" & lb_ficha2_proy_alta1.Text & "</umax_alta_1>"
        sResultado = sResultado & "<umax_alta_2>" & tb_ficha2_alta1.Text & "</umax_alta_2>"
        sResultado = sResultado & "<umax_alta_3>" & tb_ficha2_alta2.Text & "</umax_alta_3>"
        sResultado = sResultado & "<umax_alta_4>" & lb_ficha2_proy_alta4.Text & "</umax_alta_4>"
        sResultado = sResultado & "<umax_alta_5>" & lb_ficha2_proy_alta5.Text & "</umax_alta_5>"
        sResultado = sResultado & "<umax_alta_6>" & tb_ficha2_alta6.Text & "</umax_alta_6>"
        sResultado = sResultado & "<umax_alta_7>" & tb_ficha2_alta3.Text & "</umax_alta_7>"
        sResultado = sResultado & "<umax_alta_8>" & tb_ficha2_alta4.Text & "</umax_alta_8>"
        sResultado = sResultado & "<umax_alta_9>" & tb_ficha2_alta5.Text & "</umax_alta_9>"


        ' There is one mean-value element per orientation (N, E, O, S, SE, SO) plus CTER, each
        ' read from its own label.
        sResultado = sResultado & "<Umn_fich2_alta_N>" & lb_Umedia_murosN_alta_carga.Text & "</Umn_fich2_alta_N>"
        sResultado = sResultado & "<Umn_fich2_alta_E>" & lb_Umedia_murosE_alta_carga.Text & "</Umn_fich2_alta_E>"
        sResultado = sResultado & "<Umn_fich2_alta_O>" & lb_Umedia_murosO_alta_carga.Text & "</Umn_fich2_alta_O>"
        sResultado = sResultado & "<Umn_fich2_alta_S>" & lb_Umedia_murosS_alta_carga.Text & "</Umn_fich2_alta_S>"
        sResultado = sResultado & "<Umn_fich2_alta_SE>" & lb_Umedia_murosSE_alta_carga.Text & "</Umn_fich2_alta_SE>"
        sResultado = sResultado & "<Umn_fich2_alta_SO>" & lb_Umedia_murosSO_alta_carga.Text & "</Umn_fich2_alta_SO>"
        sResultado = sResultado & "<Umn_fich2_alta_CTER>" & lb_Umedia_murosCTer_alta_carga.Text & "</Umn_fich2_alta_CTER>"

        ' A single wall limit is written, and it is read from the north label. Floor, roof and
        ' skylight follow as mean and limit pairs.
        sResultado = sResultado & "<Umlim>" & lb_Ulimite_murosN_alta_carga.Text & "</Umlim>"
        sResultado = sResultado & "<Usm_fich2_alta>" & lb_Umedia_Solo_alta_carga.Text & "</Usm_fich2_alta>"
        sResultado = sResultado & "<Uslim>" & lb_Ulimite_Solo_alta_carga.Text & "</Uslim>"
        sResultado = sResultado & "<Ucm_fich2_alta>" & lb_Umedia_Cuberta_alta_carga.Text & "</Ucm_fich2_alta>"
        sResultado = sResultado & "<Uclim>" & lb_Ulimite_Cuberta_alta_carga.Text & "</Uclim>"
        sResultado = sResultado & "<Flm_alta>" & lb_Umedia_Lucernario_alta_carga.Text & "</Flm_alta>"
        sResultado = sResultado & "<Fllim>" & lb_Ulimite_Lucernario_alta_carga.Text & "</Fllim>"
        ' Window means cover six orientations. The limits below do not follow one per orientation.
        sResultado = sResultado & "<Uhm_fich2_alta_N>" & lb_Umedia_OcosN_alta_carga.Text & "</Uhm_fich2_alta_N>"
        sResultado = sResultado & "<Uhm_fich2_alta_E>" & lb_Umedia_OcosE_alta_carga.Text & "</Uhm_fich2_alta_E>"
        sResultado = sResultado & "<Uhm_fich2_alta_O>" & lb_Umedia_OcosO_alta_carga.Text & "</Uhm_fich2_alta_O>"
        sResultado = sResultado & "<Uhm_fich2_alta_S>" & lb_Umedia_OcosS_alta_carga.Text & "</Uhm_fich2_alta_S>"
        sResultado = sResultado & "<Uhm_fich2_alta_SE>" & lb_Umedia_OcosSE_alta_carga.Text & "</Uhm_fich2_alta_SE>"
        sResultado = sResultado & "<Uhm_fich2_alta_SO>" & lb_Umedia_OcosSO_alta_carga.Text & "</Uhm_fich2_alta_SO>"

        ' Only four window limits are written. Uhlim_EO is read from the E label and Uhlim_SESO
        ' from the SE label, so O and SO have no limit element of their own.
        sResultado = sResultado & "<Uhlim_N>" & lb_Ulimite_OcosN_alta_carga.Text & "</Uhlim_N>"
        sResultado = sResultado & "<Uhlim_EO>" & lb_Ulimite_OcosE_alta_carga.Text & "</Uhlim_EO>"
        sResultado = sResultado & "<Uhlim_S>" & lb_Ulimite_OcosS_alta_carga.Text & "</Uhlim_S>"
        sResultado = sResultado & "<Uhlim_SESO>" & lb_Ulimite_OcosSE_alta_carga.Text & "</Uhlim_SESO>"

        ' arrayFm_alta needs at least five entries, and a shorter array throws
        ' IndexOutOfRangeException. Index 0 is E, then O, s, SE and SO, with no N entry. XML names
        ' are case-sensitive, so the lowercase s in Fhm_fich2_alta_s must match exactly wherever
        ' it is read.
        sResultado = sResultado & "<Fhm_fich2_alta_E>" & arrayFm_alta(0) & "</Fhm_fich2_alta_E>"
        sResultado = sResultado & "<Fhm_fich2_alta_O>" & arrayFm_alta(1) & "</Fhm_fich2_alta_O>"
        sResultado = sResultado & "<Fhm_fich2_alta_s>" & arrayFm_alta(2) & "</Fhm_fich2_alta_s>"
        sResultado = sResultado & "<Fhm_fich2_alta_SE>" & arrayFm_alta(3) & "</Fhm_fich2_alta_SE>"
        sResultado = sResultado & "<Fhm_fich2_alta_SO>" & arrayFm_alta(4) & "</Fhm_fich2_alta_SO>"

        ' Each entry of array_oCondensaciones_alta produces one numbered group: frsi, frsimin, the
        ' name, then seven Pn and seven Psat values. An empty array adds nothing, while a Nothing
        ' array throws on Length.
        For ii As Integer = 0 To array_oCondensaciones_alta.Length - 1
            ' In VB, + binds tighter than &, so ii + 1 is added before the string is joined. The
            ' first entry (ii = 0) therefore yields <frsi_condensaciones_alta1>, and tag numbering
            ' starts at 1.
            sResultado = sResultado & "<frsi_condensaciones_alta" & ii + 1 & ">" & array_oCondensaciones_alta(ii).dFrsi & "</frsi_condensaciones_alta" & ii + 1 & ">"
            sResultado = sResultado & "<frsimin_condensaciones_alta" & ii + 1 & ">" & array_oCondensaciones_alta(ii).dFrsmin & "</frsimin_condensaciones_alta" & ii + 1 & ">"
            sResultado = sResultado & "<nome_condensaciones_alta" & ii + 1 & ">" & array_oCondensaciones_alta(ii).sTipo & "</nome_condensaciones_alta" & ii + 1 & ">"
            sResultado = sResultado & "<pn_capa1_alta" & ii + 1 & ">" & array_oCondensaciones_alta(ii).Pn_1 & "</pn_capa1_alta" & ii + 1 & ">"
            sResultado = sResultado & "<pn_capa2_alta" & ii + 1 & ">" & array_oCondensaciones_alta(ii).Pn_2 & "</pn_capa2_alta" & ii + 1 & ">"
            sResultado = sResultado & "<pn_capa3_alta" & ii + 1 & ">" & array_oCondensaciones_alta(ii).Pn_3 & "</pn_capa3_alta" & ii + 1 & ">"
            sResultado = sResultado & "<pn_capa4_alta" & ii + 1 & ">" & array_oCondensaciones_alta(ii).Pn_4 & "</pn_capa4_alta" & ii + 1 & ">"
            sResultado = sResultado & "<pn_capa5_alta" & ii + 1 & ">" & array_oCondensaciones_alta(ii).Pn_5 & "</pn_capa5_alta" & ii + 1 & ">"
            sResultado = sResultado & "<pn_capa6_alta" & ii + 1 & ">" & array_oCondensaciones_alta(ii).Pn_6 & "</pn_capa6_alta" & ii + 1 & ">"
            sResultado = sResultado & "<pn_capa7_alta" & ii + 1 & ">" & array_oCondensaciones_alta(ii).Pn_7 & "</pn_capa7_alta" & ii + 1 & ">"
            sResultado = sResultado & "<psat_capa1_alta" & ii + 1 & ">" & array_oCondensaciones_alta(ii).Psat_1 & "</psat_capa1_alta" & ii + 1 & ">"
            sResultado = sResultado & "<psat_capa2_alta" & ii + 1 & ">" & array_oCondensaciones_alta(ii).Psat_2 & "</psat_capa2_alta" & ii + 1 & ">"
            sResultado = sResultado & "<psat_capa3_alta" & ii + 1 & ">" & array_oCondensaciones_alta(ii).Psat_3 & "</psat_capa3_alta" & ii + 1 & ">"
            sResultado = sResultado & "<psat_capa4_alta" & ii + 1 & ">" & array_oCondensaciones_alta(ii).Psat_4 & "</psat_capa4_alta" & ii + 1 & ">"
            sResultado = sResultado & "<psat_capa5_alta" & ii + 1 & ">" & array_oCondensaciones_alta(ii).Psat_5 & "</psat_capa5_alta" & ii + 1 & ">"
            sResultado = sResultado & "<psat_capa6_alta" & ii + 1 & ">" & array_oCondensaciones_alta(ii).Psat_6 & "</psat_capa6_alta" & ii + 1 & ">"
            sResultado = sResultado & "<psat_capa7_alta" & ii + 1 & ">" & array_oCondensaciones_alta(ii).Psat_7 & "</psat_capa7_alta" & ii + 1 & ">"
        Next


        Return sResultado
    End Function

#End Region


#Region "XML PRECARGAR"
    ''' <summary>
    ''' Writes the zone letter and five limit values taken from a fixed table. The row is chosen by
    ''' the climate zone, and the result is an empty string when sZona_climatica is empty.
    ''' </summary>
    Private Function xml_valores_limite() As String
        Dim strResultado As String = ""
        Dim oTabla(,) As String
        Dim fila As Integer


        ' This guard is needed because Chars(0) on an empty string would throw.
        If sZona_climatica <> "" Then

            ' ReDim (4, 4) gives indices 0 to 4 in each dimension, so this is a 5×5 table. Rows
            ' match zone letters A to E, and column i is written as valor_max_(i+1).
            ReDim oTabla(4, 4)

            ' The values are stored as strings with a comma decimal separator and are written
            ' verbatim, so no culture-dependent number formatting touches them.
            oTabla(0, 0) = "1,22"
            oTabla(0, 1) = "0,69"
            oTabla(0, 2) = "0,65"
            oTabla(0, 3) = "5,70"
            oTabla(0, 4) = "1,22"

            oTabla(1, 0) = "1,07"
            oTabla(1, 1) = "0,68"
            oTabla(1, 2) = "0,59"
            oTabla(1, 3) = "5,70"
            oTabla(1, 4) = "1,07"

            oTabla(2, 0) = "0,95"
            oTabla(2, 1) = "0,65"
            oTabla(2, 2) = "0,53"
            oTabla(2, 3) = "4,40"
            oTabla(2, 4) = "1,00"

            oTabla(3, 0) = "0,86"
            oTabla(3, 1) = "0,64"
            oTabla(3, 2) = "0,49"
            oTabla(3, 3) = "3,50"
            oTabla(3, 4) = "1,00"

            oTabla(4, 0) = "0,74"
            oTabla(4, 1) = "0,62"
            oTabla(4, 2) = "0,46"
            oTabla(4, 3) = "3,10"
            oTabla(4, 4) = "1,00"


            ' Only the first character picks the row, upper-cased so lowercase input matches. For
            ' example, "c1" gives "C" and row 2. A first letter outside A to E leaves fila at its
            ' default of 0, so row A's values are written.
            Select Case UCase(sZona_climatica.ToString.Chars(0))
                Case "A"
                    fila = 0
                Case "B"
                    fila = 1
                Case "C"
                    fila = 2
                Case "D"
                    fila = 3
                Case "E"
                    fila = 4
            End Select

            ' The upper-cased letter is written on its own, ahead of the five values.
            strResultado = strResultado & "<letra_zona_climatica>"
            strResultado = strResultado & UCase(sZona_climatica.ToString.Chars(0))
            strResultado = strResultado & "</letra_zona_climatica>"

            ' For zone "C", row 2 traces to "0,95", "0,65", "0,53", "4,40" and "1,00" in
            ' valor_max_1 to valor_max_5.
            strResultado = strResultado & "<valor_max_1>" & oTabla(fila, 0) & "</valor_max_1>"
            strResultado = strResultado & "<valor_max_2>" & oTabla(fila, 1) & "</valor_max_2>"
            strResultado = strResultado & "<valor_max_3>" & oTabla(fila, 2) & "</valor_max_3>"
            strResultado = strResultado & "<valor_max_4>" & oTabla(fila, 3) & "</valor_max_4>"
            strResultado = strResultado & "<valor_max_5>" & oTabla(fila, 4) & "</valor_max_5>"

        End If

        Return strResultado
    End Function

#End Region


#Region "XML TEXTOS CONDENSACIONES"

    'radio_condensaciones_superficiales_si
    'radio_condensaciones_intersticiales_si

    Private Function xml_texto_condensaciones() As String
        ' Builds the condensation text. A shared <condensaciones> block is written when either yes
        ' option is checked. It is followed by one extra block per checked option, always in the
        ' order superficial, then interstitial.
        Dim strXML As String = ""
        Dim objReader As IO.StreamReader

        ' Or evaluates both casts, and CType throws InvalidCastException if a field is not a
        ' RadioButton. With both options checked the output is three elements; with neither, it is
        ' an empty string.
        If CType(radio_condensaciones_superficiales_si, RadioButton).Checked Or _
            CType(radio_condensaciones_intersticiales_si, RadioButton).Checked Then

            strXML = strXML & "<condensaciones>"
            ' The resource name is the base name joined to the extension for idiomaToInt. The text
            ' passes through pasar_texto_a_texto_xml before it is wrapped. Each reader is closed
            ' before the next resource is opened.
            objReader = New IO.StreamReader(IdiomasUtilidades.Get_Stream_Recurso_Incrustado("DB_HE_condensaciones" + IdiomasUtilidades.get_extension_del_idioma(idiomaToInt)))
            strXML = strXML & funciones.clase_xml.pasar_texto_a_texto_xml(objReader.ReadToEnd)
            objReader.Close()
            strXML = strXML & "</condensaciones>"

            If CType(radio_condensaciones_superficiales_si, RadioButton).Checked Then
                strXML = strXML & "<limitacion_condensaciones_superficiales>"
                objReader = New IO.StreamReader(IdiomasUtilidades.Get_Stream_Recurso_Incrustado("DB_HE_condensaciones_superficiales" + IdiomasUtilidades.get_extension_del_idioma(idiomaToInt)))
                strXML = strXML & funciones.clase_xml.pasar_texto_a_texto_xml(objReader.ReadToEnd)
                objReader.Close()
                strXML = strXML & "</limitacion_condensaciones_superficiales>"
            End If

            If CType(radio_condensaciones_intersticiales_si, RadioButton).Checked Then
                strXML = strXML & "<limitacion_condensaciones_intersticiales>"
                objReader = New IO.StreamReader(IdiomasUtilidades.Get_Stream_Recurso_Incrustado("DB_HE_condensaciones_intersticiales" + IdiomasUtilidades.get_extension_del_idioma(idiomaToInt)))
                strXML = strXML & funciones.clase_xml.pasar_texto_a_texto_xml(objReader.ReadToEnd)
                objReader.Close()
                strXML = strXML & "</limitacion_condensaciones_intersticiales>"
            End If

        End If
        Return strXML
    End Function

#End Region


#Region "XML TEXTOS PERMEABILIDAD"
    'radio_permeabilidad_aire_si
    'radio_permeabilidad_aire_no
    Private Function xml_texto_permeabilidad() As String
        ' The text block depends only on radio_permeabilidad_aire_si, and the value block only on
        ' the climate zone. Either can therefore appear without the other.
        Dim strXML As String = ""
        Dim objReader As IO.StreamReader
        Dim strValor As String

        If CType(radio_permeabilidad_aire_si, RadioButton).Checked Then
            strXML = strXML & "<permeabilidad_carpinterias>"
            objReader = New IO.StreamReader(IdiomasUtilidades.Get_Stream_Recurso_Incrustado("DB_HE_permeabilidad" + IdiomasUtilidades.get_extension_del_idioma(idiomaToInt)))
            strXML = strXML & funciones.clase_xml.pasar_texto_a_texto_xml(objReader.ReadToEnd)
            objReader.Close()
            strXML = strXML & "</permeabilidad_carpinterias>"
        End If

        If sZona_climatica <> "" Then

            ' Zones A and B give " 50 "; C, D and E give " 27 ". The surrounding spaces are part
            ' of the string and go into the element unchanged.
            Select Case UCase(sZona_climatica.ToString.Chars(0))
                Case "A"
                    strValor = " 50 "
                Case "B"
                    strValor = " 50 "
                Case "C"
                    strValor = " 27 "
                Case "D"
                    strValor = " 27 "
                Case "E"
                    strValor = " 27 "
            End Select

            strXML = strXML & "<valor_permeabilidad_carpinterias>" & strValor
            strXML = strXML & "</valor_permeabilidad_carpinterias>"

        End If

        Return strXML
    End Function

#End Region


#Region "XML DATOS GENERALES"
    'radio_aplicacion_limitacion_demanda_energetica_no
    'radio_aplicacion_limitacion_demanda_energetica_si

    Private Function xml_generales() As String
        ' Assembles the general data: an optional applicability text, a transmittance text that is
        ' always present, then location and climate figures from provincia, municipio and
        ' Temp_e_Pres.
        Dim xml As String = ""
        Dim objReader As IO.StreamReader

        ' The yes option loads the _si resource and adds xml_desc_peches output. The no option
        ' loads the plain resource. With neither checked, no aplicacion_HE1 element is written.
        If CType(radio_aplicacion_limitacion_demanda_energetica_si, RadioButton).Checked Then
            xml = xml & "<aplicacion_HE1>"
            objReader = New IO.StreamReader(IdiomasUtilidades.Get_Stream_Recurso_Incrustado("DB_HE_aplica_HE1_si" + IdiomasUtilidades.get_extension_del_idioma(idiomaToInt)))
            xml = xml & funciones.clase_xml.pasar_texto_a_texto_xml(objReader.ReadToEnd)
            objReader.Close()
            xml = xml & "</aplicacion_HE1>"

            Dim str_cat_permeabilidad As String
            ' Any exception from xml_desc_peches is caught and dropped. Its elements are then
            ' simply missing, and the rest of the fragment is still built.
            Try
                str_cat_permeabilidad = xml_desc_peches()
                xml = xml & str_cat_permeabilidad
            Catch ex As Exception
            End Try

        ElseIf CType(radio_aplicacion_limitacion_demanda_energetica_no, RadioButton).Checked Then
            xml = xml & "<aplicacion_HE1>"
            objReader = New IO.StreamReader(IdiomasUtilidades.Get_Stream_Recurso_Incrustado("DB_HE_aplica_HE1" + IdiomasUtilidades.get_extension_del_idioma(idiomaToInt)))
            xml = xml & funciones.clase_xml.pasar_texto_a_texto_xml(objReader.ReadToEnd)
            objReader.Close()
            xml = xml & "</aplicacion_HE1>"
        End If

        ' This block is written whatever the radio buttons say.
        xml = xml & "<transmitancia_edificios>"
        objReader = New IO.StreamReader(IdiomasUtilidades.Get_Stream_Recurso_Incrustado("DB_HE_transmitancia_edificios" + IdiomasUtilidades.get_extension_del_idioma(idiomaToInt)))
        xml = xml & funciones.clase_xml.pasar_texto_a_texto_xml(objReader.ReadToEnd)
        objReader.Close()
        xml = xml & "</transmitancia_edificios>"

        ' provincia and municipio are inserted exactly as held.
        xml = xml & "<provincia>" & provincia & "</provincia>"
        xml = xml & "<localidad>" & municipio & "</localidad>"

        ' CStr formats with the current culture's decimal separator. The height difference is the
        ' locality height minus the capital height: 700 and 650 give "50", and a locality lower
        ' than its capital gives a negative value.
        xml = xml & "<altura_referencia_provincia>" & CStr(Temp_e_Pres.Altura_capital) & "</altura_referencia_provincia>"
        xml = xml & "<desnivel_localidad>" & CStr(Temp_e_Pres.Altura_localidade - Temp_e_Pres.Altura_capital) & "</desnivel_localidad>"
        xml = xml & "<temperatura_exterior_enero>" & CStr(Temp_e_Pres.T_localidad) & "</temperatura_exterior_enero>"
        ' Format with "0" rounds humidity to a whole number, so 84.6 is written as "85".
        xml = xml & "<humedad_relativa_exterior_enero>" & Format(Temp_e_Pres.Hr_localidad, "0") & "</humedad_relativa_exterior_enero>"

        Return xml

    End Function
#End Region


#Region "XML OPCIÓN DE CÁLCULO"
    'radio_comprobacion_simplificada
    'radio_comprobacion_simplificada_si
    'radio_comprobacion_simplificada_no
    'radio_comprobacion_general
    Private Function xml_texto_opcion_calculo() As String
        ' Chooses between two texts that share one element name, <procedimiento_comprobacion>.
        ' Only the text inside tells the simplified option from the general one.
        Dim xml As String = ""
        Dim objReader As IO.StreamReader


        ' And evaluates both checks. If the simplified option is checked but
        ' radio_comprobacion_simplificada_si is not, control falls to the ElseIf, and only
        ' radio_comprobacion_general can still add the element. Otherwise the result is empty.
        If CType(radio_comprobacion_simplificada, RadioButton).Checked And _
           CType(radio_comprobacion_simplificada_si, RadioButton).Checked Then
            xml = xml & "<procedimiento_comprobacion>"
            objReader = New IO.StreamReader(IdiomasUtilidades.Get_Stream_Recurso_Incrustado("DB_HE_opcion_simplificada" + IdiomasUtilidades.get_extension_del_idioma(idiomaToInt)))
            xml = xml & funciones.clase_xml.pasar_texto_a_texto_xml(objReader.ReadToEnd)
            objReader.Close()
            xml = xml & "</procedimiento_comprobacion>"

        ElseIf CType(radio_comprobacion_general, RadioButton).Checked Then
            xml = xml & "<procedimiento_comprobacion>"
            objReader = New IO.StreamReader(IdiomasUtilidades.Get_Stream_Recurso_Incrustado("DB_HE_opcion_general" + IdiomasUtilidades.get_extension_del_idioma(idiomaToInt)))
            xml = xml & funciones.clase_xml.pasar_texto_a_texto_xml(objReader.ReadToEnd)
            objReader.Close()
            xml = xml & "</procedimiento_comprobacion>"
        End If

        Return xml

    End Function
#End Region


#Region "XML APENDICE TERMINOLOGÍA"
    'radio_apendice_terminologia_HE1_no
    'radio_apendice_terminologia_HE1_si

    Private Function xml_texto_apendice_terminologia() As String
        ' The appendix text is added only when the yes option is checked; otherwise the result is
        ' an empty string.
        Dim xml As String = ""
        Dim objReader As IO.StreamReader

        If CType(radio_apendice_terminologia_HE1_si, RadioButton).Checked Then
            xml = xml & "<apendice_terminologia>"
            objReader = New IO.StreamReader(IdiomasUtilidades.Get_Stream_Recurso_Incrustado("DB_HE_apendice_terminologia" + IdiomasUtilidades.get_extension_del_idioma(idiomaToInt)))
            xml = xml & funciones.clase_xml.pasar_texto_a_texto_xml(objReader.ReadToEnd)
            objReader.Close()
            xml = xml & "</apendice_terminologia>"
        End If
        Return xml
    End Function
#End Region


#Region "XML CARACTERÍSTICAS PRODUCTOS"
    'radio_productos_construccion_no
    'radio_productos_construccion_si

    Private Function xml_texto_caracteristicas_productos() As String
        ' The product characteristics text is added only when radio_productos_construccion_si is
        ' checked, and is wrapped in <caracteristicas_productos>.
        Dim xml As String = ""
        Dim objReader As IO.StreamReader

        If CType(radio_productos_construccion_si, RadioButton).Checked Then
            xml = xml & "<caracteristicas_productos>"
            objReader = New IO.StreamReader(IdiomasUtilidades.Get_Stream_Recurso_Incrustado("DB_HE_caracteristicas_productos" + IdiomasUtilidades.get_extension_del_idioma(idiomaToInt)))
            xml = xml & funciones.clase_xml.pasar_texto_a_texto_xml(objReader.ReadToEnd)
            objReader.Close()
            xml = xml & "</caracteristicas_productos>"
        End If

        Return xml
    End Function

#End Region


#Region "XML ARTICULO 5"
    'radio_apartado5_no 
    'radio_apartado5_si

    Private Function xml_texto_articulo5() As String
        ' The article 5 text goes into an element named apartado5, and only when
        ' radio_apartado5_si is checked.
        Dim xml As String = ""
        Dim objReader As IO.StreamReader

        If CType(radio_apartado5_si, RadioButton).Checked Then
            xml = xml & "<apartado5>"
            objReader = New IO.StreamReader(IdiomasUtilidades.Get_Stream_Recurso_Incrustado("DB_HE_articulo5" + IdiomasUtilidades.get_extension_del_idioma(idiomaToInt)))
            xml = xml & funciones.clase_xml.pasar_texto_a_texto_xml(objReader.ReadToEnd)
            objReader.Close()
            xml = xml & "</apartado5>"
        End If

        Return xml
    End Function
#End Region


#Region "XML APLICACIÓN HE3"
    'radio_aplicacion_limitacion_eficiencia_iluminacion_no
    'radio_aplicacion_limitacion_eficiencia_iluminacion_si

    Private Function xml_texto_aplcacion_HE3() As String
        ' Builds the HE3 element. Work type decides whether it holds the fixed marker text or a
        ' language resource.
        Dim xml As String = ""
        Dim objReader As IO.StreamReader

        ' Work types 1, 2 and 3 (HE3 answered No) get the mark of the text typed in TextControl_011,
        ' only when there is some, so no heading stands over nothing.
        Select Case obtener_tipo_obra()
            Case 1, 2, 3

                ' Trim makes whitespace-only content count as empty. The element holds the fixed
                ' text mem_texto_rtf_mem rather than any resource text.
                If TextControl_011.TextControl.Text.Trim() <> "" Then xml = xml & "<aplica_HE3>mem_texto_rtf_mem</aplica_HE3>"

            ' For every other work type, the yes and no options each load their own resource into
            ' <aplica_HE3>. With neither checked, the result is an empty string.
            Case Else

                If CType(radio_aplicacion_limitacion_eficiencia_iluminacion_si, RadioButton).Checked Then
                    xml = xml & "<aplica_HE3>"
                    objReader = New IO.StreamReader(IdiomasUtilidades.Get_Stream_Recurso_Incrustado("DB_HE_aplica_HE3_si" + IdiomasUtilidades.get_extension_del_idioma(idiomaToInt)))
                    xml = xml & funciones.clase_xml.pasar_texto_a_texto_xml(objReader.ReadToEnd)
                    objReader.Close()
                    xml = xml & "</aplica_HE3>"
                ElseIf CType(radio_aplicacion_limitacion_eficiencia_iluminacion_no, RadioButton).Checked Then
                    xml = xml & "<aplica_HE3>"
                    objReader = New IO.StreamReader(IdiomasUtilidades.Get_Stream_Recurso_Incrustado("DB_HE_aplica_HE3_no" + IdiomasUtilidades.get_extension_del_idioma(idiomaToInt)))
                    xml = xml & funciones.clase_xml.pasar_texto_a_texto_xml(objReader.ReadToEnd)
                    objReader.Close()
                    xml = xml & "</aplica_HE3>"
                End If
        End Select


        Return xml

    End Function

#End Region

#End Region


End Class
