' Drives a multi-page form and builds its report. The pages live in the ordered array paneles, and
' panel_actual holds the 0-based index of the page on screen. Every navigation handler hides all
' pages, shows the chosen one, sets the step bar's 1-based position and then calls
' comprobar_lb_siguiente_y_anterior. Poner_Panel and Quitar_Panel change the page sequence at run
' time. generar_rtf first fixes fichero and directorio, then calls montar_xml to write the XML
' report, then renders it to RTF. xml_panel, xml_radio and xml_subpanel call one another
' recursively to turn the selected controls into elements, using text looked up in the catalog
' database.
Imports System.IO
Imports System.Data
Partial Public Class Form_estudio_bas_seguridad_salud
    Inherits formulario_resx.form_resx
    ''' <summary>
    ''' Keeps flag4 in step with RadioButton1 and marks the form as modified on every toggle. The
    ''' informational message appears only when the button becomes checked.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        If RadioButton1.Checked = True Then
            mostrar_mensaje(49, True, MsgBoxStyle.Information, "")
            flag4 = True
        Else
            flag4 = False
        End If
        modificado = True
    End Sub
#Region "paginas"
    ''' <summary>
    ''' On the first page (index 0) the page does not change, but the step bar and the link
    ''' visibility are still updated.
    ''' </summary>
    Private Sub LinkLabel_anterior_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_anterior.LinkClicked
        If (panel_actual > 0) Then
            panel_actual = panel_actual - 1
            Dim p As Integer
            For p = 0 To paneles.Length - 1
                ' Hiding every page before showing one ensures that exactly one page of the
                ' sequence is visible, whatever the earlier state.
                paneles(p).Visible = False
            Next
            paneles(panel_actual).Visible = True
            paneles(panel_actual).BringToFront()
        End If
        ' The step bar counts from 1 while panel_actual counts from 0, so index 2 is shown as step
        ' 3.
        progressCaracteristicas.PosicionActual = panel_actual + 1

        comprobar_lb_siguiente_y_anterior()
    End Sub

    ''' <summary>
    ''' Mirror of the previous-page handler. It stops at the last index, paneles.Length - 1, so it
    ''' never walks past the end of the array.
    ''' </summary>
    Private Sub LinkLabel_siguiente_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_seguinte.LinkClicked
        If (panel_actual < paneles.Length - 1) Then
            panel_actual = panel_actual + 1
            Dim p As Integer
            For p = 0 To paneles.Length - 1
                paneles(p).Visible = False
            Next
            paneles(panel_actual).Visible = True
            paneles(panel_actual).BringToFront()
        End If
        progressCaracteristicas.PosicionActual = panel_actual + 1

        comprobar_lb_siguiente_y_anterior()
    End Sub

    Private Sub progressCaracteristicas_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles progressCaracteristicas.MouseDown
        Dim ancho_control As Integer = sender.size.width
        Dim pasos_totales As Integer = progressCaracteristicas.PasosTotales
        ' Splits the control width into PasosTotales equal segments and picks the clicked one.
        ' With a width of 300 and 6 steps, each segment is 50 px, so a click at X=175 gives
        ' Floor(3.5) = 3, the fourth page.
        Dim nuevo_valor As Integer = Math.Floor(e.X / (ancho_control / pasos_totales))
        ' PasosTotales is compared here, not paneles.Length. Poner_Panel and Quitar_Panel set
        ' PasosTotales to paneles.Length after each change. A click on the current page or outside
        ' the range leaves the page unchanged.
        If nuevo_valor < progressCaracteristicas.PasosTotales And nuevo_valor >= 0 And nuevo_valor <> panel_actual Then
            panel_actual = nuevo_valor
            Dim p As Integer
            For p = 0 To paneles.Length - 1
                paneles(p).Visible = False
            Next
            paneles(panel_actual).Visible = True
            paneles(panel_actual).BringToFront()
        End If
        progressCaracteristicas.PosicionActual = panel_actual + 1
        comprobar_lb_siguiente_y_anterior()
    End Sub
#End Region
    ''' <summary>
    ''' Hides "next" on the last step and "previous" on step 1. With a single step both links are
    ''' hidden, and the step bar itself is hidden whenever there are one or no steps.
    ''' </summary>
    Private Sub comprobar_lb_siguiente_y_anterior()
        If progressCaracteristicas.PosicionActual = progressCaracteristicas.PasosTotales Then
            Lkl_seguinte.Visible = False
        Else
            Lkl_seguinte.Visible = True
        End If
        If progressCaracteristicas.PosicionActual = 1 Then
            Lkl_anterior.Visible = False
        Else
            Lkl_anterior.Visible = True
        End If
        If progressCaracteristicas.PasosTotales <= 1 Then
            progressCaracteristicas.Visible = False
        Else
            progressCaracteristicas.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Inserts p right after p_anterior, but only when p is not in paneles yet and p_anterior is.
    ''' Otherwise nothing happens. Example: [A,B,C] with p_anterior = A (j=0) grows to four slots, C
    ''' moves to 3, B moves to 2, and slot 1 becomes p, giving [A,p,B,C].
    ''' </summary>
    Private Sub Poner_Panel(ByVal p As Panel, ByVal p_anterior As Panel)
        Dim i As Integer = Array.IndexOf(paneles, p)
        Dim j As Integer = Array.IndexOf(paneles, p_anterior)
        If i = -1 And j > -1 Then
            Dim num As Integer = paneles.Length
            ' ReDim takes the upper bound, so paneles(num) yields num+1 elements, one more than
            ' before.
            ReDim Preserve paneles(num)
            ' Copying backwards avoids overwriting elements before they move. When p_anterior is
            ' the last page, the loop runs zero times and p is appended at the end.
            For m As Integer = num To j + 2 Step -1
                paneles(m) = paneles(m - 1)
            Next
            ' The new page is made visible but sent behind the others. It only comes to the front
            ' when navigation selects it and calls BringToFront.
            p.SendToBack()
            p.Visible = True
            paneles(j + 1) = p
            progressCaracteristicas.PasosTotales = paneles.Length
            comprobar_lb_siguiente_y_anterior()
        End If
    End Sub

    ''' <summary>
    ''' Removes p by shifting the later entries one place left and then shrinking the array.
    ''' Example: [A,p,B,C] with i=1 moves B to 1 and C to 2, then keeps three elements, giving
    ''' [A,B,C].
    ''' </summary>
    Private Sub Quitar_Panel(ByVal p As Panel)
        Dim i As Integer = Array.IndexOf(paneles, p)
        If i > -1 Then
            paneles(i).Visible = False
            Dim num As Integer = paneles.Length
            For j As Integer = i To num - 2
                paneles(j) = paneles(j + 1)
            Next
            ' An upper bound of num - 2 keeps num - 1 elements, which drops the duplicated last
            ' slot left by the shift.
            ReDim Preserve paneles(num - 2)
            progressCaracteristicas.PasosTotales = paneles.Length
            comprobar_lb_siguiente_y_anterior()
        End If
    End Sub

    ''' <summary>
    ''' Maps the fixed names Panel6 to Panel12 onto fases(0) to fases(6). Any other name returns
    ''' True, so unlisted parent panels are always included in the report.
    ''' </summary>
    Private Function panel_visible(ByVal panel_padre As Panel) As Boolean
        Dim b As Boolean = False
        Select Case panel_padre.Name
            Case "Panel6"
                b = fases(0)
            Case "Panel7"
                b = fases(1)
            Case "Panel8"
                b = fases(2)
            Case "Panel9"
                b = fases(3)
            Case "Panel10"
                b = fases(4)
            Case "Panel11"
                b = fases(5)
            Case "Panel12"
                b = fases(6)
            Case Else
                b = True
        End Select
        Return b
    End Function
#Region "rtf"
    ''' <summary>
    ''' fichero and directorio must be set before montar_xml runs, because montar_xml builds the XML
    ''' path from them. gen_rtf then reads the file that montar_xml wrote.
    ''' </summary>
    Private Sub generar_rtf()
        fichero = funciones.funciones.get_fichero_rtf(Id_Form, idiomaToInt, oConn_CAT, "documentos")
        directorio = funciones.funciones.get_directorio_rtf(Id_Form, idiomaToInt, oConn_CAT, "documentos")
        Dim fichero_def As String
        ' In text mode fichero is temporarily swapped for Plantilla, so the XML and RTF are
        ' produced under the template name. The form's own name is restored at the end.
        If Radio_01_texto.Checked = True Then

            fichero_def = fichero
            fichero = Plantilla
        End If
        Dim xml_doc As New funciones.clase_xml(oConn_P, oConn_CAT, ruta_proyecto, idioma, Nothing)
        montar_xml()
        xml_doc.gen_rtf(fichero, directorio, False, False, False, False, False, False, "", True)
        If Radio_01_texto.Checked = True Then
            ' Builds three paths: the final output under the form's own name, the RTF just
            ' generated under the template name, and the template base path without suffix, which
            ' the insertion helper receives together with the "_gen.rtf" suffix.
            Dim fichero_def_gen As String = ruta_proyecto + directorio + IO.Path.DirectorySeparatorChar + fichero_def + "_gen.rtf"
            Dim fichero_gen As String = ruta_proyecto + directorio + IO.Path.DirectorySeparatorChar + fichero + "_gen.rtf"
            Dim fichero_gen_sin_im As String = ruta_proyecto + directorio + IO.Path.DirectorySeparatorChar + fichero
            Dim objeto_control_texto(0) As controles.TextControl_01
            Dim p(0) As String
            p(0) = "mem_texto_rtf_mem"
            objeto_control_texto(0) = Me.TextControl_011
            ' The helper receives parallel one-element arrays that pair the key mem_texto_rtf_mem
            ' with TextControl_011.
            funciones.funciones.Insertar_textos_TXTextControl(p, objeto_control_texto, fichero_gen_sin_im, TextControl_INVISIBLE.TextControl, "_gen.rtf")
            ' File.Move throws when the destination exists, so any earlier output is deleted
            ' first. Errors from the delete and the move are ignored, so generar_rtf always
            ' completes.
            If IO.File.Exists(fichero_def_gen) Then
                Try
                    IO.File.Delete(fichero_def_gen)
                Catch ex As Exception

                End Try
            End If
            Try

                IO.File.Move(fichero_gen, fichero_def_gen)

            Catch ex As Exception

            End Try

            fichero = fichero_def
        End If
    End Sub
    ''' <summary>
    ''' Opens the same path pattern that generar_rtf writes, so it depends on fichero and directorio
    ''' from an earlier generation. The returned viewer is kept in form_visualizador.
    ''' </summary>
    Private Sub visualizar_rtf()
        form_visualizador = funciones.clase_xml.visualizar_rtf(Me, ruta_proyecto + directorio + IO.Path.DirectorySeparatorChar + fichero + "_gen.rtf")
    End Sub
#End Region
#Region "xml"
    ''' <summary>
    ''' Assembles the whole document as one string and then writes it as UTF-8, overwriting any
    ''' existing file. Assistance mode emits the panel data, the loose controls, the seven table
    ''' fragments and the general data. Text mode emits only a title. If neither radio button is
    ''' checked, only the root element is written.
    ''' </summary>
    Private Sub montar_xml()
        Dim reader As New funciones.clase_xml(oConn_P, oConn_CAT, ruta_proyecto, idioma, Nothing)
        Dim file As System.IO.StreamWriter
        file = New System.IO.StreamWriter(ruta_proyecto + directorio + IO.Path.DirectorySeparatorChar + fichero + ".xml", False, System.Text.Encoding.UTF8)
        Dim texto As String
        texto = "<?xml version=""1.0"" encoding=""UTF-8"" ?>"
        texto += "<?xml-stylesheet href=""NBE-CA-88.xslt"" type=""text/xsl""?><informe>"
        If Radio_01_asistencia.Checked = True Then
            For i As Integer = 0 To paneles_control.Length - 1
                ' Visibility is checked on each control panel's parent, so panels under a phase
                ' switched off in fases are left out.
                If panel_visible(paneles_control(i).panel.Parent) = True Then
                    texto = texto + xml_panel(paneles_control(i).panel, paneles_control(i).tabla)
                End If
            Next
            ' Each entry is tested in a fixed order: checkbox first, then textbox, and otherwise
            ' radiobtn. A checkbox or radio button gives "X" or an empty value. A text box gives
            ' its text, escaped.
            For j As Integer = 0 To tex_box_no_generados.Length - 1
                Dim valor As String
                If tex_box_no_generados(j).checkbox Is Nothing Then
                    If tex_box_no_generados(j).textbox Is Nothing Then
                        If tex_box_no_generados(j).radiobtn.Checked = True Then
                            valor = "X"
                        Else
                            valor = ""
                        End If
                    Else
                        valor = funciones.clase_xml.pasar_texto_a_texto_xml(tex_box_no_generados(j).textbox.Text)
                    End If
                Else
                    If tex_box_no_generados(j).checkbox.Checked = True Then
                        valor = "X"
                    Else
                        valor = ""
                    End If
                End If
                Dim nombre_text As String = tex_box_no_generados(j).nombre
                texto = texto + "<" + nombre_text + ">" + valor + "</" + nombre_text + ">"
            Next
            ' tabla1 to tabla7 are placed inside their wrapper elements without escaping, so they
            ' go in as markup fragments.
            texto = texto + "<tabla1>" + tabla1
            texto = texto + "</tabla1>"
            texto = texto + "<tabla2>" + tabla2
            texto = texto + "</tabla2>"
            texto = texto + "<tabla3>" + tabla3
            texto = texto + "</tabla3>"
            texto = texto + "<tabla4>" + tabla4
            texto = texto + "</tabla4>"
            texto = texto + "<tabla5>" + tabla5
            texto = texto + "</tabla5>"
            texto = texto + "<tabla6>" + tabla6
            texto = texto + "</tabla6>"
            texto = texto + "<tabla7>" + tabla7
            texto = texto + "</tabla7>"
            texto = texto + xml_datos_generales()
        ElseIf Radio_01_texto.Checked = True Then
            texto = texto + "<titulo_rtf>" + funciones.funciones.pasar_texto_a_texto_xml_rtf(mostrar_mensaje("titulo_justificacion_seguridad_salud", False, MsgBoxStyle.Information, "")) + "</titulo_rtf>"
        End If
        ' The conversion runs once on the fully assembled string, so it covers every fragment. The
        ' closing root tag is written afterwards as a separate line.
        texto = funciones.funciones.pasar_texto_a_texto_xml_rtf_acentos(texto)
        file.WriteLine(texto)
        file.WriteLine("</informe>")
        file.Close()
    End Sub
    ''' <summary>
    ''' Builds the project-level elements: description, address and locality from the first row of
    ''' Datos_Proyecto; the coordinator, budget, duration and worker count from text boxes; a
    ''' place-and-date line; and the promoter and architect lists. It sets the shared acceso_bd to
    ''' oConn_P, after xml_panel has used it with oConn_CAT.
    ''' </summary>
    Private Function xml_datos_generales() As String
        Dim texto As String
        Dim meses(11) As String
        ' Month names are filled only for languages 0 and 1. For any other value the entries stay
        ' Nothing and concatenate as empty text in fecha_lugar.
        Select Case idiomaToInt()
            Case 0
                meses(0) = "Enero"
                meses(1) = "Febrero"
                meses(2) = "Marzo"
                meses(3) = "Abril"
                meses(4) = "Mayo"
                meses(5) = "Junio"
                meses(6) = "Julio"
                meses(7) = "Agosto"
                meses(8) = "Septiembre"
                meses(9) = "Octubre"
                meses(10) = "Noviembre"
                meses(11) = "Diciembre"
            Case 1
                meses(0) = "Xaneiro"
                meses(1) = "Febreiro"
                meses(2) = "Marzo"
                meses(3) = "Abril"
                meses(4) = "Maio"
                meses(5) = "Xuño"
                meses(6) = "Xullo"
                meses(7) = "Agosto"
                meses(8) = "Setembro"
                meses(9) = "Outubro"
                meses(10) = "Novembro"
                meses(11) = "Decembro"
        End Select
        acceso_bd.conexion = oConn_P
        Dim consulta As String = "Select * from Datos_Proyecto"
        Dim municipio As String = ""
        Dim provincia As String = ""
        Dim M_ds As System.Data.DataSet = acceso_bd.ejecuta_consulta(consulta, error_txt)
        ' If the query fails or returns no rows, the three project elements are skipped. municipio
        ' then stays empty, so localidade_obra and fecha_lugar start with no place name.
        If error_txt = "" Then
            If M_ds.Tables(0).Rows.Count > 0 Then
                municipio = funciones.funciones.FixNull(M_ds.Tables(0).Rows(0)("municipio"))
                provincia = funciones.funciones.FixNull(M_ds.Tables(0).Rows(0)("provincia"))
                texto = texto + "<tipo_obra>" + funciones.clase_xml.pasar_texto_a_texto_xml(funciones.funciones.FixNull(M_ds.Tables(0).Rows(0)("descripcion"))) + "</tipo_obra>"
                texto = texto + "<situacion_obra>" + funciones.clase_xml.pasar_texto_a_texto_xml(funciones.funciones.FixNull(M_ds.Tables(0).Rows(0)("direccion"))) + "</situacion_obra>"
                texto = texto + "<localidade_obra>" + funciones.clase_xml.pasar_texto_a_texto_xml(municipio + ", " + provincia) + "</localidade_obra>"
            End If
        End If
        texto = texto + "<coordinador_ss_obra>" + funciones.clase_xml.pasar_texto_a_texto_xml(tb_coordinador.Text) + "</coordinador_ss_obra>"
        texto = texto + "<PEM_obra>" + TextBox11.Text + "</PEM_obra>"
        ' The " días" suffix is added only when a duration was entered. An empty box gives an
        ' empty element.
        texto = texto + "<duracion_obra>" + If(TextBox8.Text = "", "", TextBox8.Text + " días") + "</duracion_obra>"
        texto = texto + "<numero_trabajadores>" + TextBox7.Text + "</numero_trabajadores>"
        ' The current month selects meses(Month - 1). With day 5 in month 3 in language 0, the
        ' line reads "<municipio>, a 5 de Marzo de " followed by the current year.
        texto = texto + "<fecha_lugar>" + municipio + ", a " + Date.Now.Day.ToString + " de " + meses(Date.Now.Month - 1) + " de " + Date.Now.Year.ToString + "</fecha_lugar>"
        texto = texto + "<promotor_obra>" + cargar_promotores() + "</promotor_obra>"
        texto = texto + "<arquitecto_obra>" + cargar_arquitectos() + "</arquitecto_obra>"

        Return texto
    End Function
    ''' <summary>
    ''' Lists the agents with id_tipo = 1 as one sentence. Names are separated by ", ", except that
    ''' the last two are joined by the text of message 171 with a space on each side. Example with
    ''' three rows A, B and C: j=0 adds ", ", j=1 adds the joined text, and j=2 adds nothing, giving
    ''' "A, B &lt;text&gt; C".
    ''' </summary>
    Private Function cargar_arquitectos() As String
        Dim Consulta As String
        Dim Acceso_BD As New Acceso_datos.Acceso_datos
        Dim error_texto As String
        Consulta = "SELECT * FROM Datos_Agentes WHERE id_tipo = 1"
        Dim lista As String = ""
        Acceso_BD.conexion = oConn_P
        Dim M_ds As DataSet = Acceso_BD.ejecuta_consulta(Consulta, error_texto)
        If error_texto = "" Then
            Dim N_registro As Integer = M_ds.Tables(0).Rows.Count
            If N_registro > 0 Then
                Dim caracter As String = " "
                For j As Integer = 0 To N_registro - 1
                    ' j < N-2 covers every name before the last two, j = N-2 is the second-to-last
                    ' name, and the last name gets no separator. A single row gives just that
                    ' name.
                    If j < N_registro - 2 Then
                        caracter = ", "
                    ElseIf j < N_registro - 1 Then
                        caracter = " " + mostrar_mensaje(171, False, MsgBoxStyle.Information, "") + " "
                    Else
                        caracter = ""
                    End If
                    lista &= funciones.clase_xml.pasar_texto_a_texto_xml(M_ds.Tables(0).Rows(j).Item("nombre") & " " & M_ds.Tables(0).Rows(j).Item("apellido")) & caracter
                Next
            End If
        End If
        Return lista
    End Function
    ''' <summary>
    ''' Same list building as cargar_arquitectos, but for the agents with id_tipo = 4.
    ''' </summary>
    Private Function cargar_promotores() As String
        Dim Consulta As String
        Dim Acceso_BD As New Acceso_datos.Acceso_datos
        Dim error_texto As String
        Consulta = "SELECT * FROM Datos_Agentes WHERE id_tipo = 4"
        Dim lista As String = ""
        Acceso_BD.conexion = oConn_P
        Dim M_ds As DataSet = Acceso_BD.ejecuta_consulta(Consulta, error_texto)
        If error_texto = "" Then
            Dim N_registro As Integer = M_ds.Tables(0).Rows.Count
            If N_registro > 0 Then
                Dim caracter As String = " "
                For j As Integer = 0 To N_registro - 1
                    If j < N_registro - 2 Then
                        caracter = ", "
                    ElseIf j < N_registro - 1 Then
                        caracter = " " + mostrar_mensaje(171, False, MsgBoxStyle.Information, "") + " "
                    Else
                        caracter = ""
                    End If
                    lista &= funciones.clase_xml.pasar_texto_a_texto_xml(M_ds.Tables(0).Rows(j).Item("nombre") & " " & M_ds.Tables(0).Rows(j).Item("apellido")) & caracter
                Next
            End If
        End If
        Return lista
    End Function

    ''' <summary>
    ''' Walks the panel's direct controls in order. Group boxes are searched one level deep, for
    ''' radio buttons only. Each selected control looks up its row in tabla + "idioma" by its Tag
    ''' and the current language. If the row's Tabla column is not "No", the matching sub-panel is
    ''' processed recursively. Example: with tabla "T" and Tabla "3", the sub-panel panel.Name +
    ''' "_3" is read against T3_idioma.
    ''' </summary>
    Private Function xml_panel(ByVal panel As Panel, ByVal tabla As String) As String
        Dim consulta As String
        ' tabla_m and num_subp_asociada are declared outside the loop, so their values carry over
        ' between controls until they are reassigned.
        Dim tabla_m As String = ""
        Dim num_subp_asociada As String = ""
        Dim m_ds As DataSet

        Dim sub_panel_asociado As Panel
        Dim subpanel_xml As String = ""
        ' This routine and xml_radio set the shared accessor to the catalog connection, and
        ' xml_datos_generales switches it to the project connection. montar_xml calls them in that
        ' order.
        acceso_bd.conexion = oConn_CAT
        For i As Integer = 0 To panel.Controls.Count - 1
            ' Matching is on the exact type name, so controls of derived types match none of the
            ' cases and are skipped.
            Select Case panel.Controls(i).GetType.ToString
                Case "System.Windows.Forms.GroupBox"
                    For j As Integer = 0 To panel.Controls(i).Controls.Count - 1
                        If panel.Controls(i).Controls(j).GetType.ToString = "System.Windows.Forms.RadioButton" Then
                            subpanel_xml += xml_radio(panel.Controls(i).Controls(j), panel, tabla)
                        End If
                    Next
                Case "System.Windows.Forms.RadioButton"
                    subpanel_xml += xml_radio(panel.Controls(i), panel, tabla)
                Case "System.Windows.Forms.CheckBox"
                    Dim texto_titulo As String = ""
                    Dim texto_grado As String = ""
                    Dim checkbox As CheckBox = panel.Controls(i)
                    Dim texto_documento As String
                    ' An unchecked checkbox produces no output, and its sub-panel is not visited.
                    If checkbox.Checked = True Then
                        subpanel_xml += "<" + checkbox.Name + ">"
                        subpanel_xml += "<nombre_" + checkbox.Name + ">"
                        consulta = " Select * from " + tabla + "idioma where  Id=" & checkbox.Tag & " and idioma = " & idiomaToInt()
                        m_ds = acceso_bd.ejecuta_consulta(consulta, error_txt)
                        If m_ds.Tables(0).Rows.Count > 0 Then
                            Try
                                texto_documento = m_ds.Tables(0).Rows(0).Item("Texto_Doc")
                            Catch ex As Exception
                                texto_documento = ""
                            End Try
                            ' Splits Texto_Doc at the first "\cell" marker, which is 5 characters
                            ' long. "abc\cellxyz" gives the title "abc" and the grade "xyz".
                            ' Without a marker, the whole text is the title and the grade is
                            ' empty.
                            If texto_documento.IndexOf("\cell") <> -1 Then
                                Try
                                    texto_titulo = texto_documento.Substring(0, texto_documento.IndexOf("\cell"))
                                    texto_grado = texto_documento.Substring(texto_documento.IndexOf("\cell") + 5, texto_documento.Length - texto_documento.IndexOf("\cell") - 5)
                                Catch ex As Exception
                                End Try
                            Else
                                texto_titulo = texto_documento
                                texto_grado = ""
                            End If
                            subpanel_xml += texto_titulo
                            Try
                                ' A failed read of the Tabla column, such as a missing column or a
                                ' null value, is treated as "no associated sub-panel".
                                tabla_m = m_ds.Tables(0).Rows(0).Item("Tabla")
                                If tabla_m = "No" Then
                                    tabla_m = ""
                                Else
                                    num_subp_asociada = tabla_m
                                    tabla_m = tabla + tabla_m + "_"
                                End If
                            Catch ex As Exception
                                tabla_m = ""
                            End Try
                        End If
                        subpanel_xml += "</nombre_" + checkbox.Name + ">"
                        subpanel_xml += "<grado_" + checkbox.Name + ">" + texto_grado + "</grado_" + checkbox.Name + ">"
                        subpanel_xml += "</" + checkbox.Name + ">"
                        If tabla_m <> "" Then
                            sub_panel_asociado = get_subpanel(panel, num_subp_asociada)
                            subpanel_xml += xml_subpanel(sub_panel_asociado, tabla_m)

                        End If
                    End If
                ' A text box always emits its element, but its text goes in only when a catalog
                ' row is found. The XML of its sub-panel is added after the closing tag, not
                ' nested inside it.
                Case "System.Windows.Forms.TextBox"
                    Dim subpanel As Object = ""
                    Dim txt_box As TextBox = panel.Controls(i)
                    subpanel_xml += "<" + txt_box.Name + ">"
                    consulta = " Select * from " + tabla + "idioma where  Id=" & txt_box.Tag & " and idioma = " & idiomaToInt()
                    m_ds = acceso_bd.ejecuta_consulta(consulta, error_txt)
                    If m_ds.Tables(0).Rows.Count > 0 Then
                        subpanel_xml += txt_box.Text
                        Try
                            tabla_m = m_ds.Tables(0).Rows(0).Item("Tabla")
                            If tabla_m = "No" Then
                                tabla_m = ""
                            Else
                                num_subp_asociada = tabla_m
                                tabla_m = tabla + tabla_m + "_"
                            End If
                        Catch ex As Exception
                            tabla_m = ""
                        End Try
                        If tabla_m <> "" Then
                            sub_panel_asociado = get_subpanel(panel, num_subp_asociada)
                            subpanel = xml_subpanel(sub_panel_asociado, tabla_m)

                        End If
                    End If
                    subpanel_xml += "</" + txt_box.Name + ">"
                    subpanel_xml &= subpanel
            End Select
        Next

        Return subpanel_xml
    End Function
    ''' <summary>
    ''' For a checked button this emits an element holding the catalog text, then the XML of any
    ''' associated sub-panel. An unchecked button reaches End Function and returns Nothing, which
    ''' the callers' += appends as nothing.
    ''' </summary>
    Private Function xml_radio(ByVal rd As RadioButton, ByVal panel As Panel, ByVal tabla As String) As String

        acceso_bd.conexion = oConn_CAT
        Dim consulta As String
        If rd.Checked = True Then
            Dim m_ds As DataSet
            Dim num_subp_asociada As String
            Dim sub_panel_asociado As Panel
            Dim subpanel_xml As String
            Dim tabla_m As String
            subpanel_xml += "<" + rd.Name + ">"
            consulta = " Select * from " + tabla + "idioma where  Id=" & rd.Tag & " and idioma = " & idiomaToInt()
            m_ds = acceso_bd.ejecuta_consulta(consulta, error_txt)
            If m_ds.Tables(0).Rows.Count > 0 Then
                subpanel_xml &= m_ds.Tables(0).Rows(0).Item("Texto_Doc")
                Try
                    tabla_m = m_ds.Tables(0).Rows(0).Item("Tabla")
                    If tabla_m = "No" Then
                        tabla_m = ""
                    Else
                        num_subp_asociada = tabla_m
                        tabla_m = tabla + tabla_m + "_"
                    End If
                Catch ex As Exception
                    tabla_m = ""
                End Try
            End If
            subpanel_xml += "</" + rd.Name + ">"
            If tabla_m <> "" Then
                sub_panel_asociado = get_subpanel(panel, num_subp_asociada)
                subpanel_xml += xml_subpanel(sub_panel_asociado, tabla_m)
            End If


            Return subpanel_xml
        End If
    End Function
    ''' <summary>
    ''' Searches the panel's siblings, the children of its parent, for the name panel.Name + "_" +
    ''' nombre and returns the first match. It returns Nothing when no sibling matches.
    ''' </summary>
    Private Function get_subpanel(ByVal panel As Panel, ByVal nombre As String) As Panel
        Dim sub_panel As Panel
        For j As Integer = 0 To panel.Parent.Controls.Count - 1
            If panel.Parent.Controls(j).Name = panel.Name + "_" + nombre Then
                sub_panel = panel.Parent.Controls(j)
                Exit For
            End If

        Next
        Return sub_panel

    End Function
    ''' <summary>
    ''' Wraps xml_panel under the derived table prefix. This closes the recursion, which goes on as
    ''' long as each row found names another sub-panel.
    ''' </summary>
    Private Function xml_subpanel(ByVal panel As Panel, ByVal tabla As String) As String
        Dim aux As String = ""
        aux += xml_panel(panel, tabla)
        Return aux
    End Function
#End Region
End Class
