' Edits and generates a certificate for the end of a major building work. It keeps five
' single-agent lists, two dates and a delegation text, spread over two panels. On load it fills
' the agent lists, reads the one saved row of tortafen_final_obra_mayor and the Datos_Proyecto
' rows, then shows the first panel; the links and the progress bar switch between the panels.
' Saving warns about missing agents, stores the agents, replaces the table row and rebuilds the
' document in two steps: montar_xml writes an XML file, and genera_rtf turns it into a _gen.rtf
' through an XSLT, which may then be shown in a viewer. Change handlers set modificado, and
' closing the form saves again while that flag is set; each save also records a status number and
' raises evento_estado.
Imports forms_comunes
Imports Idiomas.IdiomasUtilidades
Imports System
Imports OleDb
Imports Agentes.Clase_estructuras_axente
Imports funciones.funciones

Public Class frm_final_direcc_obra_mayor
    Inherits formulario_resx.form_resx

    ''' <summary>
    ''' Main connection, used for the agent lists, the certificate table and the status record.
    ''' Callers must set it before the form loads, because Load passes it to every list.
    ''' </summary>
    Public oConn_P As OleDbConnection
    Public oConn_G As OleDbConnection
    ''' <summary>
    ''' Used only to look up the template file name and directory for this form and language.
    ''' </summary>
    Public oConn_Cat As OleDbConnection
    ''' <summary>
    ''' Concatenated directly with directorio with no separator between them, so the separator has
    ''' to come from one of the two values.
    ''' </summary>
    Public ruta_proyecto As String
    ''' <summary>
    ''' Receives the error text returned by acceso_bd queries; a non-empty value after saving shows
    ''' a message and stops before regeneration.
    ''' </summary>
    Friend error_txt As String
    ''' <summary>
    ''' Set by every change handler, cleared only after a successful grabar_datos, and checked on
    ''' closing to trigger an automatic save.
    ''' </summary>
    Friend modificado As Boolean = False
    Friend bool_cambio As Boolean = False
    ''' <summary>
    ''' Base name of the .xml, .xslt and _gen.rtf files; montar_xml and genera_rtf build paths from
    ''' it, so it must be set before either runs.
    ''' </summary>
    Friend fichero As String
    Friend directorio As String
    Public id_proyecto As Integer
    Dim array_texbox As controles.Control_fact_honor()
    ''' <summary>
    ''' Two slots, indices 0 and 1, filled in Load; the navigation handlers index it with
    ''' panel_actual.
    ''' </summary>
    Dim paneles(1) As Panel
    ''' <summary>
    ''' Zero-based index of the visible panel. The progress bar counts from one, hence every "+ 1"
    ''' when it is updated.
    ''' </summary>
    Dim panel_actual As Integer
    Dim inicio As Boolean = True
    ''' <summary>
    ''' One data-access object shared by loading and saving; its conexion is reassigned before each
    ''' use and closed afterwards.
    ''' </summary>
    Dim acceso_bd As New Acceso_datos.Acceso_datos
    ''' <summary>
    ''' Datos_Proyecto rows read once at load; montar_xml takes the description, address and
    ''' municipality from the first row.
    ''' </summary>
    Dim oData_set_general As DataSet
    Dim oData_set_particular As DataSet
    ''' <summary>
    ''' Indexed by Month - 1. montar_xml replaces the array when idiomaToInt() returns 1, and the
    ''' replacement stays for the rest of the form's life.
    ''' </summary>
    Dim meses() As String = {"Enero", "Febrero", "Marzo", "Abril", "Mayo", "Junio", "Julio", "Agosto", "Septiembre", "Octubre", "Noviembre", "Diciembre"}

    ''' <summary>
    ''' At most one viewer is kept; generar_rtf closes the previous one before opening a new one.
    ''' </summary>
    Dim form_visualizador As VisualizadorRTF.visualizadorRTF
    ''' <summary>
    ''' Raised with "doc" after each status write.
    ''' </summary>
    Public Event evento_estado(ByVal menu As String)

    Public Sub New()
        MyBase.New()

        'El Diseñador de Windows Forms requiere esta llamada.
        InitializeComponent()

        'Agregar cualquier inicialización después de la llamada a InitializeComponent()
        AddHandler MyBase.Closing, AddressOf frm_final_direcc_obra_Closing
    End Sub

    ''' <summary>
    ''' Steps back one panel unless already on the first. It hides every panel and then shows the
    ''' current one, so exactly one stays visible. The bar is resynced even when nothing moves.
    ''' </summary>
    Private Sub LinkLabel_anterior_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel_anterior.LinkClicked
        If panel_actual > 0 Then
            panel_actual = panel_actual - 1
            Dim i As Integer
            For i = 0 To paneles.Length - 1
                paneles(i).Visible = False
            Next
            paneles(panel_actual).Visible = True
        End If
        progressCaracteristicas.PosicionActual = panel_actual + 1

    End Sub

    ''' <summary>
    ''' Mirrors the back link; with two panels the upper bound is index 1.
    ''' </summary>
    Private Sub LinkLabel_siguiente_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel_siguiente.LinkClicked
        If panel_actual < paneles.Length - 1 Then
            panel_actual = panel_actual + 1
            Dim i As Integer
            For i = 0 To paneles.Length - 1
                paneles(i).Visible = False
            Next
            paneles(panel_actual).Visible = True
        End If
        progressCaracteristicas.PosicionActual = panel_actual + 1
    End Sub


    Private Sub progressCaracteristicas_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles progressCaracteristicas.MouseDown
        Dim ppos As Integer = sender.location.x
        Dim ptam As Integer = sender.size.width
        Dim tam_zona As Integer = progressCaracteristicas.PasosTotales
        Dim prop_progress As Double
        Dim val As Double
        val = ptam / tam_zona
        val = Math.Round(val)
        ' The bar's width divided by the step count and rounded gives the width of one step, and
        ' e.X divided by that gives the zero-based step. With width 809 and two steps,
        ' 809 / 2 = 404.5 rounds to 404, so a click at X = 500 gives step 1, the second panel.
        prop_progress = e.X \ val
        ' Steps outside the bar are ignored, apart from resyncing it. With width 809, a click at X
        ' = 808 gives 808 \ 404 = 2, which fails the "< 2" test, so the panel stays the same.
        If prop_progress < progressCaracteristicas.PasosTotales And prop_progress >= 0 Then

            panel_actual = prop_progress
            Dim i As Integer
            For i = 0 To paneles.Length - 1
                paneles(i).Visible = False
            Next
            paneles(panel_actual).Visible = True

        End If
        progressCaracteristicas.PosicionActual = panel_actual + 1
    End Sub

    Private Sub frm_final_direcc_obra_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Control_lista_axentes_arquitecto_tecnico.ConexionPrincipal = Me.oConn_P
        Control_lista_axentes_arquitecto_autor.ConexionPrincipal = Me.oConn_P
        Control_lista_axentes_arquitecto.ConexionPrincipal = Me.oConn_P
        Control_lista_axentes_cliente.ConexionPrincipal = Me.oConn_P
        Control_lista_axentes_constructor.ConexionPrincipal = Me.oConn_P

        ' Each list accepts at most one agent. That is why the loops in montar_xml, which keep the
        ' last element, return the only element.
        Control_lista_axentes_arquitecto_tecnico.Numero_maximo_de_elementos = 1
        Control_lista_axentes_arquitecto_autor.Numero_maximo_de_elementos = 1
        Control_lista_axentes_arquitecto.Numero_maximo_de_elementos = 1
        Control_lista_axentes_cliente.Numero_maximo_de_elementos = 1
        Control_lista_axentes_constructor.Numero_maximo_de_elementos = 1

        Agentes.Clase_estructuras_axente.Cargar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_arquitecto_tecnico, Me.Name, oConn_P)
        Agentes.Clase_estructuras_axente.Cargar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_arquitecto_autor, Me.Name, oConn_P)
        Agentes.Clase_estructuras_axente.Cargar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_arquitecto, Me.Name, oConn_P)
        Agentes.Clase_estructuras_axente.Cargar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_cliente, Me.Name, oConn_P)
        Agentes.Clase_estructuras_axente.Cargar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_constructor, Me.Name, oConn_P)

        ' The pickers and combo are filled before asigna_eventos and the combo handler are
        ' attached, so loading saved values does not mark the form as modified.
        cargar_otros()

        paneles(0) = Panel1
        paneles(1) = Panel2

        paneles(0).Visible = True
        paneles(1).Visible = False
        ' Only exact CheckBox, TextBox and DateTimePicker types get change handlers, and only Panel
        ' children are walked. The delegation combo and the agent lists set modificado through
        ' their own handlers.
        asigna_eventos(Me.Controls)
        AddHandler cb_delegacion.SelectedIndexChanged, AddressOf cb_delegacion_SelectedIndexChanged
    End Sub

    Private Sub cargar_otros()
        acceso_bd.conexion = oConn_P
        ' Only the first row is read. With an empty table the pickers keep their default values
        ' and the combo stays blank.
        oData_set_particular = acceso_bd.ejecuta_consulta("SELECT * FROM tortafen_final_obra_mayor", error_txt)
        If oData_set_particular.Tables("tabla").Rows.Count > 0 Then
            DateTimePicker1.Value = CDate(FixNull(oData_set_particular.Tables("tabla").Rows(0).Item("fecha")))
            DateTimePicker2.Value = CDate(FixNull(oData_set_particular.Tables("tabla").Rows(0).Item("fecha_final_obra")))
            cb_delegacion.Text = FixNull(oData_set_particular.Tables("tabla").Rows(0).Item("delegacion"))
        End If

        oData_set_general = acceso_bd.ejecuta_consulta("SELECT * FROM Datos_Proyecto", error_txt)

        ' Errors while closing the connection are swallowed so loading can continue.
        Try
            acceso_bd.cerrar_conexion()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub asigna_eventos(ByVal coleccion_controles As Control.ControlCollection)
        Dim i As Integer

        Dim c As CheckBox
        Dim t As TextBox
        Dim clase As String
        For i = 0 To coleccion_controles.Count - 1
            clase = LCase(coleccion_controles(i).GetType.ToString)
            If clase = "system.windows.forms.checkbox" Then
                c = coleccion_controles(i)
                AddHandler c.CheckedChanged, AddressOf evento_ckmodificado
            ElseIf clase = "system.windows.forms.textbox" Then
                t = coleccion_controles(i)
                AddHandler t.TextChanged, AddressOf evento_tbmodificado
            ElseIf clase = "system.windows.forms.panel" Then
                asigna_eventos(coleccion_controles(i).Controls)
            ElseIf clase = "system.windows.forms.datetimepicker" Then
                ' Date changes use the same flag-only handler as check boxes.
                AddHandler CType(coleccion_controles(i), DateTimePicker).ValueChanged, AddressOf evento_ckmodificado
            ElseIf clase = "system.windows.forms.radiobutton" Then

            End If


        Next
    End Sub

    Private Sub evento_ckmodificado(ByVal sender As Object, ByVal e As System.EventArgs)
        modificado = True
    End Sub

    Private Sub evento_tbmodificado(ByVal sender As Object, ByVal e As System.EventArgs)
        modificado = True
    End Sub


    Private Sub lb_cierra_form_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb_cierra_form.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The agent check only shows a warning and does not stop the save. The status is then written
    ''' with code 1.
    ''' </summary>
    Private Sub btn_grabar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_grabar.Click
        comprobar_as_listas_de_axentes()
        grabar_datos()
        grabar_estado()
    End Sub

    Private Sub grabar_datos()
        ' Each list is stored under its control name and this form's name; Load reads it back with
        ' the same keys.
        Agentes.Clase_estructuras_axente.Gardar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_arquitecto_tecnico.Name, Me.Name, Control_lista_axentes_arquitecto_tecnico.Elementos, oConn_P)
        Agentes.Clase_estructuras_axente.Gardar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_arquitecto_autor.Name, Me.Name, Control_lista_axentes_arquitecto_autor.Elementos, oConn_P)
        Agentes.Clase_estructuras_axente.Gardar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_arquitecto.Name, Me.Name, Control_lista_axentes_arquitecto.Elementos, oConn_P)
        Agentes.Clase_estructuras_axente.Gardar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_cliente.Name, Me.Name, Control_lista_axentes_cliente.Elementos, oConn_P)
        Agentes.Clase_estructuras_axente.Gardar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_constructor.Name, Me.Name, Control_lista_axentes_constructor.Elementos, oConn_P)

        acceso_bd.conexion = oConn_P
        ' The table holds a single row, so saving deletes every row and inserts a new one. That
        ' row is the one cargar_otros reads back.
        error_txt = acceso_bd.ejecuta_actualizacion("DELETE FROM  tortafen_final_obra_mayor")
        ' Dates are written as short-date strings in the current culture, inside double quotes.
        ' Quotes in the delegation text are doubled, so ab"c becomes "ab""c".
        Dim strInsertar As String = "INSERT INTO tortafen_final_obra_mayor (fecha,fecha_final_obra,delegacion) VALUES (""" _
        & DateTimePicker1.Value.ToShortDateString & """,""" _
        & DateTimePicker2.Value.ToShortDateString & """,""" _
        & Replace(cb_delegacion.Text, """", """""") & """)"

        error_txt = acceso_bd.ejecuta_actualizacion(strInsertar)
        Try
            acceso_bd.cerrar_conexion()
        Catch ex As Exception
        End Try
        ' On error modificado stays True and no document is generated, so closing the form will
        ' attempt the save again.
        If error_txt <> "" Then
            MsgBox(error_txt, MsgBoxStyle.Critical, Nothing)
            Exit Sub
        End If

        modificado = False
        ' The template name and directory are looked up by form id and language number; the
        ' document is then regenerated without opening the viewer.
        fichero = get_fichero_rtf(Me.Id_Form, Me.idiomaToInt(), oConn_Cat, "documentos")
        directorio = get_directorio_rtf(Me.Id_Form, Me.idiomaToInt(), oConn_Cat, "documentos")
        generar_rtf(fichero, directorio, False)

    End Sub

    ''' <summary>
    ''' Nothing is saved here. The XML is built from the current control values and the project data
    ''' read at load, so the preview shows unsaved edits.
    ''' </summary>
    Private Sub btn_visualizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_visualizar.Click
        comprobar_as_listas_de_axentes()
        fichero = get_fichero_rtf(Me.Id_Form, Me.idiomaToInt(), oConn_Cat, "documentos")
        directorio = get_directorio_rtf(Me.Id_Form, Me.idiomaToInt(), oConn_Cat, "documentos")
        generar_rtf(fichero, directorio, True)
    End Sub

    Private Sub montar_xml()
        Dim strXML As System.IO.StreamWriter
        ' The second argument, False, makes the writer overwrite any earlier XML in UTF-8 at
        ' <ruta_proyecto><directorio>/<fichero>.xml.
        strXML = New System.IO.StreamWriter(Me.ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & ".xml", False, System.Text.Encoding.UTF8)

        Dim txt_documento As String

        txt_documento = "<?xml version=""1.0"" encoding=""UTF-8"" ?>"
        txt_documento += "<?xml-stylesheet href=""24-NBE_CT-79KG.xslt"" type=""text/xsl""?>" & "<informe>"


        'obtenemos los datos de los propietarios
        Dim str_propietario As String = ""
        ' A list that is Nothing or empty leaves the name as an empty string. Otherwise the loop
        ' keeps the last agent's "nombre apellidos".
        If Not (Control_lista_axentes_cliente.Elementos Is Nothing) Then
            Dim t As Integer = Control_lista_axentes_cliente.Elementos.Length
            For i As Integer = 0 To t - 1
                str_propietario = Control_lista_axentes_cliente.Elementos(i).axente.nombre & " " & Control_lista_axentes_cliente.Elementos(i).axente.apellidos
            Next
        End If
        txt_documento += "<propietario>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(str_propietario) & "</propietario>"

        'obtenemos los datos del arquitecto autor
        Dim str_arq_autor As String = ""
        If Not (Control_lista_axentes_arquitecto_autor.Elementos Is Nothing) Then
            Dim t As Integer = Control_lista_axentes_arquitecto_autor.Elementos.Length
            For i As Integer = 0 To t - 1
                str_arq_autor = Control_lista_axentes_arquitecto_autor.Elementos(i).axente.nombre & " " & Control_lista_axentes_arquitecto_autor.Elementos(i).axente.apellidos
            Next
        End If
        txt_documento += "<arq_autor>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(str_arq_autor) & "</arq_autor>"

        'obtenemos los datos del arquitecto
        Dim str_arquitecto As String = ""
        Dim col_arquitecto As String
        Dim cod_col_arquitecto As String
        If Not (Control_lista_axentes_arquitecto.Elementos Is Nothing) Then
            Dim t As Integer = Control_lista_axentes_arquitecto.Elementos.Length
            For i As Integer = 0 To t - 1
                str_arquitecto = Control_lista_axentes_arquitecto.Elementos(i).axente.nombre & " " & _
                                                        Control_lista_axentes_arquitecto.Elementos(i).axente.apellidos
                cod_col_arquitecto = Control_lista_axentes_arquitecto.Elementos(i).axente.cod_colegiado
                col_arquitecto = FixNull(Control_lista_axentes_arquitecto.Elementos(i).axente.colegio)
            Next
        End If
        txt_documento += "<arquitecto>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(str_arquitecto) & "</arquitecto>"
        txt_documento += "<colegiado_cod>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(cod_col_arquitecto) & "</colegiado_cod>"
        txt_documento += "<colegio_arq>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(col_arquitecto) & "</colegio_arq>"

        'contratista
        Dim str_constructor As String = ""

        If Not (Control_lista_axentes_constructor.Elementos Is Nothing) Then
            Dim t As Integer = Control_lista_axentes_constructor.Elementos.Length
            For i As Integer = 0 To t - 1
                str_constructor = Control_lista_axentes_constructor.Elementos(i).axente.nombre & " " & Control_lista_axentes_constructor.Elementos(i).axente.apellidos
            Next
        End If
        txt_documento += "<contratista>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(str_constructor) & "</contratista>"

        Dim nombre_aparejador As String
        Dim cod_aparejador As String
        Dim colegio_aparejadores As String


        'obtenemos los datos del arquitecto técnico
        If Not (Control_lista_axentes_arquitecto_tecnico.Elementos Is Nothing) Then
            Dim t As Integer = Control_lista_axentes_arquitecto_tecnico.Elementos.Length
            For i As Integer = 0 To t - 1
                nombre_aparejador = Control_lista_axentes_arquitecto_tecnico.Elementos(i).axente.nombre & " " & _
                                                        Control_lista_axentes_arquitecto_tecnico.Elementos(i).axente.apellidos
                cod_aparejador = FixNull(Control_lista_axentes_arquitecto_tecnico.Elementos(i).axente.cod_colegiado)
                colegio_aparejadores = FixNull(Control_lista_axentes_arquitecto_tecnico.Elementos(i).axente.colegio)
            Next
        End If

        txt_documento += "<nombre_aparejador>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(nombre_aparejador) & "</nombre_aparejador>"
        txt_documento += "<cod_aparejador>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(cod_aparejador) & "</cod_aparejador>"
        txt_documento += "<colegio_aparejadores>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(colegio_aparejadores) & "</colegio_aparejadores>"


        ' When Datos_Proyecto has no rows, the description, location, municipality and both date
        ' elements are left out of the XML.
        If oData_set_general.Tables(0).Rows.Count > 0 Then
            'Obtenemos los datos generales
            Dim direcc_t As String
            Dim direcc_n As String

            direcc_t = FixNull(oData_set_general.Tables(0).Rows(0).Item("direccion"))
            direcc_n = FixNull(oData_set_general.Tables(0).Rows(0).Item("numero_direccion"))
            txt_documento += "<descripcion>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(FixNull(oData_set_general.Tables(0).Rows(0).Item("descripcion"))) & "</descripcion>"
            txt_documento += "<situacion>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(direcc_t & " " & direcc_n) & "</situacion>"
            txt_documento += "<municipio>" & FixNull(oData_set_general.Tables(0).Rows(0).Item("municipio")) & "</municipio>"

            If idiomaToInt() = 1 Then meses = New String() {"Xaneiro", "Febreiro", "Marzo", "Abril", "Maio", "Xuño", "Xullo", "Agosto", "Setembro", "Outubro", "Novembro", "Decembro"}
            ' For example, day 5 of month 3 produces "<municipio>, a 5 de Marzo de <year>" with
            ' the default month array.
            txt_documento += "<lugar_fecha>" & oData_set_general.Tables(0).Rows(0).Item("municipio") _
            & ", a " & DateTimePicker1.Value.Day.ToString _
            & " de " & meses(DateTimePicker1.Value.Month - 1) & " de " & DateTimePicker1.Value.Year.ToString & "</lugar_fecha>"

            txt_documento += "<fecha>" & DateTimePicker2.Value.Day.ToString _
            & " de " & meses(DateTimePicker2.Value.Month - 1) & " de " & DateTimePicker2.Value.Year.ToString & "</fecha>"

        End If

        txt_documento += "<delegacion>" & cb_delegacion.Text & "</delegacion>"

        ' The accent conversion runs over the whole assembled string at once, including the tags.
        txt_documento = pasar_texto_a_texto_xml_rtf_acentos(txt_documento)


        strXML.WriteLine(txt_documento)
        ' The root element is closed separately, after the conversion.
        strXML.WriteLine("</informe>")
        strXML.Close()

    End Sub


    ''' <summary>
    ''' Builds an element holding a mark or nothing. For example, poner_x("a", True) returns
    ''' "&lt;a&gt;X&lt;/a&gt;" and poner_x("a", False) returns "&lt;a&gt;&lt;/a&gt;".
    ''' </summary>
    Private Function poner_x(ByVal tag As String, ByVal valor As Boolean) As String
        If valor Then
            Return "<" & tag & ">X</" & tag & ">"
        Else
            Return "<" & tag & "></" & tag & ">"
        End If

    End Function

    Private Sub genera_rtf()

        Dim directorio_app As String = System.IO.Directory.GetCurrentDirectory.ToString

        Dim myFUtilidadesDoc As New funciones.funciones
        ' Called with the "<fichero>.rtf" template before the transform, which then loads the
        ' stylesheet "<fichero>.xslt" from the same directory.
        myFUtilidadesDoc.gen_xslt(fichero & ".rtf", directorio, fichero, Me.ruta_proyecto, directorio_app)

        Dim doc_xml As New Xml.XmlDocument
        ' With no resolver, external references in the XML are not fetched while it loads.
        doc_xml.XmlResolver = Nothing
        Dim writer As Xml.XmlTextWriter
        directorio_app = System.IO.Directory.GetCurrentDirectory.ToString


        Dim xmlTran As Xml.Xsl.XslTransform
        ' If the XML cannot be loaded, a message is shown and no RTF is produced.
        Try

            doc_xml.Load(ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & ".xml")
        Catch exc As Exception
            MsgBox(exc.Message, MsgBoxStyle.Critical, Nothing)

            Exit Sub
        End Try
        xmlTran = New Xml.Xsl.XslTransform

        ' The output uses Encoding.Default, the system code page, and not the UTF-8 used for the
        ' XML.
        writer = New Xml.XmlTextWriter(ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & "_gen.rtf", System.Text.Encoding.Default)
        xmlTran.Load(ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & ".xslt")
        xmlTran.Transform(doc_xml, Nothing, writer, Nothing)

        writer.Close()
        ' Post-processes the generated RTF file in place once the writer has closed it.
        Global.funciones.funciones.Quitar_marcas_en_RTF(ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & "_gen.rtf")

    End Sub

    Private Sub cb_delegacion_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        modificado = True
    End Sub

    Private Sub grabar_estado()
        ' Status code 1 is stored on a normal save.
        funciones.funciones.grabar_estado(Me.Id_Form, Me.idiomaToInt(), 1, oConn_P)
        RaiseEvent evento_estado("doc")
    End Sub
    Private Sub grabar_estado_finalizar()
        ' Status code 2 is stored when the document is finalized.
        funciones.funciones.grabar_estado(Me.Id_Form, Me.idiomaToInt(), 2, oConn_P)
        RaiseEvent evento_estado("doc")
    End Sub

    ''' <summary>
    ''' Same sequence as btn_grabar, except for the final status code. It shares its name with the
    ''' private routine above, and the call is resolved by the parameter list.
    ''' </summary>
    Private Sub grabar_estado_finalizar(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_finalizar.Click
        comprobar_as_listas_de_axentes()
        grabar_datos()

        grabar_estado_finalizar()

    End Sub

    ''' <summary>
    ''' Collects a comma-separated list of message texts for an author architect list (100) or
    ''' client list (103) that is Nothing or empty. It wraps them with texts 137 and 138 and shows
    ''' one warning; callers carry on either way.
    ''' </summary>
    Private Sub comprobar_as_listas_de_axentes()
        Dim texto_error As String = ""

        If Control_lista_axentes_arquitecto_autor.Elementos Is Nothing Then
            'si es el arquitecto autor
            texto_error = texto_error & mostrar_mensaje(100, False, MsgBoxStyle.Information, "")
        ElseIf Control_lista_axentes_arquitecto_autor.Elementos.Length <= 0 Then
            texto_error = texto_error & mostrar_mensaje(100, False, MsgBoxStyle.Information, "")
        End If
        If Control_lista_axentes_cliente.Elementos Is Nothing Then
            If texto_error = "" Then
                texto_error = texto_error & mostrar_mensaje(103, False, MsgBoxStyle.Information, "")
            Else
                texto_error = texto_error & ", " & mostrar_mensaje(103, False, MsgBoxStyle.Information, "")
            End If

        ElseIf Control_lista_axentes_cliente.Elementos.Length <= 0 Then
            If texto_error = "" Then
                texto_error = texto_error & mostrar_mensaje(103, False, MsgBoxStyle.Information, "")
            Else
                texto_error = texto_error & ", " & mostrar_mensaje(103, False, MsgBoxStyle.Information, "")
            End If

        End If
        If texto_error <> "" Then

            mostrar_mensaje(mostrar_mensaje(137, False, MsgBoxStyle.Information, "") & texto_error & _
            ". " & Chr(10) & mostrar_mensaje(138, False, MsgBoxStyle.Information, ""), MsgBoxStyle.Exclamation)

        End If
    End Sub

    ''' <summary>
    ''' A change in any of the five agent lists marks the form as modified.
    ''' </summary>
    Private Sub Control_lista_axentes_Evento_modificouse(ByVal c As Agentes.Control_lista_axentes) Handles Control_lista_axentes_arquitecto_tecnico.Evento_modificouse, Control_lista_axentes_arquitecto_autor.Evento_modificouse, Control_lista_axentes_arquitecto.Evento_modificouse, Control_lista_axentes_constructor.Evento_modificouse, Control_lista_axentes_cliente.Evento_modificouse
        modificado = True
    End Sub


    ''' <summary>
    ''' Stores the name and directory first, because montar_xml and genera_rtf both read the fields
    ''' and not the parameters.
    ''' </summary>
    Private Sub generar_rtf(ByVal fich As String, ByVal dir As String, ByVal visualizar As Boolean)
        fichero = fich
        directorio = dir
        montar_xml()
        genera_rtf()
        If visualizar Then
            If Not form_visualizador Is Nothing Then
            form_visualizador.Close()
        End If
        ' The viewer opens on the generated _gen.rtf as a child of this form's MDI parent, at this
        ' form's position.
        form_visualizador = New VisualizadorRTF.visualizadorRTF
        form_visualizador.fichero = ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & "_gen.rtf"
        form_visualizador.MdiParent = Me.ParentForm
        form_visualizador.Left = Me.Left
        form_visualizador.Top = Me.Top
        form_visualizador.Show()
        End If
    End Sub

    ''' <summary>
    ''' Saves automatically when there are unsaved changes, which also regenerates the RTF. The
    ''' close is never cancelled, even if the save reports an error.
    ''' </summary>
    Private Sub frm_final_direcc_obra_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
        If modificado Then
            grabar_datos()
            grabar_estado()
        End If
    End Sub
End Class
