' Edits one record of table doc_loe5 (a signing date, a licence text and a reception date)
' together with seven agent lists, stores them in the project database, and produces a generated
' RTF document from them. Loading gives the project connection to the agent list controls, fills
' the lists, reads doc_loe5 and Datos_Proyecto, and only then hooks the change handlers that set
' the modificado flag. Saving writes the agents, replaces the doc_loe5 row, looks up the output
' file name and folder, writes an XML file with montar_xml, and turns it into an RTF with
' genera_rtf through an XSLT. The shared oData_set_general supplies municipio and descripcion to
' that XML. A save records status 1 and finishing records status 2, each raising evento_estado;
' closing the form with unsaved changes saves first.
Imports OleDb
Imports System.IO
Imports System.Xml.XPath
Imports System.Xml
Imports System.Xml.Xsl
Imports funciones.funciones
Imports Acceso_datos.Acceso_datos

Public Class Frm_doc_loe5

    Inherits formulario_resx.form_resx

#Region "Declaraciˇn de propiedades"

    ''' <summary>
    ''' Viewer opened by generar_rtf; it is kept here so that the next preview can close it before a
    ''' new one is opened.
    ''' </summary>
    Dim form_visualizador As VisualizadorRTF.visualizadorRTF

    ''' <summary>
    ''' Project database connection. Every query and update in this form goes through it, and Load
    ''' hands it to the seven agent list controls, so it must be assigned before the form is shown.
    ''' </summary>
    Public oConn_P As OleDbConnection
    ''' <summary>
    ''' Not used by this form's own queries; it is only passed on to the project data dialog opened
    ''' from Control_ir_a_01.
    ''' </summary>
    Public oConn_G As OleDbConnection
    ''' <summary>
    ''' Connection for looking up the output file name and folder through get_fichero_rtf and
    ''' get_directorio_rtf. The project data dialog also receives it.
    ''' </summary>
    Public oConn_Cat As OleDbConnection
    ''' <summary>
    ''' Root path of the project. It is joined directly to directorio with no separator between
    ''' them, so one of the two must supply the separator.
    ''' </summary>
    Public ruta_proyecto As String
    ''' <summary>
    ''' Receives the error text from ejecuta_consulta and the result of ejecuta_actualizacion. Each
    ''' call overwrites the previous value.
    ''' </summary>
    Friend error_txt As String
    ''' <summary>
    ''' Dirty flag. The control handlers and the agent lists set it to True, grabar_datos and the
    ''' status methods clear it, and the Closing handler reads it to decide whether to save.
    ''' </summary>
    Friend modificado As Boolean = False
    Friend bool_cambio As Boolean = False
    ''' <summary>
    ''' Base name of the generated files, without an extension. montar_xml writes fichero.xml,
    ''' genera_rtf reads fichero.xslt and writes fichero_gen.rtf, so it must be set before either of
    ''' them runs.
    ''' </summary>
    Friend fichero As String
    ''' <summary>
    ''' Folder for those files, relative to ruta_proyecto. It is looked up together with fichero.
    ''' </summary>
    Friend directorio As String
    Public id_proyecto As Integer
    ''' <summary>
    ''' Two slots, indices 0 and 1, filled with Panel1 and Panel2 in Load. The navigation handlers
    ''' index into this array, so they rely on Load having run first.
    ''' </summary>
    Private paneles(1) As Panel
    ''' <summary>
    ''' Zero-based index of the visible panel. The progress bar counts from 1, so each handler
    ''' writes panel_actual + 1 to it.
    ''' </summary>
    Private panel_actual As Integer
    Private inicio As Boolean = True
    Private funciones As funciones.funciones = New funciones.funciones
    Private acceso_bd As Acceso_datos.Acceso_datos = New Acceso_datos.Acceso_datos()
    ''' <summary>
    ''' oData_set_general holds the Datos_Proyecto query and is read again when the XML is built.
    ''' oData_set_particular holds the doc_loe5 row read at load time.
    ''' </summary>
    Private oData_set_general, oData_set_particular As DataSet
    ''' <summary>
    ''' Spanish month names, indexed by month minus 1. montar_xml uses them unless the language
    ''' index is 1, in which case it uses a local Galician list.
    ''' </summary>
    Private meses() As String = New String() {"Enero", "Febrero", "Marzo", "Abril", "Mayo", _
                                               "Junio", "Julio", "Agosto", "Septiembre", _
                                               "Octubre", "Noviembre", "Diciembre"}
#End Region

#Region "Control de eventos de la clase"

    ''' <summary>
    ''' Raised with "doc_loe" right after a save status or a finish status has been recorded, so the
    ''' listener can refresh its menu state.
    ''' </summary>
    Public Event evento_estado(ByVal menu As String)

#End Region

    ''' <summary>
    ''' The Closing handler and the Control_ir_a_01 click are attached here with AddHandler rather
    ''' than with a Handles clause, so they are active from construction onward.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitializeComponent()
        AddHandler MyBase.Closing, AddressOf Form_doc_loe6_Closing
        AddHandler Control_ir_a_01.Evento_click_co_rato, AddressOf Control_ir_a_01_Evento_click_co_rato
    End Sub

    ''' <summary>
    ''' Moves back one panel by hiding every panel and then showing the current one. On the first
    ''' panel the index stays at 0, but the progress bar is still set from panel_actual so that it
    ''' stays in step.
    ''' </summary>
    Private Sub LinkLabel_anterior_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel_anterior.LinkClicked
        If panel_actual > 0 Then
            panel_actual -= 1
            For i As Integer = 0 To paneles.Length - 1
                paneles(i).Visible = False
            Next
            paneles(panel_actual).Visible = True
        End If
        progressCaracteristicas.PosicionActual = panel_actual + 1
    End Sub

    ''' <summary>
    ''' Mirror of the previous-panel handler. The upper bound is paneles.Length - 1, which is 1
    ''' here, so on the last panel the click only resyncs the bar.
    ''' </summary>
    Private Sub LinkLabel_siguiente_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel_siguiente.LinkClicked
        If panel_actual < paneles.Length - 1 Then
            panel_actual += 1
            For i As Integer = 0 To paneles.Length - 1
                paneles(i).Visible = False
            Next
            paneles(panel_actual).Visible = True
        End If
        progressCaracteristicas.PosicionActual = panel_actual + 1
    End Sub

    ''' <summary>
    ''' Turns a click on the progress bar into a panel jump. sender is used late-bound, so its
    ''' location and size are read without a cast.
    ''' </summary>
    Private Sub progressCaracteristicas_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles progressCaracteristicas.MouseDown
        Dim anchoProgress, margenIzquierda As Integer
        Dim paso, farg As Double
        Dim i As Integer
        margenIzquierda = sender.location.x
        anchoProgress = sender.size.width
        i = progressCaracteristicas.PasosTotales
        ' Slot width in pixels is the control width, split over
        ' PasosTotales. With width 809 and 2 steps, 809 / 2 = 404.5, which
        ' Math.Round rounds to the even value 404.
        farg = System.Math.Round(anchoProgress / i)
        ' Integer division picks the slot. e.X is relative to the control, so e.X of 403 gives 0
        ' (first panel) and 404 gives 1 (second panel).
        paso = e.X \ farg
        ' A click past the last slot is ignored; e.X of 808 or more gives 2 here. The bar is still
        ' reset to the current panel below.
        If paso < progressCaracteristicas.PasosTotales And paso >= 0 Then
            ' paso comes out of an integer division and is therefore a whole number, so assigning
            ' it to the Integer index loses nothing.
            panel_actual = paso
            For j As Integer = 0 To paneles.Length - 1
                paneles(j).Visible = False
            Next
            paneles(panel_actual).Visible = True
        End If
        progressCaracteristicas.PosicionActual = panel_actual + 1
    End Sub

    ''' <summary>
    ''' The order of steps matters. The connections are set and the lists are filled, then
    ''' cargar_otros loads the field values, and only after that does asigna_eventos attach the
    ''' change handlers. As a result, the values written while loading do not mark the form as
    ''' modified.
    ''' </summary>
    Private Sub Form_doc_loe5_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim nombre_tabla As String
        Control_lista_axentes_constructor.ConexionPrincipal = oConn_P
        Control_lista_axentes_director_de_obra.ConexionPrincipal = oConn_P
        Control_lista_axentes_director_ejec_obra.ConexionPrincipal = oConn_P
        Control_lista_axentes_ent_constructora.ConexionPrincipal = oConn_P
        Control_lista_axentes_ent_promotora.ConexionPrincipal = oConn_P
        Control_lista_axentes_cliente.ConexionPrincipal = oConn_P
        Control_lista_axentes_proyectista.ConexionPrincipal = oConn_P
        ' All seven lists are loaded from the same table. Each call also receives the target
        ' control and this form's Name.
        nombre_tabla = "Agentes_documentos_LOE"
        Agentes.Clase_estructuras_axente.Cargar_datos_lista_axentes(nombre_tabla, Control_lista_axentes_constructor, Me.Name, oConn_P)
        nombre_tabla = "Agentes_documentos_LOE"
        Agentes.Clase_estructuras_axente.Cargar_datos_lista_axentes(nombre_tabla, Control_lista_axentes_director_de_obra, Me.Name, oConn_P)
        nombre_tabla = "Agentes_documentos_LOE"
        Agentes.Clase_estructuras_axente.Cargar_datos_lista_axentes(nombre_tabla, Control_lista_axentes_director_ejec_obra, Me.Name, oConn_P)
        nombre_tabla = "Agentes_documentos_LOE"
        Agentes.Clase_estructuras_axente.Cargar_datos_lista_axentes(nombre_tabla, Control_lista_axentes_ent_constructora, Me.Name, oConn_P)
        nombre_tabla = "Agentes_documentos_LOE"
        Agentes.Clase_estructuras_axente.Cargar_datos_lista_axentes(nombre_tabla, Control_lista_axentes_ent_promotora, Me.Name, oConn_P)
        nombre_tabla = "Agentes_documentos_LOE"
        Agentes.Clase_estructuras_axente.Cargar_datos_lista_axentes(nombre_tabla, Control_lista_axentes_cliente, Me.Name, oConn_P)
        nombre_tabla = "Agentes_documentos_LOE"
        Agentes.Clase_estructuras_axente.Cargar_datos_lista_axentes(nombre_tabla, Control_lista_axentes_proyectista, Me.Name, oConn_P)

        ' Fills the date pickers, the licence box and the building text before any change handler
        ' exists.
        cargar_otros()
        ' Panel1 is shown first, which matches the default panel_actual of 0.
        paneles(0) = Panel1
        paneles(1) = Panel2
        paneles(0).Visible = True
        paneles(1).Visible = False
        ' Starts from the form's top-level controls. The method recurses into panels on its own.
        asigna_eventos(Controls)
    End Sub

    ''' <summary>
    ''' Reads the saved doc_loe5 values and the project description into the form. When doc_loe5 has
    ''' no row, the date pickers and the licence box keep their designer defaults.
    ''' </summary>
    Private Sub cargar_otros()
        Dim sTemp2 As String
        acceso_bd.conexion = oConn_P
        sTemp2 = "SELECT * " & "FROM " & "doc_loe5"
        oData_set_particular = acceso_bd.ejecuta_consulta(sTemp2, error_txt)
        ' Only row 0 is used. grabar_datos keeps the table at a single row by deleting everything
        ' before it inserts.
        If oData_set_particular.Tables("tabla").Rows.Count > 0 Then
            DateTimePicker1.Value = CDate(FixNull(oData_set_particular.Tables("tabla").Rows(0)("fecha_firma")))
            tb_licencia.Text = FixNull(oData_set_particular.Tables("tabla").Rows(0)("licencia_obra"))
            DateTimePicker2.Value = CDate(FixNull(oData_set_particular.Tables("tabla").Rows(0)("fecha_recepcion")))
        End If

        ' Assumes that Datos_Proyecto returns at least one row, because row 0 is read below
        ' without a row count check. The dataset is kept in oData_set_general for montar_xml.
        sTemp2 = "SELECT * " & "FROM " & "Datos_Proyecto"
        oData_set_general = acceso_bd.ejecuta_consulta(sTemp2, error_txt)
        ' Any error from closing the connection is swallowed. Both datasets are already filled in
        ' memory, so the assignment below does not need the connection.
        Try
            acceso_bd.cerrar_conexion()
        Catch ex As Exception

        End Try

        txt_edificio.Text = PonCominhasNoFormulario(FixNull(oData_set_general.Tables("tabla").Rows(0)("descripcion")))
    End Sub

    ''' <summary>
    ''' Attaches the dirty-flag handlers by matching the lowercased full type name. Because of that,
    ''' only those exact framework types match: a class derived from TextBox, for example, is not
    ''' hooked. The method recurses only into Panel, so controls inside other containers are not
    ''' visited. Radio buttons are matched but get no handler, and date pickers reuse the check box
    ''' handler.
    ''' </summary>
    Private Sub asigna_eventos(ByVal coleccion_controles As System.Windows.Forms.Control.ControlCollection)
        Dim texto As String
        For i As Integer = 0 To coleccion_controles.Count - 1

            texto = LCase(coleccion_controles.Item(i).GetType.ToString)
            Select Case texto
                Case "system.windows.forms.checkbox"
                    Dim ck As CheckBox = DirectCast(coleccion_controles.Item(i), CheckBox)
                    AddHandler ck.CheckedChanged, AddressOf evento_ckmodificado
                Case "system.windows.forms.textbox"
                    Dim Tb As TextBox = DirectCast(coleccion_controles.Item(i), TextBox)
                    AddHandler Tb.TextChanged, AddressOf evento_tbmodificado
                Case "system.windows.forms.panel"
                    asigna_eventos(coleccion_controles.Item(i).Controls)
                Case "system.windows.forms.radiobutton"
                Case "system.windows.forms.datetimepicker"
                    AddHandler CType(coleccion_controles.Item(i), DateTimePicker).ValueChanged, AddressOf evento_ckmodificado
                Case "system.windows.forms.checkedlistbox"
                    Dim lista As CheckedListBox = DirectCast(coleccion_controles.Item(i), CheckedListBox)
                    AddHandler lista.SelectedValueChanged, AddressOf ck_ListBox_modificado
            End Select
        Next
    End Sub

    ''' <summary>
    ''' Shared by check boxes and date pickers. It only marks the form as modified, and the save is
    ''' deferred until the user saves or closes.
    ''' </summary>
    Private Sub evento_ckmodificado(ByVal sender As System.Object, ByVal e As System.EventArgs)
        modificado = True
    End Sub
    Private Sub evento_tbmodificado(ByVal sender As System.Object, ByVal e As System.EventArgs)
        modificado = True
    End Sub
    Private Sub ck_ListBox_modificado(ByVal sender As System.Object, ByVal e As System.EventArgs)
        modificado = True
    End Sub

    ''' <summary>
    ''' Saves and then records status 1, which also raises evento_estado.
    ''' </summary>
    Private Sub btn_grabar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_grabar.Click
        Me.grabar_datos()
        grabar_estado()
    End Sub

    ''' <summary>
    ''' Persists everything and then regenerates the document. The agents are written first, each
    ''' list keyed by its control's Name and this form's Name, then the doc_loe5 row, and after that
    ''' the XML and RTF are rebuilt from the current control values.
    ''' </summary>
    Private Sub grabar_datos()
        Dim sTemp2 As String
        Agentes.Clase_estructuras_axente.Gardar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_constructor.Name, Me.Name, Control_lista_axentes_constructor.Elementos, Me.oConn_P)
        Agentes.Clase_estructuras_axente.Gardar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_director_de_obra.Name, Me.Name, Control_lista_axentes_director_de_obra.Elementos, Me.oConn_P)
        Agentes.Clase_estructuras_axente.Gardar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_director_ejec_obra.Name, Me.Name, Control_lista_axentes_director_ejec_obra.Elementos, Me.oConn_P)
        Agentes.Clase_estructuras_axente.Gardar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_ent_constructora.Name, Me.Name, Control_lista_axentes_ent_constructora.Elementos, Me.oConn_P)
        Agentes.Clase_estructuras_axente.Gardar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_ent_promotora.Name, Me.Name, Control_lista_axentes_ent_promotora.Elementos, Me.oConn_P)
        Agentes.Clase_estructuras_axente.Gardar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_cliente.Name, Me.Name, Control_lista_axentes_cliente.Elementos, Me.oConn_P)
        Agentes.Clase_estructuras_axente.Gardar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_proyectista.Name, Me.Name, Control_lista_axentes_proyectista.Elementos, Me.oConn_P)

        acceso_bd.conexion = oConn_P
        ' Delete-then-insert keeps doc_loe5 at exactly one row, which is the row cargar_otros
        ' reads back.
        sTemp2 = "DELETE FROM  doc_loe5"
        error_txt = acceso_bd.ejecuta_actualizacion(sTemp2)

        ' The dates are stored as short date strings, so their format follows the current culture.
        ' Single quotes in the licence are doubled to keep the SQL literal intact: L'12 is sent as
        ' 'L''12'.
        sTemp2 = "INSERT INTO doc_loe5 (fecha_firma,licencia_obra,fecha_recepcion) " & "VALUES " & "('" & Me.DateTimePicker1.Value.ToShortDateString & "', '" & Replace(Me.tb_licencia.Text, "'", "''") & "', '" & Me.DateTimePicker2.Value.ToShortDateString & "')"
        error_txt = acceso_bd.ejecuta_actualizacion(sTemp2)
        Try
            acceso_bd.cerrar_conexion()
        Catch ex As Exception

        End Try

        ' The form flag and each list's Modificado flag are cleared once the database writes are
        ' done, so closing right afterwards does not save again.
        modificado = False
        For Each lista As Agentes.Control_lista_axentes In {Control_lista_axentes_cliente, Control_lista_axentes_ent_promotora, Control_lista_axentes_constructor, Control_lista_axentes_ent_constructora, Control_lista_axentes_proyectista, Control_lista_axentes_director_de_obra, Control_lista_axentes_director_ejec_obra} : lista.Modificado = False : Next
        ' The name and folder are looked up from the catalogue by this form's Id_Form and the
        ' language index. They must be set before montar_xml and genera_rtf read them.
        fichero = get_fichero_rtf(Id_Form, idiomaToInt, Me.oConn_Cat, "documentos")
        directorio = get_directorio_rtf(Id_Form, idiomaToInt, Me.oConn_Cat, "documentos")

        ' montar_xml must run first, because genera_rtf loads the XML file that it writes.
        Call montar_xml()
        Call genera_rtf()


    End Sub

    ''' <summary>
    ''' Closing goes through Form_doc_loe6_Closing, which saves if modificado is set.
    ''' </summary>
    Private Sub lb_cierra_form_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb_cierra_form.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Previews the current control values without writing them to the database. modificado stays
    ''' as it was, so closing later still saves.
    ''' </summary>
    Private Sub btn_visualizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_visualizar.Click
        fichero = get_fichero_rtf(Id_Form, idiomaToInt, Me.oConn_Cat, "documentos")
        directorio = get_directorio_rtf(Id_Form, idiomaToInt, Me.oConn_Cat, "documentos")
        generar_rtf(fichero, directorio)
    End Sub

    ''' <summary>
    ''' Builds the whole document in one string and writes it to fichero + ".xml". Dates are written
    ''' as day, month name and year. Month 3 maps to meses(2), "Marzo", and the day is not
    ''' zero-padded.
    ''' </summary>
    Private Sub montar_xml()
        ' linha_nodos collects the declaration, the processing instruction and every element. Only
        ' the closing informe tag is left out; it is written separately after the accent
        ' conversion.
        Dim linha_nodos As String
        Dim numero_agentes, numero_agentes_perfil As Integer
        Dim ficheiro_saida_obra As StreamWriter

        ' The False argument overwrites any previous XML, and the file is written as UTF-8.
        ficheiro_saida_obra = New StreamWriter(ruta_proyecto + directorio + System.IO.Path.DirectorySeparatorChar + fichero + ".xml", False, System.Text.Encoding.UTF8)

        linha_nodos = ("<?xml version=""1.0"" encoding=""UTF-8"" ?>")
        ' The stylesheet named in this processing instruction is not the one genera_rtf uses;
        ' genera_rtf loads fichero.xslt explicitly.
        linha_nodos = linha_nodos + ("<?xml-stylesheet href=""24-NBE_CT-79KG.xslt"" type=""text/xsl""?>")
        linha_nodos = linha_nodos + ("<informe>")
        '''''Constructor'''''
        linha_nodos = linha_nodos + "<constructor>"
        ' Each agent list is joined into one phrase. A name is nombre, a space, then apellidos;
        ' every item but the last two is followed by ", ", and the one before last is followed by
        ' the text mostrar_mensaje returns for conjuncion_Y. With three agents A, B and C, j=0
        ' takes the ", " branch, j=1 equals numero_agentes-2 and takes the conjunction, and j=2
        ' takes no suffix, which gives "A, B", then the conjunction text, then "C". When Elementos
        ' is Nothing the element is written empty.
        If Not Control_lista_axentes_constructor.Elementos Is Nothing Then
            numero_agentes = Control_lista_axentes_constructor.Elementos.Length
            For j As Integer = 0 To numero_agentes - 1
                If numero_agentes = 1 Then
                    linha_nodos = linha_nodos & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_constructor.Elementos(j).axente.nombre) & " " & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_constructor.Elementos(j).axente.apellidos)
                Else
                    If j = numero_agentes - 1 Then
                        linha_nodos = linha_nodos & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_constructor.Elementos(j).axente.nombre) & " " & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_constructor.Elementos(j).axente.apellidos)
                    ElseIf j = numero_agentes - 2 Then
                        linha_nodos = linha_nodos & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_constructor.Elementos(j).axente.nombre) & " " & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_constructor.Elementos(j).axente.apellidos) & mostrar_mensaje("conjuncion_Y", False)
                    Else
                        linha_nodos = linha_nodos & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_constructor.Elementos(j).axente.nombre) & " " & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_constructor.Elementos(j).axente.apellidos) & ", "
                    End If
                End If
            Next
        End If
        linha_nodos = linha_nodos + "</constructor>"
        '''''Constructor'''''
        linha_nodos = linha_nodos + "<nombre_constructor>"
        ' Carries the same constructor phrase a second time under another element name, so the
        ' template can place it in two spots.
        If Not Control_lista_axentes_constructor.Elementos Is Nothing Then
            numero_agentes = Control_lista_axentes_constructor.Elementos.Length
            For j As Integer = 0 To numero_agentes - 1
                If numero_agentes = 1 Then
                    linha_nodos = linha_nodos & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_constructor.Elementos(j).axente.nombre) & " " & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_constructor.Elementos(j).axente.apellidos)
                Else
                    If j = numero_agentes - 1 Then
                        linha_nodos = linha_nodos & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_constructor.Elementos(j).axente.nombre) & " " & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_constructor.Elementos(j).axente.apellidos)
                    ElseIf j = numero_agentes - 2 Then
                        linha_nodos = linha_nodos & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_constructor.Elementos(j).axente.nombre) & " " & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_constructor.Elementos(j).axente.apellidos) & mostrar_mensaje("conjuncion_Y", False)
                    Else
                        linha_nodos = linha_nodos & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_constructor.Elementos(j).axente.nombre) & " " & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_constructor.Elementos(j).axente.apellidos) & ", "
                    End If
                End If
            Next
        End If
        linha_nodos = linha_nodos + "</nombre_constructor>"
        '''''Promotor'''''
        linha_nodos = linha_nodos + "<promotor>"
        ' The promotor element is filled from the cliente list, while entidad_promotora below
        ' comes from ent_promotora. This list has its own counter, numero_agentes_perfil.
        If Not Control_lista_axentes_cliente.Elementos Is Nothing Then
            numero_agentes_perfil = Control_lista_axentes_cliente.Elementos.Length
            For j As Integer = 0 To numero_agentes_perfil - 1
                If numero_agentes_perfil = 1 Then
                    linha_nodos = linha_nodos & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_cliente.Elementos(j).axente.nombre) & " " & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_cliente.Elementos(j).axente.apellidos)
                Else
                    If j = numero_agentes_perfil - 1 Then
                        linha_nodos = linha_nodos & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_cliente.Elementos(j).axente.nombre) & " " & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_cliente.Elementos(j).axente.apellidos)
                    ElseIf j = numero_agentes_perfil - 2 Then
                        linha_nodos = linha_nodos & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_cliente.Elementos(j).axente.nombre) & " " & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_cliente.Elementos(j).axente.apellidos) & mostrar_mensaje("conjuncion_Y", False)
                    Else
                        linha_nodos = linha_nodos & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_cliente.Elementos(j).axente.nombre) & " " & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_cliente.Elementos(j).axente.apellidos) & ", "
                    End If
                End If
            Next
        End If
        linha_nodos = linha_nodos + "</promotor>"
        ' This local array hides the field. When idiomaToInt() returns 1 it uses Galician names,
        ' so month 6 prints as "Xuño"; any other value falls back to the Spanish field.
        ' fecha_lugar is municipio from row 0, ", a ", the day, " de ", the month name, " de " and
        ' the year. fecha_recepcion follows the same pattern without the place. The licence text
        ' is escaped before it is added.
        Dim meses() As String = If(idiomaToInt() = 1, New String() {"Xaneiro", "Febreiro", "Marzo", "Abril", "Maio", "Xuño", "Xullo", "Agosto", "Setembro", "Outubro", "Novembro", "Decembro"}, Me.meses)
        'fecha_lugar
        linha_nodos = linha_nodos & "<fecha_lugar>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(oData_set_general.Tables(0).Rows(0).Item("municipio").ToString) & ", a " & _
                              Me.DateTimePicker1.Value.Day.ToString & " de " & meses(Me.DateTimePicker1.Value.Month - 1) & " de " & _
                           Me.DateTimePicker1.Value.Year.ToString & "</fecha_lugar>"

        '' fecha recepcion
        linha_nodos = linha_nodos & "<fecha_recepcion>" & _
                              Me.DateTimePicker2.Value.Day.ToString & " de " & meses(Me.DateTimePicker2.Value.Month - 1) & " de " & _
                           Me.DateTimePicker2.Value.Year.ToString & "</fecha_recepcion>"


        '''licencia de obras'''
        linha_nodos = linha_nodos & "<licencia>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(tb_licencia.Text) & "</licencia>"

        '''''Proyectista'''''
        linha_nodos = linha_nodos & "<proyectista>"
        ' In this block + and & both concatenate, because every operand is a String.
        If Not Control_lista_axentes_proyectista.Elementos Is Nothing Then
            numero_agentes = Control_lista_axentes_proyectista.Elementos.Length
            For j As Integer = 0 To numero_agentes - 1
                If numero_agentes = 1 Then
                    linha_nodos = linha_nodos + Global.funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_proyectista.Elementos(j).axente.nombre) & " " & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_proyectista.Elementos(j).axente.apellidos)
                Else
                    If j = numero_agentes - 1 Then
                        linha_nodos = linha_nodos + Global.funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_proyectista.Elementos(j).axente.nombre) & " " & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_proyectista.Elementos(j).axente.apellidos)
                    ElseIf j = numero_agentes - 2 Then
                        linha_nodos = linha_nodos + Global.funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_proyectista.Elementos(j).axente.nombre) & " " & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_proyectista.Elementos(j).axente.apellidos) & mostrar_mensaje("conjuncion_Y", False)
                    Else
                        linha_nodos = linha_nodos + Global.funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_proyectista.Elementos(j).axente.nombre) & " " & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_proyectista.Elementos(j).axente.apellidos) & ", "
                    End If
                End If
            Next
        End If
        linha_nodos = linha_nodos + "</proyectista>"


        '''dirrector de obra'''
        linha_nodos = linha_nodos + "<director_obra>"
        ' Joins the directors of works with the same comma-and-conjunction rule.
        If Not Control_lista_axentes_director_de_obra.Elementos Is Nothing Then
            numero_agentes = Control_lista_axentes_director_de_obra.Elementos.Length
            For j As Integer = 0 To numero_agentes - 1
                If numero_agentes = 1 Then
                    linha_nodos = linha_nodos & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_de_obra.Elementos(j).axente.nombre) & " " & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_de_obra.Elementos(j).axente.apellidos)
                Else
                    If j = numero_agentes - 1 Then
                        linha_nodos = linha_nodos & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_de_obra.Elementos(j).axente.nombre) & " " & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_de_obra.Elementos(j).axente.apellidos)
                    ElseIf j = numero_agentes - 2 Then
                        linha_nodos = linha_nodos & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_de_obra.Elementos(j).axente.nombre) & " " & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_de_obra.Elementos(j).axente.apellidos) & mostrar_mensaje("conjuncion_Y", False)
                    Else
                        linha_nodos = linha_nodos & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_de_obra.Elementos(j).axente.nombre) & " " & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_de_obra.Elementos(j).axente.apellidos) & ", "
                    End If
                End If
            Next
        End If
        linha_nodos = linha_nodos + "</director_obra>"

        '''dirrector de la ejecucion de obra'''
        linha_nodos = linha_nodos + "<director_ejec_obra>"
        ' Joins the directors of works execution with the same rule.
        If Not Control_lista_axentes_director_ejec_obra.Elementos Is Nothing Then
            numero_agentes = Control_lista_axentes_director_ejec_obra.Elementos.Length
            For j As Integer = 0 To numero_agentes - 1
                If numero_agentes = 1 Then
                    linha_nodos = linha_nodos & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_ejec_obra.Elementos(j).axente.nombre) & " " & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_ejec_obra.Elementos(j).axente.apellidos)
                Else
                    If j = numero_agentes - 1 Then
                        linha_nodos = linha_nodos & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_ejec_obra.Elementos(j).axente.nombre) & " " & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_ejec_obra.Elementos(j).axente.apellidos)
                    ElseIf j = numero_agentes - 2 Then
                        linha_nodos = linha_nodos & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_ejec_obra.Elementos(j).axente.nombre) & " " & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_ejec_obra.Elementos(j).axente.apellidos) & mostrar_mensaje("conjuncion_Y", False)
                    Else
                        linha_nodos = linha_nodos & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_ejec_obra.Elementos(j).axente.nombre) & " " & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_ejec_obra.Elementos(j).axente.apellidos) & ", "
                    End If
                End If
            Next
        End If
        linha_nodos = linha_nodos + "</director_ejec_obra>"

        '''''Proyecto'''''
        linha_nodos = linha_nodos + "<edificio>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(oData_set_general.Tables(0).Rows(0).Item("descripcion").ToString) & "</edificio>"

        '''''TitulaciˇnDirecciˇnObra'''''
        linha_nodos = linha_nodos + "<titulacion_dir_obra>"
        ' The qualifications are written only when at least one director has a non-empty
        ' titulacion. A titulacion that is Nothing compares equal to "" in Visual Basic, so it
        ' counts as empty. Once the block is entered, every entry is joined, empty ones included:
        ' with two directors whose titulacion is "" and "Arquitecto", j=0 adds the empty text plus
        ' the conjunction, so the element starts with the conjunction and ends with "Arquitecto".
        If Not Control_lista_axentes_director_de_obra.Elementos Is Nothing AndAlso Array.Exists(Control_lista_axentes_director_de_obra.Elementos, Function(elemento) elemento.axente.titulacion <> "") Then
            numero_agentes = Control_lista_axentes_director_de_obra.Elementos.Length
            For j As Integer = 0 To numero_agentes - 1
                If numero_agentes = 1 Then
                    linha_nodos = linha_nodos + Global.funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_de_obra.Elementos(j).axente.titulacion)
                Else
                    If j = numero_agentes - 1 Then
                        linha_nodos = linha_nodos + Global.funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_de_obra.Elementos(j).axente.titulacion)
                    ElseIf j = numero_agentes - 2 Then
                        linha_nodos = linha_nodos + Global.funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_de_obra.Elementos(j).axente.titulacion) & mostrar_mensaje("conjuncion_Y", False)
                    Else
                        linha_nodos = linha_nodos + Global.funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_de_obra.Elementos(j).axente.titulacion) & ", "
                    End If
                End If
            Next
        End If
        linha_nodos = linha_nodos + "</titulacion_dir_obra>"

        '''''TitulaciˇnDirecciˇnEjecuciˇnObra'''''
        linha_nodos = linha_nodos + "<titulacion_dir_ejec_obra>"
        ' Same all-or-nothing rule as the directors of works block, applied to the execution
        ' directors' titulacion.
        If Not Control_lista_axentes_director_ejec_obra.Elementos Is Nothing AndAlso Array.Exists(Control_lista_axentes_director_ejec_obra.Elementos, Function(elemento) elemento.axente.titulacion <> "") Then
            numero_agentes = Control_lista_axentes_director_ejec_obra.Elementos.Length
            For j As Integer = 0 To numero_agentes - 1
                If numero_agentes = 1 Then
                    linha_nodos = linha_nodos + Global.funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_ejec_obra.Elementos(j).axente.titulacion)
                Else
                    If j = numero_agentes - 1 Then
                        linha_nodos = linha_nodos + Global.funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_ejec_obra.Elementos(j).axente.titulacion)
                    ElseIf j = numero_agentes - 2 Then
                        linha_nodos = linha_nodos + Global.funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_ejec_obra.Elementos(j).axente.titulacion) & mostrar_mensaje("conjuncion_Y", False)
                    Else
                        linha_nodos = linha_nodos + Global.funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_ejec_obra.Elementos(j).axente.titulacion) & ", "
                    End If
                End If
            Next
        End If
        linha_nodos = linha_nodos + "</titulacion_dir_ejec_obra>"

        '''''Entidadpromotora'''''
        linha_nodos = linha_nodos + "<entidad_promotora>"
        ' The entidad_promotora element comes from the ent_promotora list, not from the cliente
        ' list used for promotor.
        If Not Control_lista_axentes_ent_promotora.Elementos Is Nothing Then
            numero_agentes = Control_lista_axentes_ent_promotora.Elementos.Length
            For j As Integer = 0 To numero_agentes - 1
                If numero_agentes = 1 Then
                    linha_nodos = linha_nodos & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_ent_promotora.Elementos(j).axente.nombre) & " " & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_ent_promotora.Elementos(j).axente.apellidos)
                Else
                    If j = numero_agentes - 1 Then
                        linha_nodos = linha_nodos & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_ent_promotora.Elementos(j).axente.nombre) & " " & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_ent_promotora.Elementos(j).axente.apellidos)
                    ElseIf j = numero_agentes - 2 Then
                        linha_nodos = linha_nodos & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_ent_promotora.Elementos(j).axente.nombre) & " " & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_ent_promotora.Elementos(j).axente.apellidos) & mostrar_mensaje("conjuncion_Y", False)
                    Else
                        linha_nodos = linha_nodos & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_ent_promotora.Elementos(j).axente.nombre) & " " & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_ent_promotora.Elementos(j).axente.apellidos) & ", "
                    End If
                End If
            Next
        End If
        linha_nodos = linha_nodos + "</entidad_promotora>"

        '''''Entidadconstructora'''''
        linha_nodos = linha_nodos + "<entidad_constructora>"
        ' The entidad_constructora element comes from ent_constructora, which is a separate list
        ' from constructor.
        If Not Control_lista_axentes_ent_constructora.Elementos Is Nothing Then
            numero_agentes = Control_lista_axentes_ent_constructora.Elementos.Length
            For j As Integer = 0 To numero_agentes - 1
                If numero_agentes = 1 Then
                    linha_nodos = linha_nodos & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_ent_constructora.Elementos(j).axente.nombre) & " " & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_ent_constructora.Elementos(j).axente.apellidos)
                Else
                    If j = numero_agentes - 1 Then
                        linha_nodos = linha_nodos & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_ent_constructora.Elementos(j).axente.nombre) & " " & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_ent_constructora.Elementos(j).axente.apellidos)
                    ElseIf j = numero_agentes - 2 Then
                        linha_nodos = linha_nodos & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_ent_constructora.Elementos(j).axente.nombre) & " " & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_ent_constructora.Elementos(j).axente.apellidos) & mostrar_mensaje("conjuncion_Y", False)
                    Else
                        linha_nodos = linha_nodos & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_ent_constructora.Elementos(j).axente.nombre) & " " & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_ent_constructora.Elementos(j).axente.apellidos) & ", "
                    End If
                End If
            Next
        End If
        linha_nodos = linha_nodos + "</entidad_constructora>"

        ' The conversion runs over the whole accumulated string after each value has been escaped,
        ' so the tags and the declaration go through it as well.
        linha_nodos = pasar_texto_a_texto_xml_rtf_acentos(linha_nodos)
        ficheiro_saida_obra.WriteLine(linha_nodos)
        ' Written after the converted body, so the closing tag never goes through the accent
        ' conversion.
        ficheiro_saida_obra.WriteLine("</informe>")
        ficheiro_saida_obra.Close()
    End Sub

    ''' <summary>
    ''' Produces fichero_gen.rtf. First gen_xslt is called with the .rtf name, the folder, the base
    ''' name, the project path and the current working directory; after that fichero.xslt is loaded
    ''' from the same folder and applied to fichero.xml.
    ''' </summary>
    Private Sub genera_rtf()
        Dim ruta_dlls As String
        ruta_dlls = System.IO.Directory.GetCurrentDirectory.ToString()
        funciones.gen_xslt(fichero + ".rtf", directorio, fichero, Me.ruta_proyecto, ruta_dlls)
        'cargamos o XML coa informacion
        Dim myXPathDocument As XmlDocument = New XmlDocument()
        ruta_dlls = System.IO.Directory.GetCurrentDirectory.ToString()
        Try
            ' If the XML fails to load, the error is shown as a critical message and the method
            ' still continues to the transform step.
            myXPathDocument.Load(ruta_proyecto + directorio + System.IO.Path.DirectorySeparatorChar + fichero + ".xml")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try

        Dim myXslTransform As XslTransform = New XslTransform
        'Se genera o rtf resultante
        Try
            ' The RTF is written in the system default ANSI code page, not UTF-8 like the XML.
            Dim writer As New XmlTextWriter(ruta_proyecto + directorio + System.IO.Path.DirectorySeparatorChar + fichero + "_gen.rtf", System.Text.Encoding.Default)
            Dim Transformador As XslTransform = New XslTransform
            Transformador.Load(ruta_proyecto + directorio + System.IO.Path.DirectorySeparatorChar + fichero + ".xslt")
            Transformador.Transform(myXPathDocument, Nothing, writer, Nothing)
            writer.Close()
            ' Runs on the finished file after the writer has closed, so it sees the complete
            ' transform output.
            Global.funciones.funciones.Quitar_marcas_en_RTF(ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & "_gen.rtf")
        Catch ex As Exception
            ' Errors from loading the stylesheet, transforming or post-processing are shown in a
            ' message box and not raised further.
            MsgBox(ex.Message, MsgBoxStyle.OkOnly)
        End Try
    End Sub

    ''' <summary>
    ''' Records status 1 for this form and language in the project database, then notifies
    ''' listeners.
    ''' </summary>
    Private Sub grabar_estado()
        modificado = False
        funciones.grabar_estado(Me.Id_Form, idiomaToInt, 1, oConn_P)
        RaiseEvent evento_estado("doc_loe")
    End Sub

    ''' <summary>
    ''' Same as grabar_estado except that it records status 2, which marks the document as finished.
    ''' </summary>
    Private Sub grabar_estado_finalizar()
        modificado = False
        funciones.grabar_estado(Me.Id_Form, idiomaToInt, 2, oConn_P)
        RaiseEvent evento_estado("doc_loe")
    End Sub

    ''' <summary>
    ''' A full save that ends with status 2 instead of 1.
    ''' </summary>
    Private Sub btn_finalizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_finalizar.Click
        grabar_datos()
        grabar_estado_finalizar()
    End Sub

    ''' <summary>
    ''' One handler for all seven agent lists: any change in them marks the form as modified.
    ''' </summary>
    Private Sub Control_lista_axentes_Evento_modificouse(ByVal c As Agentes.Control_lista_axentes) Handles Control_lista_axentes_director_de_obra.Evento_modificouse, Control_lista_axentes_director_ejec_obra.Evento_modificouse, Control_lista_axentes_constructor.Evento_modificouse, Control_lista_axentes_ent_constructora.Evento_modificouse, Control_lista_axentes_ent_promotora.Evento_modificouse, Control_lista_axentes_cliente.Evento_modificouse, Control_lista_axentes_proyectista.Evento_modificouse
        modificado = True
    End Sub

    ''' <summary>
    ''' Sets the shared file name and folder, rebuilds the XML and RTF, and shows the result. Any
    ''' viewer opened earlier from this form is closed first, so only one is open at a time. The new
    ''' viewer is a child of this form's MDI parent and is placed at this form's position.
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
    ''' Saves only when modificado is set. e.Cancel is never touched, so the form always closes, and
    ''' an unmodified form closes without writing anything.
    ''' </summary>
    Private Sub Form_doc_loe6_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
        If modificado Then
            grabar_datos()
            grabar_estado()
        End If
    End Sub

    ''' <summary>
    ''' Opens the project description dialog. On OK it re-queries Datos_Proyecto into
    ''' oData_set_general, so the next XML build uses the updated descripcion and municipio, and it
    ''' refreshes the building text. Cancelling leaves everything unchanged.
    ''' </summary>
    Private Sub Control_ir_a_01_Evento_click_co_rato()
        Dim formulario As New forms_comunes.form_modificar_proxecto(oConn_Cat, oConn_P, oConn_G, forms_comunes.tipo_datos_proxecto.descripcion)
        If formulario.ShowDialog() <> DialogResult.OK Then Exit Sub
        acceso_bd.conexion = oConn_P
        oData_set_general = acceso_bd.ejecuta_consulta("SELECT * FROM Datos_Proyecto", error_txt)
        With oData_set_general.Tables("tabla").Rows(0)
            txt_edificio.Text = Global.funciones.funciones.PonCominhasNoFormulario(Global.funciones.funciones.FixNull(.Item("descripcion")))
        End With
    End Sub
End Class
