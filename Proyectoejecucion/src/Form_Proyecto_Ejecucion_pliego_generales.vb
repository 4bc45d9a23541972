' Stores the building and urbanization checkbox choices and the licence data in the project
' database, then builds an RTF document from a template. Saving runs grabar_datos, which writes
' the choices, rewrites the dates table through grabar_datas and calls crear_fichero.
' crear_fichero first fills the agent and project strings, then copies the template chosen by the
' checkboxes. montar_xml then writes an XML file from those strings, and genera_rtf transforms it
' into a "_gen.rtf" file. fichero and directorio are set in crear_fichero and read by both later
' steps, so that order must hold. The viewer button saves first and then opens the generated file.
Imports VisualizadorRTF.pasar_a_rtf
Imports Acceso_datos.Acceso_datos

Partial Public Class Form_Proyecto_Ejecucion_pliego_generales
    Private error_txt As String
    ''' <summary>
    ''' Project database, used for every read and write in this form; oConn_G is only checked for
    ''' Nothing before project data is read.
    ''' </summary>
    Public oConn_P As OleDb.OleDbConnection
    Public oConn_G As OleDb.OleDbConnection
    ''' <summary>
    ''' Used only for looking up the document file name and directory.
    ''' </summary>
    Public oConn_CAT As OleDb.OleDbConnection

    Dim acceso_bd As New Acceso_datos.Acceso_datos
    Public ruta_proyecto As String
    Private funciones As New funciones.funciones
    ''' <summary>
    ''' Set by either checkbox changing and cleared after a save or a load; on closing, a save runs
    ''' only while this is True.
    ''' </summary>
    Private modificado As Boolean = False
    Private form_visualizador As VisualizadorRTF.visualizadorRTF
    ''' <summary>
    ''' Base name and relative directory of the generated documents, set in crear_fichero and
    ''' btn_visualizar_Click and reused by montar_xml and genera_rtf.
    ''' </summary>
    Private fichero As String
    Private directorio As String

    ''' <summary>
    ''' Filled by cargar_datos_proxecto and cargar_agentes just before montar_xml writes them into
    ''' the XML.
    ''' </summary>
    Private sProxecto As String
    Private sConcello As String
    Private sSituacion As String
    Private sPromotores As String
    Private sContratistas As String
    Private sArquitectos As String
    Private sAparejador As String
    Private sDescripcion As String
    Private sLicencia As String

    Private Version As String = ""

    ' Evento Evento_estado
    '    Esta rutina salta cada vez que guardamos los datos en estado.
    '    Saltará a rutina que escucha este evento: Principal.
    '    Me.evento_estado("menu")
    ' ===========================================
    Public Event evento_estado(ByVal menu As String)


    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        ' There is no Handles clause for Closing or the viewer button, so these lines are what
        ' connect save-on-close and the preview button.
        AddHandler Me.Closing, AddressOf Form_Proyecto_Ejecucion_pliego_generales_Closing
        AddHandler btn_visualizar.Click, AddressOf btn_visualizar_Click
    End Sub

    ''' <summary>
    ''' The wait cursor covers the whole save, which includes copying the template and running the
    ''' XSLT transform.
    ''' </summary>
    Private Sub btn_grabar_datos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_grabar_datos.Click
        Dim oldCursor As Cursor = Me.Cursor
        Me.Cursor = Cursors.WaitCursor
        'Grabar datos en capitulo pliego de condiciones generales 

        Me.grabar_estado()
        Me.Cursor = oldCursor

    End Sub
    ''' <summary>
    ''' Saves and regenerates the document, records state 1 for this form and language, then raises
    ''' evento_estado("memoria") so the listener can react.
    ''' </summary>
    Private Sub grabar_estado()
        Me.grabar_datos()
        funciones.grabar_estado(Me.Id_Form, idiomaToInt, 1, Me.oConn_P)

        RaiseEvent evento_estado("memoria")
    End Sub
    ''' <summary>
    ''' Same as grabar_estado but records state 2; it is called from the finish button, whose
    ''' comment marks the chapter as finished.
    ''' </summary>
    Private Sub grabar_estado_finalizar()
        Me.grabar_datos()
        funciones.grabar_estado(Me.Id_Form, idiomaToInt, 2, Me.oConn_P)

        RaiseEvent evento_estado("memoria")
    End Sub
    ''' <summary>
    ''' The agent and project strings must be loaded here because montar_xml reads them right after
    ''' the copy.
    ''' </summary>
    Private Sub crear_fichero()
        Dim origen As String
        Dim fichero_origen As String
        Dim direc_actual As String

        cargar_agentes()
        cargar_datos_proxecto()
        'Damos el valor al fichero segun el idioma.
        fichero_origen = funciones.get_fichero_rtf(Id_Form, idiomaToInt, Me.oConn_CAT, "documentos")
        ' directorio is appended directly to both the working directory and ruta_proyecto, so it
        ' carries its own leading separator.
        directorio = funciones.get_directorio_rtf(Id_Form, idiomaToInt, Me.oConn_CAT, "documentos")

        direc_actual = System.IO.Directory.GetCurrentDirectory.ToString

        ' Both boxes use the combined template, building alone uses the 12- template and
        ' urbanization alone uses the 13- template. In each case the template is copied,
        ' overwriting any earlier copy, to ruta_proyecto + directorio + fichero + ".rtf".
        If ck_edificacion.Checked = True Then
            If ck_urbanizacion.Checked = True Then
                fichero = fichero_origen
                origen = direc_actual & directorio & System.IO.Path.DirectorySeparatorChar & "PC_Edificacion_Urbanizacion.rtf"

                System.IO.File.Copy(origen, Me.ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & ".rtf", True)
            Else
                fichero = fichero_origen
                origen = direc_actual & directorio & System.IO.Path.DirectorySeparatorChar & "12-Pliego_de_Condiciones_generales.rtf"
                System.IO.File.Copy(origen, Me.ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & ".rtf", True)
            End If
        Else
            If ck_urbanizacion.Checked = True Then
                fichero = fichero_origen
                origen = direc_actual & directorio & System.IO.Path.DirectorySeparatorChar & "13-Pliego_de_condiciones_de_urbanizacion_generales.rtf"
                System.IO.File.Copy(origen, Me.ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & ".rtf", True)
            Else
                ' With neither box checked, no XML or RTF is produced and any earlier generated
                ' file stays as it was.
                Exit Sub
            End If
        End If

        ' The XML must exist on disk before genera_rtf loads it.
        montar_xml()
        genera_rtf()
    End Sub
    ''' <summary>
    ''' Month names are filled only for language 0 (Spanish) and 1 (Galician); any other value
    ''' leaves Mes empty, and the date lines would then hold no month name.
    ''' </summary>
    Private Sub montar_xml()
        'Monta un XML para luego general el fichero rtf.
        Dim Mes() As String = New String(11) {}
        Dim title As String
        Dim sw As System.IO.StreamWriter
        ' Append is False, so each save replaces the previous XML.
        sw = New System.IO.StreamWriter(Me.ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & ".xml", False, System.Text.Encoding.UTF8)

        Select Case Me.idiomaToInt
            Case 0 'Castellano 
                Mes(0) = "Enero"
                Mes(1) = "Febrero"
                Mes(2) = "Marzo"
                Mes(3) = "Abril"
                Mes(4) = "Mayo"
                Mes(5) = "Junio"
                Mes(6) = "Julio"
                Mes(7) = "Agosto"
                Mes(8) = "Septiembre"
                Mes(9) = "Octubre"
                Mes(10) = "Noviembre"
                Mes(11) = "Diciembre"
            Case 1 'Gallego
                Mes(0) = "Xaneiro"
                Mes(1) = "Febreiro"
                Mes(2) = "Marzo"
                Mes(3) = "Abril"
                Mes(4) = "Maio"
                Mes(5) = "Xuño"
                Mes(6) = "Xullo"
                Mes(7) = "Agosto"
                Mes(8) = "Setembro"
                Mes(9) = "Outubro"
                Mes(10) = "Novembro"
                Mes(11) = "Decembro"
        End Select
        'Montamos la cabecera del XML.
        title = "<?xml version=""1.0"" encoding=""UTF-8"" ?>"
        ' The stylesheet instruction names fichero + ".xslt", the same file genera_rtf loads from
        ' the project directory.
        title += "<?xml-stylesheet href=""" + fichero + ".xslt"" type=""text/xsl""?>"
        title += "<informe>"

        'llenamos el xml con los datos
        title += "<proxecto>" + Me.sProxecto + "</proxecto>"
        title += "<situacion>" + Me.sSituacion + "</situacion>"
        title += "<descripcion>" + Me.sDescripcion + "</descripcion>"
        ' Month is 1 to 12, so Month - 1 indexes Mes; for example, day 5 of month 3 in Spanish
        ' gives "5 de Marzo de" followed by the year.
        title += "<data_firma_documento>" + Me.Data_firma_documento.Value.Day.ToString + " de " + Mes(Me.Data_firma_documento.Value.Month - 1) + " de " + Me.Data_firma_documento.Value.Year.ToString + "</data_firma_documento>"
        title += "<concello>" + Me.sConcello + "</concello>"
        title += "<arquitecto>" + Me.sArquitectos + "</arquitecto>"
        title += "<aparejador>" + Me.sAparejador + "</aparejador>"
        title += "<promotor>" + Me.sPromotores + "</promotor>"
        title += "<data_licencia>" + Me.Data_licencia.Value.Day.ToString + " de " + Mes(Me.Data_licencia.Value.Month - 1) + " de " + Me.Data_licencia.Value.Year.ToString + "</data_licencia>"
        title += "<numero_licencia>" + Me.tb_NumeroLicencia.Text + "</numero_licencia>"



        'Convertimos a caracteres rtf los acentos (segun rtf 1252).
        title = funciones.pasar_texto_a_texto_xml_rtf_acentos(title)

        '<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<
        sw.WriteLine(title)
        '<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<

        'FINAL
        sw.WriteLine("</informe>")
        ' The writer must be closed so the file is flushed before genera_rtf loads it.
        sw.Close()


    End Sub
    Private Sub genera_rtf()
        ' gen_xslt receives the copied template and the base name; the .xslt file of that name is
        ' loaded below from ruta_proyecto + directorio.
        Me.funciones.gen_xslt(Me.fichero & ".rtf", Me.directorio, Me.fichero, ruta_proyecto, ruta_proyecto)

        Dim direc_actual As String = System.IO.Directory.GetCurrentDirectory.ToString()
        Dim xmldoc As Xml.XmlDocument = New Xml.XmlDocument
        Dim myXslTrans As Xml.Xsl.XslTransform
        Dim myXmlTextWriter As Xml.XmlTextWriter

        'Ponemos el nombre del xml
        direc_actual = System.IO.Directory.GetCurrentDirectory.ToString()

        'ponemos el nombre del xml
        Try
            ' A load failure only shows a message, and the transform below still runs.
            xmldoc.Load(Me.ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & Me.fichero & ".xml")
        Catch err As Exception
            MsgBox(err.Message, MsgBoxStyle.Critical)
        End Try

        myXslTrans = New Xml.Xsl.XslTransform
        ' The output is written in the system default encoding to fichero + "_gen.rtf", which is
        ' the file btn_visualizar_Click opens.
        myXmlTextWriter = New Xml.XmlTextWriter(Me.ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & Me.fichero & "_gen.rtf", System.Text.Encoding.Default)

        myXslTrans.Load(Me.ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & Me.fichero & ".xslt")
        myXslTrans.Transform(CType(xmldoc, Xml.XPath.IXPathNavigable), Nothing, myXmlTextWriter, Nothing)

        myXmlTextWriter.Close()
    End Sub

    Private Sub btn_finalizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_finalizar.Click
        Dim oldCursor As Cursor = Me.Cursor
        Me.Cursor = Cursors.WaitCursor
        'Grabar datos en capitulo pliego de condiciones generales Terminado.
        'Grabar datos 


        Me.grabar_estado_finalizar()
        Me.Cursor = oldCursor

    End Sub

    Private Sub ck_edificacion_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ck_edificacion.CheckedChanged
        modificado = True
    End Sub
    Private Sub ck_urbanizacion_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ck_urbanizacion.CheckedChanged
        modificado = True
    End Sub
    Private Sub lb_cierra_form_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb_cierra_form.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' The first query only tests whether the table exists; an error leads to the Else branch,
    ''' which creates it and inserts both rows. Each key (edificacion, urbanizacion) is then updated
    ''' when exactly one row matches and inserted otherwise. Concatenating Checked puts the literal
    ''' True or False into the SQL.
    ''' </summary>
    Private Sub grabar_datos()

        Dim consulta As String
        Dim ds As DataSet
        Me.acceso_bd.conexion = Me.oConn_P
        ds = Me.acceso_bd.ejecuta_consulta("select * from pliego_condiciones_generales", Me.error_txt)

        If Me.error_txt = "" Then
            'Miramos si existe edificación actualizamos o creamos
            ds = Me.acceso_bd.ejecuta_consulta("select * from pliego_condiciones_generales where incorporacion = ""edificacion""", Me.error_txt)
            If Me.error_txt = "" Then
                ' With zero rows, or with more than one, this takes the insert branch, so two or
                ' more matching rows get one more row.
                If ds.Tables(0).Rows.Count = 1 Then
                    consulta = "UPDATE pliego_condiciones_generales SET " _
                    & " valor = " & ck_edificacion.Checked _
                    & " where incorporacion = ""edificacion"""

                    Me.error_txt = Me.acceso_bd.ejecuta_actualizacion(consulta)
                Else
                    consulta = "INSERT INTO pliego_condiciones_generales (incorporacion, valor)" _
                    & " values (""edificacion""," & ck_edificacion.Checked & ")"

                    Me.error_txt = Me.acceso_bd.ejecuta_actualizacion(consulta)
                End If
            Else
                ' Reached when the select for this key fails; an insert is still tried.
                consulta = "INSERT INTO pliego_condiciones_generales (incorporacion, valor)" _
                & " VALUES (""edificacion""," & ck_edificacion.Checked & ")"

                Me.error_txt = Me.acceso_bd.ejecuta_actualizacion(consulta)

            End If

            'Miramos si existe urbanización actualizamos o creamos
            ds = Me.acceso_bd.ejecuta_consulta("select * from pliego_condiciones_generales where incorporacion = ""urbanizacion""", Me.error_txt)
            If Me.error_txt = "" Then
                If ds.Tables(0).Rows.Count = 1 Then
                    consulta = "UPDATE pliego_condiciones_generales SET " _
                    & " valor = " & ck_urbanizacion.Checked _
                    & " where incorporacion = ""urbanizacion"""

                    Me.error_txt = Me.acceso_bd.ejecuta_actualizacion(consulta)
                Else
                    consulta = "INSERT INTO pliego_condiciones_generales (incorporacion, valor)" _
                    & " VALUES (""urbanizacion""," & ck_urbanizacion.Checked & ")"

                    Me.error_txt = Me.acceso_bd.ejecuta_actualizacion(consulta)
                End If
            Else
                consulta = "INSERT INTO pliego_condiciones_generales (incorporacion, valor)" _
                & " VALUES (""urbanizacion""," & ck_urbanizacion.Checked & ")"

                Me.error_txt = Me.acceso_bd.ejecuta_actualizacion(consulta)

            End If
        Else
            ' CREATE TABLE's error is overwritten by the following inserts, so only the last
            ' statement's error remains in error_txt.
            Me.error_txt = Me.acceso_bd.ejecuta_actualizacion("CREATE TABLE pliego_condiciones_generales (incorporacion TEXT (50) , " _
            & "valor BIT)")

            'crea los registros tanto el de urbanizacion como el de edificacion
            consulta = "INSERT INTO pliego_condiciones_generales (incorporacion, valor)" _
            & " VALUES (""edificacion""," & ck_edificacion.Checked & ")"

            Me.error_txt = Me.acceso_bd.ejecuta_actualizacion(consulta)

            consulta = "INSERT INTO pliego_condiciones_generales (incorporacion, valor)" _
            & " VALUES (""urbanizacion""," & ck_urbanizacion.Checked & ")"

            Me.error_txt = Me.acceso_bd.ejecuta_actualizacion(consulta)
        End If

        'grabamos las datas 
        Me.grabar_datas()
        'Creamos el fichero.
        Me.crear_fichero()

        ' Cleared after the save because the data and the file now match the checkboxes.
        modificado = False

    End Sub
    ''' <summary>
    ''' Deletes every row and then inserts one, so the table keeps a single row that carga_datas
    ''' reads back.
    ''' </summary>
    Private Sub grabar_datas()
        'Borra registros
        Dim sSql As String

        ' The delete's error text is replaced by the insert's below and is never checked.
        sSql = "DELETE * FROM Pliego_generales_datos"
        Me.error_txt = Me.acceso_bd.ejecuta_actualizacion(sSql)

        ' Data_licencia() As Date; Data_firma_documento() As Date; numero_licencia() As String(Int:255)


        'Inserta registro
        sSql = " insert into Pliego_generales_datos " _
        & "(data_licencia," _
        & "data_firma_documento," _
        & "numero_licencia" _
        & ") " _
        & "values (" _
        & "'" & CStr(Data_licencia.Value) & "', " _
        & "'" & CStr(Data_firma_documento.Value) & "', " _
        & "'" & tb_NumeroLicencia.Text.Replace("'", "''") & "') "


        Me.error_txt = Me.acceso_bd.ejecuta_actualizacion(sSql)


    End Sub
    ''' <summary>
    ''' This local acceso_bd shadows the class field.
    ''' </summary>
    Private Sub cargar_datos()
        Dim acceso_bd As New Acceso_datos.Acceso_datos


        acceso_bd.conexion = Me.oConn_P
        Dim consulta As String = "select valor from pliego_condiciones_generales where incorporacion = ""edificacion"""
        Dim ds As DataSet = acceso_bd.ejecuta_consulta(consulta, Me.error_txt)


        If Me.error_txt = "" Then
            If ds.Tables(0).Rows.Count > 0 Then
                ' The urbanization value is only read when an edificacion row exists.
                ck_edificacion.Checked = ds.Tables(0).Rows(0).Item("valor")

                consulta = "select valor from pliego_condiciones_generales where incorporacion = ""urbanizacion"""
                ds = acceso_bd.ejecuta_consulta(consulta, Me.error_txt)
                If ds.Tables(0).Rows.Count > 0 Then
                    ck_urbanizacion.Checked = ds.Tables(0).Rows(0).Item("valor")
                End If

            End If
        End If

        Me.carga_datas()

        ' Setting Checked above fires CheckedChanged, which sets modificado, so it is reset here
        ' so that just opening the form does not trigger a save on close.
        modificado = False

    End Sub

    ''' <summary>
    ''' Only the first row is used, which matches grabar_datas keeping a single row.
    ''' </summary>
    Private Sub carga_datas()

        'Cargar datos
        Dim sSql As String

        If Not Me.oConn_P Is Nothing Then
            Dim acceso_bd As New Acceso_datos.Acceso_datos
            acceso_bd.conexion = Me.oConn_P

            sSql = "SELECT * FROM Pliego_generales_datos"
            Dim ds As DataSet = acceso_bd.ejecuta_consulta(sSql, Error_txt)

            If Error_txt = "" Then
                If ds.Tables(0).Rows.Count > 0 Then
                    Data_licencia.Value = funciones.FixNull(ds.Tables(0).Rows(0).Item("data_licencia"))
                    Data_firma_documento.Value = funciones.FixNull(ds.Tables(0).Rows(0).Item("data_firma_documento"))

                    tb_NumeroLicencia.Text = funciones.FixNull(ds.Tables(0).Rows(0).Item("numero_licencia"))

                End If
            End If
            acceso_bd.cerrar_conexion()
        End If
    End Sub
    Private Sub cargar_datos_proxecto()
        Dim acceso_bd As Acceso_datos.Acceso_datos
        Dim ds As DataSet
        Dim x_error As String


        ' Both connections must be set, although only oConn_P is queried; otherwise the strings
        ' keep their previous values.
        If Not Me.oConn_G Is Nothing And Not Me.oConn_P Is Nothing Then
            acceso_bd = New Acceso_datos.Acceso_datos

            acceso_bd.conexion = Me.oConn_P

            Dim sSQl As String = "SELECT * FROM Datos_Proyecto"
            ds = acceso_bd.ejecuta_consulta(sSQl, x_error)


            If x_error = "" Then
                If ds.Tables(0).Rows.Count > 0 Then

                    Me.sDescripcion = funciones.FixNull(ds.Tables(0).Rows(0).Item("descripcion"))
                    ' Joins street, number, municipality and province with ", ".
                    Me.sSituacion = funciones.FixNull(ds.Tables(0).Rows(0).Item("direccion")) + ", " + funciones.FixNull(ds.Tables(0).Rows(0).Item("numero_direccion")) + ", " + funciones.FixNull(ds.Tables(0).Rows(0).Item("municipio")) + ", " + funciones.FixNull(ds.Tables(0).Rows(0).Item("provincia"))


                    Me.sProxecto = funciones.FixNull(ds.Tables(0).Rows(0).Item("nombre_proy"))
                    Me.sConcello = funciones.FixNull(ds.Tables(0).Rows(0).Item("municipio"))

                End If
            End If
            acceso_bd.cerrar_conexion()

        End If
    End Sub

    ''' <summary>
    ''' A query exception is caught, and ds_agentes is still passed on to devuelve_nombre_agentes.
    ''' </summary>
    Private Sub cargar_agentes()

        Dim ds_agentes As DataSet
        Dim acceso_bd As Acceso_datos.Acceso_datos = New Acceso_datos.Acceso_datos
        Dim error_ As String
        Dim sSql As String

        Try
            acceso_bd.conexion = Me.oConn_P
            sSql = "SELECT * FROM Datos_Agentes  "
            ds_agentes = acceso_bd.ejecuta_consulta(sSql, error_)

        Catch ex As Exception
            error_ = ex.Message
        End Try

        ' Agent type 4 fills sPromotores, 1 fills sArquitectos and 2 fills sAparejador.
        Me.sPromotores = devuelve_nombre_agentes(ds_agentes, 4)
        Me.sArquitectos = devuelve_nombre_agentes(ds_agentes, 1)
        Me.sAparejador = devuelve_nombre_agentes(ds_agentes, 2)


    End Sub
    ''' <summary>
    ''' Selects the rows whose id_tipo equals iTipoAgente and joins them as "Nombre  Apellido" (two
    ''' spaces) separated by ", ". For example, two matches give "Ana  Ruiz, Luis  Pena". With no
    ''' matches it returns "".
    ''' </summary>
    Private Function devuelve_nombre_agentes(ByVal ds As DataSet, ByVal iTipoAgente As Integer) As String
        Dim filtro As String
        Dim rows() As DataRow
        Dim agentes As String = ""
        Dim i As Integer


        filtro = " ((id_tipo) = " & iTipoAgente & ")"

        rows = ds.Tables(0).Select(filtro)
        If rows.Length > 0 Then
            For i = 0 To rows.Length - 1
                If i = 0 Then
                    agentes = funciones.FixNull(rows(i).Item("Nombre")) + "  " _
                    & funciones.FixNull(rows(i).Item("Apellido"))
                Else
                    agentes = agentes + ", " + funciones.FixNull(rows(i).Item("Nombre")) + "  " _
                    & funciones.FixNull(rows(i).Item("Apellido"))
                End If
            Next
        End If

        Return agentes
    End Function

    ''' <summary>
    ''' The dates table must exist before cargar_datos reads it through carga_datas.
    ''' </summary>
    Private Sub Form_Proyecto_Ejecucion_pliego_generales_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        funciones.compruebaExisteTabla("Pliego_generales_datos", Me.oConn_P, " (data_licencia DATETIME, data_firma_documento DATETIME, numero_licencia text(255)) ")

        Me.cargar_datos()
    End Sub

    Private Sub btn_visualizar_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Saving first regenerates the document, unless both boxes are unchecked, in which case
        ' the viewer shows whatever "_gen.rtf" already exists.
        grabar_datos()
        fichero = get_fichero_rtf(Id_Form, idiomaToInt, oConn_Cat, "documentos")
        directorio = get_directorio_rtf(Id_Form, idiomaToInt, oConn_Cat, "documentos")
        ' Any previous viewer is closed, so this form keeps one viewer open.
        If Not form_visualizador Is Nothing Then
            form_visualizador.Close()
        End If
        form_visualizador = New VisualizadorRTF.visualizadorRTF
        form_visualizador.fichero = ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & "_gen.rtf"
        form_visualizador.MdiParent = Me.MdiParent
        form_visualizador.Show()
    End Sub

    ''' <summary>
    ''' Saves with state 1 only when a checkbox changed since the last save or load.
    ''' </summary>
    Private Sub Form_Proyecto_Ejecucion_pliego_generales_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
        If modificado Then
            grabar_estado()
        End If
    End Sub
End Class
