' Keeps two document options (building and urbanization) plus licence date, signature date and
' licence number in the project database, and builds a particular-conditions RTF document from
' them. Every save runs grabar_datos, which writes the options, then grabar_datas, then
' crear_fichero. crear_fichero copies a template chosen by the checkboxes, montar_xml writes the
' project and agent data as XML, and genera_rtf applies a stylesheet to produce the "_gen.rtf"
' file that the preview opens. The fields fichero and directorio are set in crear_fichero and read
' by the later steps. The project and agent strings are filled just before montar_xml reads them.
Imports System.IO
Imports System.Xml
Imports System.Xml.Xsl

Partial Public Class Form_Proyecto_Ejecucion_pliego_particulares
    Inherits formulario_resx.form_resx

    ''' <summary>
    ''' Receives the error text from each data-access call and is overwritten every time; steps
    ''' compare it with "" to decide whether the previous query succeeded.
    ''' </summary>
    Private error_txt As String
    ''' <summary>
    ''' oConn_P must be assigned before Load, which reads and creates tables through it. oConn_CAT
    ''' is used to look up the template name and folder, and oConn_G is only tested for Nothing.
    ''' </summary>
    Public oConn_P, oConn_G, oConn_CAT As OleDb.OleDbConnection
    ''' <summary>
    ''' Paths are built as ruta_proyecto &amp; directorio &amp; separator &amp; fichero, with
    ''' nothing inserted between the first two parts.
    ''' </summary>
    Public ruta_proyecto As String
    Private funciones As New funciones.funciones
    ''' <summary>
    ''' Set only by the two checkbox handlers and cleared after each save or load; the Closing
    ''' handler saves only while it is True.
    ''' </summary>
    Private modificado As Boolean = False
    Private acceso_bd As New Acceso_datos.Acceso_datos
    ''' <summary>
    ''' Kept so that a new preview can close the previous viewer first.
    ''' </summary>
    Private form_visualizador As VisualizadorRTF.visualizadorRTF


    ''' <summary>
    ''' Base name of the template without an extension, shared by the .rtf, .xml, .xslt and _gen.rtf
    ''' files.
    ''' </summary>
    Private fichero As String
    ''' <summary>
    ''' Subfolder joined directly onto both the working directory and ruta_proyecto, so it has to
    ''' carry its own leading separator.
    ''' </summary>
    Private directorio As String
    ''' <summary>
    ''' These strings are written into the XML by montar_xml; cargar_datos_proxecto and
    ''' cargar_agentes fill the ones it uses.
    ''' </summary>
    Private sProxecto, sConcello, sSituacion, sPromotores, sContratistas, sArquitectos, sAparejador, sDescripcion, sLicencia As String
    Private Version As String = ""


#Region "Eventos"
    ''' <summary>
    ''' Raised with "memoria" after each save so a listener can refresh its status display.
    ''' </summary>
    Public Event evento_estado(ByVal menu As String)
#End Region

    Public Sub New()
        MyBase.New()
        InitializeComponent()
        ' These two handlers have no Handles clause, so they are wired here.
        AddHandler MyBase.Closing, AddressOf Form_Proyecto_Ejecucion_pliego_particulares_Closing
        AddHandler btn_visualizar.Click, AddressOf btn_visualizar_Click
    End Sub

    Private Sub btn_grabar_datos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_grabar_datos.Click
        ' The caller's cursor is restored after the save, which includes regenerating the
        ' document.
        Dim sCursor As Cursor = Cursor
        Cursor = Cursors.WaitCursor
        grabar_estado()
        Cursor = sCursor
    End Sub

    ''' <summary>
    ''' Writes the data and the document first, then records status code 1 for this form and
    ''' language.
    ''' </summary>
    Private Sub grabar_estado()
        grabar_datos()
        Global.funciones.funciones.grabar_estado(Id_Form, idiomaToInt, 1, oConn_P)
        RaiseEvent evento_estado("memoria")
    End Sub
    ''' <summary>
    ''' Same sequence as grabar_estado, but records status code 2; used by the finish button.
    ''' </summary>
    Private Sub grabar_estado_finalizar()
        grabar_datos()
        Global.funciones.funciones.grabar_estado(Id_Form, idiomaToInt, 2, oConn_P)
        RaiseEvent evento_estado("memoria")
    End Sub
    ''' <summary>
    ''' The agents and project data are loaded first because montar_xml reads those fields. Both
    ''' boxes checked selects the combined template, building alone selects the "12-" template and
    ''' urbanization alone selects the "13-" template. The chosen template is copied from the
    ''' working directory into the project folder as fichero.rtf, overwriting any existing file.
    ''' </summary>
    Private Sub crear_fichero()

        Dim ruta_actual As String
        Dim sRuta_memoria_descriptiva As String

        cargar_agentes()
        cargar_datos_proxecto()
        Dim plantilla_rtf As String
        plantilla_rtf = Global.funciones.funciones.get_fichero_rtf(Id_Form, idiomaToInt, oConn_CAT, "documentos")
        directorio = Global.funciones.funciones.get_directorio_rtf(Id_Form, idiomaToInt, oConn_CAT, "documentos")


        ' The current working directory serves as the application root for the source templates,
        ' so changing it breaks the copy.
        ruta_actual = Directory.GetCurrentDirectory.ToString
        If ck_edificacion.Checked = True Then
            If ck_urbanizacion.Checked Then
                fichero = plantilla_rtf
                sRuta_memoria_descriptiva = ruta_actual & directorio & System.IO.Path.DirectorySeparatorChar & "PC_Edificacion_urbanizacion_particulares.rtf"
                System.IO.File.Copy(sRuta_memoria_descriptiva, ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & ".rtf", True)
            Else
                fichero = plantilla_rtf
                sRuta_memoria_descriptiva = ruta_actual & directorio & System.IO.Path.DirectorySeparatorChar & "12-Pliego_de_Condiciones_particulares.rtf"
                System.IO.File.Copy(sRuta_memoria_descriptiva, ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & ".rtf", True)
            End If
        Else
            If ck_urbanizacion.Checked Then
                fichero = plantilla_rtf
                sRuta_memoria_descriptiva = ruta_actual & directorio & System.IO.Path.DirectorySeparatorChar & "13-Pliego_de_condiciones_de_urbanizacion_particulares.rtf"
                System.IO.File.Copy(sRuta_memoria_descriptiva, ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & ".rtf", True)
            Else
                ' With neither option checked, no XML or RTF is produced, and any earlier _gen.rtf
                ' stays as it was.
                Exit Sub
            End If
        End If


        montar_xml()

        genera_rtf()
    End Sub


    ''' <summary>
    ''' Writes fichero.xml next to the copied template, replacing any previous file. Month names
    ''' come from Meses(Month - 1), so month 3 prints as "Marzo" in both languages. For a language
    ''' other than the two handled, the month names stay empty.
    ''' </summary>
    Private Sub montar_xml()
        Dim Meses(11) As String
        Dim fichero_xml As System.IO.StreamWriter

        fichero_xml = New System.IO.StreamWriter(ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & ".xml", False, System.Text.Encoding.UTF8)

        Select Case idiomaToInt()
            Case Idiomas.IdiomasUtilidades.Idiomas.galego
                Meses(0) = "Xaneiro"
                Meses(1) = "Febreiro"
                Meses(2) = "Marzo"
                Meses(3) = "Abril"
                Meses(4) = "Maio"
                Meses(5) = "Xuño"
                Meses(6) = "Xullo"
                Meses(7) = "Agosto"
                Meses(8) = "Setembro"
                Meses(9) = "Outubro"
                Meses(10) = "Novembro"
                Meses(11) = "Decembro"
            Case Idiomas.IdiomasUtilidades.Idiomas.espanol
                Meses(0) = "Enero"
                Meses(1) = "Febrero"
                Meses(2) = "Marzo"
                Meses(3) = "Abril"
                Meses(4) = "Mayo"
                Meses(5) = "Junio"
                Meses(6) = "Julio"
                Meses(7) = "Agosto"
                Meses(8) = "Septiembre"
                Meses(9) = "Octubre"
                Meses(10) = "Noviembre"
                Meses(11) = "Diciembre"
        End Select
        Dim texto_xml As String
        texto_xml = "<?xml version=""1.0"" encoding=""UTF-8"" ?>"
        ' The stylesheet reference uses the same base name that genera_rtf loads as fichero.xslt.
        texto_xml = texto_xml & "<?xml-stylesheet href=""" & fichero & ".xslt"" type=""text/xsl""?><informe>"
        ' Values are concatenated without escaping.
        texto_xml = texto_xml & "<proxecto>" & sProxecto & "</proxecto>"
        texto_xml = texto_xml & "<situacion>" & sSituacion & "</situacion>"
        texto_xml = texto_xml & "<descripcion>" & sDescripcion & "</descripcion>"
        texto_xml = texto_xml & "<data_firma_documento>" & Data_firma_documento.Value.Day.ToString & " de " & Meses(Data_firma_documento.Value.Month - 1) & " de " & Data_firma_documento.Value.Year.ToString & "</data_firma_documento>"

        texto_xml = texto_xml & "<concello>" & sConcello & "</concello>"

        texto_xml = texto_xml & "<arquitecto>" & sArquitectos & "</arquitecto>"
        texto_xml = texto_xml & "<aparejador>" & sAparejador & "</aparejador>"
        texto_xml = texto_xml & "<promotor>" & sPromotores & "</promotor>"

        texto_xml = texto_xml & "<data_licencia>" & Data_licencia.Value.Day.ToString & " de " & Meses(Data_licencia.Value.Month - 1) & " de " & Data_licencia.Value.Year.ToString & "</data_licencia>"
        texto_xml = texto_xml & "<numero_licencia>" & tb_NumeroLicencia.Text & "</numero_licencia>"

        ' The converter runs over the whole assembled text, tags included; the closing </informe>
        ' is written afterwards, outside the conversion.
        texto_xml = Global.funciones.funciones.pasar_texto_a_texto_xml_rtf_acentos(texto_xml)
        fichero_xml.WriteLine(texto_xml)
        fichero_xml.WriteLine("</informe>")
        fichero_xml.Close()
    End Sub

    ''' <summary>
    ''' gen_xslt receives the copied template name, the folder, the base name and the project path
    ''' twice. The stylesheet fichero.xslt is then loaded from the same folder and applied to
    ''' fichero.xml to write fichero_gen.rtf.
    ''' </summary>
    Private Sub genera_rtf()
        funciones.gen_xslt(fichero & ".rtf", directorio, fichero, ruta_proyecto, ruta_proyecto)

        Dim ruta_actual As String
        ' Create a new XmlDocument. 
        ruta_actual = Directory.GetCurrentDirectory.ToString
        Dim doc As XmlDocument = New XmlDocument
        ' With no resolver, loading does not fetch external DTDs or entities.
        doc.XmlResolver = Nothing

        ' Load data into the XmlDocument from the file specified. 

        ruta_actual = Directory.GetCurrentDirectory.ToString
        Try
            doc.Load(ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & ".xml")
        Catch e As Exception
            ' A load error is only reported, and execution continues into the transform with
            ' whatever the document holds.
            MsgBox(e.Message, MsgBoxStyle.Critical)
        End Try
        ' Load the stylesheet. 
        Dim myXslTransform As XslTransform = New XslTransform
        Dim it As XmlTextWriter
        ' Execute the transform and output the results to a file.
        it = New XmlTextWriter(ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & "_gen" & ".rtf", System.Text.Encoding.Default)
        myXslTransform.Load(ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & ".xslt")
        myXslTransform.Transform(doc, Nothing, it, Nothing)
        it.Close()

    End Sub


    ''' <summary>
    ''' Finish button: the same save as btn_grabar_datos, but it records status code 2.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_finalizar.Click
        Dim sCursor As Cursor = Cursor
        Cursor = Cursors.WaitCursor
        grabar_estado_finalizar()
        Cursor = sCursor
    End Sub

    ''' <summary>
    ''' Closing the form raises Closing, which saves if the checkboxes changed.
    ''' </summary>
    Private Sub lb_cierra_form_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb_cierra_form.Click
        Close()
    End Sub

    Private Sub ck_edificacion_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ck_edificacion.CheckedChanged
        modificado = True
    End Sub

    Private Sub ck_urbanizacion_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ck_urbanizacion.CheckedChanged
        modificado = True
    End Sub


    ''' <summary>
    ''' Upserts one row per key ("edificacion", "urbanizacion"). The probe query over the whole
    ''' table decides the path: if it fails, the table is created and both rows are inserted.
    ''' Otherwise, exactly one matching row is updated, and any other count, including duplicates or
    ''' a lookup error, adds a new row. The document is rebuilt on every save.
    ''' </summary>
    Private Sub grabar_datos()
        Dim sSQL As String
        Dim oDs As DataSet

        'ITEMS INCORPORADAS
        acceso_bd.conexion = oConn_P
        oDs = acceso_bd.ejecuta_consulta("select * from pliego_condiciones_particulares", error_txt)
        If error_txt = "" Then
            oDs = acceso_bd.ejecuta_consulta("select * from pliego_condiciones_particulares where incorporacion = ""edificacion""", error_txt)
            If error_txt = "" Then
                If oDs.Tables(0).Rows.Count = 1 Then
                    ' Checked is converted to the text True or False inside the SQL string.
                    sSQL = "UPDATE pliego_condiciones_particulares SET  valor = " & ck_edificacion.Checked & " where incorporacion = " & """" & "edificacion" & """"
                    error_txt = acceso_bd.ejecuta_actualizacion(sSQL)
                Else
                    sSQL = "INSERT INTO pliego_condiciones_particulares (incorporacion, valor) values (""edificacion""," & ck_edificacion.Checked & ")"
                    error_txt = acceso_bd.ejecuta_actualizacion(sSQL)
                End If
            Else
                sSQL = "INSERT INTO pliego_condiciones_particulares (incorporacion, valor) VALUES (""edificacion""," & ck_edificacion.Checked & ")"
                error_txt = acceso_bd.ejecuta_actualizacion(sSQL)
            End If

            oDs = acceso_bd.ejecuta_consulta("select * from pliego_condiciones_particulares where incorporacion = ""urbanizacion""", error_txt)
            If error_txt = "" Then
                If oDs.Tables(0).Rows.Count = 1 Then
                    sSQL = "UPDATE pliego_condiciones_particulares SET  valor = " & ck_urbanizacion.Checked & " where incorporacion = " & """" & "urbanizacion" & """"
                    error_txt = acceso_bd.ejecuta_actualizacion(sSQL)
                Else
                    sSQL = "INSERT INTO pliego_condiciones_particulares (incorporacion, valor) VALUES (""urbanizacion""," & ck_urbanizacion.Checked & ")"
                    error_txt = acceso_bd.ejecuta_actualizacion(sSQL)
                End If
            Else
                sSQL = "INSERT INTO pliego_condiciones_particulares (incorporacion, valor) VALUES (""urbanizacion""," & ck_urbanizacion.Checked & ")"
                error_txt = acceso_bd.ejecuta_actualizacion(sSQL)
            End If
        Else 'no existe la tabla
            ' Any error from CREATE TABLE is overwritten by the following inserts.
            error_txt = acceso_bd.ejecuta_actualizacion("CREATE TABLE pliego_condiciones_particulares " & _
                        "(incorporacion TEXT (50) , valor BIT)")

            sSQL = "INSERT INTO pliego_condiciones_particulares (incorporacion, valor) VALUES (""edificacion""," & ck_edificacion.Checked & ")"
            error_txt = acceso_bd.ejecuta_actualizacion(sSQL)
            sSQL = "INSERT INTO pliego_condiciones_particulares (incorporacion, valor) VALUES (""urbanizacion""," & ck_urbanizacion.Checked & ")"
            error_txt = acceso_bd.ejecuta_actualizacion(sSQL)
        End If
        grabar_datas()
        crear_fichero()
        ' Cleared last so that a save never leaves the form marked as changed.
        modificado = False
    End Sub
    ''' <summary>
    ''' Keeps a single row by deleting all rows before inserting. The dates are quoted using the
    ''' Date type's default string conversion, which depends on the current culture. Quotes in the
    ''' licence number are doubled, so O'Neil becomes 'O''Neil'.
    ''' </summary>
    Private Sub grabar_datas()
        Dim sSQL As String
        sSQL = "DELETE * FROM Pliego_particulares_datos"
        error_txt = acceso_bd.ejecuta_actualizacion(sSQL)
        sSQL = " insert into Pliego_particulares_datos (data_licencia,data_firma_documento,numero_licencia) values ("
        sSQL = sSQL & "'" & Data_licencia.Value & "', "
        sSQL = sSQL & "'" & Data_firma_documento.Value & "', "
        sSQL = sSQL & "'" & tb_NumeroLicencia.Text.Replace("'", "''") & "') "
        error_txt = acceso_bd.ejecuta_actualizacion(sSQL)
    End Sub

#Region "cargar datos"
    ''' <summary>
    ''' A local acceso_bd hides the field. Urbanization is read only when an "edificacion" row
    ''' exists, and the error from that second query is not checked.
    ''' </summary>
    Private Sub cargar_datos()
        Dim acceso_bd As New Acceso_datos.Acceso_datos
        Dim sSQL As String
        Dim oDs As DataSet
        acceso_bd.conexion = oConn_P
        'ITEMS INCORPORADAS
        sSQL = "select valor from pliego_condiciones_particulares where incorporacion = ""edificacion"""
        oDs = acceso_bd.ejecuta_consulta(sSQL, error_txt)
        If error_txt = "" Then
            If oDs.Tables(0).Rows.Count > 0 Then
                ck_edificacion.Checked = oDs.Tables(0).Rows(0).Item("valor")
                sSQL = "select valor from pliego_condiciones_particulares where incorporacion = ""urbanizacion"""
                oDs = acceso_bd.ejecuta_consulta(sSQL, error_txt)
                If oDs.Tables(0).Rows.Count > 0 Then
                    ck_urbanizacion.Checked = oDs.Tables(0).Rows(0).Item("valor")
                End If
            End If
        End If
        carga_datas()
        ' Needed because setting Checked above fires CheckedChanged, which sets modificado to
        ' True.
        modificado = False
    End Sub
    ''' <summary>
    ''' Reads only the first row, if there is one, and closes the helper's connection afterwards; it
    ''' does nothing while oConn_P is Nothing.
    ''' </summary>
    Private Sub carga_datas()
        Dim acceso_bd As Acceso_datos.Acceso_datos
        Dim sSQL As String  ''primera consulta datas
        Dim odt As DataSet
        If Not oConn_P Is Nothing Then
            acceso_bd = New Acceso_datos.Acceso_datos
            acceso_bd.conexion = oConn_P
            sSQL = "SELECT * FROM Pliego_Particulares_datos"
            odt = acceso_bd.ejecuta_consulta(sSQL, error_txt)
            If error_txt = "" Then
                If odt.Tables(0).Rows.Count > 0 Then
                    Data_licencia.Value = Global.funciones.funciones.FixNull(odt.Tables(0).Rows(0).Item("data_licencia"))
                    Data_firma_documento.Value = Global.funciones.funciones.FixNull(odt.Tables(0).Rows(0).Item("data_firma_documento"))
                    tb_NumeroLicencia.Text = Global.funciones.funciones.FixNull(odt.Tables(0).Rows(0).Item("numero_licencia"))
                End If
            End If
            acceso_bd.cerrar_conexion()
        End If
    End Sub
    ''' <summary>
    ''' Requires both connections but queries only oConn_P and reads only the first row; if no row
    ''' exists, the fields keep their previous values.
    ''' </summary>
    Private Sub cargar_datos_proxecto()
        Dim sSQL As String
        Dim oDs As DataSet
        Dim acceso_bd As Acceso_datos.Acceso_datos
        Dim sError As String
        If Not oConn_G Is Nothing And Not oConn_P Is Nothing Then
            ''primera consulta 
            acceso_bd = New Acceso_datos.Acceso_datos
            acceso_bd.conexion = oConn_P
            sSQL = "SELECT * FROM Datos_Proyecto"
            oDs = acceso_bd.ejecuta_consulta(sSQL, sError)

            If sError = "" Then
                If oDs.Tables(0).Rows.Count > 0 Then
                    sDescripcion = Global.funciones.funciones.FixNull(oDs.Tables(0).Rows(0).Item("descripcion"))
                    ' The parts are joined with ", ": direccion "A", number "3", municipio "B" and
                    ' provincia "C" give "A, 3, B, C".
                    sSituacion = Global.funciones.funciones.FixNull(oDs.Tables(0).Rows(0).Item("direccion")) & ", " & _
                        Global.funciones.funciones.FixNull(oDs.Tables(0).Rows(0).Item("numero_direccion")) & ", " & _
                        Global.funciones.funciones.FixNull(oDs.Tables(0).Rows(0).Item("municipio")) & ", " & _
                        Global.funciones.funciones.FixNull(oDs.Tables(0).Rows(0).Item("provincia"))
                    sProxecto = Global.funciones.funciones.FixNull(oDs.Tables(0).Rows(0).Item("nombre_proy"))
                    sConcello = Global.funciones.funciones.FixNull(oDs.Tables(0).Rows(0).Item("municipio"))
                End If
            End If
            acceso_bd.cerrar_conexion()
        End If
    End Sub

    ''' <summary>
    ''' A query exception is caught into sError, and the same ds is then passed to all three name
    ''' lookups.
    ''' </summary>
    Private Sub cargar_agentes()
        Dim acceso_bd As New Acceso_datos.Acceso_datos
        Dim ds As DataSet
        Dim sError As String
        Dim mensaje As String = ""

        Try
            acceso_bd.conexion = oConn_P
            ds = acceso_bd.ejecuta_consulta("SELECT * FROM Datos_Agentes  ", sError)
        Catch ex As Exception
            sError = ex.Message
        End Try

        sPromotores = devuelve_nombre_agentes(ds, Global.funciones.constantes.tipos_agentes.promotor)
        sArquitectos = devuelve_nombre_agentes(ds, Global.funciones.constantes.tipos_agentes.arquitecto)
        sAparejador = devuelve_nombre_agentes(ds, Global.funciones.constantes.tipos_agentes.aparejador)
    End Sub
    ''' <summary>
    ''' Filters with DataTable.Select on id_tipo. Each entry is Nombre, two spaces, then Apellido,
    ''' and entries are separated by ", ". Two rows give "N1  A1, N2  A2"; no rows give "".
    ''' </summary>
    Private Function devuelve_nombre_agentes(ByVal ds As DataSet, ByVal iTipoAgente As Integer) As String
        Dim nombres_agentes As String = ""
        Dim filtro As String = " ((id_tipo) = " & iTipoAgente & ")"
        Dim rows() As DataRow = ds.Tables(0).Select(filtro)
        If rows.Length > 0 Then
            For n As Integer = 0 To rows.Length - 1
                If n = 0 Then
                    nombres_agentes = Global.funciones.funciones.FixNull(rows(n).Item("Nombre")) & "  " & Global.funciones.funciones.FixNull(rows(n).Item("Apellido"))
                Else
                    nombres_agentes = nombres_agentes & ", " & Global.funciones.funciones.FixNull(rows(n).Item("Nombre")) & "  " & Global.funciones.funciones.FixNull(rows(n).Item("Apellido"))
                End If
            Next
        End If
        Return nombres_agentes
    End Function
#End Region

    Private Sub Form_Proyecto_Ejecucion_pliego_particulares_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The table must exist before carga_datas reads it.
        Global.funciones.funciones.compruebaExisteTabla("Pliego_particulares_datos", oConn_P, " (data_licencia DATETIME, data_firma_documento DATETIME, numero_licencia text(255)) ")

        cargar_datos()
    End Sub

    Private Sub Form_Proyecto_Ejecucion_pliego_particulares_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.GotFocus
        ' Brings to front whichever child control of the parent lies at point (2, 200).
        Me.Parent.GetChildAtPoint(New Point(2, 200)).BringToFront()

    End Sub

    Private Sub btn_visualizar_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Saving first regenerates _gen.rtf. The name and folder are then fetched again, and
        ' oConn_Cat is the same field as oConn_CAT because Visual Basic ignores case.
        grabar_datos()
        fichero = get_fichero_rtf(Id_Form, idiomaToInt, oConn_Cat, "documentos")
        directorio = get_directorio_rtf(Id_Form, idiomaToInt, oConn_Cat, "documentos")
        If Not form_visualizador Is Nothing Then
            form_visualizador.Close()
        End If
        form_visualizador = New VisualizadorRTF.visualizadorRTF
        form_visualizador.fichero = ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & "_gen.rtf"
        form_visualizador.MdiParent = Me.MdiParent
        form_visualizador.Show()
    End Sub

    ''' <summary>
    ''' Saves on close only when a checkbox has changed since the last save or load.
    ''' </summary>
    Private Sub Form_Proyecto_Ejecucion_pliego_particulares_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
        If modificado Then
            grabar_estado()
        End If
    End Sub
End Class
