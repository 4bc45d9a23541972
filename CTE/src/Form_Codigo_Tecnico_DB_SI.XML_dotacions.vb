' Builds a text fragment of XML elements that describes the fire-protection equipment recorded for
' each named space in the dotations control, in the language the form currently uses. A
' language-specific template read from an embedded resource is appended once for each named
' record, and its placeholders are renumbered so that each copy points at that record's data. A
' second run of indexed data elements is built in parallel, and it holds the name, use, heights,
' surface and one block for each equipment kind set to "si". The output is the header element,
' then the renumbered table, then the data elements. Every localized label and condition text
' comes from resx or message lookups keyed by the form's language.
Imports Idiomas.IdiomasUtilidades
Imports Tipos_de_datos
Imports Tipos_de_datos.Estructuras

Partial Public Class Form_Codigo_Tecnico_DB_SI
    Inherits formulario_resx.form_resx


    ''' <summary>
    ''' Returns a sequence of sibling elements rather than a single-rooted document. It returns an
    ''' empty string when Ctrl_dotacions.Elementos is Nothing, because the header and the table are
    ''' only added inside that check. Inside the body, xml_dotacions is the function's own implicit
    ''' return variable, and here it only serves as the accumulator for the data elements. The
    ''' explicit Return of sTEMP at the end decides the result, so whatever is left in xml_dotacions
    ''' is not returned directly.
    ''' </summary>
    Private Function XML_dotacions() As String
        Dim sTEMP As String = ""

        Dim b_hai_dotacion As Boolean = False
        Dim iContador As Integer = 0
        Dim iContador2 As Integer = 0

        ' The template resource name is "DB_SI_taboa_dotacions" plus the extension for the current
        ' language, so each language needs its own embedded copy of the template for this lookup
        ' to find.
        Dim comprobar_dotacions As System.IO.StreamReader = New System.IO.StreamReader(Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado("DB_SI_taboa_dotacions" & Idiomas.IdiomasUtilidades.get_extension_del_idioma(Me.idiomaToInt)))
        Dim sLectura As String = ""
        Dim taboa_dotacions As String = ""
        ' Resets the accumulator for the data elements. Its contents are later concatenated after
        ' the table, and the order of the indexed elements in it follows the order of the records.
        xml_dotacions = ""

        ' xml texto col versión resumida do campo longo
        sLectura = comprobar_dotacions.ReadToEnd
        ' The template is read once in full before the loop, and the reader is closed right away,
        ' so the loop only works with the in-memory string sLectura.
        comprobar_dotacions.Close()
        ' The localized dotacions_vivenda text is placed at the head of the table string, so it
        ' only reaches the output when the element list exists.
        taboa_dotacions = taboa_dotacions & "<dotacions_vivenda>" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("dotacions_vivenda", Me.idiomaToInt, "textos_xml", True) & "</dotacions_vivenda>"

        ' When there is no element list at all, this whole block is skipped, and the function
        ' returns the empty sTEMP.
        If Not Me.Ctrl_dotacions.Elementos Is Nothing Then
            ' Opens the table wrapper. Even when every record lacks a name, the empty wrapper is
            ' still emitted around zero template copies.
            taboa_dotacions = taboa_dotacions & "<taboa_dotacions>"

            ' The records are visited in list order, and that order fixes the index each named
            ' record receives.
            For Each dotacionCorrente As Dotacion In Me.Ctrl_dotacions.Elementos()
                ' Records with an empty name are skipped completely: no template copy, no data
                ' elements, and no increment of iContador. For example, with records named "A",
                ' "", and "B", A gets index 0 and B gets index 1, so the indices stay dense.
                If dotacionCorrente.sNome_dotacion <> "" Then
                    b_hai_dotacion = True
                    ' Appends one fresh copy of the template, which still holds its bare "@name!"
                    ' placeholders. The Replace calls below then number that copy.
                    taboa_dotacions = taboa_dotacions & sLectura
                    'subustitución de datos
                    taboa_dotacions = taboa_dotacions.Replace("@nome_recinto_dotacion!", "@nome_recinto_dotacion" & iContador & "!")
                    taboa_dotacions = taboa_dotacions.Replace("@uso_recinto_dotacion!", "@uso_recinto_dotacion" & iContador & "!")
                    taboa_dotacions = taboa_dotacions.Replace("@altura_asc_recinto_dotacion!", "@altura_asc_recinto_dotacion" & iContador & "!")
                    taboa_dotacions = taboa_dotacions.Replace("@altura_des_recinto_dotacion!", "@altura_des_recinto_dotacion" & iContador & "!")
                    taboa_dotacions = taboa_dotacions.Replace("@superficie_recinto_dotacion!", "@superficie_recinto_dotacion" & iContador & "!")
                    ' The "#dotacion!" marker in the template gets the same index as the "@"
                    ' placeholders. This ties it to the dotacionN blocks emitted below for this
                    ' record.
                    taboa_dotacions = taboa_dotacions.Replace("#dotacion!", "#dotacion" & iContador & "!")
                    taboa_dotacions = taboa_dotacions.Replace("@tipo_dotacion!", "@tipo_dotacion" & iContador & "!")
                    taboa_dotacions = taboa_dotacions.Replace("@condicions_dotacion!", "@condicions_dotacion" & iContador & "!")
                    taboa_dotacions = taboa_dotacions.Replace("@notas_dotacion!", "@notas_dotacion" & iContador & "!")

                    'xml con datos reais
                    xml_dotacions = xml_dotacions & "<nome_recinto_dotacion" & iContador & ">" & funciones.clase_xml.pasar_texto_a_texto_xml(dotacionCorrente.sNome_dotacion) & "</nome_recinto_dotacion" & iContador & ">"
                    ' The use text is concatenated as it stands, with no conversion call around
                    ' it.
                    xml_dotacions = xml_dotacions & "<uso_recinto_dotacion" & iContador & ">" & dotacionCorrente.sUso_previsto & "</uso_recinto_dotacion" & iContador & ">"
                    ' The format "########0.0##" always shows at least one integer digit, at least
                    ' one decimal, and at most three decimals. For example, 3 gives "3.0", 12.5
                    ' gives "12.5", and 0.12345 gives "0.123". The decimal separator follows the
                    ' current culture, as .NET custom numeric formats do.
                    xml_dotacions = xml_dotacions & "<altura_asc_recinto_dotacion" & iContador & ">" & Format(dotacionCorrente.dAltura_de_evacuacion_ascendente, "########0.0##") & "</altura_asc_recinto_dotacion" & iContador & ">"
                    xml_dotacions = xml_dotacions & "<altura_des_recinto_dotacion" & iContador & ">" & Format(dotacionCorrente.dAltura_de_evacuacion_descendente, "########0.0##") & "</altura_des_recinto_dotacion" & iContador & ">"
                    xml_dotacions = xml_dotacions & "<superficie_recinto_dotacion" & iContador & ">" & Format(dotacionCorrente.dSuperficie, "########0.0##") & "</superficie_recinto_dotacion" & iContador & ">"

                    ' Each of the nine equipment fields below is checked on its own. Only the
                    ' value "si" writes anything; "no" and "no_procede" have empty branches and
                    ' add nothing, as does any value not listed.
                    Select Case dotacionCorrente.eAscensor_de_emergencia
                        ' An empty Case means nothing is written for this equipment.
                        Case Tipos_de_datos.Enumerados.Tipo_estado_dotacion.no
                        Case Tipos_de_datos.Enumerados.Tipo_estado_dotacion.si
                            ' Every equipment set to "si" opens its own dotacionN block, so one
                            ' record can produce several sibling blocks that share the same tag
                            ' name and index N.
                            xml_dotacions = xml_dotacions & "<dotacion" & iContador & ">"
                            xml_dotacions = xml_dotacions & "<tipo_dotacion" & iContador & ">" & Idiomas.IdiomasUtilidades.cargar_mensaxe("379", idiomaToInt) & "</tipo_dotacion" & iContador & ">"
                            ' The condition text is chosen from the record's intended use. A use
                            ' not listed here writes no condicions element for the lift, but the
                            ' note below is still written.
                            Select Case dotacionCorrente.eUso_previsto
                                Case Tipos_de_datos.Enumerados.Usos_previstos_dotacion.xeral
                                    xml_dotacions = xml_dotacions & "<condicions_dotacion" & iContador & ">" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("ascensor_de_emerxencia_condicions_xeral", idiomaToInt, "textos_xml", True) & "</condicions_dotacion" & iContador & ">"
                                Case Tipos_de_datos.Enumerados.Usos_previstos_dotacion.residencial_vivenda
                                    xml_dotacions = xml_dotacions & "<condicions_dotacion" & iContador & ">" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("ascensor_de_emerxencia_condicions_residencial_vivenda", idiomaToInt, "textos_xml", True) & "</condicions_dotacion" & iContador & ">"
                                Case Tipos_de_datos.Enumerados.Usos_previstos_dotacion.hospitalario
                                    xml_dotacions = xml_dotacions & "<condicions_dotacion" & iContador & ">" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("ascensor_de_emerxencia_condicions", idiomaToInt, "textos_xml", True) & "</condicions_dotacion" & iContador & ">"
                            End Select
                            ' The lift note is written for any use, once the lift is set to "si".
                            xml_dotacions = xml_dotacions & "<notas_dotacion" & iContador & ">" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("ascensor_de_emerxencia_nota", idiomaToInt, "textos_xml", True) & "</notas_dotacion" & iContador & ">"
                            xml_dotacions = xml_dotacions & "</dotacion" & iContador & ">"
                        ' no_procede is treated the same as no, so nothing is written.
                        Case Tipos_de_datos.Enumerados.Tipo_estado_dotacion.no_procede
                    End Select

                    ' Hydrant boxes: each listed use writes both a condition and a note. A use not
                    ' listed, such as residencial_vivenda, leaves the block holding only the type
                    ' element.
                    Select Case dotacionCorrente.eBocas_de_incendio
                        Case Tipos_de_datos.Enumerados.Tipo_estado_dotacion.no
                        Case Tipos_de_datos.Enumerados.Tipo_estado_dotacion.si
                            xml_dotacions = xml_dotacions & "<dotacion" & iContador & ">"
                            ' The type label comes from the message table in the current language,
                            ' while the conditions and notes come from the textos_xml resx.
                            xml_dotacions = xml_dotacions & "<tipo_dotacion" & iContador & ">" & Idiomas.IdiomasUtilidades.cargar_mensaxe("boca_de_incendio", idiomaToInt) & "</tipo_dotacion" & iContador & ">"
                            Select Case dotacionCorrente.eUso_previsto
                                ' The general use is the only case that takes the note key
                                ' "boca_de_incendio_nota_xeral". All the other listed uses share
                                ' "boca_de_incendio_nota".
                                Case Tipos_de_datos.Enumerados.Usos_previstos_dotacion.xeral
                                    xml_dotacions = xml_dotacions & "<condicions_dotacion" & iContador & ">" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("boca_de_incendio_condicions_xeral", idiomaToInt, "textos_xml", True) & "</condicions_dotacion" & iContador & ">"
                                    xml_dotacions = xml_dotacions & "<notas_dotacion" & iContador & ">" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("boca_de_incendio_nota_xeral", idiomaToInt, "textos_xml", True) & "</notas_dotacion" & iContador & ">"
                                Case Tipos_de_datos.Enumerados.Usos_previstos_dotacion.administrativo
                                    xml_dotacions = xml_dotacions & "<condicions_dotacion" & iContador & ">" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("boca_de_incendio_condicions_administrativo", idiomaToInt, "textos_xml", True) & "</condicions_dotacion" & iContador & ">"
                                    xml_dotacions = xml_dotacions & "<notas_dotacion" & iContador & ">" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("boca_de_incendio_nota", idiomaToInt, "textos_xml", True) & "</notas_dotacion" & iContador & ">"
                                Case Tipos_de_datos.Enumerados.Usos_previstos_dotacion.residencial_publico
                                    xml_dotacions = xml_dotacions & "<condicions_dotacion" & iContador & ">" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("boca_de_incendio_condicions_residencial_publico", idiomaToInt, "textos_xml", True) & "</condicions_dotacion" & iContador & ">"
                                    xml_dotacions = xml_dotacions & "<notas_dotacion" & iContador & ">" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("boca_de_incendio_nota", idiomaToInt, "textos_xml", True) & "</notas_dotacion" & iContador & ">"
                                Case Tipos_de_datos.Enumerados.Usos_previstos_dotacion.hospitalario
                                    xml_dotacions = xml_dotacions & "<condicions_dotacion" & iContador & ">" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("boca_de_incendio_condicions_hospitalario", idiomaToInt, "textos_xml", True) & "</condicions_dotacion" & iContador & ">"
                                    xml_dotacions = xml_dotacions & "<notas_dotacion" & iContador & ">" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("boca_de_incendio_nota", idiomaToInt, "textos_xml", True) & "</notas_dotacion" & iContador & ">"
                                Case Tipos_de_datos.Enumerados.Usos_previstos_dotacion.docente
                                    xml_dotacions = xml_dotacions & "<condicions_dotacion" & iContador & ">" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("boca_de_incendio_condicions_docente", idiomaToInt, "textos_xml", True) & "</condicions_dotacion" & iContador & ">"
                                    xml_dotacions = xml_dotacions & "<notas_dotacion" & iContador & ">" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("boca_de_incendio_nota", idiomaToInt, "textos_xml", True) & "</notas_dotacion" & iContador & ">"
                                ' comercial and publica_concurrencia share a single condition
                                ' text.
                                Case Tipos_de_datos.Enumerados.Usos_previstos_dotacion.comercial, Tipos_de_datos.Enumerados.Usos_previstos_dotacion.publica_concurrencia
                                    xml_dotacions = xml_dotacions & "<condicions_dotacion" & iContador & ">" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("boca_de_incendio_condicions_comercial", idiomaToInt, "textos_xml", True) & "</condicions_dotacion" & iContador & ">"
                                    xml_dotacions = xml_dotacions & "<notas_dotacion" & iContador & ">" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("boca_de_incendio_nota", idiomaToInt, "textos_xml", True) & "</notas_dotacion" & iContador & ">"
                                Case Tipos_de_datos.Enumerados.Usos_previstos_dotacion.aparcamento
                                    xml_dotacions = xml_dotacions & "<condicions_dotacion" & iContador & ">" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("boca_de_incendio_condicions", idiomaToInt, "textos_xml", True) & "</condicions_dotacion" & iContador & ">"
                                    xml_dotacions = xml_dotacions & "<notas_dotacion" & iContador & ">" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("boca_de_incendio_nota", idiomaToInt, "textos_xml", True) & "</notas_dotacion" & iContador & ">"
                            End Select
                            ' Closes this record's hydrant box block, whether or not a use matched
                            ' above.
                            xml_dotacions = xml_dotacions & "</dotacion" & iContador & ">"
                        Case Tipos_de_datos.Enumerados.Tipo_estado_dotacion.no_procede
                    End Select

                    ' Dry riser: the condition depends on the use, while the note is written for
                    ' any use.
                    Select Case dotacionCorrente.eColumna_seca
                        Case Tipos_de_datos.Enumerados.Tipo_estado_dotacion.no
                        Case Tipos_de_datos.Enumerados.Tipo_estado_dotacion.si
                            xml_dotacions = xml_dotacions & "<dotacion" & iContador & ">"
                            xml_dotacions = xml_dotacions & "<tipo_dotacion" & iContador & ">" & Idiomas.IdiomasUtilidades.cargar_mensaxe("columna_seca", idiomaToInt) & "</tipo_dotacion" & iContador & ">"
                            Select Case dotacionCorrente.eUso_previsto
                                ' Six uses share one condition text. The general use is not among
                                ' them, so for it the block gets only the type and the note.
                                Case Tipos_de_datos.Enumerados.Usos_previstos_dotacion.residencial_vivenda, Tipos_de_datos.Enumerados.Usos_previstos_dotacion.administrativo, Tipos_de_datos.Enumerados.Usos_previstos_dotacion.residencial_publico, Tipos_de_datos.Enumerados.Usos_previstos_dotacion.docente, Tipos_de_datos.Enumerados.Usos_previstos_dotacion.comercial, Tipos_de_datos.Enumerados.Usos_previstos_dotacion.publica_concurrencia
                                    xml_dotacions = xml_dotacions & "<condicions_dotacion" & iContador & ">" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("columna_seca_condicions", idiomaToInt, "textos_xml", True) & "</condicions_dotacion" & iContador & ">"
                                Case Tipos_de_datos.Enumerados.Usos_previstos_dotacion.hospitalario
                                    xml_dotacions = xml_dotacions & "<condicions_dotacion" & iContador & ">" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("columna_seca_condicions_hospitalario", idiomaToInt, "textos_xml", True) & "</condicions_dotacion" & iContador & ">"
                                Case Tipos_de_datos.Enumerados.Usos_previstos_dotacion.aparcamento
                                    xml_dotacions = xml_dotacions & "<condicions_dotacion" & iContador & ">" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("columna_seca_condicions_aparcamento", idiomaToInt, "textos_xml", True) & "</condicions_dotacion" & iContador & ">"
                            End Select
                            ' The dry riser note is added after the use switch, so it appears even
                            ' when no condition was written.
                            xml_dotacions = xml_dotacions & "<notas_dotacion" & iContador & ">" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("columna_seca_nota", idiomaToInt, "textos_xml", True) & "</notas_dotacion" & iContador & ">"
                            xml_dotacions = xml_dotacions & "</dotacion" & iContador & ">"
                        Case Tipos_de_datos.Enumerados.Tipo_estado_dotacion.no_procede
                    End Select

                    ' Portable extinguisher: only three uses write a condition, and only the
                    ' general use also writes a note.
                    Select Case dotacionCorrente.eExtintor_portatil
                        Case Tipos_de_datos.Enumerados.Tipo_estado_dotacion.no
                        Case Tipos_de_datos.Enumerados.Tipo_estado_dotacion.si
                            xml_dotacions = xml_dotacions & "<dotacion" & iContador & ">"
                            xml_dotacions = xml_dotacions & "<tipo_dotacion" & iContador & ">" & Idiomas.IdiomasUtilidades.cargar_mensaxe("extintor_portatil", idiomaToInt) & "</tipo_dotacion" & iContador & ">"
                            ' For any use other than xeral, hospitalario or comercial, the block
                            ' holds only the type element.
                            Select Case dotacionCorrente.eUso_previsto
                                Case Tipos_de_datos.Enumerados.Usos_previstos_dotacion.xeral
                                    xml_dotacions = xml_dotacions & "<condicions_dotacion" & iContador & ">" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("extintor_portatil_condicions_xeral", idiomaToInt, "textos_xml", True) & "</condicions_dotacion" & iContador & ">"
                                    ' This note belongs only to the general-use branch, unlike the
                                    ' lift and dry riser notes, which are written for every use.
                                    xml_dotacions = xml_dotacions & "<notas_dotacion" & iContador & ">" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("extintor_portatil_nota", idiomaToInt, "textos_xml", True) & "</notas_dotacion" & iContador & ">"
                                Case Tipos_de_datos.Enumerados.Usos_previstos_dotacion.hospitalario
                                    xml_dotacions = xml_dotacions & "<condicions_dotacion" & iContador & ">" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("extintor_portatil_condicions_hospitalario", idiomaToInt, "textos_xml", True) & "</condicions_dotacion" & iContador & ">"
                                Case Tipos_de_datos.Enumerados.Usos_previstos_dotacion.comercial
                                    xml_dotacions = xml_dotacions & "<condicions_dotacion" & iContador & ">" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("extintor_portatil_condicions", idiomaToInt, "textos_xml", True) & "</condicions_dotacion" & iContador & ">"
                            End Select
                            xml_dotacions = xml_dotacions & "</dotacion" & iContador & ">"
                        Case Tipos_de_datos.Enumerados.Tipo_estado_dotacion.no_procede
                    End Select

                    ' Outdoor hydrants: every use listed here writes a condition, and the note is
                    ' added for any use.
                    Select Case dotacionCorrente.eHidrantes_exteriores
                        Case Tipos_de_datos.Enumerados.Tipo_estado_dotacion.no
                        Case Tipos_de_datos.Enumerados.Tipo_estado_dotacion.si
                            xml_dotacions = xml_dotacions & "<dotacion" & iContador & ">"
                            xml_dotacions = xml_dotacions & "<tipo_dotacion" & iContador & ">" & Idiomas.IdiomasUtilidades.cargar_mensaxe("hidrante_exterior", idiomaToInt) & "</tipo_dotacion" & iContador & ">"
                            ' Several uses are grouped so that they share one condition key. For
                            ' example, an administrativo record gets the text keyed
                            ' "hidrante_exterior_condicions_residencial_vivenda".
                            Select Case dotacionCorrente.eUso_previsto
                                Case Tipos_de_datos.Enumerados.Usos_previstos_dotacion.xeral
                                    xml_dotacions = xml_dotacions & "<condicions_dotacion" & iContador & ">" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("hidrante_exterior_condicions_xeral", idiomaToInt, "textos_xml", True) & "</condicions_dotacion" & iContador & ">"
                                ' residencial_vivenda, administrativo and docente all resolve to
                                ' the same resx entry.
                                Case Tipos_de_datos.Enumerados.Usos_previstos_dotacion.residencial_vivenda, Tipos_de_datos.Enumerados.Usos_previstos_dotacion.administrativo, Tipos_de_datos.Enumerados.Usos_previstos_dotacion.docente
                                    xml_dotacions = xml_dotacions & "<condicions_dotacion" & iContador & ">" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("hidrante_exterior_condicions_residencial_vivenda", idiomaToInt, "textos_xml", True) & "</condicions_dotacion" & iContador & ">"
                                Case Tipos_de_datos.Enumerados.Usos_previstos_dotacion.residencial_publico, Tipos_de_datos.Enumerados.Usos_previstos_dotacion.hospitalario
                                    xml_dotacions = xml_dotacions & "<condicions_dotacion" & iContador & ">" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("hidrante_exterior_condicions", idiomaToInt, "textos_xml", True) & "</condicions_dotacion" & iContador & ">"
                                Case Tipos_de_datos.Enumerados.Usos_previstos_dotacion.comercial, Tipos_de_datos.Enumerados.Usos_previstos_dotacion.aparcamento
                                    xml_dotacions = xml_dotacions & "<condicions_dotacion" & iContador & ">" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("hidrante_exterior_condicions_comercial", idiomaToInt, "textos_xml", True) & "</condicions_dotacion" & iContador & ">"
                                Case Tipos_de_datos.Enumerados.Usos_previstos_dotacion.publica_concurrencia
                                    xml_dotacions = xml_dotacions & "<condicions_dotacion" & iContador & ">" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("hidrante_exterior_condicions_publica_concurrencia", idiomaToInt, "textos_xml", True) & "</condicions_dotacion" & iContador & ">"
                            End Select
                            ' The hydrant note is written after the switch, regardless of the use.
                            xml_dotacions = xml_dotacions & "<notas_dotacion" & iContador & ">" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("hidrante_exterior_nota", idiomaToInt, "textos_xml", True) & "</notas_dotacion" & iContador & ">"
                            xml_dotacions = xml_dotacions & "</dotacion" & iContador & ">"
                        Case Tipos_de_datos.Enumerados.Tipo_estado_dotacion.no_procede
                    End Select

                    ' Automatic extinguishing installation: four uses write a condition, and only
                    ' the general use writes a note.
                    Select Case dotacionCorrente.eInstalacion_automatica_extincion
                        Case Tipos_de_datos.Enumerados.Tipo_estado_dotacion.no
                        Case Tipos_de_datos.Enumerados.Tipo_estado_dotacion.si
                            xml_dotacions = xml_dotacions & "<dotacion" & iContador & ">"
                            xml_dotacions = xml_dotacions & "<tipo_dotacion" & iContador & ">" & Idiomas.IdiomasUtilidades.cargar_mensaxe("388", idiomaToInt) & "</tipo_dotacion" & iContador & ">"
                            ' The key for residencial_publico is spelled "residencia_publico" in
                            ' the resx name, and the lookup uses exactly that string.
                            Select Case dotacionCorrente.eUso_previsto
                                Case Tipos_de_datos.Enumerados.Usos_previstos_dotacion.xeral
                                    xml_dotacions = xml_dotacions & "<condicions_dotacion" & iContador & ">" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("Instalacion_automatica_extincion_condicions_xeral", idiomaToInt, "textos_xml", True) & "</condicions_dotacion" & iContador & ">"
                                    ' This note is part of the general-use branch only.
                                    xml_dotacions = xml_dotacions & "<notas_dotacion" & iContador & ">" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("Instalacion_automatica_extincion_nota", idiomaToInt, "textos_xml", True) & "</notas_dotacion" & iContador & ">"
                                Case Tipos_de_datos.Enumerados.Usos_previstos_dotacion.residencial_publico
                                    xml_dotacions = xml_dotacions & "<condicions_dotacion" & iContador & ">" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("Instalacion_automatica_extincion_condicions_residencia_publico", idiomaToInt, "textos_xml", True) & "</condicions_dotacion" & iContador & ">"
                                Case Tipos_de_datos.Enumerados.Usos_previstos_dotacion.comercial
                                    xml_dotacions = xml_dotacions & "<condicions_dotacion" & iContador & ">" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("Instalacion_automatica_extincion_condicions_comercial", idiomaToInt, "textos_xml", True) & "</condicions_dotacion" & iContador & ">"
                                Case Tipos_de_datos.Enumerados.Usos_previstos_dotacion.aparcamento
                                    xml_dotacions = xml_dotacions & "<condicions_dotacion" & iContador & ">" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("Instalacion_automatica_extincion_condicions", idiomaToInt, "textos_xml", True) & "</condicions_dotacion" & iContador & ">"
                            End Select
                            xml_dotacions = xml_dotacions & "</dotacion" & iContador & ">"
                        Case Tipos_de_datos.Enumerados.Tipo_estado_dotacion.no_procede
                    End Select

                    ' Alarm system: the condition is written only for the listed uses, and the
                    ' note for any use.
                    Select Case dotacionCorrente.eSistema_alarma
                        Case Tipos_de_datos.Enumerados.Tipo_estado_dotacion.no
                        Case Tipos_de_datos.Enumerados.Tipo_estado_dotacion.si
                            xml_dotacions = xml_dotacions & "<dotacion" & iContador & ">"
                            xml_dotacions = xml_dotacions & "<tipo_dotacion" & iContador & ">" & Idiomas.IdiomasUtilidades.cargar_mensaxe("sistema_alarma", idiomaToInt) & "</tipo_dotacion" & iContador & ">"
                            ' administrativo, docente and comercial share one condition text,
                            ' publica_concurrencia has its own, and any other use gets no
                            ' condition element.
                            Select Case dotacionCorrente.eUso_previsto
                                Case Tipos_de_datos.Enumerados.Usos_previstos_dotacion.administrativo, Tipos_de_datos.Enumerados.Usos_previstos_dotacion.docente, Tipos_de_datos.Enumerados.Usos_previstos_dotacion.comercial
                                    xml_dotacions = xml_dotacions & "<condicions_dotacion" & iContador & ">" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("sistema_alarma_condicions_administrativo", idiomaToInt, "textos_xml", True) & "</condicions_dotacion" & iContador & ">"
                                Case Tipos_de_datos.Enumerados.Usos_previstos_dotacion.publica_concurrencia
                                    xml_dotacions = xml_dotacions & "<condicions_dotacion" & iContador & ">" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("sistema_alarma_condicions", idiomaToInt, "textos_xml", True) & "</condicions_dotacion" & iContador & ">"
                            End Select
                            ' The alarm note comes after the switch, so every alarm block has a
                            ' note element.
                            xml_dotacions = xml_dotacions & "<notas_dotacion" & iContador & ">" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("sistema_alarma_nota", idiomaToInt, "textos_xml", True) & "</notas_dotacion" & iContador & ">"
                            xml_dotacions = xml_dotacions & "</dotacion" & iContador & ">"
                        Case Tipos_de_datos.Enumerados.Tipo_estado_dotacion.no_procede
                    End Select

                    ' Detection system: any note element is written inside the use branches, so a
                    ' use that writes no note leaves the block without one.
                    Select Case dotacionCorrente.eSistema_deteccion
                        Case Tipos_de_datos.Enumerados.Tipo_estado_dotacion.no
                        Case Tipos_de_datos.Enumerados.Tipo_estado_dotacion.si
                            xml_dotacions = xml_dotacions & "<dotacion" & iContador & ">"
                            xml_dotacions = xml_dotacions & "<tipo_dotacion" & iContador & ">" & Idiomas.IdiomasUtilidades.cargar_mensaxe("sistema_deteccion_incendio", idiomaToInt) & "</tipo_dotacion" & iContador & ">"
                            ' For administrativo and docente only the condition is written. For
                            ' comercial, publica_concurrencia and aparcamento both a condition and
                            ' a note are written.
                            Select Case dotacionCorrente.eUso_previsto
                                Case Tipos_de_datos.Enumerados.Usos_previstos_dotacion.administrativo, Tipos_de_datos.Enumerados.Usos_previstos_dotacion.docente
                                    xml_dotacions = xml_dotacions & "<condicions_dotacion" & iContador & ">" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("sistema_deteccion_incendio_condicions", idiomaToInt, "textos_xml", True) & "</condicions_dotacion" & iContador & ">"
                                Case Tipos_de_datos.Enumerados.Usos_previstos_dotacion.comercial
                                    xml_dotacions = xml_dotacions & "<condicions_dotacion" & iContador & ">" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("sistema_deteccion_incendio_condicions_comercial", idiomaToInt, "textos_xml", True) & "</condicions_dotacion" & iContador & ">"
                                    xml_dotacions = xml_dotacions & "<notas_dotacion" & iContador & ">" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("sistema_deteccion_incendio_nota_comercial", idiomaToInt, "textos_xml", True) & "</notas_dotacion" & iContador & ">"
                                Case Tipos_de_datos.Enumerados.Usos_previstos_dotacion.publica_concurrencia
                                    xml_dotacions = xml_dotacions & "<condicions_dotacion" & iContador & ">" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("sistema_deteccion_incendio_condicions_publica_concurrencia", idiomaToInt, "textos_xml", True) & "</condicions_dotacion" & iContador & ">"
                                    xml_dotacions = xml_dotacions & "<notas_dotacion" & iContador & ">" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("sistema_deteccion_incendio_nota_aparcamento", idiomaToInt, "textos_xml", True) & "</notas_dotacion" & iContador & ">"
                                Case Tipos_de_datos.Enumerados.Usos_previstos_dotacion.aparcamento
                                    xml_dotacions = xml_dotacions & "<condicions_dotacion" & iContador & ">" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("sistema_deteccion_incendio_condicions_aparcamento", idiomaToInt, "textos_xml", True) & "</condicions_dotacion" & iContador & ">"
                                    xml_dotacions = xml_dotacions & "<notas_dotacion" & iContador & ">" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("sistema_deteccion_incendio_nota_aparcamento", idiomaToInt, "textos_xml", True) & "</notas_dotacion" & iContador & ">"
                            End Select
                            xml_dotacions = xml_dotacions & "</dotacion" & iContador & ">"
                        Case Tipos_de_datos.Enumerados.Tipo_estado_dotacion.no_procede
                    End Select

                    ' Combined detection and alarm: three uses write a condition, and two of them
                    ' also write a note.
                    Select Case dotacionCorrente.eSistema_deteccion_y_alarma
                        Case Tipos_de_datos.Enumerados.Tipo_estado_dotacion.no
                        Case Tipos_de_datos.Enumerados.Tipo_estado_dotacion.si
                            xml_dotacions = xml_dotacions & "<dotacion" & iContador & ">"
                            xml_dotacions = xml_dotacions & "<tipo_dotacion" & iContador & ">" & Idiomas.IdiomasUtilidades.cargar_mensaxe("sistema_deteccion_y_alarma", idiomaToInt) & "</tipo_dotacion" & iContador & ">"
                            ' Only residencial_vivenda, residencial_publico and hospitalario
                            ' produce a condition. For any other use the block holds only the type
                            ' element.
                            Select Case dotacionCorrente.eUso_previsto
                                Case Tipos_de_datos.Enumerados.Usos_previstos_dotacion.residencial_vivenda
                                    xml_dotacions = xml_dotacions & "<condicions_dotacion" & iContador & ">" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("sistema_deteccion_y_alarma_condicions_residencial_vivenda", idiomaToInt, "textos_xml", True) & "</condicions_dotacion" & iContador & ">"
                                    xml_dotacions = xml_dotacions & "<notas_dotacion" & iContador & ">" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("sistema_deteccion_y_alarma_nota_residencial_vivenda", idiomaToInt, "textos_xml", True) & "</notas_dotacion" & iContador & ">"
                                Case Tipos_de_datos.Enumerados.Usos_previstos_dotacion.residencial_publico
                                    xml_dotacions = xml_dotacions & "<condicions_dotacion" & iContador & ">" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("sistema_deteccion_y_alarma_condicions_residencial_publico", idiomaToInt, "textos_xml", True) & "</condicions_dotacion" & iContador & ">"
                                    xml_dotacions = xml_dotacions & "<notas_dotacion" & iContador & ">" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("sistema_deteccion_y_alarma_nota", idiomaToInt, "textos_xml", True) & "</notas_dotacion" & iContador & ">"
                                Case Tipos_de_datos.Enumerados.Usos_previstos_dotacion.hospitalario
                                    ' hospitalario writes a condition but no note element.
                                    xml_dotacions = xml_dotacions & "<condicions_dotacion" & iContador & ">" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("sistema_deteccion_y_alarma_condicions_hospitalario", idiomaToInt, "textos_xml", True) & "</condicions_dotacion" & iContador & ">"
                            End Select
                            xml_dotacions = xml_dotacions & "</dotacion" & iContador & ">"
                        Case Tipos_de_datos.Enumerados.Tipo_estado_dotacion.no_procede
                    End Select

                    ' The index advances only after a named record is fully written, which keeps
                    ' the template copies and the data elements numbered in step.
                    iContador = iContador + 1
                End If
            Next

            ' Closes the table after the last template copy. The data elements are kept outside
            ' this wrapper.
            taboa_dotacions = taboa_dotacions & "</taboa_dotacions>"
            ' sTEMP is still empty at this point, so the result starts with the header and the
            ' table.
            sTEMP = sTEMP & taboa_dotacions
            ' The data elements follow the table as siblings, in the same index order as the
            ' template copies.
            sTEMP = sTEMP & xml_dotacions
            ' When no record had a name, an extra dotacions_vivenda element holding a single space
            ' is appended after the empty table.
            If Not b_hai_dotacion Then
                sTEMP = sTEMP & "<dotacions_vivenda> </dotacions_vivenda>"
            End If
        End If

        ' The result is either an empty string when there is no element list, or the header, the
        ' table and the data elements, in that order.
        Return sTEMP
    End Function

End Class
