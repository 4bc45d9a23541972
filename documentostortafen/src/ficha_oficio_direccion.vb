' Edits a works direction notice: the user picks architects, a single client and a date, and the
' form combines them with the project's municipality, address and description into a generated RTF
' document. Saving or finalizing stores both agent lists and the date through oConexionP. It then
' looks up the template name and folder through oConn_Cat, writes an XML data file with montar_xml
' and renders it with genera_rtf, which turns the RTF template into XSLT and transforms the XML
' into a _gen.rtf file. A successful save records state 1 and finalizing records state 2, each
' raising evento_estado, while previewing generates without saving. fichero and directorio must be
' filled before montar_xml and genera_rtf run, because every path they use is built from them;
' change handlers set modificado, and closing with it set saves automatically.
Imports funciones.funciones
Imports Agentes.Clase_estructuras_axente

Partial Public Class ficha_oficio_direccion
    Inherits formulario_resx.form_resx


    'Declaramos las conexiones
    Public oConn_Cat As OleDb.OleDbConnection
    ''' <summary>
    ''' oConexionG is only handed on to the project modification dialog, and oConn_Cat only serves
    ''' the template name and folder lookups. oConexionP carries every query, update and state write
    ''' this form makes.
    ''' </summary>
    Public oConexionG As OleDb.OleDbConnection
    Public oConexionP As OleDb.OleDbConnection

    ''' <summary>
    ''' Prefix of every generated file path; it is concatenated directly with directorio, with no
    ''' separator added between the two.
    ''' </summary>
    Public ruta_proyecto As String
    ''' <summary>
    ''' Street address and number joined by one space. Refreshed from Datos_Proyecto on load and
    ''' again by CargaDatosProyecto, then written escaped into the XML.
    ''' </summary>
    Public ubicacion As String
    Public descripcion As String
    '//Para los mensajes
    Private error_txt As String = ""

    Public id_proyecto As Integer

    Private oData_set_p As DataSet
    Private oData_set2_p As DataSet
    Private oData_set_fecha As DataSet
    ''' <summary>
    ''' Shared by every query in the form; callers set its conexion to oConexionP before use and
    ''' close the connection after load and after saving.
    ''' </summary>
    Private oAcceso_datos As New Acceso_datos.Acceso_datos

    ''' <summary>
    ''' Set by any wired change handler or list modification, cleared after the data is stored, and
    ''' checked on closing to decide whether to save automatically.
    ''' </summary>
    Friend modificado As Boolean = False

    ''' <summary>
    ''' Template base name without extension, and its folder under ruta_proyecto; both are filled by
    ''' grabar_datos or generar_rtf from Id_Form and the language.
    ''' </summary>
    Private fichero As String
    Private directorio As String
    ''' <summary>
    ''' Spanish month names for the notice date, indexed by month minus one; Galician ones in Galician.
    ''' </summary>
    Private meses() As String = {"Enero", "Febrero", "Marzo", "Abril", "Mayo", "Junio", "Julio", "Agosto", "Septiembre", "Octubre", "Noviembre", "Diciembre"}
    ''' <summary>
    ''' Holds at most one preview window: generar_rtf closes the previous one before opening a new
    ''' one.
    ''' </summary>
    Private form_visualizador As VisualizadorRTF.visualizadorRTF

    ''' <summary>
    ''' Raised with "doc" after grabar_estado or grabar_estado_finalizar stores the form state.
    ''' </summary>
    Public Event evento_estado(ByVal menu As String)


#Region " Código generado por el Diseñador de Windows Forms "

    ''' <summary>
    ''' Closing and the Control_ir_a1 click are hooked here with AddHandler, because neither handler
    ''' is declared with Handles.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'El Diseñador de Windows Forms requiere esta llamada.
        InitializeComponent()

        AddHandler MyBase.Closing, AddressOf ficha_oficio_direccion_Closing
        AddHandler Control_ir_a1.Evento_click_co_rato, AddressOf Control_ir_a1_Evento_click_co_rato
    End Sub

#End Region

    ''' <summary>
    ''' Loads in a set order: the stored date, the two agent lists and then the project data, with
    ''' the change handlers wired last.
    ''' </summary>
    Private Sub ficha_oficio_direccion_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        oAcceso_datos.conexion = Me.oConexionP
        oData_set_fecha = oAcceso_datos.ejecuta_consulta("SELECT fecha FROM oficio_obra", error_txt)
        ' Only the first row of oficio_obra is used; with no row yet, the picker keeps its default
        ' value.
        If oData_set_fecha.Tables(0).Rows.Count > 0 Then DateTimePicker1.Value = CDate(oData_set_fecha.Tables(0).Rows(0).Item("fecha"))

        Control_lista_axentes_arquitecto.ConexionPrincipal = oConexionP
        Control_lista_axentes_cliente.ConexionPrincipal = Me.oConexionP

        ' The client list accepts a single agent, so the XML normally carries one
        ' nombre_cliente/domicilio_cliente pair.
        Control_lista_axentes_cliente.Numero_maximo_de_elementos = 1

        ' Both lists read the same table. Each is identified by the control passed in plus the
        ' form Name, mirroring the Gardar_datos_lista_axentes calls in grabar_datos.
        Cargar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_arquitecto, Me.Name, Me.oConexionP)
        Cargar_datos_lista_axentes("Agentes_documentos_LOE", Control_lista_axentes_cliente, Me.Name, Me.oConexionP)


        ' Same reading as CargaDatosProyecto, except that error_txt is not checked before the rows
        ' are used.
        Dim oDataSet As DataSet = oAcceso_datos.ejecuta_consulta("SELECT * FROM Datos_Proyecto", error_txt)
        If oDataSet.Tables(0).Rows.Count > 0 Then

            txt_concello.Text = FixNull(oDataSet.Tables(0).Rows(0).Item("municipio"))
            ubicacion = FixNull(oDataSet.Tables(0).Rows(0).Item("direccion")) & " " & FixNull(oDataSet.Tables(0).Rows(0).Item("numero_direccion"))
            descripcion = FixNull(oDataSet.Tables(0).Rows(0).Item("descripcion"))
        End If
        ' Errors while closing are swallowed so that asigna_eventos still runs.
        Try
            oAcceso_datos.cerrar_conexion()
        Catch ex As Exception

        End Try
        ' Wired after the picker and txt_concello have been filled, so loading stored values does
        ' not mark the form modified.
        asigna_eventos(Me.Controls)
    End Sub

    ''' <summary>
    ''' Preview: the list check only shows a warning, and generation goes ahead even when a list is
    ''' empty.
    ''' </summary>
    Private Sub WinButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_visualizar.Click
        comprobar_as_listas_de_axentes()
        generar_rtf()
    End Sub

    ''' <summary>
    ''' Writes the XML data file: one informe root with client name and address pairs, fecha,
    ''' texto_arquitecto, nombres_arquitectos, ubicacion_proyecto, descripcion_obra and concello.
    ''' The file is overwritten on each call, and its path depends on fichero and directorio already
    ''' being set.
    ''' </summary>
    Private Sub montar_xml()

        'Montamos  el xml
        '-----------------
        Dim objWriter As New System.IO.StreamWriter(ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & ".xml", False, System.Text.Encoding.UTF8)

        Dim i, j, k As Integer
        Dim Codigo_xml As String
        Dim cod_axente As String = ""

        Dim nom_axente As String = ""
        Dim texto_clientes As String = ""
        Dim numero_total_de_axente As Integer = 0
        Dim numero_de_axentes As Integer = 0

        Codigo_xml = "<?xml version=""1.0"" encoding=""UTF-8"" ?>"
        Codigo_xml = Codigo_xml & "<?xml-stylesheet href=""24-NBE_CT-79KG.xslt"" type=""text/xsl""?><informe>"

        numero_total_de_axente = 0
        numero_de_axentes = 0
        If Not Me.Control_lista_axentes_arquitecto.Elementos Is Nothing Then
            numero_de_axentes = Me.Control_lista_axentes_arquitecto.Elementos.Length
            For j = 0 To Me.Control_lista_axentes_arquitecto.Elementos.Length - 1

                ' The first name is written bare, middle names get ", " and the last one the language's
                ' " y "/" e ". With three architects the text is "A, B y C", and the codes follow the same
                ' pattern. The counter always equals j.
                If numero_total_de_axente = 0 Then
                    nom_axente = nom_axente & Me.Control_lista_axentes_arquitecto.Elementos(j).axente.nombre & " " & Me.Control_lista_axentes_arquitecto.Elementos(j).axente.apellidos
                    cod_axente = cod_axente & Me.Control_lista_axentes_arquitecto.Elementos(j).axente.cod_colegiado
                Else
                    If numero_total_de_axente < Me.Control_lista_axentes_arquitecto.Elementos.Length - 1 Then
                        nom_axente = nom_axente & ", " & Me.Control_lista_axentes_arquitecto.Elementos(j).axente.nombre & " " & Me.Control_lista_axentes_arquitecto.Elementos(j).axente.apellidos
                        cod_axente = cod_axente & ", " & Me.Control_lista_axentes_arquitecto.Elementos(j).axente.cod_colegiado
                    Else
                        nom_axente = nom_axente & mostrar_mensaje("conjuncion_Y", False) & Me.Control_lista_axentes_arquitecto.Elementos(j).axente.nombre & " " & Me.Control_lista_axentes_arquitecto.Elementos(j).axente.apellidos
                        cod_axente = cod_axente & mostrar_mensaje("conjuncion_Y", False) & Me.Control_lista_axentes_arquitecto.Elementos(j).axente.cod_colegiado
                    End If
                End If
                numero_total_de_axente = numero_total_de_axente + 1
            Next
        End If
        ' More than one architect selects the texto_oficio_direccion_01/02 pair, and one or none
        ' selects 03/04. With two architects the result is "D. A y B \par " followed by text 01,
        ' "c1 y c2" and text 02, where \par is an RTF paragraph break carried inside the text.
        If numero_total_de_axente > 1 Then
            texto_clientes = "D. " & nom_axente & " \par " & mostrar_mensaje("texto_oficio_direccion_01", False) & cod_axente & mostrar_mensaje("texto_oficio_direccion_02", False)
        Else
            texto_clientes = "D. " & nom_axente & " \par " & mostrar_mensaje("texto_oficio_direccion_03", False) & cod_axente & mostrar_mensaje("texto_oficio_direccion_04", False)
        End If

        numero_total_de_axente = 0
        numero_de_axentes = 0
        If Not Me.Control_lista_axentes_cliente.Elementos Is Nothing Then
            numero_de_axentes = Me.Control_lista_axentes_cliente.Elementos.Length
            For j = 0 To Me.Control_lista_axentes_cliente.Elementos.Length - 1

                ' Each client adds its own escaped name and address elements, in list order.
                Codigo_xml = Codigo_xml & "<nombre_cliente>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Me.Control_lista_axentes_cliente.Elementos(j).axente.nombre & " " & Me.Control_lista_axentes_cliente.Elementos(j).axente.apellidos) & "</nombre_cliente>"
                Codigo_xml = Codigo_xml & "<domicilio_cliente>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Me.Control_lista_axentes_cliente.Elementos(j).axente.direccion) & "</domicilio_cliente>"


            Next
        End If

        ' The assignment replaces the field itself, so the Galician names stay in place for later
        ' calls on this form instance.
        If idiomaToInt() = 1 Then meses = New String() {"Xaneiro", "Febreiro", "Marzo", "Abril", "Maio", "Xuño", "Xullo", "Agosto", "Setembro", "Outubro", "Novembro", "Decembro"}
        ' Month 3 picks index 2, so day 5 gives "5 de Marzo de " followed by the year.
        Codigo_xml = Codigo_xml & "<fecha>" & Me.DateTimePicker1.Value.Day.ToString & " de " & meses(Me.DateTimePicker1.Value.Month - 1) & " de " & Me.DateTimePicker1.Value.Year.ToString & "</fecha>"


        Codigo_xml = Codigo_xml & "<texto_arquitecto>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(texto_clientes) & "</texto_arquitecto>"
        Codigo_xml = Codigo_xml & "<nombres_arquitectos>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(nom_axente) & "</nombres_arquitectos>"

        ' Reloads municipality, address and description just before writing, so changes made in
        ' the project data since the form opened reach the notice; the reload does not mark the
        ' form modified.
        Dim estaba_modificado As Boolean = modificado
        ' CargaDatosProyecto sets txt_concello.Text, whose TextChanged handler would set
        ' modificado; the saved value is put back right after.
        CargaDatosProyecto()
        modificado = estaba_modificado
        Codigo_xml = Codigo_xml & "<ubicacion_proyecto>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Me.ubicacion) & "</ubicacion_proyecto>"
        Codigo_xml = Codigo_xml & "<descripcion_obra>" & Global.funciones.clase_xml.pasar_texto_a_texto_xml(Me.descripcion) & "</descripcion_obra>"
        ' The municipality is written upper-cased.
        Codigo_xml = Codigo_xml & "<concello>" & UCase(txt_concello.Text) & "</concello>"
        ' The whole accumulated string, already element-escaped, passes through the accent
        ' conversion before it is written. The closing </informe> is written separately, after
        ' this conversion.
        Codigo_xml = pasar_texto_a_texto_xml_rtf_acentos(Codigo_xml)
        objWriter.WriteLine(Codigo_xml)
        objWriter.WriteLine("</informe>")
        objWriter.Close()

    End Sub


    ''' <summary>
    ''' Uses whatever connection oAcceso_datos currently holds, so callers set it first. The fields
    ''' change only when the query reports no error and returns a row; otherwise the previous values
    ''' stay.
    ''' </summary>
    Private Sub CargaDatosProyecto()
        Dim oDataSet As DataSet = oAcceso_datos.ejecuta_consulta("SELECT * FROM Datos_Proyecto", error_txt)
        If error_txt = "" Then
            If oDataSet.Tables(0).Rows.Count > 0 Then
                txt_concello.Text = FixNull(oDataSet.Tables(0).Rows(0).Item("municipio"))
                ubicacion = FixNull(oDataSet.Tables(0).Rows(0).Item("direccion")) & " " & FixNull(oDataSet.Tables(0).Rows(0).Item("numero_direccion"))
                descripcion = FixNull(oDataSet.Tables(0).Rows(0).Item("descripcion"))
            End If
        End If

    End Sub

    ''' <summary>
    ''' Renders the document in three steps: the shared gen_xslt builds the stylesheet from the RTF
    ''' template, the XML from montar_xml is loaded, and the transform writes fichero_gen.rtf. If
    ''' the XML cannot be loaded, a message is shown and no new output is written.
    ''' </summary>
    Private Sub genera_rtf()
        'Obtenemos la ruta de nuestro proyecto
        Dim appPath As String = System.IO.Directory.GetCurrentDirectory().ToString

        '//Realizamos el proceso para general el xlst con esta clase
        Dim oFunciones As New funciones.funciones
        oFunciones.gen_xslt(Me.fichero & ".rtf", Me.directorio, Me.fichero, ruta_proyecto, "")

        '// generamos un objeto de tipo documento y cargamos el archivo xml que
        '// previamente generamos en la función anterior.
        Dim Documento As New System.Xml.XmlDocument()
        ' With no resolver, external resources such as DTDs are not fetched while loading.
        Documento.XmlResolver = Nothing
        Try
            Documento.Load(ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & ".xml")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            Exit Sub
        End Try


        '// Creamos una instancia a la clase XslTransform
        Dim xslTransform As New System.Xml.Xsl.XslTransform()
        ' The output uses the system default encoding, while the XML was written as UTF-8. The
        ' Finally block closes the writer even when loading or transforming the stylesheet throws,
        ' and the exception still reaches the caller.
        Dim oWriter As New System.Xml.XmlTextWriter(ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & "_gen.rtf", System.Text.Encoding.Default)
        Try
            xslTransform.Load(ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & ".xslt")
            xslTransform.Transform(Documento, Nothing, oWriter, Nothing)
        Finally
            oWriter.Close()
        End Try
        ' Applied to the generated file after the writer is closed.
        Global.funciones.funciones.Quitar_marcas_en_RTF(ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & "_gen.rtf")

    End Sub



    '//Si llega un txt será el que genere el path del fichero xslt
    Private Sub gen_xslt(ByVal rtf As String, ByVal dir As String, ByVal nombre_xslt As String)
        Dim aux_rtf As String
        Dim appPath As String = System.IO.Directory.GetCurrentDirectory().ToString

        Dim file As System.IO.StreamReader
        Try
            file = New System.IO.StreamReader(appPath & dir & System.IO.Path.DirectorySeparatorChar & rtf, System.Text.Encoding.Default)
        Catch ex As Exception
            mostrar_mensaje(41, True, MsgBoxStyle.Exclamation, "")
            Exit Sub
        End Try
        aux_rtf = file.ReadToEnd()

        Dim ini_if As Integer
        Dim ini_if_fin As Integer
        Dim tabla_inicio As Integer
        Dim tabla_fin As Integer
        Dim lastrow_anterior As Integer
        Dim if_nombre As String
        Dim rows_anterior As Integer
        Dim Contenido_column As String
        Dim Contenido_if As String
        Dim rows_ultimo As Integer

        ini_if = aux_rtf.IndexOf("#", 0)
        ' A "#" at index 0 is not treated as a marker.
        If ini_if > 0 Then
            ini_if_fin = aux_rtf.IndexOf("!", ini_if)
            if_nombre = aux_rtf.Substring(ini_if + 1, ini_if_fin - ini_if - 1)
            'Si hay un if busca un row
            tabla_inicio = aux_rtf.IndexOf("#" & if_nombre, ini_if + 1)
            tabla_fin = aux_rtf.IndexOf("!", tabla_inicio + 1)
            ' Walks the \row positions to find the last one before the opening marker
            ' (rows_ultimo) and the first one at or after the closing marker (lastrow_anterior);
            ' together these bound the table row that holds the pair.
            rows_anterior = aux_rtf.IndexOf("\row", 0)
            rows_ultimo = rows_anterior
            lastrow_anterior = aux_rtf.IndexOf("\row", rows_anterior + 1)

            While ini_if > 0 And tabla_inicio > 0
                if_nombre = aux_rtf.Substring(ini_if + 1, ini_if_fin - ini_if - 1)
                While lastrow_anterior <= tabla_inicio
                    If lastrow_anterior < ini_if And rows_anterior < ini_if Then
                        rows_ultimo = lastrow_anterior
                    End If

                    rows_anterior = lastrow_anterior
                    lastrow_anterior = aux_rtf.IndexOf("\row", rows_anterior + 1)

                End While
                rows_anterior = rows_ultimo

                ' The +6 skips the four characters of \row and the two that follow it.
                Contenido_column = aux_rtf.Substring(rows_anterior + 6, lastrow_anterior - rows_anterior)

                ' The template body is the row with both markers removed: text before the opening
                ' marker, text between the two markers, and text after the closing "!" through the
                ' row end, including its \row.
                Contenido_if = aux_rtf.Substring(rows_anterior + 6, ini_if - rows_anterior - 6)
                Contenido_if = Contenido_if & aux_rtf.Substring(ini_if_fin + 1, tabla_inicio - ini_if_fin - 1)
                Contenido_if = Contenido_if & aux_rtf.Substring(tabla_fin + 1, lastrow_anterior - tabla_fin + 5)

                Dim cabecera_for As String = "]]><xsl:apply-templates select=""" & if_nombre & """/>"
                cabecera_for = cabecera_for & "<![CDATA["
                ' Every occurrence of the row text becomes an apply-templates call for the marker
                ' name.
                aux_rtf = Replace(aux_rtf, Contenido_column, cabecera_for)

                Dim cabecera_template As String = "]]></xsl:template><xsl:template match=""" & if_nombre & """>"
                cabecera_template = cabecera_template & "<![CDATA["
                ' The new template is appended at the end. Its leading ]]></xsl:template> closes
                ' the previous template's CDATA and template, and final() closes the last one.
                aux_rtf = aux_rtf & cabecera_template & Contenido_if

                ini_if = aux_rtf.IndexOf("#", rows_anterior + 1)
                If ini_if > 0 Then
                    ini_if_fin = aux_rtf.IndexOf("!", ini_if)

                    if_nombre = Trim(aux_rtf.Substring(ini_if + 1, ini_if_fin - ini_if - 1))
                    tabla_inicio = aux_rtf.IndexOf("#" & if_nombre, ini_if + 1)
                    tabla_fin = aux_rtf.IndexOf("!", tabla_inicio + 1)
                    rows_anterior = aux_rtf.IndexOf("\row", rows_anterior)
                    lastrow_anterior = aux_rtf.IndexOf("\row", rows_anterior + 1)
                End If
            End While

        End If

        aux_rtf = segundo_nivel(aux_rtf)

        Dim nivel_if_anterior As Integer
        Dim if_nombre_fin As Integer
        ' Each reemplazar_coma call replaces every occurrence of that marker, so searching on from
        ' the last position reaches the next distinct name; the loop stops when no "|" remains.
        nivel_if_anterior = aux_rtf.IndexOf("|", 0)
        If Not nivel_if_anterior = -1 Then
            if_nombre_fin = aux_rtf.IndexOf("!", nivel_if_anterior + 1)

            While nivel_if_anterior < aux_rtf.Length
                if_nombre = aux_rtf.Substring(nivel_if_anterior + 1, if_nombre_fin - nivel_if_anterior - 1)
                aux_rtf = reemplazar_coma(aux_rtf, if_nombre)
                nivel_if_anterior = aux_rtf.IndexOf("|", nivel_if_anterior + 1)
                if_nombre_fin = aux_rtf.IndexOf("!", nivel_if_anterior + 1)
                If nivel_if_anterior = -1 Then
                    Exit While
                End If
            End While

        End If

        Dim nivel_if As Integer
        Dim if_nombre_fin_2 As Integer
        ' Here the name is taken from the "@" through the next "!", and the leading "@" is then
        ' dropped.
        nivel_if = aux_rtf.IndexOf("@", 0)
        If Not nivel_if = -1 Then
            While nivel_if < aux_rtf.Length
                if_nombre_fin_2 = aux_rtf.IndexOf("!", nivel_if)
                if_nombre = aux_rtf.Substring(nivel_if, if_nombre_fin_2 - nivel_if)
                if_nombre = if_nombre.Substring(1)
                aux_rtf = reemplazar(aux_rtf, if_nombre)
                nivel_if = aux_rtf.IndexOf("@", nivel_if + 1)
                if_nombre_fin_2 = aux_rtf.IndexOf("!", nivel_if + 1)
                If nivel_if = -1 Then
                    Exit While
                End If
            End While
        End If

        Dim nivel_if_3 As Integer
        Dim if_nombre_fin_3 As Integer
        ' Same scan for "$name!" check markers, each replaced by reemplazar_if.
        nivel_if_3 = aux_rtf.IndexOf("$", 0)
        If Not nivel_if_3 = -1 Then
            if_nombre_fin_3 = aux_rtf.IndexOf("!", nivel_if_3 + 1)
            While nivel_if_3 < aux_rtf.Length
                if_nombre = aux_rtf.Substring(nivel_if_3 + 1, if_nombre_fin_3 - nivel_if_3 - 1)
                aux_rtf = reemplazar_if(aux_rtf, if_nombre)
                nivel_if_3 = aux_rtf.IndexOf("$", nivel_if_3 + 1)
                if_nombre_fin_3 = aux_rtf.IndexOf("!", nivel_if_3 + 1)
                If nivel_if_3 = -1 Then
                    Exit While
                End If
            End While
        End If

        ' cabecera writes {\rtf1 back through xsl:text, so the template's own copy is removed
        ' here.
        aux_rtf = Replace(aux_rtf, "{\rtf1", "") 'xsl no acepta el simbolo "{"

        ' The converted body sits inside the CDATA opened by cabecera and closed by final. Each
        ' replacement begins with ]]> and ends with <![CDATA[ so that this nesting stays balanced.
        Dim cabecera_final As String = cabecera() & aux_rtf & final()
        file.Close()

        'Montamos el xlst en un fichero y lo guardamos en la raiz
        Dim objWriter As New System.IO.StreamWriter(appPath & dir & System.IO.Path.DirectorySeparatorChar & nombre_xslt & ".xslt", False, System.Text.Encoding.UTF8)
        objWriter.WriteLine(cabecera_final)
        objWriter.Close()

    End Sub

    ''' <summary>
    ''' The root template emits {\rtf1 and applies the informe template, whose body opens a CDATA
    ''' section. Because the output method is text, CDATA content is copied out as plain RTF.
    ''' </summary>
    Public Function cabecera() As String
        Dim cabecera_final As String = "<?xml version=""1.0"" encoding=""UTF-8"" ?>"
        cabecera_final = cabecera_final & "<xsl:stylesheet version=""1.0"" xmlns:xsl=""http://www.w3.org/1999/XSL/Transform"">"
        cabecera_final = cabecera_final & "<xsl:output method=""text""/>"
        cabecera_final = cabecera_final & "<xsl:template match=""/"">"
        cabecera_final = cabecera_final & "<xsl:text>{\rtf1</xsl:text>"
        cabecera_final = cabecera_final & "<xsl:apply-templates select=""informe""/>"
        cabecera_final = cabecera_final & "</xsl:template>"
        cabecera_final = cabecera_final & "<xsl:template match=""informe"">"
        cabecera_final = cabecera_final & " <![CDATA["
        Return cabecera_final
    End Function

    Public Function reemplazar(ByVal rtf As String, ByVal valor As String) As String
        Dim Aux_valor As String = "]]><xsl:value-of select=""" & valor & """/>"
        Aux_valor = Aux_valor & "<![CDATA["
        rtf = Replace(rtf, "@" & valor & "!", Aux_valor)
        Return rtf
    End Function

    ''' <summary>
    ''' Builds a for-each that prints the elements named by valor, with ", " between them and " y "
    ''' before the last one. For three items the positions give "A, B y C", and for two they give "A
    ''' y B".
    ''' </summary>
    Public Function reemplazar_coma(ByVal rtf As String, ByVal valor As String) As String
        Dim Aux_valor As String = "]]><xsl:for-each select=""" & valor & """><xsl:value-of select="".""/>"
        Aux_valor = Aux_valor & "<xsl:if test=""position()!=last()-1""><xsl:if test=""position()!=last()""><xsl:text>, </xsl:text></xsl:if></xsl:if><xsl:if test=""position()=last()-1""><xsl:text> y </xsl:text></xsl:if>"
        Aux_valor = Aux_valor & "</xsl:for-each>"
        Aux_valor = Aux_valor & "<![CDATA["
        rtf = Replace(rtf, "|" & valor & "!", Aux_valor)
        Return rtf
    End Function

    ''' <summary>
    ''' "$x!" prints X only when the x element's value attribute equals '1'; otherwise it prints
    ''' nothing.
    ''' </summary>
    Public Function reemplazar_if(ByVal rtf As String, ByVal valor As String) As String
        Dim Aux_valor As String = "]]><xsl:if test=""" & valor & "/@value='1'""><xsl:text>X</xsl:text></xsl:if>"
        Aux_valor = Aux_valor & "<![CDATA["
        rtf = Replace(rtf, "$" & valor & "!", Aux_valor)
        Return rtf
    End Function

    Public Function final() As String
        Dim Aux_valor As String = "]]></xsl:template>"
        Aux_valor = Aux_valor & "</xsl:stylesheet>"
        Return Aux_valor
    End Function

    ''' <summary>
    ''' Same row-to-template conversion as the "#" pass in gen_xslt, using "+" for the opening
    ''' marker and "~" for the closing one. The first "~" is searched from the start of the text,
    ''' and the pair's second "~" is the next one after it. Each found name is shown in a message
    ''' box, and the text comes back unchanged when no "+" beyond index 0 or no "~" exists.
    ''' </summary>
    Public Function segundo_nivel(ByVal codigo As String) As String
        Dim ini_if As Integer = codigo.IndexOf("+", 0)
        Dim ini_if_fin As Integer
        Dim tabla_inicio As Integer
        Dim tabla_fin As Integer
        Dim lastrow_anterior As Integer
        Dim if_nombre As String
        Dim rows_anterior As Integer
        Dim Contenido_column As String
        Dim Contenido_if As String
        Dim rows_ultimo As Integer

        ini_if_fin = codigo.IndexOf("~", 0)
        If ini_if > 0 And ini_if_fin > 0 Then
            if_nombre = codigo.Substring(ini_if + 1, ini_if_fin - ini_if - 1)

            'Si hay un if busca un row
            tabla_inicio = codigo.IndexOf("+" & if_nombre, ini_if + 1)
            tabla_fin = codigo.IndexOf("~", ini_if_fin + 1)
            rows_anterior = codigo.IndexOf("\row", 0)
            lastrow_anterior = codigo.IndexOf("\row", rows_anterior + 1)
        End If
        While ini_if > 0 And tabla_inicio > 0
            if_nombre = codigo.Substring(ini_if + 1, ini_if_fin - ini_if - 1)
            MsgBox(if_nombre, MsgBoxStyle.Critical)
            ' Unlike the "#" pass, the position is advanced before rows_ultimo is updated.
            While lastrow_anterior <= tabla_inicio
                rows_anterior = lastrow_anterior
                lastrow_anterior = codigo.IndexOf("\row", rows_anterior + 1)

                If lastrow_anterior < ini_if And rows_anterior < ini_if Then
                    rows_ultimo = lastrow_anterior
                End If
            End While
            rows_anterior = rows_ultimo

            Contenido_column = codigo.Substring(rows_anterior + 6, lastrow_anterior - rows_anterior)

            Contenido_if = codigo.Substring(rows_anterior + 6, ini_if - rows_anterior - 6)
            Contenido_if = Contenido_if & codigo.Substring(ini_if_fin + 1, tabla_inicio - ini_if_fin - 1)
            Contenido_if = Contenido_if & codigo.Substring(tabla_fin + 1, lastrow_anterior - tabla_fin + 5)

            Dim cabecera_for As String = "]]><xsl:apply-templates select=""" & if_nombre & """/>"
            cabecera_for = cabecera_for & "<![CDATA["
            codigo = Replace(codigo, Contenido_column, cabecera_for)

            Dim cabecera_template As String = "]]></xsl:template><xsl:template match=""" & if_nombre & """>"
            cabecera_template = cabecera_template & "<![CDATA["
            codigo = codigo & cabecera_template & Contenido_if

            ini_if = codigo.IndexOf("+", tabla_inicio + 1)
            If ini_if > 0 Then
                ini_if_fin = codigo.IndexOf("~", ini_if)
                if_nombre = codigo.Substring(ini_if + 1, ini_if_fin - ini_if - 1)
                tabla_inicio = codigo.IndexOf("+" & if_nombre, ini_if + 1)
                tabla_fin = codigo.IndexOf("~", ini_if_fin + 1)
                rows_anterior = codigo.IndexOf("\row", rows_anterior + 1)
                lastrow_anterior = codigo.IndexOf("\row", rows_anterior + 1)
            End If
        End While
        Return codigo
    End Function

    ''' <summary>
    ''' Save: the list check only warns; state 1 is recorded only when grabar_datos returns True.
    ''' </summary>
    Private Sub WinButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_grabar.Click
        comprobar_as_listas_de_axentes()
        If CBool(grabar_datos()) Then
            grabar_estado()
        End If
    End Sub

    ''' <summary>
    ''' Declared without a return type, so it returns a boxed Boolean that callers read with CBool.
    ''' It stores both agent lists and the date first, then clears modificado, resolves fichero and
    ''' directorio, and generates the XML and RTF. On an error from the date update it shows the
    ''' error and returns False without generating anything.
    ''' </summary>
    Private Function grabar_datos()
        Gardar_datos_lista_axentes("Agentes_documentos_LOE", Me.Control_lista_axentes_arquitecto.Name, Me.Name, Me.Control_lista_axentes_arquitecto.Elementos, Me.oConexionP)
        Gardar_datos_lista_axentes("Agentes_documentos_LOE", Me.Control_lista_axentes_cliente.Name, Me.Name, Me.Control_lista_axentes_cliente.Elementos, Me.oConexionP)

        Me.oAcceso_datos.conexion = Me.oConexionP
        ' The one row the notice keeps is made on its first save.
        If Me.oAcceso_datos.ejecuta_consulta("SELECT fecha FROM oficio_obra", error_txt).Tables(0).Rows.Count = 0 Then Me.oAcceso_datos.ejecuta_actualizacion("INSERT INTO oficio_obra (fecha) VALUES (NULL)")
        ' The UPDATE has no WHERE clause, so it sets the date on every oficio_obra row. The date
        ' is stored as short-date text in the current culture and read back with CDate on load.
        Me.error_txt = Me.oAcceso_datos.ejecuta_actualizacion("UPDATE oficio_obra SET " & " fecha=""" & Me.DateTimePicker1.Value.ToShortDateString & """")
        Try
            Me.oAcceso_datos.cerrar_conexion()
        Catch ex As Exception

        End Try
        If Me.error_txt <> "" Then
            MsgBox(Me.error_txt, MsgBoxStyle.Critical)
            Return False
        End If
        ' Cleared once the data is stored, before document generation starts.
        Me.modificado = False

        Me.fichero = get_fichero_rtf(Me.Id_Form, Me.idiomaToInt, Me.oConn_Cat, "documentos")
        Me.directorio = funciones.funciones.get_directorio_rtf(Me.Id_Form, Me.idiomaToInt, Me.oConn_Cat, "documentos")

        montar_xml()

        genera_rtf()

        Return True
    End Function


    ''' <summary>
    ''' Turns a database null into an empty string; any other value gives its ToString result.
    ''' </summary>
    Public Function FixNull(ByVal dbvalue As Object) As String

        If dbvalue Is System.DBNull.Value Then

            Return ""
        Else
            Return dbvalue.ToString
        End If
    End Function

    Private Sub lb_cierra_form_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lb_cierra_form.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Matches controls by their exact lowercase type name, so derived types do not match. Only
    ''' panels are searched recursively, and radio buttons get no handler.
    ''' </summary>
    Private Sub asigna_eventos(ByVal coleccion_controles As System.Windows.Forms.Control.ControlCollection)
        Dim i As Integer

        Dim tipo As String
        Dim checkbox As CheckBox
        Dim textbox As TextBox
        Dim cb_ckeks As CheckedListBox

        For i = 0 To coleccion_controles.Count - 1
            tipo = LCase(coleccion_controles(i).GetType.ToString)

            If tipo = "system.windows.forms.checkbox" Then
                checkbox = CType(coleccion_controles(i), CheckBox)
                AddHandler checkbox.CheckedChanged, AddressOf Me.evento_ckmodificado
            ElseIf tipo = "system.windows.forms.textbox" Then
                textbox = CType(coleccion_controles(i), TextBox)
                AddHandler textbox.TextChanged, AddressOf Me.evento_tbmodificado
            ElseIf tipo = "system.windows.forms.panel" Then
                asigna_eventos(coleccion_controles(i).Controls)
            ElseIf tipo = "system.windows.forms.radiobutton" Then

            ElseIf tipo = "system.windows.forms.datetimepicker" Then
                AddHandler CType(coleccion_controles(i), DateTimePicker).ValueChanged, AddressOf Me.evento_ckmodificado
            ElseIf tipo = "system.windows.forms.checkedlistbox" Then
                cb_ckeks = CType(coleccion_controles(i), CheckedListBox)
                AddHandler cb_ckeks.SelectedValueChanged, AddressOf Me.ck_ListBox_modificado
            End If
        Next
    End Sub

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
    ''' Stores state 1 for this form and language, then notifies listeners.
    ''' </summary>
    Private Sub grabar_estado()
        funciones.funciones.grabar_estado(Me.Id_Form, Me.idiomaToInt, 1, oConexionP)
        RaiseEvent evento_estado("doc")

    End Sub
    ''' <summary>
    ''' Same as grabar_estado, but stores state 2.
    ''' </summary>
    Private Sub grabar_estado_finalizar()
        funciones.funciones.grabar_estado(Me.Id_Form, Me.idiomaToInt, 2, oConexionP)
        RaiseEvent evento_estado("doc")

    End Sub
    ''' <summary>
    ''' Finalize: same flow as save, but records state 2 on success.
    ''' </summary>
    Private Sub btn_finalizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_finalizar.Click
        comprobar_as_listas_de_axentes()
        If CBool(grabar_datos()) Then
            grabar_estado_finalizar()
        End If

    End Sub

    ''' <summary>
    ''' Builds a warning from text 100 when the architect list is absent or empty and text 103 when
    ''' the client list is, joined by ", ", and framed by texts 137 and 138. It only informs the
    ''' user; callers continue either way.
    ''' </summary>
    Private Sub comprobar_as_listas_de_axentes()
        Dim codigos_faltantes As String = ""
        If Me.Control_lista_axentes_arquitecto.Elementos Is Nothing Then
            codigos_faltantes = codigos_faltantes & mostrar_mensaje(100, False, MsgBoxStyle.Information, "")

        ElseIf Me.Control_lista_axentes_arquitecto.Elementos.Length <= 0 Then
            codigos_faltantes = codigos_faltantes & mostrar_mensaje(100, False, MsgBoxStyle.Information, "")
        End If

        If Me.Control_lista_axentes_cliente.Elementos Is Nothing Then
            If codigos_faltantes = "" Then
                codigos_faltantes = codigos_faltantes & mostrar_mensaje(103, False, MsgBoxStyle.Information, "")
            Else
                codigos_faltantes = codigos_faltantes & ", " & mostrar_mensaje(103, False, MsgBoxStyle.Information, "")
            End If
        ElseIf Me.Control_lista_axentes_cliente.Elementos.Length <= 0 Then
            If codigos_faltantes = "" Then
                codigos_faltantes = codigos_faltantes & mostrar_mensaje(103, False, MsgBoxStyle.Information, "")
            Else
                codigos_faltantes = codigos_faltantes & ", " & mostrar_mensaje(103, False, MsgBoxStyle.Information, "")
            End If
        End If
        If Not codigos_faltantes = "" Then
            Me.mostrar_mensaje(mostrar_mensaje(137, False, MsgBoxStyle.Information, "") & codigos_faltantes & ". " & vbLf & mostrar_mensaje(138, False, MsgBoxStyle.Information, ""), MsgBoxStyle.Exclamation)
        End If


    End Sub

    Private Sub Control_lista_axentes_Evento_modificouse(ByVal c As Agentes.Control_lista_axentes) Handles Control_lista_axentes_cliente.Evento_modificouse, Control_lista_axentes_arquitecto.Evento_modificouse
        Me.modificado = True
    End Sub

    ''' <summary>
    ''' Generates the document without saving the data, then shows fichero_gen.rtf in a new viewer.
    ''' The viewer is an MDI child of this form's parent, placed at this form's position.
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
    ''' Saves when there are unsaved changes; grabar_estado runs whatever grabar_datos returns, and
    ''' closing is never cancelled.
    ''' </summary>
    Private Sub ficha_oficio_direccion_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
        If modificado Then
            grabar_datos()
            grabar_estado()
        End If
    End Sub

    ''' <summary>
    ''' Opens the project location dialog. On OK it reloads the project data and marks the form
    ''' modified, so the change is written on the next save or on closing.
    ''' </summary>
    Private Sub Control_ir_a1_Evento_click_co_rato()
        Dim formulario As New forms_comunes.form_modificar_proxecto(oConn_Cat, oConexionP, oConexionG, forms_comunes.tipo_datos_proxecto.localizacion)
        If formulario.ShowDialog() <> DialogResult.OK Then Exit Sub
        oAcceso_datos.conexion = oConexionP
        CargaDatosProyecto()
        modificado = True
    End Sub
End Class
