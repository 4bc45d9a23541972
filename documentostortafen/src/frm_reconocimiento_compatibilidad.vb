' Edits one compatibility-recognition document for the open project. Load fills the project name
' and address from Datos_Proyecto, the date from tortafen_reconocimiento_comp, and an architect
' list and a client list limited to one agent each. Grabar, Rematar, or closing with pending
' changes saves the lists and the date, then writes an XML report and turns it into an RTF through
' an XSLT. Visualizar builds the same XML and RTF without saving and opens the result in a viewer.
' fichero and directorio must be read from oConn_Cat before montar_xml and genera_rtf, because
' both build their paths from them.
Imports System.IO
Imports System.Xml
Imports System.Xml.Xsl
Imports System.Text
Imports VisualizadorRTF
Imports funciones.funciones


Public Class frm_reconocimiento_compatibilidad

    ''' <summary>
    ''' Load hands oConn_P to both agent lists, so the caller must set it before the form is shown.
    ''' </summary>
    Public oConn_P As OleDb.OleDbConnection
    Public oConn_Cat As OleDb.OleDbConnection
    Public oConn_G As OleDb.OleDbConnection
    ''' <summary>
    ''' Joined directly to directorio, then a separator and fichero, to build every output path, for
    ''' example ruta_proyecto &amp; directorio &amp; "\" &amp; fichero &amp; ".xml".
    ''' </summary>
    Public ruta_proyecto As String

    Friend error_txt As String
    ''' <summary>
    ''' Set by any watched control change or by a location edit. On close it decides whether
    ''' grabar_datos and grabar_estado run, and every save path clears it.
    ''' </summary>
    Friend modificado As Boolean = False
    Friend bool_cambio As Boolean = False
    ''' <summary>
    ''' Both are reloaded from oConn_Cat in grabar_datos and generar_rtf just before the XML and RTF
    ''' are written.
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

    ''' <summary>
    ''' Shared by every query here. conexion is reassigned before each use, and the connection is
    ''' closed afterwards.
    ''' </summary>
    Private acceso_bd As New Acceso_datos.Acceso_datos
    ''' <summary>
    ''' Kept after cargar_otros so montar_xml can read the municipality without querying again.
    ''' Control_ir_a1_Evento_click_co_rato refreshes it after the location is edited.
    ''' </summary>
    Dim oData_set_general As DataSet
    Dim oData_set_particular As DataSet

    ''' <summary>
    ''' Spanish names by default. montar_xml replaces the array with the Galician list when
    ''' idiomaToInt returns 1, and the replacement stays for the rest of the form's life.
    ''' </summary>
    Dim meses() As String = {"Enero", "Febrero", "Marzo", "Abril", "Mayo", "Junio", "Julio", "Agosto", "Septiembre", "Octubre", "Noviembre", "Diciembre"}

    Private form_visualizador As VisualizadorRTF.visualizadorRTF
    Dim Plantilla As String = "Plantilla"

    ''' <summary>
    ''' Raised with "memoria" after the document state is saved, for whoever holds this form.
    ''' </summary>
    Public Event evento_estado(ByVal menu As String)

    Public Sub New()
        MyBase.New()

        'El Diseñador de Windows Forms requiere esta llamada.
        InitializeComponent()

        'Agregar cualquier inicialización después de la llamada a InitializeComponent()
        AddHandler MyBase.Closing, AddressOf frm_reconocimiento_compatibilidad_Closing
        AddHandler Control_ir_a1.Evento_click_co_rato, AddressOf Control_ir_a1_Evento_click_co_rato
    End Sub


#Region "cargar"


    ''' <summary>
    ''' The connection and the limit of one element are set before the lists are loaded.
    ''' </summary>
    Private Sub frm_reconocimiento_compatibilidad_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Control_lista_axentes_arquitecto.ConexionPrincipal = oConn_P
        Control_lista_axentes_cliente.ConexionPrincipal = oConn_P

        Control_lista_axentes_arquitecto.Numero_maximo_de_elementos = 1
        Control_lista_axentes_cliente.Numero_maximo_de_elementos = 1

        ' Both lists are stored under the same key and the form's Name. grabar_datos uses the same
        ' pair when saving, so load and save must agree.
        Agentes.Clase_estructuras_axente.Cargar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_arquitecto, Name, oConn_P)
        Agentes.Clase_estructuras_axente.Cargar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_cliente, Name, oConn_P)

        cargar_otros()
        ' Handlers are attached only after cargar_otros has set the date picker, so loading the
        ' stored date does not count as a change.
        asigna_eventos(Controls)

    End Sub

    Private Sub cargar_otros()
        Dim municipio, provincia, nombre_direccion, numero_direccion As String

        acceso_bd.conexion = oConn_P
        ' Only the first row of Datos_Proyecto is used.
        oData_set_general = acceso_bd.ejecuta_consulta("SELECT * FROM Datos_Proyecto", error_txt)

        If oData_set_general.Tables(0).Rows.Count > 0 Then
            txt_proyecto_valor.Text = fixNull(oData_set_general.Tables(0).Rows(0)("nombre_proy"))
            nombre_direccion = fixNull(oData_set_general.Tables(0).Rows(0)("direccion"))
            numero_direccion = fixNull(oData_set_general.Tables(0).Rows(0)("numero_direccion"))
            municipio = fixNull(oData_set_general.Tables(0).Rows(0)("municipio"))
            provincia = fixNull(oData_set_general.Tables(0).Rows(0)("provincia"))

            ' With street "Rúa Real", number "5", municipality "Lugo" and province "Lugo", the
            ' result is "Rúa Real 5, Lugo, Lugo". Empty fields still leave their separators.
            txt_situacion_valor.Text = nombre_direccion & " " & numero_direccion & ", " & municipio & ", " & provincia
        End If


        oData_set_particular = acceso_bd.ejecuta_consulta("SELECT fecha FROM tortafen_reconocimiento_comp", error_txt)

        ' The stored date is read only when a row exists. Otherwise the picker keeps its designer
        ' value.
        If oData_set_particular.Tables("tabla").Rows.Count > 0 Then
            Me.DateTimePicker1.Value = CDate(fixNull(oData_set_particular.Tables("tabla").Rows(0)("fecha")))
        End If

        ' Errors on close are ignored, so a failed close does not stop the form from loading.
        Try
            acceso_bd.cerrar_conexion()
        Catch ex As Exception
        End Try
    End Sub

#End Region
#Region "Grabar"

    ''' <summary>
    ''' Overwrites fichero.xml (append is False). The Finally block closes the writer even if
    ''' building the string throws.
    ''' </summary>
    Private Sub montar_xml()
        Dim constructor As StreamWriter = New StreamWriter(ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & ".xml", False, System.Text.Encoding.UTF8)
        Try

        Dim cadena_xml As String = "<?xml version=""1.0"" encoding=""UTF-8"" ?>"

        ' The processing instruction names a fixed stylesheet file. genera_rtf does not use it and
        ' applies the .xslt from the document folder instead.
        cadena_xml = cadena_xml & "<?xml-stylesheet href=""24-NBE_CT-79KG.xslt"" type=""text/xsl""?>" & _
        "<informe>"

        Dim tamaño As Integer
        ' A list that is Nothing writes no tag. Otherwise each element becomes one tag holding the
        ' escaped name plus surname.
        If Not Control_lista_axentes_arquitecto.Elementos Is Nothing Then
            tamaño = Control_lista_axentes_arquitecto.Elementos.Length
            For i As Integer = 0 To tamaño - 1
                cadena_xml = cadena_xml & "<arquitecto>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_arquitecto.Elementos(i).axente.nombre & " " & Control_lista_axentes_arquitecto.Elementos(i).axente.apellidos) & "</arquitecto>"
            Next
        End If

        If Not Control_lista_axentes_cliente.Elementos Is Nothing Then
            tamaño = Control_lista_axentes_cliente.Elementos.Length
            For i As Integer = 0 To tamaño - 1
                cadena_xml = cadena_xml & "<promotor>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Control_lista_axentes_cliente.Elementos(i).axente.nombre & " " & Control_lista_axentes_cliente.Elementos(i).axente.apellidos) & "</promotor>"
            Next
        End If

        If idiomaToInt() = 1 Then meses = New String() {"Xaneiro", "Febreiro", "Marzo", "Abril", "Maio", "Xuño", "Xullo", "Agosto", "Setembro", "Outubro", "Novembro", "Decembro"}
        ' Needs Datos_Proyecto loaded into oData_set_general. With no rows, municipio stays
        ' empty. meses is zero-based, hence Month - 1. For example, municipio "Lugo"
        ' and 5 March 2024 give "Lugo, a 5 de Marzo de 2024".
        Dim municipio As String = ""
        If oData_set_general.Tables(0).Rows.Count > 0 Then municipio = fixNull(oData_set_general.Tables(0).Rows(0)("municipio"))
        cadena_xml = cadena_xml & "<lugar_fecha>" & municipio & ", a " & Me.DateTimePicker1.Value.Day.ToString & " de " & meses(Me.DateTimePicker1.Value.Month - 1) & " de " & Me.DateTimePicker1.Value.Year.ToString & "</lugar_fecha>"
        cadena_xml = cadena_xml & "<proyecto>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Me.txt_proyecto_valor.Text) & "</proyecto>"
        cadena_xml = cadena_xml & "<situacion>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Me.txt_situacion_valor.Text) & "</situacion>"

        ' The accent conversion runs over the whole string after the per-field escaping, so the
        ' date line, which is not escaped, is converted too.
        cadena_xml = pasar_texto_a_texto_xml_rtf_acentos(cadena_xml)

        constructor.WriteLine(cadena_xml)
        ' The root element is closed on a separate line after the body.
        constructor.WriteLine("</informe>")

        Finally
            constructor.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Reads the XML that montar_xml wrote, applies fichero.xslt from the same folder, and writes
    ''' fichero_gen.rtf, so the template files are left untouched. gen_xslt is called first with the
    ''' .rtf name and the same folder names.
    ''' </summary>
    Private Sub genera_rtf()
        Dim dir As String = System.IO.Directory.GetCurrentDirectory.ToString

        Dim gen As New funciones.funciones
        gen.gen_xslt(fichero & ".rtf", directorio, fichero, ruta_proyecto, dir)

        'Carga xml
        Dim xmldoc As New XmlDocument
        ' With no resolver, external references in the XML are not fetched while it loads.
        xmldoc.XmlResolver = Nothing
        dir = System.IO.Directory.GetCurrentDirectory.ToString

        Try
            xmldoc.Load(ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & ".xml")
        Catch ex As Exception
            MsgBox(ex.Message, 16)
            ' If the XML cannot be read, the message is shown and any earlier _gen.rtf is left
            ' unchanged.
            Exit Sub
        End Try

        'constructor del archivo rtf

        Dim my_xsltDoc As New XslTransform
        'para que genere un rtf distinto del que
        'voy a borrar
        Dim writer As XmlTextWriter = New XmlTextWriter(ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & "_gen.rtf", System.Text.Encoding.Default)
        Dim documento_transformador As New XslTransform

        documento_transformador.Load(ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & ".xslt")
        documento_transformador.Transform(xmldoc, Nothing, writer, Nothing)
        writer.Close()
        ' Runs on the transformed output once the writer has flushed and closed it.
        Global.funciones.funciones.Quitar_marcas_en_RTF(ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & "_gen.rtf")

    End Sub


#End Region
#Region " Eventos "

    ''' <summary>
    ''' The agent check only warns. The RTF is generated even when a list is empty.
    ''' </summary>
    Private Sub btn_visualizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_visualizar.Click
        comprobar_as_listas_de_axentes()
        generar_rtf()
    End Sub

    Private Sub btn_grabar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_grabar.Click
        comprobar_as_listas_de_axentes()
        grabar_datos()
        grabar_estado()

    End Sub

    ''' <summary>
    ''' Saves the agent lists and the date, then regenerates the XML and RTF.
    ''' </summary>
    Private Sub grabar_datos()
        Agentes.Clase_estructuras_axente.Gardar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_arquitecto.Name, Name, Control_lista_axentes_arquitecto.Elementos, oConn_P)
        Agentes.Clase_estructuras_axente.Gardar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_cliente.Name, Name, Control_lista_axentes_cliente.Elementos, oConn_P)


        acceso_bd.conexion = oConn_P
        ' The delete before the insert keeps a single date row, which cargar_otros reads back as
        ' row 0.
        error_txt = acceso_bd.ejecuta_actualizacion("DELETE FROM  tortafen_reconocimiento_comp")
        ' ToShortDateString follows the current culture, so the stored text matches what CDate
        ' parses on load on the same machine. error_txt keeps only this last result.
        error_txt = acceso_bd.ejecuta_actualizacion("INSERT INTO tortafen_reconocimiento_comp (fecha) VALUES (" & """" & DateTimePicker1.Value.ToShortDateString & """" & ")")

        Try
            acceso_bd.cerrar_conexion()
        Catch ex As Exception
        End Try

        ' Cleared before the document is rebuilt, so a failure while writing files does not
        ' trigger another save on close.
        modificado = False

        fichero = get_fichero_rtf(Id_Form, idiomaToInt, oConn_Cat, "documentos")
        directorio = get_directorio_rtf(Id_Form, idiomaToInt, oConn_Cat, "documentos")

        montar_xml()
        genera_rtf()
    End Sub

    Private Sub grabar_estado()
        modificado = False

        ' Records state 1 for this form and language. grabar_estado_finalizar records 2 instead.
        funciones.funciones.grabar_estado(Id_Form, idiomaToInt, 1, oConn_P)
        RaiseEvent evento_estado("memoria")
    End Sub

    Private Sub grabar_estado_finalizar()
        modificado = False
        funciones.funciones.grabar_estado(Id_Form, idiomaToInt, 2, oConn_P)
        RaiseEvent evento_estado("memoria")
    End Sub

    ''' <summary>
    ''' Same save as Grabar, but the document is marked finished.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_rematar.Click
        comprobar_as_listas_de_axentes()
        grabar_datos()
        grabar_estado_finalizar()
    End Sub

    ''' <summary>
    ''' Only Panels are searched recursively. The exact lowercase full type name is compared, so
    ''' subclasses of these controls are not matched.
    ''' </summary>
    Private Sub asigna_eventos(ByVal coleccion_controles As System.Windows.Forms.Control.ControlCollection)
        Dim control As System.Windows.Forms.CheckedListBox
        Dim tipo As String

        For i As Integer = 0 To coleccion_controles.Count - 1
            tipo = LCase(coleccion_controles.Item(i).GetType.ToString)

            If tipo = "system.windows.forms.panel" Then
                asigna_eventos(coleccion_controles.Item(i).Controls)
            ElseIf tipo = "system.windows.forms.datetimepicker" Then
                AddHandler CType(coleccion_controles.Item(i), DateTimePicker).ValueChanged, AddressOf ck_ListBox_modificado
            ElseIf tipo = "system.windows.forms.checkedlistbox" Then
                control = CType(coleccion_controles.Item(i), System.Windows.Forms.CheckedListBox)
                AddHandler control.SelectedValueChanged, AddressOf ck_ListBox_modificado
            End If
        Next
    End Sub

    Private Sub ck_ListBox_modificado(ByVal sender As System.Object, ByVal e As System.EventArgs)
        modificado = True
    End Sub


    Private Sub lb_cierra_form_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lb_cierra_form.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Builds one warning from message 100 (architect) and message 103 (client), joined by ", ",
    ''' and wraps it between messages 137 and 138. The caller continues either way.
    ''' </summary>
    Private Sub comprobar_as_listas_de_axentes()
        'mirar que hay arquitectos y promotor
        Dim texto_error As String = ""
        If Control_lista_axentes_arquitecto.Elementos Is Nothing Then
            texto_error = texto_error & mostrar_mensaje(100, False, MsgBoxStyle.Information, "")
        Else
            If Control_lista_axentes_arquitecto.Elementos.Length <= 0 Then
                texto_error = texto_error & mostrar_mensaje(100, False, MsgBoxStyle.Information, "")
            End If
        End If

        If Control_lista_axentes_cliente.Elementos Is Nothing Then
            If texto_error = "" Then
                texto_error = texto_error & mostrar_mensaje(103, False, MsgBoxStyle.Information, "")
            Else
                texto_error = texto_error & ", " & mostrar_mensaje(103, False, MsgBoxStyle.Information, "")
            End If
        Else
            If Control_lista_axentes_cliente.Elementos.Length <= 0 Then
                If texto_error = "" Then
                    texto_error = texto_error & mostrar_mensaje(103, False, MsgBoxStyle.Information, "")
                Else
                    texto_error = texto_error & ", " & mostrar_mensaje(103, False, MsgBoxStyle.Information, "")
                End If

            End If
        End If


        If texto_error <> "" Then
            mostrar_mensaje(mostrar_mensaje(137, False, MsgBoxStyle.Information, "") & texto_error & ". " & ControlChars.Lf & _
                        mostrar_mensaje(138, False, MsgBoxStyle.Information, ""), MsgBoxStyle.Exclamation)
        End If
    End Sub

    Private Sub Control_lista_axentes_Evento_modificouse(ByVal c As Agentes.Control_lista_axentes) Handles Control_lista_axentes_arquitecto.Evento_modificouse, Control_lista_axentes_cliente.Evento_modificouse
        modificado = True
    End Sub

#End Region


    ''' <summary>
    ''' Same file steps as grabar_datos without saving. Any open viewer is closed first, so only one
    ''' shows the latest _gen.rtf, placed at this form's position inside the same MDI parent.
    ''' </summary>
    Private Sub generar_rtf()
        fichero = Global.funciones.funciones.get_fichero_rtf(Me.Id_Form, Me.idiomaToInt, oConn_Cat, "documentos")
        directorio = Global.funciones.funciones.get_directorio_rtf(Me.Id_Form, Me.idiomaToInt, oConn_Cat, "documentos")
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
    ''' Saves only when modificado is set. The close itself is never cancelled.
    ''' </summary>
    Private Sub frm_reconocimiento_compatibilidad_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
        If modificado Then
            grabar_datos()
            grabar_estado()
        End If
    End Sub

    ''' <summary>
    ''' Opens the project-location editor. Only on OK does it re-read Datos_Proyecto, refresh the
    ''' address field and the cached dataset used by montar_xml, and mark the form modified.
    ''' </summary>
    Private Sub Control_ir_a1_Evento_click_co_rato()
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
