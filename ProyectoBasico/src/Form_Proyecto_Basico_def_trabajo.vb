' Edits a project's work-definition text in one rich text control and turns it into an RTF report.
' On load, the text comes from the first row of Textos_proyecto, and then from the control files
' saved under the project's "07 BD/Textos/<form name>" folder. Saving writes those files back,
' rebuilds the report and records a status through oConn_P. The report is built in stages that
' share the fichero, directorio and fich_aux fields. An XML file and an XSLT file are written
' under the Plantilla name, transformed into "Plantilla_gen.rtf", filled with the control text,
' and finally moved over "<real name>_gen.rtf".
Imports controles
Imports funciones

Partial Public Class Form_Proyecto_Basico_def_trabajo
    Inherits formulario_resx.form_resx

    ''' <summary>
    ''' Raised with "memoria" after every status write so a listener can refresh its menu state.
    ''' </summary>
    Public Event evento_estado(ByVal menu As String)

    ' conexion con el proyecto
    Dim modificado As Boolean = False

    ''' <summary>
    ''' oConn_P serves loading and status writes, and oConn_Cat resolves the report's file and
    ''' folder names; both must be assigned before the form loads or saves.
    ''' </summary>
    Public oConn_P As OleDb.OleDbConnection
    Public oConn_G As OleDb.OleDbConnection
    Public oConn_Cat As OleDb.OleDbConnection

    Dim acceso_bd As New Acceso_datos.Acceso_datos
    Public error_txt As String
    Dim func As New funciones.funciones

    ''' <summary>
    ''' fichero is the report base name and directorio the folder appended to ruta_proyecto; while
    ''' the report is being generated, fichero temporarily holds Plantilla.
    ''' </summary>
    Public fichero As String
    Public directorio As String
    Public ruta_proyecto As String

    Dim form_visualizador As VisualizadorRTF.visualizadorRTF

    Public Plantilla As String = "Plantilla"
    ''' <summary>
    ''' Keeps the real report name while fichero points at Plantilla; genera_rtf copies it back into
    ''' fichero at its end.
    ''' </summary>
    Dim fich_aux As String

    Public Sub New()
        MyBase.New()

        InitializeComponent()

        ' Wired here instead of with Handles; saves pending edits when the form closes.
        AddHandler Me.Closing, AddressOf Form_Proyecto_Basico_def_trabajo_Closing
        AddHandler Btn_visualizar.Click, AddressOf Button3_Click
    End Sub

    Private Sub btn_grabar_datos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_grabar_datos.Click
        grabar_datos()
        grabar_estado()
    End Sub

    Private Sub grabar_datos()
        ' guardando los TextControl
        Dim oTextControls(0) As TextControl_01
        oTextControls(0) = TextControl_011


        ' The folder is ruta_proyecto & "\07 BD\Textos\" & Me.Name, which is the same path Load
        ' reads from.
        funciones.funciones.Gardar_TextControis(oTextControls, Me.ruta_proyecto & [Char].Parse(System.IO.Path.DirectorySeparatorChar) & "07 BD" & [Char].Parse(System.IO.Path.DirectorySeparatorChar) & "Textos" & [Char].Parse(System.IO.Path.DirectorySeparatorChar) & Me.Name)

        ' actualizando el nombre de los ficheros .rtf y .xml 
        fichero = funciones.funciones.get_fichero_rtf(Me.Id_Form, Me.idiomaToInt, Me.oConn_Cat, "documentos")
        directorio = funciones.funciones.get_directorio_rtf(Me.Id_Form, Me.idiomaToInt, Me.oConn_Cat, "documentos")

        generar_rtf(fichero, directorio)

        ' Cleared so that the Closing handler does not save a second time.
        modificado = False

    End Sub

    Private Sub grabar_estado()

        ' Writes status 1; grabar_estado_finalizar writes 2 for the same form and language.
        funciones.funciones.grabar_estado(Me.Id_Form, Me.idiomaToInt, 1, oConn_P)

        RaiseEvent evento_estado("memoria")

    End Sub

    Private Sub grabar_estado_finalizar()

        funciones.funciones.grabar_estado(Me.Id_Form, Me.idiomaToInt, 2, oConn_P)

        RaiseEvent evento_estado("memoria")

    End Sub

    Private Sub Form_Proyecto_Basico_def_trabajo_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'cargando los datos del proyecto en el formulario

        acceso_bd.conexion = Me.oConn_P
        ' Only the first row is read; if the text is empty, the control keeps its current content.
        Dim odataset As DataSet = acceso_bd.ejecuta_consulta("SELECT * FROM Textos_proyecto", error_txt)


        ' cargar los textos si los hay
        If odataset.Tables(0).Rows.Count > 0 Then
            Dim text_def_trabajo As String = funciones.funciones.FixNull(odataset.Tables(0).Rows(0)("definicion_trabajo"))
            If (Not text_def_trabajo = "") Then
                TextControl_011.TextControl.Text = text_def_trabajo
            End If
        End If

        ' pasando el foco al form
        Label1.Focus()

        ' cargando los TextControl
        Dim oTextControls(0) As TextControl_01
        oTextControls(0) = TextControl_011

        ' Runs after the database text has been placed in the control.
        funciones.funciones.Cargar_TextControis(oTextControls, Me.ruta_proyecto & [Char].Parse(System.IO.Path.DirectorySeparatorChar) & "07 BD" & [Char].Parse(System.IO.Path.DirectorySeparatorChar) & "Textos" & [Char].Parse(System.IO.Path.DirectorySeparatorChar) & Me.Name)

        ' Reset after loading so that filling the control is not counted as an unsaved edit.
        modificado = False

    End Sub

    Private Sub generar_rtf(ByVal fich As String, ByVal dir As String)

        Dim dir_exe As String = System.IO.Directory.GetCurrentDirectory.ToString()

        ' nombre del fichero provisional
        fichero = fich
        directorio = dir
        fich_aux = fichero
        ' Every intermediate file (.xml, .xslt, _gen.rtf) uses the Plantilla name until genera_rtf
        ' restores fichero.
        fichero = Plantilla
        montar_xml()

        'generando el fichero con el documento rtf
        genera_rtf()

    End Sub

    Private Sub montar_xml()

        ' documento rtf
        ' ----------------
        Dim reader As System.IO.StreamWriter
        ' ruta_proyecto and directorio are joined with no separator, so one of them must supply
        ' it; False overwrites any previous XML.
        reader = New System.IO.StreamWriter(Me.ruta_proyecto & Me.directorio & [Char].Parse(System.IO.Path.DirectorySeparatorChar) & Me.fichero & ".xml", False, System.Text.Encoding.UTF8)
        Dim texto As String = "<?xml version=" & Chr(34) & "1.0" & Chr(34) & " encoding=" & Chr(34) & "UTF-8" & Chr(34) & " ?>"
        texto = texto + "<?xml-stylesheet href=" & Chr(34) & "24-NBE_CT-79KG.xslt" & Chr(34) & " type=" & Chr(34) & "text/xsl" & Chr(34) & "?>" & "<informe>"
        texto = texto + "<titulo_rtf>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Me.mostrar_mensaje("titulo_definicion_traballo", False, MsgBoxStyle.Information, "")) & "</titulo_rtf>"

        ' Accent conversion runs on the whole header after the title has been escaped.
        texto = funciones.funciones.pasar_texto_a_texto_xml_rtf_acentos(texto)

        reader.WriteLine(texto)

        reader.WriteLine("</informe>")

        reader.Close()

    End Sub

    Private Sub genera_rtf()

        Dim dir_exe As String = System.IO.Directory.GetCurrentDirectory.ToString()

        ' generando los ficheros xslt
        func.gen_xslt(fichero & ".rtf", Me.directorio, Me.fichero, Me.ruta_proyecto, dir_exe)

        ' generando el documento
        Dim xml_Doc As New System.Xml.XmlDocument

        dir_exe = System.IO.Directory.GetCurrentDirectory.ToString()
        ' cargamos el código xml que hemos generado
        Try
            ' If the XML cannot be read, the error is shown and no RTF is produced.
            xml_Doc.Load(Me.ruta_proyecto & Me.directorio & [Char].Parse(System.IO.Path.DirectorySeparatorChar) & Me.fichero & ".xml")
        Catch ex As Exception
            mostrar_mensaje(ex.Message, MsgBoxStyle.Exclamation)
            Exit Sub
        End Try

        ' cargamos el código xslt
        Dim xsltDoc As New System.Xml.Xsl.XslTransform
        ' The transform writes with Encoding.Default, the system's ANSI code page on .NET
        ' Framework.
        Try
            ' creo el lector y le paso la dirección del documento
            '   que contendrá el XML.
            Using xmlReader As New System.Xml.XmlTextWriter(Me.ruta_proyecto & Me.directorio & [Char].Parse(System.IO.Path.DirectorySeparatorChar) & Me.fichero & "_gen.rtf", System.Text.Encoding.Default)

            ' indico que el XSLT debe colocar los elementos en 
            '   el archivo XML.
            Dim xsltTrans As New System.Xml.Xsl.XslTransform
            xsltTrans.Load(Me.ruta_proyecto & Me.directorio & [Char].Parse(System.IO.Path.DirectorySeparatorChar) & Me.fichero & ".xslt")

            ' transformo el documento de acuerdo a lo que can-
            '   teine el documento XSLT.
            xsltTrans.Transform(xml_Doc, Nothing, xmlReader, Nothing)

            ' limpio los elementos
            xmlReader.Close()
            End Using

        Catch ex As Exception
            ' Transform errors are shown, but the steps below still run on whatever file exists.
            mostrar_mensaje(ex.Message, MsgBoxStyle.Exclamation)
        End Try

        ' borrando el fichero rtf y sustituimos por el generado.

        Dim fichero_rtf_original As String = Me.ruta_proyecto & Me.directorio & [Char].Parse(System.IO.Path.DirectorySeparatorChar) & Me.fich_aux & "_gen.rtf"
        ' For example, if the real name is R, this replaces R_gen.rtf with Plantilla_gen.rtf.
        Dim fichero_rtf_sustituto As String = Me.ruta_proyecto & Me.directorio & [Char].Parse(System.IO.Path.DirectorySeparatorChar) & Me.fichero & "_gen.rtf"

        ' insertado imágenes y tablas
        Dim fichero_salida As String = Me.ruta_proyecto & Me.directorio & [Char].Parse(System.IO.Path.DirectorySeparatorChar) & Me.fichero
        ' tabla and oTextControls are parallel arrays: placeholder mem_texto_rtf_mem is filled
        ' from TextControl_011.
        Dim tabla(0) As String
        Dim oTextControls(0) As TextControl_01
        tabla(0) = "mem_texto_rtf_mem"

        oTextControls(0) = Me.TextControl_011

        ' Fills Plantilla_gen.rtf with the control text, using the hidden control as a working
        ' buffer.
        funciones.funciones.Insertar_textos_TXTextControl(tabla, oTextControls, fichero_salida, Me.TextControl_invisible.TextControl, "_gen.rtf")


        ' The old file is deleted first because File.Move fails when the destination already
        ' exists.
        If System.IO.File.Exists(fichero_rtf_original) = True Then
            Try
                System.IO.File.Delete(fichero_rtf_original)
            Catch ex As Exception
                mostrar_mensaje(ex.Message, MsgBoxStyle.Exclamation)
            End Try
        End If

        ' sustituyendo el fichero rtf
        Try
            ' Move errors are shown; the old report may already be gone at this point.
            System.IO.File.Move(fichero_rtf_sustituto, fichero_rtf_original)

        Catch ex As Exception
            mostrar_mensaje(ex.Message, MsgBoxStyle.Exclamation)
        End Try

        ' Restores the real name so that later paths, such as the viewer's, point at R_gen.rtf.
        Me.fichero = fich_aux

    End Sub

    ''' <summary>
    ''' Finishing saves exactly like the save button but records status 2.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_rematar.Click

        grabar_datos()
        grabar_estado_finalizar()

    End Sub

    Private Sub lb_cierra_form_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb_cierra_form.Click
        Me.Close()
    End Sub

    Private Sub TextControl_011_TextoModificado(ByVal sender As controles.TextControl_01) Handles TextControl_011.TextoModificado
        ' Any edit marks the form dirty, so closing it will save.
        modificado = True
    End Sub

    Private Sub Form_Proyecto_Basico_def_trabajo_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
        ' The close is never cancelled; unsaved text is saved and status 1 is written.
        If modificado Then
            grabar_datos()
            grabar_estado()
        End If
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Preview always rebuilds the report first, so it shows the current text without needing a
        ' save.
        fichero = funciones.funciones.get_fichero_rtf(Me.Id_Form, Me.idiomaToInt, Me.oConn_Cat, "documentos")
        directorio = funciones.funciones.get_directorio_rtf(Me.Id_Form, Me.idiomaToInt, Me.oConn_Cat, "documentos")
        generar_rtf(fichero, directorio)
        ' Only one viewer is kept; the previous one is closed before another opens.
        If Not form_visualizador Is Nothing Then
            form_visualizador.Close()
        End If
        form_visualizador = New VisualizadorRTF.visualizadorRTF
        ' Same path as fichero_rtf_original in genera_rtf, because fichero has been restored by
        ' then.
        form_visualizador.fichero = ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & "_gen.rtf"
        ' Opens as a child of this form's MDI parent, at this form's position.
        form_visualizador.MdiParent = Me.ParentForm
        form_visualizador.Left = Me.Left
        form_visualizador.Top = Me.Top
        form_visualizador.Show()
    End Sub
End Class
