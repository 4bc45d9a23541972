' Turns the form's lighting and energy-saving inputs into XML fragments for a report, and loads
' the project's location and climate data from two databases. xml_estructuras_locales walks the
' per-room arrays and writes three blocks per room; the maintenance, construction-products,
' appendix, climate-zone, heat-dissipation, humidity and transmittance builders each add one
' tagged fragment, mostly from text resources whose name is a base name plus the current
' language's extension. cargar_datos_proxecto must run first: it fills provincia, municipio,
' boolCapitalProvincia and Temp_e_Pres. obter_zona_climatica_valores_tabulados then reads those
' values and, for a provincial capital, sets sZona_climatica, which cargar_permeabilidad_aire and
' Rtf_RecursoIncrustado_transmitancia_limite rely on.
Imports Tipos_de_datos.Estructuras
Imports funciones
Imports funciones.funciones
Imports funciones.clase_xml
Imports Idiomas.IdiomasUtilidades.Idiomas
Imports Idiomas.IdiomasUtilidades
Imports controles
Imports System.IO

Partial Public Class Form_DB_HE
    Inherits formulario_resx.form_resx

#Region "Declaraciones"

    ''' <summary>
    ''' Public connection that cargar_datos_proxecto requires to be non-null, together with oconn_P,
    ''' before it reads the project's province and municipality.
    ''' </summary>
    Public oconn_G As OleDb.OleDbConnection

#End Region

#Region "Variables locais"
    ''' <summary>
    ''' True when the project's municipality matched a capital row in the climate-zone table; set by
    ''' cargar_datos_proxecto and read by obter_zona_climatica_valores_tabulados to pick its query.
    ''' </summary>
    Private boolCapitalProvincia As Boolean
    ''' <summary>
    ''' Province and municipality read from the first row of Datos_Proyecto; they go into the
    ''' catalog SQL with single quotes doubled and are shown on the tabulated-values labels.
    ''' </summary>
    Private provincia As String
    Private municipio As String
    ''' <summary>
    ''' Room data kept in step with oLocais_iluminacion: xml_estructuras_locales uses one loop index
    ''' for both arrays, so they must hold the same rooms in the same order and at least as many
    ''' controls as structures.
    ''' </summary>
    Private estruct_locais() As DB_HE_locais_iluminacion
    Private oLocais_iluminacion() As control_DB_HE_3_locales_descripcion
    ''' <summary>
    ''' Capital temperature, humidity and altitude, filled by cargar_datos_proxecto and then passed
    ''' to the calcula_* routines.
    ''' </summary>
    Private Temp_e_Pres As temperatura_presion_localidad

#End Region

#Region "Zona grabar informe"

    ''' <summary>
    ''' Builds three sibling elements for every room: description, calculation and control system.
    ''' Each repeats the room name so the report can show each table on its own. sRes starts as
    ''' Nothing, so with zero rooms the function returns Nothing, which VB concatenates as an empty
    ''' string.
    ''' </summary>
    Private Function xml_estructuras_locales() As String
        Dim sepa As String = ""
        Dim sRes As String
        Dim iLocal As Integer
        Dim dK As Double
        For iLocal = 0 To estruct_locais.Length - 1
            Dim iIndice As Integer = iLocal

            sRes += "<locales_descripcion>"
            ' The room name and its typed activity go through the XML/RTF conversion; the zone is its radio's caption.
            sRes += "<nombre_local>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(oLocais_iluminacion(iLocal).Nombre) & "</nombre_local>"
            ' The zone is stored as a Boolean, and the report receives the caption of the matching
            ' radio button rather than a code.
            If estruct_locais(iIndice).boolTipoZona = True Then
                sRes += "<zona_local>" & radio_ZonaRepresentacion.Text & "</zona_local>"

            Else
                sRes += "<zona_local>" & radio_ZonaNoRepresentacion.Text & "</zona_local>"
            End If
            sRes += "<actividad_local>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(estruct_locais(iIndice).sActividade) & "</actividad_local>"
            ' Numbers are joined to the string with &, so they use the current culture's number
            ' format. The value written into area_local is dAnchura.
            sRes += "<longitud_local>" & estruct_locais(iIndice).dLonxitude & "</longitud_local>"
            sRes += "<area_local>" & estruct_locais(iIndice).dAnchura & "</area_local>"
            sRes += "<superficie_local>" & estruct_locais(iIndice).dSuperficie & "</superficie_local>"
            sRes += "<distancia_lum_local>" & estruct_locais(iIndice).dDistanciaLuminarias & "</distancia_lum_local>"
            ' k is written only when the luminaire distance is positive and length plus width is
            ' positive, so neither factor of the divisor can be zero. Otherwise the k_local
            ' element is left out for that room.
            If estruct_locais(iIndice).dDistanciaLuminarias > 0 And estruct_locais(iIndice).dLonxitude + estruct_locais(iIndice).dAnchura > 0 Then
                ' k = (L × W) / (h × (L + W)). For example, L = 10, W = 5 and h = 2.5 give 50 /
                ' (2.5 × 15) = 1.333…, which is written as "1.33".
                dK = (estruct_locais(iIndice).dLonxitude * estruct_locais(iIndice).dAnchura) / (estruct_locais(iIndice).dDistanciaLuminarias * (estruct_locais(iIndice).dLonxitude + estruct_locais(iIndice).dAnchura))
                ' Format with "0.00" rounds to two decimals and uses the current culture's decimal
                ' separator.
                sRes += "<k_local>" & Microsoft.VisualBasic.Strings.Format(dK, "0.00") & "</k_local>"
            End If

            sRes += "</locales_descripcion>"

            sRes += "<locales_calculo>"
            ' Same escaped name as in the description block, so the report can match this row to
            ' that room.
            sRes += "<nombre_local>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(oLocais_iluminacion(iLocal).Nombre) & "</nombre_local>"
            sRes += "<puntos_local>" & estruct_locais(iIndice).iNumeroPuntos & "</puntos_local>"
            sRes += "<fm_local>" & estruct_locais(iIndice).Fm & "</fm_local>"
            sRes += "<em_local>" & estruct_locais(iIndice).Em & "</em_local>"
            sRes += "<ugr_local>" & estruct_locais(iIndice).UGR & "</ugr_local>"
            sRes += "<ra_local>" & estruct_locais(iIndice).Ra & "</ra_local>"
            sRes += "<w_local>" & estruct_locais(iIndice).P & "</w_local>"
            sRes += "<veei_local>" & estruct_locais(iIndice).VEEI & "</veei_local>"
            sRes += "<veei_lim_local>" & estruct_locais(iIndice).VEEI_limit & "</veei_lim_local>"
            sRes += "</locales_calculo>"

            sRes += "<locales_sistema_control>"
            sRes += "<nombre_local>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(oLocais_iluminacion(iLocal).Nombre) & "</nombre_local>"
            ' sepa is reset for each room, so control systems checked for one room don't carry
            ' over to the next.
            sepa = ""
            ' Each checked control system adds its checkbox caption followed by an RTF \par
            ' paragraph break. With none checked, the element is empty. Unlike the names, these
            ' captions are not passed through the XML/RTF conversion.
            If estruct_locais(iIndice).bool_SistemaControl1 Then sepa += ck_SistemaControl_luz_1.Text & " \par "
            If estruct_locais(iIndice).bool_SistemaControl2 Then sepa += ck_SistemaControl_luz_2.Text & " \par "
            If estruct_locais(iIndice).bool_SistemaControl3 Then sepa += ck_SistemaControl_luz_3.Text & " \par "
            If estruct_locais(iIndice).bool_SistemaControl4 Then sepa += ck_SistemaControl_luz_4.Text & " \par "
            sRes += "<sistema_control_local>" & sepa & "</sistema_control_local>"
            sRes += "</locales_sistema_control>"

        Next iLocal


        Return sRes
    End Function

    ''' <summary>
    ''' Wraps up to seven maintenance texts in one mantenimiento_iluminacion element. The order of
    ''' the calls fixes the order of the sections in the report. A box with no text adds nothing, so
    ''' the wrapper can end up empty.
    ''' </summary>
    Private Function xml_texto_mantenimiento_iluminacion() As String
        Dim sRes As String = ""

        sRes += "<mantenimiento_iluminacion>"

        sRes += texto_tb_mantenimiento(rtb_reposicion_lamparas, gb_reposicion_lamparas)
        sRes += texto_tb_mantenimiento(rtb_frecuencia_reposicion_lamparas, gb_frecuencia_reposicion_lamparas)
        sRes += texto_tb_mantenimiento(rtb_metodologia_limpieza_luminarias, gb_metodologia_limpieza_luminarias)
        sRes += texto_tb_mantenimiento(rtb_periodicidad_metodologia_limpieza_luminarias, gb_periodicidad_metodologia_limpieza_luminarias)
        sRes += texto_tb_mantenimiento(rtb_limpieza_zona_iluminada, gb_limpieza_zona_iluminada)
        sRes += texto_tb_mantenimiento(rtb_periodicidad_limpieza_zona_iluminada, gb_periodicidad_limpieza_zona_iluminada)
        sRes += texto_tb_mantenimiento(rtb_mantenimiento_sistemas_regulacion, gb_mantenimiento_sistemas_regulacion)

        sRes += "</mantenimiento_iluminacion>"

        Return sRes
    End Function
    ''' <summary>
    ''' Turns one rich text box into an RTF section: a bold heading from the group box caption, one
    ''' \par after each line, then an extra \par for a blank line. For example, caption "X" with
    ''' lines "a" and "b" gives " {\b X } \par a \par b \par  \par " before conversion.
    ''' </summary>
    Private Function texto_tb_mantenimiento(ByVal tb As System.Windows.Forms.RichTextBox, ByVal gb As Groupb) As String
        Dim sRes As String
        Dim sSepa As String

        ' An empty box skips everything, and sRes stays Nothing; the caller's += treats that as an
        ' empty string.
        If tb.Text <> "" Then
            sSepa = ""
            sSepa += " {\b " & gb.Text & " } \par "
            ' Lines comes from the box's plain text, so rich formatting typed by the user is not
            ' kept; only the line breaks become \par.
            For Each linea As String In tb.Lines
                sSepa += linea & " \par "
            Next
            sSepa += " \par "
            ' The whole assembled RTF, including the heading, goes through the XML/RTF conversion
            ' once.
            sRes += funciones.funciones.pasar_texto_a_texto_xml_rtf(sSepa)
        End If

        Return sRes
    End Function
    ''' <summary>
    ''' Only when the "yes" radio is checked: reads the embedded text resource for the current
    ''' language and escapes it for XML inside productos_construccion.
    ''' </summary>
    Private Function xml_texto_productos_construccion() As String
        Dim sRes As String = ""

        If radio_caracteristicas_productos_construccion_si.Checked Then
            sRes += "<productos_construccion>"
            ' The resource name is a base name plus the extension returned for the current
            ' language, so every language needs its own resource under that name. The Using block
            ' disposes the reader after ReadToEnd.
            Using sr As New System.IO.StreamReader(Get_Stream_Recurso_Incrustado("DB_HE_productos_construccion_HE3" & get_extension_del_idioma(CType(idiomaToInt, Idiomas.IdiomasUtilidades.Idiomas))))
                sRes += clase_xml.pasar_texto_a_texto_xml(sr.ReadToEnd())
            End Using
            sRes += "</productos_construccion>"
        End If

        Return sRes

    End Function

    ''' <summary>
    ''' Same pattern as the construction-products section, for the terminology appendix resource
    ''' inside apendice_he3.
    ''' </summary>
    Private Function xml_texto_apendice_HE3() As String
        Dim sRes As String = ""

        If radio_apendice_terminologia_HE3_si.Checked Then
            sRes += "<apendice_he3>"
            Using sr As New System.IO.StreamReader(Get_Stream_Recurso_Incrustado("DB_HE_apendice_terminologia_HE3" & get_extension_del_idioma(CType(idiomaToInt, Idiomas.IdiomasUtilidades.Idiomas))))
                sRes += clase_xml.pasar_texto_a_texto_xml(sr.ReadToEnd())
            End Using
            sRes += "</apendice_he3>"
        End If

        Return sRes

    End Function

    ''' <summary>
    ''' Adds climate-zone text only when the energy-demand limitation radio is "yes". The two method
    ''' radios are tested independently, so if both were checked, two zonificacion_zona_climatica
    ''' elements would follow one another.
    ''' </summary>
    Private Function Rtf_RecursoIncrustado_Zona_climatica() As String
        Dim sRes As String = ""
        If radio_aplicacion_limitacion_demanda_energetica_si.Checked Then
            Dim oStreamReader As StreamReader
            If radio_zona_climatica_valores_tabulados.Checked Then
                oStreamReader = New System.IO.StreamReader(Get_Stream_Recurso_Incrustado("DB_HE_zona_climatica_valores_tabulados" & get_extension_del_idioma(CType(idiomaToInt, Idiomas.IdiomasUtilidades.Idiomas))))
                sRes += "<zonificacion_zona_climatica>"
                sRes += clase_xml.pasar_texto_a_texto_xml(oStreamReader.ReadToEnd)
                sRes += "</zonificacion_zona_climatica>"
            End If
            If radio_zona_climatica_registros_climaticos.Checked Then
                oStreamReader = New System.IO.StreamReader(Get_Stream_Recurso_Incrustado("DB_HE_zona_climatica_registros_climaticos" & get_extension_del_idioma(CType(idiomaToInt, Idiomas.IdiomasUtilidades.Idiomas))))
                sRes += "<zonificacion_zona_climatica>"
                sRes += clase_xml.pasar_texto_a_texto_xml(oStreamReader.ReadToEnd)
                sRes += "</zonificacion_zona_climatica>"
            End If
        End If
        Return sRes
    End Function
    ''' <summary>
    ''' The opening tag is added before the test, but the closing tag and the Return are only inside
    ''' the If. When none of the three boxes is checked, execution reaches End Function and the
    ''' function returns Nothing, not the open tag.
    ''' </summary>
    Private Function Rtf_RecursoIncrustado_clasificacion_calor_disipada() As String
        Dim sRes As String = ""
        sRes += "<clasificacion_calor_disipada>"
        If ck_espacio_habitable_baja_carga.Checked Or ck_espacio_habitable_alta_carga.Checked Or ck_espacio_no_habitable.Checked Then
            ' The general classification text comes first. Then the text for each checked space
            ' type is appended in a fixed order: low load, high load, non-habitable.
            Dim oStreamReader As StreamReader = New System.IO.StreamReader(Get_Stream_Recurso_Incrustado("DB_HE_clasificacion_calor_disipada" & get_extension_del_idioma(CType(idiomaToInt, Idiomas.IdiomasUtilidades.Idiomas))))
            sRes += clase_xml.pasar_texto_a_texto_xml(oStreamReader.ReadToEnd)
            oStreamReader.Close()
            If ck_espacio_habitable_baja_carga.Checked Then
                oStreamReader = New System.IO.StreamReader(Get_Stream_Recurso_Incrustado("DB_HE_espacios_habitables_baja_carga" & get_extension_del_idioma(CType(idiomaToInt, Idiomas.IdiomasUtilidades.Idiomas))))
                sRes += clase_xml.pasar_texto_a_texto_xml(oStreamReader.ReadToEnd)
                oStreamReader.Close()
            End If
            If ck_espacio_habitable_alta_carga.Checked Then
                oStreamReader = New System.IO.StreamReader(Get_Stream_Recurso_Incrustado("DB_HE_espacios_habitables_alta_carga" & get_extension_del_idioma(CType(idiomaToInt, Idiomas.IdiomasUtilidades.Idiomas))))
                sRes += clase_xml.pasar_texto_a_texto_xml(oStreamReader.ReadToEnd)
                oStreamReader.Close()
            End If
            If ck_espacio_no_habitable.Checked Then
                oStreamReader = New System.IO.StreamReader(Get_Stream_Recurso_Incrustado("DB_HE_espacios_no_habitables" & get_extension_del_idioma(CType(idiomaToInt, Idiomas.IdiomasUtilidades.Idiomas))))
                sRes += clase_xml.pasar_texto_a_texto_xml(oStreamReader.ReadToEnd)
                oStreamReader.Close()
            End If
            sRes += "</clasificacion_calor_disipada>"
            Return sRes

        End If


    End Function

    ''' <summary>
    ''' Same structure as the heat-dissipation section, for the humidity classes 5, 4 and 3 in that
    ''' order. When none of the three is checked, the function returns Nothing.
    ''' </summary>
    Private Function Rtf_RecursoIncrustado_clasificacion_humedad_interior() As String
        Dim sRes As String = ""
        sRes += "<clasificacion_humedad_interior>"
        If ck_espacio_higrometria5.Checked Or ck_espacio_higrometria4.Checked Or ck_espacio_higrometria3.Checked Then
            Dim oStreamReader As StreamReader = New System.IO.StreamReader(Get_Stream_Recurso_Incrustado("DB_HE_humedad_interior" & get_extension_del_idioma(CType(idiomaToInt, Idiomas.IdiomasUtilidades.Idiomas))))
            sRes += clase_xml.pasar_texto_a_texto_xml(oStreamReader.ReadToEnd)
            If ck_espacio_higrometria5.Checked Then
                oStreamReader = New System.IO.StreamReader(Get_Stream_Recurso_Incrustado("DB_HE_higrometria_5" & get_extension_del_idioma(CType(idiomaToInt, Idiomas.IdiomasUtilidades.Idiomas))))
                sRes += clase_xml.pasar_texto_a_texto_xml(oStreamReader.ReadToEnd)
            End If
            If ck_espacio_higrometria4.Checked Then
                oStreamReader = New System.IO.StreamReader(Get_Stream_Recurso_Incrustado("DB_HE_higrometria_4" & get_extension_del_idioma(CType(idiomaToInt, Idiomas.IdiomasUtilidades.Idiomas))))
                sRes += clase_xml.pasar_texto_a_texto_xml(oStreamReader.ReadToEnd)
            End If
            If ck_espacio_higrometria3.Checked Then
                oStreamReader = New System.IO.StreamReader(Get_Stream_Recurso_Incrustado("DB_HE_higrometria_3" & get_extension_del_idioma(CType(idiomaToInt, Idiomas.IdiomasUtilidades.Idiomas))))
                sRes += clase_xml.pasar_texto_a_texto_xml(oStreamReader.ReadToEnd)
            End If
            sRes += "</clasificacion_humedad_interior>"
            Return sRes
        End If


    End Function

    ''' <summary>
    ''' Selects one transmittance-limit resource from sZona_climatica. LCase makes the match
    ''' case-insensitive, so "C3" and "c3" choose the same resource. A zone outside the twelve
    ''' listed leaves an empty transmitancia_limite_zona element.
    ''' </summary>
    Private Function Rtf_RecursoIncrustado_transmitancia_limite() As String
        Dim sRes As String = ""
        Dim oStreamReader As StreamReader
        sRes += "<transmitancia_limite_zona>"
        Select Case LCase(sZona_climatica)
            Case "a3"
                oStreamReader = New System.IO.StreamReader(Get_Stream_Recurso_Incrustado("DB_HE_transmitancia_limite_a3" & get_extension_del_idioma(CType(idiomaToInt, Idiomas.IdiomasUtilidades.Idiomas))))
                sRes += clase_xml.pasar_texto_a_texto_xml(oStreamReader.ReadToEnd)
            Case "a4"
                oStreamReader = New System.IO.StreamReader(Get_Stream_Recurso_Incrustado("DB_HE_transmitancia_limite_a4" & get_extension_del_idioma(CType(idiomaToInt, Idiomas.IdiomasUtilidades.Idiomas))))
                sRes += clase_xml.pasar_texto_a_texto_xml(oStreamReader.ReadToEnd)
            Case "b3"
                oStreamReader = New System.IO.StreamReader(Get_Stream_Recurso_Incrustado("DB_HE_transmitancia_limite_b3" & get_extension_del_idioma(CType(idiomaToInt, Idiomas.IdiomasUtilidades.Idiomas))))
                sRes += clase_xml.pasar_texto_a_texto_xml(oStreamReader.ReadToEnd)
            Case "b4"
                oStreamReader = New System.IO.StreamReader(Get_Stream_Recurso_Incrustado("DB_HE_transmitancia_limite_b4" & get_extension_del_idioma(CType(idiomaToInt, Idiomas.IdiomasUtilidades.Idiomas))))
                sRes += clase_xml.pasar_texto_a_texto_xml(oStreamReader.ReadToEnd)
            Case "c1"
                oStreamReader = New System.IO.StreamReader(Get_Stream_Recurso_Incrustado("DB_HE_transmitancia_limite_c1" & get_extension_del_idioma(CType(idiomaToInt, Idiomas.IdiomasUtilidades.Idiomas))))
                sRes += clase_xml.pasar_texto_a_texto_xml(oStreamReader.ReadToEnd)
            Case "c2"
                oStreamReader = New System.IO.StreamReader(Get_Stream_Recurso_Incrustado("DB_HE_transmitancia_limite_c2" & get_extension_del_idioma(CType(idiomaToInt, Idiomas.IdiomasUtilidades.Idiomas))))
                sRes += clase_xml.pasar_texto_a_texto_xml(oStreamReader.ReadToEnd)
            Case "c3"
                oStreamReader = New System.IO.StreamReader(Get_Stream_Recurso_Incrustado("DB_HE_transmitancia_limite_c3" & get_extension_del_idioma(CType(idiomaToInt, Idiomas.IdiomasUtilidades.Idiomas))))
                sRes += clase_xml.pasar_texto_a_texto_xml(oStreamReader.ReadToEnd)
            Case "c4"
                oStreamReader = New System.IO.StreamReader(Get_Stream_Recurso_Incrustado("DB_HE_transmitancia_limite_c4" & get_extension_del_idioma(CType(idiomaToInt, Idiomas.IdiomasUtilidades.Idiomas))))
                sRes += clase_xml.pasar_texto_a_texto_xml(oStreamReader.ReadToEnd)
            Case "d1"
                oStreamReader = New System.IO.StreamReader(Get_Stream_Recurso_Incrustado("DB_HE_transmitancia_limite_d1" & get_extension_del_idioma(CType(idiomaToInt, Idiomas.IdiomasUtilidades.Idiomas))))
                sRes += clase_xml.pasar_texto_a_texto_xml(oStreamReader.ReadToEnd)
            Case "d2"
                oStreamReader = New System.IO.StreamReader(Get_Stream_Recurso_Incrustado("DB_HE_transmitancia_limite_d2" & get_extension_del_idioma(CType(idiomaToInt, Idiomas.IdiomasUtilidades.Idiomas))))
                sRes += clase_xml.pasar_texto_a_texto_xml(oStreamReader.ReadToEnd)
            Case "d3"
                oStreamReader = New System.IO.StreamReader(Get_Stream_Recurso_Incrustado("DB_HE_transmitancia_limite_d3" & get_extension_del_idioma(CType(idiomaToInt, Idiomas.IdiomasUtilidades.Idiomas))))
                sRes += clase_xml.pasar_texto_a_texto_xml(oStreamReader.ReadToEnd)
            Case "e1"
                oStreamReader = New System.IO.StreamReader(Get_Stream_Recurso_Incrustado("DB_HE_transmitancia_limite_e1" & get_extension_del_idioma(CType(idiomaToInt, Idiomas.IdiomasUtilidades.Idiomas))))
                sRes += clase_xml.pasar_texto_a_texto_xml(oStreamReader.ReadToEnd)
        End Select
        sRes += "</transmitancia_limite_zona>"
        Return sRes
    End Function


#End Region

#Region "cargar datos"

    ''' <summary>
    ''' Loads location data in two steps. First it reads the province and municipality from the
    ''' project database. Then it looks up the municipality in the catalog's capital table to decide
    ''' between capital data and data derived for a non-capital locality.
    ''' </summary>
    Private Sub cargar_datos_proxecto()
        Dim oAcceso As New Acceso_datos.Acceso_datos
        Dim dtsret As DataSet
        Dim sError As String
        Dim sSql As String

        ' Both connections must exist. If they don't, provincia and municipio keep their previous
        ' values for the catalog step below.
        If oconn_G IsNot Nothing And oconn_P IsNot Nothing Then
            oAcceso.conexion = oconn_P
            sSql = "SELECT * FROM Datos_Proyecto"
            dtsret = oAcceso.ejecuta_consulta(sSql, sError)
            If sError = "" Then
                ' Only the first Datos_Proyecto row is used, and FixNull is applied to both fields
                ' before they are stored.
                If dtsret.Tables(0).Rows.Count > 0 Then
                    provincia = FixNull(dtsret.Tables(0).Rows(0)("provincia"))
                    municipio = FixNull(dtsret.Tables(0).Rows(0)("municipio"))
                End If
            End If
            oAcceso.cerrar_conexion()
        End If


        If oconn_CAT IsNot Nothing Then
            oAcceso.conexion = oconn_CAT

            'vemos si existen datos para esta localidad i provincia

            sSql = "SELECT * "
            ' The inner join to Municipios on province code and capital name means a row comes
            ' back only when the municipality is the capital listed for its province.
            sSql += "FROM (DB_HE_Tabla_zona_climatica_localidad LEFT JOIN Provincias ON DB_HE_Tabla_zona_climatica_localidad.id_Provincia = Provincias.CodigoProvincia) INNER JOIN Municipios ON (Municipios.CodigoProvincia = DB_HE_Tabla_zona_climatica_localidad.id_Provincia) AND (DB_HE_Tabla_zona_climatica_localidad.Nombre_capital = Municipios.Municipio) "
            ' Single quotes in the name are doubled so that they stay inside the SQL string
            ' literal.
            sSql &= " WHERE Municipios.Municipio='" & Replace(municipio, "'", "''") & "'"

            dtsret = oAcceso.ejecuta_consulta(sSql, sError)
            ' If the query reports an error, boolCapitalProvincia and the altitude controls keep
            ' their previous state.
            If sError = "" Then
                If dtsret.Tables(0).Rows.Count > 0 Then
                    boolCapitalProvincia = True
                    'como é capital de provincia obtemos os datos da capital

                    Temp_e_Pres.T_capital = CType(dtsret.Tables(0).Rows(0)("Tmed"), Double)
                    ' The capital row must hold non-null Tmed, HRmed and Altura_referencia,
                    ' because CType of a DBNull value throws.
                    Temp_e_Pres.Hr_capital = CType(dtsret.Tables(0).Rows(0)("HRmed"), Double)
                    Temp_e_Pres.Altura_capital = CType(dtsret.Tables(0).Rows(0)("Altura_referencia"), Integer)

                    ' Both branches call the three calculations in the same order: capital data,
                    ' then temperature, then relative humidity.
                    calcula_datos_capital(provincia, oconn_CAT, Temp_e_Pres)
                    calcula_temperatura_localidad(Temp_e_Pres)
                    calcula_humedad_relativa_localidad(Temp_e_Pres)
                    ' For a capital, the tabulated altitude applies, so the height-difference
                    ' label and the locality altitude box are hidden.
                    lb_zona_climatica_desnivel_valores_tabulados.Visible = False
                    tb_altura_localidad.Visible = False
                Else
                    ' For a non-capital, the height-difference label and the locality altitude box
                    ' are shown so the user can enter the locality's height.
                    boolCapitalProvincia = False
                    lb_zona_climatica_desnivel_valores_tabulados.Visible = True
                    tb_altura_localidad.Visible = True
                    calcula_datos_capital(provincia, oconn_CAT, Temp_e_Pres)
                    calcula_temperatura_localidad(Temp_e_Pres)
                    calcula_humedad_relativa_localidad(Temp_e_Pres)

                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Fills the tabulated-values labels. It depends on boolCapitalProvincia, provincia and
    ''' municipio from cargar_datos_proxecto, so it must run after that routine.
    ''' </summary>
    Private Sub obter_zona_climatica_valores_tabulados()
        Dim sSql As String
        Dim dts As DataSet
        Dim sError As String
        If boolCapitalProvincia Then

            ' Uses the form's shared acceso_bd accessor, not a local one, and points it at the
            ' catalog connection.
            acceso_bd.conexion = oconn_CAT

            sSql = "SELECT * FROM DB_HE_Tabla_zona_climatica_localidad where Nombre_capital='" & Replace(municipio, "'", "''") & "'"

            dts = acceso_bd.ejecuta_consulta(sSql, sError)

            If sError = "" Then
                If dts.Tables(0).Rows.Count > 0 Then

                    lb_localidad_valor_valores_tabulados.Text = municipio
                    lb_provincia_valor_valores_tabulados.Text = provincia
                    lb_altura_referencia_valor_valores_tabulados.Text = FixNull(dts.Tables(0).Rows(0)("Altura_referencia")) & " m"
                    ' Only in the capital branch is the zone read from the table. The zone
                    ' selector is then disabled and sZona_climatica is set from the label, which
                    ' fixes what the permeability and transmittance code will see.
                    lb_valor_zona_climatica_valores_tabulados.Text = FixNull(dts.Tables(0).Rows(0)("Zona_capital"))
                    ccf_zona_climatica_valores_tabulados.Enabled = False
                    sZona_climatica = lb_valor_zona_climatica_valores_tabulados.Text

                End If
            End If
        Else
            acceso_bd.conexion = oconn_CAT
            ' A non-capital matches on province name. Only the first row's reference altitude is
            ' shown, and sZona_climatica is not changed here.
            sSql = " SELECT DB_HE_Tabla_zona_climatica_localidad.*, Provincias.Provincia FROM DB_HE_Tabla_zona_climatica_localidad INNER JOIN Provincias ON DB_HE_Tabla_zona_climatica_localidad.id_Provincia = Provincias.CodigoProvincia"
            sSql &= " where (((Provincias.Provincia)='" & Replace(provincia, "'", "''") & "'))"
            dts = acceso_bd.ejecuta_consulta(sSql, sError)

            If sError = "" Then
                If dts.Tables(0).Rows.Count > 0 Then

                    lb_localidad_valor_valores_tabulados.Text = municipio
                    lb_provincia_valor_valores_tabulados.Text = provincia
                    lb_altura_referencia_valor_valores_tabulados.Text = FixNull(dts.Tables(0).Rows(0)("Altura_referencia")) & " m"

                End If
            End If
        End If

    End Sub


    ''' <summary>
    ''' Writes the maximum air permeability for the project's zone, chosen by the zone's first
    ''' letter. For example, "c3" becomes 'C' after UCase and gives "27 m³/h m²".
    ''' </summary>
    Private Sub cargar_permeabilidad_aire()
        Dim sPermeabilidade As String
        ' With no zone set, the label is left unchanged.
        If sZona_climatica <> "" Then
            ' Zones starting with A or B get 50, and C, D or E get 27. Any other first letter
            ' leaves sPermeabilidade unset, so the sentence ends without a value.
            Select Case UCase(sZona_climatica(0))
                Case "A"c
                    sPermeabilidade = "50 m³/h m²"
                Case "B"c
                    sPermeabilidade = "50 m³/h m²"
                Case "C"c
                    sPermeabilidade = "27 m³/h m²"
                Case "D"c
                    sPermeabilidade = "27 m³/h m²"
                Case "E"c
                    sPermeabilidade = "27 m³/h m²"
            End Select
            lb_valor_permeabilidad_aire.Text = "En la zona climática " & sZona_climatica & " (la de este proyecto) el valor máximo de permeabilidad es " & sPermeabilidade
        End If


    End Sub

#End Region
End Class
