' Edits and produces a solidity certificate document. Load reads the project's general data and
' the single saved row of this form, and fills three agent lists (architects, client,
' representative). Saving validates the lists, stores the agents and the form row, writes an XML
' file, and turns it through an XSLT into an RTF; previewing does the same without saving. The
' methods share the file name fields (fichero, directorio), error_txt and the modificado flag.
' montar_xml must run before genera_rtf, and both need ruta_proyecto, directorio and fichero set.
Imports funciones.funciones
Imports Agentes
Imports Agentes.Clase_estructuras_axente
Imports Agentes.Control_lista_axentes
Imports VisualizadorRTF.visualizadorRTF

Partial Public Class frm_certificacion_solidez
    Inherits formulario_resx.form_resx

#Region " Código generado por el Diseñador de Windows Forms "

    Public Sub New()
        MyBase.New()

        'El Diseñador de Windows Forms requiere esta llamada.
        InitializeComponent()

        'Agregue cualquier inicialización después de la llamada a InitializeComponent()
        AddHandler MyBase.Closing, AddressOf frm_certificacion_solidez_Closing
    End Sub

#End Region

    ''' <summary>
    ''' These connections and ruta_proyecto are never assigned in this class, but Load, saving and
    ''' path building read them, so they have to be set before the form is shown.
    ''' </summary>
    Public oConn_P As OleDb.OleDbConnection, oConn_G As OleDb.OleDbConnection, oConn_Cat As OleDb.OleDbConnection
    Public ruta_proyecto As String
    ''' <summary>
    ''' Holds the text returned by the last database update; an empty string means success and is
    ''' the condition for recording the document state.
    ''' </summary>
    Friend error_txt As String
    ''' <summary>
    ''' Set to True by any change handler hooked in asigna_eventos or by an agent list; on closing,
    ''' a True value triggers an automatic save.
    ''' </summary>
    Friend modificado As Boolean = False
    Friend bool_cambio As Boolean = False
    Friend fichero As String
    Friend directorio As String
    Event evento_estado(ByVal menu As String)

    Private ds1_cliente, ds2_cliente, ds1_arquitecto, ds2_arquitecto As DataSet
    Private ds1_sociedad, ds2_sociedad, ds1_representante, ds2_representante As DataSet
    Public id_proyecto As Integer
    Private array_texbox() As controles.Control_fact_honor
    Private paneles(1) As Panel
    Private panel_actual As Integer
    Private inicio As Boolean = True

    Private acceso_bd As New Acceso_datos.Acceso_datos
    Private oData_set_general As DataSet
    Private oData_set_particular As DataSet
    ''' <summary>
    ''' Spanish month names, index 0 = January, used for the date line (Galician ones in Galician).
    ''' </summary>
    Private meses() As String = {"Enero", "Febrero", "Marzo", "Abril", "Mayo", "Junio", "Julio", "Agosto", "Septiembre", "Octubre", "Noviembre", "Diciembre"}
    ''' <summary>
    ''' Keeps the one open preview window so that generar_rtf can close it before opening a new one.
    ''' </summary>
    Private form_visualizador As VisualizadorRTF.visualizadorRTF

    Private Sub ck_representante_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ck_representante.CheckedChanged
        ' sender is late-bound here; the check box shows or hides Panel1, which holds the
        ' representative controls.
        If sender.checked Then
            Me.Panel1.Visible = True
        Else
            Me.Panel1.Visible = False
        End If
    End Sub
    Private Sub frm_certificacion_solidez_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Each list gets the main connection before Cargar_datos_lista_axentes fills it from the
        ' same store under this form's name.
        Me.Control_lista_axentes_arquitecto.ConexionPrincipal = Me.oConn_P
        Me.Control_lista_axentes_cliente.ConexionPrincipal = Me.oConn_P
        Me.Control_lista_axentes_representante.ConexionPrincipal = Me.oConn_P

        ' The client and representative lists are capped at one entry; the architect list has no
        ' limit set here, so several architects can be chosen.
        Me.Control_lista_axentes_cliente.Numero_maximo_de_elementos = 1
        Me.Control_lista_axentes_representante.Numero_maximo_de_elementos = 1

        Clase_estructuras_axente.Cargar_datos_lista_axentes("Agentes_documentos_LOE", Me.Control_lista_axentes_arquitecto, Me.Name, Me.oConn_P)
        Clase_estructuras_axente.Cargar_datos_lista_axentes("Agentes_documentos_LOE", Me.Control_lista_axentes_cliente, Me.Name, Me.oConn_P)
        Clase_estructuras_axente.Cargar_datos_lista_axentes("Agentes_documentos_LOE", Me.Control_lista_axentes_representante, Me.Name, Me.oConn_P)

        cargar_otros()
        ' Change handlers are attached only after cargar_otros has put the saved values into the
        ' controls, so loading itself leaves modificado False.
        asigna_eventos(Me.Controls)

    End Sub

    Private Sub cargar_otros()
        '-- general
        Me.acceso_bd.conexion = Me.oConn_P
        ' The general project query stays in oData_set_general because montar_xml later reads its
        ' first row for the premises address and the place in the date line.
        Me.oData_set_general = Me.acceso_bd.ejecuta_consulta("select * from datos_Proyecto", Me.error_txt)
        If Me.oData_set_general.Tables(0).Rows.Count > 0 Then
            Dim direccion As String, numero_direccion As String, municipio As String, provincia As String

            direccion = FixNull(Me.oData_set_general.Tables(0).Rows(0)("direccion"))
            numero_direccion = FixNull(Me.oData_set_general.Tables(0).Rows(0)("numero_direccion"))
            municipio = FixNull(Me.oData_set_general.Tables(0).Rows(0)("municipio"))
            provincia = FixNull(Me.oData_set_general.Tables(0).Rows(0)("provincia"))
        End If

        Me.oData_set_particular = Me.acceso_bd.ejecuta_consulta("select * from tortafen_certificacion_solidez", Me.error_txt)
        ' Only the first row is read; grabar_datos deletes every row before inserting, so the
        ' table holds one row per project.
        If Me.oData_set_particular.Tables("tabla").Rows.Count > 0 Then
            Me.DateTimePicker1.Value = FixNull(Me.oData_set_particular.Tables("tabla").Rows(0)("fecha"))
            ' The stored representante value is converted to Boolean on assignment, and setting
            ' Checked fires CheckedChanged, which shows or hides Panel1.
            Me.ck_representante.Checked = Me.oData_set_particular.Tables("tabla").Rows(0)("representante")
            Me.tb_destino_local.Text = FixNull(Me.oData_set_particular.Tables("tabla").Rows(0)("local_funcion"))
        End If

        ' The close is wrapped so that a failure while closing is ignored and cannot interrupt
        ' loading.
        Try : Me.acceso_bd.cerrar_conexion()
        Catch ex1 As Exception
        End Try
    End Sub

    Private Sub btn_grabar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_grabar.Click
        ' The list check only shows a warning; saving goes on even when lists are empty.
        comprobar_as_listas_de_axentes()
        grabar_datos()
        ' The document state is recorded only if the database write left no error text.
        If Me.error_txt = "" Then grabar_estado()
    End Sub
    Private Sub grabar_datos()
        Clase_estructuras_axente.Gardar_datos_lista_axentes("Agentes_documentos_LOE", Me.Control_lista_axentes_arquitecto.Name, Me.Name, Me.Control_lista_axentes_arquitecto.Elementos, Me.oConn_P)
        Clase_estructuras_axente.Gardar_datos_lista_axentes("Agentes_documentos_LOE", Me.Control_lista_axentes_cliente.Name, Me.Name, Me.Control_lista_axentes_cliente.Elementos, Me.oConn_P)
        Clase_estructuras_axente.Gardar_datos_lista_axentes("Agentes_documentos_LOE", Me.Control_lista_axentes_representante.Name, Me.Name, Me.Control_lista_axentes_representante.Elementos, Me.oConn_P)

        '-- dos
        Me.acceso_bd.conexion = Me.oConn_P
        ' The form's row is replaced rather than updated: all rows are deleted, then one row is
        ' inserted from the current controls.
        Me.error_txt = Me.acceso_bd.ejecuta_actualizacion("delete from  tortafen_certificacion_solidez")
        ' The literal quotes embedded double quotes by doubling them, so the text Sala "A" becomes
        ' "Sala ""A""". The date goes in as its short date string, and the check box goes in as
        ' True or False.
        Dim consulta As String = "INSERT INTO tortafen_certificacion_solidez (fecha,local_funcion,representante) VALUES (" & Chr(34) & Me.DateTimePicker1.Value.ToShortDateString & Chr(34) & "," & Chr(34) & Replace(Me.tb_destino_local.Text, Chr(34), Chr(34) & Chr(34)) & Chr(34) & "," & Me.ck_representante.Checked.ToString & ")"
        Me.error_txt = Me.acceso_bd.ejecuta_actualizacion(consulta)
        Try : Me.acceso_bd.cerrar_conexion()
        Catch ex1 As Exception
        End Try
        ' On error the method stops here, so modificado stays True and no XML or RTF is written.
        If Me.error_txt <> "" Then
            MsgBox(Me.error_txt, MsgBoxStyle.Critical)
            Exit Sub
        End If

        ' The flag is cleared once the database write has succeeded, before the files are generated.
        Me.modificado = False
        ' The file name and folder are looked up per language in the catalog connection. The
        ' output path is built as ruta_proyecto & directorio & separator & fichero, with .xml,
        ' .xslt or _gen.rtf appended.
        Me.fichero = get_fichero_rtf(Me.Id_Form, idiomaToInt, Me.oConn_Cat, "documentos")
        Me.directorio = get_directorio_rtf(Me.Id_Form, idiomaToInt, Me.oConn_Cat, "documentos")
        montar_xml()
        genera_rtf()
    End Sub
    Private Sub btn_visualizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_visualizar.Click
        comprobar_as_listas_de_axentes()
        ' Previewing regenerates the files from the current controls without saving them, and it
        ' does not clear modificado.
        Me.fichero = get_fichero_rtf(Me.Id_Form, idiomaToInt, Me.oConn_Cat, "documentos")
        Me.directorio = get_directorio_rtf(Me.Id_Form, idiomaToInt, Me.oConn_Cat, "documentos")
        generar_rtf(Me.fichero, Me.directorio)
    End Sub

    Private Sub montar_xml()
        Dim objwriter As System.IO.StreamWriter
        Dim texto As String
        Dim texto_arquitect_cole As String, n_arquitect As Integer
        Dim texto_cliente, cliente, representante, n_rpr As String

        ' The XML file is overwritten each time (append is False) and written as UTF-8 to match
        ' the declaration in the header.
        objwriter = New System.IO.StreamWriter(Me.ruta_proyecto & Me.directorio & System.IO.Path.DirectorySeparatorChar & Me.fichero & ".xml", False, System.Text.Encoding.UTF8)
        texto = "<?xml version=" & Chr(34) & "1.0" & Chr(34) & " encoding=" & Chr(34) & "UTF-8" & Chr(34) & " ?>"
        ' The root element informe is opened here and closed by the separate WriteLine at the end.
        texto = texto & "<?xml-stylesheet href=" & Chr(34) & "24-NBE_CT-79KG.xslt" & Chr(34) & " type=" & Chr(34) & "text/xsl" & Chr(34) & "?><informe>"

        texto_arquitect_cole = ""
        n_arquitect = 0
        representante = ""
        cliente = ""
        texto_cliente = ""
        n_rpr = ""
        '----
        'ARQUITECTO
        If Not Me.Control_lista_axentes_arquitecto.Elementos Is Nothing Then
            Dim long_array As Integer = Me.Control_lista_axentes_arquitecto.Elementos.Length
            n_arquitect = 0
            ' Architects are joined as a list: the first is plain, middle ones get ", " and the
            ' last gets " y " (" e " in Galician). For A, B and C the result is "A…, B… y C…".
            ' n_arquitect always equals m here.
            For m As Integer = 0 To long_array - 1
                If n_arquitect = 0 Then
                    ' Each architect contributes name, surnames, registration number, association,
                    ' address and municipality, joined by the message texts 01 to 03 and the fixed
                    ' phrase " con residencia profesional en ".
                    texto_arquitect_cole = texto_arquitect_cole & Me.Control_lista_axentes_arquitecto.Elementos(m).axente.nombre & " " & Me.Control_lista_axentes_arquitecto.Elementos(m).axente.apellidos & mostrar_mensaje("texto_certificacion_solidez_01", False) & Me.Control_lista_axentes_arquitecto.Elementos(m).axente.cod_colegiado
                    texto_arquitect_cole = texto_arquitect_cole & mostrar_mensaje("texto_certificacion_solidez_02", False) & Me.Control_lista_axentes_arquitecto.Elementos(m).axente.colegio
                    texto_arquitect_cole = texto_arquitect_cole & " con residencia profesional en " & Me.Control_lista_axentes_arquitecto.Elementos(m).axente.direccion & mostrar_mensaje("texto_certificacion_solidez_03", False) & Me.Control_lista_axentes_arquitecto.Elementos(m).axente.municipio
                ElseIf n_arquitect < long_array - 1 Then
                    texto_arquitect_cole = texto_arquitect_cole & ", " & Me.Control_lista_axentes_arquitecto.Elementos(m).axente.nombre & " " & Me.Control_lista_axentes_arquitecto.Elementos(m).axente.apellidos & mostrar_mensaje("texto_certificacion_solidez_01", False) & Me.Control_lista_axentes_arquitecto.Elementos(m).axente.cod_colegiado
                    texto_arquitect_cole = texto_arquitect_cole & mostrar_mensaje("texto_certificacion_solidez_02", False) & Me.Control_lista_axentes_arquitecto.Elementos(m).axente.colegio
                    texto_arquitect_cole = texto_arquitect_cole & " con residencia profesional en " & Me.Control_lista_axentes_arquitecto.Elementos(m).axente.direccion & mostrar_mensaje("texto_certificacion_solidez_03", False) & Me.Control_lista_axentes_arquitecto.Elementos(m).axente.municipio
                Else
                    texto_arquitect_cole = texto_arquitect_cole & mostrar_mensaje("conjuncion_Y", False) & Me.Control_lista_axentes_arquitecto.Elementos(m).axente.nombre & " " & Me.Control_lista_axentes_arquitecto.Elementos(m).axente.apellidos & mostrar_mensaje("texto_certificacion_solidez_01", False) & Me.Control_lista_axentes_arquitecto.Elementos(m).axente.cod_colegiado
                    texto_arquitect_cole = texto_arquitect_cole & mostrar_mensaje("texto_certificacion_solidez_02", False) & Me.Control_lista_axentes_arquitecto.Elementos(m).axente.colegio
                    texto_arquitect_cole = texto_arquitect_cole & " con residencia profesional en " & Me.Control_lista_axentes_arquitecto.Elementos(m).axente.direccion & mostrar_mensaje("texto_certificacion_solidez_03", False) & Me.Control_lista_axentes_arquitecto.Elementos(m).axente.municipio
                End If
                n_arquitect = n_arquitect + 1
            Next
        End If
        ' Each field value is escaped with pasar_texto_a_texto_xml before being placed between its
        ' tags.
        texto = texto & "<arquitecto>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(texto_arquitect_cole) & "</arquitecto>"

        '------------------------
        'CLIENTE
        '------------------------
        If Not Me.Control_lista_axentes_cliente.Elementos Is Nothing Then
            Dim long_array As Integer = Me.Control_lista_axentes_cliente.Elementos.Length
            ' The loop keeps only the last element, and the one-element cap set in Load makes that
            ' the single client. n_rpr takes the client's municipality, not the representative's.
            For i As Integer = 0 To long_array - 1
                cliente = Me.Control_lista_axentes_cliente.Elementos(i).axente.nombre & " " & Me.Control_lista_axentes_cliente.Elementos(i).axente.apellidos
                n_rpr = Me.Control_lista_axentes_cliente.Elementos(i).axente.municipio
            Next
        End If
        '----------------------------
        '--representante
        If Me.ck_representante.Checked Then
            ' The representative name is used only while the check box is ticked; otherwise the
            ' list is ignored even if it has an entry.
            If Not Me.Control_lista_axentes_representante.Elementos Is Nothing Then
                Dim long_array As Integer = Me.Control_lista_axentes_representante.Elementos.Length
                For i As Integer = 0 To long_array - 1
                    representante = Me.Control_lista_axentes_representante.Elementos(i).axente.nombre & " " & Me.Control_lista_axentes_representante.Elementos(i).axente.apellidos
                Next
            End If
            ' This gives "<representante> en representación de <cliente> vecino (veciño) de <municipio>".
            ' If the box is checked but the list is empty, the text starts with " en
            ' representación de".
            texto_cliente = representante & " en representación de " & cliente & mostrar_mensaje("texto_certificacion_solidez_04", False) & n_rpr
        Else
            ' Without a representative, the text is the client's name, then message 04, then the
            ' client's municipality.
            texto_cliente = cliente & mostrar_mensaje("texto_certificacion_solidez_04", False) & n_rpr
        End If


        '------------
        '--sociedad
        '-------------------
        If Me.oData_set_general.Tables(0).Rows.Count > 0 Then
            Dim direccion As String, numero_direccion As String

            direccion = FixNull(Me.oData_set_general.Tables(0).Rows(0)("direccion"))
            numero_direccion = FixNull(Me.oData_set_general.Tables(0).Rows(0)("numero_direccion"))
            texto = texto & "<local_direccion>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(direccion & " " & numero_direccion) & "</local_direccion>"
        End If

        texto = texto & "<texto_cliente>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(texto_cliente) & "</texto_cliente>"
        ' The field itself is replaced, so once Galician is selected, later calls on this form
        ' instance keep the Galician names.
        If idiomaToInt() = 1 Then meses = New String() {"Xaneiro", "Febreiro", "Marzo", "Abril", "Maio", "Xuño", "Xullo", "Agosto", "Setembro", "Outubro", "Novembro", "Decembro"}
        ' Month is 1-based and the array is 0-based. For day 5 of month 3, the line reads
        ' "<municipio>, a 5 de Marzo de <year>", taking Marzo from meses(2).
        texto = texto & "<lugar_fecha>" & If(Me.oData_set_general.Tables(0).Rows.Count > 0, Me.oData_set_general.Tables(0).Rows(0)("municipio"), "") & ", a " & Me.DateTimePicker1.Value.Day.ToString & " de " & Me.meses(Me.DateTimePicker1.Value.Month - 1) & " de " & Me.DateTimePicker1.Value.Year.ToString & "</lugar_fecha>"
        texto = texto & "<local_funcion>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Me.tb_destino_local.Text) & "</local_funcion>"


        ' The accent conversion runs over the whole assembled body, tags included, but not over
        ' the closing informe tag written afterwards.
        texto = pasar_texto_a_texto_xml_rtf_acentos(texto)
        objwriter.WriteLine(texto)

        objwriter.WriteLine("</informe>")
        objwriter.Close()
    End Sub
    Private Sub genera_rtf()
        Dim directorio_actual As String = System.IO.Directory.GetCurrentDirectory.ToString
        Dim funciones As New funciones.funciones
        ' gen_xslt receives the template name fichero & ".rtf" and runs before the .xslt file is
        ' loaded below, since the transform reads that file from the same folder.
        funciones.gen_xslt(Me.fichero & ".rtf", Me.directorio, Me.fichero, Me.ruta_proyecto, directorio_actual)

        Dim oXmlDoc As New System.Xml.XmlDocument
        ' With no resolver set, loading the XML does not fetch external resources.
        oXmlDoc.XmlResolver = Nothing
        directorio_actual = System.IO.Directory.GetCurrentDirectory.ToString
        Try
            oXmlDoc.Load(Me.ruta_proyecto & Me.directorio & System.IO.Path.DirectorySeparatorChar & Me.fichero & ".xml")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            ' If the XML cannot be loaded, the message is shown and no new _gen.rtf is written.
            Exit Sub
        End Try
        Dim oXmlTraductor As New System.Xml.Xsl.XslTransform
        ' The transform output goes to a separate _gen.rtf file in the system default encoding,
        ' leaving the template .rtf untouched.
        Dim f_salida As New System.Xml.XmlTextWriter(Me.ruta_proyecto & Me.directorio & System.IO.Path.DirectorySeparatorChar & Me.fichero & "_gen.rtf", System.Text.Encoding.Default)
        oXmlTraductor.Load(Me.ruta_proyecto & Me.directorio & System.IO.Path.DirectorySeparatorChar & Me.fichero & ".xslt")
        oXmlTraductor.Transform(oXmlDoc, Nothing, f_salida, Nothing)
        f_salida.Close()
        ' Quitar_marcas_en_RTF then post-processes the generated file in place, so the viewer
        ' opens the processed result.
        Global.funciones.funciones.Quitar_marcas_en_RTF(Me.ruta_proyecto & Me.directorio & System.IO.Path.DirectorySeparatorChar & Me.fichero & "_gen.rtf")
    End Sub
    Private Sub lb_cierra_form_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb_cierra_form.Click
        Me.Close()
    End Sub

    '------------------------
    'avisar de modificado
    Private Sub asigna_eventos(ByVal coleccion_controles As Control.ControlCollection)
        Dim long_array As Integer
        Dim v_tb As TextBox
        Dim v_ck As CheckBox
        Dim v_ListBox As CheckedListBox
        Dim nombre_control As String
        long_array = coleccion_controles.Count - 1
        ' Matching uses the exact runtime type name in lower case, so subclasses of these controls
        ' are not hooked. Only Panel containers are searched recursively; children of other
        ' containers are not reached.
        For i As Integer = 0 To long_array
            nombre_control = LCase(coleccion_controles.Item(i).GetType.ToString)
            If nombre_control = "system.windows.forms.checkbox" Then
                v_ck = coleccion_controles.Item(i)
                AddHandler v_ck.CheckedChanged, AddressOf evento_ckmodificado
            ElseIf nombre_control = "system.windows.forms.textbox" Then
                v_tb = coleccion_controles.Item(i)
                AddHandler v_tb.TextChanged, AddressOf evento_tbmodificado
            ElseIf nombre_control = "system.windows.forms.panel" Then
                asigna_eventos(coleccion_controles.Item(i).Controls)
            ElseIf nombre_control = "system.windows.forms.datetimepicker" Then
                ' The date picker shares the check box handler, since both only set modificado.
                AddHandler CType(coleccion_controles.Item(i), DateTimePicker).ValueChanged, AddressOf evento_ckmodificado
            ElseIf nombre_control = "system.windows.forms.checkedlistbox" Then
                v_ListBox = coleccion_controles.Item(i)
                AddHandler v_ListBox.SelectedValueChanged, AddressOf ck_ListBox_modificado
            End If
        Next
    End Sub
    Private Sub evento_ckmodificado(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.modificado = True
    End Sub
    Private Sub evento_tbmodificado(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.modificado = True
    End Sub
    Private Sub ck_ListBox_modificado(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.modificado = True
    End Sub
    '------------------
    'grabar estado
    Private Sub grabar_estado()
        ' Saving records state 1, finishing records state 2, and both raise evento_estado with
        ' "doc" so the host can react.
        funciones.funciones.grabar_estado(Me.Id_Form, Me.idiomaToInt, 1, Me.oConn_P)
        RaiseEvent evento_estado("doc")
    End Sub
    Private Sub grabar_estado_finalizar()
        funciones.funciones.grabar_estado(Me.Id_Form, Me.idiomaToInt, 2, Me.oConn_P)
        RaiseEvent evento_estado("doc")
    End Sub
    Private Sub btn_finalizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_finalizar.Click
        ' Finishing runs the same validation and save as saving, and records the final state only
        ' if there was no database error.
        comprobar_as_listas_de_axentes()
        grabar_datos()
        If Me.error_txt = "" Then grabar_estado_finalizar()
    End Sub

    Private Sub comprobar_as_listas_de_axentes()
        Dim mensaje_error As String = ""
        ' A list whose Elementos is Nothing counts the same as an empty one.
        If Not Me.Control_lista_axentes_arquitecto.Elementos Is Nothing Then
            If Me.Control_lista_axentes_arquitecto.Elementos.Length <= 0 Then
                mensaje_error = mensaje_error & Me.mostrar_mensaje(100, False, MsgBoxStyle.Information, "")
            End If
        Else
            mensaje_error = mensaje_error & Me.mostrar_mensaje(100, False, MsgBoxStyle.Information, "")
        End If

        ' The representative list is checked only when a client is present, and it is checked
        ' whether or not the representative box is ticked.
        If Not Me.Control_lista_axentes_cliente.Elementos Is Nothing Then
            If Me.Control_lista_axentes_cliente.Elementos.Length <= 0 Then
                If mensaje_error = "" Then
                    mensaje_error = mensaje_error & Me.mostrar_mensaje(103, False, MsgBoxStyle.Information, "")
                Else
                    mensaje_error = mensaje_error & ", " & Me.mostrar_mensaje(103, False, MsgBoxStyle.Information, "")
                End If
            Else
                If Not Me.Control_lista_axentes_representante.Elementos Is Nothing Then
                    If Me.Control_lista_axentes_representante.Elementos.Length <= 0 Then
                        If mensaje_error = "" Then
                            mensaje_error = mensaje_error & Me.mostrar_mensaje(101, False, MsgBoxStyle.Information, "")
                        Else
                            mensaje_error = mensaje_error & ", " & Me.mostrar_mensaje(101, False, MsgBoxStyle.Information, "")
                        End If
                    End If
                Else
                    If mensaje_error = "" Then
                        mensaje_error = mensaje_error & Me.mostrar_mensaje(101, False, MsgBoxStyle.Information, "")
                    Else
                        mensaje_error = mensaje_error & ", " & Me.mostrar_mensaje(101, False, MsgBoxStyle.Information, "")
                    End If
                End If
            End If
        Else
            If mensaje_error = "" Then
                mensaje_error = mensaje_error & Me.mostrar_mensaje(103, False, MsgBoxStyle.Information, "")
            Else
                mensaje_error = mensaje_error & ", " & Me.mostrar_mensaje(103, False, MsgBoxStyle.Information, "")
            End If
        End If

        ' Missing parts are joined with ", ". With no architect and no client, the text is message
        ' 100 & ", " & message 103, placed between messages 137 and 138 in a single warning.
        If mensaje_error <> "" Then
            Me.mostrar_mensaje(Me.mostrar_mensaje(137, False, MsgBoxStyle.Information, "") & mensaje_error & ". " & Chr(10) & Me.mostrar_mensaje(138, False, MsgBoxStyle.Information, ""), MsgBoxStyle.Exclamation)
        End If
    End Sub

    ''' <summary>
    ''' One handler serves all three agent lists, so a change in any of them marks the form as
    ''' modified.
    ''' </summary>
    Private Sub Control_lista_axentes_Evento_modificouse(ByVal c As Control_lista_axentes) Handles Control_lista_axentes_arquitecto.Evento_modificouse, Control_lista_axentes_cliente.Evento_modificouse, Control_lista_axentes_representante.Evento_modificouse
        Me.modificado = True
    End Sub

    Private Sub generar_rtf(ByVal fich As String, ByVal dir As String)
        fichero = fich
        directorio = dir
        montar_xml()
        genera_rtf()
        ' Any previous preview is closed first, so at most one viewer stays open for this form.
        If Not form_visualizador Is Nothing Then
            form_visualizador.Close()
        End If
        form_visualizador = New VisualizadorRTF.visualizadorRTF
        form_visualizador.fichero = ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & "_gen.rtf"
        ' The viewer opens as a child of the same MDI parent, at this form's position.
        form_visualizador.MdiParent = Me.ParentForm
        form_visualizador.Left = Me.Left
        form_visualizador.Top = Me.Top
        form_visualizador.Show()
    End Sub

    ''' <summary>
    ''' This handler is attached in the constructor. When modificado is set, it saves without asking
    ''' and without running the list check; a failed save does not cancel the close.
    ''' </summary>
    Private Sub frm_certificacion_solidez_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
        If modificado Then
            grabar_datos()
            If Me.error_txt = "" Then grabar_estado()
        End If
    End Sub
End Class
