' Builds the completed-building energy certification document and runs the dwelling/building
' comparison panel that feeds it. A click on btn_Visualizar calls CreaRTF, which looks up the file
' name and directory. Xerar_rtf stores them in the shared fields fichero and directorio. It then
' runs montar_xml, which writes the XML, has clase_xml render it and puts the rating images into
' the generated RTF. Next it runs introduce_tabla and can open a viewer. Check and combo events
' call compruebaCondicion_vivienda, which sets _opcion and Calificacion_simplificada; montar_xml
' later reads _opcion to choose which label panel goes into the XML.
Imports funciones
Imports Idiomas
Imports TxTextControl
Imports System.Reflection

Imports CTE

Partial Public Class frm_LE_Certificacion_Edificio_Terminado
    Inherits formulario_resx.form_resx

    'paneis para saber con cal estamos traballando no formulario

    'almacena os labels dos paneis
    'almacena os labels que ten o nome dos elementos da viviendas
    'alamcena os checks de comparacion de viviendas
    'almacena as combos das viviendas

    'almacena os labels dos paneis

    'alamcena os checks de comparacion dos edificios

    '-------------------------------
    'Datos del proyecto
    '-------------------------------

    Private Sub montar_xml()

        Dim iPos As Integer
        Dim iI As Integer
        Dim iJ As Integer
        Dim valor As Integer
        Dim imgRank, imgRankflecha As System.Drawing.Image
        Dim lbs() As Label

        Dim texto_xml As String = ""
        Dim archivo_xml As System.IO.StreamWriter
        Dim imagen_etiqueta, imagen_flecha As String

        ' The XML file is opened in overwrite mode (append False) as UTF-8 at ruta_proyecto &
        ' directorio & "\" & fichero & ".xml", so fichero and directorio must already be set, as
        ' Xerar_rtf does before calling this method.
        archivo_xml = New System.IO.StreamWriter(ruta_proyecto & directorio & "\" & fichero & ".xml", False, System.Text.Encoding.UTF8)
        ' clase_genera_xml is only used after the XML file is closed, when gen_rtf renders it.
        Dim clase_genera_xml As New clase_xml(_conexionP, _conexionCat, ruta_proyecto, idioma, Nothing)

        'Inicio archivo

        texto_xml = "<?xml version=" & Chr(34) & "1.0" & Chr(34) & " encoding=" & Chr(34) & "UTF-8" & Chr(34) & " ?>"
        ' Adds the declaration, a stylesheet instruction naming the XSLT file and the opening
        ' <informe> root tag, which is closed only by the separate WriteLine near the end.
        texto_xml = texto_xml & "<?xml-stylesheet href=" & Chr(34) & "24-NBE_CT-79KG.xslt" & Chr(34) & " type=" & Chr(34) & "text/xsl" & Chr(34) & "?>" & "<informe>"
        '------------------------------------------
        'Panel precarga
        '------------------------------------------
        Dim strTipoTabla As String

        ' Starting from an empty array means that if Tipo_edif or _opcion matches no case, the
        ' title and selection block is skipped and the later valor_tabla loop runs zero times.
        lbs = New Label() {}

        ' Tipo_edif 0 works on the dwelling panels lbPanel1..3 with the vivienda checks and
        ' combos; Tipo_edif 1 works on lbPanel4..6 with the edificio checks and combos. _opcion
        ' picks one of the three panels.
        Select Case Tipo_edif

            Case 0

                Select Case _opcion

                    Case 1
                        lbs = lbPanel1
                    Case 2
                        lbs = lbPanel2
                    Case 3
                        lbs = lbPanel3

                End Select

                If lbs.Length > 0 Then


                    ' Num_tabla chooses the localized title resource. For example, 1, 2, 4 or 6
                    ' reads EE_tabla_viv_g and 3 or 5 reads EE_tabla_viv_p. Any other value writes
                    ' no <tabla> element, but the selected rows are still written.
                    Select Case Num_tabla

                        Case 1, 2, 4, 6

                            texto_xml += "<tabla>" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("EE_tabla_viv_g", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), "Textos_xml_LE", False) & "</tabla>"

                        Case 3, 5

                            texto_xml += "<tabla>" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("EE_tabla_viv_p", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), "Textos_xml_LE", False) & "</tabla>"

                    End Select

                    ' Each checked row i writes <tabla_proyN> with N = i + 2, so row 0 becomes
                    ' tabla_proy2 and row 4 becomes tabla_proy6. Unchecked rows leave gaps in the
                    ' numbering. checks_vivienda must be at least as long as combos_vivienda.
                    For iI = 0 To combos_vivienda.Length - 1

                        If checks_vivienda(iI).Checked = True Then

                            texto_xml = texto_xml & "<tabla_proy" & (iI + 2) & ">" & _
                                        funciones.funciones.pasar_texto_a_texto_xml_rtf(combos_vivienda(iI).Text) & _
                                        "</tabla_proy" & (iI + 2) & ">"
                        End If

                    Next

                End If

            Case 1

                Select Case _opcion

                    Case 1
                        lbs = lbPanel4
                    Case 2
                        lbs = lbPanel5
                    Case 3
                        lbs = lbPanel6

                End Select

                If lbs.Length > 0 Then


                    Select Case Num_tabla

                        Case 1, 2, 3, 4

                            texto_xml += "<tabla>" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("EE_tabla_edif_g", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), "Textos_xml_LE", False) & "</tabla>"

                        Case 5, 6

                            texto_xml += "<tabla>" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("EE_tabla_edif_p", CType(idiomaToInt(), Idiomas.IdiomasUtilidades.Idiomas), "Textos_xml_LE", False) & "</tabla>"

                    End Select

                    ' Same numbering as in the dwelling case, using the building combos and checks
                    ' (row i gives tabla_proy(i+2)).
                    For iI = 0 To combos_edificio.Length - 1

                        If checks_edificio(iI).Checked = True Then

                            texto_xml = texto_xml & "<tabla_proy" & (iI + 2) & ">" & _
                                        funciones.funciones.pasar_texto_a_texto_xml_rtf(combos_edificio(iI).Text) & _
                                        "</tabla_proy" & (iI + 2) & ">"

                        End If


                    Next

                End If

        End Select

        ' The xml_Panel00 fragment comes after the selection elements and before the panel values.
        texto_xml += xml_Panel00()

        Dim lbs_aux() As Label
        lbs_aux = lbs
        ' Every label of the chosen panel, including index 0, is written in array order as
        ' valor_tabla1, valor_tabla2 and so on. For example, lbs_aux(0) becomes valor_tabla1. When
        ' no panel was chosen, the array is empty and nothing is written.
        For i As Integer = 0 To lbs_aux.Length - 1

            texto_xml = texto_xml & "<valor_tabla" & (i + 1) & ">" & pasar_texto_a_texto_xml_rtf(lbs_aux(i).Text) & "</valor_tabla" & (i + 1) & ">"
        Next

        '----------------------------------------------
        'DATOS POR DEFECTO
        '----------------------------------------------
        'Arquitectos
        If Not Control_lista_axentes_arquitecto.Elementos Is Nothing Then

            ' Each architect entry produces one <arquitecto> element holding nombre and apellidos
            ' joined by a space. If Elementos is Nothing, no architect tag is written at all.
            valor = Control_lista_axentes_arquitecto.Elementos.Length

            For iI = 0 To valor - 1
                texto_xml &= "<arquitecto>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_arquitecto.Elementos(iI).axente.nombre & " " & Control_lista_axentes_arquitecto.Elementos(iI).axente.apellidos) & "</arquitecto>"
            Next
        End If

        ' promotor
        If Not Control_lista_axentes_cliente.Elementos Is Nothing Then

            valor = Control_lista_axentes_cliente.Elementos.Length

            For iI = 0 To valor - 1
                texto_xml &= "<promotor>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_cliente.Elementos(iI).axente.nombre & " " & Control_lista_axentes_cliente.Elementos(iI).axente.apellidos) & "</promotor>"
            Next

        End If

        '----------------------------------------------------
        'TABLA DE IDENTIFICACION DATOS DEL PROYECTO
        '----------------------------------------------------
        'Denominación del edificio
        texto_xml = texto_xml & "<proyecto>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(_ProyectoNombre) & "</proyecto>"

        'Dirección del edificio
        texto_xml = texto_xml & "<situacion>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(_ProyectoDireccion & ", " & _ProyectoNumDireccion & ", " & _ProyectoMunicipio & ", " & _
             _ProyectoProvincia) & "</situacion>"

        ' The municipality appears three times in the output: inside <situacion>, in <poblacion>
        ' and in <localidad>.
        texto_xml = texto_xml & "<poblacion>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(_ProyectoMunicipio) & "</poblacion>"

        'Descripcion del edificio
        texto_xml = texto_xml & "<identificacion>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(_ProyectoDescripcion) & "</identificacion>"

        'Zona climatica
        texto_xml = texto_xml & "<zona_climatica>" & _ZonaClimatica & "</zona_climatica>"

        '------------------------------------------
        'tabla de pie de tabla
        '------------------------------------------

        'Tipo de edificación
        'Localidad, calle y numero
        texto_xml = texto_xml & "<localidad>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(_ProyectoMunicipio) & "</localidad>"

        'Tipo de Vivienda
        texto_xml = texto_xml & "<tipo_vivienda>" & NomeTipoVivienda(_ProyectoTipoEdificio) & "</tipo_vivienda>"

        'Volumen
        texto_xml = texto_xml & "<volumen>" & tb_volumen_compacidad.Text & "</volumen>"
        'Superficie
        texto_xml = texto_xml & "<superficie>" & tb_superficie_compacidad.Text & "</superficie>"
        'Compacidad
        texto_xml = texto_xml & "<compacidad>" & tb_compacidad.Text & "</compacidad>"
        'tipo de calificacion energetica
        texto_xml = texto_xml & "<calificacion>" & _calificacion & "</calificacion>"
        'validez de la etiqueta de eficiencia energetica
        texto_xml = texto_xml & "<fecha_validez>" & tb_etiqueta_eficiencia_validez.Text & "</fecha_validez>"
        'Localidad y fecha
        texto_xml = texto_xml & "<lugar_fecha>" & lb_etiqueta_eficiencia_lugar_fecha.Text & "</lugar_fecha>"

        ' _ProyectoTipoAltura is written through ToString, with no extra escaping.
        texto_xml = texto_xml & "<altura_poblacion>" & _ProyectoTipoAltura.ToString & "</altura_poblacion>"

        '-------------------------------------------
        ' FIN de tabla de identificacion
        '-------------------------------------------

        texto_xml = funciones.funciones.pasar_texto_a_texto_xml_rtf_acentos(texto_xml)
        ' The whole body, built up in memory, is passed through the accent conversion above and
        ' then written as a single line; the closing root tag follows on its own line.
        archivo_xml.WriteLine(texto_xml)
        '----------------------------------
        'Final de archivo
        '----------------------------------
        archivo_xml.WriteLine("</informe>")
        ' The writer is closed here so the XML file is complete and released before gen_rtf reads
        ' it.
        archivo_xml.Close()

        ' Renders the XML named by fichero and directorio. The image steps below then open fichero
        ' & "_gen.rtf" in the same directory, so they depend on this call having produced that
        ' file.
        clase_genera_xml.gen_rtf(fichero, directorio, True, True, False, False, False, False, "", True)


        '---------------------------------------
        ' Colocamos las imagenes
        '----------------------------------------

        Select Case Calificacion
            ' Only ratings A and E also load an arrow image. For B, C, D, F or G, imgRankflecha
            ' stays Nothing, and any value outside A–G leaves both images Nothing. Either way, the
            ' values are passed on to the insert calls below unchanged.
            Case "A"
                imgRank = Cargar_Imaxe_Dun_Recurso_Incrustado("calificacionA.PNG")
                imgRankflecha = Cargar_Imaxe_Dun_Recurso_Incrustado("calificacionA_flecha.PNG")
            Case "B"
                imgRank = Cargar_Imaxe_Dun_Recurso_Incrustado("calificacionB.PNG")

            Case "C"
                imgRank = Cargar_Imaxe_Dun_Recurso_Incrustado("calificacionC.PNG")

            Case "D"
                imgRank = Cargar_Imaxe_Dun_Recurso_Incrustado("calificacionD.PNG")

            Case "E"
                imgRank = Cargar_Imaxe_Dun_Recurso_Incrustado("calificacionE.PNG")
                imgRankflecha = Cargar_Imaxe_Dun_Recurso_Incrustado("calificacionE_flecha.PNG")
            Case "F"
                imgRank = Cargar_Imaxe_Dun_Recurso_Incrustado("calificacionF.PNG")

            Case "G"
                imgRank = Cargar_Imaxe_Dun_Recurso_Incrustado("calificacionG.PNG")

        End Select

        ' Places the rating image at the marker mem_imagen_etiqueta_mem and the arrow image at
        ' mem_imagen_flecha_mem in the generated RTF, with a different final flag for each call.
        Insertar_Imagen_en_etiqueta_recurso_incrustado(ruta_proyecto & directorio & "\" & fichero & "_gen.rtf", "mem_imagen_etiqueta_mem", imgRank, True)
        Insertar_Imagen_en_etiqueta_recurso_incrustado(ruta_proyecto & directorio & "\" & fichero & "_gen.rtf", "mem_imagen_flecha_mem", imgRankflecha, False)

    End Sub

    ''' <summary>
    ''' Any exception while finding or decoding the resource is swallowed, so callers get Nothing
    ''' rather than an error and must handle a missing image.
    ''' </summary>
    Public Shared Function Cargar_Imaxe_Dun_Recurso_Incrustado(ByVal nome_imaxe As String) As System.Drawing.Image

        Try
            Return System.Drawing.Image.FromStream(Get_Stream_Recurso_Incrustado(nome_imaxe))
        Catch ex As Exception
            Return Nothing
        End Try

    End Function

    ''' <summary>
    ''' Manifest resource names carry a prefix before the file name, so the match uses EndsWith: the
    ''' first name in manifest order ending with nome_recurso wins. For example, "calificacionA.PNG"
    ''' does not match a name ending in "calificacionA_flecha.PNG". EndsWith here is case-sensitive,
    ''' so "calificacionA.png" would not match "calificacionA.PNG".
    ''' </summary>
    Public Shared Function Get_Stream_Recurso_Incrustado(ByVal nome_recurso As String) As System.IO.Stream

        Dim asm As Assembly = [Assembly].GetExecutingAssembly()
        Dim nome_recurso_comple As String = ""

        Dim MedResourceNames As String() = asm.GetManifestResourceNames()
        If Not MedResourceNames Is Nothing Then
            For i As Integer = 0 To MedResourceNames.Length - 1
                If MedResourceNames(i).EndsWith(nome_recurso) Then
                    nome_recurso_comple = MedResourceNames(i)
                    Exit For
                End If

            Next
        End If


        ' The lookup runs even when no name matched; any exception from it is turned into Nothing.
        Try
            Return asm.GetManifestResourceStream(nome_recurso_comple)
        Catch ex As Exception
            Return Nothing
        End Try

    End Function

    ''' <summary>
    ''' Inserts a table RTF into the generated document at the marker
    ''' mem_EE_tabla_certificacion_mem. Element 0 is the generated file, which is also passed as the
    ''' target; element 1 is the table file under the working directory plus directorio. For
    ''' example, language 1 gives EE_tabla_viv_g_gal.rtf and any other language gives
    ''' EE_tabla_viv_g.rtf. This must run after montar_xml, because it works on the _gen.rtf file
    ''' that montar_xml has finished.
    ''' </summary>
    Private Sub introduce_tabla()


        Dim texto_a_introducir(1) As String

        Dim id_nombre(0) As String
        id_nombre(0) = "mem_EE_tabla_certificacion_mem"

        texto_a_introducir(0) = ruta_proyecto & directorio & IO.Path.DirectorySeparatorChar & get_fichero_rtf(Id_Form, idiomaToInt(), _conexionCat, "documentos") & "_gen.rtf"
        texto_a_introducir(1) = IO.Directory.GetCurrentDirectory().ToString & directorio & IO.Path.DirectorySeparatorChar & "EE_tabla_viv_g" & If(idiomaToInt() = 1, "_gal", "") & ".rtf"

        funciones.funciones.Insertar_textos_TXTextControl(id_nombre, texto_a_introducir, texto_a_introducir(0), TextControl_08_invisible.TextControl, "_gen.rtf")

    End Sub

    '-----------------------------------------------------------------
    ' Funcion que nos permite obtener el tipo de vivienda
    ' a partir del ID_tipo_vivienda
    '-----------------------------------------------------------------

    Private Function NomeTipoVivienda(ByVal iTipo As Integer) As String
        ' Reads the nombre column of the first row in Tipo_edificacion whose id equals iTipo,
        ' using the catalogue connection. It returns an empty string when the query reports an
        ' error or finds no row. It also sets the shared acceso_bd.conexion, which later users of
        ' acceso_bd will see.
        Dim respuesta As String = ""
        Dim DaSQL As Data.DataSet
        Dim consulta As String
        Dim error_consulta As String = Nothing

        acceso_bd.conexion = _conexionCat
        consulta = "SELECT * " & _
                   "FROM Tipo_edificacion where id=" & iTipo

        DaSQL = acceso_bd.ejecuta_consulta(consulta, error_consulta)

        If error_consulta = "" Then

            If DaSQL.Tables(0).Rows.Count > 0 Then
                respuesta = DaSQL.Tables(0).Rows(0)("nombre")
            End If

        End If

        Return respuesta
    End Function

    '--------------------------------------------------
    '               GENERAR WORD
    '--------------------------------------------------
    Private Sub btn_Visualizar_Click(ByVal sender As System.Object,
    ByVal e As System.EventArgs) Handles btn_Visualizar.Click
        ' Calls CreaRTF with its default visualiza True, so the document is always opened in the
        ' viewer.
        CreaRTF()
    End Sub
    ''' <summary>
    ''' The file name and directory both come from the catalogue, keyed by Id_Form and the current
    ''' language, under the "documentos" group.
    ''' </summary>
    Private Sub CreaRTF(Optional ByVal visualiza As Boolean = True)
        fichero = funciones.funciones.get_fichero_rtf(Id_Form, idiomaToInt(), _conexionCat, "documentos")
        directorio = funciones.funciones.get_directorio_rtf(Id_Form, idiomaToInt(), _conexionCat, "documentos")
        Xerar_rtf(fichero, directorio, visualiza)
    End Sub
#Region "Ir a panel"

    Public Sub Ir_ao_panel(ByVal nome_panel As String)

        ' Searches only the first PasosTotales entries of paneles. Nothing happens if paneles is
        ' Nothing, if PasosTotales exceeds its length, or if no name matches. The loop does not
        ' exit early, so the last matching index wins. Other panels are not hidden; the found
        ' panel is made visible and brought to the front. The progress position is 1-based: for
        ' example, index 2 sets PosicionActual to 3.
        Dim posicion As Integer = progressCaracteristicas.PasosTotales
        If paneles IsNot Nothing Then
            Dim encontrado As Integer = -1

            If posicion <= paneles.Length Then


                For i As Integer = 0 To posicion - 1
                    If paneles(i) IsNot Nothing Then
                        If paneles(i).Name = nome_panel Then
                            encontrado = i

                        End If
                    End If


                Next

                If encontrado > -1 Then
                    panel_actual = encontrado

                    paneles(panel_actual).Visible = True

                    paneles(panel_actual).BringToFront()

                    progressCaracteristicas.PosicionActual = panel_actual + 1
                    comprobar_lb_siguiente_y_anterior()

                End If

            End If

        End If

    End Sub

    ''' <summary>
    ''' The first label of each of the three option panels leads to the same section title panel;
    ''' the next two handlers follow the same pattern for sections 2 and 3.
    ''' </summary>
    Private Sub Ir_a_seccion_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb_Panel01_01.Click, lb_Panel02_01.Click, lb_Panel03_01.Click
        Ir_ao_panel(Panel_Titulo_seccion_01.Name)
    End Sub

    Private Sub Ir_a_seccion_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb_Panel01_02.Click, lb_Panel02_02.Click, lb_Panel03_02.Click
        Ir_ao_panel(Panel_Titulo_seccion_02.Name)
    End Sub

    Private Sub Ir_a_seccion_3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb_Panel01_03.Click, lb_Panel02_03.Click, lb_Panel03_03.Click
        Ir_ao_panel(Panel_Titulo_seccion_03.Name)
    End Sub

#End Region

#Region "PanelPrecarga"

    ''' <summary>
    ''' Row i of lbPanel1, counting from 1, pairs with check i-1 and name label i-1, so lbPanel1(0)
    ''' gets no check. Each check sits 4 px below its label, offset by Panel1_opcion1.Top, and 20 px
    ''' left of its name label. AddHandler runs on every call, so a second call would attach
    ''' cambiaCheck_vivienda again.
    ''' </summary>
    Private Sub ColocaChecksViviendas()
        'coloca os checks de vivendas (3 tipos)
        For i As Integer = 1 To lbPanel1.Length - 1
            checks_vivienda(i - 1).Top = Panel1_opcion1.Top +
            lbPanel1(i).Top + 4

            checks_vivienda(i - 1).Left = lbNombreElementos_Viv(i - 1).Left - 20

            checks_vivienda(i - 1).BringToFront()

            AddHandler checks_vivienda(i - 1).CheckedChanged, AddressOf cambiaCheck_vivienda

        Next

    End Sub

    Private Sub ColocaCombosViviendas()
        'coloca os combos de vivendas (3 tipos)
        For i As Integer = 1 To lbPanel1.Length - 1
            ' The combo top is the label top + 2 - 70, with no panel offset. For example, a label
            ' at 100 puts its combo at 32.
            combos_vivienda(i - 1).Top = (lbPanel1(i).Top + 2 - 70)


            AddHandler combos_vivienda(i - 1).SelectedIndexChanged, AddressOf combo_vivienda_SelectedIndexChanged

        Next

    End Sub
#Region "comparacion_viviendas"

    ''' <summary>
    ''' Resets indices 0 through 12 to the disabled, greyed state. This needs lbPanel1..3 to have at
    ''' least 14 labels and the checks, combos and name labels to have at least 13 entries each.
    ''' </summary>
    Private Sub InicializaValorChecks_vivienda()
        MuestraOcultaComparacionVivienda(0, False)
        MuestraOcultaComparacionVivienda(1, False)
        MuestraOcultaComparacionVivienda(2, False)
        MuestraOcultaComparacionVivienda(3, False)
        MuestraOcultaComparacionVivienda(4, False)
        MuestraOcultaComparacionVivienda(5, False)
        MuestraOcultaComparacionVivienda(6, False)
        MuestraOcultaComparacionVivienda(7, False)
        MuestraOcultaComparacionVivienda(8, False)
        MuestraOcultaComparacionVivienda(9, False)
        MuestraOcultaComparacionVivienda(10, False)
        MuestraOcultaComparacionVivienda(11, False)
        MuestraOcultaComparacionVivienda(12, False)
    End Sub

    ''' <summary>
    ''' sender is used late-bound: its Checked value picks show or hide, and its Tag must convert to
    ''' the row index. After each change the match is checked again, which may update _opcion and
    ''' Calificacion_simplificada.
    ''' </summary>
    Private Sub cambiaCheck_vivienda(ByVal sender As Object, ByVal e As System.EventArgs)
        If (sender.Checked = True) Then

            MuestraOcultaComparacionVivienda(sender.Tag, True)
        Else
            MuestraOcultaComparacionVivienda(sender.Tag, False)
        End If

        compruebaCondicion_vivienda()

    End Sub

    ''' <summary>
    ''' Index indice maps to label indice + 1 in each of lbPanel1..3 and to name label indice. The
    ''' font is taken from lbPanel1's current label and applied to all four labels, so lbPanel2,
    ''' lbPanel3 and the name label end up with lbPanel1's font family and size.
    ''' </summary>
    Private Sub MuestraOcultaComparacionVivienda(ByVal indice As Integer, ByVal boolValor As Boolean)
        Dim vFont As Font
        If boolValor = True Then
            'Mostramos la vivinda
            vFont = lbPanel1(indice + 1).Font
            lbPanel1(indice + 1).Enabled = True
            lbPanel2(indice + 1).Enabled = True
            lbPanel3(indice + 1).Enabled = True
            lbNombreElementos_Viv(indice).Enabled = True
            ' When showing a row, the combo appears only if its check is visible; when hiding a
            ' row, the combo is always hidden.
            If Not checks_vivienda(indice).Visible = False Then
                combos_vivienda(indice).Visible = True
            End If

            lbPanel1(indice + 1).ForeColor = Color.Black
            lbPanel2(indice + 1).ForeColor = Color.Black
            lbPanel3(indice + 1).ForeColor = Color.Black
            lbNombreElementos_Viv(indice).ForeColor = Color.Black
            lbPanel1(indice + 1).Font = New Font(vFont, FontStyle.Bold)
            lbPanel2(indice + 1).Font = New Font(vFont, FontStyle.Bold)
            lbPanel3(indice + 1).Font = New Font(vFont, FontStyle.Bold)
            lbNombreElementos_Viv(indice).Font = New Font(vFont, FontStyle.Bold)

        Else
            'Osultamos la vivienda
            vFont = lbPanel1(indice + 1).Font
            lbPanel1(indice + 1).Enabled = False
            lbPanel2(indice + 1).Enabled = False
            lbPanel3(indice + 1).Enabled = False
            lbNombreElementos_Viv(indice).Enabled = False
            combos_vivienda(indice).Visible = False

            ' The hidden state uses a near-white grey (240,240,240), a regular font and disabled
            ' labels.
            lbPanel1(indice + 1).ForeColor = Color.FromArgb(240, 240, 240)
            lbPanel2(indice + 1).ForeColor = Color.FromArgb(240, 240, 240)
            lbPanel3(indice + 1).ForeColor = Color.FromArgb(240, 240, 240)
            lbNombreElementos_Viv(indice).ForeColor = Color.FromArgb(240, 240, 240)
            lbPanel1(indice + 1).Font = New Font(vFont, FontStyle.Regular)
            lbPanel2(indice + 1).Font = New Font(vFont, FontStyle.Regular)
            lbPanel3(indice + 1).Font = New Font(vFont, FontStyle.Regular)
            lbNombreElementos_Viv(indice).Font = New Font(vFont, FontStyle.Regular)

        End If
    End Sub

    Private Sub compruebaCondicion_vivienda()
        Dim boolValor1 As Boolean = False
        Dim boolValor2 As Boolean = False
        Dim boolValor3 As Boolean = False
        Dim boolValor4 As Boolean = False
        Dim valor2cmp As String
        Dim str_aux As String

        ' A panel that is not visible is skipped, and its flag stays False.
        If Panel1_opcion1.Visible Then


            For i As Integer = 1 To lbPanel1.Length - 1
                str_aux = Replace(LCase(lbPanel1(i).Text), " ", "")
                valor2cmp = Replace(LCase(combos_vivienda(i - 1).Text), " ", "")
                If (checks_vivienda(i - 1).Checked = True) And (checks_vivienda(i - 1).Visible = True) Then

                    'comparamos que los valores sean distintos de "-"
                    If str_aux = "todos" Or str_aux = "todas" Then
                        boolValor1 = True
                    ElseIf str_aux = "-" Then
                        boolValor1 = False
                        Exit For
                    ElseIf (str_aux Is Nothing = False) And (valor2cmp Is Nothing = False) Then

                        If str_aux.IndexOf("g.n.todas") >= 0 And valor2cmp.IndexOf("g.n.") >= 0 Then
                            boolValor1 = True
                        ElseIf str_aux.IndexOf("liq/glp") >= 0 And valor2cmp.IndexOf("liq/glp") >= 0 Then
                            boolValor1 = True
                        ElseIf str_aux = valor2cmp Then
                            boolValor1 = True
                        Else
                            boolValor1 = False
                            Exit For
                        End If
                    Else
                        boolValor1 = False
                        Exit For
                    End If

                End If

            Next

        End If

        ' Loops to the length of lbPanel1 but reads lbPanel2, so lbPanel2 needs at least as many
        ' labels.
        If Panel1_opcion2.Visible Then



            For i As Integer = 1 To lbPanel1.Length - 1

                str_aux = Replace(LCase(lbPanel2(i).Text), " ", "")
                valor2cmp = Replace(LCase(combos_vivienda(i - 1).Text), " ", "")
                If (checks_vivienda(i - 1).Checked = True) And (checks_vivienda(i - 1).Visible = True) Then

                    'comparamos que los valores sean distintos de "-"
                    If str_aux = "todos" Or str_aux = "todas" Then
                        boolValor2 = True
                    ElseIf str_aux = "-" Then
                        boolValor2 = False
                        Exit For
                    ElseIf (str_aux Is Nothing = False) And (valor2cmp Is Nothing = False) Then

                        If str_aux.IndexOf("g.n.todas") >= 0 And valor2cmp.IndexOf("g.n.") >= 0 Then
                            boolValor2 = True
                        ElseIf str_aux.IndexOf("liq/glp") >= 0 And valor2cmp.IndexOf("liq/glp") >= 0 Then
                            boolValor2 = True
                        ElseIf str_aux = valor2cmp Then
                            boolValor2 = True
                        Else
                            boolValor2 = False
                            Exit For
                        End If
                    Else
                        boolValor2 = False
                        Exit For
                    End If


                End If

            Next

        End If

        ' Same rules as the first panel, applied to lbPanel3's labels.
        If Panel1_opcion3.Visible Then



            For i As Integer = 1 To lbPanel1.Length - 1

                str_aux = Replace(LCase(lbPanel3(i).Text), " ", "")
                valor2cmp = Replace(LCase(combos_vivienda(i - 1).Text), " ", "")

                If (checks_vivienda(i - 1).Checked = True) And (checks_vivienda(i - 1).Visible = True) Then

                    'comparamos que los valores sean distintos de "-"
                    If str_aux = "todos" Or str_aux = "todas" Then
                        boolValor3 = True
                    ElseIf str_aux = "-" Then
                        boolValor3 = False
                        Exit For
                    ElseIf (str_aux Is Nothing = False) And (valor2cmp Is Nothing = False) Then
                        If str_aux.IndexOf("g.n.todas") >= 0 And valor2cmp.IndexOf("g.n.") >= 0 Then
                            boolValor3 = True
                        ElseIf str_aux.IndexOf("liq/glp") >= 0 And valor2cmp.IndexOf("liq/glp") >= 0 Then
                            boolValor3 = True
                        ElseIf str_aux = valor2cmp Then
                            boolValor3 = True
                        Else
                            boolValor3 = False
                            Exit For
                        End If
                    Else
                        boolValor3 = False
                        Exit For
                    End If
                End If
            Next
        End If

        ' Panel 1 takes priority, then 2, then 3. If no panel passes, _opcion keeps its previous
        ' value.
        If boolValor1 Then
            _opcion = 1
        ElseIf boolValor2 Then
            _opcion = 2
        ElseIf boolValor3 Then
            _opcion = 3
        End If


        ' The simplified rating is D when any visible panel passed and E otherwise, including when
        ' no row is checked.
        If boolValor1 = True Or boolValor2 = True Or boolValor3 = True Then
            Calificacion_simplificada = "D"
        Else
            Calificacion_simplificada = "E"
        End If


    End Sub

    ''' <summary>
    ''' Any change of a dwelling combo runs the same check as ticking a box.
    ''' </summary>
    Private Sub combo_vivienda_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ccf_viv_1.SelectedIndexChanged, ccf_viv_2.SelectedIndexChanged, ccf_viv_3.SelectedIndexChanged, ccf_viv_4.SelectedIndexChanged, ccf_viv_5.SelectedIndexChanged, ccf_viv_6.SelectedIndexChanged, ccf_viv_7.SelectedIndexChanged, ccf_viv_8.SelectedIndexChanged, ccf_viv_9.SelectedIndexChanged, ccf_viv_13.SelectedIndexChanged, ccf_viv_12.SelectedIndexChanged, ccf_viv_11.SelectedIndexChanged, ccf_viv_10.SelectedIndexChanged
        compruebaCondicion_vivienda()
    End Sub

#End Region

#End Region

    ''' <summary>
    ''' fichero and directorio are stored in the shared fields first, because montar_xml and
    ''' introduce_tabla build their paths from them. When a viewer is needed, the previous one is
    ''' closed and a new MDI child opens the resulting _gen.rtf.
    ''' </summary>
    Private Sub Xerar_rtf(ByVal fich As String, ByVal dir As String, ByVal visualiza As Boolean)
        fichero = fich
        directorio = dir
        montar_xml()
        introduce_tabla()
        If visualiza Then
            If Not Form_visualizadorRTF Is Nothing Then
                Form_visualizadorRTF.Close()
            End If
            Form_visualizadorRTF = New VisualizadorRTF.visualizadorRTF
            Form_visualizadorRTF.fichero = ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & "_gen.rtf"
            Form_visualizadorRTF.MdiParent = Me.MdiParent
            Form_visualizadorRTF.Show()
        End If
    End Sub
End Class
