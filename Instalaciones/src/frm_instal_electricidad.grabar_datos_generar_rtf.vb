' This partial form class edits fifteen conductor items, the form's panels and a free text, saves
' them, and builds an XML report that is turned into an RTF document. All saving goes through
' grabar_datos: the text control, the static panel values, the dynamic panels, the loose text
' boxes, then the conductor table, then generar_rtf. Only after all of that does it clear
' modificado. The modificado flag is shared state: change handlers and the two mode radios set it,
' and Closing reads it to decide whether to save. Radio_01_texto selects a template-based
' free-text document, and Radio_01_asistencia builds the XML from the panels.
Imports Tipos_de_datos
Imports Mapas.Mapa_Json.CJson
Imports Mapas.Mapa_Json
Imports funciones.funciones

Partial Public Class frm_instal_electricidad
    Inherits formulario_resx.form_resx

    '---------- PROCEDIMIENTOS PRIVADOS DE CARGA DE DATOS ------------
    Private Sub carga_lista(ByVal tabla As String)
        ' Each method here assigns the connection to the shared acceso_bd before using it. Only
        ' the first row is read: item 01 takes the Acometida columns, items 02 and 03 take the two
        ' Der_ columns, and items 04 to 15 take c1 to c12.
        acceso_bd.conexion = Me.oConn_P
        Dim consulta1 As String = "SELECT * FROM " & tabla
        Dim dr1 As DataSet = acceso_bd.ejecuta_consulta(consulta1, error_txt)

        ' Cargando_datos is raised on all fifteen items before any property is assigned and
        ' lowered afterwards, whatever the query result. If an item is added, it must be added to
        ' both lists.
        Ctrl_seccion_item_01.Cargando_datos = True
        Ctrl_seccion_item_02.Cargando_datos = True
        Ctrl_seccion_item_03.Cargando_datos = True
        Ctrl_seccion_item_04.Cargando_datos = True
        Ctrl_seccion_item_05.Cargando_datos = True
        Ctrl_seccion_item_06.Cargando_datos = True
        Ctrl_seccion_item_07.Cargando_datos = True
        Ctrl_seccion_item_08.Cargando_datos = True
        Ctrl_seccion_item_09.Cargando_datos = True
        Ctrl_seccion_item_10.Cargando_datos = True
        Ctrl_seccion_item_11.Cargando_datos = True
        Ctrl_seccion_item_12.Cargando_datos = True
        Ctrl_seccion_item_13.Cargando_datos = True
        Ctrl_seccion_item_14.Cargando_datos = True
        Ctrl_seccion_item_15.Cargando_datos = True

        ' On a query error or an empty table nothing is assigned, so every item keeps the value it
        ' already had.
        If error_txt = "" Then
            If dr1.Tables(0).Rows.Count > 0 Then
                Ctrl_seccion_item_01.Tipo_de_conductor = FixNull(dr1.Tables(0).Rows(0)("Acometida_con"))
                Ctrl_seccion_item_02.Tipo_de_conductor = FixNull(dr1.Tables(0).Rows(0)("Der_empotrada_bajo_tubo_con"))
                Ctrl_seccion_item_03.Tipo_de_conductor = FixNull(dr1.Tables(0).Rows(0)("Der_enterrada_bajo_tubo_con"))
                Ctrl_seccion_item_04.Tipo_de_conductor = FixNull(dr1.Tables(0).Rows(0)("c1_con"))
                Ctrl_seccion_item_05.Tipo_de_conductor = FixNull(dr1.Tables(0).Rows(0)("c2_con"))
                Ctrl_seccion_item_06.Tipo_de_conductor = FixNull(dr1.Tables(0).Rows(0)("c3_con"))
                Ctrl_seccion_item_07.Tipo_de_conductor = FixNull(dr1.Tables(0).Rows(0)("c4_con"))
                Ctrl_seccion_item_08.Tipo_de_conductor = FixNull(dr1.Tables(0).Rows(0)("c5_con"))
                Ctrl_seccion_item_09.Tipo_de_conductor = FixNull(dr1.Tables(0).Rows(0)("c6_con"))
                Ctrl_seccion_item_10.Tipo_de_conductor = FixNull(dr1.Tables(0).Rows(0)("c7_con"))
                Ctrl_seccion_item_11.Tipo_de_conductor = FixNull(dr1.Tables(0).Rows(0)("c8_con"))
                Ctrl_seccion_item_12.Tipo_de_conductor = FixNull(dr1.Tables(0).Rows(0)("c9_con"))
                Ctrl_seccion_item_13.Tipo_de_conductor = FixNull(dr1.Tables(0).Rows(0)("c10_con"))
                Ctrl_seccion_item_14.Tipo_de_conductor = FixNull(dr1.Tables(0).Rows(0)("c11_con"))
                Ctrl_seccion_item_15.Tipo_de_conductor = FixNull(dr1.Tables(0).Rows(0)("c12_con"))

                Ctrl_seccion_item_01.Seccion = FixNull(dr1.Tables(0).Rows(0)("Acometida_sec"))
                Ctrl_seccion_item_02.Seccion = FixNull(dr1.Tables(0).Rows(0)("Der_empotrada_bajo_tubo_sec"))
                Ctrl_seccion_item_03.Seccion = FixNull(dr1.Tables(0).Rows(0)("Der_enterrada_bajo_tubo_sec"))
                Ctrl_seccion_item_04.Seccion = FixNull(dr1.Tables(0).Rows(0)("c1_sec"))
                Ctrl_seccion_item_05.Seccion = FixNull(dr1.Tables(0).Rows(0)("c2_sec"))
                Ctrl_seccion_item_06.Seccion = FixNull(dr1.Tables(0).Rows(0)("c3_sec"))
                Ctrl_seccion_item_07.Seccion = FixNull(dr1.Tables(0).Rows(0)("c4_sec"))
                Ctrl_seccion_item_08.Seccion = FixNull(dr1.Tables(0).Rows(0)("c5_sec"))
                Ctrl_seccion_item_09.Seccion = FixNull(dr1.Tables(0).Rows(0)("c6_sec"))
                Ctrl_seccion_item_10.Seccion = FixNull(dr1.Tables(0).Rows(0)("c7_sec"))
                Ctrl_seccion_item_11.Seccion = FixNull(dr1.Tables(0).Rows(0)("c8_sec"))
                Ctrl_seccion_item_12.Seccion = FixNull(dr1.Tables(0).Rows(0)("c9_sec"))
                Ctrl_seccion_item_13.Seccion = FixNull(dr1.Tables(0).Rows(0)("c10_sec"))
                Ctrl_seccion_item_14.Seccion = FixNull(dr1.Tables(0).Rows(0)("c11_sec"))
                Ctrl_seccion_item_15.Seccion = FixNull(dr1.Tables(0).Rows(0)("c12_sec"))
            End If
        End If

        Ctrl_seccion_item_01.Cargando_datos = False
        Ctrl_seccion_item_02.Cargando_datos = False
        Ctrl_seccion_item_03.Cargando_datos = False
        Ctrl_seccion_item_04.Cargando_datos = False
        Ctrl_seccion_item_05.Cargando_datos = False
        Ctrl_seccion_item_06.Cargando_datos = False
        Ctrl_seccion_item_07.Cargando_datos = False
        Ctrl_seccion_item_08.Cargando_datos = False
        Ctrl_seccion_item_09.Cargando_datos = False
        Ctrl_seccion_item_10.Cargando_datos = False
        Ctrl_seccion_item_11.Cargando_datos = False
        Ctrl_seccion_item_12.Cargando_datos = False
        Ctrl_seccion_item_13.Cargando_datos = False
        Ctrl_seccion_item_14.Cargando_datos = False
        Ctrl_seccion_item_15.Cargando_datos = False
    End Sub
    ''' <summary>
    ''' Doubles every double-quote so the value can sit inside a double-quoted literal. For example,
    ''' 2"x becomes 2""x.
    ''' </summary>
    Private Function texto_sql(ByVal valor As String) As String
        Return Replace(valor, Chr(34), Chr(34) & Chr(34))
    End Function
    Private Sub grabar_tabla(ByVal tabla As String)
        Dim consulta1 As String
        Dim valores As String = ""

        ' Every row is deleted before one new row is inserted, so the table holds a single row,
        ' which is the row carga_lista reads back. error_txt ends up holding the insert's result,
        ' which replaces the delete's result.
        borra_lista_bd(tabla)
        ' Thirty values are built here: the fifteen conductor types first, then the fifteen
        ' sections. Each is quoted and followed by a comma except the last.
        valores = valores & Chr(34) & texto_sql(Ctrl_seccion_item_01.Tipo_de_conductor) & Chr(34) & ", "
        valores = valores & Chr(34) & texto_sql(Ctrl_seccion_item_02.Tipo_de_conductor) & Chr(34) & ", "
        valores = valores & Chr(34) & texto_sql(Ctrl_seccion_item_03.Tipo_de_conductor) & Chr(34) & ", "
        valores = valores & Chr(34) & texto_sql(Ctrl_seccion_item_04.Tipo_de_conductor) & Chr(34) & ", "
        valores = valores & Chr(34) & texto_sql(Ctrl_seccion_item_05.Tipo_de_conductor) & Chr(34) & ", "
        valores = valores & Chr(34) & texto_sql(Ctrl_seccion_item_06.Tipo_de_conductor) & Chr(34) & ", "
        valores = valores & Chr(34) & texto_sql(Ctrl_seccion_item_07.Tipo_de_conductor) & Chr(34) & ", "
        valores = valores & Chr(34) & texto_sql(Ctrl_seccion_item_08.Tipo_de_conductor) & Chr(34) & ", "
        valores = valores & Chr(34) & texto_sql(Ctrl_seccion_item_09.Tipo_de_conductor) & Chr(34) & ", "
        valores = valores & Chr(34) & texto_sql(Ctrl_seccion_item_10.Tipo_de_conductor) & Chr(34) & ", "
        valores = valores & Chr(34) & texto_sql(Ctrl_seccion_item_11.Tipo_de_conductor) & Chr(34) & ", "
        valores = valores & Chr(34) & texto_sql(Ctrl_seccion_item_12.Tipo_de_conductor) & Chr(34) & ", "
        valores = valores & Chr(34) & texto_sql(Ctrl_seccion_item_13.Tipo_de_conductor) & Chr(34) & ", "
        valores = valores & Chr(34) & texto_sql(Ctrl_seccion_item_14.Tipo_de_conductor) & Chr(34) & ", "
        valores = valores & Chr(34) & texto_sql(Ctrl_seccion_item_15.Tipo_de_conductor) & Chr(34) & ", "

        valores = valores & Chr(34) & texto_sql(Ctrl_seccion_item_01.Seccion) & Chr(34) & ", "
        valores = valores & Chr(34) & texto_sql(Ctrl_seccion_item_02.Seccion) & Chr(34) & ", "
        valores = valores & Chr(34) & texto_sql(Ctrl_seccion_item_03.Seccion) & Chr(34) & ", "
        valores = valores & Chr(34) & texto_sql(Ctrl_seccion_item_04.Seccion) & Chr(34) & ", "
        valores = valores & Chr(34) & texto_sql(Ctrl_seccion_item_05.Seccion) & Chr(34) & ", "
        valores = valores & Chr(34) & texto_sql(Ctrl_seccion_item_06.Seccion) & Chr(34) & ", "
        valores = valores & Chr(34) & texto_sql(Ctrl_seccion_item_07.Seccion) & Chr(34) & ", "
        valores = valores & Chr(34) & texto_sql(Ctrl_seccion_item_08.Seccion) & Chr(34) & ", "
        valores = valores & Chr(34) & texto_sql(Ctrl_seccion_item_09.Seccion) & Chr(34) & ", "
        valores = valores & Chr(34) & texto_sql(Ctrl_seccion_item_10.Seccion) & Chr(34) & ", "
        valores = valores & Chr(34) & texto_sql(Ctrl_seccion_item_11.Seccion) & Chr(34) & ", "
        valores = valores & Chr(34) & texto_sql(Ctrl_seccion_item_12.Seccion) & Chr(34) & ", "
        valores = valores & Chr(34) & texto_sql(Ctrl_seccion_item_13.Seccion) & Chr(34) & ", "
        valores = valores & Chr(34) & texto_sql(Ctrl_seccion_item_14.Seccion) & Chr(34) & ", "
        valores = valores & Chr(34) & texto_sql(Ctrl_seccion_item_15.Seccion) & Chr(34)

        ' The column list must match the value order one for one. Item 01 maps to Acometida, 02
        ' and 03 to the Der_ columns, and 04 to 15 to c1 to c12, first for _con and then for _sec.
        consulta1 = "INSERT INTO " & tabla & " (Acometida_con,Der_empotrada_bajo_tubo_con,Der_enterrada_bajo_tubo_con,"
        consulta1 = consulta1 & "c1_con,c2_con,c3_con,c4_con,c5_con,c6_con,c7_con,c8_con,c9_con,c10_con,c11_con,c12_con,"

        consulta1 = consulta1 & "Acometida_sec,Der_empotrada_bajo_tubo_sec,Der_enterrada_bajo_tubo_sec,"
        consulta1 = consulta1 & "c1_sec,c2_sec,c3_sec,c4_sec,c5_sec,c6_sec,c7_sec,c8_sec,c9_sec,c10_sec,c11_sec,c12_sec) VALUES (" & valores & ")"

        Me.almacena_lista_bd(consulta1)
    End Sub
    ''' <summary>
    ''' The result of ejecuta_actualizacion replaces the form's error_txt, so after a sequence of
    ''' calls only the last result remains.
    ''' </summary>
    Private Sub almacena_lista_bd(ByVal consulta As String)
        acceso_bd.conexion = Me.oConn_P
        Dim consulta1 As String = consulta
        error_txt = acceso_bd.ejecuta_actualizacion(consulta1)
    End Sub
    Private Sub borra_lista_bd(ByVal tabla As String)
        acceso_bd.conexion = Me.oConn_P
        Dim consulta As String = "delete from " & tabla
        error_txt = acceso_bd.ejecuta_actualizacion(consulta)
    End Sub
    ''' <summary>
    ''' GetXml wraps the rows in the DataSet's default root element. All three forms of that wrapper
    ''' are removed, including the self-closing one for an empty set, so the fragment can be
    ''' embedded under the informe root.
    ''' </summary>
    Private Function xml_tabla(ByVal tabla As String, ByVal nombre As String) As String
        acceso_bd.conexion = Me.oConn_P
        Dim consulta As String = " Select * from " & tabla

        Dim dr As DataSet = acceso_bd.ejecuta_consulta(consulta, error_txt)

        Dim aux As String


        aux = dr.GetXml
        aux = aux.Replace("<NewDataSet>", "")
        aux = aux.Replace("</NewDataSet>", "")
        aux = aux.Replace("<NewDataSet/>", "")
        Return aux

    End Function
    ' ------------ PROCEDIMIENTOS PRIVADOS  DE LA FUNCIONALIDAD --------------
    Private Sub WinButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WinButton1.Click
        ' Saves everything, records state 1, and then notifies listeners through evento_imagen
        ' with "electricidad" and 1.
        grabar_datos()
        grabar_estado()
        RaiseEvent evento_imagen("electricidad", 1)
    End Sub
    Private Sub generar_rtf()
        Dim ruta_padre As String
        Dim aux_nombre_fichero As String  'OJO
        Dim ruta_directorio As String
        Dim nombre_xml_documento As String


        ' The file name and directory are looked up through the catalog connection by form id and
        ' language. The RTF viewer looks them up the same way.
        aux_nombre_fichero = funciones.funciones.get_fichero_rtf(ID_FORM, idiomaToInt, Me.oConn_Cat, "documentos")
        ruta_directorio = funciones.funciones.get_directorio_rtf(ID_FORM, idiomaToInt, Me.oConn_Cat, "documentos")

        Dim xml_aux As New funciones.clase_xml(Me.oConn_P, Me.oConn_Cat, ruta_proyecto, Me.idioma, Nothing)


        Dim nombre_txControl As String
        Dim cadena_buscada() As String
        Dim cadena_reemplazo() As String

        ' In text mode the catalog file name is kept in ruta_padre, and the output is written
        ' under the Plantilla name instead. Only a title element goes into the XML. Near the end
        ' of the method the generated file is moved back to the catalog name.
        If Radio_01_texto.Checked Then
            ruta_padre = aux_nombre_fichero

            aux_nombre_fichero = Plantilla

            nombre_xml_documento &= "<titulo_rtf>" & pasar_texto_a_texto_xml_rtf(Me.mostrar_mensaje("titulo_electricidade", False, MsgBoxStyle.Information, "")) & "</titulo_rtf>"

        ElseIf Radio_01_asistencia.Checked Then
            ' In assisted mode the fragments are appended in a fixed order: each dynamic panel,
            ' each loose text box, the conductors, then the project location and the promoters.
            For i As Integer = 0 To paneles_control.Length - 1
                nombre_xml_documento &= xml_aux.xml_panel(paneles_control(i).panel, paneles_control(i).tabla)
            Next i
            For i As Integer = 0 To tex_box_no_generados.Length - 1
                Dim nombre_control As String = tex_box_no_generados(i).nombre
                Dim valor As String = tex_box_no_generados(i).textbox.Text
                nombre_xml_documento &= xml_valores(nombre_control, valor)
            Next i


            nombre_xml_documento &= xml_conductores()

            nombre_xml_documento &= "<ubicacion_proyecto>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Me.ubicacion) & "</ubicacion_proyecto>" & _
                                     "<promotor_proyecto>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(cargar_promotores()) & "</promotor_proyecto>"
        End If

        Dim oWrite As IO.StreamWriter

        ' The XML file is overwritten (append is False) in UTF-8. ruta_proyecto and
        ' ruta_directorio are joined with no separator between them, so one of the two has to
        ' supply it.
        oWrite = New System.IO.StreamWriter(ruta_proyecto & ruta_directorio & "\" & aux_nombre_fichero & ".xml", False, System.Text.Encoding.UTF8)

        oWrite.WriteLine("<?xml version=""1.0"" encoding=""UTF-8"" ?>")
        ' The stylesheet is referenced by the same base name with an .xslt extension, relative to
        ' the XML file's folder.
        oWrite.WriteLine("      <?xml-stylesheet href=""" & aux_nombre_fichero & ".xslt"" type=""text/xsl""?>")
        oWrite.WriteLine(" <informe> ")

        ' The accent conversion runs once on the whole assembled body, so it covers the title and
        ' every panel fragment alike.
        nombre_xml_documento = funciones.funciones.pasar_texto_a_texto_xml_rtf_acentos(nombre_xml_documento)

        oWrite.WriteLine(nombre_xml_documento)

        oWrite.WriteLine(" </informe> ")
        ' Closing the writer flushes the file, so the XML is complete on disk before gen_rtf runs.
        oWrite.Close()
        '1º generar los ficheros rtf
        xml_aux.gen_rtf(aux_nombre_fichero, ruta_directorio, True, False, False, False, False, False, "", True)

        Dim funcion As New funciones.funciones

        ' Six paired entries, indices 0 to 5. Each bracket is matched at three escape depths, all
        ' mapped to the bare character. For example, &amp;amp;lt; and &lt; both become <.
        ReDim cadena_buscada(5)
        ReDim cadena_reemplazo(5)
        cadena_buscada(0) = "&amp;amp;lt;"
        cadena_reemplazo(0) = "<"
        cadena_buscada(1) = "&amp;lt;"
        cadena_reemplazo(1) = "<"
        cadena_buscada(2) = "&lt;"
        cadena_reemplazo(2) = "<"
        cadena_buscada(3) = "&amp;amp;gt;"
        cadena_reemplazo(3) = ">"
        cadena_buscada(4) = "&amp;gt;"
        cadena_reemplazo(4) = ">"
        cadena_buscada(5) = "&gt;"
        cadena_reemplazo(5) = ">"

        ' The symbol replacement runs only when the _gen.rtf output exists. If it doesn't, this
        ' step is skipped without any message.
        If IO.File.Exists(ruta_proyecto & ruta_directorio & "\" & aux_nombre_fichero & "_gen.rtf") Then
            funciones.funciones.reemplaza_simbolo_rtf(ruta_proyecto & ruta_directorio & "\" & aux_nombre_fichero & "_gen.rtf", cadena_buscada, cadena_reemplazo)
        End If

        If Radio_01_texto.Checked Then
            Dim fichero_bueno As String
            Dim fichero_malo As String
            ' NombreDocumento has no extension; the "_gen.rtf" suffix is passed separately. The
            ' content of TextControl_011 is inserted under the name mem_texto_rtf_mem, and the
            ' invisible text control does the work.
            Dim NombreDocumento As String = ruta_proyecto & ruta_directorio & IO.Path.DirectorySeparatorChar & aux_nombre_fichero
            Dim nombres_controles_string(0) As String
            Dim controles_textos_acuerdo(0) As controles.TextControl_01

            ' For example, with a catalog name A and a template name T, the file T_gen.rtf
            ' produced above is moved to A_gen.rtf.
            fichero_bueno = ruta_proyecto & ruta_directorio & IO.Path.DirectorySeparatorChar & ruta_padre & "_gen.rtf"
            fichero_malo = ruta_proyecto & ruta_directorio & IO.Path.DirectorySeparatorChar & aux_nombre_fichero & "_gen.rtf"

            nombres_controles_string(0) = "mem_texto_rtf_mem"
            controles_textos_acuerdo(0) = Me.TextControl_011

            Insertar_textos_TXTextControl(nombres_controles_string, controles_textos_acuerdo, _
                                                   NombreDocumento, Me.TextControl_08_invisible.TextControl, "_gen.rtf")
            ' File.Move throws when the destination exists, so any previous output is deleted
            ' first. Either failure is shown to the user. If the move fails, the result stays
            ' under the template name.
            If IO.File.Exists(fichero_bueno) Then
                Try
                    IO.File.Delete(fichero_bueno)
                Catch ex As Exception
                    mostrar_mensaje(ex.Message, MsgBoxStyle.Exclamation)
                    Exit Sub
                End Try
            End If
            Try
                IO.File.Move(fichero_malo, fichero_bueno)
            Catch ex As Exception
                mostrar_mensaje(ex.Message, MsgBoxStyle.Exclamation)
            End Try
            aux_nombre_fichero = ruta_padre

        End If

    End Sub
    ''' <summary>
    ''' Uses its own data-access object and a local error_txt, so the form's error_txt and the
    ''' shared acceso_bd connection are left untouched. Returns an empty string on a query error or
    ''' when there are no rows.
    ''' </summary>
    Private Function cargar_promotores() As String
        Dim acceso_aux As New Acceso_datos.Acceso_datos
        Dim dr As DataSet
        Dim error_txt As String
        Dim consulta As String
        Dim resultado As String
        consulta = "SELECT * FROM Datos_Agentes WHERE id_tipo = 4"
        resultado = ""
        acceso_aux.conexion = Me.oConn_P
        dr = acceso_aux.ejecuta_consulta(consulta, error_txt)

        If error_txt = "" Then
            Dim cantidad As Integer = dr.Tables(0).Rows.Count
            If cantidad > 0 Then
                Dim salto As String

                salto = " "

                ' Each name is "nombre apellido". A comma follows every name except the last two,
                ' message 171 goes between the last two, and nothing follows the last. With three
                ' rows: i=0 gives ", ", i=1 gives " msg ", and i=2 gives "". With one row, 0 < 0
                ' is false, so no separator is added.
                For i As Integer = 0 To cantidad - 1
                    If i < cantidad - 2 Then
                        salto = ", "
                    ElseIf i < cantidad - 1 Then
                        salto = " " & mostrar_mensaje(171, False, MsgBoxStyle.Information, "") & " "
                    Else
                        salto = ""
                    End If
                    resultado &= dr.Tables(0).Rows(i).Item("nombre") & " " & dr.Tables(0).Rows(i).Item("apellido") & salto
                Next i
            End If

        End If
        Return resultado
    End Function
    ''' <summary>
    ''' This method has no Handles clause and is reached through lb_cierra_form_Click. Closing the
    ''' form raises Closing, which saves first if modificado is set.
    ''' </summary>
    Private Sub WinImageButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub
    Private Sub grabar_datos()
        Dim aux_Text_box_no_gen() As controles.TextControl_01
        ReDim aux_Text_box_no_gen(0)
        aux_Text_box_no_gen(0) = Me.TextControl_011
        ' The text control's content is saved under ruta_proyecto, in 07 BD, then Textos, in a
        ' file named after the form.
        funciones.funciones.Gardar_TextControis(aux_Text_box_no_gen, ruta_proyecto & System.IO.Path.DirectorySeparatorChar & "07 BD" & System.IO.Path.DirectorySeparatorChar & "Textos" & System.IO.Path.DirectorySeparatorChar & Me.Name)

        ' Static panel values go to the table whose name is the form name plus "_controis".
        funciones.Clase_paneis_estaticos.Gardar_valores_na_taboa_dun_formulario(Me, Me.oConn_P, Me.Name & "_controis")

        For i As Integer = 0 To paneles_control.Length - 1
            panel_din.salva_paneles(paneles_control(i).panel, paneles_control(i).tabla)
        Next i

        For i As Integer = 0 To tex_box_no_generados.Length - 1
            Dim nombre_control As String = tex_box_no_generados(i).nombre
            Dim valor As String = tex_box_no_generados(i).textbox.Text
            grabar_valor(nombre_control, valor, tex_box_no_generados(i).tabla)
        Next i

        ' The conductor table is written before the RTF is regenerated, so every save also
        ' rebuilds the document.
        grabar_tabla("Ins_Ele_Con_Sec_Tab")
        '2--> generar los ficheros rtf
        Me.generar_rtf()

        ' The flag is cleared only after every step has returned. If an exception escapes an
        ' earlier step, the form stays marked as modified.
        Me.modificado = False
    End Sub
    ''' <summary>
    ''' Same save as WinButton1_Click, but it records state 2 instead of 1.
    ''' </summary>
    Private Sub WinButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WinButton3.Click
        grabar_datos()
        grabar_estado_finalizar()
    End Sub
    ''' <summary>
    ''' Walks the panel's controls recursively and attaches cambia_algo to text and checked changes.
    ''' Types are matched by their lowercased full name, so only the listed types are wired. This
    ''' method also descends into controles.transpanel and controles.groupb and wires
    ''' controles.control_radio_flat, which eventos_groupbox does not. Calling it twice attaches the
    ''' handlers twice; each handler only sets the flag, so the effect is the same.
    ''' </summary>
    Private Sub eventos_paneles(ByVal panel As Control)
        Dim radio As System.Windows.Forms.RadioButton
        Dim check As CheckBox
        For Each aux_control As Control In panel.Controls
            Select Case LCase(aux_control.GetType.ToString)
                Case "system.windows.forms.groupbox"
                    eventos_groupbox(aux_control)
                Case "system.windows.forms.panel", "controles.transpanel", "controles.groupb"
                    eventos_paneles(aux_control)
                Case "system.windows.forms.textbox"
                    AddHandler aux_control.TextChanged, AddressOf cambia_algo
                Case "system.windows.forms.radiobutton", "controles.control_radio_flat"
                    radio = CType(aux_control, System.Windows.Forms.RadioButton)
                    AddHandler radio.CheckedChanged, AddressOf cambia_algo
                Case "system.windows.forms.checkbox"
                    check = CType(aux_control, System.Windows.Forms.CheckBox)
                    AddHandler check.CheckedChanged, AddressOf cambia_algo
            End Select
        Next
    End Sub
    ''' <summary>
    ''' Recognises only the standard WinForms types, so a custom panel or flat radio inside a group
    ''' box is not wired here.
    ''' </summary>
    Private Sub eventos_groupbox(ByVal groupbox As Control)
        Dim radio As System.Windows.Forms.RadioButton
        Dim check As CheckBox
        For Each aux_control As Control In groupbox.Controls
            Select Case LCase(aux_control.GetType.ToString)
                Case "system.windows.forms.groupbox"
                    eventos_groupbox(aux_control)
                Case "system.windows.forms.panel"
                    eventos_paneles(aux_control)
                Case "system.windows.forms.textbox"
                    AddHandler aux_control.TextChanged, AddressOf cambia_algo
                Case "system.windows.forms.radiobutton"
                    radio = CType(aux_control, System.Windows.Forms.RadioButton)
                    AddHandler radio.CheckedChanged, AddressOf cambia_algo
                Case "system.windows.forms.checkbox"
                    check = CType(aux_control, System.Windows.Forms.CheckBox)
                    AddHandler check.CheckedChanged, AddressOf cambia_algo
            End Select
        Next
    End Sub
    Private Sub cambia_algo(ByVal sender As Object, ByVal e As System.EventArgs)
        modificado = True
    End Sub
    ''' <summary>
    ''' Records state 1 for this form and language, then raises evento_estado with "memoria".
    ''' grabar_estado_finalizar does the same with state 2.
    ''' </summary>
    Private Sub grabar_estado()
        funciones.funciones.grabar_estado(ID_FORM, Me.idiomaToInt(), 1, Me.oConn_P)
        RaiseEvent evento_estado("memoria")
    End Sub
    Private Sub grabar_estado_finalizar()
        funciones.funciones.grabar_estado(ID_FORM, Me.idiomaToInt(), 2, Me.oConn_P)
        RaiseEvent evento_estado("memoria")
    End Sub

    Private Sub lb_cierra_form_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb_cierra_form.Click
        Me.WinImageButton1_Click(sender, e)
    End Sub

    ''' <summary>
    ''' This handler acts only on the checked side. Leaving assisted mode is handled by
    ''' Radio_01_texto_CheckedChanged.
    ''' </summary>
    Private Sub Radio_01_asistencia_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_01_asistencia.CheckedChanged
        ' The description panel is hidden, then each Panel n from 1 to 7 is placed against Panel
        ' n-1, in ascending order.
        If Radio_01_asistencia.Checked Then
            TPanel.ocultar_des()

            Me.TPanel.Visible = False

            Poner_Panel(Me.Panel1, Me.Panel0)
            Poner_Panel(Me.Panel2, Me.Panel1)
            Poner_Panel(Me.Panel3, Me.Panel2)
            Poner_Panel(Me.Panel4, Me.Panel3)
            Poner_Panel(Me.Panel5, Me.Panel4)
            Poner_Panel(Me.Panel6, Me.Panel5)
            Poner_Panel(Me.Panel7, Me.Panel6)

            Me.modificado = True

        End If
    End Sub

    ''' <summary>
    ''' Panels are removed in reverse order, from 7 down to 1, before the description panel is
    ''' shown. When this radio becomes unchecked, only the progress indicator is shown again. Both
    ''' branches mark the form as modified.
    ''' </summary>
    Private Sub Radio_01_texto_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_01_texto.CheckedChanged
        If Radio_01_texto.Checked Then
            Quitar_Panel(Me.Panel7)
            Quitar_Panel(Me.Panel6)
            Quitar_Panel(Me.Panel5)
            Quitar_Panel(Me.Panel4)
            Quitar_Panel(Me.Panel3)
            Quitar_Panel(Me.Panel2)
            Quitar_Panel(Me.Panel1)

            Me.progressCaracteristicas.Visible = False

            TPanel.mostrar_des()
            Me.TPanel.Visible = True
        Else
            Me.progressCaracteristicas.Visible = True
        End If
        Me.modificado = True
    End Sub

    ''' <summary>
    ''' TextControl_01 is not among the types that eventos_paneles wires, so its edits set the flag
    ''' through this handler instead.
    ''' </summary>
    Private Sub TextControl_011_TextoModificado(ByVal sender As controles.TextControl_01) Handles TextControl_011.TextoModificado
        modificado = True
    End Sub

    Private Sub frm_instal_electricidad_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ' Saves only when something changed. After WinButton1 or WinButton3 the flag is already
        ' cleared, so closing does not save again.
        If modificado Then
            grabar_datos()
            grabar_estado()
        End If
    End Sub

    Private Sub WinButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WinButton2.Click
        ' Regenerates the RTF without saving the data, closes any previous viewer, and opens a new
        ' MDI child at this form's position.
        generar_rtf()
        If Not form_visualizadorRTF Is Nothing Then
            form_visualizadorRTF.Close()
        End If
        form_visualizadorRTF = New VisualizadorRTF.visualizadorRTF
        ' The path is rebuilt from the catalog name. In text mode this is the name the generated
        ' file was moved to, and in assisted mode it is the direct output.
        form_visualizadorRTF.fichero = ruta_proyecto & Global.funciones.funciones.get_directorio_rtf(Me.Id_Form, Me.idiomaToInt, Me.oConn_Cat, "documentos") & System.IO.Path.DirectorySeparatorChar & Global.funciones.funciones.get_fichero_rtf(Me.Id_Form, Me.idiomaToInt, Me.oConn_Cat, "documentos") & "_gen.rtf"
        form_visualizadorRTF.MdiParent = Me.ParentForm
        form_visualizadorRTF.Left = Me.Left
        form_visualizadorRTF.Top = Me.Top
        form_visualizadorRTF.Show()
    End Sub
End Class
