' A Windows form for recording urban-planning compliance, backed by the project database in
' oConn_P. It holds a list of parameter, regulation and project rows, three planning text boxes
' and a free text control. The form is laid out as a wizard of panels, moved through by two links
' and a clickable progress bar. The asistencia and texto radio buttons add or remove the second
' and third panels. Saving rewrites the database rows and then builds an XML report that clase_xml
' turns into RTF, which the preview button opens. Edits set modificado, and closing the form saves
' only when that flag is set.
Imports funciones
Imports funciones.funciones
Imports controles
Public Class Form_Proyecto_Basico_normativa_urbanistica
    Inherits formulario_resx.form_resx


    ''' <summary>
    ''' oConn_P is the connection for every read and write here; oConn_Cat is only passed to the RTF
    ''' path lookups and to clase_xml.
    ''' </summary>
    Public oConn_P As OleDb.OleDbConnection
    Public oConn_G As OleDb.OleDbConnection
    Public oConn_Cat As OleDb.OleDbConnection
    Public ruta_proyecto As String
    ''' <summary>
    ''' Set by each edit handler and cleared after loading and after saving; the Closing handler
    ''' saves only while it is True.
    ''' </summary>
    Friend modificado As Boolean = False
    ''' <summary>
    ''' Xerar_rtf sets fichero and directorio from the form id and language, and leaves fichero
    ''' holding the output name that the preview opens.
    ''' </summary>
    Friend fichero As String
    Friend directorio As String
    Public error_txt As String
    ''' <summary>
    ''' Wizard order of the panels. Load fills the three initial slots, and Poner_Panel and
    ''' Quitar_Panel grow or shrink the array while keeping PasosTotales equal to its length.
    ''' </summary>
    Dim paneles(2) As Panel
    ''' <summary>
    ''' Zero-based index into paneles; the progress bar position is this value plus one.
    ''' </summary>
    Dim panel_actual As Integer
    Dim contador_panel As Integer = 0
    Public id_proyecto As Integer
    Dim oculto As Boolean = True
    ''' <summary>
    ''' Shared data helper. Its connection is pointed at oConn_P before each use and closed after
    ''' loading and after building the XML.
    ''' </summary>
    Dim acceso_bd As New Acceso_datos.Acceso_datos


    ''' <summary>
    ''' Last preview window opened; it is closed before a new one is shown, so at most one stays
    ''' open.
    ''' </summary>
    Private form_visualizador As VisualizadorRTF.visualizadorRTF

    ''' <summary>
    ''' Closing is wired here with AddHandler rather than a Handles clause.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitializeComponent()
        AddHandler Me.Closing, AddressOf Form_Proyecto_Basico_normativa_urbanistica_Closing
    End Sub

    ''' <summary>
    ''' Steps back one panel by hiding every panel and showing only the target. On the first panel
    ''' the index stays the same, but the bar and the links are still refreshed.
    ''' </summary>
    Private Sub LinkLabel_anterior_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel_anterior.LinkClicked
        If panel_actual > 0 Then
            panel_actual = panel_actual - 1
            Dim contador_3 As Integer
            For contador_3 = 0 To paneles.Length - 1
                paneles(contador_3).Visible = False
            Next
            paneles(panel_actual).Visible = True
            paneles(panel_actual).BringToFront()

        End If
        progressCaracteristicas.PosicionActual = panel_actual + 1
        comprobar_lb_siguiente_y_anterior()
    End Sub

    ''' <summary>
    ''' Steps forward one panel the same way; on the last panel nothing moves.
    ''' </summary>
    Private Sub LinkLabel_siguiente_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel_siguiente.LinkClicked
        If panel_actual < paneles.Length - 1 Then
            panel_actual = panel_actual + 1
            Dim contador_3 As Integer
            For contador_3 = 0 To paneles.Length - 1
                paneles(contador_3).Visible = False
            Next
            paneles(panel_actual).Visible = True
            paneles(panel_actual).BringToFront()

        End If
        progressCaracteristicas.PosicionActual = panel_actual + 1
        comprobar_lb_siguiente_y_anterior()

    End Sub

    Private Sub progressCaracteristicas_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles progressCaracteristicas.MouseDown
        Dim desde_posicion_x As Integer = CInt(sender.location.x)
        Dim anchura_total As Integer = CInt(sender.size.width)
        Dim pasos As Integer = progressCaracteristicas.PasosTotales
        ' Splits the bar into equal steps. For example, width 809 and 3 steps give round(809
        ' / 3) = 270. A click at X = 600 gives 600 \ 270 = 2, the third panel, and so does a
        ' click at X = 800.
        Dim anchura_paso As Double = Math.Round((anchura_total / pasos))
        Dim panel_x As Double = e.X \ anchura_paso
        ' Clicks that round into a step past the end are ignored. For example, width 805 and 3
        ' steps give a step of 268, so X = 804 gives 3, which is not below 3.
        If panel_x < progressCaracteristicas.PasosTotales And panel_x >= 0 Then
            panel_actual = CInt(panel_x)
            Dim contador_3 As Integer

            For contador_3 = 0 To paneles.Length - 1
                paneles(contador_3).Visible = False
            Next
            paneles(panel_actual).Visible = True
            paneles(panel_actual).BringToFront()

        End If

        progressCaracteristicas.PosicionActual = panel_actual + 1
        comprobar_lb_siguiente_y_anterior()
    End Sub

    ''' <summary>
    ''' Inserts p right after p_anterior, but only when p is absent and p_anterior is present, so
    ''' repeated calls add nothing twice. For example, {A,B} with C after A grows to three slots,
    ''' the loop copies B from slot 1 to slot 2, and C goes into slot 1, giving {A,C,B}.
    ''' </summary>
    Private Sub Poner_Panel(ByVal p As Panel, ByVal p_anterior As Panel)
        Dim indice_panel As Integer = Array.IndexOf(paneles, p)
        Dim indice_panel_anterior As Integer = Array.IndexOf(paneles, p_anterior)
        If indice_panel = -1 And indice_panel_anterior > -1 Then

            Dim long_paneles As Integer = paneles.Length
            ReDim Preserve paneles(long_paneles)
            Dim contador_3 As Integer
            ' Copies from the end downwards so that no entry is overwritten before it has been
            ' moved.
            For contador_3 = long_paneles To indice_panel_anterior + 2 Step -1
                paneles(contador_3) = paneles(contador_3 - 1)
            Next
            paneles(indice_panel_anterior + 1) = p
            progressCaracteristicas.PasosTotales = paneles.Length
        End If
        comprobar_lb_siguiente_y_anterior()


    End Sub
    ''' <summary>
    ''' Removes p by shifting later entries left and dropping the last slot. For example, {A,B,C}
    ''' without B becomes {A,C}. Only the array and the step count change; panel_actual and panel
    ''' visibility are left as they are.
    ''' </summary>
    Private Sub Quitar_Panel(ByVal p As Panel)

        Dim indice_panel As Integer = Array.IndexOf(paneles, p)
        If indice_panel > -1 Then
            Dim long_paneles As Integer = paneles.Length
            Dim contador_3 As Integer
            For contador_3 = indice_panel To long_paneles - 2
                paneles(contador_3) = paneles(contador_3 + 1)
            Next
            ReDim Preserve paneles(long_paneles - 2)
            progressCaracteristicas.PasosTotales = paneles.Length
        End If
        comprobar_lb_siguiente_y_anterior()

    End Sub

    ''' <summary>
    ''' With a single step the bar and both links are hidden. Otherwise the bar is shown, Next hides
    ''' on the last position and Previous hides on position 1.
    ''' </summary>
    Private Sub comprobar_lb_siguiente_y_anterior()
        If progressCaracteristicas.PasosTotales = 1 Then
            progressCaracteristicas.Visible = False
            LinkLabel_anterior.Visible = False
            LinkLabel_siguiente.Visible = False
        Else
            If progressCaracteristicas.Visible = False Then
                progressCaracteristicas.Visible = True
            End If
            If progressCaracteristicas.PosicionActual = progressCaracteristicas.PasosTotales Then
                LinkLabel_siguiente.Visible = False
            Else
                LinkLabel_siguiente.Visible = True
            End If
            If progressCaracteristicas.PosicionActual = 1 Then
                LinkLabel_anterior.Visible = False
            Else
                LinkLabel_anterior.Visible = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Reloading this form only refreshes the language-dependent information text.
    ''' </summary>
    Public Overrides Sub recargar_formulario()
        recargar_idioma()

    End Sub

    Private Sub recargar_idioma()
        ' Title and body come from the message catalogue. The title is passed as both heading and
        ' window title of the information control.
        Dim titulo_rtf As String = mostrar_mensaje("titulo_memoria_urbanistica", False, MsgBoxStyle.Information, "")
        Control_informacion.Cargar_Texto(mostrar_mensaje("info_memoria_urbanistica", False, MsgBoxStyle.Information, ""), titulo_rtf, "", titulo_rtf, controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)

    End Sub

    Private Sub Form_Proyecto_Basico_normativa_urbanistica_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Adds columns the later queries read, before anything is loaded.
        FTabla_inserta_campo_tabla("Cumplimiento_normativa_urb", "Parametro", "TEXT (255)", oConn_P)
        FTabla_inserta_campo_tabla("cumplimiento_normativa_planeamiento", "VolumenEdificado", "MEMO NULL", oConn_P)
        ' paneles is filled before the stored control values are loaded. Checking a radio button
        ' runs Colocacion_Asistencia_programa, which looks panels up in this array.
        paneles(0) = Pnl_01
        paneles(1) = Panel2
        paneles(2) = Panel1
        paneles(0).Visible = True
        paneles(0).BringToFront()
        Clase_paneis_estaticos.Cargar_valores_da_taboa_dun_formulario(Me, oConn_P, Me.Name & "_controis")

        Dim textos(0) As TextControl_01
        textos(0) = TextControl_011
        ' The path is ruta_proyecto, then 07 BD, then Textos, then the form name; grabar_datos
        ' saves to the same path.
        Cargar_TextControis(textos, ruta_proyecto & System.IO.Path.DirectorySeparatorChar & "07 BD" & System.IO.Path.DirectorySeparatorChar & "Textos" & System.IO.Path.DirectorySeparatorChar & Me.Name)
        cargar_valores()
        comprobar_lb_siguiente_y_anterior()
        recargar_idioma()
        ' Loading fires the TextChanged and CheckedChanged handlers, so the flag is reset after
        ' it.
        Me.modificado = False
    End Sub
    ''' <summary>
    ''' Fills the list from Cumplimiento_normativa_urb, skipping rows whose three fields are all
    ''' empty, then loads the single planning row into the three text boxes.
    ''' </summary>
    Private Sub cargar_valores()
        acceso_bd.conexion = oConn_P
        Dim dataset As DataSet
        Dim contador As Integer
        dataset = acceso_bd.ejecuta_consulta("SELECT * FROM Cumplimiento_normativa_urb", error_txt)
        For contador = 0 To dataset.Tables(0).Rows.Count - 1
            Dim cumplimiento As New Tipos_de_datos.Clase_parametro_urbanistico
            cumplimiento.Parametro = FixNull(dataset.Tables(0).Rows(contador)("parametro"))
            cumplimiento.Normativa = FixNull(dataset.Tables(0).Rows(contador)("Normativa"))
            cumplimiento.Proxecto = FixNull(dataset.Tables(0).Rows(contador)("Proyecto"))
            If cumplimiento.Normativa <> "" Or cumplimiento.Parametro <> "" Or cumplimiento.Proxecto <> "" Then
                Me.Control_lista_normativa_urbanistica.Engadir_elemento(cumplimiento)
            End If
        Next
        dataset = acceso_bd.ejecuta_consulta("SELECT * FROM Cumplimiento_normativa_urb_art59", error_txt)


        dataset = acceso_bd.ejecuta_consulta("SELECT * FROM cumplimiento_normativa_planeamiento", error_txt)
        ' A non-empty error_txt from this query is taken to mean the table is missing, so it is
        ' created with three memo columns and the boxes stay empty.
        If error_txt = "" Then

            If dataset.Tables(0).Rows.Count > 0 Then
                Me.tbPlaneamiento.Text = FixNull(dataset.Tables(0).Rows(0)("planeamiento"))
                Me.tbClasificacionUrb.Text = FixNull(dataset.Tables(0).Rows(0)("clasificacionurb"))
                Me.Tbx_Volumen.Text = FixNull(dataset.Tables(0).Rows(0)("VolumenEdificado"))
            End If
        Else
            error_txt = acceso_bd.ejecuta_actualizacion("CREATE TABLE cumplimiento_normativa_planeamiento (planeamiento memo NULL, clasificacionurb memo NULL, VolumenEdificado memo NULL)")

        End If
        ' Errors from closing the connection are ignored.
        Try
            acceso_bd.cerrar_conexion()

        Catch ex As Exception
        End Try


    End Sub

    ''' <summary>
    ''' Accepts digits, backspace and at most one decimal separator; a second '.' or ',' is rejected
    ''' when either is already in the text. Enter is swallowed and moves focus to the next control.
    ''' </summary>
    Private Sub TextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If Char.IsDigit(e.KeyChar) Then
        ElseIf Not e.KeyChar = System.Convert.ToChar(Keys.Back) And Not e.KeyChar = "," And Not e.KeyChar = "." And Not e.KeyChar = System.Convert.ToChar(Keys.Enter) Then
            e.Handled = True
        Else
            If e.KeyChar = System.Convert.ToChar(Keys.Enter) Then
                e.Handled = True
                Me.SelectNextControl(DirectCast(sender, System.Windows.Forms.Control), True, False, True, True)
            End If
            If e.KeyChar = "." Or e.KeyChar = "," Then
                If (sender.Text.IndexOf(".") >= 0 Or sender.Text.IndexOf(",") >= 0) Then
                    e.Handled = True
                End If
            End If
        End If
    End Sub
    Private Sub btn_grabar_datos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_grabar_datos.Click
        grabar_datos()
        ' The state is recorded only when the save ended without error.
        If error_txt = "" Then grabar_estado()
    End Sub

    ''' <summary>
    ''' Values are embedded in double-quoted SQL literals, so each double quote is doubled; for
    ''' example, 5"m becomes 5""m.
    ''' </summary>
    Private Function Texto_sql(ByVal texto As String) As String
        Return Replace(texto, """", """""")
    End Function

    ''' <summary>
    ''' The body text and static panel values are saved first. The list is then replaced wholesale:
    ''' all rows are deleted and each non-empty row is inserted again.
    ''' </summary>
    Private Sub grabar_datos()
        Dim textos(0) As TextControl_01
        textos(0) = TextControl_011
        Gardar_TextControis(textos, ruta_proyecto & System.IO.Path.DirectorySeparatorChar & "07 BD" & System.IO.Path.DirectorySeparatorChar & "Textos" & System.IO.Path.DirectorySeparatorChar & Me.Name)
        Clase_paneis_estaticos.Gardar_valores_na_taboa_dun_formulario(Me, oConn_P, Me.Name & "_controis")
        Dim cumplimiento As Tipos_de_datos.Clase_parametro_urbanistico

        acceso_bd.conexion = oConn_P
        error_txt = acceso_bd.ejecuta_actualizacion("DELETE FROM Cumplimiento_Normativa_urb")
        If error_txt = "" Then
            If Not Control_lista_normativa_urbanistica._controis Is Nothing Then
                Dim contador As Integer
                For contador = 0 To Control_lista_normativa_urbanistica._controis.Length - 1
                    cumplimiento = Control_lista_normativa_urbanistica._controis(contador).Parametro_urbanistico
                    If cumplimiento.Parametro <> "" Or cumplimiento.Normativa <> "" Or cumplimiento.Proxecto <> "" Then
                        Dim cadea_sql As String
                        ' posicion is the row's index in the list, so skipped empty rows leave
                        ' gaps; rows 0 and 2 are stored as 0 and 2 when row 1 is empty.
                        cadea_sql = "INSERT INTO Cumplimiento_Normativa_urb (posicion,Parametro,Normativa,Proyecto) VALUES (" & contador.ToString & ",""" & Texto_sql(cumplimiento.Parametro) & """,""" & Texto_sql(cumplimiento.Normativa) & """,""" & Texto_sql(cumplimiento.Proxecto) & """)"
                        error_txt = acceso_bd.ejecuta_actualizacion(cadea_sql)
                        ' The first failed insert stops the loop. The error is shown and the
                        ' method returns before the planning row and the RTF are touched.
                        If error_txt <> "" Then Exit For
                    End If
                Next
            End If

        End If
        If error_txt <> "" Then
            mostrar_mensaje(error_txt, MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        ' The planning table keeps one row. The UPDATE has no WHERE clause, so it rewrites every
        ' row present; an INSERT is used only when the table is empty.
        Dim dataset As DataSet
        dataset = acceso_bd.ejecuta_consulta("SELECT * FROM cumplimiento_normativa_planeamiento", error_txt)
        If error_txt = "" Then
            If dataset.Tables(0).Rows.Count > 0 Then
                error_txt = acceso_bd.ejecuta_actualizacion("update cumplimiento_normativa_planeamiento set planeamiento=""" & Texto_sql(tbPlaneamiento.Text.ToString) & """,clasificacionurb=""" & Texto_sql(tbClasificacionUrb.Text) & """, VolumenEdificado = """ & Texto_sql(Tbx_Volumen.Text) & """")
            Else
                error_txt = acceso_bd.ejecuta_actualizacion("insert into cumplimiento_normativa_planeamiento (planeamiento,clasificacionurb, VolumenEdificado) VALUES (""" & Texto_sql(tbPlaneamiento.Text) & """,""" & Texto_sql(tbClasificacionUrb.Text) & """,""" & Texto_sql(Tbx_Volumen.Text) & """)")
            End If

        Else
            ' A failed SELECT is again read as a missing table. It is created, read back, and then
            ' the same update-or-insert runs.
            error_txt = acceso_bd.ejecuta_actualizacion("CREATE TABLE cumplimiento_normativa_planeamiento (planeamiento memo NULL, clasificacionurb memo NULL, VolumenEdificado MEMO NULL)")
            If error_txt = "" Then
                dataset = acceso_bd.ejecuta_consulta("SELECT * FROM cumplimiento_normativa_planeamiento", error_txt)
                If error_txt = "" Then
                    If dataset.Tables(0).Rows.Count > 0 Then
                        error_txt = acceso_bd.ejecuta_actualizacion("update cumplimiento_normativa_planeamiento set planeamiento=""" & Texto_sql(tbPlaneamiento.Text.ToString) & """,clasificacionurb=""" & Texto_sql(tbClasificacionUrb.Text) & """, VolumenEdificado=""" & Texto_sql(Tbx_Volumen.Text) & """")

                    Else
                        error_txt = acceso_bd.ejecuta_actualizacion("INSERT INTO cumplimiento_normativa_planeamiento (planeamiento,clasificacionurb, VolumenEdificado) VALUES (""" & Texto_sql(tbPlaneamiento.Text) & """,""" & Texto_sql(tbClasificacionUrb.Text) & """,""" & Texto_sql(Tbx_Volumen.Text) & """)")
                    End If
                End If
            End If
        End If
        ' The flag is cleared and the RTF rebuilt whatever the planning-row result was; callers
        ' check error_txt afterwards.
        Me.modificado = False
        Xerar_rtf()
    End Sub
    Private Sub lb_cierra_form_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb_cierra_form.Click
        Me.Close()
    End Sub

    Private Sub grabar_estado()
        ' Records state 1 for this form id and language, then signals the menu through
        ' evento_estado.
        funciones.funciones.grabar_estado(Me.Id_Form, Me.idiomaToInt, 1, oConn_P)
        RaiseEvent evento_estado("memoria")

    End Sub
    Private Sub grabar_estado_finalizar()
        ' Same as grabar_estado but records state 2, used by the finish button.
        funciones.funciones.grabar_estado(Me.Id_Form, Me.idiomaToInt, 2, oConn_P)
        RaiseEvent evento_estado("memoria")

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_rematar.Click
        ' Finishing saves first and records the finished state only if no error came back.
        grabar_datos()
        If error_txt = "" Then
            grabar_estado_finalizar()
            Me.modificado = False
        End If
    End Sub


    ''' <summary>
    ''' Writes the report XML to ruta_proyecto plus directorio plus fichero.xml, and has gen_rtf
    ''' produce fichero_gen.rtf. That file is then renamed to the name looked up for the form, so
    ''' the preview finds it.
    ''' </summary>
    Private Sub Xerar_rtf()
        Dim fichero_entrada As String
        Dim fichero_salida As String
        Dim contenido As String = ""
        Dim fichero_xml As clase_xml

        fichero_xml = New clase_xml(oConn_P, oConn_Cat, Me.ruta_proyecto, Me.idiomaToInt, Nothing)
        fichero = get_fichero_rtf(Id_Form, Me.idiomaToInt, Me.oConn_Cat, "documentos")
        directorio = get_directorio_rtf(Id_Form, Me.idiomaToInt, Me.oConn_Cat, "documentos")
        ' Keeps the looked-up name before fichero is replaced by a template name.
        fichero_salida = fichero

        contenido = "<?xml version=" & Chr(34) & "1.0" & Chr(34) & " encoding=" & Chr(34) & "UTF-8" & Chr(34) & " ?>"
        contenido = contenido & "<?xml-stylesheet href=" & Chr(34) & "24-NBE_CT-79KG.xslt" & Chr(34) _
            & " type=" & Chr(34) & "text/xsl" & Chr(34) & "?><informe>"
        contenido = contenido & "<titulo_rtf>" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("titulo_general", CType(Me.idiomaToInt, Idiomas.IdiomasUtilidades.Idiomas), "Justificacion_normativa_urbanistica", True) & "</titulo_rtf>"
        ' Assistance mode uses template B and adds the general text plus the table XML. Text mode
        ' uses template A with only the title. If neither is checked, fichero keeps the looked-up
        ' name.
        If Me.Radio_01_asistencia.Checked Then
            fichero = "plantilla_B_T1"
            contenido = contenido & "<texto_rtf>" & Idiomas.IdiomasUtilidades.leer_arquivo_resx("just_norm_urba_general", CType(Me.idiomaToInt, Idiomas.IdiomasUtilidades.Idiomas), "Justificacion_normativa_urbanistica", True) & "</texto_rtf>"
            contenido = contenido & Xml_asistencia()
        ElseIf Me.Radio_01_texto.Checked Then
            fichero = "plantilla_A_T1"

        End If
        Dim fichero_xml2 As System.IO.StreamWriter
        ' ruta_proyecto and directorio are joined without a separator between them.
        fichero_xml2 = New System.IO.StreamWriter(ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & ".xml", False, System.Text.Encoding.UTF8)
        fichero_xml2.WriteLine(contenido)
        fichero_xml2.WriteLine("</informe>")
        fichero_xml2.Close()

        fichero_xml.gen_rtf(fichero, directorio, True, False, False, False, False, False, "", True)

        fichero_entrada = ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero_salida & "_gen.rtf"
        ' For example, with template plantilla_B_T1 the file plantilla_B_T1_gen.rtf is moved to
        ' the looked-up name followed by _gen.rtf.
        Dim fichero_gen As String = ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & Me.fichero & "_gen.rtf"

        ' In text mode the typed text is inserted under the key mem_texto_rtf_mem into the
        ' generated document, using the hidden text control.
        If Me.Radio_01_texto.Checked Then
            Dim RutaDocumento As String
            RutaDocumento = ruta_proyecto & Me.directorio & System.IO.Path.DirectorySeparatorChar & Me.fichero
            Dim SegundoParametro() As String = {"mem_texto_rtf_mem"}
            Dim TercerParametro() As TextControl_01 = {Me.TextControl_011}
            Insertar_textos_TXTextControl(SegundoParametro, TercerParametro, RutaDocumento, Me.TextControl_08_invisible.TextControl, "_gen.rtf")
        End If
        If System.IO.File.Exists(fichero_entrada) Then
            Try
                System.IO.File.Delete(fichero_entrada)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
        Try
            ' File.Move fails when the target exists, which is why fichero_entrada is deleted
            ' first. Both steps show their errors to the user.
            System.IO.File.Move(fichero_gen, fichero_entrada)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' Restores the looked-up name so the preview opens the renamed file.
        Me.fichero = fichero_salida


    End Sub
    ''' <summary>
    ''' Builds the assistance XML from the on-screen values rather than from the database. It adds
    ''' the municipality of the Datos_Proyecto row whose ruta_proyecto matches, with single quotes
    ''' doubled for the SQL literal. Then come the column captions, one element per non-empty list
    ''' row, and the three planning values.
    ''' </summary>
    Private Function Xml_asistencia() As String
        Dim contenido As String = ""
        Dim dataset As DataSet
        acceso_bd.conexion = oConn_P
        dataset = acceso_bd.ejecuta_consulta("SELECT * FROM Datos_Proyecto where ruta_proyecto = '" & Replace(ruta_proyecto, "'", "''") & "'", error_txt)
        If dataset.Tables(0).Rows.Count > 0 Then
            contenido = contenido & "<concello>" & mostrar_mensaje("109", False, MsgBoxStyle.Information, "") & " " & FixNull(dataset.Tables(0).Rows(0)("municipio")) & "</concello>"

        End If
        contenido = contenido & "<lbl_parametro>" & pasar_texto_a_texto_xml_rtf(Control_lista_normativa_urbanistica.Lbl_parametro.Text) & "</lbl_parametro><lbl_normativa>" & pasar_texto_a_texto_xml_rtf(Control_lista_normativa_urbanistica.Lbl_normativa.Text) & "</lbl_normativa><lbl_proxecto>" & pasar_texto_a_texto_xml_rtf(Control_lista_normativa_urbanistica.Lbl_proxecto.Text) & "</lbl_proxecto>"
        If Not Control_lista_normativa_urbanistica._controis Is Nothing Then
            Dim contador As Integer = 0
            For Each c As Control_item_normativa_urbanistica In Control_lista_normativa_urbanistica._controis
                If c.Parametro <> "" Or c.Normativa <> "" Or c.Proyecto <> "" Then
                    contenido = contenido & "<parametro_urbanistico>"
                    contenido = contenido & "<parametro>" & pasar_texto_a_texto_xml_rtf(c.Parametro) & "</parametro>"
                    contenido = contenido & "<normativa>" & pasar_texto_a_texto_xml_rtf(c.Normativa) & "</normativa>"
                    contenido = contenido & "<proyecto>" & pasar_texto_a_texto_xml_rtf(c.Proyecto) & "</proyecto>"
                    contenido = contenido & "</parametro_urbanistico>"
                End If
            Next
        Else
            ' With no list controls, an empty element keeps the report structure in place.
            contenido = contenido & "<parametro_urbanistico> </parametro_urbanistico>"

        End If
        ' Each value is prefixed by its label only when it is non-empty. Carriage returns become
        ' \par and tabs become \tab, so "Plan" CR "General" becomes "Plan \par General"; line
        ' feeds are left as they are.
        contenido = contenido & "<planeamiento>" & IIf(tbPlaneamiento.Text = "", "", pasar_texto_a_texto_xml_rtf(lbPlaneamiento.Text) & ": ")
        contenido = contenido & pasar_texto_a_texto_xml_rtf(Replace(Replace(Me.tbPlaneamiento.Text, Chr(13), " \par "), Chr(9), " \tab "))
        contenido = contenido & "</planeamiento>"
        contenido = contenido & "<clasificacion_urb>" & IIf(tbClasificacionUrb.Text = "", "", pasar_texto_a_texto_xml_rtf(lbClasificacionUrb.Text) & ": ")
        contenido = contenido & pasar_texto_a_texto_xml_rtf(Replace(Replace(tbClasificacionUrb.Text, Chr(13), " \par "), Chr(9), " \tab "))
        contenido = contenido & "</clasificacion_urb>"
        contenido = contenido & "<volumen_edificado>" & IIf(Tbx_Volumen.Text = "", "", pasar_texto_a_texto_xml_rtf(Label2.Text) & ": ")
        contenido = contenido & pasar_texto_a_texto_xml_rtf(Replace(Replace(Me.Tbx_Volumen.Text, Chr(13), " \par "), Chr(9), " \tab "))
        contenido = contenido & "</volumen_edificado>"
        Try
            acceso_bd.cerrar_conexion()

        Catch ex As Exception
        End Try
        Return contenido
    End Function
    ''' <summary>
    ''' Raised with "memoria" after a state is recorded.
    ''' </summary>
    Public Event evento_estado(ByVal menu As String)

    ''' <summary>
    ''' The RTF is rebuilt from the current screen without saving to the database, then shown as an
    ''' MDI child at this form's position.
    ''' </summary>
    Private Sub btn_visualizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_visualizar.Click
        If Not Me.form_visualizador Is Nothing Then
            Me.form_visualizador.Close()
            Me.form_visualizador = Nothing
        End If
        Xerar_rtf()
        Dim form_visor As New VisualizadorRTF.visualizadorRTF
        form_visor.fichero = Me.ruta_proyecto & Me.directorio & System.IO.Path.DirectorySeparatorChar & Me.fichero & "_gen.rtf"

        form_visor.MdiParent = Me.ParentForm
        form_visor.Left = Me.Left
        form_visor.Top = Me.Top
        form_visor.Show()
        Me.form_visualizador = form_visor
    End Sub

    Private Sub Control_lista_normativa_urbanistica_Evento_elemento_modificado(ByVal control As controles.Control_lista_normativa_urbanistica) Handles Control_lista_normativa_urbanistica.Evento_elemento_modificado
        Me.modificado = True
    End Sub
    ' The planning boxes, the mode and the typed text count as changes too, so closing saves them.
    Private Sub Valor_modificado(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbPlaneamiento.TextChanged, tbClasificacionUrb.TextChanged, Tbx_Volumen.TextChanged, Radio_01_asistencia.CheckedChanged, Radio_01_texto.CheckedChanged
        Me.modificado = True
    End Sub
    ''' <summary>
    ''' Edits in the free text control also mark the form as modified.
    ''' </summary>
    Private Sub TextControl_011_TextoModificado(ByVal sender As controles.TextControl_01) Handles TextControl_011.TextoModificado
        Me.modificado = True
    End Sub
    Private Sub Radio_01_asistencia_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_01_asistencia.CheckedChanged
        Colocacion_Asistencia_programa()
    End Sub
    Private Sub Radio_01_texto_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_01_texto.CheckedChanged
        Colocacion_Asistencia_programa()
    End Sub
    ''' <summary>
    ''' Assistance mode hides the text panel and inserts Panel2 after Pnl_01 and Panel1 after
    ''' Panel2, giving three steps. Text mode shows the text panel and removes both, leaving one
    ''' step, so the bar and the links are hidden.
    ''' </summary>
    Private Sub Colocacion_Asistencia_programa()
        If Me.Radio_01_asistencia.Checked Then
            TPanel_P01_01_01.ocultar_des()
            Me.TPanel_P01_01_01.Visible = False
            Poner_Panel(Me.Panel2, Me.Pnl_01)
            Poner_Panel(Me.Panel1, Me.Panel2)
        ElseIf Me.Radio_01_texto.Checked Then
            TPanel_P01_01_01.mostrar_des()
            Me.TPanel_P01_01_01.Visible = True
            Quitar_Panel(Me.Panel2)
            Quitar_Panel(Me.Panel1)

        End If
    End Sub


    ''' <summary>
    ''' Saves only when modified. e.Cancel is never set, so the form closes even if the save reports
    ''' an error.
    ''' </summary>
    Private Sub Form_Proyecto_Basico_normativa_urbanistica_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
        If modificado Then
            grabar_datos()
            If error_txt = "" Then grabar_estado()
        End If
    End Sub
End Class
