' Edits one saved record of the doc_loe2 table and twelve lists of agents on five panels, then
' turns them into an RTF document. Load fills the agent lists and the other fields from the
' project connection, and only after that hooks change handlers that set modificado. Saving first
' writes the agent lists, then deletes and reinserts the doc_loe2 row, and then writes an XML file
' from the controls and the Datos_Proyecto row. An XSLT transform turns that XML into a "_gen.rtf"
' file. Preview runs the same XML and RTF steps without saving and opens the result in a viewer.
' The caller must set oConn_P, oConn_Cat, oConn_G and ruta_proyecto before the form loads or
' saves.
Imports Agentes
Imports Agentes.Clase_estructuras_axente
Imports Idiomas.IdiomasUtilidades
Imports formulario_resx
Imports funciones.funciones

''' <summary>
''' Id_Form and idiomaToInt are reached through Me but are not declared here, so they come from
''' form_resx. Together they pick the template file, its directory and the saved state for this form
''' in the current language.
''' </summary>
Public Class Frm_doc_loe2
    Inherits form_resx

#Region " Código generado por el Diseñador de Windows Forms "

    Public Sub New()
        MyBase.New()

        'El Diseñador de Windows Forms requiere esta llamada.
        InitializeComponent()

        ' Closing is wired here rather than with Handles, and its handler saves the data and state
        ' 1 only when modificado is set.
        AddHandler MyBase.Closing, AddressOf Form_doc_loe6_Closing
        ' The second jump control opens the project editor on location data, and the first opens
        ' it on the description. Each handler then refreshes one text box from Datos_Proyecto.
        AddHandler Control_ir_a_02.Evento_click_co_rato, AddressOf Control_ir_a_02_Evento_click_co_rato
        AddHandler Control_ir_a_01.Evento_click_co_rato, AddressOf Control_ir_a_01_Evento_click_co_rato
    End Sub

    ''' <summary>
    ''' Kept between previews so that a new preview first closes the viewer opened by the last one.
    ''' </summary>
    Dim form_visualizador As VisualizadorRTF.visualizadorRTF

#End Region

    ''' <summary>
    ''' oConn_P serves every read and write of doc_loe2, Datos_Proyecto, the agent lists and the
    ''' form state. oConn_Cat is only used to look up the RTF template file and directory. oConn_G
    ''' is only passed on to the project editor.
    ''' </summary>
    Public oConn_P, oConn_G, oConn_Cat As OleDb.OleDbConnection
    ''' <summary>
    ''' File paths are built as ruta_proyecto &amp; directorio &amp; separator &amp; fichero, and no
    ''' separator is added between the first two parts.
    ''' </summary>
    Public ruta_proyecto As String
    ''' <summary>
    ''' Each query call overwrites this text, and nothing in this class reads it back.
    ''' </summary>
    Friend error_txt As String
    ''' <summary>
    ''' Set by any hooked control, by the date pickers and by every agent list event; grabar_datos
    ''' clears it, and the Closing handler saves only while it is True.
    ''' </summary>
    Friend modificado As Boolean = False
    Friend bool_cambio As Boolean = False
    ''' <summary>
    ''' grabar_datos and the preview set both from the catalogue before montar_xml and genera_rtf
    ''' run, because those two methods build every path from them.
    ''' </summary>
    Friend fichero, directorio As String
    ''' <summary>
    ''' Five slots that Load fills with Panel1 to Panel5. All three navigation handlers index into
    ''' this array, so they rely on Load having run.
    ''' </summary>
    Dim paneles(4) As Panel
    ''' <summary>
    ''' Zero-based step index, while progressCaracteristicas.PosicionActual is one-based, hence the
    ''' "+ 1" in each navigation handler.
    ''' </summary>
    Dim panel_actual As Integer
    Public id_proyecto As Integer
    Dim inicio As Boolean = True
    ''' <summary>
    ''' One accessor shared by all queries; its conexion is set to oConn_P before each batch, and
    ''' cargar_otros and grabar_datos close it afterwards.
    ''' </summary>
    Dim acceso_bd As New Acceso_datos.Acceso_datos

    ''' <summary>
    ''' Row 0 of Datos_Proyecto; montar_xml reads the description, address and municipality from
    ''' here, not from the text boxes. The two jump handlers reload it after the project is edited.
    ''' </summary>
    Dim oData_set_general As DataSet
    Dim oData_set_particular As DataSet

    ''' <summary>
    ''' Spanish month names; montar_xml takes the Galician ones when the form uses Galician.
    ''' </summary>
    Dim meses() As String = {"Enero", "Febrero", "Marzo", "Abril", "Mayo", "Junio", "Julio", "Agosto", "Septiembre", "Octubre", "Noviembre", "Diciembre"}


    ''' <summary>
    ''' Stops at step 0. Every panel is hidden before the new one is shown, so only one is ever
    ''' visible after a move. The progress bar position is rewritten even when the step did not
    ''' change.
    ''' </summary>
    Private Sub LinkLabel_anterior_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel_anterior.LinkClicked

        If panel_actual > 0 Then
            panel_actual -= 1
            Dim i As Integer
            For i = 0 To paneles.Length - 1
                paneles(i).Visible = False
            Next

            paneles(panel_actual).Visible = True
        End If
        progressCaracteristicas.PosicionActual = panel_actual + 1
    End Sub

    Private Sub LinkLabel_siguiente_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel_siguiente.LinkClicked
        ' With five panels the highest index is 4, so from Panel5 the click does nothing except
        ' rewrite the progress position.
        If panel_actual < paneles.Length - 1 Then

            panel_actual += 1
            Dim i As Integer
            For i = 0 To paneles.Length - 1
                paneles(i).Visible = False
            Next

            paneles(panel_actual).Visible = True
        End If
        progressCaracteristicas.PosicionActual = panel_actual + 1
    End Sub

    ''' <summary>
    ''' Turns a click on the progress bar into a zero-based step. With the designer values (width
    ''' 809, 5 steps), Round(809 / 5) = 162. A click at X = 400 gives 400 \ 162 = 2,
    ''' which shows Panel3.
    ''' </summary>
    Private Sub progressCaracteristicas_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles progressCaracteristicas.MouseDown
        Dim inicio, alto_paso As Integer

        ' This local shadows the field of the same name and holds the control's X position.
        inicio = sender.location.x
        ' Despite its name, this holds the control's total width, which is divided into equal
        ' steps.
        alto_paso = sender.size.width
        Dim pasos = progressCaracteristicas.PasosTotales

        Dim posicion_seleccionada As Double 'el paso en el que se hizo click
        Dim alto_paso_dec As Double
        ' The step width is rounded to whole pixels before the division below.
        alto_paso_dec = Math.Round(alto_paso / pasos)

        ' Integer division turns the pixel offset inside the control into a step number; e.X is
        ' relative to the control itself.
        posicion_seleccionada = e.X \ alto_paso_dec

        ' Rejects clicks that divide past the last step. With a width of 812, Round(812 / 5) =
        ' 162, so X = 811 gives 811 \ 162 = 5, which is refused and leaves the panel unchanged.
        If posicion_seleccionada < progressCaracteristicas.PasosTotales And posicion_seleccionada >= 0 Then

            panel_actual = CInt(posicion_seleccionada)

            Dim i As Integer
            For i = 0 To paneles.Length - 1
                paneles(i).Visible = False
            Next

            paneles(panel_actual).Visible = True
        End If
        progressCaracteristicas.PosicionActual = panel_actual + 1
    End Sub

    Private Sub Form_doc_loe2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Each list gets the project connection before it is loaded below; twelve lists are set up
        ' in the same order in both blocks.
        Control_lista_axentes_constructor.ConexionPrincipal = oConn_P
        Control_lista_axentes_director_ejec_obra.ConexionPrincipal = oConn_P
        Control_lista_axentes_director_de_obra.ConexionPrincipal = oConn_P
        Control_lista_axentes_ent_constructora.ConexionPrincipal = oConn_P
        Control_lista_axentes_otros_entidad.ConexionPrincipal = oConn_P
        Control_lista_axentes_ent_promotora.ConexionPrincipal = oConn_P
        Control_lista_axentes_otros_laboratorio.ConexionPrincipal = oConn_P
        Control_lista_axentes_otros_constructor.ConexionPrincipal = oConn_P
        Control_lista_axentes_otros_subcontratista.ConexionPrincipal = oConn_P
        Control_lista_axentes_otros_suministrador.ConexionPrincipal = oConn_P
        Control_lista_axentes_cliente.ConexionPrincipal = oConn_P
        Control_lista_axentes_proyectista.ConexionPrincipal = oConn_P

        ' Every list uses the same table name and Me.Name. On save, Gardar_datos_lista_axentes
        ' also receives the list control's Name, so renaming a list control or this form changes
        ' the key its agents are stored under.
        Cargar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_constructor, Me.Name, oConn_P)
        Cargar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_director_ejec_obra, Me.Name, oConn_P)
        Cargar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_director_de_obra, Me.Name, oConn_P)
        Cargar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_ent_constructora, Me.Name, oConn_P)
        Cargar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_otros_entidad, Me.Name, oConn_P)
        Cargar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_ent_promotora, Me.Name, oConn_P)
        Cargar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_otros_laboratorio, Me.Name, oConn_P)
        Cargar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_otros_constructor, Me.Name, oConn_P)
        Cargar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_otros_subcontratista, Me.Name, oConn_P)
        Cargar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_otros_suministrador, Me.Name, oConn_P)
        Cargar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_cliente, Me.Name, oConn_P)
        Cargar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_proyectista, Me.Name, oConn_P)

        ' Fills the remaining fields after the agent lists are loaded; it also closes the shared
        ' accessor's connection.
        cargar_otros()

        ' Only Panel1 is made visible here. The other panels keep the visibility set in the
        ' designer until a navigation handler hides all but one.
        paneles(0) = Panel1
        paneles(1) = Panel2
        paneles(2) = Panel3
        paneles(3) = Panel4
        paneles(4) = Panel5

        paneles(0).Visible = True
        paneles(0).BringToFront()

        ' Runs last on purpose: the handlers are attached only after every value has been loaded,
        ' so filling the controls at load time does not set modificado.
        asigna_eventos(Me.Controls)
    End Sub

    Private Sub cargar_otros()
        acceso_bd.conexion = oConn_P
        ' Every row is read but only row 0 is used. grabar_datos deletes all rows before it
        ' inserts one, so the table normally holds a single record.
        oData_set_particular = acceso_bd.ejecuta_consulta("SELECT * FROM doc_loe2", error_txt)
        ' With no saved row, every control keeps its designer default, and the project fields
        ' below are still filled.
        If oData_set_particular.Tables("tabla").Rows.Count > 0 Then
            ' The date was stored as short-date text by grabar_datos, and CDate parses it back
            ' using the current culture.
            DateTimePicker1.Value = CDate(FixNull(oData_set_particular.Tables("tabla").Rows(0).Item("fecha_firma")))
            tb_licencia.Text = FixNull(oData_set_particular.Tables("tabla").Rows(0).Item("licencia_obra"))
            ' The four radio flags were written from Checked.ToString, and CBool turns the stored
            ' value's text back into a Boolean.
            rb_promotor_declara1.Checked = CBool(oData_set_particular.Tables("tabla").Rows(0).Item("declaracion_promotor1").ToString)
            rb_promotor_declara2.Checked = CBool(oData_set_particular.Tables("tabla").Rows(0).Item("declaracion_promotor2").ToString)
            rb_seguro_constructor1.Checked = CBool(oData_set_particular.Tables("tabla").Rows(0).Item("garantia_constructor1").ToString)
            rb_seguro_constructor2.Checked = CBool(oData_set_particular.Tables("tabla").Rows(0).Item("garantia_constructor2").ToString)
            ' Stored "\par" markers become carriage returns for editing, and montar_xml turns
            ' carriage returns back into " \par " for the RTF.
            tb_defectos.Text = Replace(FixNull(oData_set_particular.Tables("tabla").Rows(0).Item("defectos")), "\par", Chr(13))
            tb_plazo.Text = FixNull(oData_set_particular.Tables("tabla").Rows(0).Item("plazo"))
            DateTimePicker2.Value = CDate(FixNull(oData_set_particular.Tables("tabla").Rows(0).Item("fecha_final")))
        End If

        ' Datos_Proyecto is read with the same accessor, and its row 0 is used without a row-count
        ' check.
        oData_set_general = acceso_bd.ejecuta_consulta("SELECT * FROM Datos_Proyecto", error_txt)
        Try
            ' Any failure while closing the connection is swallowed, so loading carries on.
            acceso_bd.cerrar_conexion()
        Catch E As Exception

        End Try

        txt_edificio.Text = PonCominhasNoFormulario(FixNull(oData_set_general.Tables("tabla").Rows(0).Item("descripcion")))
        ' Joins the address as "direccion numero_direccion, municipio"; for example "Main St",
        ' "12" and "Town" give "Main St 12, Town". The same format is used by the location jump
        ' handler and by the XML emplazamiento element.
        txt_emplazamiento.Text = PonCominhasNoFormulario(FixNull(oData_set_general.Tables("tabla").Rows(0).Item("direccion"))) & " " & PonCominhasNoFormulario(FixNull(oData_set_general.Tables("tabla").Rows(0).Item("numero_direccion"))) & ", " & PonCominhasNoFormulario(FixNull(oData_set_general.Tables("tabla").Rows(0).Item("municipio")))

    End Sub

    ''' <summary>
    ''' Controls are matched by their exact full type name, so derived types are skipped. Plain
    ''' Panel and GroupBox are searched recursively, so the radio buttons and tb_plazo inside
    ''' panel_acta_subsanacion are hooked too.
    ''' </summary>
    Private Sub asigna_eventos(ByVal coleccion_controles As Control.ControlCollection)
        Dim c As Integer
        For c = 0 To coleccion_controles.Count - 1
            ' The type name is lowercased and compared as text, so only these exact framework
            ' types match.
            Dim tipo_control As String = LCase(coleccion_controles(c).GetType.ToString)
            Select Case tipo_control
                Case "system.windows.forms.checkbox"
                    Dim oControl As CheckBox
                    oControl = coleccion_controles(c)
                    AddHandler oControl.CheckedChanged, AddressOf evento_ckmodificado
                Case "system.windows.forms.textbox"
                    Dim oControl As TextBox
                    oControl = coleccion_controles(c)
                    AddHandler oControl.TextChanged, AddressOf evento_tbmodificado

                ' Containers add no handler of their own; they are only searched for the controls
                ' inside them.
                Case "system.windows.forms.panel", "system.windows.forms.groupbox"
                    asigna_eventos(coleccion_controles(c).Controls)

                Case "system.windows.forms.radiobutton"
                    AddHandler CType(coleccion_controles(c), RadioButton).CheckedChanged, AddressOf evento_ckmodificado
                Case "system.windows.forms.datetimepicker"
                    ' Date pickers reuse the check handler, because all three handlers do nothing
                    ' but set modificado.
                    AddHandler CType(coleccion_controles(c), DateTimePicker).ValueChanged, AddressOf evento_ckmodificado

                ' For these lists the flag follows SelectedValueChanged.
                Case "system.windows.forms.checkedlistbox"
                    Dim oControl As CheckedListBox
                    oControl = coleccion_controles(c)

                    AddHandler oControl.SelectedValueChanged, AddressOf Me.ck_ListBox_modificado
            End Select
        Next
    End Sub
    ''' <summary>
    ''' The three handlers are kept apart only by name; each one just sets modificado to True.
    ''' </summary>
    Private Sub evento_ckmodificado(ByVal sender As Object, ByVal e As EventArgs)
        modificado = True
    End Sub

    Private Sub evento_tbmodificado(ByVal sender As Object, ByVal e As EventArgs)
        modificado = True
    End Sub

    Private Sub ck_ListBox_modificado(ByVal sender As Object, ByVal e As EventArgs)
        modificado = True
    End Sub

    Private Sub btn_grabar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_grabar.Click
        ' The data is written before the state, so state 1 is recorded only after grabar_datos has
        ' finished.
        grabar_datos()
        grabar_estado()

    End Sub

    ''' <summary>
    ''' The order matters here. The agent lists and the doc_loe2 row are stored first, then the
    ''' modified flags are cleared. Then the template names are fetched, and only then is the XML
    ''' written before genera_rtf transforms it.
    ''' </summary>
    Private Sub grabar_datos()
        Gardar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_constructor.Name, Me.Name, Control_lista_axentes_constructor.Elementos, oConn_P)
        Gardar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_director_ejec_obra.Name, Me.Name, Control_lista_axentes_director_ejec_obra.Elementos, oConn_P)
        Gardar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_director_de_obra.Name, Me.Name, Control_lista_axentes_director_de_obra.Elementos, oConn_P)
        Gardar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_ent_constructora.Name, Me.Name, Control_lista_axentes_ent_constructora.Elementos, oConn_P)
        Gardar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_otros_entidad.Name, Me.Name, Control_lista_axentes_otros_entidad.Elementos, oConn_P)
        Gardar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_ent_promotora.Name, Me.Name, Control_lista_axentes_ent_promotora.Elementos, oConn_P)
        Gardar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_otros_laboratorio.Name, Me.Name, Control_lista_axentes_otros_laboratorio.Elementos, oConn_P)
        Gardar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_otros_constructor.Name, Me.Name, Control_lista_axentes_otros_constructor.Elementos, oConn_P)
        Gardar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_otros_subcontratista.Name, Me.Name, Control_lista_axentes_otros_subcontratista.Elementos, oConn_P)
        Gardar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_otros_suministrador.Name, Me.Name, Control_lista_axentes_otros_suministrador.Elementos, oConn_P)
        Gardar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_cliente.Name, Me.Name, Control_lista_axentes_cliente.Elementos, oConn_P)
        Gardar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_proyectista.Name, Me.Name, Control_lista_axentes_proyectista.Elementos, oConn_P)

        acceso_bd.conexion = oConn_P
        ' Every existing row is removed, so after the insert below the table holds exactly this
        ' form's values.
        error_txt = acceso_bd.ejecuta_actualizacion("DELETE FROM  doc_loe2")
        ' The dates are stored as short-date text in the current culture, and the four flags go in
        ' unquoted as True or False. Single quotes in the free text are doubled, so it's becomes
        ' it''s inside the SQL literal.
        Dim consulta As String = "INSERT INTO doc_loe2 (fecha_firma,licencia_obra,fecha_final,declaracion_promotor1,declaracion_promotor2,garantia_constructor1,garantia_constructor2,defectos,plazo) VALUES ('" + _
                                    DateTimePicker1.Value.ToShortDateString + "','" + _
                                    Replace(tb_licencia.Text, "'", "''") + "','" + _
                                    DateTimePicker2.Value.ToShortDateString + "'," + _
                                    rb_promotor_declara1.Checked.ToString + "," + _
                                    rb_promotor_declara2.Checked.ToString + "," + _
                                    rb_seguro_constructor1.Checked.ToString + "," + _
                                    rb_seguro_constructor2.Checked.ToString + ",'" + _
                                    Replace(tb_defectos.Text, "'", "''") + "','" + _
                                    Replace(tb_plazo.Text, "'", "''") + "')"
        ' error_txt now holds the insert's result, replacing the result of the delete.
        error_txt = acceso_bd.ejecuta_actualizacion(consulta)
        Try
            acceso_bd.cerrar_conexion()
        Catch ex As Exception

        End Try

        ' Clears the form flag and each list's own Modificado flag, so closing after a save does
        ' not save again.
        modificado = False
        For Each lista As Agentes.Control_lista_axentes In {Control_lista_axentes_otros_constructor, Control_lista_axentes_cliente, Control_lista_axentes_otros_suministrador, Control_lista_axentes_otros_subcontratista, Control_lista_axentes_director_de_obra, Control_lista_axentes_director_ejec_obra, Control_lista_axentes_proyectista, Control_lista_axentes_ent_constructora, Control_lista_axentes_ent_promotora, Control_lista_axentes_constructor, Control_lista_axentes_otros_laboratorio, Control_lista_axentes_otros_entidad} : lista.Modificado = False : Next
        ' The template file and its directory are looked up per form id and language under
        ' "documentos", and montar_xml and genera_rtf build every path from them.
        fichero = get_fichero_rtf(Me.Id_Form, Me.idiomaToInt(), oConn_Cat, "documentos")
        directorio = get_directorio_rtf(Me.Id_Form, Me.idiomaToInt(), oConn_Cat, "documentos")
        montar_xml()
        genera_rtf()
    End Sub

    Private Sub lb_cierra_form_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb_cierra_form.Click
        ' Closing raises the Closing handler, which saves first if anything changed.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Nothing is written to the database here. The XML and RTF are rebuilt from the current
    ''' control values, so the preview shows unsaved edits and modificado stays as it is.
    ''' </summary>
    Private Sub btn_visualizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_visualizar.Click

        fichero = get_fichero_rtf(Me.Id_Form, Me.idiomaToInt(), oConn_Cat, "documentos")
        directorio = get_directorio_rtf(Me.Id_Form, Me.idiomaToInt(), oConn_Cat, "documentos")
        Me.generar_rtf(fichero, directorio)
    End Sub

    ''' <summary>
    ''' The whole document is built as one string and written once at the end. Every agent block
    ''' follows the same pattern, and an empty or missing list gives an empty element.
    ''' </summary>
    Private Sub montar_xml()
        Dim f As funciones.funciones
        Dim archivo_salida_sw As System.IO.StreamWriter
        ' The output path is ruta_proyecto & directorio & separator & fichero & ".xml". Passing
        ' False for append means an earlier file is overwritten, and the UTF-8 writer matches the
        ' encoding named in the header.
        archivo_salida_sw = New System.IO.StreamWriter(Me.ruta_proyecto + Me.directorio + IO.Path.DirectorySeparatorChar + Me.fichero + ".xml", False, System.Text.Encoding.UTF8)
        Dim linea_xml As String
        f = New funciones.funciones


        '=== GENERACIÓN MANUAL ===

        '=== GENERACIÓN MANUAL ===
        linea_xml = "<?xml version=""1.0"" encoding=""UTF-8"" ?>"
        ' The root element opens here, and the matching closing tag is written on its own line at
        ' the end.
        linea_xml += "<?xml-stylesheet href=""24-NBE_CT-79KG.xslt"" type=""text/xsl""?><informe>"

        '================== TEXTOS LIBRES ====================
        linea_xml += "<constructor>"
        ' These two counters are reused by every list block below.
        Dim longitud, i As Integer
        ' The names are joined as a sentence. With one element it is just "nombre apellidos". With
        ' three elements the first is followed by ", ", and the second by the "conjuncion_Y"
        ' message. The third follows with nothing after it.
        If Not Control_lista_axentes_constructor.Elementos Is Nothing Then
            longitud = Control_lista_axentes_constructor.Elementos.Length
            For i = 0 To longitud - 1
                ' With one element this branch gives the same text as the last-element branch
                ' below.
                If longitud = 1 Then
                    linea_xml += funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_constructor.Elementos(i).axente.nombre) & " " & funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_constructor.Elementos(i).axente.apellidos)
                Else

                    If i = longitud - 1 Then
                        linea_xml += funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_constructor.Elementos(i).axente.nombre) & " " & funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_constructor.Elementos(i).axente.apellidos)

                    ElseIf i = longitud - 2 Then
                        linea_xml += funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_constructor.Elementos(i).axente.nombre) & " " & funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_constructor.Elementos(i).axente.apellidos) & mostrar_mensaje("conjuncion_Y", False)
                    Else
                        linea_xml += funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_constructor.Elementos(i).axente.nombre) & " " & funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_constructor.Elementos(i).axente.apellidos) & ", "

                    End If
                End If

            Next

        End If
        linea_xml += "</constructor>"

        ' The promoter element is built from the client list, not from ent_promotora.
        linea_xml += "<promotor>"
        If Not Control_lista_axentes_cliente.Elementos Is Nothing Then
            longitud = Control_lista_axentes_cliente.Elementos.Length
            For i = 0 To longitud - 1
                If longitud = 1 Then
                    linea_xml += funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_cliente.Elementos(i).axente.nombre) & " " & funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_cliente.Elementos(i).axente.apellidos)
                Else

                    If i = longitud - 1 Then
                        linea_xml += funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_cliente.Elementos(i).axente.nombre) & " " & funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_cliente.Elementos(i).axente.apellidos)

                    ElseIf i = longitud - 2 Then
                        linea_xml += funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_cliente.Elementos(i).axente.nombre) & " " & funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_cliente.Elementos(i).axente.apellidos) & mostrar_mensaje("conjuncion_Y", False)
                    Else
                        linea_xml += funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_cliente.Elementos(i).axente.nombre) & " " & funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_cliente.Elementos(i).axente.apellidos) & ", "

                    End If
                End If
            Next

        End If
        linea_xml += "</promotor>"

        ' The constructor list is written a second time under this element, so its names appear in
        ' both constructor elements.
        linea_xml += "<nombre_constructor>"
        If Not Control_lista_axentes_constructor.Elementos Is Nothing Then
            longitud = Control_lista_axentes_constructor.Elementos.Length
            For i = 0 To longitud - 1
                If longitud = 1 Then
                    linea_xml += funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_constructor.Elementos(i).axente.nombre) & " " & funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_constructor.Elementos(i).axente.apellidos)
                Else

                    If i = longitud - 1 Then
                        linea_xml += funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_constructor.Elementos(i).axente.nombre) & " " & funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_constructor.Elementos(i).axente.apellidos)

                    ElseIf i = longitud - 2 Then
                        linea_xml += funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_constructor.Elementos(i).axente.nombre) & " " & funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_constructor.Elementos(i).axente.apellidos) & mostrar_mensaje("conjuncion_Y", False)
                    Else
                        linea_xml += funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_constructor.Elementos(i).axente.nombre) & " " & funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_constructor.Elementos(i).axente.apellidos) & ", "

                    End If
                End If
            Next
        End If
        linea_xml += "</nombre_constructor>"
        ' This local shadows the field: language 1 takes the Galician month names, and any other
        ' value uses the Spanish field.
        Dim meses() As String = If(idiomaToInt() = 1, New String() {"Xaneiro", "Febreiro", "Marzo", "Abril", "Maio", "Xuño", "Xullo", "Agosto", "Setembro", "Outubro", "Novembro", "Decembro"}, Me.meses)
        ' The month is indexed from zero, so day 5 of month 3 gives "5 de Marzo de " followed by
        ' the year.
        linea_xml += "<fecha_firma>" + DateTimePicker1.Value.Day.ToString + " de " + meses(DateTimePicker1.Value.Month - 1) + " de " + DateTimePicker1.Value.Year.ToString + "</fecha_firma>"

        ' Combines the project municipality with the DateTimePicker2 date, the same date that
        ' fecha_final shows.
        linea_xml += "<fecha_firma_lugar>" + funciones.clase_xml.pasar_texto_a_texto_xml(oData_set_general.Tables(0).Rows(0).Item("municipio").ToString) + ", a " + DateTimePicker2.Value.Day.ToString + " de " + meses(DateTimePicker2.Value.Month - 1) + " de " + DateTimePicker2.Value.Year.ToString + "</fecha_firma_lugar>"

        linea_xml += "<fecha_final>" + DateTimePicker2.Value.Day.ToString + " de " + meses(DateTimePicker2.Value.Month - 1) + " de " + DateTimePicker2.Value.Year.ToString + "</fecha_final>"

        linea_xml += "<licencia>" + funciones.clase_xml.pasar_texto_a_texto_xml(tb_licencia.Text) + "</licencia>"
        linea_xml += "<proyectista>"
        If Not Control_lista_axentes_proyectista.Elementos Is Nothing Then
            longitud = Control_lista_axentes_proyectista.Elementos.Length
            For i = 0 To longitud - 1
                If longitud = 1 Then
                    linea_xml = linea_xml & funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_proyectista.Elementos(i).axente.nombre) & " " & funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_proyectista.Elementos(i).axente.apellidos)
                Else

                    If i = longitud - 1 Then
                        linea_xml = linea_xml & funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_proyectista.Elementos(i).axente.nombre) & " " & funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_proyectista.Elementos(i).axente.apellidos)

                    ElseIf i = longitud - 2 Then
                        linea_xml += funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_proyectista.Elementos(i).axente.nombre) & " " & funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_proyectista.Elementos(i).axente.apellidos) & mostrar_mensaje("conjuncion_Y", False)
                    Else
                        linea_xml += funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_proyectista.Elementos(i).axente.nombre) & " " & funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_proyectista.Elementos(i).axente.apellidos) & ", "

                    End If
                End If
            Next
        End If
        linea_xml += "</proyectista>"

        linea_xml += "<director_obra>"
        If Not Control_lista_axentes_director_de_obra.Elementos Is Nothing Then
            longitud = Control_lista_axentes_director_de_obra.Elementos.Length
            For i = 0 To longitud - 1
                If longitud = 1 Then
                    linea_xml += funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_de_obra.Elementos(i).axente.nombre) & " " & funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_de_obra.Elementos(i).axente.apellidos)
                Else

                    If i = longitud - 1 Then
                        linea_xml += funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_de_obra.Elementos(i).axente.nombre) & " " & funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_de_obra.Elementos(i).axente.apellidos)

                    ElseIf i = longitud - 2 Then
                        linea_xml += funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_de_obra.Elementos(i).axente.nombre) & " " & funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_de_obra.Elementos(i).axente.apellidos) & mostrar_mensaje("conjuncion_Y", False)
                    Else
                        linea_xml += funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_de_obra.Elementos(i).axente.nombre) & " " & funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_de_obra.Elementos(i).axente.apellidos) & ", "

                    End If
                End If
            Next
        End If
        linea_xml += "</director_obra>"

        linea_xml += "<titulacion_dir_obra>"
        ' The titles are written only when at least one director has a non-empty titulacion. Empty
        ' titles still take their place in the join, so titles "" and "T2" give "" followed by the
        ' conjunction and "T2".
        If Not Control_lista_axentes_director_de_obra.Elementos Is Nothing AndAlso Array.Exists(Control_lista_axentes_director_de_obra.Elementos, Function(elemento) elemento.axente.titulacion <> "") Then
            longitud = Control_lista_axentes_director_de_obra.Elementos.Length
            For i = 0 To longitud - 1
                If longitud = 1 Then
                    linea_xml += funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_de_obra.Elementos(i).axente.titulacion)
                Else

                    If i = longitud - 1 Then
                        linea_xml += funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_de_obra.Elementos(i).axente.titulacion)

                    ElseIf i = longitud - 2 Then
                        linea_xml += funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_de_obra.Elementos(i).axente.titulacion) & mostrar_mensaje("conjuncion_Y", False)
                    Else
                        linea_xml += funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_de_obra.Elementos(i).axente.titulacion) & ", "

                    End If
                End If
            Next
        End If
        linea_xml += "</titulacion_dir_obra>"

        linea_xml += "<director_ejec_obra>"
        If Not Control_lista_axentes_director_ejec_obra.Elementos Is Nothing Then
            longitud = Control_lista_axentes_director_ejec_obra.Elementos.Length
            For i = 0 To longitud - 1
                If longitud = 1 Then
                    linea_xml += funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_ejec_obra.Elementos(i).axente.nombre) & " " & funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_ejec_obra.Elementos(i).axente.apellidos)
                Else

                    If i = longitud - 1 Then
                        linea_xml += funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_ejec_obra.Elementos(i).axente.nombre) & " " & funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_ejec_obra.Elementos(i).axente.apellidos)

                    ElseIf i = longitud - 2 Then
                        linea_xml += funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_ejec_obra.Elementos(i).axente.nombre) & " " & funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_ejec_obra.Elementos(i).axente.apellidos) & mostrar_mensaje("conjuncion_Y", False)
                    Else
                        linea_xml += funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_ejec_obra.Elementos(i).axente.nombre) & " " & funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_ejec_obra.Elementos(i).axente.apellidos) & ", "

                    End If
                End If
            Next
        End If
        linea_xml += "</director_ejec_obra>"

        linea_xml += "<titulacion_dir_ejec_obra>"
        ' Same rule as the works director titles: the element stays empty unless some title in the
        ' list is non-empty.
        If Not Control_lista_axentes_director_ejec_obra.Elementos Is Nothing AndAlso Array.Exists(Control_lista_axentes_director_ejec_obra.Elementos, Function(elemento) elemento.axente.titulacion <> "") Then
            longitud = Control_lista_axentes_director_ejec_obra.Elementos.Length
            For i = 0 To longitud - 1
                If longitud = 1 Then
                    linea_xml += funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_ejec_obra.Elementos(i).axente.titulacion)
                Else

                    If i = longitud - 1 Then
                        linea_xml += funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_ejec_obra.Elementos(i).axente.titulacion)

                    ElseIf i = longitud - 2 Then
                        linea_xml += funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_ejec_obra.Elementos(i).axente.titulacion) & mostrar_mensaje("conjuncion_Y", False)
                    Else
                        linea_xml += funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_ejec_obra.Elementos(i).axente.titulacion) & ", "

                    End If
                End If
            Next
        End If
        linea_xml += "</titulacion_dir_ejec_obra>"
        ' The building description comes from the dataset loaded or refreshed from Datos_Proyecto,
        ' not from txt_edificio.
        linea_xml += "<edificio>" + funciones.clase_xml.pasar_texto_a_texto_xml(oData_set_general.Tables(0).Rows(0).Item("descripcion").ToString) + "</edificio>"
        ' Uses the same "direccion numero, municipio" format as the address text box, with each
        ' part escaped separately.
        linea_xml += "<emplazamiento>" & funciones.clase_xml.pasar_texto_a_texto_xml(oData_set_general.Tables(0).Rows(0).Item("direccion").ToString) + " " + funciones.clase_xml.pasar_texto_a_texto_xml(oData_set_general.Tables(0).Rows(0).Item("numero_direccion").ToString) + ", " + funciones.clase_xml.pasar_texto_a_texto_xml(oData_set_general.Tables(0).Rows(0).Item("municipio").ToString) + "</emplazamiento>"

        linea_xml += "<entidad_promotora>"
        If Not Control_lista_axentes_ent_promotora.Elementos Is Nothing Then
            longitud = Control_lista_axentes_ent_promotora.Elementos.Length
            For i = 0 To longitud - 1
                If longitud = 1 Then
                    linea_xml += funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_ent_promotora.Elementos(i).axente.nombre) & " " & funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_ent_promotora.Elementos(i).axente.apellidos)
                Else

                    If i = longitud - 1 Then
                        linea_xml += funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_ent_promotora.Elementos(i).axente.nombre) & " " & funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_ent_promotora.Elementos(i).axente.apellidos)

                    ElseIf i = longitud - 2 Then
                        linea_xml += funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_ent_promotora.Elementos(i).axente.nombre) & " " & funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_ent_promotora.Elementos(i).axente.apellidos) & mostrar_mensaje("conjuncion_Y", False)
                    Else
                        linea_xml += funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_ent_promotora.Elementos(i).axente.nombre) & " " & funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_ent_promotora.Elementos(i).axente.apellidos) & ", "

                    End If
                End If
            Next
        End If
        linea_xml += "</entidad_promotora>"

        linea_xml += "<entidad_constructora>"
        If Not Control_lista_axentes_ent_constructora.Elementos Is Nothing Then
            longitud = Control_lista_axentes_ent_constructora.Elementos.Length
            For i = 0 To longitud - 1
                If longitud = 1 Then
                    linea_xml += funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_ent_constructora.Elementos(i).axente.nombre) & " " & funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_ent_constructora.Elementos(i).axente.apellidos)
                Else

                    If i = longitud - 1 Then
                        linea_xml += funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_ent_constructora.Elementos(i).axente.nombre) & " " & funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_ent_constructora.Elementos(i).axente.apellidos)

                    ElseIf i = longitud - 2 Then
                        linea_xml += funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_ent_constructora.Elementos(i).axente.nombre) & " " & funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_ent_constructora.Elementos(i).axente.apellidos) & mostrar_mensaje("conjuncion_Y", False)
                    Else
                        linea_xml += funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_ent_constructora.Elementos(i).axente.nombre) & " " & funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_ent_constructora.Elementos(i).axente.apellidos) & ", "

                    End If
                End If
            Next
        End If
        linea_xml += "</entidad_constructora>"
        linea_xml += "<constructor_relacion>"
        ' These relation blocks use a different pattern: each name is followed by the RTF
        ' paragraph word " \par ", one name per line, with a break after the last one too.
        If Not Control_lista_axentes_otros_constructor.Elementos Is Nothing Then
            longitud = Control_lista_axentes_otros_constructor.Elementos.Length
            For i = 0 To longitud - 1
                linea_xml += funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_otros_constructor.Elementos(i).axente.nombre) & " " & funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_otros_constructor.Elementos(i).axente.apellidos) & " \par "
            Next
        End If
        linea_xml += "</constructor_relacion>"
        linea_xml += "<subcontrata_relacion>"
        If Not Control_lista_axentes_otros_subcontratista.Elementos Is Nothing Then
            longitud = Control_lista_axentes_otros_subcontratista.Elementos.Length
            For i = 0 To longitud - 1
                linea_xml += funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_otros_subcontratista.Elementos(i).axente.nombre) & " " & funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_otros_subcontratista.Elementos(i).axente.apellidos) & " \par "
            Next
        End If
        linea_xml += "</subcontrata_relacion>"
        linea_xml += "<suministrador_relacion>"
        If Not Control_lista_axentes_otros_suministrador.Elementos Is Nothing Then
            longitud = Control_lista_axentes_otros_suministrador.Elementos.Length
            For i = 0 To longitud - 1
                linea_xml += funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_otros_suministrador.Elementos(i).axente.nombre) & " " & funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_otros_suministrador.Elementos(i).axente.apellidos) & " \par "
            Next
        End If
        linea_xml += "</suministrador_relacion>"
        linea_xml += "<control_calidad_relacion>"
        If Not Control_lista_axentes_otros_entidad.Elementos Is Nothing Then
            longitud = Control_lista_axentes_otros_entidad.Elementos.Length
            For i = 0 To longitud - 1
                linea_xml += funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_otros_entidad.Elementos(i).axente.nombre) & " " & funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_otros_entidad.Elementos(i).axente.apellidos) & " \par "
            Next
        End If
        linea_xml += "</control_calidad_relacion>"
        linea_xml += "<laboratorio_relacion>"
        If Not Control_lista_axentes_otros_laboratorio.Elementos Is Nothing Then
            longitud = Control_lista_axentes_otros_laboratorio.Elementos.Length
            For i = 0 To longitud - 1
                linea_xml += funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_otros_laboratorio.Elementos(i).axente.nombre) & " " & funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_otros_laboratorio.Elementos(i).axente.apellidos) & " \par "
            Next
        End If
        linea_xml += "</laboratorio_relacion>"


        ' Each Chr(13) in the escaped text becomes " \par ", and the line feeds that follow a
        ' carriage return in a multiline text box are left in place.
        linea_xml = linea_xml & "<defectos>" & Replace(funciones.clase_xml.pasar_texto_a_texto_xml(tb_defectos.Text), Chr(13), " \par ") & "</defectos>"

        ' The four declaration and guarantee choices are added under element names that match
        ' their doc_loe2 columns.
        linea_xml = linea_xml & f.xml_radio(rb_promotor_declara1.Checked, "declaracion_promotor1")
        linea_xml = linea_xml & f.xml_radio(rb_promotor_declara2.Checked, "declaracion_promotor2")
        linea_xml = linea_xml & f.xml_radio(rb_seguro_constructor1.Checked, "garantia_constructor1")
        linea_xml = linea_xml & f.xml_radio(rb_seguro_constructor2.Checked, "garantia_constructor2")

        ' The deadline text goes out only while the second declaration is chosen; otherwise the
        ' element is empty, even if tb_plazo still holds saved text.
        linea_xml = linea_xml & "<plazo>" & If(rb_promotor_declara2.Checked, funciones.clase_xml.pasar_texto_a_texto_xml(tb_plazo.Text), "") & "</plazo>"

        ' The accent conversion runs once over the whole assembled string, after every value has
        ' been escaped.
        linea_xml = pasar_texto_a_texto_xml_rtf_acentos(linea_xml)

        archivo_salida_sw.WriteLine(linea_xml)
        ' Closes the root element opened in the header.
        archivo_salida_sw.WriteLine("</informe>")
        archivo_salida_sw.Close()
    End Sub

    Private Sub genera_rtf()
        Dim gen As funciones.funciones
        Dim ruta As String

        ruta = System.IO.Directory.GetCurrentDirectory.ToString

        gen = New funciones.funciones
        ' Called with the .rtf template name, the project paths and the current directory, before
        ' the transform reads fichero.xslt from the project path.
        gen.gen_xslt(Me.fichero & ".rtf", Me.directorio, Me.fichero, Me.ruta_proyecto, ruta)

        Dim XMLd As New System.Xml.XmlDocument
        ' Without a resolver, loading the XML does not fetch external resources such as a DTD.
        XMLd.XmlResolver = Nothing
        Dim XSLTd As New System.Xml.Xsl.XslTransform
        ruta = System.IO.Directory.GetCurrentDirectory.ToString

        Try
            ' If the XML cannot be loaded, the error is shown and the method returns, so no RTF is
            ' written.
            XMLd.Load(Me.ruta_proyecto & Me.directorio & IO.Path.DirectorySeparatorChar & Me.fichero & ".xml")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            Exit Sub
        End Try

        Try
            ' The transform output goes to fichero & "_gen.rtf" in the system's default ANSI
            ' encoding, next to the XML and the XSLT.
            Dim writer As New System.Xml.XmlTextWriter(Me.ruta_proyecto & Me.directorio & IO.Path.DirectorySeparatorChar & Me.fichero & "_gen.rtf", System.Text.Encoding.Default)
            XSLTd.Load(Me.ruta_proyecto & Me.directorio & IO.Path.DirectorySeparatorChar & Me.fichero & ".xslt")
            XSLTd.Transform(XMLd, Nothing, writer, Nothing)
            writer.Close()
            ' The finished RTF file is rewritten in place by Quitar_marcas_en_RTF before anything
            ' opens it.
            Global.funciones.funciones.Quitar_marcas_en_RTF(ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & "_gen.rtf")
        Catch ex As Exception
            ' A failure to load the stylesheet or transform is only reported, and the method
            ' returns normally to its caller.
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            Exit Sub
        End Try

    End Sub

    ''' <summary>
    ''' The deadline box is shown only while the second declaration is chosen. tb_plazo is saved
    ''' whatever its visibility, and printed only under that declaration.
    ''' </summary>
    Private Sub rb_promotor_declara2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rb_promotor_declara2.CheckedChanged
        ' The late-bound Checked read works because this handler is only attached to
        ' rb_promotor_declara2.
        If sender.checked Then
            Me.panel_acta_subsanacion.Visible = True
        Else
            Me.panel_acta_subsanacion.Visible = False
        End If

    End Sub

    Private Sub grabar_estado()
        ' Records state 1 for this form and language, the value used by plain saves and by saving
        ' on close.
        funciones.funciones.grabar_estado(Id_Form, Me.idiomaToInt(), 1, oConn_P)
        ' Raised after the state is written, with "doc_loe" as its argument.
        RaiseEvent evento_estado("doc_loe")


    End Sub


    Private Sub grabar_estado_finalizar()

        ' Same as grabar_estado but records state 2; only the finish button uses it.
        funciones.funciones.grabar_estado(Id_Form, Me.idiomaToInt(), 2, oConn_P)
        RaiseEvent evento_estado("doc_loe")


    End Sub

    Private Sub btn_finalizar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_finalizar.Click
        ' Saves exactly as the save button does, then writes state 2 in place of state 1.
        grabar_datos()
        grabar_estado_finalizar()

    End Sub

    Private Sub Control_lista_axentes_Evento_modificouse(ByVal c As Control_lista_axentes) Handles Control_lista_axentes_otros_constructor.Evento_modificouse, _
                                                                                                           Control_lista_axentes_cliente.Evento_modificouse, _
                                                                                                           Control_lista_axentes_otros_suministrador.Evento_modificouse, _
                                                                                                           Control_lista_axentes_otros_subcontratista.Evento_modificouse, _
                                                                                                           Control_lista_axentes_director_de_obra.Evento_modificouse, _
                                                                                                           Control_lista_axentes_director_ejec_obra.Evento_modificouse, _
                                                                                                           Control_lista_axentes_proyectista.Evento_modificouse, _
                                                                                                           Control_lista_axentes_ent_constructora.Evento_modificouse, _
                                                                                                           Control_lista_axentes_ent_constructora.Evento_modificouse, _
                                                                                                           Control_lista_axentes_ent_promotora.Evento_modificouse, _
                                                                                                           Control_lista_axentes_constructor.Evento_modificouse, _
                                                                                                           Control_lista_axentes_otros_laboratorio.Evento_modificouse, _
                                                                                                           Control_lista_axentes_otros_entidad.Evento_modificouse


        ' A change in any agent list counts as an unsaved edit, just like a change in a hooked
        ' control.
        modificado = True
    End Sub

    ''' <summary>
    ''' Raised with "doc_loe" each time a save state is written.
    ''' </summary>
    Public Event evento_estado(ByVal menu As String)

    Private Sub generar_rtf(ByVal fich As String, ByVal dir As String)
        ' Stores the names in the shared fields, because montar_xml and genera_rtf read the fields
        ' rather than parameters.
        fichero = fich
        directorio = dir
        montar_xml()
        genera_rtf()
        ' genera_rtf shows its own errors and returns, so the viewer below still opens on whatever
        ' "_gen.rtf" is on disk.
        If Not form_visualizador Is Nothing Then
            form_visualizador.Close()
        End If
        form_visualizador = New VisualizadorRTF.visualizadorRTF
        form_visualizador.fichero = ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & "_gen.rtf"
        ' The viewer becomes a child of this form's MDI parent and opens at this form's top-left
        ' position.
        form_visualizador.MdiParent = Me.ParentForm
        form_visualizador.Left = Me.Left
        form_visualizador.Top = Me.Top
        form_visualizador.Show()
    End Sub

    Private Sub Form_doc_loe6_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
        ' Saves the data and state 1 only when something changed; the close itself is never
        ' cancelled here.
        If modificado Then
            grabar_datos()
            grabar_estado()
        End If
    End Sub

    Private Sub Control_ir_a_01_Evento_click_co_rato()
        ' Opens the project editor on description data; a result other than OK leaves the dataset
        ' and txt_edificio as they were.
        Dim formulario As New forms_comunes.form_modificar_proxecto(oConn_Cat, oConn_P, oConn_G, forms_comunes.tipo_datos_proxecto.descripcion)
        If formulario.ShowDialog() <> DialogResult.OK Then Exit Sub
        acceso_bd.conexion = oConn_P
        ' The refreshed row replaces oData_set_general, so later XML output uses the new
        ' description as well.
        oData_set_general = acceso_bd.ejecuta_consulta("SELECT * FROM Datos_Proyecto", error_txt)
        With oData_set_general.Tables("tabla").Rows(0)
            txt_edificio.Text = Global.funciones.funciones.PonCominhasNoFormulario(Global.funciones.funciones.FixNull(.Item("descripcion")))
        End With
    End Sub

    Private Sub Control_ir_a_02_Evento_click_co_rato()
        ' Opens the editor on location data, then rebuilds the address in the same format
        ' cargar_otros uses.
        Dim formulario As New forms_comunes.form_modificar_proxecto(oConn_Cat, oConn_P, oConn_G, forms_comunes.tipo_datos_proxecto.localizacion)
        If formulario.ShowDialog() <> DialogResult.OK Then Exit Sub
        acceso_bd.conexion = oConn_P
        ' Replacing oData_set_general here also changes the emplazamiento and municipality that
        ' montar_xml writes.
        oData_set_general = acceso_bd.ejecuta_consulta("SELECT * FROM Datos_Proyecto", error_txt)
        With oData_set_general.Tables("tabla").Rows(0)
            txt_emplazamiento.Text = Global.funciones.funciones.PonCominhasNoFormulario(Global.funciones.funciones.FixNull(.Item("direccion"))) & " " & Global.funciones.funciones.PonCominhasNoFormulario(Global.funciones.funciones.FixNull(.Item("numero_direccion"))) & ", " & Global.funciones.funciones.PonCominhasNoFormulario(Global.funciones.funciones.FixNull(.Item("municipio")))
        End With
    End Sub
End Class
