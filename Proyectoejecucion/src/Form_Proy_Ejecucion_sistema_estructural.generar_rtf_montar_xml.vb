' Builds the structural-system report for this form. generar_rtf resolves the output file and
' folder, then calls montar_xml to write an XML data file and genera_rtf to render the final RTF
' from it. montar_xml assembles the whole XML as one string from several sources: radio-button
' choices, panel contents, the slab drawing controls in dibujo_estructuras_forjado and the
' per-floor load text boxes in array_plantas. It is helped by TextosEstructuraPpal,
' obten_tipo_calculo and forjados_xml_cargas. These methods share state through form fields such
' as fichero, directorio, texto_forjados and texto_estr_forjado. In free-text mode the template
' name temporarily replaces fichero, and the generated file is then renamed back to the original
' name.
Partial Public Class Form_Proy_Ejecucion_sistema_estructural
    Inherits formulario_resx.form_resx

#Region "Generar_rtf"
    ''' <summary>
    ''' Order matters here. fichero and directorio are looked up first, because montar_xml builds
    ''' its output path from them. montar_xml must then finish writing its file before genera_rtf
    ''' runs.
    ''' </summary>
    Private Sub generar_rtf()
        ' Both names come from the catalog connection for this form and the current language,
        ' under the "documentos" group.
        fichero = funciones.funciones.get_fichero_rtf(Id_Form, idiomaToInt, oConn_Cat, "documentos")
        directorio = funciones.funciones.get_directorio_rtf(Id_Form, idiomaToInt, oConn_Cat, "documentos")

        Dim fichero_original As String
        ' In free-text mode fichero is swapped for Plantilla, so montar_xml and genera_rtf produce
        ' files named after the template. The original name is kept so the result can be renamed
        ' and fichero restored afterwards.
        If Radio_01_texto.Checked Then
            fichero_original = fichero
            fichero = Plantilla
        End If

        ValoresSegunCimentacion()

        montar_xml() 'se montan los datos en el xml

        genera_rtf() 'Se genera el rtf final a través del xml y el xslt

        If Radio_01_texto.Checked Then
            ' Example: with ruta_proyecto "C:\p\", directorio "doc", fichero_original "est" and
            ' fichero "plant", the paths are "C:\p\doc\est_gen.rtf" and "C:\p\doc\plant_gen.rtf",
            ' and ruta_fich is "C:\p\doc\plant".
            Dim fichero_gen_originaL As String = ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero_original & "_gen.rtf"
            Dim fichero_gen_final As String = ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & "_gen.rtf"
            Dim ruta_fich As String = ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero
            ' Works on the template-named file that genera_rtf just produced. It receives the
            ' extensionless path plus the "_gen.rtf" suffix, along with the user's text control
            ' keyed by the "mem_texto_rtf_mem" name.
            funciones.funciones.Insertar_textos_TXTextControl({"mem_texto_rtf_mem"}, {TextControl_011}, ruta_fich, TextControl_invisible.TextControl, "_gen.rtf")

            ' If the old output cannot be deleted, File.Move throws because the destination
            ' already exists. That error is passed to the caller, so the state is not recorded.
            If System.IO.File.Exists(fichero_gen_originaL) Then
                Try
                    System.IO.File.Delete(fichero_gen_originaL)
                Catch ex As Exception

                End Try
            End If

            Try
                System.IO.File.Move(fichero_gen_final, fichero_gen_originaL)
            Catch ex As Exception
                ' fichero is restored before rethrowing, so a failed move does not leave the form
                ' pointing at the template name.
                fichero = fichero_original
                Throw
            End Try

            ' On success fichero is restored here as well, so later calls see the document's own
            ' name again.
            fichero = fichero_original
        End If


    End Sub
#End Region

    ''' <summary>
    ''' Queries Est_Estructura_For_Textos for the given structure id. It copies the Texto_forjado
    ''' value of the first returned row into every element of texto_estr_forjado, so all entries end
    ''' up with the same text. With a null result or no rows, the array keeps whatever it held
    ''' before.
    ''' </summary>
    Private Sub TextosEstructuraPpal(ByVal iEstruc As Integer)
        Dim obj_acceso As New Acceso_datos.Acceso_datos
        obj_acceso.conexion = oConn_Cat

        Dim sentencia As String = "Select * from Est_Estructura_For_Textos where ID_estr=" & iEstruc

        Dim data_estr As DataSet = obj_acceso.ejecuta_consulta(sentencia, error_txt)

        If Not data_estr Is Nothing AndAlso data_estr.Tables(0).Rows.Count > 0 Then

            For i As Integer = 0 To texto_estr_forjado.Length - 1
                texto_estr_forjado(i) = funciones.funciones.FixNull(data_estr.Tables(0).Rows(0).Item("Texto_forjado"))
            Next

        End If

    End Sub

    ''' <summary>
    ''' Returns the Tag, as an integer, of the first checked radio in the panel. It returns 0 when
    ''' the panel is Nothing or nothing is checked. The typed For Each casts every child to
    ''' control_radio_flat, so the panel must hold only such controls or the cast throws.
    ''' </summary>
    Private Function obten_tipo_calculo(ByVal panel As Panel) As Integer
        Dim resultado As Integer = 0
        If Not panel Is Nothing Then
            For Each rb As controles.control_radio_flat In panel.Controls
                If rb.Checked = True Then
                    resultado = funciones.funciones.obten_entero(rb.Tag)
                    Exit For
                End If
            Next
        End If


        Return resultado
    End Function

#Region "montar_xml"
    ''' <summary>
    ''' Writes fichero.xml under directorio, overwriting any earlier file, in UTF-8. The whole body
    ''' is built in texto_xml and written in one go at the end. Assisted mode emits the full report
    ''' data, text mode emits only a title element, and any other mode leaves just the header and
    ''' the root element.
    ''' </summary>
    Private Sub montar_xml()
        Dim xml As New funciones.clase_xml(oConn_P, oConn_Cat, ruta_proyecto, idioma, Nothing)
        Dim num_plantas_sotanos As Integer

        Dim texto_tabla_estructura As String = ""

        Dim v_nombre_forjado_perimetral As String
        Dim v_nombre_bloque As String

        Dim flujo_salida As New System.IO.StreamWriter(ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & ".xml", False, System.Text.Encoding.UTF8)
        Dim texto_xml As String
        texto_xml = "<?xml version=" & Chr(34) & "1.0" & Chr(34) & " encoding=" & Chr(34) & "UTF-8" & Chr(34) & " ?>"
        ' The root <informe> is opened here and closed only by the final WriteLine. Each branch
        ' below must therefore append inner elements only.
        texto_xml = texto_xml & "<?xml-stylesheet href=" & Chr(34) & "NBE-CA-88.xslt" & Chr(34) & " type=" & Chr(34) & "text/xsl" & Chr(34) & "?>" & "<informe>"

        If Radio_01_asistencia.Checked Then
            'Esto reinicializa los textos de los forjados:
            For i As Integer = 0 To texto_forjados.Length - 1
                ' Cleared so each run starts from empty slab texts; they are emitted later as
                ' texto_forjados_N elements.
                texto_forjados(i) = ""
            Next

            Dim tipo As Integer

            Dim control As Control
            Dim radio As controles.control_radio_flat
            ' Only children whose type name matches control_radio_flat, ignoring case, are
            ' considered. A checked radio's Tag is 1-based: Tag "2" reads tipo_estructura(1). If
            ' several are checked, the last one wins for both tipo and the table text. If none is
            ' checked, tipo stays 0.
            For Each control In Panel_estruct_resist.Controls
                If LCase(control.GetType.ToString) = "controles.control_radio_flat" Then

                    radio = control
                    If radio.Checked = True Then
                        tipo = tipo_estructura(funciones.funciones.obten_entero(radio.Tag) - 1)
                        TextosEstructuraPpal(tipo)
                        texto_tabla_estructura = "<estructura_resistente>" & LCase(radio.Text) & "</estructura_resistente>"
                    End If
                End If
            Next
            Dim tipo_calculo_ppal As Integer = obten_tipo_calculo(Panel_calculo_ppal)
            Dim tipo_calculo_comp As Integer = obten_tipo_calculo(Panel_calculo_comp)

            ' texto_tipo_calculo1 is appended between the two ValoresSegunCalculo calls and the
            ' other five fields after the second call. Reordering these lines changes which call's
            ' values reach the XML.
            ValoresSegunCalculo(tipo, Panel_Tipo_Calculo, False)

            texto_xml = texto_xml & "<texto_tipo_calculo1>" & texto_tipo_calculo1 & "</texto_tipo_calculo1>"

            ValoresSegunCalculo(tipo, Panel_calculo_ppal, False)

            texto_xml = texto_xml & "<texto_tipo_calculo2>" & texto_tipo_calculo2 & "</texto_tipo_calculo2>"
            texto_xml = texto_xml & "<texto_tipo_calculo3>" & texto_tipo_calculo3 & "</texto_tipo_calculo3>"
            texto_xml = texto_xml & "<texto_tipo_calculo4>" & texto_tipo_calculo4 & "</texto_tipo_calculo4>"
            texto_xml = texto_xml & "<texto_tipo_calculo5>" & texto_tipo_calculo5 & "</texto_tipo_calculo5>"
            texto_xml = texto_xml & "<texto_tipo_calculo6>" & texto_tipo_calculo6 & "</texto_tipo_calculo6>"
            texto_xml = texto_xml & texto_tabla_estructura

            ' Each paneles_control entry contributes the XML that clase_xml.xml_panel produces
            ' from its panel and its table name.
            For i As Integer = 0 To paneles_control.Length - 1
                texto_xml = texto_xml & xml.xml_panel(paneles_control(i).panel, paneles_control(i).tabla)
            Next

            texto_xml = texto_xml & valores_estructura_comp()
            texto_xml = texto_xml & xml_sismica_eolica()

            texto_xml = texto_xml & "<texto_cim_comp>" & texto_cimentacion_comp & "</texto_cim_comp>"
            texto_xml = texto_xml & "<texto_cimentacion>" & texto_cimentacion & "</texto_cimentacion>"
            texto_xml = texto_xml & "<cimentacion>" & nombre_cimentacion & "</cimentacion>"

            Dim caract_materiales As String
            Dim char_mater_comp As String
            ' Each material block is the heading text followed by the data, built once for the
            ' main structure and once, with the flag set, for the complementary one.
            caract_materiales = texto_caract_materiales(iEstructuraresistente, False)
            caract_materiales += datos_caract_materiales(iEstructuraresistente)
            char_mater_comp = texto_caract_materiales(iEstructuraresistente_complementaria, True)
            char_mater_comp += datos_caract_materiales(iEstructuraresistente_complementaria)

            'al meter los fofejados esponjosos y capa colaborante los apartados de los materiales cambian de numeracion
            'por eso hay que hacer estas comprobaciones

            Select Case iEstructuraresistente
                ' The complementary section numbers shift by 4 for type 1, by 2 for type 3 and by
                ' 1 for types 2 and 4; other types keep their numbers. Replacements go from
                ' highest to lowest so that a renumbered label is not hit again. With a shift of
                ' 1, doing 3.1.2 to 3.1.3 first would let the next line turn it into 3.1.4.
                Case 1
                    char_mater_comp = Replace(char_mater_comp, "3.1.5", "3.1.9")
                    char_mater_comp = Replace(char_mater_comp, "3.1.4", "3.1.8")
                    char_mater_comp = Replace(char_mater_comp, "3.1.3", "3.1.7")
                    char_mater_comp = Replace(char_mater_comp, "3.1.2", "3.1.6")
                Case 3
                    char_mater_comp = Replace(char_mater_comp, "3.1.5", "3.1.7")
                    char_mater_comp = Replace(char_mater_comp, "3.1.4", "3.1.6")
                    char_mater_comp = Replace(char_mater_comp, "3.1.3", "3.1.5")
                    char_mater_comp = Replace(char_mater_comp, "3.1.2", "3.1.4")
                Case 2, 4
                    char_mater_comp = Replace(char_mater_comp, "3.1.5", "3.1.6")
                    char_mater_comp = Replace(char_mater_comp, "3.1.4", "3.1.5")
                    char_mater_comp = Replace(char_mater_comp, "3.1.3", "3.1.4")
                    char_mater_comp = Replace(char_mater_comp, "3.1.2", "3.1.3")
            End Select


            texto_xml = texto_xml & caract_materiales
            texto_xml = texto_xml & char_mater_comp

            ' Example: 1 level gives "1 nivel". With 2 levels, num_niveles_rest takes the message
            ' as it is. With 4 levels, the word "niveles" in that message is replaced by "3". A
            ' total of 0 or less emits neither element.
            num_plantas_sotanos = numero_plantas + numero_sotanos
            If num_plantas_sotanos > 0 Then
                If num_plantas_sotanos = 1 Then
                    texto_xml = texto_xml & "<num_niveles>1 nivel</num_niveles>"
                Else
                    texto_xml = texto_xml & "<num_niveles>" & num_plantas_sotanos.ToString & " " & LCase(mostrar_mensaje("Niveles", False, MsgBoxStyle.Information, "")) & "</num_niveles>"

                    If num_plantas_sotanos = 2 Then
                        texto_xml = texto_xml & "<num_niveles_rest>" & mostrar_mensaje("NivelesSiguiente_Est", False, MsgBoxStyle.Information, "") & "</num_niveles_rest>"
                    Else
                        texto_xml = texto_xml & "<num_niveles_rest>" & Replace(mostrar_mensaje("NivelesSiguiente_Est", False, MsgBoxStyle.Information, ""), "niveles", (num_plantas_sotanos - 1).ToString) & "</num_niveles_rest>"
                    End If

                End If
            End If

            Dim forjado_solera As Integer = 0
            Dim nomb_forjado_solera As String

            ' The last slab control is the base slab. The lookup assumes array_controles has at
            ' least as many entries as array_plantas. Type 0 is emitted as a ground slab. Type 1
            ' is emitted with its depth split: canto 30 and CC 5 give "30cm. (desglose 25+5 cm.)".
            ' Any other type emits no forjado_arranque.
            forjado_solera = dibujo_estructuras_forjado.array_controles(array_plantas.Length - 1).iIndex_forxado

            Select Case forjado_solera
                Case 0
                    nomb_forjado_solera = mostrar_mensaje("NombreSolera_Est", False, MsgBoxStyle.Information, "")
                    texto_xml = texto_xml & "<forjado_arranque>" & nomb_forjado_solera & "</forjado_arranque>"
                    texto_xml = texto_xml & "<forjado_arr_ciment>" & mostrar_mensaje("TextoSolera_Est", False, MsgBoxStyle.Information, "") & "</forjado_arr_ciment>"
                Case 1 'Forjado Autoportante

                    Dim canto_total As Double
                    Dim espesor_capa_comp As Double
                    With dibujo_estructuras_forjado
                        canto_total = funciones.funciones.obten_doble(.array_controles(.array_controles.Length - 1).sCanto_total)
                        espesor_capa_comp = funciones.funciones.obten_doble(.array_controles(.array_controles.Length - 1).sEspesor_CC)

                        nomb_forjado_solera = mostrar_mensaje("NombreForjadoAutoportante_Est", False, MsgBoxStyle.Information, "")
                        texto_xml = texto_xml & "<forjado_arranque>" & nomb_forjado_solera & " con un canto total de " & canto_total.ToString & "cm. (desglose " & (canto_total - espesor_capa_comp).ToString & "+" & espesor_capa_comp.ToString & " cm.)"
                        texto_xml = texto_xml & "</forjado_arranque>"

                        texto_xml = texto_xml & "<forjado_arr_ciment>" & mostrar_mensaje("TextoForjadoAutoportante_Est", False, MsgBoxStyle.Information, "") & "</forjado_arr_ciment>"
                    End With

            End Select

            ' Index 0 of the slab controls is the roof slab.
            texto_xml = texto_xml & "<forjado_cubierta>" & dibujo_estructuras_forjado.array_controles(0).sNom_forjado & "</forjado_cubierta>"

            ' i runs from 0 to Length-3 and maps to index Length-2-i, walking from the slab just
            ' above the base up to index 1. With 5 plants it visits indices 3, 2 and 1. With fewer
            ' than 3 plants the loop does not run.
            For i As Integer = 0 To array_plantas.Length - 3
                Dim canto_total As Double
                Dim espesor_capa_comp As Double
                With dibujo_estructuras_forjado
                    Try
                        canto_total = .array_controles(array_plantas.Length - 2 - i).sCanto_total
                    Catch ex As Exception
                        canto_total = 0
                    End Try
                    Try
                        espesor_capa_comp = .array_controles(array_plantas.Length - 2 - i).sEspesor_CC
                    Catch ex As Exception
                        espesor_capa_comp = 0
                    End Try

                    texto_xml = texto_xml & "<forjados_intermedios>"

                    texto_xml = texto_xml & "<nombre_forjados_intermedios>"
                    texto_xml = texto_xml & "- " & mostrar_mensaje("Forjado", False, MsgBoxStyle.Information, "") & " " & .array_controles(array_plantas.Length - 2 - i).sNom_forjado
                    texto_xml = texto_xml & "</nombre_forjados_intermedios>"

                    ' canto_forjados_xml receives the same index, so the depth data matches the
                    ' slab named just above.
                    texto_xml = texto_xml & canto_forjados_xml(array_plantas.Length - 2 - i)

                    texto_xml = texto_xml & "</forjados_intermedios>"
                End With
            Next

            ' The roof slab is emitted separately, inside forjados_intermedios_cuberta, after the
            ' intermediate slabs.
            With dibujo_estructuras_forjado
                Dim canto_total As Double
                Dim espesor_capa_comp As Double
                Try
                    canto_total = .array_controles(0).sCanto_total
                Catch ex As Exception
                    canto_total = 0
                End Try
                Try
                    espesor_capa_comp = .array_controles(0).sEspesor_CC
                Catch ex As Exception
                    espesor_capa_comp = 0
                End Try


                texto_xml = texto_xml & "<forjados_intermedios_cuberta>"

                texto_xml = texto_xml & "- " & mostrar_mensaje("Forjado", False, MsgBoxStyle.Information, "") & " " & .array_controles(0).sNom_forjado

                texto_xml = texto_xml & canto_forjados_xml(0)

                texto_xml = texto_xml & "</forjados_intermedios_cuberta>"
            End With

            ' This loop covers every slab except the base. The element suffix is the slab type
            ' plus one: type 2 yields bloque_aligerante_3. Floors that share a type therefore emit
            ' elements with the same names. When reading the type throws, num_fotos becomes 0 and
            ' obten_valores_tipo_calculo is skipped.
            For i As Integer = 0 To array_plantas.Length - 2
                Dim numero_fotos_forjado As String
                Dim num_fotos As Integer
                With dibujo_estructuras_forjado
                    Try
                        numero_fotos_forjado = .array_controles(i).iIndex_forxado + 1
                        num_fotos = .array_controles(i).iIndex_forxado + 1
                    Catch ex As Exception
                        num_fotos = 0
                    End Try
                    If num_fotos <> 0 Then
                        obten_valores_tipo_calculo(numero_fotos_forjado, "forjados", -1)
                    End If
                    texto_xml = texto_xml & "<bloque_aligerante_" & numero_fotos_forjado & ">" & .array_controles(i).sBloque_alig & "</bloque_aligerante_" & numero_fotos_forjado & ">"
                    texto_xml = texto_xml & "<intereje_vigueta_" & numero_fotos_forjado & ">" & .array_controles(i).sIntereje_vigueta & "</intereje_vigueta_" & numero_fotos_forjado & ">"
                    texto_xml = texto_xml & "<espesor_capa_comp_" & numero_fotos_forjado & ">" & .array_controles(i).sEspesor_CC & "</espesor_capa_comp_" & numero_fotos_forjado & ">"
                    texto_xml = texto_xml & "<ancho_vigueta_" & numero_fotos_forjado & ">" & .array_controles(i).sAncho_vigueta & "</ancho_vigueta_" & numero_fotos_forjado & ">"
                    texto_xml = texto_xml & "<espesor_tablero_" & numero_fotos_forjado & ">" & .array_controles(i).sEspesor_tablero & "</espesor_tablero_" & numero_fotos_forjado & ">"
                    texto_xml = texto_xml & "<bloque_aligerante_ret_" & numero_fotos_forjado & ">" & .array_controles(i).sBloque_alig_ret & "</bloque_aligerante_ret_" & numero_fotos_forjado & ">"
                End With
            Next

            ' texto_forjados is emitted with 1-based suffixes, so entry 0 becomes
            ' texto_forjados_1.
            For i As Integer = 1 To texto_forjados.Length
                texto_xml = texto_xml & "<texto_forjados_" & i & ">" & texto_forjados(i - 1) & "</texto_forjados_" & i & ">"
            Next

            ' Same 1-based numbering: texto_estr_forjado(0) becomes forjado1_texto.
            For i As Integer = 1 To texto_estr_forjado.Length
                texto_xml = texto_xml & "<forjado" & i & "_texto>" & texto_estr_forjado(i - 1) & "</forjado" & i & "_texto>"
            Next

            Dim consulta As Boolean
            Dim numero_plantas_facil As Integer
            Dim numero_sotanos_facil As Integer

            consulta = True

            ' This loop emits one anexo_forjados element per floor, from the roof down. Its
            ' carga_total is the sum of four values: peso 3, concarga 1.5, sobrecarga 2 and
            ' tabiqueria 1 give 7.5. If any conversion throws, consulta becomes False and peso,
            ' concarga, sobrecarga and the total drop to 0.
            For i As Integer = 0 To array_plantas.Length - 1
                Dim texto_anexo_txt As String = ""

                Dim peso_propio As Double
                Dim concarga As Double
                Dim sobrecarga As Double
                Dim tabiqueria As Double
                Dim carga_total As Double
                Dim peso_aux As Double
                Dim concarga_aux As Double
                Try
                Catch ex As Exception
                    peso_aux = 0
                End Try
                Try
                Catch ex As Exception
                    concarga_aux = 0
                End Try

                If i >= 0 Then
                    ' The value is normalised through obten_doble and back to text. That text is
                    ' what appears in peso_propio, while its numeric form feeds the total.
                    Dim peso_propio_text As String = CStr(funciones.funciones.obten_doble(CType(array_plantas(i).TB_peso_propio, TextBox).Text))

                    If i <> array_plantas.Length - 1 Then
                        If v_nombre_forjado_perimetral <> "" Then
                            v_nombre_forjado_perimetral = ", intereje " & v_nombre_forjado_perimetral.ToString & " cm."
                        End If
                        If v_nombre_bloque <> "" Then
                            v_nombre_bloque = ", bloque " & v_nombre_bloque.ToString
                        End If
                    End If

                    Try
                        peso_propio = CType(peso_propio_text, Double)
                        concarga = funciones.funciones.obten_doble(CType(array_plantas(i).TB_concarga, TextBox).Text)
                        sobrecarga = funciones.funciones.obten_doble(CType(array_plantas(i).TB_sobrecarga_uso, TextBox).Text)
                        tabiqueria = funciones.funciones.obten_doble(CType(array_plantas(i).TB_tabiqueria, TextBox).Text)
                        carga_total = peso_propio + concarga + sobrecarga + tabiqueria
                    Catch ex As Exception
                        If consulta = True Then consulta = False
                        peso_propio = 0
                        concarga = 0
                        sobrecarga = 0
                        carga_total = 0
                    End Try

                    texto_xml = texto_xml & "<anexo_forjados>"
                    texto_xml = texto_xml & "<nombre_anexo_forjados>"

                    Dim texto_anexo As String
                    ' Floor names depend on the index. With numero_plantas 3: i=0 is the roof, i=1
                    ' is planta 2, i=2 is planta 1, i=3 is planta baja and i=4 is sótano 1.
                    ' idiomaToInt 0 selects Spanish wording and 1 selects Galician.
                    If i = 0 Then
                        Select Case idiomaToInt()
                            Case 0
                                texto_xml = texto_xml & "Forjado de cubierta"
                            Case 1
                                texto_xml = texto_xml & "Forxado de cuberta"
                        End Select


                    Else
                        If i < numero_plantas Then
                            Select Case idiomaToInt()
                                Case 0
                                    texto_anexo = "Forjado de planta " & (numero_plantas - i)
                                Case 1
                                    texto_anexo = "Forxado da planta " & (numero_plantas - i)
                            End Select

                        Else
                            If i = numero_plantas Then
                                Select Case idiomaToInt()
                                    Case 0
                                        texto_anexo = "Forjado de planta baja"
                                    Case 1
                                        texto_anexo = "Forxado da planta baixa"
                                End Select

                            Else
                                Select Case idiomaToInt()
                                    Case 0
                                        texto_anexo = "Forjado de sótano " & (i - numero_plantas)
                                    Case 1
                                        texto_anexo = "Forxado do soto " & (i - numero_plantas)
                                End Select
                            End If
                        End If
                        texto_xml = texto_xml & texto_anexo
                    End If
                    texto_xml = texto_xml & "</nombre_anexo_forjados>"
                    texto_xml = texto_xml & "<descripcion>"
                    With dibujo_estructuras_forjado
                        ' The description is the slab name followed by the depth, spacing and
                        ' block text from forjados_xml_cargas for the same index.
                        texto_xml = texto_xml & .array_controles(i).sNom_forjado & " " & forjados_xml_cargas(i)
                        texto_xml = texto_xml & "</descripcion>"
                    End With

                    texto_xml = texto_xml & "<peso_propio>"
                    texto_xml = texto_xml & peso_propio_text
                    texto_xml = texto_xml & "</peso_propio>"
                    texto_xml = texto_xml & "<cargas_muertas>"
                    texto_xml = texto_xml & concarga.ToString
                    texto_xml = texto_xml & "</cargas_muertas>"
                    texto_xml = texto_xml & "<sobrecarga>"
                    texto_xml = texto_xml & sobrecarga.ToString
                    texto_xml = texto_xml & "</sobrecarga>"
                    texto_xml = texto_xml & "<tabiqueria>"
                    texto_xml = texto_xml & tabiqueria.ToString
                    texto_xml = texto_xml & "</tabiqueria>"
                    texto_xml = texto_xml & "<carga_total>"
                    texto_xml = texto_xml & carga_total.ToString
                    texto_xml = texto_xml & "</carga_total>"
                    texto_xml = texto_xml & "</anexo_forjados>"
                End If

            Next

        Else
            ' In text mode only the localised title goes into the XML, converted for XML/RTF
            ' output.
            If Radio_01_texto.Checked Then
                texto_xml = texto_xml & "<titulo_rtf>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(mostrar_mensaje("titulo_sistema_estructural", False, MsgBoxStyle.Information, "")) & "</titulo_rtf>"
            End If
        End If
        ' Accent conversion is applied once to the whole body, after every branch, just before
        ' writing.
        texto_xml = funciones.funciones.pasar_texto_a_texto_xml_rtf_acentos(texto_xml)

        flujo_salida.WriteLine(texto_xml)
        ' Closes the root element that was opened in the header.
        flujo_salida.WriteLine("</informe>")
        flujo_salida.Close()
    End Sub
#End Region

    ''' <summary>
    ''' For slab types 0, 1 and 3, returns the depth split, spacing and block text. Example: canto
    ''' 25, CC 5, intereje 70 and block B give "20+5 cm., intereje70 cm., B". The base slab of type
    ''' 0 and all other types return Nothing, which the caller's concatenation treats as empty text.
    ''' </summary>
    Private Function forjados_xml_cargas(ByVal index As Integer) As String
        Dim texto_cargas As String
        With dibujo_estructuras_forjado
            Dim canto_total As Double
            Dim espesor_capa_comp As Double
            Dim interejevigueta As Double
            ' Each property read has its own fallback to 0, so one bad value does not zero the
            ' others.
            Try
                canto_total = .array_controles(index).sCanto_total
            Catch ex As Exception
                canto_total = 0
            End Try
            Try
                espesor_capa_comp = .array_controles(index).sEspesor_CC
            Catch ex As Exception
                espesor_capa_comp = 0
            End Try
            Try
                interejevigueta = .array_controles(index).sIntereje_vigueta
            Catch ex As Exception
                interejevigueta = 0
            End Try
            Select Case .array_controles(index).iIndex_forxado
                Case 0, 1, 3
                    If index = array_plantas.Length - 1 And .array_controles(index).iIndex_forxado = 0 Then
                    Else
                        texto_cargas = texto_cargas & (canto_total - espesor_capa_comp).ToString & "+" & espesor_capa_comp.ToString & " cm., " & LCase(mostrar_mensaje("Intereje", False, MsgBoxStyle.Information, "")) & .array_controles(index).sIntereje_vigueta & " cm., " & .array_controles(index).sBloque_alig
                    End If

            End Select

        End With

        Return texto_cargas
    End Function


End Class
