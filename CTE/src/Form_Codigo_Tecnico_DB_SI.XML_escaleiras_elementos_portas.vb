' Builds the XML fragments for the evacuation-stairs, evacuation-elements and evacuation-doors
' parts of the form's report, each returned as one string by its own private function. Each
' function reads a language-specific embedded text resource (resource name plus
' get_extension_del_idioma(idiomaToInt)), escapes it with clase_xml.pasar_texto_a_texto_xml and
' wraps it in tags. It then appends one group of elements per user row with a non-empty name. When
' the control holds no list, or for stairs and doors the related radio option is unchecked, the
' fragment holds a fixed text from the "textos_xml" resources instead. The functions only read
' form state (idiomaToInt, Tipo_de_Obra, the controls) and change none of it.
Option Explicit On
Imports System.IO
Imports CTE.Tipos_de_datos
Imports funciones
Imports acceso_a_datos
Imports formularios.UserForms 'para imprimir
Imports CTE.VisualizadorInformes
Imports CTE.Idiomas.IdiomasUtilidades

Partial Public Class Form_Codigo_Tecnico_DB_SI
    Inherits formulario_resx.form_resx

#Region "3.4 Elementos de evacuación Tablas"

#End Region
#Region "3.5 Escaleiras"

#End Region
#Region "3.7 Portas de evacuación"

#End Region

#Region "XML"
#Region "3_5"

#End Region
#Region "3_6"

#End Region
#End Region

    ''' <summary>
    ''' Returns the stairs section: an intro text element, then, when stairs exist, the escaped
    ''' table resource and one &lt;escaleiras&gt; group per named stair.
    ''' </summary>
    Private Function XML_escaleiras_de_evacuacion() As String
        ' The reader is opened before the branch and closed at the end on both paths, although
        ' only the stairs branch reads from it.
        Dim reader_taboa_escaleira_de_evacuacion As New StreamReader(Get_Stream_Recurso_Incrustado("DB_SI_taboa_escaleira_de_evacuacion" & get_extension_del_idioma(idiomaToInt)))

        Dim indice_taboa_escaleira_de_evacuacion As Integer = 0

        Dim XML_resultado As String = ""
        Dim taboa_escaleiras_de_evacuacion As String = ""

        XML_resultado = XML_resultado & "<escaleiras_de_evacuacion>" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("db_si_3_5", idiomaToInt, "textos_xml", True) & "</escaleiras_de_evacuacion>"

        ' Both conditions must hold, a non-Nothing list and radio option 45 checked; otherwise the
        ' else branch writes the no-stairs text.
        If Not Me.Ctrl_escaleiras.Escaleiras.Escaleiras Is Nothing And Me.Control_radio_flat45.Checked Then

            'primeiro de todo engade a taboa
            XML_resultado = XML_resultado & "<taboa_escaleiras>" & clase_xml.pasar_texto_a_texto_xml(reader_taboa_escaleira_de_evacuacion.ReadToEnd) & "</taboa_escaleiras>"

            For Each escaleira_de_evacuacion In Me.Ctrl_escaleiras.Escaleiras.Escaleiras
                ' A stair with an empty name is skipped completely and leaves no element behind.
                If escaleira_de_evacuacion.Nome_escaleira <> "" Then

                    XML_resultado = XML_resultado & "<escaleiras>"

                    ' Every field is a string property copied as typed and escaped for XML;
                    ' nothing is computed here, so the values must already be filled in by the
                    ' stairs control.
                    XML_resultado = XML_resultado & "<nome_escaleira>" & clase_xml.pasar_texto_a_texto_xml(escaleira_de_evacuacion.Nome_escaleira) & "</nome_escaleira>"
                    XML_resultado = XML_resultado & "<uso_escaleira>" & clase_xml.pasar_texto_a_texto_xml(escaleira_de_evacuacion.sUso_previsto) & "</uso_escaleira>"
                    XML_resultado = XML_resultado & "<tipo_escaleira>" & clase_xml.pasar_texto_a_texto_xml(escaleira_de_evacuacion.sTipo_de_evacuacion) & "</tipo_escaleira>"
                    XML_resultado = XML_resultado & "<altura_escaleira>" & clase_xml.pasar_texto_a_texto_xml(escaleira_de_evacuacion.sAltura_de_evacuacion) & "</altura_escaleira>"
                    XML_resultado = XML_resultado & "<proteccion_dbsi_escaleira>" & clase_xml.pasar_texto_a_texto_xml(escaleira_de_evacuacion.sProteccion_minima_DBSI) & "</proteccion_dbsi_escaleira>"
                    XML_resultado = XML_resultado & "<proteccion_proxecto_escaleira>" & clase_xml.pasar_texto_a_texto_xml(escaleira_de_evacuacion.sProteccion_minima_proxecto) & "</proteccion_proxecto_escaleira>"

                    XML_resultado = XML_resultado & "</escaleiras>"

                End If

            Next

        Else
            'en caso de non seleccionar evacuación ordinaria
            'pasamos a XML
            XML_resultado = "<escaleiras_de_evacuacion>" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("non_existen_escaleiras_de_evacuacion", idiomaToInt, "textos_xml", True) & "</escaleiras_de_evacuacion>"
        End If
        ' On the else path the result was replaced rather than appended to, so the intro text
        ' built at the top is dropped and only the no-stairs text is returned.
        reader_taboa_escaleira_de_evacuacion.Close()
        Return XML_resultado
    End Function

    ''' <summary>
    ''' Returns the evacuation-elements section: intro resource text, the elements table resource,
    ''' and one &lt;elemento_de_evacuacion&gt; group per named element, or a fallback text when no
    ''' named element exists.
    ''' </summary>
    Private Function XML_elementos_de_evacuacion() As String
        Dim reader_elemntos_de_evacuacion As New StreamReader(Get_Stream_Recurso_Incrustado("DB_SI_elementos_de_evacuacion" & get_extension_del_idioma(idiomaToInt)))
        Dim XML_resultado As String = ""

        Dim elementos_de_evacuacion As String = ""
        Dim elementos_de_evacuacion_e_nulo As Boolean = True

        ' The intro resource is read and its reader closed here, so the same variable can be
        ' reused for the table resource below.
        elementos_de_evacuacion = elementos_de_evacuacion & "<db_si_3_4>" & clase_xml.pasar_texto_a_texto_xml(reader_elemntos_de_evacuacion.ReadToEnd) & "</db_si_3_4>"
        reader_elemntos_de_evacuacion.Close()

        ' A Nothing list leads to the fallback text; an empty list or one with only unnamed rows
        ' reaches the same fallback through the flag check below.
        If Not Ctrl_Elementos_de_evacuacion.Elementos_de_evacuacion.Elementos_de_evacuacion Is Nothing Then
            'abre taboa dos elementos de evacuación
            reader_elemntos_de_evacuacion = New StreamReader(Get_Stream_Recurso_Incrustado("DB_SI_taboa_elementos_de_evacuacion" & get_extension_del_idioma(idiomaToInt)))
            elementos_de_evacuacion = elementos_de_evacuacion & "<elementos_de_evacuacion>" & clase_xml.pasar_texto_a_texto_xml(reader_elemntos_de_evacuacion.ReadToEnd) & "</elementos_de_evacuacion>"
            reader_elemntos_de_evacuacion.Close()

            ' The flag starts True and is cleared by the first row with a name, so it tells
            ' whether anything was written.
            For Each elemento_de_evacuacion As Tipos_de_datos.Estructuras.Elemento_de_evacuacion In Ctrl_Elementos_de_evacuacion.Elementos_de_evacuacion.Elementos_de_evacuacion
                If elemento_de_evacuacion.sNome_elemento_de_evacucion <> "" Then
                    elementos_de_evacuacion_e_nulo = False
                    elementos_de_evacuacion = elementos_de_evacuacion & "<elemento_de_evacuacion>"
                    elementos_de_evacuacion = elementos_de_evacuacion & "<nome_e_evacuacion>" & clase_xml.pasar_texto_a_texto_xml(elemento_de_evacuacion.sNome_elemento_de_evacucion) & "</nome_e_evacuacion>"
                    elementos_de_evacuacion = elementos_de_evacuacion & "<tipo_e_evacuacion>" & clase_xml.pasar_texto_a_texto_xml(elemento_de_evacuacion.sTipo_elemento_de_evacuacion) & "</tipo_e_evacuacion>"
                    elementos_de_evacuacion = elementos_de_evacuacion & "<formula_e_evacuacion>" & clase_xml.pasar_texto_a_texto_xml(elemento_de_evacuacion.sFormula) & "</formula_e_evacuacion>"
                    ' The format keeps at least one integer digit and between one and three
                    ' decimals, e.g. 1.2 gives "1.2", 0.85 gives "0.85" and 1.23456 is rounded to
                    ' "1.235".
                    elementos_de_evacuacion = elementos_de_evacuacion & "<anchura_minima_e_evacuacion>" & Format(elemento_de_evacuacion.dAnchura, "######0.0##") & "</anchura_minima_e_evacuacion>"
                    elementos_de_evacuacion = elementos_de_evacuacion & "<anchuro_proxecto_e_evacuacion>" & Format(elemento_de_evacuacion.dAnchura_proxecto, "######0.0##") & "</anchuro_proxecto_e_evacuacion>"
                    elementos_de_evacuacion = elementos_de_evacuacion & "</elemento_de_evacuacion>"
                End If
            Next
        Else
            ' Title text plus the single-family text, with no table.
            elementos_de_evacuacion = "<db_si_3_4>" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("titulo_seccion_3_4", idiomaToInt, "textos_xml", True) & Idiomas.IdiomasUtilidades.leer_arquivo_resx("3_4_unifamiliar", idiomaToInt, "textos_xml", True) & "</db_si_3_4>"
        End If


        ' When no named row was found, everything built so far, intro and table included, is
        ' thrown away and replaced by the same fallback used for a Nothing list.
        If elementos_de_evacuacion_e_nulo Then
            elementos_de_evacuacion = "<db_si_3_4>" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("titulo_seccion_3_4", idiomaToInt, "textos_xml", True) & Idiomas.IdiomasUtilidades.leer_arquivo_resx("3_4_unifamiliar", idiomaToInt, "textos_xml", True) & "</db_si_3_4>"
        End If

        XML_resultado = elementos_de_evacuacion

        Return XML_resultado
    End Function

    ''' <summary>
    ''' Returns the doors section followed by per-door data elements. The section holds one copy of
    ''' the escaped door template per named door, with each placeholder renamed to carry the door's
    ''' index, and each data element carries the same index in its tag name so the two can be
    ''' paired.
    ''' </summary>
    Private Function XML_portas_de_evacuacion() As String
        ' Opened on every call and closed near the end on both paths.
        Dim reader_portas_de_evacuacion As New StreamReader(Get_Stream_Recurso_Incrustado("Portas_de_evacuacion" & get_extension_del_idioma(idiomaToInt)))

        Dim XML_resultado As String = "" : Dim XML_taboas_de_portas_de_evacuacion As String = "" : Dim XML_texto_portas_de_evacuacion As String = ""
        Dim XML_datos_portas_de_evacuacion As String = ""
        Dim textos_resultado As String = ""
        Dim texto_resultado_xml_abre_no_sentido_da_evacuacion As String = ""
        Dim texto_resultado_xml_manoria As String = ""

        Dim codigo_idioma_manobra As String = ""

        Dim indice_portas_de_evacuacion As Integer = 0


        XML_texto_portas_de_evacuacion = XML_texto_portas_de_evacuacion & "<portas_de_evacuacion>"

        ' Needs both a non-Nothing door list and radio option 63 checked; otherwise the section
        ' holds only the no-doors text.
        If Not Me.Ctrl_portas_de_evacuacion.Portas_de_evacuacion.Portas_de_evacuacion Is Nothing And Me.Control_radio_flat63.Checked Then

            ' The template is read and escaped once, then reused for each door; the placeholder
            ' renaming below works on this escaped text.
            XML_taboas_de_portas_de_evacuacion = XML_taboas_de_portas_de_evacuacion & clase_xml.pasar_texto_a_texto_xml(reader_portas_de_evacuacion.ReadToEnd)

            For Each porta_de_evacuacion As Tipos_de_datos.Estructuras.Porta_de_evacuacion In Me.Ctrl_portas_de_evacuacion.Portas_de_evacuacion.Portas_de_evacuacion
                If porta_de_evacuacion.Nome_porta_de_evacuacion <> "" Then

                    ' Both per-door texts are cleared so a warning or operation text from the
                    ' previous door does not carry over.
                    texto_resultado_xml_manoria = ""
                    texto_resultado_xml_abre_no_sentido_da_evacuacion = ""

                    ' Each Replace runs over the whole accumulated string, but earlier copies
                    ' already carry numbered placeholders, so only the copy just appended matches.
                    ' E.g. with two named doors the first copy ends with
                    ' "@nome_porta_de_evacuacion0!" and the second with
                    ' "@nome_porta_de_evacuacion1!".
                    XML_texto_portas_de_evacuacion = XML_texto_portas_de_evacuacion & XML_taboas_de_portas_de_evacuacion
                    XML_texto_portas_de_evacuacion = XML_texto_portas_de_evacuacion.Replace("@nome_porta_de_evacuacion!", "@nome_porta_de_evacuacion" & indice_portas_de_evacuacion & "!")
                    XML_texto_portas_de_evacuacion = XML_texto_portas_de_evacuacion.Replace("@uso_numero_persoas_porta_de_evacuacion!", "@uso_numero_persoas_porta_de_evacuacion" & indice_portas_de_evacuacion & "!")
                    XML_texto_portas_de_evacuacion = XML_texto_portas_de_evacuacion.Replace("@tipo_porta_de_evacuacion!", "@tipo_porta_de_evacuacion" & indice_portas_de_evacuacion & "!")
                    XML_texto_portas_de_evacuacion = XML_texto_portas_de_evacuacion.Replace("@manobra_porta_de_evacuacion!", "@manobra_porta_de_evacuacion" & indice_portas_de_evacuacion & "!")
                    XML_texto_portas_de_evacuacion = XML_texto_portas_de_evacuacion.Replace("@abre_no_sentido_da_evacuacion_porta_de_evacuacion!", "@abre_no_sentido_da_evacuacion_porta_de_evacuacion" & indice_portas_de_evacuacion & "!")
                    XML_texto_portas_de_evacuacion = XML_texto_portas_de_evacuacion.Replace("@texto_porta_de_evacuacion!", "@texto_porta_de_evacuacion" & indice_portas_de_evacuacion & "!")

                    ' The index grows only for named doors, so the numbers 0, 1, 2... have no gaps
                    ' even when unnamed rows sit between them.
                    XML_datos_portas_de_evacuacion = XML_datos_portas_de_evacuacion & "<nome_porta_de_evacuacion" & indice_portas_de_evacuacion & ">" & clase_xml.pasar_texto_a_texto_xml(porta_de_evacuacion.Nome_porta_de_evacuacion) & "</nome_porta_de_evacuacion" & indice_portas_de_evacuacion & ">"

                    'Numero de persoas
                    textos_resultado = porta_de_evacuacion.sNum_persoas_porta_de_evacuacion & " \par "
                    Select Case porta_de_evacuacion.eNum_persoas_porta_de_evacuacion
                        Case Tipos_de_datos.Enumerados.Portas_de_evacuacion_num_persoas.persoas_ata_100
                            textos_resultado = textos_resultado & Idiomas.IdiomasUtilidades.leer_arquivo_resx("texto_porta_de_evacuacion_01", idiomaToInt, "textos_xml", True)
                        Case Tipos_de_datos.Enumerados.Portas_de_evacuacion_num_persoas.persoas_ata_200
                            textos_resultado = textos_resultado & Idiomas.IdiomasUtilidades.leer_arquivo_resx("texto_porta_de_evacuacion_02", idiomaToInt, "textos_xml", True)
                        Case Tipos_de_datos.Enumerados.Portas_de_evacuacion_num_persoas.persoas_ata_200_mais
                            textos_resultado = textos_resultado & Idiomas.IdiomasUtilidades.leer_arquivo_resx("texto_porta_de_evacuacion_02_01", idiomaToInt, "textos_xml", True)
                            ' The warning for over 200 people applies only to works that are not
                            ' extensions, refurbishments or change-of-use projects, and only to
                            ' pivoting doors that do not open in the evacuation direction.
                            If Tipo_de_Obra <> Tipos_de_datos.Enumerados.Tipo_de_obras.Ampliacion And Tipo_de_Obra <> Tipos_de_datos.Enumerados.Tipo_de_obras.Reforma And _
                           Tipo_de_Obra <> Tipos_de_datos.Enumerados.Tipo_de_obras.Proyectos_de_cambio_de_uso Then

                                If porta_de_evacuacion.bAbre_no_sentido_da_evacuacion = False And porta_de_evacuacion.eTipo_porta_de_evacuacion = Tipos_de_datos.Enumerados.Portas_de_evacuacion_tipo_de_porta.Pivotantes Then
                                    texto_resultado_xml_abre_no_sentido_da_evacuacion = Idiomas.IdiomasUtilidades.leer_arquivo_resx("texto_porta_de_evacuacion_07", idiomaToInt, "textos_xml", True)
                                End If
                            End If
                        ' For up to 50 people the warning applies to any door type and work type
                        ' whenever the door does not open in the evacuation direction; the 100 and
                        ' 200 ranges never set it.
                        Case Tipos_de_datos.Enumerados.Portas_de_evacuacion_num_persoas.persoas_ata_50
                            textos_resultado = textos_resultado & Idiomas.IdiomasUtilidades.leer_arquivo_resx("texto_porta_de_evacuacion_03", idiomaToInt, "textos_xml", True)
                            If porta_de_evacuacion.bAbre_no_sentido_da_evacuacion = False Then
                                texto_resultado_xml_abre_no_sentido_da_evacuacion = Idiomas.IdiomasUtilidades.leer_arquivo_resx("texto_porta_de_evacuacion_07", idiomaToInt, "textos_xml", True)
                            End If
                    End Select

                    XML_datos_portas_de_evacuacion = XML_datos_portas_de_evacuacion & "<uso_numero_persoas_porta_de_evacuacion" & indice_portas_de_evacuacion & ">" & clase_xml.pasar_texto_a_texto_xml(textos_resultado) & "</uso_numero_persoas_porta_de_evacuacion" & indice_portas_de_evacuacion & ">"

                    'tipo de porta

                    textos_resultado = ""
                    ' Sliding and pivoting doors each get a text; any other type leaves the
                    ' element empty.
                    Select Case porta_de_evacuacion.eTipo_porta_de_evacuacion
                        Case Tipos_de_datos.Enumerados.Portas_de_evacuacion_tipo_de_porta.Correderas
                            textos_resultado = textos_resultado & Idiomas.IdiomasUtilidades.leer_arquivo_resx("texto_porta_de_evacuacion_04", idiomaToInt, "textos_xml", True)
                        Case Tipos_de_datos.Enumerados.Portas_de_evacuacion_tipo_de_porta.Pivotantes
                            textos_resultado = textos_resultado & Idiomas.IdiomasUtilidades.leer_arquivo_resx("texto_porta_de_evacuacion_05", idiomaToInt, "textos_xml", True)
                    End Select

                    XML_datos_portas_de_evacuacion = XML_datos_portas_de_evacuacion & "<tipo_porta_de_evacuacion" & indice_portas_de_evacuacion & ">" & clase_xml.pasar_texto_a_texto_xml(textos_resultado) & "</tipo_porta_de_evacuacion" & indice_portas_de_evacuacion & ">"

                    'abre no sentido da evacuacion
                    textos_resultado = ""
                    ' Three outcomes: opens in the evacuation direction gives message "22";
                    ' otherwise no warning gives text 08, and a warning gives message "23".
                    If porta_de_evacuacion.bAbre_no_sentido_da_evacuacion Then
                        textos_resultado = Idiomas.IdiomasUtilidades.cargar_mensaxe("22", idiomaToInt)
                    Else
                        If texto_resultado_xml_abre_no_sentido_da_evacuacion = "" Then
                            textos_resultado = Idiomas.IdiomasUtilidades.leer_arquivo_resx("texto_porta_de_evacuacion_08", idiomaToInt, "textos_xml", True)
                        Else
                            textos_resultado = Idiomas.IdiomasUtilidades.cargar_mensaxe("23", idiomaToInt)
                        End If
                    End If
                    XML_datos_portas_de_evacuacion = XML_datos_portas_de_evacuacion & "<abre_no_sentido_da_evacuacion_porta_de_evacuacion" & indice_portas_de_evacuacion & ">" & clase_xml.pasar_texto_a_texto_xml(textos_resultado) & "</abre_no_sentido_da_evacuacion_porta_de_evacuacion" & indice_portas_de_evacuacion & ">"

                    'manoria
                    textos_resultado = Control_portas_de_evacuacion.Texto_manobra(porta_de_evacuacion.eTipo_de_manobra_porta_de_evacuacion, idiomaToInt)
                    ' Reset per door so that an operation type outside the Select leaves no code,
                    ' and no compliance text is added below.
                    codigo_idioma_manobra = ""

                    Select Case porta_de_evacuacion.eTipo_de_manobra_porta_de_evacuacion
                        ' Each listed operation type picks the resource text that states
                        ' compliance for that type; the plain description still goes into the
                        ' manobra element.
                        Case Tipos_de_datos.Enumerados.Portas_de_evacuacion_tipo_de_manobra.persoa_
                            codigo_idioma_manobra = "texto_porta_de_evacuacion_10"
                        Case Tipos_de_datos.Enumerados.Portas_de_evacuacion_tipo_de_manobra.incorporados_elevadores
                            codigo_idioma_manobra = "texto_porta_de_evacuacion_13"
                        Case Tipos_de_datos.Enumerados.Portas_de_evacuacion_tipo_de_manobra.proteccion_electrica
                            codigo_idioma_manobra = "texto_porta_de_evacuacion_15"
                        Case Tipos_de_datos.Enumerados.Portas_de_evacuacion_tipo_de_manobra.proteccion_neumatica
                            codigo_idioma_manobra = "texto_porta_de_evacuacion_17"
                        Case Tipos_de_datos.Enumerados.Portas_de_evacuacion_tipo_de_manobra.proteccion_hidraulica
                            codigo_idioma_manobra = "texto_porta_de_evacuacion_19"
                        Case Tipos_de_datos.Enumerados.Portas_de_evacuacion_tipo_de_manobra.Proteccion_mecanica
                            codigo_idioma_manobra = "texto_porta_de_evacuacion_21"
                        ' Pole_de_emerxencia leaves the manobra element empty and puts its words (message 354)
                        ' into the free text instead.
                        Case Tipos_de_datos.Enumerados.Portas_de_evacuacion_tipo_de_manobra.Pole_de_emerxencia
                            ' codigo_idioma_manobra stays empty here, so the compliance step below
                            ' adds nothing and the free text is just this description unless a
                            ' warning replaces it.
                            texto_resultado_xml_manoria = texto_resultado_xml_manoria & textos_resultado
                            textos_resultado = ""
                    End Select
                    ' For every type except the emergency-pole one, this element holds the
                    ' Texto_manobra description.
                    XML_datos_portas_de_evacuacion = XML_datos_portas_de_evacuacion & "<manobra_porta_de_evacuacion" & indice_portas_de_evacuacion & ">" & clase_xml.pasar_texto_a_texto_xml(textos_resultado) & "</manobra_porta_de_evacuacion" & indice_portas_de_evacuacion & ">"

                    'texto
                    If texto_resultado_xml_abre_no_sentido_da_evacuacion <> "" Then
                        ' A direction warning replaces the free text outright, including any
                        ' emergency-pole description, and the compliance text is then not added.
                        texto_resultado_xml_manoria = texto_resultado_xml_abre_no_sentido_da_evacuacion
                    Else
                        'precisa usar o codigo idioma
                        If porta_de_evacuacion.bCumpre_requisitos = True And codigo_idioma_manobra <> "" Then
                            ' Compliant doors get the type-specific text; doors marked as not
                            ' meeting requirements get text 11 instead.
                            texto_resultado_xml_manoria = texto_resultado_xml_manoria & Idiomas.IdiomasUtilidades.leer_arquivo_resx(codigo_idioma_manobra, idiomaToInt, "textos_xml", True)
                        ElseIf codigo_idioma_manobra <> "" Then
                            'poñemos que non cumple
                            texto_resultado_xml_manoria = texto_resultado_xml_manoria & Idiomas.IdiomasUtilidades.leer_arquivo_resx("texto_porta_de_evacuacion_11", idiomaToInt, "textos_xml", True)
                        End If
                    End If
                    ' This element carries the warning or the compliance text, or is empty when
                    ' neither applies.
                    XML_datos_portas_de_evacuacion = XML_datos_portas_de_evacuacion & "<texto_porta_de_evacuacion" & indice_portas_de_evacuacion & ">" & clase_xml.pasar_texto_a_texto_xml(texto_resultado_xml_manoria) & "</texto_porta_de_evacuacion" & indice_portas_de_evacuacion & ">"

                    ' Advanced only after all six elements of a door are written, so they share
                    ' one index.
                    indice_portas_de_evacuacion = indice_portas_de_evacuacion + 1
                End If
            Next
        Else
            ' No door data elements are produced in this case, so the template placeholders never
            ' appear.
            XML_texto_portas_de_evacuacion = XML_texto_portas_de_evacuacion & Idiomas.IdiomasUtilidades.leer_arquivo_resx("texto_porta_de_evacuacion_22", idiomaToInt, "textos_xml", True)
        End If

        ' If the list exists but no door has a name, the section is left empty apart from its
        ' tags.
        XML_texto_portas_de_evacuacion = XML_texto_portas_de_evacuacion & "</portas_de_evacuacion>"

        reader_portas_de_evacuacion.Close()
        XML_resultado = XML_texto_portas_de_evacuacion

        ' The data elements are placed after the closing </portas_de_evacuacion> tag, as siblings
        ' of the section rather than inside it.
        XML_resultado = XML_resultado & XML_datos_portas_de_evacuacion

        Return XML_resultado
    End Function


End Class
