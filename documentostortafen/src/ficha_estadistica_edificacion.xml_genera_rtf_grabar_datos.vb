' Collects the building-statistics answers on this form, turns them into XML fragments and an RTF
' document, saves them to database tables, and moves the user through the question pages. The
' xml_* functions read the form's controls into untagged runs of elements, and xml_checked and
' xml_textbox add a tag only when there is something to record. genera_rtf loads a prepared XML
' file, applies an XSLT next to it, and writes an RTF file. The save button runs grabar_datos,
' which empties the answer tables and then rewrites the general row and each panel chosen by the
' type of work. coloca_paneles rebuilds the shared paneles array and the step count of
' progressCaracteristicas, which the link and mouse handlers then use through panel_actual.
Imports System.IO
Imports OleDb
Imports System.Xml
Imports System.Xml.Xsl
Imports Microsoft.Win32
Imports System.Text
Imports System.Drawing.Printing
Imports Acceso_datos.AccesoDatos
Imports funciones.funciones
Partial Public Class ficha_estadistica_edificacion
    Inherits formulario_resx.form_resx

#Region " Windows Form Designer generated code "


    ''' <summary>
    ''' Builds the new-build section as sibling elements with no enclosing root, appending field
    ''' text exactly as typed; unlike xml_textbox, it does not pass values through
    ''' pasar_texto_a_texto_xml.
    ''' </summary>
    Private Function xml_nueva_dem() As String
        Dim t_xml As String = ""

        t_xml &= "<nueva_sup_edific>" & tb_sup_edif.Text & "</nueva_sup_edific>"
        t_xml &= "<nueva_sup_solar>" & tb_sup_solar.Text & "</nueva_sup_solar>"

        ' Each row i writes five tags whose names end in the row index, so row 2 gives
        ' tipo_edif_g2 through tipo_edif_k2, even when the text is empty.
        For i As Integer = 0 To nueva_tipo_edif.Length - 1
            t_xml &= "<tipo_edif_g" & i.ToString & ">" & nueva_tipo_edif(i).tb_g.Text & "</tipo_edif_g" & i.ToString & ">"
            t_xml &= "<tipo_edif_h" & i.ToString & ">" & nueva_tipo_edif(i).tb_h.Text & "</tipo_edif_h" & i.ToString & ">"
            t_xml &= "<tipo_edif_i" & i.ToString & ">" & nueva_tipo_edif(i).tb_i.Text & "</tipo_edif_i" & i.ToString & ">"
            t_xml &= "<tipo_edif_j" & i.ToString & ">" & nueva_tipo_edif(i).tb_j.Text & "</tipo_edif_j" & i.ToString & ">"
            t_xml &= "<tipo_edif_k" & i.ToString & ">" & nueva_tipo_edif(i).tb_k.Text & "</tipo_edif_k" & i.ToString & ">"
        Next
        ' Only ticked boxes produce a tag, so an unticked box appears as a missing element. The
        ' name joins the two indexes as digits, so group 1, box 3 gives checks13.
        For i As Integer = 0 To array_checks.Length - 1
            For j As Integer = 0 To array_checks(i).a.Length - 1
                If array_checks(i).a(j).Checked = True Then
                    t_xml &= "<checks" & i.ToString & j.ToString & ">" & "X" & "</checks" & i.ToString & j.ToString & ">"
                End If
            Next
        Next

        ' Writes four tags for each dwelling-characteristics row, suffixed with the row index,
        ' followed by tags for that row's ticked boxes named checks_car plus the row and box
        ' digits.
        For i As Integer = 0 To caracteristicas_viviendas_nueva.Length - 1
            t_xml &= "<car_sup_nueva" & i.ToString & ">" & caracteristicas_viviendas_nueva(i).tb_superficie.Text & "</car_sup_nueva" & i.ToString & ">"
            t_xml &= "<car_hab_nueva" & i.ToString & ">" & caracteristicas_viviendas_nueva(i).tb_habitaciones.Text & "</car_hab_nueva" & i.ToString & ">"
            t_xml &= "<car_banho_nueva" & i.ToString & ">" & caracteristicas_viviendas_nueva(i).tb_baños.Text & "</car_banho_nueva" & i.ToString & ">"
            t_xml &= "<car_num_viv_nueva" & i.ToString & ">" & caracteristicas_viviendas_nueva(i).tb_num_viviendas.Text & "</car_num_viv_nueva" & i.ToString & ">"

            For j As Integer = 0 To caracteristicas_viviendas_nueva(i).check.a.Length - 1
                If caracteristicas_viviendas_nueva(i).check.a(j).Checked = True Then
                    t_xml &= "<checks_car" & i.ToString & j.ToString & ">" & "X" & "</checks_car" & i.ToString & j.ToString & ">"
                End If
            Next

        Next

        ' Each radio adds an element containing X only when checked. Otherwise xml_checked returns
        ' Nothing, which concatenates as an empty string.
        t_xml &= xml_checked(radio_1, "piso_1")

        t_xml &= xml_checked(radio_2, "piso_2")
        t_xml &= xml_checked(radio_3, "piso_3")
        t_xml &= xml_checked(radio_4, "piso_4")
        t_xml &= xml_checked(radio_5, "piso_5")
        t_xml &= xml_checked(radio_6, "carpinteria_1")
        t_xml &= xml_checked(radio_7, "carpinteria_2")
        t_xml &= xml_checked(radio_8, "carpinteria_3")
        t_xml &= xml_checked(radio_9, "falso_teito_1")
        t_xml &= xml_checked(radio_10, "falso_teito_2")
        t_xml &= xml_checked(radio_11, "persianas_1")
        t_xml &= xml_checked(radio_12, "persianas_2")

        Return t_xml

    End Function


    ''' <summary>
    ''' Writes all six demolition tags every time, even when a field is blank, using the raw text of
    ''' each numbered textbox.
    ''' </summary>
    Private Function xml_demolicion() As String
        Dim t_xml As String = ""
        t_xml &= "<num_edificios_dem>" & Textbox_num189.Text & "</num_edificios_dem>"
        t_xml &= "<sup_edificios_dem>" & Textbox_num190.Text & "</sup_edificios_dem>"
        t_xml &= "<num_viviendas_dem>" & Textbox_num192.Text & "</num_viviendas_dem>"
        t_xml &= "<sup_viviendas_dem>" & Textbox_num191.Text & "</sup_viviendas_dem>"
        t_xml &= "<num_plazas_dem>" & Textbox_num193.Text & "</num_plazas_dem>"
        t_xml &= "<superficie_dem_parc>" & Textbox_num194.Text & "</superficie_dem_parc>"
        Return t_xml
    End Function

    ''' <summary>
    ''' Writes the refurbishment choices first, then only the detail group that matches them, and
    ''' always ends with the per-row dwelling characteristics.
    ''' </summary>
    Private Function xml_rehabilitacion_dem() As String
        Dim t_xml As String = ""
        t_xml &= xml_checked(radio_13, "ampliac_horiz")
        t_xml &= xml_checked(radio_14, "ampliac_vert")
        t_xml &= xml_checked(radio_15, "reforma_fachada_cambio")
        t_xml &= xml_checked(radio_16, "reforma_fachada_sin_cambio")
        t_xml &= xml_checked(radio_17, "reforma_sin_fachada_cambio")
        t_xml &= xml_checked(radio_18, "reforma_sin_fachada_sin_cambio")
        t_xml &= xml_checked(radio_19, "reforma_locais")

        ' The extension figures are written only when one of radio_13 to radio_16 is checked. The
        ' restoration figures and element boxes below require radio_17, radio_18 or radio_19. With
        ' none of these checked, neither group is written.
        If radio_13.Checked = True Or radio_14.Checked = True Or radio_15.Checked = True Or radio_16.Checked = True Then
            t_xml &= xml_textbox(Textbox_num142, "sup_ampl")
            t_xml &= xml_textbox(Textbox_num143, "viv_creadas_ampl")
            t_xml &= xml_textbox(Textbox_num144, "viv_sup_ampl")
        End If

        If radio_17.Checked = True Or radio_18.Checked = True Or radio_19.Checked = True Then
            t_xml &= xml_textbox(Textbox_num145, "edif_rest")
            t_xml &= xml_textbox(Textbox_num146, "viv_creadas_rest")
            t_xml &= xml_textbox(Textbox_num147, "viv_sup_rest")
            t_xml &= xml_checked(CheckBox22, "ele_cem_rest")
            t_xml &= xml_checked(CheckBox23, "ele_cub_rest")
            t_xml &= xml_checked(CheckBox24, "ele_cerr_ext_vert_rest")
            t_xml &= xml_checked(CheckBox25, "ele_cerr_int_hor_rest")
            t_xml &= xml_checked(CheckBox26, "ele_cerr_int_vert_rest")
            t_xml &= xml_checked(CheckBox27, "ele_aca_rest")
            t_xml &= xml_checked(CheckBox28, "inst_rest")
            t_xml &= xml_checked(CheckBox29, "outros_rest")
        End If

        For i As Integer = 0 To caracteristicas_viviendas_rehab.Length - 1
            t_xml &= "<car_sup_rehab" & i.ToString & ">" & caracteristicas_viviendas_rehab(i).tb_superficie.Text & "</car_sup_rehab" & i.ToString & ">"
            t_xml &= "<car_hab_rehab" & i.ToString & ">" & caracteristicas_viviendas_rehab(i).tb_habitaciones.Text & "</car_hab_rehab" & i.ToString & ">"
            t_xml &= "<car_banho_rehab" & i.ToString & ">" & caracteristicas_viviendas_rehab(i).tb_baños.Text & "</car_banho_rehab" & i.ToString & ">"
            t_xml &= "<car_num_viv_rehab" & i.ToString & ">" & caracteristicas_viviendas_rehab(i).tb_num_viviendas.Text & "</car_num_viv_rehab" & i.ToString & ">"
        Next

        Return t_xml

    End Function


    ''' <summary>
    ''' Uses late binding, so any control with a Checked property works. An object without that
    ''' property fails at run time. When the value is False, the function returns Nothing, which
    ''' adds no text to the result.
    ''' </summary>
    Private Function xml_checked(ByVal objeto As Object, ByVal nombre_tag As String) As String
        If objeto.checked = True Then
            Return "<" & nombre_tag & "> X </" & nombre_tag & ">"
        End If
    End Function

    ''' <summary>
    ''' A blank text box adds nothing. Otherwise the converted value is placed inside the tag with
    ''' one space on each side, for example "&lt;sup_ampl&gt; 120 &lt;/sup_ampl&gt;".
    ''' </summary>
    Private Function xml_textbox(ByVal objeto As Object, ByVal nombre_tag As String) As String
        If objeto.text <> "" Then
            Return "<" & nombre_tag & "> " & Global.funciones.clase_xml.pasar_texto_a_texto_xml(objeto.text) & " </" & nombre_tag & ">"
        End If
    End Function

#Region "RTF"
    ''' <summary>
    ''' Produces fichero_gen.rtf in the project folder by transforming fichero.xml with
    ''' fichero.xslt. If the XML cannot be loaded, the user sees a message and no RTF is written.
    ''' </summary>
    Private Sub genera_rtf()


        Dim funcion As funciones.funciones
        Dim curr_directory As String = Directory.GetCurrentDirectory.ToString
        funcion = New funciones.funciones
        funcion.gen_xslt(fichero & ".rtf", directorio, fichero, ruta_proyecto, curr_directory)
        'transformamos con dll de la clase funciones
        Dim writer As XmlTextWriter
        Dim document As New XmlDocument
        ' With no resolver, external DTDs and entities referenced by the XML are not fetched while
        ' it loads.
        document.XmlResolver = Nothing
        Dim transform As XslTransform
        curr_directory = Directory.GetCurrentDirectory.ToString

        Try

            ' ruta_proyecto and directorio are joined with no separator between them, so the first
            ' must already end with one for the path to be correct.
            document.Load(ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & ".xml")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            Exit Sub
        End Try
        transform = New XslTransform
        ' The writer is created before the stylesheet loads, so the output file is created or
        ' overwritten even if the transform later fails. Encoding.Default is the system's ANSI
        ' code page.
        writer = New XmlTextWriter(ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & "_gen.rtf", System.Text.Encoding.Default)
        Try
            transform.Load(ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & ".xslt")
            transform.Transform(document, Nothing, writer, Nothing)
        Finally
            ' Closing in Finally releases the output file when Load or Transform throws. The
            ' exception still propagates, so Quitar_marcas_en_RTF is not reached in that case.
            writer.Close()
        End Try
        ' Runs on the finished output only after the writer has been closed and the file flushed.
        Global.funciones.funciones.Quitar_marcas_en_RTF(ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & "_gen.rtf")

    End Sub

#End Region
#End Region
    ''' <summary>
    ''' Saves in this order: agent lists are checked, the answers are written, the form state is
    ''' stored, and only then is the modified flag cleared.
    ''' </summary>
    Private Sub WinButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WinButton1.Click
        comprobar_as_listas_de_axentes()

        grabar_datos()
        grabar_estado()
        modificado = False

    End Sub
    Private Sub grabar_datos()
        oAcceso_datos.conexion = oConexionP
        ' These DELETE statements have no WHERE clause, so every save empties the four answer
        ' tables and rewrites them from scratch. Panels not saved this time, such as Panel8 after
        ' switching to new build, end up with no rows.
        error_txt = oAcceso_datos.ejecuta_actualizacion("DELETE * FROM cuestionario_estadistica_textbox ")
        error_txt = oAcceso_datos.ejecuta_actualizacion("DELETE * FROM cuestionario_estadistica_checks ")
        error_txt = oAcceso_datos.ejecuta_actualizacion("DELETE * FROM cuestionario_estadistica_radio_check ")
        error_txt = oAcceso_datos.ejecuta_actualizacion("DELETE * FROM cuestionario_estadistica_checkbox ")

        grabar_clientes()
        grabar_datos_generales()
        grabar_primeros_paneles()
        ' Panel2 is always saved. The panels after it depend on the type of work: new build
        ' (radio_27) saves 3 to 7, refurbishment (radio_28) saves 8 and 9, and each adds Panel10
        ' when its own "with demolition" option is chosen. Demolition alone saves Panel10 too.
        grabar_panel(1, "Panel2")
        If radio_27.Checked Then
            grabar_panel(3, "Panel3")
            grabar_panel(4, "Panel4")
            grabar_panel(5, "Panel5")
            grabar_panel(6, "Panel6")
            grabar_panel(7, "Panel7")
            If radio_30.Checked Then
                grabar_panel(10, "Panel10")
            End If


        Else
            If radio_28.Checked Then
                grabar_panel(8, "Panel8")
                grabar_panel(9, "Panel9")
                If radio_32.Checked Then
                    grabar_panel(10, "Panel10")
                End If

            ElseIf radio_29.Checked Then
                grabar_panel(10, "Panel10")
            End If
        End If


        Try
            ' Any failure while closing is ignored, so the save still counts as complete.
            oAcceso_datos.cerrar_conexion()
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Writes one row per control of entry indice in array_controles_paneles, tagged with the panel
    ''' name and the control's position i. Reading the rows back therefore depends on the arrays
    ''' keeping the same order.
    ''' </summary>
    Private Sub grabar_panel(ByVal indice As Integer, ByVal panel As String)
        'guarda todos los controles del panel que se le pase
        Dim insert_controles(-1) As String
        Dim insert_checks(-1) As String
        Dim insert_radio(-1) As String
        Dim insert_checkbox(-1) As String

        oAcceso_datos.conexion = oConexionP
        For i As Integer = 0 To array_controles_paneles(indice).control.Length - 1
            ReDim Preserve insert_controles(insert_controles.Length)
            ' Textbox rows are inserted at once through a parameterised command, so their text
            ' never becomes part of the SQL. The shared connection is opened here if it is closed.
            Dim comando As New OleDb.OleDbCommand("INSERT INTO cuestionario_estadistica_textbox (Panel,indice,texto) VALUES (?, ?, ?)", oConexionP)
            comando.Parameters.AddWithValue("Panel", panel)
            comando.Parameters.AddWithValue("indice", i)
            comando.Parameters.AddWithValue("texto", array_controles_paneles(indice).control(i).Text)
            If oConexionP.State = ConnectionState.Closed Then oConexionP.Open()
            comando.ExecuteNonQuery()

        Next

        For i As Integer = 0 To array_controles_paneles(indice).checks.Length - 1
            ' Each pass grows the array by one slot. An empty array (declared with upper bound -1,
            ' length 0) becomes one element after ReDim (0), and that new last slot is filled.
            ReDim Preserve insert_checks(insert_checks.Length)
            Dim checks As checks = array_controles_paneles(indice).checks(i)
            ' Boolean.ToString gives True or False, which go into the statement as unquoted
            ' literals. The five boxes ck_g to ck_k map in order to columns ck1 to ck5.
            insert_checks(insert_checks.Length - 1) = "INSERT INTO cuestionario_estadistica_checks (Panel,indice,ck1,ck2,ck3,ck4,ck5) values (" & Chr(34) & panel & Chr(34) & "," & i.ToString & "," & checks.ck_g.Checked.ToString & "," & checks.ck_h.Checked.ToString & "," & checks.ck_i.Checked.ToString & "," & checks.ck_j.Checked.ToString & "," & checks.ck_k.Checked.ToString & ")"

            checks = Nothing
        Next

        '------------------------------------------------------------------------
        'radio como hago el insert de dos campos en este caso panel y el tag-name de cada radio 

        For i As Integer = 0 To array_controles_paneles(indice).radio.Length - 1
            ReDim Preserve insert_radio(insert_radio.Length)
            ' DirectCast throws InvalidCastException if an element of the radio array is not a
            ' RadioButton.
            insert_radio(insert_radio.Length - 1) = "INSERT INTO cuestionario_estadistica_radio_check (Panel,indice,checked) values ('" & panel & "'," & i.ToString & "," & DirectCast(array_controles_paneles(indice).radio(i), RadioButton).Checked.ToString & ")"
        Next

        '------------------------------------------------------------------------
        'check
        For i As Integer = 0 To array_controles_paneles(indice).checkbox.Length - 1
            ReDim Preserve insert_checkbox(insert_checkbox.Length)
            insert_checkbox(insert_checkbox.Length - 1) = "INSERT INTO cuestionario_estadistica_checkbox (Panel,indice,checked) values ('" & panel & "'," & i.ToString & "," & array_controles_paneles(indice).checkbox(i).Checked.ToString & ")"
        Next

        ' The collected statements run only after all loops finish, in the order checks, radio,
        ' then checkbox. Each call overwrites the previous error_txt.
        error_txt = oAcceso_datos.ejecuta_multiples_actualizaciones(insert_controles)
        error_txt = oAcceso_datos.ejecuta_multiples_actualizaciones(insert_checks)
        error_txt = oAcceso_datos.ejecuta_multiples_actualizaciones(insert_radio)
        error_txt = oAcceso_datos.ejecuta_multiples_actualizaciones(insert_checkbox)


        Try
            oAcceso_datos.cerrar_conexion()
        Catch ex As Exception

        End Try


    End Sub
    Private Sub grabar_clientes()

        ' Stores the client agent list under the table name, the list control's name, and this
        ' form's name, using the shared connection.
        Agentes.Clase_estructuras_axente.Gardar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_cliente.Name, Me.Name, Control_lista_axentes_cliente.Elementos, oConexionP)


    End Sub
    Private Sub grabar_datos_generales()
        'fase
        Dim obras_edificios As Boolean = CheckBox1.Checked
        Dim obras_locales As Boolean = CheckBox2.Checked

        Dim urbano As Boolean = radio_20.Checked
        Dim urbanizable As Boolean = radio_21.Checked
        Dim no_urbanizable As Boolean = radio_22.Checked
        Dim PO As Boolean = radio_24.Checked
        Dim no_PO As Boolean = radio_23.Checked

        Dim nueva_planta As Boolean
        Dim rehabilitacion As Boolean
        Dim demolicion_exclusivamente As Boolean
        Dim con_demolicion As Boolean
        Dim sin_demolicion As Boolean

        'Coord.de seguridad
        Dim num_VPO As String = tb60.Text.Replace(Chr(34), Chr(34) & Chr(34))
        Dim tiempo_comienzo_obra As String = tb61.Text.Replace(Chr(34), Chr(34) & Chr(34))
        Dim tiempo_duracion_obra As String = tb62.Text.Replace(Chr(34), Chr(34) & Chr(34))
        Dim telef_promotor As String = TextBox196.Text.Replace(Chr(34), Chr(34) & Chr(34))
        Dim telef_tecnico As String = TextBox195.Text.Replace(Chr(34), Chr(34) & Chr(34))
        Dim coord_seguridad_si As Boolean = CheckBox1.Checked
        Dim coord_seguridad_no As Boolean = CheckBox2.Checked
        'Obra
        nueva_planta = radio_27.Checked
        rehabilitacion = radio_28.Checked
        demolicion_exclusivamente = radio_29.Checked
        ' For demolition only, or when no type is chosen, both demolition flags stay False.
        If radio_27.Checked Then
            con_demolicion = radio_30.Checked
            sin_demolicion = radio_31.Checked
        ElseIf radio_28.Checked Then
            con_demolicion = radio_32.Checked
            sin_demolicion = radio_33.Checked
        End If


        Dim consulta As String
        oAcceso_datos.conexion = oConexionP
        Dim dataset_cuestionario_estadistica As System.Data.DataSet = oAcceso_datos.ejecuta_consulta("SELECT * FROM cuestionario_estadistica", error_txt)
        ' cuestionario_estadistica is treated as a single row. If any row exists, the UPDATE below
        ' has no WHERE clause and rewrites every row; if the table is empty, one row is inserted.
        If dataset_cuestionario_estadistica.Tables(0).Rows.Count > 0 Then
            'UPDATE
            consulta = "UPDATE cuestionario_estadistica SET " & " fecha=" & Chr(34) & Me.DateTimePicker1.Value.ToShortDateString & Chr(34)
            consulta &= " , urbano=" & urbano.ToString
            consulta &= " , urbanizable=" & urbanizable.ToString
            consulta &= " , no_urbanizable=" & no_urbanizable.ToString
            consulta &= " , PO=" & PO.ToString
            consulta &= " , no_PO=" & no_PO.ToString
            consulta &= " , VPO=" & radio_25.Checked.ToString
            consulta &= " , otra_VPO=" & radio_26.Checked.ToString
            consulta &= " , obras_edificios=" & obras_edificios.ToString
            consulta &= " , obras_locales=" & obras_locales.ToString
            consulta &= " , nueva_planta=" & nueva_planta.ToString
            consulta &= " , rehabilitacion=" & rehabilitacion.ToString
            consulta &= " , demolicion_exclusivamente=" & demolicion_exclusivamente.ToString
            consulta &= " , con_demolicion=" & con_demolicion.ToString
            consulta &= " , sin_demolicion=" & sin_demolicion.ToString
            consulta &= " , num_VPO=" & Chr(34) & num_VPO & Chr(34) & " "
            consulta &= " , tiempo_comienzo_obra=" & Chr(34) & tiempo_comienzo_obra & Chr(34) & " "
            consulta &= " , tiempo_duracion_obra=" & Chr(34) & tiempo_duracion_obra & Chr(34) & " "
            consulta &= " , telef_tecnico=" & Chr(34) & telef_tecnico & Chr(34) & " "
            consulta &= " , telef_promotor=" & Chr(34) & telef_promotor & Chr(34) & " "

            error_txt = oAcceso_datos.ejecuta_actualizacion(consulta)

        Else
            'INSERT
            consulta = "INSERT INTO cuestionario_estadistica   (fecha , urbano, urbanizable , no_urbanizable, PO, no_PO, VPO, otra_VPO, obras_edificios, obras_locales, nueva_planta, rehabilitacion , demolicion_exclusivamente, con_demolicion, sin_demolicion, num_VPO, tiempo_comienzo_obra, tiempo_duracion_obra, telef_promotor, telef_tecnico)"
            ' Values follow the column list above, so telef_promotor comes before telef_tecnico
            ' here, while the UPDATE names each column explicitly.
            consulta &= " values (" & Chr(34) & Me.DateTimePicker1.Value.ToShortDateString & Chr(34) & " "
            consulta &= " , " & urbano.ToString
            consulta &= " , " & urbanizable.ToString
            consulta &= " , " & no_urbanizable.ToString
            consulta &= " , " & PO.ToString
            consulta &= " , " & no_PO.ToString
            consulta &= " , " & radio_25.Checked.ToString
            consulta &= " , " & radio_26.Checked.ToString
            consulta &= " , " & obras_edificios.ToString
            consulta &= " , " & obras_locales.ToString
            consulta &= " , " & nueva_planta.ToString
            consulta &= " , " & rehabilitacion.ToString
            consulta &= " , " & demolicion_exclusivamente.ToString
            consulta &= " , " & con_demolicion.ToString
            consulta &= " , " & sin_demolicion.ToString
            consulta &= " ," & Chr(34) & num_VPO & Chr(34) & " "
            consulta &= " ," & Chr(34) & tiempo_comienzo_obra & Chr(34) & " "
            consulta &= " ," & Chr(34) & tiempo_duracion_obra & Chr(34) & " "
            consulta &= " ," & Chr(34) & telef_promotor & Chr(34) & " "
            consulta &= " ," & Chr(34) & telef_tecnico & Chr(34) & ") "

            error_txt = oAcceso_datos.ejecuta_actualizacion(consulta)

        End If

        Try
            oAcceso_datos.cerrar_conexion()
        Catch ex As Exception

        End Try

    End Sub

    Private Sub grabar_primeros_paneles()

    End Sub

    ''' <summary>
    ''' The extra panel (kind of protection, dwellings) is shown only while official protection is answered Si.
    ''' </summary>
    Private Sub radio_24_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radio_24.CheckedChanged
        If radio_24.Checked = True Then
            Panel1_1.Visible = True
        Else
            Panel1_1.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the page list after the three fixed pages. Judging by its callers, option 1 is new
    ''' build with demolition (phases 0 to 4 and 7), option 2 is new build without it (phases 0 to
    ''' 4), option 3 is refurbishment with demolition (5, 6, 7), and option 4 is refurbishment
    ''' without it (5, 6). fases needs at least eight entries.
    ''' </summary>
    Private Sub coloca_paneles(ByVal opcion As Integer)
        ' The flags are cleared before the Select, so an unknown option leaves fases all False
        ' while paneles and the step count stay as they were.
        For i As Integer = 0 To fases.Length - 1
            fases(i) = False
        Next
        Select Case opcion
            Case 1    'Nueva planta
                fases(0) = True
                fases(1) = True
                fases(2) = True
                fases(3) = True
                fases(4) = True
                fases(7) = True
            Case 2    'Rehabilitacion
                fases(0) = True
                fases(1) = True
                fases(2) = True
                fases(3) = True
                fases(4) = True
            Case 3  'con demolicion
                fases(5) = True
                fases(6) = True
                fases(7) = True
            Case 4  'sin demolicion
                fases(5) = True
                fases(6) = True
            Case 5 'con y sin dem
                fases(7) = True
            Case 6 ' a type with no demolition answer yet: only the fixed panels
            Case Else
                Exit Sub
        End Select
        Dim cont_true As Integer = 0
        Dim pos_array As Integer = 0

        For i As Integer = 0 To fases.Length - 1
            If fases(i) Then
                cont_true += 1
            End If
        Next
        ' Preserve keeps the three fixed pages at indexes 0 to 2. Option 1 sets six flags, so
        ' paneles gets indexes 0 to 8 and PasosTotales becomes 9. Option 6 sets none, which trims
        ' the list back to the fixed pages.
        ReDim Preserve paneles(2 + cont_true)
        progressCaracteristicas.PasosTotales = 3 + cont_true
        For i As Integer = 0 To fases.Length - 1

            If fases(i) Then
                pos_array += 1
                ' pos_array is increased before use, so the first selected phase page lands at
                ' index 3 and the rest follow in phase order.
                paneles(2 + pos_array) = fases_paneles(i)
            End If
        Next
    End Sub

    Private Sub LinkLabel_siguiente_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel_siguiente.LinkClicked
        ' Moves forward only while there is a later step; on the last step the click changes
        ' nothing. The progress position is 1-based, so page index 0 shows as step 1.
        If Not panel_actual >= progressCaracteristicas.PasosTotales - 1 Then
            panel_actual += 1
            For i As Integer = 0 To paneles.Length - 1
                paneles(i).Visible = False
            Next
            paneles(panel_actual).Visible = True

        End If
        progressCaracteristicas.PosicionActual = panel_actual + 1
    End Sub

    Private Sub LinkLabel_anterior_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel_anterior.LinkClicked
        ' Stops at the first page. The position is refreshed even when nothing moved.
        If panel_actual > 0 Then
            panel_actual -= 1
            For i As Integer = 0 To paneles.Length - 1
                paneles(i).Visible = False
            Next
            paneles(panel_actual).Visible = True
        End If
        progressCaracteristicas.PosicionActual = panel_actual + 1
    End Sub

    Private Sub progressCaracteristicas_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles progressCaracteristicas.MouseDown
        Dim x_inicio As Integer = CInt(sender.location.x)
        Dim width_prog As Integer = CInt(sender.size.width)
        Dim pasos_totales As Integer = progressCaracteristicas.PasosTotales
        ' Step width is rounded to whole pixels. Example: width 400, 9 steps gives 400 / 9 =
        ' 44.4, so 44 pixels; a click at e.X 130 gives 2.95, which selects panel index 2. A zero
        ' width gives Infinity or NaN, which fails the range check below, so the shown panel
        ' stays.
        Dim num_pixeles_por_paso As Double = Math.Round(width_prog / pasos_totales)
        Dim numero_paso_pulsado As Double = e.X / CLng(num_pixeles_por_paso)

        ' A click past the last whole step is rejected. With width 400 and 9 steps, each step is
        ' 44 pixels, so e.X 398 gives 9.04, which is not below 9, and the shown panel stays.
        If numero_paso_pulsado < progressCaracteristicas.PasosTotales And numero_paso_pulsado >= 0 Then
            ' The step number is truncated, so a click anywhere within a step selects that step.
            panel_actual = CInt(Math.Floor(numero_paso_pulsado))
            For i As Integer = 0 To paneles.Length - 1
                paneles(i).Visible = False
            Next
            paneles(panel_actual).Visible = True
        End If
        progressCaracteristicas.PosicionActual = panel_actual + 1

    End Sub

    ''' <summary>
    ''' Panel3_1 is shown only while new build is selected; chosen again after another type, its pages
    ''' follow the demolition answer it kept, and with none yet only the fixed pages.
    ''' </summary>
    Private Sub radio_27_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radio_27.CheckedChanged
        If radio_27.Checked = True Then
            Panel3_1.Visible = True
            ' Choosing new build again uses the demolition answer it kept: radio_30 selects option
            ' 1 and radio_31 selects option 2.
            If radio_30.Checked Then coloca_paneles(1)
            If radio_31.Checked Then coloca_paneles(2)
            If Not radio_30.Checked And Not radio_31.Checked Then coloca_paneles(6)
        Else
            Panel3_1.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Panel3_2 is shown only while refurbishment is selected; its pages follow its kept demolition answer
    ''' in the same way.
    ''' </summary>
    Private Sub radio_28_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radio_28.CheckedChanged
        If radio_28.Checked = True Then
            Panel3_2.Visible = True
            ' For refurbishment, radio_32 selects option 3 and radio_33 selects option 4.
            If radio_32.Checked Then coloca_paneles(3)
            If radio_33.Checked Then coloca_paneles(4)
            If Not radio_32.Checked And Not radio_33.Checked Then coloca_paneles(6)
        Else
            Panel3_2.Visible = False
        End If
    End Sub
End Class
