' Edits the data for one construction document and turns it into an RTF file. The data covers
' twelve agent lists, a signing date and a final date, a licence, two pairs of radio-button
' declarations, a defects text and a deadline. On load, each agent list gets the principal
' connection and its stored entries, and cargar_otros fills the remaining fields from doc_loe4 and
' Datos_Proyecto. Every editable control is then wired to raise the modificado flag. Saving writes
' the agent lists, replaces the single doc_loe4 row, looks up the output file and folder names,
' and writes an XML file (montar_xml). An XSLT then transforms that file into RTF (genera_rtf).
' Five panels share one page index, panel_actual, which the link labels and the progress bar keep
' in step, and closing with unsaved changes saves automatically.
Imports OleDb
Imports System.IO
Imports System.Xml
Imports VisualizadorRTF.visualizadorRTF
Imports funciones.funciones
Imports Agentes
Imports Agentes.Clase_estructuras_axente

Partial Public Class Frm_doc_loe4
    Inherits formulario_resx.form_resx

    ''' <summary>
    ''' The Closing event and the two go-to controls' click events have no Handles clause, so they
    ''' are attached here by hand.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitializeComponent()
        ' Attached after InitializeComponent because the go-to controls are created there; before
        ' that call the fields are Nothing and AddHandler on them would fail.
        AddHandler MyBase.Closing, AddressOf Form_doc_loe6_Closing
        AddHandler Control_ir_a_02.Evento_click_co_rato, AddressOf Control_ir_a_02_Evento_click_co_rato
        AddHandler Control_ir_a_01.Evento_click_co_rato, AddressOf Control_ir_a_01_Evento_click_co_rato
    End Sub

    ''' <summary>
    ''' Moves one page back. Every panel is hidden and then only the current one is shown, so
    ''' exactly one page is visible. On the first page (index 0) nothing changes; from index 2 it
    ''' moves to index 1.
    ''' </summary>
    Private Sub LinkLabel_anterior_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel_anterior.LinkClicked
        Dim i As Int32
        If panel_actual > 0 Then
            panel_actual = panel_actual - 1
            For i = 0 To paneles.Length - 1
                paneles(i).Visible = False
            Next
            paneles(panel_actual).Visible = True
        End If
        ' panel_actual is zero-based and PosicionActual is one-based, hence the +1. It is set even
        ' when the page did not change, so the progress bar is resynchronised at either end.
        progressCaracteristicas.PosicionActual = panel_actual + 1
    End Sub

    ''' <summary>
    ''' Moves one page forward, stopping at the last index, paneles.Length - 1, which is 4 for the
    ''' five panels. From index 3 it moves to 4 and the progress bar shows step 5.
    ''' </summary>
    Private Sub LinkLabel_siguiente_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel_siguiente.LinkClicked
        Dim i As Int32
        If panel_actual < paneles.Length - 1 Then
            panel_actual = panel_actual + 1
            For i = 0 To paneles.Length - 1
                paneles(i).Visible = False
            Next
            paneles(panel_actual).Visible = True
        End If
        progressCaracteristicas.PosicionActual = panel_actual + 1
    End Sub

    ''' <summary>
    ''' Lets a click on the progress bar jump straight to a page by converting the click's X
    ''' position into a segment index.
    ''' </summary>
    Private Sub progressCaracteristicas_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles progressCaracteristicas.MouseDown
        Dim nCoordenadaX As Integer
        Dim nSizeWidth As Integer
        Dim nDepX As Double
        Dim nValor As Double
        Dim i As Int32

        nCoordenadaX = CType(sender.location.x, Integer)
        nSizeWidth = CType(sender.size.width, Integer)
        ' The segment width is the control's width, split into PasosTotales
        ' steps. With the designer values this is 809 / 5 = 161.8, which rounds to 162.
        nDepX = Math.Round(nSizeWidth / progressCaracteristicas.PasosTotales)

        ' The backslash operator divides whole numbers. A click at e.X = 400 gives 400 \ 162 = 2,
        ' which shows the third panel.
        nValor = e.X \ nDepX
        ' Only indices 0 to PasosTotales - 1 select a page. With a segment of 162, a click at e.X
        ' = 805 gives 805 \ 162 = 4, the last page; a position outside the range leaves the page
        ' unchanged but still rewrites PosicionActual.
        If nValor < progressCaracteristicas.PasosTotales And nValor >= 0 Then
            ' The conversion is exact because the whole-number division has already produced a
            ' whole value.
            panel_actual = CType(nValor, Integer)
            For i = 0 To paneles.Length - 1
                paneles(i).Visible = False
            Next
            paneles(panel_actual).Visible = True
        End If
        progressCaracteristicas.PosicionActual = panel_actual + 1
    End Sub

    ''' <summary>
    ''' None of the three connections is assigned in this class, so they must be set before the form
    ''' loads. oConn_P serves the agent lists, doc_loe4 and Datos_Proyecto; oConn_Cat serves the
    ''' file-name lookups; oConn_G is only passed on to the project editor form.
    ''' </summary>
    Public oConn_P As OleDbConnection
    Public oConn_G As OleDbConnection
    Public oConn_Cat As OleDbConnection

    ''' <summary>
    ''' Joined directly in front of directorio with no separator added, so the two together must
    ''' already form a valid path prefix.
    ''' </summary>
    Public ruta_proyecto As String
    ''' <summary>
    ''' Receives the text returned by ejecuta_actualizacion and is passed to every ejecuta_consulta
    ''' call; each call overwrites the previous value.
    ''' </summary>
    Friend error_txt As String
    ''' <summary>
    ''' Dirty flag. The control handlers and the agent lists' Evento_modificouse set it,
    ''' grabar_datos clears it, and the Closing handler reads it to decide whether to save.
    ''' </summary>
    Friend modificado As Boolean = False
    Friend bool_cambio As Boolean = False
    ''' <summary>
    ''' Filled from get_fichero_rtf before every XML or RTF build; montar_xml and genera_rtf read it
    ''' without checking it.
    ''' </summary>
    Friend fichero As String 'Nombre del fichero a generar
    ''' <summary>
    ''' Filled from get_directorio_rtf together with fichero; both are looked up with Id_Form and
    ''' the current language index.
    ''' </summary>
    Friend directorio As String 'Directorio del fichero a generar
    Public id_proyecto As Integer

    ''' <summary>
    ''' Five slots, indices 0 to 4, filled with Panel1 to Panel5 in Load. The navigation handlers
    ''' assume every slot is set.
    ''' </summary>
    Dim paneles(4) As Panel
    ''' <summary>
    ''' Zero-based index of the visible panel; it starts at 0, the page shown on load.
    ''' </summary>
    Dim panel_actual As Int32
    Dim inicio As Boolean = True

    ''' <summary>
    ''' Shared by cargar_otros, grabar_datos and the two go-to handlers; its conexion is set to
    ''' oConn_P before each use.
    ''' </summary>
    Dim acceso_bd As New Acceso_datos.Acceso_datos

    ''' <summary>
    ''' Holds Datos_Proyecto. montar_xml reads row 0 again for the building, address and
    ''' municipality, so the table must have at least one row. The go-to handlers refresh it after
    ''' edits.
    ''' </summary>
    Dim oData_set_general As DataSet
    ''' <summary>
    ''' Holds doc_loe4 as read on load; it is only used to fill the controls.
    ''' </summary>
    Dim oData_set_particular As DataSet

    ''' <summary>
    ''' Default month names, indexed by month - 1. montar_xml swaps them for another list when
    ''' idiomaToInt() returns 1.
    ''' </summary>
    Private meses() As String = {"Enero", "Febrero", "Marzo", "Abril", "Mayo", "Junio", "Julio", "Agosto", "Septiembre", "Octubre", "Noviembre", "Diciembre"}

    ''' <summary>
    ''' The viewer opened by generar_rtf, kept so the previous one can be closed before a new one is
    ''' shown.
    ''' </summary>
    Private form_visualizador As VisualizadorRTF.visualizadorRTF

    ''' <summary>
    ''' Order matters here. The agent lists get their connection before their data is loaded, the
    ''' other fields are filled next, and asigna_eventos runs last. If the change handlers were
    ''' hooked before the fields were filled, loading alone would set modificado and closing the
    ''' form would save.
    ''' </summary>
    Private Sub Form_doc_loe4_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'cargamos la conexion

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

        ' Each list is loaded under the key "Agentes_documentos_LOE" and this form's Name.
        ' grabar_datos passes the same key and form Name to Gardar_datos_lista_axentes, so what is
        ' saved is what comes back here.
        Clase_estructuras_axente.Cargar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_constructor, Name, oConn_P)

        Clase_estructuras_axente.Cargar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_director_ejec_obra, Name, oConn_P)

        Clase_estructuras_axente.Cargar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_director_de_obra, Name, oConn_P)

        Clase_estructuras_axente.Cargar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_ent_constructora, Name, oConn_P)

        Clase_estructuras_axente.Cargar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_otros_entidad, Name, oConn_P)

        Clase_estructuras_axente.Cargar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_ent_promotora, Name, oConn_P)

        Clase_estructuras_axente.Cargar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_otros_laboratorio, Name, oConn_P)

        Clase_estructuras_axente.Cargar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_otros_constructor, Name, oConn_P)

        Clase_estructuras_axente.Cargar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_otros_subcontratista, Name, oConn_P)

        Clase_estructuras_axente.Cargar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_otros_suministrador, Name, oConn_P)

        Clase_estructuras_axente.Cargar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_cliente, Name, oConn_P)

        Clase_estructuras_axente.Cargar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_proyectista, Name, oConn_P)



        'hay que cargar los datos que no son agentes
        cargar_otros()

        ' Panel1 to Panel5 map to indices 0 to 4, the order the navigation handlers and the
        ' progress bar segments follow.
        paneles(0) = Panel1
        paneles(1) = Panel2
        paneles(2) = Panel3
        paneles(3) = Panel4
        paneles(4) = Panel5

        ' Only the first panel is made visible here; the starting visibility of the others comes
        ' from the designer.
        paneles(0).Visible = True
        paneles(0).BringToFront()

        'asignamos los eventos de modificacion
        asigna_eventos(Controls)


    End Sub

    ''' <summary>
    ''' Fills the non-agent fields from row 0 of doc_loe4 and the building fields from
    ''' Datos_Proyecto. If doc_loe4 has no rows, the designer defaults stay in place.
    ''' </summary>
    Private Sub cargar_otros()

        acceso_bd.conexion = oConn_P

        oData_set_particular = acceso_bd.ejecuta_consulta("SELECT * FROM doc_loe4", error_txt)
        If oData_set_particular.Tables("tabla").Rows.Count > 0 Then
            DateTimePicker1.Value = FixNull(oData_set_particular.Tables("tabla").Rows(0).Item("fecha_firma"))
            tb_licencia.Text = FixNull(oData_set_particular.Tables("tabla").Rows(0).Item("licencia_obra"))
            ' The declaration and guarantee flags are read as text and converted with CBool, so
            ' stored values such as "True" or "False" become the radio states.
            rb_promotor_declara1.Checked = CBool(oData_set_particular.Tables("tabla").Rows(0).Item("declaracion_promotor1").ToString)
            rb_promotor_declara2.Checked = CBool(oData_set_particular.Tables("tabla").Rows(0).Item("declaracion_promotor2").ToString)
            rb_seguro_constructor1.Checked = CBool(oData_set_particular.Tables("tabla").Rows(0).Item("garantia_constructor1").ToString)
            rb_seguro_constructor2.Checked = CBool(oData_set_particular.Tables("tabla").Rows(0).Item("garantia_constructor2").ToString)
            ' Any "\par" in the stored text becomes a carriage return. That is the marker
            ' montar_xml uses for line breaks in the XML.
            tb_defectos.Text = Replace(FixNull(oData_set_particular.Tables("tabla").Rows(0).Item("defectos")), "\par", vbCr)
            tb_plazo.Text = FixNull(oData_set_particular.Tables("tabla").Rows(0).Item("plazo"))
            DateTimePicker2.Value = FixNull(oData_set_particular.Tables("tabla").Rows(0).Item("fecha_final"))

        End If


        ' Read on the same connection, which is then closed; a failure while closing is ignored so
        ' the form still loads.
        oData_set_general = acceso_bd.ejecuta_consulta("SELECT * FROM Datos_Proyecto", error_txt)
        Try
            acceso_bd.cerrar_conexion()
        Catch ex As Exception

        End Try

        ' Assumes Datos_Proyecto has a row 0. The values pass through FixNull and then
        ' PonCominhasNoFormulario before display.
        txt_edificio.Text = PonCominhasNoFormulario(FixNull(oData_set_general.Tables("tabla").Rows(0).Item("descripcion")))
        ' Builds "direccion numero, municipio"; for example "Calle Mayor", "5" and "Villa" give
        ' "Calle Mayor 5, Villa". montar_xml builds the same layout for <emplazamiento>.
        txt_emplazamiento.Text = PonCominhasNoFormulario(FixNull(oData_set_general.Tables("tabla").Rows(0).Item("direccion"))) + " " + PonCominhasNoFormulario(FixNull(oData_set_general.Tables("tabla").Rows(0).Item("numero_direccion"))) + ", " + PonCominhasNoFormulario(FixNull(oData_set_general.Tables("tabla").Rows(0).Item("municipio")))

    End Sub


    ''' <summary>
    ''' Walks a control collection and hooks each supported editable control to one of the handlers
    ''' that set modificado.
    ''' </summary>
    Private Sub asigna_eventos(ByVal coleccion_controles As System.Windows.Forms.Control.ControlCollection)
        Dim i As Int32
        Dim chkbox As CheckBox
        Dim txt As TextBox

        Dim cklistbox As CheckedListBox
        Dim nom As String


        ' Only Panel and GroupBox are searched recursively, and only by exact type name. Controls
        ' inside a derived panel type are not reached. The agent lists report their changes through
        ' Evento_modificouse instead.
        For i = 0 To coleccion_controles.Count - 1
            ' The lowercased full type name is compared as a whole, so a control whose class
            ' derives from CheckBox, TextBox or the other listed types is not hooked in any
            ' branch.
            nom = LCase(coleccion_controles.Item(i).GetType.ToString)
            If nom = "system.windows.forms.checkbox" Then
                chkbox = coleccion_controles.Item(i)
                AddHandler chkbox.CheckedChanged, AddressOf evento_ckmodificado
            Else
                If nom = "system.windows.forms.textbox" Then
                    txt = coleccion_controles.Item(i)
                    AddHandler txt.TextChanged, AddressOf evento_tbmodificado
                Else
                    If nom = "system.windows.forms.panel" Or nom = "system.windows.forms.groupbox" Then
                        asigna_eventos(coleccion_controles.Item(i).Controls)
                    Else
                        If nom = "system.windows.forms.radiobutton" Then
                            ' Radio buttons and date pickers share the checkbox handler, since all
                            ' of them only need to raise the flag.
                            AddHandler CType(coleccion_controles.Item(i), RadioButton).CheckedChanged, AddressOf evento_ckmodificado
                        ElseIf nom = "system.windows.forms.datetimepicker" Then
                            AddHandler CType(coleccion_controles.Item(i), DateTimePicker).ValueChanged, AddressOf evento_ckmodificado
                        Else
                            If nom = "system.windows.forms.checkedlistbox" Then
                                cklistbox = coleccion_controles.Item(i)
                                ' For a CheckedListBox the hook is SelectedValueChanged, so a
                                ' change of selection also marks the form modified.
                                AddHandler cklistbox.SelectedValueChanged, AddressOf ck_ListBox_modificado
                            End If
                        End If
                    End If
                End If
            End If
        Next

    End Sub

    ''' <summary>
    ''' These three handlers have the same effect and differ only in which controls asigna_eventos
    ''' attaches them to.
    ''' </summary>
    Private Sub evento_ckmodificado(ByVal sender As Object, ByVal e As System.EventArgs)
        modificado = True
    End Sub

    Private Sub evento_tbmodificado(ByVal sender As Object, ByVal e As System.EventArgs)
        modificado = True
    End Sub

    Private Sub ck_ListBox_modificado(ByVal sender As Object, ByVal e As System.EventArgs)
        modificado = True
    End Sub

    ''' <summary>
    ''' Saves everything, regenerates the XML and RTF, then records state 1 and notifies listeners.
    ''' </summary>
    Private Sub btn_grabar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_grabar.Click
        grabar_datos()
        grabar_estado()


    End Sub

    ''' <summary>
    ''' Persists the form and rebuilds its output. The steps run in order: the agent lists are
    ''' saved, the doc_loe4 row is replaced, the flags are cleared, the file names are looked up,
    ''' and the XML is written before the RTF. genera_rtf loads the XML file that montar_xml has
    ''' just written.
    ''' </summary>
    Private Sub grabar_datos()
        Dim consulta As String

        'Gardamos os datos dos axentes

        Gardar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_constructor.Name, Name, Control_lista_axentes_constructor.Elementos, oConn_P)
        Gardar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_director_ejec_obra.Name, Name, Control_lista_axentes_director_ejec_obra.Elementos, oConn_P)
        Gardar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_director_de_obra.Name, Name, Control_lista_axentes_director_de_obra.Elementos, oConn_P)
        Gardar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_ent_constructora.Name, Name, Control_lista_axentes_ent_constructora.Elementos, oConn_P)
        Gardar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_otros_entidad.Name, Name, Control_lista_axentes_otros_entidad.Elementos, oConn_P)
        Gardar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_ent_promotora.Name, Name, Control_lista_axentes_ent_promotora.Elementos, oConn_P)
        Gardar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_otros_laboratorio.Name, Name, Control_lista_axentes_otros_laboratorio.Elementos, oConn_P)
        Gardar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_otros_constructor.Name, Name, Control_lista_axentes_otros_constructor.Elementos, oConn_P)
        Gardar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_otros_subcontratista.Name, Name, Control_lista_axentes_otros_subcontratista.Elementos, oConn_P)
        Gardar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_otros_suministrador.Name, Name, Control_lista_axentes_otros_suministrador.Elementos, oConn_P)
        Gardar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_cliente.Name, Name, Control_lista_axentes_cliente.Elementos, oConn_P)
        Gardar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_proyectista.Name, Name, Control_lista_axentes_proyectista.Elementos, oConn_P)

        ' Delete-then-insert keeps doc_loe4 at a single row, which is the row cargar_otros reads
        ' back as row 0.
        acceso_bd.conexion = oConn_P
        error_txt = acceso_bd.ejecuta_actualizacion("DELETE FROM  doc_loe4")

        ' Dates go in as short-date strings in the current culture, and the flags go in unquoted
        ' as True or False. Single quotes in text are doubled, so a licence "3'B" is sent as
        ' '3''B'.
        consulta = "INSERT INTO doc_loe4 (fecha_firma,licencia_obra,fecha_final,declaracion_promotor1,declaracion_promotor2,garantia_constructor1,garantia_constructor2,defectos,plazo) VALUES ('" + DateTimePicker1.Value.ToShortDateString + "','" + Replace(tb_licencia.Text, "'", "''") + "','" + DateTimePicker2.Value.ToShortDateString + "'," + rb_promotor_declara1.Checked.ToString + "," + rb_promotor_declara2.Checked.ToString + "," + rb_seguro_constructor1.Checked.ToString + "," + rb_seguro_constructor2.Checked.ToString + ",'" + Replace(tb_defectos.Text, "'", "''") + "','" + Replace(tb_plazo.Text, "'", "''") + "')"
        ' error_txt is overwritten by each update, so only the INSERT's result remains afterwards.
        error_txt = acceso_bd.ejecuta_actualizacion(consulta)

        Try
            acceso_bd.cerrar_conexion()
        Catch ex As Exception

        End Try
        ' The form and all twelve agent lists are marked clean here, before the XML and RTF are
        ' produced.
        modificado = False
        ' Resets each list's own Modificado so a later change is reported again through
        ' Evento_modificouse.
        For Each lista As Agentes.Control_lista_axentes In {Control_lista_axentes_otros_constructor, Control_lista_axentes_cliente, Control_lista_axentes_otros_suministrador, Control_lista_axentes_otros_subcontratista, Control_lista_axentes_director_de_obra, Control_lista_axentes_director_ejec_obra, Control_lista_axentes_proyectista, Control_lista_axentes_ent_constructora, Control_lista_axentes_ent_promotora, Control_lista_axentes_constructor, Control_lista_axentes_otros_laboratorio, Control_lista_axentes_otros_entidad} : lista.Modificado = False : Next

        'IDIOMA
        'obtenemos los nombre de fichero y directorio para el rtf_generado
        fichero = get_fichero_rtf(Id_Form, idiomaToInt(), oConn_Cat, "documentos")
        ' Because both names depend on idiomaToInt(), a change of language changes where the XML
        ' and RTF are written.
        directorio = get_directorio_rtf(Id_Form, idiomaToInt(), oConn_Cat, "documentos")
        'esta funcion genera el xml
        montar_xml()
        'mandamos a generar el documento rtf!!
        genera_rtf()
        'fin idioma
    End Sub

    ''' <summary>
    ''' Closing raises the Closing handler, which saves first if anything is modified.
    ''' </summary>
    Private Sub lb_cierra_form_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb_cierra_form.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Builds and shows the RTF from the current control values without saving them to the database
    ''' or clearing modificado.
    ''' </summary>
    Private Sub btn_visualizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_visualizar.Click
        'IDIOMA
        'obtenemos los nombre de fichero y directorio para el rtf_generado
        fichero = get_fichero_rtf(Id_Form, idiomaToInt(), oConn_Cat, "documentos")
        directorio = get_directorio_rtf(Id_Form, idiomaToInt(), oConn_Cat, "documentos")
        'FIN IDIOMA
        Me.generar_rtf(fichero, directorio)
    End Sub

    ''' <summary>
    ''' Writes the XML that the stylesheet turns into the document. The whole document is built as
    ''' one string, passed once through pasar_texto_a_texto_xml_rtf_acentos, and then written.
    ''' </summary>
    Private Sub montar_xml()
        '**************************************************************************************
        'CREACION DEL ARCHIVO XML

        Dim archivo As StreamWriter
        ' Overwrites any previous file (append is False) and writes UTF-8, matching the encoding
        ' declared in the prolog.
        archivo = New System.IO.StreamWriter(ruta_proyecto + directorio + Path.DirectorySeparatorChar + fichero + ".xml", False, System.Text.Encoding.UTF8)
        ' Instance needed only for xml_radio, used for the four radio elements further down.
        Dim fs As New funciones.funciones
        'declaramos las variables de la funcion

        Dim xml As String

        'grabamos los datos del formulario en el xml
        '******************************************************************************************

        '----------------------------------------------------------------------------
        'CAMPOS XML
        'constructor
        'promotor
        'proyectista
        'nombre_constructor
        'nombre_promotor
        'fecha_firma
        'fecha_final
        'licencia
        'nombre_director_obra
        'titulacion_dir_obra
        'nombre_dir_ejec_obra
        'titulacion_dir_ejec_obra
        'edificio
        'emplazamiento
        'entidad_promotora
        'entidad_constructora
        'constructor_relacion
        'subcontrata_relacion
        'suministrador_relacion
        'control_calidad_relacion
        'laboratorio_relacion
        'defectos
        'declaracion_promotor1
        'declaracion_promotor2
        'garantia_constructor1
        'garantia_constructor2
        'plazo


        '----------------------------------------------------------------------------
        Dim i As Integer

        ' The prolog and the stylesheet instruction come first; the <informe> root opened after
        ' them is closed by a separate WriteLine at the end.
        xml = "<?xml version=""1.0"" encoding=""UTF-8"" ?>"
        xml += "<?xml-stylesheet href=""24-NBE_CT-79KG.xslt"" type=""text/xsl""?><informe>"

        'CONSTRUCTOR
        xml += "<constructor>"

        ' Names are joined with ", " and the last two with the language's "and" (message conjuncion_Y). For example, three agents give
        ' "A B, C D y E F", two give "A B y C D", and one gives just "A B". If the list is Nothing
        ' or empty, the element is left empty. The same pattern repeats for every single-line
        ' agent element below.
        If Not Control_lista_axentes_constructor.Elementos Is Nothing Then
            Dim n_elementos As Integer = Control_lista_axentes_constructor.Elementos.Length
            For i = 0 To n_elementos - 1
                If n_elementos = 1 Then
                    xml += funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_constructor.Elementos(i).axente.nombre) + " " + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_constructor.Elementos(i).axente.apellidos)
                Else
                    If i = n_elementos - 1 Then
                        xml += funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_constructor.Elementos(i).axente.nombre) + " " + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_constructor.Elementos(i).axente.apellidos)
                    Else
                        ' For a single element, the first branch and the i = n_elementos - 1
                        ' branch give the same text, so only lists of two or more reach the
                        ' conjunction or comma cases.
                        If i = n_elementos - 2 Then
                            xml += funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_constructor.Elementos(i).axente.nombre) + " " + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_constructor.Elementos(i).axente.apellidos) + mostrar_mensaje("conjuncion_Y", False)
                        Else
                            xml += funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_constructor.Elementos(i).axente.nombre) + " " + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_constructor.Elementos(i).axente.apellidos) + ", "
                        End If
                    End If
                End If
            Next
        End If
        xml += "</constructor>"

        'PROMOTOR
        xml += "<promotor>"
        ' The promoter's name comes from the cliente list.
        If Not Control_lista_axentes_cliente.Elementos Is Nothing Then
            Dim n_elementos As Integer = Control_lista_axentes_cliente.Elementos.Length
            For i = 0 To n_elementos - 1
                If n_elementos = 1 Then
                    xml += funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_cliente.Elementos(i).axente.nombre) + " " + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_cliente.Elementos(i).axente.apellidos)
                Else
                    If i = n_elementos - 1 Then
                        xml += funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_cliente.Elementos(i).axente.nombre) + " " + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_cliente.Elementos(i).axente.apellidos)
                    Else
                        If i = n_elementos - 2 Then
                            xml += funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_cliente.Elementos(i).axente.nombre) + " " + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_cliente.Elementos(i).axente.apellidos) + mostrar_mensaje("conjuncion_Y", False)
                        Else
                            xml += funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_cliente.Elementos(i).axente.nombre) + " " + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_cliente.Elementos(i).axente.apellidos) + ", "
                        End If
                    End If
                End If
            Next
        End If
        xml += "</promotor>"


        'NOMBRE CONSTRUCTOR
        xml += "<nombre_constructor>"
        ' Same content as <constructor>, written a second time under another element name.
        If Not Control_lista_axentes_constructor.Elementos Is Nothing Then
            Dim n_elementos As Integer = Control_lista_axentes_constructor.Elementos.Length
            For i = 0 To n_elementos - 1
                If n_elementos = 1 Then
                    xml += funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_constructor.Elementos(i).axente.nombre) + " " + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_constructor.Elementos(i).axente.apellidos)
                Else
                    If i = n_elementos - 1 Then
                        xml += funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_constructor.Elementos(i).axente.nombre) + " " + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_constructor.Elementos(i).axente.apellidos)
                    Else
                        If i = n_elementos - 2 Then
                            xml += funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_constructor.Elementos(i).axente.nombre) + " " + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_constructor.Elementos(i).axente.apellidos) + mostrar_mensaje("conjuncion_Y", False)
                        Else
                            xml += funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_constructor.Elementos(i).axente.nombre) + " " + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_constructor.Elementos(i).axente.apellidos) + ", "
                        End If
                    End If
                End If
            Next
        End If
        xml += "</nombre_constructor>"

        'NOMBRE PROMOTOR
        xml += "<nombre_promotor>"
        ' Same content as <promotor>, again taken from the cliente list.
        If Not Control_lista_axentes_cliente.Elementos Is Nothing Then
            Dim n_elementos As Integer = Control_lista_axentes_cliente.Elementos.Length

            For i = 0 To n_elementos - 1
                If n_elementos = 1 Then
                    xml += funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_cliente.Elementos(i).axente.nombre) + " " + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_cliente.Elementos(i).axente.apellidos)
                Else
                    If i = n_elementos - 1 Then
                        xml += funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_cliente.Elementos(i).axente.nombre) + " " + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_cliente.Elementos(i).axente.apellidos)
                    Else
                        If i = n_elementos - 2 Then
                            xml += funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_cliente.Elementos(i).axente.nombre) + " " + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_cliente.Elementos(i).axente.apellidos) + mostrar_mensaje("conjuncion_Y", False)
                        Else
                            xml += funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_cliente.Elementos(i).axente.nombre) + " " + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_cliente.Elementos(i).axente.apellidos) + ", "
                        End If
                    End If
                End If
            Next
        End If
        xml += "</nombre_promotor>"


        ' The local array hides the field meses. Month 3 gives index 3 - 1 = 2, which is "Marzo"
        ' in both lists.
        Dim meses() As String = If(idiomaToInt() = 1, New String() {"Xaneiro", "Febreiro", "Marzo", "Abril", "Maio", "Xuño", "Xullo", "Agosto", "Setembro", "Outubro", "Novembro", "Decembro"}, Me.meses)
        'fecha firma,licencia, fecha final,  
        xml += "<fecha_firma>" + DateTimePicker1.Value.Day.ToString + " de " + meses(DateTimePicker1.Value.Month - 1) + " de " + DateTimePicker1.Value.Year.ToString + "</fecha_firma>"
        ' Puts the municipality before the date taken from DateTimePicker2, the same date that
        ' <fecha_final> carries.
        xml += "<fecha_firma_lugar>" + funciones.clase_xml.pasar_texto_a_texto_xml(oData_set_general.Tables(0).Rows(0)("municipio").ToString) + ", a " + DateTimePicker2.Value.Day.ToString + " de " + meses(DateTimePicker2.Value.Month - 1) + " de " + DateTimePicker2.Value.Year.ToString + "</fecha_firma_lugar>"
        xml += "<fecha_final>" + DateTimePicker2.Value.Day.ToString + " de " + meses(DateTimePicker2.Value.Month - 1) + " de " + DateTimePicker2.Value.Year.ToString + "</fecha_final>"
        ' Only the licence text is escaped; the date pieces are built from numbers and the fixed
        ' month names.
        xml += "<licencia>" + funciones.clase_xml.pasar_texto_a_texto_xml(tb_licencia.Text) + "</licencia>"

        'proyectista
        xml += "<proyectista>"
        If Not Control_lista_axentes_proyectista.Elementos Is Nothing Then
            Dim n_elementos As Integer = Control_lista_axentes_proyectista.Elementos.Length
            For i = 0 To n_elementos - 1
                If n_elementos = 1 Then
                    xml += funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_proyectista.Elementos(i).axente.nombre) + " " + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_proyectista.Elementos(i).axente.apellidos)
                Else
                    If i = n_elementos - 1 Then
                        xml += funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_proyectista.Elementos(i).axente.nombre) + " " + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_proyectista.Elementos(i).axente.apellidos)
                    Else
                        If i = n_elementos - 2 Then
                            xml += funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_proyectista.Elementos(i).axente.nombre) + " " + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_proyectista.Elementos(i).axente.apellidos) + mostrar_mensaje("conjuncion_Y", False)
                        Else
                            xml += funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_proyectista.Elementos(i).axente.nombre) + " " + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_proyectista.Elementos(i).axente.apellidos) + ", "
                        End If
                    End If
                End If
            Next
        End If
        xml += "</proyectista>"


        'director obra
        xml += "<director_obra>"
        ' Director of works, joined in the same way as the other single-line agent elements.
        If Not Control_lista_axentes_director_de_obra.Elementos Is Nothing Then
            Dim n_elementos As Integer = Control_lista_axentes_director_de_obra.Elementos.Length
            For i = 0 To n_elementos - 1
                If n_elementos = 1 Then
                    xml += funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_de_obra.Elementos(i).axente.nombre) + " " + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_de_obra.Elementos(i).axente.apellidos)
                Else
                    If i = n_elementos - 1 Then
                        xml += funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_de_obra.Elementos(i).axente.nombre) + " " + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_de_obra.Elementos(i).axente.apellidos)
                    Else
                        If i = n_elementos - 2 Then
                            xml += funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_de_obra.Elementos(i).axente.nombre) + " " + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_de_obra.Elementos(i).axente.apellidos) + mostrar_mensaje("conjuncion_Y", False)
                        Else
                            xml += funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_de_obra.Elementos(i).axente.nombre) + " " + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_de_obra.Elementos(i).axente.apellidos) + ", "
                        End If
                    End If
                End If
            Next
        End If
        xml += "</director_obra>"

        xml += "<titulacion_dir_obra>"
        ' Written only if at least one director has a non-empty titulacion, so the element stays
        ' empty instead of holding only separators. When one does, every entry is joined, empty
        ' ones included.
        If Not Control_lista_axentes_director_de_obra.Elementos Is Nothing AndAlso Array.Exists(Control_lista_axentes_director_de_obra.Elementos, Function(elemento) elemento.axente.titulacion <> "") Then
            Dim n_elementos As Integer = Control_lista_axentes_director_de_obra.Elementos.Length
            For i = 0 To n_elementos - 1
                If n_elementos = 1 Then
                    xml += funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_de_obra.Elementos(i).axente.titulacion)
                Else
                    If i = n_elementos - 1 Then
                        xml += funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_de_obra.Elementos(i).axente.titulacion)
                    Else
                        If i = n_elementos - 2 Then
                            xml += funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_de_obra.Elementos(i).axente.titulacion) + mostrar_mensaje("conjuncion_Y", False)
                        Else
                            xml += funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_de_obra.Elementos(i).axente.titulacion) + ", "
                        End If
                    End If
                End If
            Next
        End If
        xml += "</titulacion_dir_obra>"

        'director ejec obra
        xml += "<director_ejec_obra>"
        If Not Control_lista_axentes_director_ejec_obra.Elementos Is Nothing Then
            Dim n_elementos As Integer = Control_lista_axentes_director_ejec_obra.Elementos.Length
            For i = 0 To n_elementos - 1
                If n_elementos = 1 Then
                    xml += funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_ejec_obra.Elementos(i).axente.nombre) + " " + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_ejec_obra.Elementos(i).axente.apellidos)
                Else
                    If i = n_elementos - 1 Then
                        xml += funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_ejec_obra.Elementos(i).axente.nombre) + " " + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_ejec_obra.Elementos(i).axente.apellidos)
                    Else
                        If i = n_elementos - 2 Then
                            xml += funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_ejec_obra.Elementos(i).axente.nombre) + " " + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_ejec_obra.Elementos(i).axente.apellidos) + mostrar_mensaje("conjuncion_Y", False)
                        Else
                            xml += funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_ejec_obra.Elementos(i).axente.nombre) + " " + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_ejec_obra.Elementos(i).axente.apellidos) + ", "
                        End If
                    End If
                End If
            Next
        End If
        xml += "</director_ejec_obra>"

        xml += "<titulacion_dir_ejec_obra>"
        ' Same rule as <titulacion_dir_obra>, applied to the director of works execution list.
        If Not Control_lista_axentes_director_ejec_obra.Elementos Is Nothing AndAlso Array.Exists(Control_lista_axentes_director_ejec_obra.Elementos, Function(elemento) elemento.axente.titulacion <> "") Then
            Dim n_elementos As Integer = Control_lista_axentes_director_ejec_obra.Elementos.Length
            For i = 0 To n_elementos - 1
                If n_elementos = 1 Then
                    xml += funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_ejec_obra.Elementos(i).axente.titulacion)
                Else
                    If i = n_elementos - 1 Then
                        xml += funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_ejec_obra.Elementos(i).axente.titulacion)
                    Else
                        If i = n_elementos - 2 Then
                            xml += funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_ejec_obra.Elementos(i).axente.titulacion) + mostrar_mensaje("conjuncion_Y", False)
                        Else
                            xml += funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_ejec_obra.Elementos(i).axente.titulacion) + ", "
                        End If
                    End If
                End If
            Next
        End If
        xml += "</titulacion_dir_ejec_obra>"

        ' Read from the dataset rather than txt_edificio, using ToString instead of FixNull; after
        ' a go-to edit both hold the reloaded values.
        xml += "<edificio>" + funciones.clase_xml.pasar_texto_a_texto_xml(oData_set_general.Tables(0).Rows(0)("descripcion").ToString) + "</edificio>"
        ' Same "direccion numero, municipio" layout as the emplazamiento text box, with each part
        ' escaped separately.
        xml += "<emplazamiento>" + funciones.clase_xml.pasar_texto_a_texto_xml(oData_set_general.Tables(0).Rows(0)("direccion").ToString) + " " + funciones.clase_xml.pasar_texto_a_texto_xml(oData_set_general.Tables(0).Rows(0)("numero_direccion").ToString) + ", " + funciones.clase_xml.pasar_texto_a_texto_xml(oData_set_general.Tables(0).Rows(0)("municipio").ToString) + "</emplazamiento>"

        xml += "<entidad_promotora>"
        ' Promoting entities, joined with commas and the conjunction like the single agents.
        If Not Control_lista_axentes_ent_promotora.Elementos Is Nothing Then
            Dim n_elementos As Integer = Control_lista_axentes_ent_promotora.Elementos.Length
            For i = 0 To n_elementos - 1
                If n_elementos = 1 Then
                    xml += funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_ent_promotora.Elementos(i).axente.nombre) + " " + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_ent_promotora.Elementos(i).axente.apellidos)
                Else
                    If i = n_elementos - 1 Then
                        xml += funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_ent_promotora.Elementos(i).axente.nombre) + " " + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_ent_promotora.Elementos(i).axente.apellidos)
                    Else
                        If i = n_elementos - 2 Then
                            xml += funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_ent_promotora.Elementos(i).axente.nombre) + " " + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_ent_promotora.Elementos(i).axente.apellidos) + mostrar_mensaje("conjuncion_Y", False)
                        Else
                            xml += funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_ent_promotora.Elementos(i).axente.nombre) + " " + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_ent_promotora.Elementos(i).axente.apellidos) + ", "
                        End If
                    End If
                End If
            Next
        End If
        xml += "</entidad_promotora>"

        xml += "<entidad_constructora>"
        ' Constructing entities, joined in the same way.
        If Not Control_lista_axentes_ent_constructora.Elementos Is Nothing Then
            Dim n_elementos As Integer = Control_lista_axentes_ent_constructora.Elementos.Length
            For i = 0 To n_elementos - 1
                If n_elementos = 1 Then
                    xml += funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_ent_constructora.Elementos(i).axente.nombre) + " " + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_ent_constructora.Elementos(i).axente.apellidos)
                Else
                    If i = n_elementos - 1 Then
                        xml += funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_ent_constructora.Elementos(i).axente.nombre) + " " + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_ent_constructora.Elementos(i).axente.apellidos)
                    Else
                        If i = n_elementos - 2 Then
                            xml += funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_ent_constructora.Elementos(i).axente.nombre) + " " + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_ent_constructora.Elementos(i).axente.apellidos) + mostrar_mensaje("conjuncion_Y", False)
                        Else
                            xml += funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_ent_constructora.Elementos(i).axente.nombre) + " " + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_ent_constructora.Elementos(i).axente.apellidos) + ", "
                        End If
                    End If
                End If
            Next
        End If
        xml += "</entidad_constructora>"

        'otros agentes
        'constructor
        xml += "<constructor_relacion>"
        ' The relation lists put one agent per line. Each name is followed by " \par ", including
        ' the last, so two names give "A B \par C D \par ".
        If Not Control_lista_axentes_otros_constructor.Elementos Is Nothing Then
            Dim n_elementos As Integer = Control_lista_axentes_otros_constructor.Elementos.Length
            For i = 0 To n_elementos - 1
                xml += funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_otros_constructor.Elementos(i).axente.nombre) + " " + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_otros_constructor.Elementos(i).axente.apellidos) + " \par "
            Next
        End If
        xml += "</constructor_relacion>"

        'sub contrata
        xml += "<subcontrata_relacion>"
        If Not Control_lista_axentes_otros_subcontratista.Elementos Is Nothing Then
            Dim n_elementos As Integer = Control_lista_axentes_otros_subcontratista.Elementos.Length
            For i = 0 To n_elementos - 1
                xml += funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_otros_subcontratista.Elementos(i).axente.nombre) + " " + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_otros_subcontratista.Elementos(i).axente.apellidos) + " \par "
            Next
        End If
        xml += "</subcontrata_relacion>"

        'sum
        xml += "<suministrador_relacion>"
        If Not Control_lista_axentes_otros_suministrador.Elementos Is Nothing Then
            Dim n_elementos As Integer = Control_lista_axentes_otros_suministrador.Elementos.Length
            For i = 0 To n_elementos - 1
                xml += funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_otros_suministrador.Elementos(i).axente.nombre) + " " + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_otros_suministrador.Elementos(i).axente.apellidos) + " \par "
            Next
        End If
        xml += "</suministrador_relacion>"

        'cont calidad
        xml += "<control_calidad_relacion>"
        ' The quality-control relation comes from the otros_entidad list.
        If Not Control_lista_axentes_otros_entidad.Elementos Is Nothing Then
            Dim n_elementos As Integer = Control_lista_axentes_otros_entidad.Elementos.Length
            For i = 0 To n_elementos - 1
                xml += funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_otros_entidad.Elementos(i).axente.nombre) + " " + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_otros_entidad.Elementos(i).axente.apellidos) + " \par "
            Next
        End If
        xml += "</control_calidad_relacion>"

        'laboratorio
        xml += "<laboratorio_relacion>"
        If Not Control_lista_axentes_otros_laboratorio.Elementos Is Nothing Then
            Dim n_elementos As Integer = Control_lista_axentes_otros_laboratorio.Elementos.Length
            For i = 0 To n_elementos - 1
                xml += funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_otros_laboratorio.Elementos(i).axente.nombre) + " " + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_otros_laboratorio.Elementos(i).axente.apellidos) + " \par "
            Next
        End If
        xml += "</laboratorio_relacion>"

        ' The text is escaped first and then each carriage return becomes " \par ". With CR-LF
        ' line ends, the LF stays after the marker.
        xml += "<defectos>" + Replace(funciones.clase_xml.pasar_texto_a_texto_xml(tb_defectos.Text), vbCr, " \par ") + "</defectos>"

        ' xml_radio receives each radio's checked state and the element name to write.
        xml += fs.xml_radio(rb_promotor_declara1.Checked, "declaracion_promotor1")
        xml += fs.xml_radio(rb_promotor_declara2.Checked, "declaracion_promotor2")
        xml += fs.xml_radio(rb_seguro_constructor1.Checked, "garantia_constructor1")
        xml += fs.xml_radio(rb_seguro_constructor2.Checked, "garantia_constructor2")

        ' The deadline is written only when the second promoter declaration is checked, the same
        ' radio that shows panel_acta_subsanacion. Otherwise the element is empty even if the text
        ' box holds text.
        xml += "<plazo>" + If(rb_promotor_declara2.Checked, funciones.clase_xml.pasar_texto_a_texto_xml(tb_plazo.Text), "") + "</plazo>"

        '**************************************************************************************
        'CREACION DEL ARCHIVO XML

        'pasamos el texto a texto xml
        xml = pasar_texto_a_texto_xml_rtf_acentos(xml)

        ' The root element is still open at this point; the next WriteLine closes it before the
        ' writer is closed.
        archivo.WriteLine(xml)

        archivo.WriteLine("</informe>")
        ' Closing flushes the writer, so the file is complete before genera_rtf loads it.
        archivo.Close()

    End Sub

    ''' <summary>
    ''' Turns the XML written by montar_xml into fichero_gen.rtf. gen_xslt is called first, and the
    ''' transform then loads fichero.xslt from the same folder.
    ''' </summary>
    Private Sub genera_rtf()

        'cargamos el .xslt
        Dim ruta_actual As String
        'generamos el rtf
        ruta_actual = System.IO.Directory.GetCurrentDirectory.ToString
        Dim gr As New funciones.funciones
        gr.gen_xslt(fichero + ".rtf", directorio, fichero, ruta_proyecto, ruta_actual)

        Dim xmlDoc As New System.Xml.XmlDocument()
        Dim XSLTrans As System.Xml.Xsl.XslTransform


        ruta_actual = System.IO.Directory.GetCurrentDirectory.ToString
        'Si el xml.load falla por la transformacion que se trata de realizar indica el nodo mal formado
        Try
            ' With no resolver, external references such as DTDs or entities are not fetched while
            ' the XML loads.
            xmlDoc.XmlResolver = Nothing
            ' A malformed XML shows the parser's message in a box and stops before any RTF is
            ' written.
            xmlDoc.Load(ruta_proyecto + directorio + Path.DirectorySeparatorChar + fichero + ".xml")
        Catch exml As Exception
            MsgBox(exml.Message, MsgBoxStyle.Critical)
            Exit Sub
        End Try

        XSLTrans = New System.Xml.Xsl.XslTransform()

        'colgamos el manejador de excepciones (TRY - CATCH) por si hay errores de apertura
        Try

            ' The RTF is written in System.Text.Encoding.Default, the system ANSI code page, while
            ' the XML input is UTF-8.
            Dim writer As New XmlTextWriter(ruta_proyecto + directorio + Path.DirectorySeparatorChar + fichero + "_gen.rtf", System.Text.Encoding.Default)
            XSLTrans.Load(ruta_proyecto + directorio + Path.DirectorySeparatorChar + fichero + ".xslt")
            ' Runs the transform with no arguments and no resolver, writing straight into the RTF
            ' file.
            XSLTrans.Transform(xmlDoc, Nothing, writer, Nothing)
            writer.Close()
            ' Runs on the finished file, so it must follow writer.Close; an error at any step
            ' shows a message box and leaves the method.
            Global.funciones.funciones.Quitar_marcas_en_RTF(ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & "_gen.rtf")
        Catch e1 As Exception
            MsgBox(e1.Message, MsgBoxStyle.Critical)
            Exit Sub
        End Try

    End Sub

    ''' <summary>
    ''' Shows panel_acta_subsanacion only while the second promoter declaration is checked, which is
    ''' the same condition montar_xml uses for &lt;plazo&gt;.
    ''' </summary>
    Private Sub rb_promotor_declara2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rb_promotor_declara2.CheckedChanged
        If CBool(sender.checked) Then
            panel_acta_subsanacion.Visible = True
        Else
            panel_acta_subsanacion.Visible = False
        End If
    End Sub

#Region "SECCION PARA EL TRATAMIENTO DE FINALIZAR"
    'EVENTOS PARA LOS MENUS

    Public Event evento_estado(ByVal menu As String)

    ''' <summary>
    ''' Records state 1 for this form and language on the principal connection, then raises
    ''' evento_estado with "doc_loe" so listeners can react.
    ''' </summary>
    Private Sub grabar_estado()

        funciones.funciones.grabar_estado(Id_Form, idiomaToInt(), 1, oConn_P)
        RaiseEvent evento_estado("doc_loe")

    End Sub
    ''' <summary>
    ''' Same as grabar_estado but records state 2, used when the document is finalised.
    ''' </summary>
    Private Sub grabar_estado_finalizar()

        funciones.funciones.grabar_estado(Id_Form, idiomaToInt(), 2, oConn_P)
        RaiseEvent evento_estado("doc_loe")
    End Sub

    ''' <summary>
    ''' Saves exactly as btn_grabar does, but records state 2 instead of 1.
    ''' </summary>
    Private Sub btn_finalizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_finalizar.Click
        grabar_datos()
        grabar_estado_finalizar()


    End Sub

#End Region

    ''' <summary>
    ''' One handler for all twelve agent lists; any change to a list marks the whole form as
    ''' modified.
    ''' </summary>
    Private Sub Control_lista_axentes_Evento_modificouse(ByVal c As Agentes.Control_lista_axentes) Handles Control_lista_axentes_director_de_obra.Evento_modificouse, Control_lista_axentes_director_ejec_obra.Evento_modificouse, Control_lista_axentes_ent_constructora.Evento_modificouse, Control_lista_axentes_cliente.Evento_modificouse, Control_lista_axentes_constructor.Evento_modificouse, Control_lista_axentes_ent_promotora.Evento_modificouse, Control_lista_axentes_otros_laboratorio.Evento_modificouse, Control_lista_axentes_otros_constructor.Evento_modificouse, Control_lista_axentes_otros_subcontratista.Evento_modificouse, Control_lista_axentes_otros_suministrador.Evento_modificouse, Control_lista_axentes_otros_entidad.Evento_modificouse, Control_lista_axentes_proyectista.Evento_modificouse
        modificado = True
    End Sub

    ''' <summary>
    ''' Builds the XML and RTF from the current values and shows the result. Only one viewer stays
    ''' open: the previous one is closed and a new one opens on fichero_gen.rtf.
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
        ' The viewer becomes a child of this form's MDI parent and opens at this form's position.
        form_visualizador.MdiParent = Me.ParentForm
        form_visualizador.Left = Me.Left
        form_visualizador.Top = Me.Top
        form_visualizador.Show()
    End Sub

    ''' <summary>
    ''' Saves and records state 1 whenever there are unsaved changes; the close itself is never
    ''' cancelled.
    ''' </summary>
    Private Sub Form_doc_loe6_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
        If modificado Then
            grabar_datos()
            grabar_estado()
        End If
    End Sub

    ''' <summary>
    ''' Opens the project editor on the description data. Only when it returns OK are Datos_Proyecto
    ''' reloaded and txt_edificio refreshed.
    ''' </summary>
    Private Sub Control_ir_a_01_Evento_click_co_rato()
        Dim formulario As New forms_comunes.form_modificar_proxecto(oConn_Cat, oConn_P, oConn_G, forms_comunes.tipo_datos_proxecto.descripcion)
        If formulario.ShowDialog() <> DialogResult.OK Then Exit Sub
        acceso_bd.conexion = oConn_P
        ' Replacing oData_set_general here also means the next montar_xml writes the edited
        ' description in <edificio>.
        oData_set_general = acceso_bd.ejecuta_consulta("SELECT * FROM Datos_Proyecto", error_txt)
        With oData_set_general.Tables("tabla").Rows(0)
            txt_edificio.Text = Global.funciones.funciones.PonCominhasNoFormulario(Global.funciones.funciones.FixNull(.Item("descripcion")))
        End With
    End Sub

    ''' <summary>
    ''' Opens the project editor on the location data. Only when it returns OK are Datos_Proyecto
    ''' reloaded and the location text refreshed.
    ''' </summary>
    Private Sub Control_ir_a_02_Evento_click_co_rato()
        Dim formulario As New forms_comunes.form_modificar_proxecto(oConn_Cat, oConn_P, oConn_G, forms_comunes.tipo_datos_proxecto.localizacion)
        If formulario.ShowDialog() <> DialogResult.OK Then Exit Sub
        acceso_bd.conexion = oConn_P
        oData_set_general = acceso_bd.ejecuta_consulta("SELECT * FROM Datos_Proyecto", error_txt)
        With oData_set_general.Tables("tabla").Rows(0)
            ' Rebuilt with the same "direccion numero, municipio" layout that cargar_otros uses.
            txt_emplazamiento.Text = Global.funciones.funciones.PonCominhasNoFormulario(Global.funciones.funciones.FixNull(.Item("direccion"))) & " " & Global.funciones.funciones.PonCominhasNoFormulario(Global.funciones.funciones.FixNull(.Item("numero_direccion"))) & ", " & Global.funciones.funciones.PonCominhasNoFormulario(Global.funciones.funciones.FixNull(.Item("municipio")))
        End With
    End Sub
End Class
