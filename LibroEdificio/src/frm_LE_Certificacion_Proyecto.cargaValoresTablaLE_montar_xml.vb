' Builds the energy-efficiency certification report for this form. A climate zone is mapped to a
' table number, and that table's rows are loaded from the catalogue database into the form's label
' arrays. From the selected option's labels, the checked combos, the agents and the project
' fields, an XML file is written and handed to clase_xml to generate an RTF. Rating images and an
' RTF table are then inserted into the generated "_gen.rtf" at bookmarks. The button path is
' CreaRTF, then Xerar_rtf, then montar_xml and introduce_tabla, with the fichero and directorio
' fields carrying the target names between them.
Option Strict Off
Option Explicit On
Imports formulario_resx
Imports controles
Imports Acceso_datos
Imports Tipos_de_datos.IntCls
Imports funciones
Imports Idiomas.IdiomasUtilidades

Partial Public Class frm_LE_Certificacion_Proyecto
    Inherits form_resx


    '======================
    Private Function ObtenerNumeroTabla(ByVal zona As String) As Integer
        ' Stays 0 when the building type is neither 0 nor 1 or the zone is not listed, so callers
        ' get 0 rather than an error. For example, with _tipo_edif = 0 "D3" gives 2, while with
        ' _tipo_edif = 1 the same "D3" gives 4.
        Dim num_tabla As Integer = 0

        ' Reads the form field _tipo_edif, not a parameter, so that field must be set before this
        ' is called.
        Select Case _tipo_edif
            Case 0
                Select Case zona
                    Case "A3", "A4", "B4", "C3", "C4"
                        num_tabla = 1
                    Case "B3", "D3"
                        num_tabla = 2
                    Case "D1", "E1"
                        num_tabla = 3
                    Case "D2"
                        num_tabla = 4
                    Case "C1"
                        num_tabla = 5
                    Case "C2"
                        num_tabla = 6
                End Select


            Case 1
                Select Case zona
                    Case "A4", "B3", "B4", "C3", "C4"
                        num_tabla = 1
                    Case "A3"
                        num_tabla = 2
                    Case "C2"
                        num_tabla = 3
                    Case "D2", "D3"
                        num_tabla = 4
                    Case "D1", "E1"
                        num_tabla = 5
                    Case "C1"
                        num_tabla = 6

                End Select

        End Select
        Return num_tabla

    End Function

    '======================


    Private Sub cargaValoresTablaLE(ByVal tipo_edif As Integer, ByVal num_tabla As Integer, ByVal compacidad As Boolean)
        Dim error_codigo As String
        Dim ds As DataSet
        Dim num_registros As Integer
        Dim txt_labels(13) As Label
        Dim registro As Integer
        Dim opcion As Integer
        Dim texto_zona As String
        Dim i As Integer


        ' With no catalogue connection the labels are left untouched and nothing is reported.
        If _conexionCat Is Nothing Then Exit Sub

        acceso_bd.conexion = _conexionCat
        Dim sql As String

        ' Rows are ordered by opcion so they are visited option by option; the compactness flag is
        ' written with Boolean.ToString, so it goes into the query as True or False.
        sql = "SELECT * FROM LibroEdificioEficiencia_Tablas where tipo_edificio=" & tipo_edif & _
            " and num_tabla=" & num_tabla & " and compacidad=" & compacidad.ToString & " order by opcion"

        ds = acceso_bd.ejecuta_consulta(sql, error_codigo)

        ' Any error text from the query leaves all labels and panels as they were.
        If error_codigo <> "" Then Exit Sub


        num_registros = ds.Tables(0).Rows.Count
        If num_registros <= 0 Then Exit Sub

        ' The zone caption is taken from the first row only and is applied after the loop.
        texto_zona = ds.Tables(0).Rows(0).Item("texto_tabla_zona")

        For registro = 0 To ds.Tables(0).Rows.Count - 1

            opcion = ds.Tables(0).Rows(registro).Item("opcion")

            ' Type 1 fills 17 labels: compactness, nine heating, three cooling and four hot-water
            ' values. Every other type takes the Else branch with 14 labels: compactness, seven
            ' heating, three cooling and three hot-water values.
            If tipo_edif = 1 Then
                'editar el panel que pertoque
                ReDim txt_labels(16)

                ' Visibility is set on every row, but each row of one call sets it the same way.
                Me.Panel1_vivienda.Visible = False
                Me.Panel1_edificio.Visible = True


                ' txt_labels is pointed at the form's own array for this option, so setting Text
                ' below changes the labels shown on that panel.
                Select Case opcion
                    Case 1
                        txt_labels = lbPanel4
                    Case 2
                        txt_labels = lbPanel5
                    Case 3
                        txt_labels = lbPanel6
                End Select
                txt_labels(0).Text = FixNull(ds.Tables(0).Rows(registro).Item("texto_compacidad"))
                txt_labels(1).Text = FixNull(ds.Tables(0).Rows(registro).Item("calefaccion1"))
                txt_labels(2).Text = FixNull(ds.Tables(0).Rows(registro).Item("calefaccion2"))
                txt_labels(3).Text = FixNull(ds.Tables(0).Rows(registro).Item("calefaccion3"))
                txt_labels(4).Text = FixNull(ds.Tables(0).Rows(registro).Item("calefaccion4"))
                txt_labels(5).Text = FixNull(ds.Tables(0).Rows(registro).Item("calefaccion5"))
                txt_labels(6).Text = FixNull(ds.Tables(0).Rows(registro).Item("calefaccion6"))
                txt_labels(7).Text = FixNull(ds.Tables(0).Rows(registro).Item("calefaccion7"))
                txt_labels(8).Text = FixNull(ds.Tables(0).Rows(registro).Item("calefaccion8"))
                txt_labels(9).Text = FixNull(ds.Tables(0).Rows(registro).Item("calefaccion9"))
                txt_labels(10).Text = FixNull(ds.Tables(0).Rows(registro).Item("refrigeracion1"))
                txt_labels(11).Text = FixNull(ds.Tables(0).Rows(registro).Item("refrigeracion2"))
                txt_labels(12).Text = FixNull(ds.Tables(0).Rows(registro).Item("refrigeracion3"))
                txt_labels(13).Text = FixNull(ds.Tables(0).Rows(registro).Item("acs1"))
                txt_labels(14).Text = FixNull(ds.Tables(0).Rows(registro).Item("acs2"))
                txt_labels(15).Text = FixNull(ds.Tables(0).Rows(registro).Item("acs3"))
                txt_labels(16).Text = FixNull(ds.Tables(0).Rows(registro).Item("acs4"))

                ' Each option's panel is laid out with the total row count, so the layout can
                ' depend on how many options the table has.
                Select Case opcion
                    Case 1
                        ColocaLabelsPAnel_edif(Panel1_opcion1_edif, num_registros)
                    Case 2
                        ColocaLabelsPAnel_edif(Panel1_opcion2_edif, num_registros)
                    Case 3
                        ColocaLabelsPAnel_edif(Panel1_opcion3_edif, num_registros)

                End Select
            Else

                ReDim txt_labels(13)

                Me.Panel1_vivienda.Visible = True
                Me.Panel1_edificio.Visible = False

                Select Case opcion
                    Case 1
                        txt_labels = lbPanel1
                    Case 2
                        txt_labels = lbPanel2
                    Case 3
                        txt_labels = lbPanel3
                End Select
                txt_labels(0).Text = FixNull(ds.Tables(0).Rows(registro).Item("texto_compacidad"))
                txt_labels(1).Text = FixNull(ds.Tables(0).Rows(registro).Item("calefaccion1"))
                txt_labels(2).Text = FixNull(ds.Tables(0).Rows(registro).Item("calefaccion2"))
                txt_labels(3).Text = FixNull(ds.Tables(0).Rows(registro).Item("calefaccion3"))
                txt_labels(4).Text = FixNull(ds.Tables(0).Rows(registro).Item("calefaccion4"))
                txt_labels(5).Text = FixNull(ds.Tables(0).Rows(registro).Item("calefaccion5"))
                txt_labels(6).Text = FixNull(ds.Tables(0).Rows(registro).Item("calefaccion6"))
                txt_labels(7).Text = FixNull(ds.Tables(0).Rows(registro).Item("calefaccion7"))
                txt_labels(8).Text = FixNull(ds.Tables(0).Rows(registro).Item("refrigeracion1"))
                txt_labels(9).Text = FixNull(ds.Tables(0).Rows(registro).Item("refrigeracion2"))
                txt_labels(10).Text = FixNull(ds.Tables(0).Rows(registro).Item("refrigeracion3"))
                txt_labels(11).Text = FixNull(ds.Tables(0).Rows(registro).Item("acs1"))
                txt_labels(12).Text = FixNull(ds.Tables(0).Rows(registro).Item("acs2"))
                txt_labels(13).Text = FixNull(ds.Tables(0).Rows(registro).Item("acs3"))

                Select Case opcion
                    Case 1
                        ColocaLabelsPAnel_viv(Panel1_opcion1, num_registros)
                    Case 2
                        ColocaLabelsPAnel_viv(Panel1_opcion2, num_registros)
                    Case 3
                        ColocaLabelsPAnel_viv(Panel1_opcion3, num_registros)

                End Select

            End If

        Next registro

        ' Runs once after all rows are loaded. A type other than 0 or 1 still fills the vivienda
        ' labels in the loop but gets no zone caption, checks, combos or condition check here.
        Select Case tipo_edif

            Case 0
                Me.Label1_zona_vivienda.Text = texto_zona
                ColocaChecksViviendas()
                ColocaCombosViviendas()
                compruebaCondicion_vivienda()


            Case 1
                Me.Label1_zona_edificio.Text = texto_zona
                ColocaChecksEdificios()
                ColocaCombosEdificios()
                compruebaCondicion_edificio()

        End Select


    End Sub

    Private Sub lb_cierra_form_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lb_cierra_form.Click
        Me.Close()


    End Sub


    ''' <summary>
    ''' Writes "&lt;fichero&gt;.xml" under ruta_proyecto &amp; directorio and generates the RTF from
    ''' it with clase_xml. It then puts the rating image and, for ratings A and E, an arrow image
    ''' into "&lt;fichero&gt;_gen.rtf". Both fichero and directorio must already be set, as
    ''' Xerar_rtf does.
    ''' </summary>
    Private Sub montar_xml()

        Dim i As Integer
        Dim xml As String = ""
        Dim num_caracteristicas As Integer
        Dim imaxe As Image
        Dim imaxe_flecha_cal As Image
        Dim cal As String
        Dim lb_textos() As Label
        Dim clase_XML As clase_xml

        Dim fitxero As System.IO.StreamWriter

        ' The False argument overwrites any earlier XML of the same name, and the file is written
        ' as UTF-8 to match the declaration below.
        fitxero = New System.IO.StreamWriter(ruta_proyecto & directorio & "\" & fichero & ".xml", False, System.Text.Encoding.UTF8)

        clase_XML = New clase_xml(_conexionP, _conexionCat, ruta_proyecto, idioma, Nothing)

        xml = "<?xml version=""1.0"" encoding=""UTF-8"" ?>"

        ' The root <informe> is opened inside this string but closed by a separate WriteLine, so
        ' both writes must stay together.
        xml = xml & "<?xml-stylesheet href=""24-NBE_CT-79KG.xslt"" type=""text/xsl""?><informe>"


        ' An empty array means that when _opcion is not 1 to 3 there is no table section and no
        ' valor_tabla elements, yet the rest of the report is still written.
        ReDim lb_textos(-1)
        Select Case Tipo_edif

            Case 0
                'vivienda
                Select Case _opcion
                    Case 1
                        lb_textos = lbPanel1
                    Case 2
                        lb_textos = lbPanel2
                    Case 3
                        lb_textos = lbPanel3
                End Select

                If lb_textos.Length > 0 Then

                    ' Num_tabla picks which resource text goes in <tabla>: 1, 2, 4 and 6 use the
                    ' "g" text, 3 and 5 the "p" text. A table number of 0 adds no <tabla> element.
                    Select Case Num_tabla
                        Case 1, 2, 4, 6
                            'problema de acentos
                            xml += "<tabla>" & leer_arquivo_resx("EE_tabla_viv_g", Me.idiomaToInt(), "Textos_xml_LE", False) & "</tabla>"

                        Case 3, 5

                            xml += "<tabla>" & leer_arquivo_resx("EE_tabla_viv_p", Me.idiomaToInt(), "Textos_xml_LE", False) _
                            & "</tabla>"
                    End Select

                    ' Only checked rows are exported, and tag numbers start at 2. Combo index 0
                    ' becomes <tabla_proy2>, and index 3 becomes <tabla_proy5> even when indices 1
                    ' and 2 are unchecked, so the numbers can have gaps.
                    For i = 0 To combos_vivienda.Length - 1

                        ' checks_vivienda is indexed with the combos' bounds, so the two arrays
                        ' are expected to be parallel and at least as long.
                        If checks_vivienda(i).Checked Then
                            xml += "<tabla_proy" & _
                            CStr(i + 2) & ">" & pasar_texto_a_texto_xml_rtf(combos_vivienda(i).Text) & _
                            "</tabla_proy" & CStr(i + 2) & ">"
                        End If


                    Next

                End If

            Case 1

                Select Case _opcion
                    Case 1
                        lb_textos = lbPanel4
                    Case 2
                        lb_textos = lbPanel5
                    Case 3
                        lb_textos = lbPanel6
                End Select

                If lb_textos.Length > 0 Then

                    ' In the edificio case tables 1 to 4 use the "g" text and 5 and 6 the "p"
                    ' text, unlike the vivienda split above.
                    Select Case Num_tabla
                        Case 1, 2, 3, 4
                            'problema de acentos
                            xml += "<tabla>" & leer_arquivo_resx("EE_tabla_edif_g", Me.idiomaToInt(), "Textos_xml_LE", False) & "</tabla>"
                        Case 5, 6
                            xml += "<tabla>" & leer_arquivo_resx("EE_tabla_edif_p", Me.idiomaToInt(), "Textos_xml_LE", False) & "</tabla>"
                    End Select


                    For i = 0 To combos_edificio.Length - 1

                        If checks_edificio(i).Checked Then
                            xml += "<tabla_proy" & _
                            CStr(i + 2) & ">" & pasar_texto_a_texto_xml_rtf(combos_edificio(i).Text) & _
                            "</tabla_proy" & CStr(i + 2) & ">"
                        End If


                    Next


                End If

        End Select

        'rellenem valores panel

        xml = xml & xml_Panel00()

        ' Label values are numbered from 1 in array order. For example, lbPanel1's 14 vivienda
        ' labels give <valor_tabla1> for compactness through <valor_tabla14> for the last
        ' hot-water value.
        For i = 0 To lb_textos.Length - 1
            xml += "<valor_tabla" & _
            CStr(i + 1) & ">" & pasar_texto_a_texto_xml_rtf(lb_textos(i).Text) & _
            "</valor_tabla" & CStr(i + 1) & ">"

        Next


        'arquitecto
        If Not Me.Control_lista_axentes_arquitecto.Elementos Is Nothing Then
            ' Each listed agent becomes its own element holding name, a space and surnames; when
            ' the list is Nothing no element is written.
            num_caracteristicas = _
            Control_lista_axentes_arquitecto.Elementos.Length


            For i = 0 To num_caracteristicas - 1
                xml += "<arquitecto>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml( _
                Me.Control_lista_axentes_arquitecto.Elementos(i).axente.nombre & " " & _
                Me.Control_lista_axentes_arquitecto.Elementos(i).axente.apellidos) & "</arquitecto>"

            Next
        End If


        'promotores
        If Not Me.Control_lista_axentes_cliente.Elementos Is Nothing Then
            num_caracteristicas = _
            Control_lista_axentes_cliente.Elementos.Length

            For i = 0 To num_caracteristicas - 1
                xml += "<promotor>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml( _
                Me.Control_lista_axentes_cliente.Elementos(i).axente.nombre & " " & _
                Me.Control_lista_axentes_cliente.Elementos(i).axente.apellidos) & "</promotor>"

            Next
        End If

        xml += "<proyecto>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(_ProyectoNombre) & "</proyecto>"
        ' The four address parts are joined with ", " and escaped together as one string.
        xml += "<situacion>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(_ProyectoDireccion & ", " & _
        _ProyectoNumDireccion & ", " & _
        _ProyectoMunicipio & ", " & _
        _ProyectoProvincia) & "</situacion>"

        xml += "<poblacion>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(_ProyectoMunicipio) & "</poblacion>"


        xml += "<identificacion>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(_ProyectoDescripcion) & "</identificacion>"

        ' The climate zone, the tipo_vivienda text, the compactness text boxes, the rating, the
        ' validity, place and date text and the height type are appended without the per-field
        ' escaping used elsewhere.
        xml += "<zona_climatica>" & _ZonaClimatica & "</zona_climatica>"

        xml += "<localidad>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(_ProyectoMunicipio) & "</localidad>"

        ' The building type's display name comes from the catalogue; an unknown id gives an empty
        ' element.
        xml += "<tipo_vivienda>" & NomeTipoVivienda(CInt(_ProyectoTipoEdificio)) & "</tipo_vivienda>"

        xml += "<volumen>" & Me.tb_volumen_compacidad.Text & "</volumen>"
        xml += "<superficie>" & Me.tb_superficie_compacidad.Text & "</superficie>"
        xml += "<compacidad>" & Me.tb_compacidad.Text & "</compacidad>"
        xml += "<calificacion>" & _calificacion & "</calificacion>"
        xml += "<fecha_validez>" & Me.tb_etiqueta_eficiencia_validez.Text & "</fecha_validez>"
        xml += "<lugar_fecha>" & Me.lb_etiqueta_eficiencia_lugar_fecha.Text & "</lugar_fecha>"
        xml += "<altura_poblacion>" & _ProyectoTipoAltura.ToString & "</altura_poblacion>"
        ' The accent conversion runs over the whole XML text, tags included, just before it is
        ' written.
        xml = pasar_texto_a_texto_xml_rtf_acentos(xml)

        fitxero.WriteLine(xml)
        fitxero.WriteLine("</informe>")
        fitxero.Close()
        ' gen_rtf is called only after the writer is closed, so it reads a finished XML file.
        clase_XML.gen_rtf(fichero, directorio, True, True, False, False, False, False, "", True)

        'ponemos la imagen con la calificacion energetica


        cal = Calificacion

        ' Only A and E load an arrow image. For other ratings, and for any rating not in A to G,
        ' the unset image variables stay Nothing when passed on.
        Select Case cal
            Case "A"
                imaxe = Cargar_Imaxe_Dun_Recurso_Incrustado("calificacionA.PNG")

                imaxe_flecha_cal = Cargar_Imaxe_Dun_Recurso_Incrustado("calificacionA_flecha.PNG")

            Case "B"
                imaxe = Cargar_Imaxe_Dun_Recurso_Incrustado("calificacionB.PNG")
            Case "C"
                imaxe = Cargar_Imaxe_Dun_Recurso_Incrustado("calificacionC.PNG")
            Case "D"
                imaxe = Cargar_Imaxe_Dun_Recurso_Incrustado("calificacionD.PNG")
            Case "E"

                imaxe = Cargar_Imaxe_Dun_Recurso_Incrustado("calificacionE.PNG")
                imaxe_flecha_cal = Cargar_Imaxe_Dun_Recurso_Incrustado("calificacionE_flecha.PNG")
            Case "F"
                imaxe = Cargar_Imaxe_Dun_Recurso_Incrustado("calificacionF.PNG")
            Case "G"
                imaxe = Cargar_Imaxe_Dun_Recurso_Incrustado("calificacionG.PNG")
        End Select

        ' Both images go into the same "<fichero>_gen.rtf" that Xerar_rtf later opens in the
        ' viewer, each at its own bookmark.
        Insertar_Imagen_en_etiqueta_recurso_incrustado(ruta_proyecto & directorio & "\" & fichero & "_gen.rtf", "mem_imagen_etiqueta_mem", imaxe, True)
        Insertar_Imagen_en_etiqueta_recurso_incrustado(ruta_proyecto & directorio & "\" & fichero & "_gen.rtf", "mem_imagen_flecha_mem", imaxe_flecha_cal, False)

    End Sub

    ''' <summary>
    ''' Any exception while getting or decoding the resource yields Nothing instead of propagating,
    ''' so callers must accept a missing image.
    ''' </summary>
    Public Shared Function Cargar_Imaxe_Dun_Recurso_Incrustado(ByVal nome_imaxe As String) As Image
        Try
            Return Image.FromStream(Get_Stream_Recurso_Incrustado(nome_imaxe))
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Manifest names carry a namespace prefix, so the file name is matched as a suffix and the
    ''' first match wins. The match is case-sensitive, so "calificacionA.PNG" does not match a
    ''' resource ending in ".png".
    ''' </summary>
    Public Shared Function Get_Stream_Recurso_Incrustado(ByVal nome_recurso As String) As System.IO.Stream
        Dim oAssembly As System.Reflection.Assembly = System.Reflection.Assembly.GetExecutingAssembly()
        Dim lstResourceNames As String() = oAssembly.GetManifestResourceNames()

        Dim i As Integer
        Dim nome_camiño As String = ""

        If Not lstResourceNames Is Nothing Then
            For i = 0 To lstResourceNames.Length - 1
                If lstResourceNames(i).EndsWith(nome_recurso) Then
                    nome_camiño = lstResourceNames(i)
                    Exit For
                End If
            Next

        End If

        ' An exception from the stream lookup yields Nothing rather than propagating.
        Try
            Return oAssembly.GetManifestResourceStream(nome_camiño)
        Catch ex As Exception
            Return Nothing
        End Try

    End Function

    ''' <summary>
    ''' Inserts a separate RTF table into the generated document at the
    ''' "mem_EE_tabla_certificacion_mem" bookmark, using the hidden TextControl.
    ''' </summary>
    Private Sub introduce_tabla()
        Dim textos_rtf(1) As String
        Dim nome_marcadores_texto(0) As String

        ' The target is rebuilt from the catalogue's file name for this form and language, not
        ' from the fichero field, and has the "_gen.rtf" suffix.
        textos_rtf(0) = ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & funciones.funciones.get_fichero_rtf((Me.Id_Form), Me.idiomaToInt(), _conexionCat, "documentos") & "_gen.rtf"

        ' The source RTF is resolved against the process's current directory plus directorio, and
        ' "_gal" is added when the language index is 1.
        textos_rtf(1) = System.IO.Directory.GetCurrentDirectory.ToString & directorio & System.IO.Path.DirectorySeparatorChar & "EE_tabla_viv_g" & If(idiomaToInt() = 1, "_gal", "") & ".rtf"

        nome_marcadores_texto(0) = "mem_EE_tabla_certificacion_mem"
        funciones.funciones.Insertar_textos_TXTextControl(nome_marcadores_texto, textos_rtf, textos_rtf(0), TextControl_08_invisible.TextControl, "_gen.rtf")

    End Sub

    ''' <summary>
    ''' Returns the nombre of the first matching row, or an empty string when the query reports an
    ''' error or finds no row.
    ''' </summary>
    Private Function NomeTipoVivienda(ByVal iTipo As Integer) As String
        Dim ds As DataSet
        Dim error_codigo As String
        Dim sql As String
        Dim retorno As String = ""
        acceso_bd.conexion = _conexionCat
        sql = "SELECT * FROM Tipo_edificacion where id=" & iTipo

        ds = acceso_bd.ejecuta_consulta(sql, error_codigo)

        If error_codigo = "" Then
            If ds.Tables(0).Rows.Count > 0 Then
                retorno = ds.Tables(0).Rows(0).Item("nombre")

            End If
        End If

        Return retorno
    End Function

    Private Sub btn_Visualizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Visualizar.Click

        CreaRTF(True)
    End Sub

    Private Sub CreaRTF(ByVal visualiza As Boolean)
        ' Both names come from the catalogue for this form's id and the current language, under
        ' "documentos".
        fichero = funciones.funciones.get_fichero_rtf(Me.Id_Form, Me.idiomaToInt(), _conexionCat, "documentos")
        directorio = funciones.funciones.get_directorio_rtf(Me.Id_Form, Me.idiomaToInt(), _conexionCat, "documentos")

        Xerar_rtf((fichero), (directorio), visualiza)
    End Sub

    ''' <summary>
    ''' Shows the panel with the given Name, searching only the first PasosTotales entries. If that
    ''' count exceeds the array length, or no name matches, the call does nothing. When names
    ''' repeat, the last match wins.
    ''' </summary>
    Public Sub Ir_ao_panel(ByVal nome_panel As String)
        Dim i As Integer
        Dim num_paneles_visibles As Integer
        Dim pos_temp As Integer

        num_paneles_visibles = progressCaracteristicas.PasosTotales

        If paneles Is Nothing Then Exit Sub

        pos_temp = -1

        If num_paneles_visibles > paneles.Length Then Exit Sub


        For i = 0 To num_paneles_visibles - 1
            If Not paneles(i) Is Nothing Then
                If paneles(i).Name = nome_panel Then
                    pos_temp = i
                End If
            End If
        Next

        If pos_temp <= -1 Then Exit Sub

        panel_actual = pos_temp
        ' Other panels are not hidden; the chosen one is brought to the front.
        Me.paneles(panel_actual).Visible = True
        Me.paneles(panel_actual).BringToFront()
        ' The progress position is 1-based, so panel index 2 shows as step 3.
        progressCaracteristicas.PosicionActual = panel_actual + 1


        comprobar_lb_siguiente_y_anterior()


    End Sub

    ''' <summary>
    ''' The first link on each of the three overview panels leads to section 1; the next two
    ''' handlers do the same for sections 2 and 3.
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


    ''' <summary>
    ''' The fields are set first because montar_xml and the viewer path read fichero and directorio.
    ''' montar_xml runs before introduce_tabla so the generated RTF exists before the table is
    ''' inserted.
    ''' </summary>
    Private Sub Xerar_rtf(ByVal fich As String, ByVal dir As String, ByVal visualiza As Boolean)
        fichero = fich
        directorio = dir
        montar_xml()
        introduce_tabla()
        If visualiza Then
            ' Any earlier viewer is closed and replaced, so only one viewer from this form stays
            ' open, as a child of the same MDI parent.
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
