' Edits one document for a building project and generates it as an RTF file. The form has two
' panels, with seven agent lists, a signature date, a receipt date and a licence number, and it
' stores them in the project database through oConn_P. Load fills the controls from the stored
' agents, the single doc_loe3 row and Datos_Proyecto, then attaches change handlers so later edits
' set modificado. Saving writes the lists and the doc_loe3 row and clears the flags. It then
' builds an XML file from the current control values, and genera_rtf turns that file into an RTF
' through an XSLT stylesheet. Preview builds the same files without saving and opens them in a
' viewer, and closing the form saves automatically when something changed.
Imports System.IO
Imports OleDb
Imports funciones.Funciones
Imports Idiomas.IdiomasUtilidades


Partial Public Class Frm_doc_loe3
    Inherits formulario_resx.form_resx

#Region "declaracion de variables"
    ''' <summary>
    ''' Viewer opened by generar_rtf; it is kept so that a new preview can close the previous one
    ''' first.
    ''' </summary>
    Private form_visualizador As VisualizadorRTF.visualizadorRTF
    ''' <summary>
    ''' Project database connection, which the host must assign before the form loads: Load hands it
    ''' to every agent list, and every query and save in this form runs through it.
    ''' </summary>
    Public oConn_P As OleDbConnection
    ''' <summary>
    ''' Only passed on to the project-description dialog opened by Control_ir_a_01.
    ''' </summary>
    Public oConn_G As OleDbConnection
    ''' <summary>
    ''' Catalog connection, used to look up the RTF file name and folder for this form and language,
    ''' and passed to the project-description dialog.
    ''' </summary>
    Public oConn_Cat As OleDbConnection
    ''' <summary>
    ''' Root of every generated-file path; directorio is appended directly with no separator added,
    ''' then a separator and fichero follow.
    ''' </summary>
    Public ruta_proyecto As String
	''' <summary>
	''' Indexed 0 to 11 through Month - 1 in montar_xml; used for every language except
	''' idiomaToInt() = 1, which gets its own list there.
	''' </summary>
	Private meses() As String = {"Enero", "Febrero", "Marzo", "Abril", "Mayo", "Junio", _
	"Julio", "Agosto", "Septiembre", "Octubre", "Noviembre", "Diciembre"}


    ''' <summary>
    ''' Receives the error text returned by acceso_bd queries and updates; each call overwrites it
    ''' and this form never inspects it.
    ''' </summary>
    Friend error_txt As String
    ''' <summary>
    ''' Dirty flag: the change handlers and the agent lists' Evento_modificouse set it, grabar_datos
    ''' and grabar_estado clear it, and when it is True at closing the form saves itself.
    ''' </summary>
    Friend modificado As Boolean = False
    Friend bool_cambio As Boolean = False
    ''' <summary>
    ''' Base name of the generated .xml, .xslt and _gen.rtf files; it is looked up again from the
    ''' catalog before each generation.
    ''' </summary>
    Friend fichero As String
    ''' <summary>
    ''' Subfolder under ruta_proyecto that holds the generated files.
    ''' </summary>
    Friend directorio As String

    Public id_proyecto As Integer

    ''' <summary>
    ''' Raised with "doc_loe" after the document state is stored, so the host can refresh whatever
    ''' shows that state.
    ''' </summary>
    Public Event evento_estado(ByVal menu As String)

    ''' <summary>
    ''' Holds Panel1 and Panel2, assigned in Load; the navigation handlers rely on Load having run
    ''' first.
    ''' </summary>
    Private paneles(1) As Panel
    ''' <summary>
    ''' Zero-based index of the visible panel; the progress bar position is this value plus one.
    ''' </summary>
    Private panel_actual As Integer
    Private inicio As Boolean = True
    ''' <summary>
    ''' Shared data-access object: its conexion is reassigned before each use and cerrar_conexion is
    ''' called after loading and after saving.
    ''' </summary>
    Dim acceso_bd As New Acceso_datos.Acceso_datos
    ''' <summary>
    ''' Datos_Proyecto result; row 0 supplies the building description and the municipality for both
    ''' the form and the XML.
    ''' </summary>
    Private oData_set_general As DataSet
    ''' <summary>
    ''' doc_loe3 result; only row 0 is read, which matches grabar_datos keeping a single row.
    ''' </summary>
    Private oData_set_particular As DataSet

#End Region

    ''' <summary>
    ''' The closing and Control_ir_a_01 handlers are attached here by hand because they carry no
    ''' Handles clause.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitializeComponent()
        AddHandler Me.Closing, AddressOf Form_doc_loe6_Closing
        AddHandler Control_ir_a_01.Evento_click_co_rato, AddressOf Control_ir_a_01_Evento_click_co_rato
    End Sub

#Region "definicion eventos"

    ''' <summary>
    ''' Steps back one panel by hiding every panel and then showing the current one, so exactly one
    ''' is visible. On the first panel nothing moves, but the bar is still set to the current
    ''' position.
    ''' </summary>
    Private Sub LinkLabel_anterior_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel_anterior.LinkClicked
        If panel_actual > 0 Then
            panel_actual -= 1
            Dim k As Integer
            For k = 0 To paneles.Length - 1
                paneles(k).Visible = False
            Next

            paneles(panel_actual).Visible = True
        End If
        progressCaracteristicas.PosicionActual = panel_actual + 1

    End Sub

    ''' <summary>
    ''' Steps forward; with two panels it stops at index 1 and only re-sets the bar.
    ''' </summary>
    Private Sub LinkLabel_siguiente_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel_siguiente.LinkClicked
        If panel_actual < paneles.Length - 1 Then
            panel_actual += 1
            Dim k As Integer
            For k = 0 To paneles.Length - 1
                paneles(k).Visible = False
            Next

            paneles(panel_actual).Visible = True
        End If
        progressCaracteristicas.PosicionActual = panel_actual + 1
    End Sub

    ''' <summary>
    ''' Picks the panel from where the bar is clicked. Its width is split into
    ''' PasosTotales equal steps, and the click X is divided by that step width. With the designer
    ''' values, 809 / 2 = 404.5 rounds to 404, so a click at X = 500 gives 500 \ 404 = 1, the
    ''' second panel.
    ''' </summary>
    Private Sub progressCaracteristicas_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles progressCaracteristicas.MouseDown
        Dim x_inicio, ancho_barra, ancho_paso As Integer

        x_inicio = sender.location.x
        ancho_barra = sender.size.width

        ancho_paso = progressCaracteristicas.PasosTotales
        Dim pasos_tot, x As Double
        pasos_tot = Math.Round(ancho_barra / ancho_paso)
        x = e.X \ pasos_tot

        ' A click at the far right can give x equal to PasosTotales, and that click is ignored.
        ' With the designer values, X = 808 gives 808 \ 404 = 2, which is not below 2.
        If x < progressCaracteristicas.PasosTotales And x >= 0 Then
            panel_actual = x
            Dim k As Integer
            For k = 0 To paneles.Length - 1
                paneles(k).Visible = False
            Next

            paneles(panel_actual).Visible = True
        End If
        progressCaracteristicas.PosicionActual = panel_actual + 1
    End Sub

    ''' <summary>
    ''' The order matters. Each agent list gets its connection before its data is loaded, then
    ''' cargar_otros fills the other controls. Only after that does asigna_eventos attach change
    ''' handlers, so the values set during loading do not mark the form modified.
    ''' </summary>
    Private Sub Form_doc_loe3_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Control_lista_axentes_constructor.ConexionPrincipal = oConn_P
        Control_lista_axentes_director_de_obra.ConexionPrincipal = oConn_P
        Control_lista_axentes_director_ejec_obra.ConexionPrincipal = oConn_P
        Control_lista_axentes_ent_constructora.ConexionPrincipal = oConn_P
        Control_lista_axentes_ent_promotora.ConexionPrincipal = oConn_P
        Control_lista_axentes_cliente.ConexionPrincipal = oConn_P
        Control_lista_axentes_proyectista.ConexionPrincipal = oConn_P

        ' Every list uses the same key "Agentes_documentos_LOE" and the form name; on saving, each
        ' list is further keyed by its control's Name, so control and form names form part of the
        ' stored identity.
        Agentes.Clase_estructuras_axente.Cargar_datos_lista_axentes("Agentes_documentos_LOE", _
        Control_lista_axentes_constructor, Me.Name, oConn_P)
        Agentes.Clase_estructuras_axente.Cargar_datos_lista_axentes("Agentes_documentos_LOE", _
        Control_lista_axentes_director_de_obra, Me.Name, oConn_P)
        Agentes.Clase_estructuras_axente.Cargar_datos_lista_axentes("Agentes_documentos_LOE", _
        Control_lista_axentes_director_ejec_obra, Me.Name, oConn_P)

        Agentes.Clase_estructuras_axente.Cargar_datos_lista_axentes("Agentes_documentos_LOE", _
        Control_lista_axentes_ent_constructora, Me.Name, oConn_P)

        Agentes.Clase_estructuras_axente.Cargar_datos_lista_axentes("Agentes_documentos_LOE", _
    Control_lista_axentes_ent_promotora, Me.Name, oConn_P)

        Agentes.Clase_estructuras_axente.Cargar_datos_lista_axentes("Agentes_documentos_LOE", _
        Control_lista_axentes_cliente, Me.Name, oConn_P)

        Agentes.Clase_estructuras_axente.Cargar_datos_lista_axentes("Agentes_documentos_LOE", _
        Control_lista_axentes_proyectista, Me.Name, oConn_P)

        cargar_otros()

        ' Panel1 starts visible, which matches panel_actual's default of 0.
        paneles(0) = Panel1
        paneles(1) = Panel2

        paneles(0).Visible = True
        paneles(1).Visible = False
        ' Starts from the form's top-level controls; the recursion reaches controls nested inside
        ' plain Panels.
        asigna_eventos(Me.Controls)
    End Sub

#End Region

#Region "carga de datos"

    ''' <summary>
    ''' Fills the licence box and both date pickers from the single doc_loe3 row; with no row, the
    ''' designer values stay. It then reads Datos_Proyecto, which must have at least one row because
    ''' Rows(0) is read without a check, and keeps that dataset for montar_xml.
    ''' </summary>
    Private Sub cargar_otros()
        acceso_bd.conexion = oConn_P
        oData_set_particular = acceso_bd.ejecuta_consulta("SELECT * FROM doc_loe3", error_txt)
        ' The table name "tabla" is the name under which ejecuta_consulta returns its results
        ' throughout this form.
        If oData_set_particular.Tables("tabla").Rows.Count > 0 Then
            DateTimePicker1.Value = FixNull(oData_set_particular.Tables("tabla").Rows(0).Item("fecha_firma"))
            tb_licencia.Text = FixNull(oData_set_particular.Tables("tabla").Rows(0).Item("licencia_obra"))
            DateTimePicker2.Value = FixNull(oData_set_particular.Tables("tabla").Rows(0).Item("fecha_recepcion"))
        End If

        oData_set_general = acceso_bd.ejecuta_consulta("SELECT * FROM Datos_Proyecto", error_txt)

        ' An error while closing the connection is swallowed so that loading goes on.
        Try
            acceso_bd.cerrar_conexion()
        Catch ex As Exception
        End Try

        ' The description passes through FixNull and then PonCominhasNoFormulario before it is
        ' shown.
        txt_edificio.Text = PonCominhasNoFormulario( _
           FixNull(oData_set_general.Tables("tabla").Rows(0).Item("descripcion")))

    End Sub

#End Region

#Region "asignacion de eventos"

    ''' <summary>
    ''' Walks the control tree and hooks change events. Matching is on the exact type name, so
    ''' subclasses such as the custom rounded panel, and agent-list controls, get
    ''' no handler here. The agent lists report changes through Evento_modificouse instead.
    ''' </summary>
    Private Sub asigna_eventos(ByVal coleccion_controles As Control.ControlCollection)
        Dim k As Integer
        For k = 0 To coleccion_controles.Count - 1
            Select Case LCase(coleccion_controles.Item(k).GetType.ToString)
                Case "system.windows.forms.checkbox"
                    AddHandler CType(coleccion_controles.Item(k), CheckBox).CheckedChanged, AddressOf evento_ckmodificado
                Case "system.windows.forms.textbox"
                    AddHandler CType(coleccion_controles.Item(k), TextBox).TextChanged, AddressOf evento_tbmodificado
                Case "system.windows.forms.panel"
                    asigna_eventos(coleccion_controles.Item(k).Controls)
                ' Radio buttons match here but get no handler, so toggling one does not set
                ' modificado.
                Case "system.windows.forms.radiobutton"
                Case "system.windows.forms.datetimepicker"
                    AddHandler CType(coleccion_controles.Item(k), DateTimePicker).ValueChanged, AddressOf evento_ckmodificado
                Case "system.windows.forms.checkedlistbox"
                    AddHandler CType(coleccion_controles.Item(k), CheckedListBox).SelectedValueChanged, AddressOf ck_ListBox_modificado
            End Select

        Next
    End Sub

    ''' <summary>
    ''' This handler and the two below only set modificado. The new value is never compared with the
    ''' stored one, so changing a field and changing it back still counts as a change.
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

#End Region

    ''' <summary>
    ''' Saves the data, which also regenerates the document, then stores state 1; btn_finalizar
    ''' stores state 2 instead.
    ''' </summary>
    Private Sub btn_grabar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_grabar.Click
        grabar_datos()
        grabar_estado()
    End Sub

#Region "grabar datos"
    ''' <summary>
    ''' Saves all seven agent lists and the doc_loe3 row, clears every dirty flag, looks up the
    ''' output file name and folder, and regenerates the XML and the RTF. The files are built from
    ''' the control values, so they match what was just saved.
    ''' </summary>
    Private Sub grabar_datos()
        ' Each list is stored under "Agentes_documentos_LOE", keyed by the control's Name and
        ' Me.Name, with the control's current Elementos.
        Agentes.Clase_estructuras_axente.Gardar_datos_lista_axentes("Agentes_documentos_LOE", _
        Control_lista_axentes_constructor.Name, Me.Name, _
        Control_lista_axentes_constructor.Elementos, oConn_P)

        Agentes.Clase_estructuras_axente.Gardar_datos_lista_axentes("Agentes_documentos_LOE", _
        Control_lista_axentes_director_de_obra.Name, Me.Name, _
        Control_lista_axentes_director_de_obra.Elementos, oConn_P)

        Agentes.Clase_estructuras_axente.Gardar_datos_lista_axentes("Agentes_documentos_LOE", _
        Control_lista_axentes_director_ejec_obra.Name, Me.Name, _
        Control_lista_axentes_director_ejec_obra.Elementos, oConn_P)

        Agentes.Clase_estructuras_axente.Gardar_datos_lista_axentes("Agentes_documentos_LOE", _
        Control_lista_axentes_ent_constructora.Name, Me.Name, _
        Control_lista_axentes_ent_constructora.Elementos, oConn_P)

        Agentes.Clase_estructuras_axente.Gardar_datos_lista_axentes("Agentes_documentos_LOE", _
         Control_lista_axentes_ent_promotora.Name, Me.Name, _
         Control_lista_axentes_ent_promotora.Elementos, oConn_P)

        Agentes.Clase_estructuras_axente.Gardar_datos_lista_axentes("Agentes_documentos_LOE", _
      Control_lista_axentes_cliente.Name, Me.Name, _
      Control_lista_axentes_cliente.Elementos, oConn_P)

        Agentes.Clase_estructuras_axente.Gardar_datos_lista_axentes("Agentes_documentos_LOE", _
       Control_lista_axentes_proyectista.Name, Me.Name, _
       Control_lista_axentes_proyectista.Elementos, oConn_P)


        ' doc_loe3 is kept at one row by deleting every row and then inserting one. If the insert
        ' fails after the delete, the table stays empty and the only trace is the text in
        ' error_txt.
        acceso_bd.conexion = oConn_P
        error_txt = acceso_bd.ejecuta_actualizacion("DELETE FROM  doc_loe3")
        ' Dates are written as ToShortDateString text, so their format follows the current
        ' culture. Apostrophes in the licence are doubled to keep the SQL literal closed, e.g. a'b
        ' is written as 'a''b'.
        Dim str_sql As String = "INSERT INTO doc_loe3 (fecha_firma,licencia_obra,fecha_recepcion) VALUES" + _
         " ('" + DateTimePicker1.Value.ToShortDateString + "', '" + tb_licencia.Text.Replace("'", "''") + "', '" + DateTimePicker2.Value.ToShortDateString + "')"

        error_txt = acceso_bd.ejecuta_actualizacion(str_sql)

        Try
            acceso_bd.cerrar_conexion()
        Catch ex As Exception

        End Try

        ' Clears this form's flag and each list's Modificado, so a later close does not save again
        ' unless something changes.
        modificado = False
        For Each lista As Agentes.Control_lista_axentes In {Control_lista_axentes_cliente, Control_lista_axentes_ent_promotora, Control_lista_axentes_constructor, Control_lista_axentes_ent_constructora, Control_lista_axentes_proyectista, Control_lista_axentes_director_de_obra, Control_lista_axentes_director_ejec_obra} : lista.Modificado = False : Next
        ' The file name and folder come from the catalog for this form's Id_Form and current
        ' language, in the "documentos" group; montar_xml and genera_rtf read both fields.
        fichero = funciones.Funciones.get_fichero_rtf(Me.Id_Form, idiomaToInt, oConn_Cat, "documentos")
        directorio = funciones.Funciones.get_directorio_rtf(Me.Id_Form, idiomaToInt, oConn_Cat, "documentos")

        ' The XML must be written before genera_rtf, which loads it.
        montar_xml()
        genera_rtf()

    End Sub

#End Region

    ''' <summary>
    ''' Close raises Closing, so Form_doc_loe6_Closing saves first if modificado is set.
    ''' </summary>
    Private Sub lb_cierra_form_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb_cierra_form.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Preview without saving: montar_xml reads the controls directly, so the preview shows edits
    ''' that are not yet stored.
    ''' </summary>
    Private Sub btn_visualizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_visualizar.Click
        fichero = funciones.Funciones.get_fichero_rtf(Me.Id_Form, idiomaToInt, oConn_Cat, "documentos")
        directorio = funciones.Funciones.get_directorio_rtf(Me.Id_Form, idiomaToInt, oConn_Cat, "documentos")
        generar_rtf(fichero, directorio)
    End Sub

#Region "Generar rtf/xml"
    ''' <summary>
    ''' Builds the XML report by string concatenation and writes it to ruta_proyecto + directorio +
    ''' separator + fichero + ".xml". Agent names and text values are escaped one by one with
    ''' pasar_texto_a_texto_xml, and the whole string is processed once more at the end. The project
    ''' values come from oData_set_general, so that dataset must already be loaded.
    ''' </summary>
    Private Sub montar_xml()
        Dim sw As StreamWriter
        ' Append is False, so any existing file is replaced; the writer uses UTF-8 to match the
        ' declaration below.
        sw = New StreamWriter(ruta_proyecto + directorio + System.IO.Path.DirectorySeparatorChar + fichero + ".xml", False, System.Text.Encoding.UTF8)

        Dim lista As String

        lista = "<?xml version=""1.0"" encoding=""UTF-8"" ?>"
        ' The processing instruction names a fixed stylesheet, while genera_rtf applies its own
        ' fichero.xslt whatever this line says.
        lista += "<?xml-stylesheet href=""24-NBE_CT-79KG.xslt"" type=""text/xsl""?><informe>"

        Dim count, i, count2, i2, k, k2, cx, jx, _
        cr, jr, kr, k2r, nr, ir, _
        cr_1, cr_2, cr_3 As Integer

        ' Join rule used by every list below: each agent gives nombre + " " + apellidos. Every
        ' entry before the last two ends with ", ", the second-to-last is followed by the text of
        ' mostrar_mensaje("conjuncion_Y", False), and the last gets nothing. Three agents A, B, C
        ' give "A, B" + conjunction + "C", and one agent gives "A". A list whose Elementos is
        ' Nothing leaves the element empty.
        lista += "<constructor>"
        If Not Control_lista_axentes_constructor.Elementos Is Nothing Then
            count = Control_lista_axentes_constructor.Elementos.Length()
            For i = 0 To count - 1
                If count = 1 Then
                    lista += funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_constructor.Elementos(i).axente.nombre) + " " + _
                    funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_constructor.Elementos(i).axente.apellidos)
                Else
                    If i = count - 1 Then ' si es el último
                        lista += funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_constructor.Elementos(i).axente.nombre) + " " + _
                        funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_constructor.Elementos(i).axente.apellidos)
                    ElseIf i = count - 2 Then ' si es el penultimo
                        lista += funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_constructor.Elementos(i).axente.nombre) + " " + _
                            funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_constructor.Elementos(i).axente.apellidos) + mostrar_mensaje("conjuncion_Y", False)
                    Else
                        lista += funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_constructor.Elementos(i).axente.nombre) + " " + _
                            funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_constructor.Elementos(i).axente.apellidos) + ", "
                    End If
                End If
            Next
        End If
        lista += "</constructor>"
        ' The constructor list is written a second time under another tag, with the same text.
        lista += "<nombre_constructor>"
        If Not Control_lista_axentes_constructor.Elementos Is Nothing Then
            count2 = Control_lista_axentes_constructor.Elementos.Length()
            For i2 = 0 To count2 - 1
                If count2 = 1 Then
                    lista += funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_constructor.Elementos(i2).axente.nombre) + " " + _
                    funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_constructor.Elementos(i2).axente.apellidos)
                Else
                    If i2 = count2 - 1 Then ' si es el último
                        lista += funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_constructor.Elementos(i2).axente.nombre) + " " + _
                        funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_constructor.Elementos(i2).axente.apellidos)
                    ElseIf i2 = count2 - 2 Then ' si es el penultimo
                        lista += funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_constructor.Elementos(i2).axente.nombre) + " " + _
                            funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_constructor.Elementos(i2).axente.apellidos) + mostrar_mensaje("conjuncion_Y", False)
                    Else
                        lista += funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_constructor.Elementos(i2).axente.nombre) + " " + _
                            funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_constructor.Elementos(i2).axente.apellidos) + ", "
                    End If
                End If
            Next
        End If
        lista += "</nombre_constructor>"

        ' promotor is filled from the client list; the ent_promotora list goes to
        ' entidad_promotora further down.
        lista += "<promotor>"
        If Not Control_lista_axentes_cliente.Elementos Is Nothing Then
            k = Control_lista_axentes_cliente.Elementos.Length()
            For k2 = 0 To k - 1
                If (k = 1) Then
                    lista += funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_cliente.Elementos(k2).axente.nombre) + " " + _
                    funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_cliente.Elementos(k2).axente.apellidos)
                Else
                    If (k2 = k - 1) Then
                        lista += funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_cliente.Elementos(k2).axente.nombre) + " " + _
                        funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_cliente.Elementos(k2).axente.apellidos)
                    ElseIf (k2 = k - 2) Then
                        lista += funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_cliente.Elementos(k2).axente.nombre) + " " + _
                        funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_cliente.Elementos(k2).axente.apellidos) + mostrar_mensaje("conjuncion_Y", False)
                    Else
                        lista += funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_cliente.Elementos(k2).axente.nombre) + " " + _
                        funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_cliente.Elementos(k2).axente.apellidos) + ", "
                    End If
                End If
            Next
        End If
        lista += "</promotor>"

        ' This local array hides the field of the same name. Language 1 uses the names listed here
        ' and any other language uses the field. Month is 1-based, so month 12 reads index 11.
        Dim meses() As String = If(idiomaToInt() = 1, New String() {"Xaneiro", "Febreiro", "Marzo", "Abril", "Maio", "Xuño", "Xullo", "Agosto", "Setembro", "Outubro", "Novembro", "Decembro"}, Me.meses)
        ' The municipality comes from row 0 of Datos_Proyecto as loaded at Load or refreshed by
        ' Control_ir_a_01. The text takes the form "municipality, a D de month de YYYY", with the
        ' day written without a leading zero.
        lista += "<fecha_lugar>" + funciones.clase_xml.pasar_texto_a_texto_xml(oData_set_general.Tables(0).Rows(0).Item("municipio").ToString) + _
            ", a " + DateTimePicker1.Value.Day().ToString() + " de " + meses(DateTimePicker1.Value.Month() - 1) + " de " + _
            DateTimePicker1.Value.Year.ToString() + "</fecha_lugar>"

        ' The receipt date uses the same day-month-year wording, without the place.
        lista += "<fecha_recepcion>" + DateTimePicker2.Value.Day().ToString() + " de " + meses(DateTimePicker2.Value.Month() - 1) + " de " + _
            DateTimePicker2.Value.Year.ToString + "</fecha_recepcion>"

        lista += "<licencia>" + funciones.clase_xml.pasar_texto_a_texto_xml(tb_licencia.Text) + "</licencia>"

        ' The designer list follows the same join rule.
        lista += "<proyectista>"
        If Not Control_lista_axentes_proyectista.Elementos Is Nothing Then
            cx = Control_lista_axentes_proyectista.Elementos.Length()
            For jx = 0 To cx - 1
                If (cx = 1) Then
                    lista += funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_proyectista.Elementos(jx).axente.nombre) + _
                    " " + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_proyectista.Elementos(jx).axente.apellidos)
                Else
                    If (jx = cx - 1) Then
                        lista += funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_proyectista.Elementos(jx).axente.nombre) + _
                        " " + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_proyectista.Elementos(jx).axente.apellidos)
                    ElseIf (jx = cx - 2) Then
                        lista += funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_proyectista.Elementos(jx).axente.nombre) + _
                             " " + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_proyectista.Elementos(jx).axente.apellidos) + mostrar_mensaje("conjuncion_Y", False)
                    Else
                        lista += funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_proyectista.Elementos(jx).axente.nombre) + _
                            " " + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_proyectista.Elementos(jx).axente.apellidos) + ", "
                    End If
                End If
            Next
        End If

        lista += "</proyectista>"

        ' The works director list follows the same join rule.
        lista += "<director_obra>"
        If Not Control_lista_axentes_director_de_obra.Elementos Is Nothing Then
            cr = Control_lista_axentes_director_de_obra.Elementos.Length()
            For jr = 0 To cr - 1
                If (cr = 1) Then
                    lista += funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_de_obra.Elementos(jr).axente.nombre) + _
                    " " + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_de_obra.Elementos(jr).axente.apellidos)
                Else
                    If (jr = cr - 1) Then
                        lista += funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_de_obra.Elementos(jr).axente.nombre) + _
                        " " + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_de_obra.Elementos(jr).axente.apellidos)
                    ElseIf (jr = cr - 2) Then
                        lista += funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_de_obra.Elementos(jr).axente.nombre) + _
                        " " + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_de_obra.Elementos(jr).axente.apellidos) + mostrar_mensaje("conjuncion_Y", False)
                    Else
                        lista += funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_de_obra.Elementos(jr).axente.nombre) + _
                        " " + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_de_obra.Elementos(jr).axente.apellidos) + ", "
                    End If
                End If
            Next
        End If

        lista += "</director_obra>"

        ' jr is reused as the loop variable, and cr_1 holds this list's count.
        lista += "<director_ejec_obra>"
        If Not Control_lista_axentes_director_ejec_obra.Elementos Is Nothing Then
            cr_1 = Control_lista_axentes_director_ejec_obra.Elementos.Length()
            For jr = 0 To cr_1 - 1
                If (cr_1 = 1) Then
                    lista += funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_ejec_obra.Elementos(jr).axente.nombre) + _
                    " " + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_ejec_obra.Elementos(jr).axente.apellidos)
                Else
                    If (jr = cr_1 - 1) Then
                        lista += funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_ejec_obra.Elementos(jr).axente.nombre) + _
                        " " + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_ejec_obra.Elementos(jr).axente.apellidos)
                    ElseIf (jr = cr_1 - 2) Then
                        lista += funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_ejec_obra.Elementos(jr).axente.nombre) + _
                        " " + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_ejec_obra.Elementos(jr).axente.apellidos) + mostrar_mensaje("conjuncion_Y", False)
                    Else
                        lista += funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_ejec_obra.Elementos(jr).axente.nombre) + _
                        " " + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_ejec_obra.Elementos(jr).axente.apellidos) + ", "
                    End If
                End If
            Next
        End If

        lista += "</director_ejec_obra>"

        ' The building description is taken from the dataset, not from txt_edificio.
        lista += "<edificio>" + funciones.clase_xml.pasar_texto_a_texto_xml(oData_set_general.Tables(0).Rows(0).Item("descripcion").ToString) + "</edificio>"

        lista += "<titulacion_dir_obra>"

        ' The qualifications are written only when at least one director has a non-empty
        ' titulacion. When that holds, every entry takes part in the join, empty ones included, so
        ' two directors where only the second has a qualification X give the conjunction followed
        ' by X.
        If Not Control_lista_axentes_director_de_obra.Elementos Is Nothing AndAlso Array.Exists(Control_lista_axentes_director_de_obra.Elementos, Function(elemento) elemento.axente.titulacion <> "") Then
            cr_2 = Control_lista_axentes_director_de_obra.Elementos.Length()
            For jr = 0 To cr_2 - 1
                If (cr_2 = 1) Then
                    lista += funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_de_obra.Elementos(jr).axente.titulacion)
                Else
                    If (jr = cr_2 - 1) Then
                        lista += funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_de_obra.Elementos(jr).axente.titulacion)
                    ElseIf (jr = cr_2 - 2) Then
                        lista += funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_de_obra.Elementos(jr).axente.titulacion) + mostrar_mensaje("conjuncion_Y", False)
                    Else
                        lista += funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_de_obra.Elementos(jr).axente.titulacion) + ", "
                    End If
                End If
            Next
        End If

        lista += "</titulacion_dir_obra>"

        lista += "<titulacion_dir_ejec_obra>"

        ' Same rule as above, for the execution director list.
        If Not Control_lista_axentes_director_ejec_obra.Elementos Is Nothing AndAlso Array.Exists(Control_lista_axentes_director_ejec_obra.Elementos, Function(elemento) elemento.axente.titulacion <> "") Then
            cr_3 = Control_lista_axentes_director_ejec_obra.Elementos.Length()
            For jr = 0 To cr_3 - 1
                If (cr_3 = 1) Then
                    lista += funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_ejec_obra.Elementos(jr).axente.titulacion)
                Else
                    If (jr = cr_3 - 1) Then
                        lista += funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_ejec_obra.Elementos(jr).axente.titulacion)
                    ElseIf (jr = cr_3 - 2) Then
                        lista += funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_ejec_obra.Elementos(jr).axente.titulacion) + mostrar_mensaje("conjuncion_Y", False)
                    Else
                        lista += funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_director_ejec_obra.Elementos(jr).axente.titulacion) + ", "
                    End If
                End If
            Next
        End If
        lista += "</titulacion_dir_ejec_obra>"

        ' The promoting entity list follows the same join rule.
        lista += "<entidad_promotora>"
        If Not Control_lista_axentes_ent_promotora.Elementos Is Nothing Then
            kr = Control_lista_axentes_ent_promotora.Elementos.Length()
            For k2r = 0 To kr - 1
                If (kr = 1) Then
                    lista += funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_ent_promotora.Elementos(k2r).axente.nombre) + " " + _
                   funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_ent_promotora.Elementos(k2r).axente.apellidos)
                Else
                    If (k2r = kr - 1) Then
                        lista += funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_ent_promotora.Elementos(k2r).axente.nombre) + " " + _
                        funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_ent_promotora.Elementos(k2r).axente.apellidos)
                    ElseIf (k2r = kr - 2) Then
                        lista += funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_ent_promotora.Elementos(k2r).axente.nombre) + " " + _
                        funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_ent_promotora.Elementos(k2r).axente.apellidos) + mostrar_mensaje("conjuncion_Y", False)
                    Else
                        lista += funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_ent_promotora.Elementos(k2r).axente.nombre) + " " + _
                        funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_ent_promotora.Elementos(k2r).axente.apellidos) + ", "
                    End If
                End If
            Next
        End If
        lista += "</entidad_promotora>"

        ' The constructing entity list follows the same join rule.
        lista += "<entidad_constructora>"

        If Not Control_lista_axentes_ent_constructora.Elementos Is Nothing Then
            nr = Control_lista_axentes_ent_constructora.Elementos.Length()
            For ir = 0 To nr - 1
                If (nr = 1) Then
                    lista += funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_ent_constructora.Elementos(ir).axente.nombre) + _
                    " " + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_ent_constructora.Elementos(ir).axente.apellidos)
                Else
                    If (ir = nr - 1) Then
                        lista += funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_ent_constructora.Elementos(ir).axente.nombre) + _
                        " " + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_ent_constructora.Elementos(ir).axente.apellidos)
                    ElseIf (ir = nr - 2) Then
                        lista += funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_ent_constructora.Elementos(ir).axente.nombre) + _
                        " " + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_ent_constructora.Elementos(ir).axente.apellidos) + mostrar_mensaje("conjuncion_Y", False)
                    Else
                        lista += funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_ent_constructora.Elementos(ir).axente.nombre) + _
                        " " + funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_ent_constructora.Elementos(ir).axente.apellidos) + ", "
                    End If
                End If
            Next
        End If
        lista += "</entidad_constructora>"

        ' This runs on the whole string, tags included, after each value has already been escaped.
        lista = pasar_texto_a_texto_xml_rtf_acentos(lista)

        ' The closing tag is written separately, and Close flushes the file.
        sw.WriteLine(lista)
        sw.WriteLine("</informe>")
        sw.Close()
    End Sub

    ''' <summary>
    ''' Runs gen_xslt, loads the XML written by montar_xml, and applies fichero.xslt from the same
    ''' folder to produce fichero_gen.rtf, which Quitar_marcas_en_RTF then processes in place.
    ''' Errors are shown in message boxes and not rethrown, so callers go on regardless.
    ''' </summary>
    Private Sub genera_rtf()
        Dim dir_actual As String = System.IO.Directory.GetCurrentDirectory.ToString
        Dim objetof As New funciones.funciones
        ' gen_xslt runs before the stylesheet fichero.xslt is loaded below from the same folder.
        objetof.gen_xslt(fichero + ".rtf", directorio, fichero, ruta_proyecto, dir_actual)

        Dim XMLD As New System.Xml.XmlDocument
        ' With XmlResolver set to Nothing, loading the document does not resolve external
        ' references.
        XMLD.XmlResolver = Nothing

        dir_actual = System.IO.Directory.GetCurrentDirectory.ToString

        ' A load error is only reported, and the method goes on to the transform step.
        Try
            XMLD.Load(ruta_proyecto + directorio + System.IO.Path.DirectorySeparatorChar + fichero + ".xml")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try

        Dim XSLTr As System.Xml.Xsl.XslTransform = New System.Xml.Xsl.XslTransform

        Try
            ' The RTF output is written with Encoding.Default, the system's ANSI code page, not
            ' the UTF-8 used for the XML.
            Dim fich_res As New System.Xml.XmlTextWriter(ruta_proyecto + directorio + System.IO.Path.DirectorySeparatorChar + fichero + "_gen.rtf", System.Text.Encoding.Default)
            Dim MiXSLT As New System.Xml.Xsl.XslTransform
            MiXSLT.Load(ruta_proyecto + directorio + System.IO.Path.DirectorySeparatorChar + fichero + ".xslt")
            ' The transform runs with no stylesheet arguments and no resolver.
            MiXSLT.Transform(XMLD, Nothing, fich_res, Nothing)
            fich_res.Close()
            ' The generated RTF is rewritten in place; the viewer in generar_rtf opens this
            ' processed file.
            Global.funciones.funciones.Quitar_marcas_en_RTF(ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & "_gen.rtf")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
#End Region

#Region "Funciones"
    ''' <summary>
    ''' Stores state 1 for this form and language, then raises evento_estado so the host sees the
    ''' new state.
    ''' </summary>
    Private Sub grabar_estado()
        modificado = False
        funciones.Funciones.grabar_estado(Me.Id_Form, idiomaToInt, 1, oConn_P)
        RaiseEvent evento_estado("doc_loe")
    End Sub

    ''' <summary>
    ''' Same as grabar_estado but stores state 2, used by btn_finalizar.
    ''' </summary>
    Private Sub grabar_estado_finalizar()
        modificado = False
        funciones.Funciones.grabar_estado(Me.Id_Form, idiomaToInt, 2, oConn_P)
        RaiseEvent evento_estado("doc_loe")
    End Sub


#End Region

    ''' <summary>
    ''' Saves exactly as btn_grabar does, then marks the document with state 2.
    ''' </summary>
    Private Sub btn_finalizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_finalizar.Click
        grabar_datos()
        grabar_estado_finalizar()
    End Sub

    ''' <summary>
    ''' A single handler serves all seven agent lists; any change in a list marks the form modified.
    ''' </summary>
    Private Sub Control_lista_axentes_Evento_modificouse(ByVal c As Agentes.Control_lista_axentes) Handles Control_lista_axentes_cliente.Evento_modificouse, _
    Control_lista_axentes_ent_promotora.Evento_modificouse, Control_lista_axentes_constructor.Evento_modificouse, _
    Control_lista_axentes_ent_constructora.Evento_modificouse, Control_lista_axentes_proyectista.Evento_modificouse, _
    Control_lista_axentes_director_de_obra.Evento_modificouse, Control_lista_axentes_director_ejec_obra.Evento_modificouse
        modificado = True
    End Sub


    ''' <summary>
    ''' Sets fichero and directorio from the arguments because montar_xml and genera_rtf read those
    ''' fields. It then regenerates both files and opens the resulting _gen.rtf in a new viewer.
    ''' </summary>
    Private Sub generar_rtf(ByVal fich As String, ByVal dir As String)
        fichero = fich
        directorio = dir
        montar_xml()
        genera_rtf()
        ' The previous viewer is closed so that this form keeps only one open.
        If Not form_visualizador Is Nothing Then
            form_visualizador.Close()
        End If
        form_visualizador = New VisualizadorRTF.visualizadorRTF
        form_visualizador.fichero = ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & "_gen.rtf"
        ' The viewer becomes an MDI child of this form's parent and is placed at this form's
        ' position.
        form_visualizador.MdiParent = Me.ParentForm
        form_visualizador.Left = Me.Left
        form_visualizador.Top = Me.Top
        form_visualizador.Show()
    End Sub

    ''' <summary>
    ''' Saves only when modificado is set, and stores state 1, never state 2. The close is never
    ''' cancelled, even if saving reports an error.
    ''' </summary>
    Private Sub Form_doc_loe6_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
        If modificado Then
            grabar_datos()
            grabar_estado()
        End If
    End Sub

    ''' <summary>
    ''' Opens the project-description dialog. On OK it reloads Datos_Proyecto, so txt_edificio and
    ''' the next generated XML use the new description and municipality; any other result leaves
    ''' everything unchanged.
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
