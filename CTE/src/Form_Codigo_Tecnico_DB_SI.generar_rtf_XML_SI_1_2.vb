' Saves the form's current selection positions to a per-form data table and builds the fire-safety
' report as XML, which is then passed to clase_xml to produce an RTF file. generar_rtf picks one
' of two paths. If Radio_P01_Si is checked, it joins the fragments returned by XML_SI_1, XML_SI_2
' and the other XML_ builders. If Radio_P01_No is checked, it writes only a title and a text and
' uses the fixed template "plantilla_DB_SI", then renames that RTF to the original template's
' name. Each builder returns sibling elements with no root of their own, and a section with
' nothing to say is written as an element holding a single space. All of them share the project
' and catalogue connections, the project path and the language index read from the form.
Imports Idiomas
Imports Tipos_de_datos
Imports OleDb
Imports forms_comunes
Imports funciones


Partial Public Class Form_Codigo_Tecnico_DB_SI
    Inherits formulario_resx.form_resx

#Region "Declaracion de variables"
    '==========================
    'SECTORES
#End Region


#Region "TAREAS PROBLEMAS"
#Region "Propagación usando SAX"
    ''' <summary>
    ''' Replaces the whole contents of the table named after the form ("&lt;form name&gt;_datos")
    ''' with one row of positions and flags taken from the child controls. The values are joined
    ''' straight into the SQL text, so each one must format as a literal the database accepts.
    ''' </summary>
    Private Sub Gardar_taboa_datos_DB_SI()
        Dim adatos As New Acceso_datos.Acceso_datos()
        Dim ds As DataSet
        Dim mensaxe_error As String
        Dim consulta(1) As String

        ' Only the project connection is used here; the template lookups in generar_rtf go through
        ' the catalogue connection instead.
        adatos.conexion = _conexionP

        ''BORRAR REXISTROS TÁBOA DATOS
        consulta(0) = "DELETE * FROM " & Me.Name & "_datos"
        ' Nine columns pair with nine values in the same order. Posicion_recinto_seleccionado2
        ' comes from Ctrl_saidas_recintos, not from Ctrl_recintos, so reordering either list would
        ' silently swap the stored positions.
        consulta(1) = "INSERT INTO " & Me.Name & "_datos (Numero_total_persoas_sectores, Pos_sector_seleccionado, Pos_sector_listado_seleccionado,  Posicion_local_seleccionado, Posicion_porta_de_evacuacion_seleccionada, Posicion_escaleira_seleccionada, Posicion_recinto_seleccionado, Posicion_recinto_seleccionado2, Hai_dotacion_xeral) " & _
            "VALUES (" & _
            _numero_de_persoas & ", " & _
            Ctrl_sectores.Posicion_elemento_seleccionado & ", " & _
            pos_sector_listado_seleccionado & ", " & _
            Ctrl_locais.Posicion_local_seleccionado & ", " & _
            Ctrl_portas_de_evacuacion.Posicion_porta_de_evacuacion_seleccionada & ", " & _
            Ctrl_escaleiras.Posicion_escaleira_seleccionada & ", " & _
            Ctrl_recintos.Posicion_recinto_seleccionado & ", " & _
            Ctrl_saidas_recintos.Posicion_recinto_seleccionado & ", " & Ctrl_dotacions.Hai_xeral & ")"

        ' Both statements run in order; a returned message is shown and stops the ones after it.
        For Each con As String In consulta
            ' An empty message means success. If the DELETE fails, the INSERT is skipped and the
            ' old row stays. If only the INSERT fails, the table is left empty.
            mensaxe_error = adatos.ejecuta_actualizacion(con)
            If mensaxe_error <> "" Then
                MsgBox(mensaxe_error, MsgBoxStyle.Exclamation)
                Exit For
            End If

        Next

    End Sub
#End Region
#End Region
    ''' <summary>
    ''' Writes the report XML next to its template and then asks clase_xml to turn it into an RTF.
    ''' With Radio_P01_No it renders through a fixed template and renames the result, so the output
    ''' keeps the name the form's own template would have given it.
    ''' </summary>
    Private Sub generar_rtf()
        Dim ruta_plantilla_dcu As String
        Dim nome_plantilla_dcu As String
        Dim nome_plantilla_orixinal As String
        Dim funcions As New funciones.funciones

        ' The template's file name and folder are looked up in the catalogue by form id, language
        ' and the "documentos" category. The name is kept in nome_plantilla_orixinal so the No
        ' path can rename its output back to it.
        nome_plantilla_dcu = funciones.funciones.get_fichero_rtf(Me.Id_Form, idiomaToInt, _conexionCat, "documentos")
        nome_plantilla_orixinal = nome_plantilla_dcu
        ruta_plantilla_dcu = funciones.funciones.get_directorio_rtf(Me.Id_Form, idiomaToInt, _conexionCat, "documentos")

        'Xenerar RTF
        Dim xml As New clase_xml(_conexionP, _conexionCat, _ruta_proxecto, idioma, Nothing)
        Dim texto_rtf As String
        Dim ruta_documento1 As String
        Dim sw1 As System.IO.StreamWriter
        ' The call order fixes the order of the elements inside <informe>. Only this branch goes
        ' through pasar_texto_a_texto_rtf, before the accent conversion that both branches share.
        If Me.Radio_P01_Si.Checked Then
            texto_rtf = XML_SI_1()
            texto_rtf += XML_SI_2()
            texto_rtf += XML_SI_3()
            texto_rtf += XML_Control_do_fume_do_lume()
            texto_rtf += XML_sinalizacions_das_instalacions_manuais_de_proteccion_contra_lumes()
            texto_rtf += XML_dotacions()
            texto_rtf += XML_Intervencion_dos_bombeiros_SI_5()
            texto_rtf += XML_6_3()
            texto_rtf += XML_6_4()
            texto_rtf += XML_6_5()
            texto_rtf += XML_6_6()
            texto_rtf += XML_Anexo()
            texto_rtf = Idiomas.IdiomasUtilidades.pasar_texto_a_texto_rtf(texto_rtf)
        ElseIf Me.Radio_P01_No.Checked Then
            nome_plantilla_orixinal = nome_plantilla_dcu
            ' The No path swaps in the fixed template name. The folder lookup repeats the same
            ' arguments as the earlier lookup, so the template is looked for alongside the form's
            ' own one.
            nome_plantilla_dcu = "plantilla_DB_SI"
            ruta_plantilla_dcu = funciones.funciones.get_directorio_rtf(Me.Id_Form, idiomaToInt, _conexionCat, "documentos")
            ' texto_rtf is still unassigned here. VB's & treats Nothing as an empty string, so the
            ' first append starts the text.
            texto_rtf &= "<titulo_rtf>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(mostrar_mensaje("titulo_DB_SI", False, MsgBoxStyle.Information, "")) & "</titulo_rtf>"
            texto_rtf &= "<texto_rtf>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(mostrar_mensaje("texto_DB_SI", False, MsgBoxStyle.Information, "")) & "</texto_rtf>"
        End If

        '---------------------
        'XERAR RTF
        '---------------------
        ruta_documento1 = _ruta_proxecto & ruta_plantilla_dcu & "\" & nome_plantilla_dcu & ".xml"

        ' The path is project root plus template folder plus "<name>.xml". For example, the No
        ' path writes "...\plantilla_DB_SI.xml". Passing False overwrites any earlier file instead
        ' of appending to it.
        sw1 = New System.IO.StreamWriter(ruta_documento1, False, System.Text.Encoding.UTF8)

        sw1.WriteLine("<?xml version=""1.0"" encoding=""UTF-8"" ?>")
        ' The stylesheet reference is relative and reuses the template name with ".xslt", so the
        ' stylesheet is expected in the same folder as this XML.
        sw1.WriteLine("      <?xml-stylesheet href=""" & nome_plantilla_dcu & ".xslt"" type=""text/xsl""?>")
        ' The fragments are siblings with no common parent, and <informe> gives them the single
        ' root that XML needs.
        sw1.WriteLine(" <informe> ")
        ' Accent conversion runs on the text from either branch, after all the elements are
        ' joined; the rooms' sizes' m² and m³ too, which it leaves as they are, and the stairs' heights' ≤, beyond code page 1252.
        texto_rtf = funciones.funciones.pasar_texto_a_texto_xml_rtf_acentos(texto_rtf).Replace("²", "\'b2").Replace("³", "\'b3").Replace("≤", "\u8804?")
        sw1.WriteLine(texto_rtf)
        sw1.WriteLine(" </informe> ")
        ' The writer is closed before gen_rtf so the whole file is flushed to disk by the time the
        ' generator reads it under the same name and folder.
        sw1.Close()

        xml.gen_rtf(nome_plantilla_dcu, ruta_plantilla_dcu, True, True, False, False, False, False, "", True)

        ' The generator's output is read as "<name>_gen.rtf". For example, with the original
        ' template "X", the file "plantilla_DB_SI_gen.rtf" is moved to "X_gen.rtf", replacing any
        ' earlier output.
        If Me.Radio_P01_No.Checked Then
            Dim archivo_de_destino As String
            Dim archivo_de_escritura As String

            archivo_de_destino = _ruta_proxecto & ruta_plantilla_dcu & System.IO.Path.DirectorySeparatorChar & nome_plantilla_orixinal & "_gen.rtf"
            archivo_de_escritura = _ruta_proxecto & ruta_plantilla_dcu & System.IO.Path.DirectorySeparatorChar & nome_plantilla_dcu & "_gen.rtf"
            ' An existing destination is deleted first because File.Move throws when the target
            ' exists. If the delete fails, the move also fails and the old RTF stays; each failure
            ' is shown to the user.
            If System.IO.File.Exists(archivo_de_destino) Then
                Try
                    System.IO.File.Delete(archivo_de_destino)
                Catch ex As Exception
                    MsgBox(ex.Message, MsgBoxStyle.Exclamation)
                End Try
            End If

            Try
                System.IO.File.Move(archivo_de_escritura, archivo_de_destino)
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Exclamation)
            End Try

            nome_plantilla_dcu = nome_plantilla_orixinal
        End If

    End Sub
    ''' <summary>
    ''' Builds the fire-sector, local-room and interior-propagation elements. One StreamReader
    ''' variable is reused for up to three embedded resources, and each reader is closed before the
    ''' next is opened. The one open at the end is closed before returning.
    ''' </summary>
    Private Function XML_SI_1() As String
        Dim Texto As String = ""
        Dim sr As System.IO.StreamReader

        ' The embedded resource name is a base name plus the extension for the current language,
        ' so each language needs its own copy of the resource.
        sr = New System.IO.StreamReader(Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado("DB_SI_sectores_vivenda" & get_extension_del_idioma(idiomaToInt)))
        '----------------------------------
        '1.1.	Sectores de incendios.
        'Identificar cada un dos sectores de incendios: 
        'e no seu conxunto o número de ocupantes teóricos:
        '----------------------------------
        If Me.Ctrl_sectores.Elementos.sectores Is Nothing Then
            Texto &= "<sectores_vivenda> </sectores_vivenda>"
        Else
            ' Sectors count as present only if at least one has a non-empty Nome. An array whose
            ' names are all blank writes the same empty element as a missing array.
            Dim es_baleiro As Boolean = True
            For Conta1 As Integer = 0 To Me.Ctrl_sectores.Elementos.sectores.Length - 1
                With Me.Ctrl_sectores.Elementos
                    If .sectores(Conta1).Nome <> "" Then
                        es_baleiro = False
                        Exit For
                    End If
                End With
            Next
            If es_baleiro Then
                Texto &= "<sectores_vivenda> </sectores_vivenda>"
            Else
                ' The resource text goes inside the element as it is, and XML_sectores then
                ' appends its own elements after it.
                Texto &= "<sectores_vivenda>" & sr.ReadToEnd() & "</sectores_vivenda>"
                Texto &= XML_sectores()

                ' Rule for which text is chosen: if the panel is visible and P02_B_02 is Si, text
                ' 01 is used when P02_B_01 is Si and 02 when it is not. Every other case,
                ' including a hidden panel, gives 03.
                If Panel02_B.Visible Then
                    If Radio_P02_B_02_Si.Checked Then
                        If Radio_P02_B_01_Si.Checked Then
                            Texto &= "<resistencia_lume_sectores>" & leer_arquivo_resx("resistencia_lume_sectores_01", idiomaToInt, "textos_xml", True) & "</resistencia_lume_sectores>"
                        Else
                            Texto &= "<resistencia_lume_sectores>" & leer_arquivo_resx("resistencia_lume_sectores_02", idiomaToInt, "textos_xml", True) & "</resistencia_lume_sectores>"
                        End If
                    Else
                        Texto &= "<resistencia_lume_sectores>" & leer_arquivo_resx("resistencia_lume_sectores_03", idiomaToInt, "textos_xml", True) & "</resistencia_lume_sectores>"
                    End If
                Else
                    Texto &= "<resistencia_lume_sectores>" & leer_arquivo_resx("resistencia_lume_sectores_03", idiomaToInt, "textos_xml", True) & "</resistencia_lume_sectores>"
                End If
            End If
        End If

        '----------------------------------
        'Locais
        '----------------------------------
        If Me.Radio_P03_01_Si.Checked Then
            ' Locals are reported only when P03_01 is Si. Otherwise the empty element is written
            ' and Ctrl_locais is not read.
            With Ctrl_locais.Locais
                If .Locais Is Nothing Then
                    Texto &= "<locais_vivenda> </locais_vivenda>"
                Else
                    Dim es_baleiro As Boolean = True
                    Dim hai_algun_local_que_non_cumpre_condicions As Boolean = False


                    ' Two flags are tracked here: whether any local has a name, and whether any
                    ' local fails its conditions. The loop stops early only once both are true.
                    ' The compliance test also counts locals with a blank name.
                    For Conta1 As Integer = 0 To Ctrl_locais.Locais.Locais.Length - 1
                        If Ctrl_locais.Locais.Locais(Conta1).Nome_local <> "" Then
                            es_baleiro = False
                        End If
                        If Not Ctrl_locais.Locais.Locais(Conta1).Cumpre_condicions_local Then hai_algun_local_que_non_cumpre_condicions = True
                        If Not es_baleiro And hai_algun_local_que_non_cumpre_condicions Then Exit For
                    Next
                    If es_baleiro Then
                        Texto &= "<locais_vivenda> </locais_vivenda>"
                    Else
                        ' The sectors reader is closed before sr is pointed at the locals
                        ' resource, because only one reader is held at a time.
                        sr.Close()
                        sr = New System.IO.StreamReader(Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado("DB_SI_locais_vivenda" & get_extension_del_idioma(idiomaToInt)))
                        Texto &= "<locais_vivenda>" & sr.ReadToEnd() & "</locais_vivenda>"
                        Texto &= XML_locais()
                        ' The information table is added only when no local in the array, named or
                        ' not, fails Cumpre_condicions_local.
                        If Not hai_algun_local_que_non_cumpre_condicions Then
                            sr.Close()
                            sr = New System.IO.StreamReader(Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado("DB_SI_taboa_info_locais" & get_extension_del_idioma(idiomaToInt)))
                            Texto &= "<taboa_info_locais>" & sr.ReadToEnd() & "</taboa_info_locais>"
                        End If
                    End If
                End If
            End With
        Else
            Texto &= "<locais_vivenda> </locais_vivenda>"
        End If

        '---------------------------------
        'SECTORES DE INCENDIOS TEXTOS
        '---------------------------------
        Texto &= "<compartimentacion_espazos_ocultos>"
        ' Each pair of radio buttons maps to one resource key; for example, flat6 gives
        ' propagacion_interior_07. If no button in a group is checked, the element is written with
        ' no content at all, not even the single space used elsewhere.
        If Control_radio_flat6.Checked Then
            Texto &= leer_arquivo_resx("propagacion_interior_07", idiomaToInt, "textos_xml", True)
        ElseIf Control_radio_flat5.Checked Then
            Texto &= leer_arquivo_resx("propagacion_interior_08", idiomaToInt, "textos_xml", True)
        End If
        Texto &= "</compartimentacion_espazos_ocultos>"

        Texto &= "<limite_espazos_ocultos>"
        If Control_radio_flat2.Checked Then
            Texto &= leer_arquivo_resx("propagacion_interior_09", idiomaToInt, "textos_xml", True)
        ElseIf Control_radio_flat1.Checked Then
            Texto &= leer_arquivo_resx("propagacion_interior_10", idiomaToInt, "textos_xml", True)
        End If
        Texto &= "</limite_espazos_ocultos>"

        Texto &= "<resistencia_espazos_ocultos>"
        If Control_radio_flat4.Checked Then
            Texto &= leer_arquivo_resx("propagacion_interior_11", idiomaToInt, "textos_xml", True)
        ElseIf Control_radio_flat3.Checked Then
            Texto &= leer_arquivo_resx("propagacion_interior_12", idiomaToInt, "textos_xml", True)
        ElseIf Control_radio_flat7.Checked Then
            Texto &= leer_arquivo_resx("propagacion_interior_13", idiomaToInt, "textos_xml", True)
        End If
        Texto &= "</resistencia_espazos_ocultos>"

        Texto &= "<clases_reaccion_ao_lume>"
        If Control_radio_flat14.Checked Then
            Texto &= leer_arquivo_resx("propagacion_interior_14", idiomaToInt, "textos_xml", True)
        ElseIf Control_radio_flat13.Checked Then
            Texto &= leer_arquivo_resx("propagacion_interior_15", idiomaToInt, "textos_xml", True)
        End If
        Texto &= "</clases_reaccion_ao_lume>"

        Texto &= "<cuberta_reaccion_ao_lume>"
        ' The roof text needs two choices: flat12 together with flat9 or flat8 gives text 16 or
        ' 17. flat11 alone gives text 18.
        If Control_radio_flat12.Checked Then
            If Control_radio_flat9.Checked Then
                Texto &= leer_arquivo_resx("propagacion_interior_16", idiomaToInt, "textos_xml", True)
            ElseIf Control_radio_flat8.Checked Then
                Texto &= leer_arquivo_resx("propagacion_interior_17", idiomaToInt, "textos_xml", True)
            End If
        ElseIf Control_radio_flat11.Checked Then
            Texto &= leer_arquivo_resx("propagacion_interior_18", idiomaToInt, "textos_xml", True)
        End If
        Texto &= "</cuberta_reaccion_ao_lume>"

        ' sr is open on every path that reaches this point, whichever resource was read last.
        sr.Close()
        Return Texto
    End Function
    ''' <summary>
    ''' Builds the exterior-propagation elements: the party-wall type, the horizontal and vertical
    ''' risk blocks, and the roof texts. A shared flag decides whether the party-wall note is added.
    ''' </summary>
    Private Function XML_SI_2() As String
        Dim Texto As String = ""
        ' Despite its name, this flag is also set by the vertical risks. It only controls whether
        ' texto_medianeria gets its text.
        Dim existe_algun_risco_propagacion_horizontal_en_medianeria As Boolean = False
        '------------------------------------------------------
        'PROPAGACIÓN EXTERIOR
        '------------------------------------------------------
        '---------------------------------
        'PROPAGACIÓN EXTERIOR TEXTOS
        '---------------------------------
        Texto &= "<tipo_vivenda_medianeria>"
        ' Work type 1 picks text 01 whatever the radio says. Types 2 to 5 follow P06_B_01. Any
        ' other value leaves the element empty.
        Select Case _tipo_de_obra
            Case 1
                Texto &= leer_arquivo_resx("propagacion_exterior_01", idiomaToInt, "textos_xml", True)
            Case 2, 3, 4, 5
                If Radio_P06_B_01_Si.Checked Then
                    Texto &= leer_arquivo_resx("propagacion_exterior_02", idiomaToInt, "textos_xml", True)
                ElseIf Radio_P06_B_01_No.Checked Then
                    Texto &= leer_arquivo_resx("propagacion_exterior_03", idiomaToInt, "textos_xml", True)
                End If
        End Select
        Texto &= "</tipo_vivenda_medianeria>"

        Texto &= "<risco_propagacion_horizontal>" & leer_arquivo_resx("risco_propagacion_horizontal", idiomaToInt, "textos_xml", True) & "</risco_propagacion_horizontal>"

        ' The outer test is the OR of the two groups tested below, so its Else writes the same two
        ' default texts the inner Else branches would. VB's Or does not short-circuit, so every
        ' control's ExisteSituacion is read.
        If Control_riscos_propagacion_horizontal1.ExisteSituacion Or _
        Control_riscos_propagacion_horizontal2.ExisteSituacion Or _
        Control_riscos_propagacion_horizontal3.ExisteSituacion Or _
        Control_riscos_propagacion_horizontal4.ExisteSituacion Or _
        Control_riscos_propagacion_horizontal5.ExisteSituacion Or _
        Control_riscos_propagacion_horizontal6.ExisteSituacion Or _
        Ctrl_riscos_propagacion_horizontal_P06C_01.ExisteSituacion Or _
        Ctrl_riscos_propagacion_horizontal_P06C_02.ExisteSituacion Or _
        Ctrl_riscos_propagacion_horizontal_P06C_03.ExisteSituacion Or _
        Ctrl_riscos_propagacion_horizontal_P06D_02.ExisteSituacion Or _
        Ctrl_riscos_propagacion_horizontal_P06D_03.ExisteSituacion Then
            ' The first group covers the six numbered controls. If any of them reports a
            ' situation, the detailed XML_riscos_propagacion_horizontal_01 output replaces the
            ' default text 04_01.
            If Control_riscos_propagacion_horizontal1.ExisteSituacion Or _
            Control_riscos_propagacion_horizontal2.ExisteSituacion Or _
            Control_riscos_propagacion_horizontal3.ExisteSituacion Or _
            Control_riscos_propagacion_horizontal4.ExisteSituacion Or _
            Control_riscos_propagacion_horizontal5.ExisteSituacion Or _
            Control_riscos_propagacion_horizontal6.ExisteSituacion Then
                Texto &= XML_riscos_propagacion_horizontal_01()
                existe_algun_risco_propagacion_horizontal_en_medianeria = True
            Else
                Texto &= "<risco_propagacion_horizontal_01>" & leer_arquivo_resx("propagacion_exterior_04_01", idiomaToInt, "textos_xml", True) & "</risco_propagacion_horizontal_01>"
            End If
            ' The second group covers the P06C and P06D controls and works the same way with block
            ' _02 and default text 04_02. Either group can be detailed while the other falls back
            ' to its default.
            If Ctrl_riscos_propagacion_horizontal_P06C_01.ExisteSituacion Or _
            Ctrl_riscos_propagacion_horizontal_P06C_02.ExisteSituacion Or _
            Ctrl_riscos_propagacion_horizontal_P06C_03.ExisteSituacion Or _
            Ctrl_riscos_propagacion_horizontal_P06D_02.ExisteSituacion Or _
            Ctrl_riscos_propagacion_horizontal_P06D_03.ExisteSituacion Then
                Texto &= XML_riscos_propagacion_horizontal_02()
                existe_algun_risco_propagacion_horizontal_en_medianeria = True
            Else
                Texto &= "<risco_propagacion_horizontal_02>" & leer_arquivo_resx("propagacion_exterior_04_02", idiomaToInt, "textos_xml", True) & "</risco_propagacion_horizontal_02>"
            End If
        Else
            Texto &= "<risco_propagacion_horizontal_01>" & leer_arquivo_resx("propagacion_exterior_04_01", idiomaToInt, "textos_xml", True) & "</risco_propagacion_horizontal_01>"
            Texto &= "<risco_propagacion_horizontal_02>" & leer_arquivo_resx("propagacion_exterior_04_02", idiomaToInt, "textos_xml", True) & "</risco_propagacion_horizontal_02>"
        End If
        ' If either vertical-risk control is selected, the detailed block is written and the
        ' party-wall note is switched on. Otherwise default text 05 is used.
        If Control_riscos_propagacion_vertical1.EstaSeleccionado Or _
        Control_riscos_propagacion_vertical2.EstaSeleccionado Then
            Texto &= XML_riscos_propagacion_vertical()
            existe_algun_risco_propagacion_horizontal_en_medianeria = True
        Else
            Texto &= "<risco_propagacion_vertical>" & leer_arquivo_resx("propagacion_exterior_05", idiomaToInt, "textos_xml", True) & "</risco_propagacion_vertical>"
        End If

        If existe_algun_risco_propagacion_horizontal_en_medianeria Then
            Texto &= "<texto_medianeria>" & leer_arquivo_resx("texto_medianeria", idiomaToInt, "textos_xml", True) & "</texto_medianeria>"
        Else
            Texto &= "<texto_medianeria> </texto_medianeria>"
        End If

        Texto &= "<reaccion_ao_lume_dos_materiais>"
        If Control_radio_flat19.Checked Then
            Texto &= leer_arquivo_resx("propagacion_exterior_06", idiomaToInt, "textos_xml", True)
        ElseIf Control_radio_flat18.Checked Then
            Texto &= leer_arquivo_resx("propagacion_exterior_07", idiomaToInt, "textos_xml", True)
        End If
        Texto &= "</reaccion_ao_lume_dos_materiais>"

        '----------------------
        'cubertas
        '----------------------
        Texto &= "<existe_risco_en_cubertas>"
        ' The roof-risk text needs two choices: flat25 together with flat27 or flat26 gives text
        ' 08 or 09. flat24 alone gives text 10.
        If Control_radio_flat25.Checked Then
            If Control_radio_flat27.Checked Then
                Texto &= leer_arquivo_resx("propagacion_exterior_08", idiomaToInt, "textos_xml", True)
            ElseIf Control_radio_flat26.Checked Then
                Texto &= leer_arquivo_resx("propagacion_exterior_09", idiomaToInt, "textos_xml", True)
            End If
        ElseIf Control_radio_flat24.Checked Then
            Texto &= leer_arquivo_resx("propagacion_exterior_10", idiomaToInt, "textos_xml", True)
        End If
        Texto &= "</existe_risco_en_cubertas>"

        ' For work types 1 to 3, the exterior-risk element is always empty whatever the radios
        ' say. For other types, flat23 adds the detailed block and flat22 adds text 11.
        Select Case _tipo_de_obra
            Case 1, 2, 3
                Texto &= "<risco_propagacion_exterior> </risco_propagacion_exterior>"
            Case Else
                If Control_radio_flat23.Checked Then
                    Texto &= XML_riscos_propagacion_exterior()
                ElseIf Control_radio_flat22.Checked Then
                    Texto &= "<risco_propagacion_exterior>" & leer_arquivo_resx("propagacion_exterior_11", idiomaToInt, "textos_xml", True) & "</risco_propagacion_exterior>"
                Else
                    Texto &= "<risco_propagacion_exterior> </risco_propagacion_exterior>"
                End If
        End Select

        Texto &= "<reaccion_ao_lume_en_cubertas>"
        ' If neither flat29 nor flat28 is checked, the roof fire-reaction element is written with
        ' no content.
        If Control_radio_flat29.Checked Then
            Texto &= leer_arquivo_resx("propagacion_exterior_12", idiomaToInt, "textos_xml", True)
        ElseIf Control_radio_flat28.Checked Then
            Texto &= leer_arquivo_resx("propagacion_exterior_13", idiomaToInt, "textos_xml", True)
        End If
        Texto &= "</reaccion_ao_lume_en_cubertas>"

        Return Texto
    End Function

End Class
