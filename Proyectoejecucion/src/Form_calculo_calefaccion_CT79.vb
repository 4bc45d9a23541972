' Runs a heating-calculation form built as a wizard of panels shown one at a time, and writes its
' report. On load it links the data-access objects to their connections, adjusts the enclosure
' table's columns, and binds static panels and text boxes to table-name prefixes before language
' text and temperature and premises data are loaded. The previous/next links and clicks on the
' progress bar move panel_actual, and the progress position always tracks it as panel_actual + 1.
' Poner_Panel and Quitar_Panel grow or shrink the paneles array and reset the step count to its
' length. Report generation writes an XML file and turns it into RTF. Every database helper stores
' its result in the shared error_txt, and each call overwrites it.
Imports OleDb
Imports Tipos_de_datos.Enumerados


Partial Public Class Form_calculo_calefaccion_CT79
    Inherits formulario_resx.form_resx

    ''' <summary>
    ''' Order matters: the static panels must be filled in before panel_din is built, because it
    ''' receives paneles_estaticos. The language loop then walks those same entries.
    ''' </summary>
    Private Sub frm_instal_calefaccion_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        funciones.funciones.activar_foco_con_click(Panel3)
        funciones.funciones.activar_foco_con_click(Me.Ins_Cal_Con_Ext)
        funciones.funciones.activar_foco_con_click(Me.Ins_Cal_Con_Int)


        ' Only assigns the connections here; they are opened further down. The schema changes just
        ' below pass oConn_P directly instead of going through these objects.
        acceso_bd_P.conexion = oConn_P
        acceso_bd_G.conexion = oConn_G
        acceso_bd_Cat.conexion = oConn_Cat

        'para que apunte a la base de datos P
        funciones.funciones.FTabla_inserta_campo_tabla("Ins_cal_Cer_Tab", "iExterior", " integer ", oConn_P)
        'Modifico el tamaño de los campos
        funciones.funciones.modifica_campo_tabla("Ins_Cal_Cer_Tab", " Cerramiento ", " Text(255) ", oConn_P)
        funciones.funciones.modifica_campo_tabla("Ins_Cal_Cer_Tab", " Descripcion ", " Text(255) ", oConn_P)


        ' Starts at -1, a value no array index can take.
        iPosicion_cerr = -1

        'ponemos como posición de entrada los locales
        iPosicion_local = 0
        'Asignamos los paneles


        paneles(0) = Me.Panel0
        ' Hides every panel and then shows only the first, so the visible panel matches
        ' panel_actual = 0.
        Dim j As Integer
        For j = 0 To paneles.Length - 1
            paneles(j).Visible = False

        Next


        paneles(0).Visible = True
        paneles(0).BringToFront()
        panel_actual = 0
        ' Restores the saved control values from a table named after the form plus "_controis".
        funciones.Clase_paneis_estaticos.Cargar_valores_da_taboa_dun_formulario(Me, oConn_P, Me.Name & "_controis")
        cargar_controles_en_paneles_estaticos()

        cargar_controles_estaticos()

        acceso_bd_P.abrir_conexion()
        acceso_bd_G.abrir_conexion()
        acceso_bd_Cat.abrir_conexion()

        panel_din = New funciones.clase_paneles_dinamicos(oConn_P, oConn_Cat, id_proyecto, paneles_estaticos, idioma)


        ' Each static panel gets its language text from its own table prefix.
        For i As Integer = 0 To paneles_estaticos.Length - 1
            panel_din.cargar_idioma_en_paneles(paneles_estaticos(i).panel, paneles_estaticos(i).tabla, True)
        Next
        eventos_paneles(Panel0)

        eventos_paneles(Panel2)

        eventos_paneles(Panel3)

        eventos_paneles(Panel6)

        eventos_paneles(Panel13)


        'cargamos las temperaturas
        cargar_temperaturas()
        'cargamos los locales que hay
        cargar_locales()
        cargar_temperaturas_de_la_bd()


        ' For building, dwelling or premises work, only the label is hidden. For any other type
        ' the progress bar and the justification group are hidden and text mode is forced, so the
        ' report comes from the template text.
        Select Case Tipo_de_obra
            Case Tipo_de_obras.Edificio, Tipo_de_obras.vivienda, Tipo_de_obras.Local
                Me.Lbl_P06_01.Visible = False
            Case Else
                Me.Lbl_P06_01.Visible = True
                progressCaracteristicas.Visible = False
                Radio_01_texto.Checked = True
                Gbx_tipo_justificacion.Visible = False
        End Select

        ' Sets the link and progress-bar visibility from the current position.
        comprobar_lb_siguiente_y_anterior()

        'cargamos el texto plantilla de resultados
        Dim array_de_texcontrol(0) As controles.TextControl_01

        array_de_texcontrol(0) = Me.TextControl_011
        ' Builds the folder path from ruta_proyecto, "07 BD", "Textos" and the form name, joined
        ' with the platform separator.
        Call funciones.funciones.Cargar_TextControis(array_de_texcontrol, ruta_proyecto & System.IO.Path.DirectorySeparatorChar & "07 BD" & System.IO.Path.DirectorySeparatorChar & "Textos" & System.IO.Path.DirectorySeparatorChar & Me.Name)
        ' Cleared after loading so that values filled in during load do not count as user edits.
        modificado = False
    End Sub
    ''' <summary>
    ''' Pairs each static panel with the table prefix its fields are read from. Neither panel has a
    ''' subpanel.
    ''' </summary>
    Private Sub cargar_controles_en_paneles_estaticos()
        'este procedimiento indica que panel tendra cada elemento del array de paneles estaticos


        paneles_estaticos(0).panel = Ins_Cal_Con_Ext
        paneles_estaticos(0).subpanel = Nothing
        paneles_estaticos(0).tabla = "Ins_Cal_Con_Ext_"

        paneles_estaticos(1).panel = Ins_Cal_Con_Int
        paneles_estaticos(1).subpanel = Nothing
        paneles_estaticos(1).tabla = "Ins_Cal_Con_Int_"

    End Sub


    ''' <summary>
    ''' Moves back one panel only when not already on the first. Either way, the progress position
    ''' is reset to the one-based panel_actual + 1.
    ''' </summary>
    Private Sub LinkLabel_anterior_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_Anterior.LinkClicked


        If panel_actual > 0 Then
            panel_actual = panel_actual - 1
            For i As Integer = 0 To paneles.Length - 1
                paneles(i).Visible = False

            Next
            paneles(panel_actual).Visible = True
            paneles(panel_actual).BringToFront()
        End If

        progressCaracteristicas.PosicionActual = panel_actual + 1
        comprobar_lb_siguiente_y_anterior()
    End Sub
    Private Sub LinkLabel_siguiente_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_Seguinte.LinkClicked


        ' The upper bound comes from PasosTotales, which Poner_Panel and Quitar_Panel keep equal
        ' to paneles.Length.
        If panel_actual < progressCaracteristicas.PasosTotales - 1 Then
            panel_actual = panel_actual + 1
            For i As Integer = 0 To paneles.Length - 1
                paneles(i).Visible = False

            Next
            paneles(panel_actual).Visible = True
            paneles(panel_actual).BringToFront()
        End If

        progressCaracteristicas.PosicionActual = panel_actual + 1
        comprobar_lb_siguiente_y_anterior()
    End Sub
    Private Sub progressCaracteristicas_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles progressCaracteristicas.MouseDown

        ' The step width is width / steps, rounded, and the panel is the click's X
        ' divided by that width, rounded down. With width 400 and 4 steps, the width is 100:
        ' a click at X 230 and one at X 260 both open panel 2.
        Dim pos_inicial As Integer = sender.location.x
        Dim pos_final As Integer = sender.size.width
        Dim num_pasos As Integer = progressCaracteristicas.PasosTotales
        Dim longitud_paso As Double = pos_final
        longitud_paso = longitud_paso / num_pasos
        longitud_paso = Math.Round(longitud_paso)
        Dim posicion As Double
        posicion = e.X / CLng(longitud_paso)
        mostrar_panel(CInt(Math.Floor(posicion)))
    End Sub

    ''' <summary>
    ''' The next link hides on the last step and the previous link on step 1. The whole progress bar
    ''' hides when there is at most one step.
    ''' </summary>
    Private Sub comprobar_lb_siguiente_y_anterior()
        If progressCaracteristicas.PosicionActual = progressCaracteristicas.PasosTotales Then
            Lkl_Seguinte.Visible = False
        Else
            Lkl_Seguinte.Visible = True
        End If
        If progressCaracteristicas.PosicionActual = 1 Then
            Lkl_Anterior.Visible = False
        Else
            Lkl_Anterior.Visible = True
        End If
        If progressCaracteristicas.PasosTotales <= 1 Then
            progressCaracteristicas.Visible = False
        Else
            progressCaracteristicas.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Procedimiento para poner un panel después de otro en el array
    ''' </summary>
    Private Sub Poner_Panel(ByVal p As Panel, ByVal p_anterior As Panel)
        ' Acts only when p is missing from the array and p_anterior is in it; in any other case
        ' nothing changes.
        Dim indice_p As Integer
        Dim indice_anterior As Integer
        indice_p = Array.IndexOf(paneles, p)
        indice_anterior = Array.IndexOf(paneles, p_anterior)

        'Si esta el panel posterior y no el que hay que meter
        If indice_p = -1 And indice_anterior > -1 Then
            Dim longitud As Integer = paneles.Length
            ' Example: [A,B,C] with X placed after A gives indice_anterior 0 and grows the array
            ' to four slots. The loop, running from 3 down to 2, moves C to 3 and B to 2, giving
            ' [A,X,B,C]. It copies downward so each element is moved before it is overwritten; if
            ' p_anterior is last, the loop does not run and X lands in the new slot.
            ReDim Preserve paneles(longitud)

            For i As Integer = longitud To indice_anterior + 2 Step -1
                paneles(i) = paneles(i - 1)
            Next

            ' Sent to the back so that, though visible, it does not cover the panel that was
            ' brought to the front.
            p.SendToBack()
            p.Visible = True
            'ponemos el panel en su sitio
            paneles(indice_anterior + 1) = p


            progressCaracteristicas.PasosTotales = paneles.Length
            comprobar_lb_siguiente_y_anterior()
        End If
    End Sub

    ''' <summary>
    ''' Quita el panel del array de paneles
    ''' </summary>
    Private Sub Quitar_Panel(ByVal p As Panel)
        ' Hides the panel, shifts the later entries left by one, and drops the last slot. Example:
        ' removing X from [A,X,B,C] copies B to 1 and C to 2, then shrinks the array to [A,B,C].
        ' Nothing happens if p is not in the array.
        Dim indice_p As Integer
        indice_p = Array.IndexOf(paneles, p)

        If indice_p > -1 Then
            paneles(indice_p).Visible = False
            Dim longitud As Integer = paneles.Length

            For i As Integer = indice_p To longitud - 2
                paneles(i) = paneles(i + 1)
            Next
            ReDim Preserve paneles(longitud - 2)

            progressCaracteristicas.PasosTotales = paneles.Length
            comprobar_lb_siguiente_y_anterior()

        End If
    End Sub
    ''' <summary>
    ''' Reapplies the language text to every static panel, as on load.
    ''' </summary>
    Public Overrides Sub recargar_formulario()
        'hay que meter los controles estáticos
        For i As Integer = 0 To paneles_estaticos.Length - 1

            panel_din.cargar_idioma_en_paneles(paneles_estaticos(i).panel, paneles_estaticos(i).tabla, True)
        Next

    End Sub
    ''' <summary>
    ''' Each entry ties a text box to a field name and a table prefix, and the text box and its
    ''' label are renamed to that field name. Entries 0 to 3 use the exterior table and entry 4 the
    ''' interior one.
    ''' </summary>
    Private Sub cargar_controles_estaticos()


        'exterior
        lbl_exterior_temp_exterior.Name = "temp_ext"
        text_box_estaticos(0).textbox = txt_exterior_temp_exterior
        text_box_estaticos(0).nombre = "temp_ext"
        text_box_estaticos(0).textbox.Name = "temp_ext"
        lbl_exterior_temp_exterior.Name = "temp_ext"
        text_box_estaticos(0).textbox = txt_exterior_temp_exterior
        text_box_estaticos(0).nombre = "temp_ext"
        text_box_estaticos(0).textbox.Name = "temp_ext"
        text_box_estaticos(0).tabla = "Ins_Cal_Con_Ext_"

        lbl_exterior_temp_grados_dia.Name = "grados_dia_anual"
        text_box_estaticos(1).textbox = txt_exterior_temp_grados_dia
        text_box_estaticos(1).nombre = "grados_dia_anual"
        text_box_estaticos(1).textbox.Name = "grados_dia_anual"
        text_box_estaticos(1).tabla = "Ins_Cal_Con_Ext_"

        lbl_exterior_temp_terreno.Name = "temp_terreno"
        text_box_estaticos(2).textbox = txt_exterior_temp_terreno
        text_box_estaticos(2).nombre = "temp_terreno"
        text_box_estaticos(2).textbox.Name = "temp_terreno"
        text_box_estaticos(2).tabla = "Ins_Cal_Con_Ext_"

        lbl_exterior_temp_locales_no_calefactados.Name = "temp_local_no_calef"
        text_box_estaticos(3).textbox = txt_exterior_temp_locales_no_calefactados
        text_box_estaticos(3).nombre = "temp_local_no_calef"
        text_box_estaticos(3).textbox.Name = "temp_local_no_calef"
        text_box_estaticos(3).tabla = "Ins_Cal_Con_Ext_"

        'interior
        lbl_interior_local_calefactado.Name = "temp_interior"
        text_box_estaticos(4).textbox = txt_interior_local_calefactado
        text_box_estaticos(4).nombre = "temp_interior"
        text_box_estaticos(4).textbox.Name = "temp_interior"
        text_box_estaticos(4).tabla = "Ins_Cal_Con_Int_"

    End Sub

    Private Sub ejecuta_sql(ByVal cadena As String)
        ' Callers read error_txt afterwards to learn the outcome.
        error_txt = acceso_bd_P.ejecuta_actualizacion_con(cadena)

    End Sub

    ''' <summary>
    ''' Returns the highest Id for the current project. If the row holds a null Id, CInt throws and
    ''' the result is 0. With no rows, the function returns the Integer default of 0.
    ''' </summary>
    Private Function obtener_id_local(ByVal tabla As String) As Integer
        Dim cadena As String = "Select max (Id) as Id from " &
                                            tabla & " where id_proyecto=" & id_proyecto.ToString
        Dim t As DataSet
        t = acceso_bd_P.ejecuta_consulta_con(cadena, error_txt)
        If t.Tables(0).Rows.Count > 0 Then
            Try
                obtener_id_local = CInt(t.Tables(0).Rows(0).Item("Id"))

            Catch ex As Exception
                obtener_id_local = 0
            End Try
        End If

    End Function

    ''' <summary>
    ''' Deletes the project rows still marked modif=0, then resets modif to 0 on the rest, so a
    ''' later save must mark rows again or the next call deletes them. Swapping the two statements
    ''' would delete every project row.
    ''' </summary>
    Private Sub borrar_no_eliminados(ByVal tabla As String)
        Dim cadena As String
        cadena = "delete from " & tabla & " where id_proyecto=" & id_proyecto.ToString & " and modif=0"
        error_txt = acceso_bd_P.ejecuta_actualizacion_con(cadena)
        cadena = "update  " & tabla & " set modif=0 where id_proyecto=" & id_proyecto.ToString
        error_txt = acceso_bd_P.ejecuta_actualizacion_con(cadena)
    End Sub


    ''' <summary>
    ''' True when any row has this Id_Local; the query does not filter by project.
    ''' </summary>
    Private Function esta_local(ByVal tabla As String, ByVal id_local As Integer) As Boolean
        esta_local = False
        Dim cadena As String = "Select * from " &
                               tabla & " where Id_Local=" & id_local.ToString

        Dim t As DataSet

        t = acceso_bd_P.ejecuta_consulta_con(cadena, error_txt)
        If t.Tables(0).Rows.Count > 0 Then
            esta_local = True

        End If

    End Function
    ''' <summary>
    ''' Runs the given statement and shows any error text as a warning.
    ''' </summary>
    Private Sub almacena_lista_bd(ByVal consulta As String)

        Dim cadena As String = consulta
        error_txt = acceso_bd_P.ejecuta_actualizacion_con(cadena)
        If error_txt <> "" Then
            Call mostrar_mensaje(error_txt, MsgBoxStyle.Exclamation)
        End If
    End Sub

    ''' <summary>
    ''' Deletes every row of the table that belongs to the current project.
    ''' </summary>
    Private Sub borra_lista_bd(ByVal tabla As String)
        Dim cadena As String
        cadena = "delete from " & tabla & " where id_proyecto=" & id_proyecto.ToString
        error_txt = acceso_bd_P.ejecuta_actualizacion_con(cadena)

    End Sub


    ''' <summary>
    ''' Reads the whole table, with no project filter, and strips the NewDataSet wrapper, including
    ''' its empty form. It then renames "tabla" elements to nombre. Example:
    ''' &lt;NewDataSet&gt;&lt;tabla&gt;…&lt;/tabla&gt;&lt;/NewDataSet&gt; with nombre "Locales"
    ''' becomes &lt;Locales&gt;…&lt;/Locales&gt;.
    ''' </summary>
    Private Function xml_tabla(ByVal tabla As String, ByVal nombre As String) As String

        Dim consulta As String
        consulta = " Select * from " & tabla

        Dim dset As DataSet
        dset = acceso_bd_P.ejecuta_consulta_con(consulta, error_txt)

        Dim xml As String


        xml = dset.GetXml
        xml = xml.Replace("<NewDataSet>", "")
        xml = xml.Replace("</NewDataSet>", "")
        xml = xml.Replace("<NewDataSet/>", "")
        xml = xml.Replace("<tabla>", "<" & nombre & ">")
        xml = xml.Replace("</tabla>", "</" & nombre & ">")
        xml = xml.Replace("<tabla/>", "<" & nombre & "/>")
        xml_tabla = xml

    End Function

    ''' <summary>
    ''' In text mode the template name Plantilla replaces the document name, which is kept in
    ''' contenido_a_insertar_al_final, and the XML holds only a title. In assisted mode it holds the
    ''' static panels, three views of the premises table, the enclosures table, the location, the
    ''' promoters and the enclosure descriptions.
    ''' </summary>
    Private Sub generar_rtf()

        Dim nombre_fichero_rtf_original As String
        nombre_fichero_rtf_original = funciones.funciones.get_fichero_rtf(Id_Form, idiomaToInt(), oConn_Cat, "documentos")

        Dim nombre_dir_rtf As String
        nombre_dir_rtf = funciones.funciones.get_directorio_rtf(Id_Form, idiomaToInt(), oConn_Cat, "documentos")

        Dim clase_xml As New funciones.clase_xml(oConn_P, oConn_Cat, ruta_proyecto, idioma)
        Dim contenido As String
        Dim contenido_a_insertar_al_final As String
        Dim sf As System.IO.StreamWriter
        ' If neither radio button is checked, contenido stays Nothing, which VB concatenation
        ' treats as empty, so the report body is empty.
        If Radio_01_texto.Checked = True Then
            contenido_a_insertar_al_final = nombre_fichero_rtf_original
            nombre_fichero_rtf_original = Plantilla


            contenido = contenido & "<titulo_rtf>" & mostrar_mensaje("titulo_calefaccion", False, MsgBoxStyle.Information, "") & "</titulo_rtf>"

        ElseIf Radio_01_asistencia.Checked = True Then


            For i As Integer = 0 To paneles_estaticos.Length - 1
                contenido = contenido & clase_xml.xml_panel(paneles_estaticos(i).panel, paneles_estaticos(i).tabla)
            Next

            contenido = contenido & xml_tabla("Ins_Cal_Loc_Tab", "Locales")
            contenido = contenido & xml_tabla("Ins_Cal_Loc_Tab", "Locales2")
            contenido = contenido & xml_tabla("Ins_Cal_Cer_Tab", "Cerramientos")
            contenido = contenido & xml_tabla("Ins_Cal_Loc_Tab", "Locales_emisor")

            contenido = contenido & "<ubicacion_proyecto>" & ubicacion & "</ubicacion_proyecto>" & "<promotor_proyecto>" & cargar_promotores() & "</promotor_proyecto>"

            contenido = contenido & xml_desc_peches()
        End If
        ' ruta_proyecto and nombre_dir_rtf are joined with no separator between them, so one of
        ' them must supply it. The .xml and the .xslt named in the stylesheet line share the same
        ' base name.
        sf = New System.IO.StreamWriter(ruta_proyecto & nombre_dir_rtf & System.IO.Path.DirectorySeparatorChar & nombre_fichero_rtf_original & ".xml", False, System.Text.Encoding.UTF8)
        sf.WriteLine("<?xml version=""1.0"" encoding=""UTF-8"" ?>")

        sf.WriteLine("      <?xml-stylesheet href=""" & nombre_fichero_rtf_original & ".xslt"" type=""text/xsl""?>")
        sf.WriteLine(" <informe> ")

        sf.WriteLine(contenido)

        sf.WriteLine(" </informe> ")
        sf.Close()

        ' After this call, the code looks for the result as the base name plus "_gen.rtf".
        Call clase_xml.gen_rtf(nombre_fichero_rtf_original, nombre_dir_rtf, True, False, False, False, False, False)

        ' Turns less-than and greater-than signs back into characters whether they were escaped
        ' once, twice or three times. For example, "&amp;lt;" becomes "<".
        Dim texto_cambiar(5) As String
        Dim texto_cambiado(5) As String
        texto_cambiar(0) = "&amp;amp;lt;"
        texto_cambiado(0) = "<"
        texto_cambiar(1) = "&amp;lt;"
        texto_cambiado(1) = "<"
        texto_cambiar(2) = "&lt;"
        texto_cambiado(2) = "<"
        texto_cambiar(3) = "&amp;amp;gt;"
        texto_cambiado(3) = ">"
        texto_cambiar(4) = "&amp;gt;"
        texto_cambiado(4) = ">"
        texto_cambiar(5) = "&gt;"
        texto_cambiado(5) = ">"
        If System.IO.File.Exists(ruta_proyecto & nombre_dir_rtf & System.IO.Path.DirectorySeparatorChar & nombre_fichero_rtf_original & "_gen.rtf") Then
            funciones.funciones.reemplaza_simbolo_rtf(ruta_proyecto & nombre_dir_rtf & System.IO.Path.DirectorySeparatorChar & nombre_fichero_rtf_original & "_gen.rtf", texto_cambiar, texto_cambiado)
        End If

        ' In text mode, the TX control text is inserted into the file generated from the template.
        ' That file is then renamed to the document's own "_gen.rtf" name.
        If Me.Radio_01_texto.Checked = True Then

            Dim nombre_fichero_origen As String
            Dim nombre_fichero_destino As String
            Dim nombre_fichero_txt As String
            nombre_fichero_origen = ruta_proyecto & nombre_dir_rtf & System.IO.Path.DirectorySeparatorChar & contenido_a_insertar_al_final & "_gen.rtf"
            nombre_fichero_destino = ruta_proyecto & nombre_dir_rtf & System.IO.Path.DirectorySeparatorChar & nombre_fichero_rtf_original & "_gen.rtf"
            nombre_fichero_txt = ruta_proyecto & nombre_dir_rtf & System.IO.Path.DirectorySeparatorChar & nombre_fichero_rtf_original


            Dim nombre_texto_TXControl(0) As String
            Dim array_de_texcontrol(0) As controles.TextControl_01
            nombre_texto_TXControl(0) = "mem_texto_rtf_mem"
            array_de_texcontrol(0) = Me.TextControl_011
            Call funciones.funciones.Insertar_textos_TXTextControl(nombre_texto_TXControl, array_de_texcontrol, nombre_fichero_txt, TextControl_08_invisible.TextControl)


            ' The old file is deleted before the move because File.Move throws when the
            ' destination exists. A failed move is shown to the user.
            If System.IO.File.Exists(nombre_fichero_origen) Then
                Try
                    System.IO.File.Delete(nombre_fichero_origen)
                Catch ex As Exception

                End Try
            End If
            Try
                System.IO.File.Move(nombre_fichero_destino, nombre_fichero_origen)
            Catch ex As Exception
                mostrar_mensaje(ex.Message, MsgBoxStyle.Exclamation)
            End Try
            nombre_fichero_rtf_original = contenido_a_insertar_al_final
        End If
    End Sub


    ''' <summary>
    ''' Joins the nombre and apellido of every agent with id_tipo 4, with no project filter; a query
    ''' error gives an empty string.
    ''' </summary>
    Private Function cargar_promotores() As String
        Dim obj_BD As New Acceso_datos.Acceso_datos
        Dim dTabla As DataSet
        Dim mensaje, select_promotores, select_promotores_select As String
        select_promotores_select = "SELECT * FROM Datos_Agentes WHERE id_tipo = 4"
        select_promotores = ""
        obj_BD.conexion = oConn_P
        dTabla = obj_BD.ejecuta_consulta(select_promotores_select, mensaje)

        If mensaje = "" Then
            Dim iNumero_de_filas As Integer
            iNumero_de_filas = dTabla.Tables(0).Rows.Count

            If iNumero_de_filas > 0 Then
                Dim separador As String = " "
                Dim i As Integer
                For i = 0 To iNumero_de_filas - 1

                    ' Separators: ", " before all but the last two names, message 171 between the
                    ' last two, nothing after the last. With three rows, i=0 gets ", ", i=1 gets "
                    ' X " and i=2 gets "", giving "A a, B b X C c". One row gets no separator.
                    If i < iNumero_de_filas - 2 Then
                        separador = ", "
                    Else
                        If i < iNumero_de_filas - 1 Then
                            separador = " " & mostrar_mensaje(171) & " "
                        Else
                            separador = ""
                        End If
                    End If

                    select_promotores = select_promotores & dTabla.Tables(0).Rows(i).Item("nombre") & " " & dTabla.Tables(0).Rows(i).Item("apellido") & separador
                Next

            End If
        End If

        cargar_promotores = select_promotores

    End Function
    ''' <summary>
    ''' Collects the enclosure names used in Ins_Cal_Cer_Tab, looks them up in Cerramiento, and
    ''' emits one peche element per match whose materials query succeeds.
    ''' </summary>
    Private Function xml_desc_peches() As String

        Dim consulta As String
        Dim cerram As DataSet
        Dim consulta_materiales As String
        Dim materiales As DataSet

        Dim xml As String = ""

        Dim i, j, k As Integer
        Dim in_clause_nomes_nomes As String = ""

        consulta = " Select * from Ins_Cal_Cer_Tab"
        cerram = acceso_bd_P.ejecuta_consulta_con(consulta, error_txt)

        If error_txt = "" And cerram.Tables(0).Rows.Count > 0 Then
            'creamos una cadena
            For i = 0 To cerram.Tables(0).Rows.Count - 1
                If i = 0 Then
                    ' Each name is wrapped in double quotes with inner quotes doubled, so ab"c
                    ' becomes "ab""c" in the IN list.
                    in_clause_nomes_nomes = " """ & Replace(funciones.funciones.FixNull(cerram.Tables(0).Rows(i).Item("cerramiento")), """", """""") & """ "
                Else
                    in_clause_nomes_nomes = in_clause_nomes_nomes & ",""" & Replace(funciones.funciones.FixNull(cerram.Tables(0).Rows(i).Item("cerramiento")), """", """""") & """ "
                End If
            Next

            consulta = " Select * from Cerramiento where nombre IN (" & in_clause_nomes_nomes & ")"
            cerram = acceso_bd_P.ejecuta_consulta_con(consulta, error_txt)

            If error_txt = "" And cerram.Tables(0).Rows.Count > 0 Then
                ' One image slot per matched enclosure row, with path and tag cleared, so slot i
                ' always pairs with row i.
                ReDim arrayImaxes_peches(cerram.Tables(0).Rows.Count - 1)
                For j = 0 To arrayImaxes_peches.Length - 1
                    arrayImaxes_peches(j).ruta = ""
                    arrayImaxes_peches(j).tag = ""
                Next
                For i = 0 To cerram.Tables(0).Rows.Count - 1

                    ' This query quotes with single quotes and doubles any apostrophe, unlike the
                    ' double-quoted lookups elsewhere.
                    consulta_materiales = "SELECT * FROM cerramientos_materiales WHERE nombre_cerramiento = '" & Replace(CStr(cerram.Tables(0).Rows(i).Item("nombre")), "'", "''") & "'"
                    materiales = acceso_bd_P.ejecuta_consulta(consulta_materiales, error_txt)

                    If error_txt = "" Then
                        xml = xml & "<peche>"
                        xml = xml & "<nome>" & funciones.clase_xml.pasar_texto_a_texto_xml(CStr(cerram.Tables(0).Rows(i).Item("nombre"))) & "</nome>"
                        ' The format gives thousands grouping and two to five decimals; the
                        ' separators follow the current culture.
                        xml = xml & "<kc>" & Format(cerram.Tables(0).Rows(i).Item("Kc"), "##,##0.00###") & "</kc>"

                        ' Materials, the drawing tag and the image path are written only when the
                        ' enclosure has materials.
                        If materiales.Tables(0).Rows.Count > 0 Then
                            xml = xml & "<materiales>"
                            For j = 0 To materiales.Tables(0).Rows.Count - 1
                                xml = xml & xml_material(funciones.funciones.FixNull(materiales.Tables(0).Rows(j).Item("nombre_material")), CDbl(materiales.Tables(0).Rows(j).Item("espesor")))
                            Next
                            xml = xml & "</materiales>"

                            xml = xml & "<debuxo_peche>" & "debuxo_caract_peche" & i & "</debuxo_peche>"
                            arrayImaxes_peches(i).tag = "debuxo_caract_peche" & i

                            If funciones.funciones.FixNull(cerram.Tables(0).Rows(i).Item("sRutaImaxe")) <> "" Then
                                ' ImageFormat.Gif.ToString gives "Gif", so the path is the image
                                ' folder plus the enclosure name plus ".Gif".
                                arrayImaxes_peches(i).ruta = const_dir_imaxes_peches_obra & System.IO.Path.DirectorySeparatorChar & cerram.Tables(0).Rows(i).Item("nombre") & "." & System.Drawing.Imaging.ImageFormat.Gif.ToString
                            End If

                        End If
                        xml = xml & "</peche>"
                    End If
                Next
            End If
        End If

        xml_desc_peches = xml
    End Function

    ''' <summary>
    ''' Removes asterisks and trims the name before the lookup. The output is RTF text (\b, \tab,
    ''' \par) carrying the thickness, conductivity and resistivity, not XML elements. An empty name
    ''' or no matching material gives "".
    ''' </summary>
    Private Function xml_material(ByVal sMat As String, ByVal grosor As Double) As String
        Dim consulta As String
        Dim materiales As DataSet
        Dim xml As String = ""
        Dim nome As String = ""


        If sMat <> "" Then
            sMat = Trim(Replace(sMat, "*", ""))
            consulta = " Select * from material where nombre=""" & Replace(sMat, """", """""") & """ "
            materiales = acceso_bd_P.ejecuta_consulta_con(consulta, error_txt)
            If error_txt = "" And materiales.Tables(0).Rows.Count > 0 Then

                xml = xml & " }{\b " & funciones.clase_xml.pasar_texto_a_texto_xml(sMat) & "}{\par "
                xml = xml & "\tab Espesor (cm): \tab " & grosor & "\par "
                xml = xml & "\tab Cond. (W/mºC): \tab " & funciones.funciones.FixNull(materiales.Tables(0).Rows(0).Item("conductividad")) & "\par "
                xml = xml & "\tab Resis.(MN s/g m): \tab " & funciones.funciones.FixNull(materiales.Tables(0).Rows(0).Item("resistividad")) & "\par \par "


            End If
        End If

        xml_material = xml

    End Function
    ''' <summary>
    ''' Saves the form data first and then its state.
    ''' </summary>
    Private Sub WinButton1_Click(sender As System.Object, e As System.EventArgs) Handles WinButton1.Click
        graba_datos()
        grabar_estado()
    End Sub

End Class
