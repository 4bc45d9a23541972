' A form for a visa request document, built as a two-panel wizard, that loads project data and its
' own saved row from the project database into controls, saves them back and turns them into an
' XML report that an XSLT turns into an RTF file. Change handlers set the shared modificado flag,
' and closing the form saves when it is set. error_txt carries the result of the last database
' call from grabar_datos to the buttons and the Closing handler, which record a state only when it
' is empty. fichero and directorio must be looked up before montar_xml and genera_rtf run, since
' both build their paths from them.
Partial Public Class frm_solicitud_visado
    Inherits formulario_resx.form_resx

    ''' <summary>
    ''' Besides building the controls, wires the form's Closing event to the autosave handler and
    ''' the project-link control to the location editor.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'El Diseñador de Windows Forms requiere esta llamada.
        InitializeComponent()

        'Agregar cualquier inicialización después del Llamada a InitializeComponent()
        AddHandler MyBase.Closing, AddressOf frm_solicitud_visado_Closing
        AddHandler Control_ir_a_01.Evento_click_co_rato, AddressOf Control_ir_a_01_Evento_click_co_rato
    End Sub

    ''' <summary>
    ''' Project database: read by cargar_otros and the location editor, written by grabar_datos and
    ''' the agent lists.
    ''' </summary>
    Public oConn_P As OleDb.OleDbConnection
    ''' <summary>
    ''' Only handed on to the project modification dialog.
    ''' </summary>
    Public oConn_G As OleDb.OleDbConnection
    ''' <summary>
    ''' Catalog used to look up the report file name and directory for this form and language.
    ''' </summary>
    Public oConn_Cat As OleDb.OleDbConnection
    ''' <summary>
    ''' Prefixed directly to directorio with no separator added between them.
    ''' </summary>
    Public ruta_proyecto As String
    ''' <summary>
    ''' Filled with the error text of the last query or update; an empty string counts as success.
    ''' </summary>
    Friend error_txt As String
    ''' <summary>
    ''' Set by every change handler and cleared only after a successful save; while True, closing
    ''' the form saves again.
    ''' </summary>
    Friend modificado As Boolean = False
    Friend bool_cambio As Boolean = False
    ''' <summary>
    ''' Base name shared by the .xml, .xslt and _gen.rtf files of the report.
    ''' </summary>
    Friend fichero As String
    Friend directorio As String


    Private ds1_cliente As DataSet
    Private ds2_cliente As DataSet
    Private ds1_arquitecto As DataSet
    Private ds2_arquitecto As DataSet
    Private ds1_sociedad As DataSet
    Private ds2_sociedad As DataSet

    Public id_proyecto As Integer


    Private array_texbox As controles.Control_fact_honor()

    ''' <summary>
    ''' Two slots, indices 0 and 1, filled from the designer panels in Load; the navigation code
    ''' bounds itself by paneles.Length.
    ''' </summary>
    Private paneles(1) As Panel
    ''' <summary>
    ''' Zero-based, while the progress control's PosicionActual is one-based, hence the + 1 in every
    ''' handler.
    ''' </summary>
    Private panel_actual As Integer
    Private inicio As Boolean = True

    ''' <summary>
    ''' One data-access object for all queries; its connection is set before each use and closed
    ''' afterwards.
    ''' </summary>
    Private acceso_bd As New Acceso_datos.Acceso_datos

    ''' <summary>
    ''' Holds the Datos_Proyecto row, which montar_xml reads again later for the municipality.
    ''' </summary>
    Private oData_set_general As DataSet
    Private oData_set_particular As DataSet
    ''' <summary>
    ''' Spanish month names; montar_xml replaces them with Galician ones for language 1, and the
    ''' replacement stays for the life of the form.
    ''' </summary>
    Private meses() As String = {"Enero", "Febrero", "Marzo", "Abril", "Mayo", "Junio", "Julio", "Agosto", _
                                    "Septiembre", "Octubre", "Noviembre", "Diciembre"}
    ''' <summary>
    ''' Kept so that a new preview first closes the window opened by the previous one.
    ''' </summary>
    Private form_visualizador As VisualizadorRTF.visualizadorRTF


    ''' <summary>
    ''' Hides every panel and shows the previous one; on the first panel nothing moves, but the
    ''' progress bar is still refreshed.
    ''' </summary>
    Private Sub LinkLabel_anterior_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel_anterior.LinkClicked
        Dim i As Integer
        If panel_actual > 0 Then
            panel_actual = panel_actual - 1


            For i = 0 To (paneles.Length - 1)
                paneles(i).Visible = False
            Next
            paneles(panel_actual).Visible = True
        End If
        progressCaracteristicas.PosicionActual = panel_actual + 1
    End Sub

    ''' <summary>
    ''' Same as the back link but forward, stopping at the last panel.
    ''' </summary>
    Private Sub LinkLabel_siguiente_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel_siguiente.LinkClicked
        Dim i As Integer
        If panel_actual < (paneles.Length - 1) Then
            panel_actual = panel_actual + 1


            For i = 0 To (paneles.Length - 1)
                paneles(i).Visible = False
            Next
            paneles(panel_actual).Visible = True
        End If
        progressCaracteristicas.PosicionActual = panel_actual + 1
    End Sub

    ''' <summary>
    ''' Lets a click on the progress bar jump straight to the panel under the mouse.
    ''' </summary>
    Private Sub progressCaracteristicas_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles progressCaracteristicas.MouseDown
        Dim margen_izquierdo As Integer
        Dim ancho As Integer
        Dim posicion_click As Double
        Dim ancho_cada_paso As Double
        Dim i As Integer
        margen_izquierdo = CType(sender.location.x, Integer)
        ancho = CType(sender.size.width, Integer)
        ' Width of one step in pixels, e.g. 809 / 2 = 404.5, which Math.Round (banker's
        ' rounding) turns into 404.
        ancho_cada_paso = Math.Round(ancho / progressCaracteristicas.PasosTotales)

        ' Integer division turns the click x into a zero-based step, e.g. x = 500 \ 404 = 1,
        ' the second panel. Clicks past the last step give an index the check below rejects.
        posicion_click = e.X \ CType(ancho_cada_paso, Long)
        If posicion_click < progressCaracteristicas.PasosTotales And posicion_click >= 0 Then

            panel_actual = CInt(posicion_click)
            For i = 0 To (paneles.Length - 1)
                paneles(i).Visible = False
            Next
            paneles(panel_actual).Visible = True
        End If
        progressCaracteristicas.PosicionActual = panel_actual + 1
    End Sub

    ''' <summary>
    ''' The panel array must be filled before any navigation handler runs. Both agent lists use the
    ''' project connection, accept a single agent and are loaded under this form's name.
    ''' </summary>
    Private Sub frm_solicitud_visado_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        paneles(0) = Panel1
        paneles(1) = Panel2

        paneles(0).Visible = True
        paneles(1).Visible = False

        Control_lista_axentes_arquitecto.ConexionPrincipal = Me.oConn_P
        Control_lista_axentes_cliente.ConexionPrincipal = Me.oConn_P

        Control_lista_axentes_arquitecto.Numero_maximo_de_elementos = 1
        Control_lista_axentes_cliente.Numero_maximo_de_elementos = 1

        Agentes.Clase_estructuras_axente.Cargar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_arquitecto, Me.Name, Me.oConn_P)
        Agentes.Clase_estructuras_axente.Cargar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_cliente, Me.Name, Me.oConn_P)

        ' Handlers are attached after the saved values are loaded, so filling the controls from
        ' the database does not set modificado.
        cargar_otros()
        asigna_eventos(Me.Controls)
    End Sub
    ''' <summary>
    ''' Walks the controls recursively, descending only into Panel containers, and hooks a change
    ''' handler that sets modificado.
    ''' </summary>
    Private Sub asigna_eventos(ByVal coleccion_controles As Control.ControlCollection)
        Dim i As Integer
        Dim tipo As String
        Dim ck_box As CheckBox
        Dim ted_box As TextBox
        Dim ted_ck_lb As CheckedListBox

        For i = 0 To coleccion_controles.Count - 1 'Aqui asigno os eventos de modificación 

            ' Matches the exact type name, so "System.Windows.Forms.TextBox" becomes
            ' "system.windows.forms.textbox"; a subclass reports its own name and gets no handler.
            tipo = LCase(coleccion_controles(i).GetType.ToString)
            Select Case tipo
                Case "system.windows.forms.checkbox"
                    ck_box = coleccion_controles(i)
                    AddHandler ck_box.CheckedChanged, AddressOf evento_ckmodificado
                Case "system.windows.forms.textbox"
                    ted_box = coleccion_controles(i)
                    AddHandler ted_box.TextChanged, AddressOf evento_tbmodificado
                Case "system.windows.forms.panel"
                    asigna_eventos(coleccion_controles(i).Controls)
                ' Radio buttons are matched but get no handler.
                Case "system.windows.forms.radiobutton"

                Case "system.windows.forms.datetimepicker"
                    AddHandler CType(coleccion_controles(i), DateTimePicker).ValueChanged, AddressOf evento_ckmodificado
                Case "system.windows.forms.checkedlistbox"
                    ted_ck_lb = coleccion_controles(i)
                    AddHandler ted_ck_lb.SelectedValueChanged, AddressOf ck_ListBox_modificado
            End Select
        Next

    End Sub
    ''' <summary>
    ''' All change handlers here only raise the flag; the actual saving happens in grabar_datos.
    ''' </summary>
    Private Sub evento_ckmodificado(ByVal sender As System.Object, ByVal e As System.EventArgs)

        modificado = True
    End Sub

    Private Sub evento_tbmodificado(ByVal sender As System.Object, ByVal e As System.EventArgs)

        modificado = True

    End Sub
    ''' <summary>
    ''' The free text stays in tb_otros while hidden and is still saved, but montar_xml writes it
    ''' only while the box is checked.
    ''' </summary>
    Private Sub ck_otros_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ck_otros.CheckedChanged
        If ck_otros.Checked Then
            tb_otros.Visible = True
        Else : tb_otros.Visible = False
        End If
    End Sub

    Private Sub ck_organismo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ck_organismo.CheckedChanged
        If ck_organismo.Checked Then
            tb_organismo.Visible = True
        Else : tb_organismo.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Reads only the first row of each table; grabar_datos deletes every row before inserting, so
    ''' the visa table holds at most one.
    ''' </summary>
    Private Sub cargar_otros()
        Dim municipio As String
        Dim provincia As String
        Dim direccion As String
        Dim num_direccion As String
        acceso_bd.conexion = oConn_P
        oData_set_general = acceso_bd.ejecuta_consulta("SELECT * FROM Datos_Proyecto", error_txt)
        If oData_set_general.Tables(0).Rows.Count > 0 Then
            txt_proyecto_valor.Text = funciones.funciones.FixNull(oData_set_general.Tables(0).Rows(0)("nombre_proy"))


            direccion = funciones.funciones.FixNull(oData_set_general.Tables(0).Rows(0)("direccion"))
            num_direccion = funciones.funciones.FixNull(oData_set_general.Tables(0).Rows(0)("numero_direccion"))
            municipio = funciones.funciones.FixNull(oData_set_general.Tables(0).Rows(0)("municipio"))
            provincia = funciones.funciones.FixNull(oData_set_general.Tables(0).Rows(0)("provincia"))

            ' For example "Calle A", "12", "Town", "Province" gives "Calle A 12, Town, Province";
            ' empty fields still leave their separators.
            txt_situacion_valor.Text = direccion & " " & num_direccion & ", " & municipio & ", " & provincia

        End If


        ' The same result table is reached both by the name "tabla" and by index 0.
        oData_set_particular = acceso_bd.ejecuta_consulta("SELECT * FROM tortafen_solicitud_visado", error_txt)
        If oData_set_particular.Tables("tabla").Rows.Count > 0 Then
            Me.DateTimePicker1.Value = CType(funciones.funciones.FixNull(oData_set_particular.Tables("tabla").Rows(0)("fecha")), Date)
            Me.ck_ayuntamiento.Checked = oData_set_particular.Tables(0).Rows(0)("exig_ayuntamiento")
            Me.ck_organismo.Checked = oData_set_particular.Tables(0).Rows(0)("exig_organismo")
            Me.ck_promotor.Checked = oData_set_particular.Tables(0).Rows(0)("sug_promotor")
            Me.ck_arquitecto.Checked = oData_set_particular.Tables(0).Rows(0)("iniciativa_arquitecto")
            Me.ck_errores.Checked = oData_set_particular.Tables(0).Rows(0)("errores")
            Me.ck_otros.Checked = oData_set_particular.Tables(0).Rows(0)("otros")

            Me.tb_organismo.Text = funciones.funciones.FixNull(oData_set_particular.Tables(0).Rows(0)("texto_organismo"))
            Me.tb_otros.Text = funciones.funciones.FixNull(oData_set_particular.Tables(0).Rows(0)("texto_otros"))
            Me.tb_documentos.Text = funciones.funciones.FixNull(oData_set_particular.Tables(0).Rows(0)("documentos"))
            Me.tb_modificaciones.Text = funciones.funciones.FixNull(oData_set_particular.Tables(0).Rows(0)("modificaciones"))
            Me.tb_expediente.Text = funciones.funciones.FixNull(oData_set_particular.Tables(0).Rows(0)("expediente"))

        End If
        ' Errors while closing the connection are ignored.
        Try
            acceso_bd.cerrar_conexion()
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' The agent check only warns; the preview is built from the current controls, whether saved or
    ''' not.
    ''' </summary>
    Private Sub btn_visualizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_visualizar.Click
        comprobar_as_listas_de_axentes()
        fichero = funciones.funciones.get_fichero_rtf(Me.Id_Form, Me.idiomaToInt, oConn_Cat, "documentos")
        directorio = funciones.funciones.get_directorio_rtf(Me.Id_Form, Me.idiomaToInt, oConn_Cat, "documentos")
        generar_rtf(fichero, directorio)
    End Sub
    ''' <summary>
    ''' Builds the whole report as one string from the controls, not from the database, and
    ''' overwrites the .xml file.
    ''' </summary>
    Private Sub montar_xml()
        Dim doc As System.IO.StreamWriter
        Dim contenido_xml As String

        Dim i As Integer
        Dim total_profesionales As Integer

        Dim j As Integer
        Dim fecha_visado As DateTime
        Dim i_dia_visado As Integer
        Dim i_mes_visado As Integer
        Dim i_any_visado As Integer
        Dim num_reg_entrada_col As String
        doc = New System.IO.StreamWriter(Me.ruta_proyecto & Me.directorio & System.IO.Path.DirectorySeparatorChar & Me.fichero & ".xml", False, System.Text.Encoding.UTF8)
        contenido_xml = "<?xml version=" & Chr(34) & "1.0" & Chr(34) & " encoding=" & Chr(34) & "UTF-8" & Chr(34) & " ?>"
        contenido_xml = contenido_xml & "<?xml-stylesheet href=" & Chr(34) & "24-NBE_CT-79KG.xslt" & Chr(34) & " type=" & Chr(34) & "text/xsl" & Chr(34) & "?>"
        contenido_xml = contenido_xml & "<informe>"

        ' One element per agent; Load limits each list to one, so normally one arquitecto and one
        ' promotor are written.
        If Me.Control_lista_axentes_arquitecto.Elementos IsNot Nothing Then
            total_profesionales = Me.Control_lista_axentes_arquitecto.Elementos.Length
            For i = 0 To total_profesionales - 1
                contenido_xml = contenido_xml & "<arquitecto>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Me.Control_lista_axentes_arquitecto.Elementos(i).axente.nombre & " " & Me.Control_lista_axentes_arquitecto.Elementos(i).axente.apellidos) & "</arquitecto>"
            Next
        End If
        If Me.Control_lista_axentes_cliente.Elementos IsNot Nothing Then
            total_profesionales = Me.Control_lista_axentes_cliente.Elementos.Length
            For j = 0 To total_profesionales - 1
                contenido_xml = contenido_xml & "<promotor>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Me.Control_lista_axentes_cliente.Elementos(j).axente.nombre & " " & Me.Control_lista_axentes_cliente.Elementos(j).axente.apellidos) & "</promotor>"
            Next
        End If

        ' The place-and-date line is written only when Datos_Proyecto had a row. For example,
        ' municipality "Town" with day 5 and month 3 gives "Town, a 5 de Marzo de " followed by
        ' the year; the month index is reduced by one because the array starts at zero.
        If oData_set_general.Tables(0).Rows.Count > 0 Then
            fecha_visado = Me.DateTimePicker1.Value

            i_dia_visado = fecha_visado.Day
            i_mes_visado = fecha_visado.Month
            i_any_visado = fecha_visado.Year

            ' Language 1 selects Galician month names; any other value keeps the current array.
            If idiomaToInt() = 1 Then meses = New String() {"Xaneiro", "Febreiro", "Marzo", "Abril", "Maio", "Xuño", "Xullo", "Agosto", "Setembro", "Outubro", "Novembro", "Decembro"}
            num_reg_entrada_col = oData_set_general.Tables(0).Rows(0)("municipio") & ", a " & i_dia_visado.ToString & " de " & Me.meses(i_mes_visado - 1) & " de " & i_any_visado.ToString

            contenido_xml = contenido_xml & "<lugar_fecha>" & num_reg_entrada_col & "</lugar_fecha>"


        End If

        contenido_xml = contenido_xml & "<proyecto>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Me.txt_proyecto_valor.Text) & "</proyecto>"

        contenido_xml = contenido_xml & "<situacion>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Me.txt_situacion_valor.Text) & "</situacion>"

        contenido_xml = contenido_xml & poner_x("x_exigencias_ayuntamiento", Me.ck_ayuntamiento.Checked)

        contenido_xml = contenido_xml & poner_x("x_exigencias_otro", Me.ck_organismo.Checked)

        contenido_xml = contenido_xml & poner_x("x_sugerencias_promotora", Me.ck_promotor.Checked)

        contenido_xml = contenido_xml & poner_x("x_iniciativa_arquitecto", Me.ck_arquitecto.Checked)
        contenido_xml = contenido_xml & poner_x("x_errores_iniciales", Me.ck_errores.Checked)

        contenido_xml = contenido_xml & poner_x("x_otros", Me.ck_otros.Checked)

        ' Each free-text element is written only when its checkbox is ticked.
        If Me.ck_otros.Checked Then
            contenido_xml = contenido_xml & "<Otros_motivos>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Me.tb_otros.Text) & "</Otros_motivos>"
        End If

        If Me.ck_organismo.Checked Then
            contenido_xml = contenido_xml & "<Otros_organismos>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Me.tb_organismo.Text) & "</Otros_organismos>"
        End If

        ' After escaping, each carriage return becomes an RTF " \par " so line breaks survive in
        ' the RTF; line feeds are left as they are.
        contenido_xml = contenido_xml & "<listado_documentos>" & Replace(Global.funciones.clase_xml.pasar_texto_a_texto_xml(Me.tb_documentos.Text), Chr(13), " \par ") & "</listado_documentos>"
        contenido_xml = contenido_xml & "<listado_modificaciones>" & Replace(Global.funciones.clase_xml.pasar_texto_a_texto_xml(Me.tb_modificaciones.Text), Chr(13), " \par ") & "</listado_modificaciones>"
        contenido_xml = contenido_xml & "<expediente>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Me.tb_expediente.Text) & "</expediente>"
        ' The accent conversion runs over the whole assembled string; the closing tag is written
        ' afterwards, outside it.
        contenido_xml = funciones.funciones.pasar_texto_a_texto_xml_rtf_acentos(contenido_xml)
        doc.WriteLine(contenido_xml)
        doc.WriteLine("</informe>")
        doc.Close()
    End Sub

    ''' <summary>
    ''' Encodes a checkbox as a mark the template can show: ("x_otros", True) gives
    ''' "&lt;x_otros&gt;X&lt;/x_otros&gt;", and False gives an empty element.
    ''' </summary>
    Private Function poner_x(ByVal tag As String, ByVal valor As Boolean) As String
        Dim cad As String
        If valor Then
            cad = "<" & tag & ">X</" & tag & ">"
        Else : cad = "<" & tag & "></" & tag & ">"

        End If
        Return cad
    End Function

    ''' <summary>
    ''' Calls gen_xslt with the RTF template name before the .xslt at the same path is loaded. It
    ''' then applies that stylesheet to the saved XML, writes _gen.rtf in the system default
    ''' encoding and strips the marks from the result.
    ''' </summary>
    Private Sub genera_rtf()
        Dim dir_actual As String
        dir_actual = System.IO.Directory.GetCurrentDirectory.ToString

        Dim fun As New funciones.funciones
        fun.gen_xslt(Me.fichero & ".rtf", Me.directorio, Me.fichero, ruta_proyecto, dir_actual)
        Dim xw As System.Xml.XmlTextWriter
        Dim doc As New System.Xml.XmlDocument
        dir_actual = System.IO.Directory.GetCurrentDirectory.ToString
        ' With no resolver set, loading the XML fetches no external resources.
        doc.XmlResolver = Nothing
        Try
            doc.Load(Me.ruta_proyecto & Me.directorio & System.IO.Path.DirectorySeparatorChar & Me.fichero & ".xml")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
        Dim xt As New System.Xml.Xsl.XslTransform
        xw = New System.Xml.XmlTextWriter(Me.ruta_proyecto & Me.directorio & System.IO.Path.DirectorySeparatorChar & Me.fichero & "_gen.rtf", System.Text.Encoding.Default)
        Dim xr As System.Xml.Xsl.XslTransform
        xr = New System.Xml.Xsl.XslTransform()
        xr.Load(Me.ruta_proyecto & Me.directorio & System.IO.Path.DirectorySeparatorChar & Me.fichero & ".xslt")

        xr.Transform(doc, Nothing, xw, Nothing)
        xw.Close()
        Global.funciones.funciones.Quitar_marcas_en_RTF(Me.ruta_proyecto & Me.directorio & System.IO.Path.DirectorySeparatorChar & Me.fichero & "_gen.rtf")
    End Sub

    Private Sub btn_grabar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_grabar.Click
        comprobar_as_listas_de_axentes()

        ' Data is saved before the state is recorded, and the state only when the save
        ' succeeded. Grabar records state 1 and Finalizar records state 2.
        grabar_datos()
        If error_txt = "" Then grabar_estado()
    End Sub
    ''' <summary>
    ''' The INSERT delimits text with double quotes, so each one inside is doubled: He said "hi"
    ''' becomes He said ""hi"".
    ''' </summary>
    Private Function texto_sql(ByVal texto As String) As String
        Return Replace(texto, Chr(34), Chr(34) & Chr(34))
    End Function
    ''' <summary>
    ''' Saves both agent lists, then replaces the visa row by deleting all rows and inserting one.
    ''' Only on success does it clear modificado and rebuild the report files, without opening the
    ''' viewer.
    ''' </summary>
    Private Sub grabar_datos()
        Dim sql As String
        Agentes.Clase_estructuras_axente.Gardar_datos_lista_axentes("Agentes_documentos_LOE", Me.Control_lista_axentes_arquitecto.Name, Me.Name, Me.Control_lista_axentes_arquitecto.Elementos, Me.oConn_P)
        Agentes.Clase_estructuras_axente.Gardar_datos_lista_axentes("Agentes_documentos_LOE", Me.Control_lista_axentes_cliente.Name, Me.Name, Me.Control_lista_axentes_cliente.Elementos, Me.oConn_P)

        acceso_bd.conexion = oConn_P
        ' The next assignment replaces this result, so only the INSERT's outcome is left in
        ' error_txt.
        error_txt = acceso_bd.ejecuta_actualizacion("DELETE FROM  tortafen_solicitud_visado")

        ' The date goes in as culture-dependent short-date text, and the checkboxes as the
        ' literals True or False.
        sql = "INSERT INTO tortafen_solicitud_visado (fecha,expediente,exig_ayuntamiento,exig_organismo,sug_promotor,iniciativa_arquitecto,errores,otros,texto_organismo,texto_otros,documentos,modificaciones) values (" & Chr(34) & Me.DateTimePicker1.Value.ToShortDateString & Chr(34) & "," & Chr(34) & texto_sql(Me.tb_expediente.Text) & Chr(34) & "," & Me.ck_ayuntamiento.Checked.ToString & "," & Me.ck_organismo.Checked.ToString & "," & Me.ck_promotor.Checked.ToString & "," & Me.ck_arquitecto.Checked.ToString & "," & Me.ck_errores.Checked.ToString & "," & Me.ck_otros.Checked.ToString & "," & Chr(34) & texto_sql(Me.tb_organismo.Text) & Chr(34) & "," & Chr(34) & texto_sql(Me.tb_otros.Text) & Chr(34) & "," & Chr(34) & texto_sql(Me.tb_documentos.Text) & Chr(34) & "," & Chr(34) & texto_sql(Me.tb_modificaciones.Text) & Chr(34) & ")"
        error_txt = acceso_bd.ejecuta_actualizacion(sql)
        Try
            acceso_bd.cerrar_conexion()
        Catch ex As Exception

        End Try
        ' On failure modificado stays True, so closing the form tries to save again.
        If error_txt <> "" Then
            MsgBox(error_txt, MsgBoxStyle.Critical)
            Exit Sub
        End If
        ' Cleared once the database write has succeeded, before the report is rebuilt.
        Me.modificado = False
        ' Looked up again because a save or close can happen without a previous preview having set
        ' them.
        Me.fichero = funciones.funciones.get_fichero_rtf(Me.Id_Form, Me.idiomaToInt, Me.oConn_Cat, "documentos")
        Me.directorio = funciones.funciones.get_directorio_rtf(Me.Id_Form, Me.idiomaToInt, Me.oConn_Cat, "documentos")
        montar_xml()
        genera_rtf()
    End Sub
    Private Sub lb_cierra_form_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb_cierra_form.Click
        Me.Close()
    End Sub


    Private Sub ck_ListBox_modificado(ByVal sender As System.Object, ByVal e As System.EventArgs)
        modificado = True
    End Sub
    ''' <summary>
    ''' Records state 1 for this form and language, then tells listeners the document changed.
    ''' </summary>
    Private Sub grabar_estado()
        funciones.funciones.grabar_estado(Me.Id_Form, Me.idiomaToInt, 1, Me.oConn_P)
        RaiseEvent evento_estado("doc")
    End Sub
    ''' <summary>
    ''' Records state 2, the finished state, and notifies listeners the same way.
    ''' </summary>
    Private Sub grabar_estado_finalizar()
        funciones.funciones.grabar_estado(Me.Id_Form, Me.idiomaToInt, 2, Me.oConn_P)
        RaiseEvent evento_estado("doc")
    End Sub
    Private Sub btn_finalizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_finalizar.Click
        comprobar_as_listas_de_axentes()
        grabar_datos()
        If error_txt = "" Then grabar_estado_finalizar()
    End Sub

    ''' <summary>
    ''' Null and empty agent lists are treated the same. The missing items' message texts are joined
    ''' with ", " and shown in one warning made of message 137, the list, ". ", a line feed and
    ''' message 138. Nothing is returned, so callers carry on either way.
    ''' </summary>
    Private Sub comprobar_as_listas_de_axentes()
        Dim cadena_error As String = ""

        If Control_lista_axentes_arquitecto.Elementos Is Nothing Then
            cadena_error = cadena_error & mostrar_mensaje(100, False, MsgBoxStyle.Information, "")
        ElseIf Control_lista_axentes_arquitecto.Elementos.Length <= 0 Then
            cadena_error = cadena_error & mostrar_mensaje(100, False, MsgBoxStyle.Information, "")
        End If

        If Control_lista_axentes_cliente.Elementos Is Nothing Then
            If cadena_error = "" Then
                cadena_error = cadena_error & mostrar_mensaje(103, False, MsgBoxStyle.Information, "")
            Else
                cadena_error = cadena_error & ", " & mostrar_mensaje(103, False, MsgBoxStyle.Information, "")
            End If
        ElseIf Control_lista_axentes_cliente.Elementos.Length <= 0 Then
            If cadena_error = "" Then
                cadena_error = cadena_error & mostrar_mensaje(103, False, MsgBoxStyle.Information, "")
            Else
                cadena_error = cadena_error & ", " & mostrar_mensaje(103, False, MsgBoxStyle.Information, "")
            End If
        End If

        If cadena_error <> "" Then
            mostrar_mensaje(mostrar_mensaje(137, False, MsgBoxStyle.Information, "") & cadena_error & ". " & Chr(10) & mostrar_mensaje(138, False, MsgBoxStyle.Information, ""), MsgBoxStyle.Exclamation)
        End If
    End Sub

    ''' <summary>
    ''' Any change in either agent list marks the form as modified.
    ''' </summary>
    Private Sub Control_lista_axentes_Evento_modificouse(ByVal c As Agentes.Control_lista_axentes) Handles Control_lista_axentes_arquitecto.Evento_modificouse, Control_lista_axentes_cliente.Evento_modificouse
        modificado = True
    End Sub

    ''' <summary>
    ''' Raised with "doc" after a state has been recorded.
    ''' </summary>
    Public Event evento_estado(ByVal menu As String)


    ''' <summary>
    ''' Builds the XML and RTF, then replaces any earlier viewer with a new MDI child of this form's
    ''' parent, placed at this form's position.
    ''' </summary>
    Private Sub generar_rtf(ByVal fich As String, ByVal dir As String)
        fichero = fich
        directorio = dir
        montar_xml()
        genera_rtf()
        If Not form_visualizador Is Nothing Then
            form_visualizador.Close()
        End If
        form_visualizador = New VisualizadorRTF.visualizadorRTF
        form_visualizador.fichero = ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & "_gen.rtf"
        form_visualizador.MdiParent = Me.ParentForm
        form_visualizador.Left = Me.Left
        form_visualizador.Top = Me.Top
        form_visualizador.Show()
    End Sub

    ''' <summary>
    ''' Saves on close only when something changed; e.Cancel is never set, so the form still closes
    ''' if the save fails.
    ''' </summary>
    Private Sub frm_solicitud_visado_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
        If modificado Then
            grabar_datos()
            If error_txt = "" Then grabar_estado()
        End If
    End Sub

    ''' <summary>
    ''' Opens the project location editor and, only on OK, reloads Datos_Proyecto and rebuilds the
    ''' situation text. The reloaded data set is what montar_xml then uses for the municipality, and
    ''' the form is marked modified so the change is saved.
    ''' </summary>
    Private Sub Control_ir_a_01_Evento_click_co_rato()
        Dim formulario As New forms_comunes.form_modificar_proxecto(oConn_Cat, oConn_P, oConn_G, forms_comunes.tipo_datos_proxecto.localizacion)
        If formulario.ShowDialog() <> DialogResult.OK Then Exit Sub
        acceso_bd.conexion = oConn_P
        oData_set_general = acceso_bd.ejecuta_consulta("SELECT * FROM Datos_Proyecto", error_txt)
        If oData_set_general.Tables(0).Rows.Count > 0 Then
            With oData_set_general.Tables(0).Rows(0)
                txt_situacion_valor.Text = Global.funciones.funciones.FixNull(.Item("direccion")) & " " & Global.funciones.funciones.FixNull(.Item("numero_direccion")) & ", " & Global.funciones.funciones.FixNull(.Item("municipio")) & ", " & Global.funciones.funciones.FixNull(.Item("provincia"))
            End With
        End If
        modificado = True
    End Sub
End Class
