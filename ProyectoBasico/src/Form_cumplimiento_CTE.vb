' Edits one rich-text section from a language-specific template and turns it into a generated RTF
' document. On load, an embedded RTF resource is shown, and texts saved under the project's "07
' BD/Textos/<form name>" path are then loaded over it. Saving writes those texts back and asks the
' catalog connection for the output name and folder. It then writes a small XML, transforms it
' with an XSLT, inserts the edited text and renames the result. The shared fichero field holds the
' template name during generation and gets its catalog value back at the end; modificado tracks
' unsaved edits for the close handler.
Imports Idiomas


Imports System.Xml
Imports System.Xml.Xsl
Imports System.Xml.XPath
Imports System.Security.Permissions

Partial Public Class Form_cumplimiento_CTE
    Inherits formulario_resx.form_resx

    ''' <summary>
    ''' Raised with "memoria" after each state write, both plain and finalised.
    ''' </summary>
    Public Event evento_estado(ByVal menu As String)


    Dim contador As Integer = 0

    ''' <summary>
    ''' Set by the text control's change event and cleared after each save and at the end of Load,
    ''' so loading content does not count as an edit.
    ''' </summary>
    Private modificado As Boolean = False

    Public oConn_P As OleDb.OleDbConnection
    Public oConn_G As OleDb.OleDbConnection
    Public oConn_Cat As OleDb.OleDbConnection

    Private acceso_bd As Acceso_datos.Acceso_datos = New Acceso_datos.Acceso_datos
    Public error_txt As String

    Private func As funciones.funciones = New funciones.funciones

    ''' <summary>
    ''' Holds the output base name from the catalog, except while a document is being generated,
    ''' when it holds Plantilla.
    ''' </summary>
    Public fichero As String
    Public directorio As String
    Public ruta_proyecto As String

    Private form_visualizador As VisualizadorRTF.visualizadorRTF

    Public Plantilla As String = "Plantilla"

    ''' <summary>
    ''' Keeps the catalog file name while fichero is switched to the template name.
    ''' </summary>
    Private fich_aux As String

    Public Sub New()
        MyBase.New()

        InitializeComponent()

        ' Closing is wired here rather than with Handles, and the preview button gets its Click
        ' handler here too.
        AddHandler MyBase.Closing, AddressOf Form_Proyecto_Basico_def_trabajo_Closing
        AddHandler btn_visualizar.Click, AddressOf Button3_Click
    End Sub


    ''' <summary>
    ''' Records state 1 before writing texts and the document, while Finalizar writes first and then
    ''' records state 2.
    ''' </summary>
    Private Sub btn_grabar_datos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_grabar_datos.Click
        grabar_estado()
        grabar_datos()
        modificado = False
    End Sub

    Private Sub grabar_datos()
        Dim list_text_control() As controles.TextControl_01 = {TextControl_011}
        funciones.funciones.Gardar_TextControis(list_text_control, ruta_proyecto & IO.Path.DirectorySeparatorChar & "07 BD" & IO.Path.DirectorySeparatorChar & "Textos" & IO.Path.DirectorySeparatorChar & Me.Name)

        ' The name and folder are looked up again on every save, for this form's id and language.
        fichero = funciones.funciones.get_fichero_rtf(Id_Form, idiomaToInt, oConn_Cat, "documentos")
        directorio = funciones.funciones.get_directorio_rtf(Id_Form, idiomaToInt, oConn_Cat, "documentos")
        Me.generar_rtf(fichero, directorio)
        modificado = False
    End Sub

    Private Sub grabar_estado()
        funciones.funciones.grabar_estado(Id_Form, idiomaToInt, 1, oConn_P)
        RaiseEvent evento_estado("memoria")
    End Sub

    Private Sub grabar_estado_finalizar()
        funciones.funciones.grabar_estado(Id_Form, idiomaToInt, 2, oConn_P)
        RaiseEvent evento_estado("memoria")
    End Sub

    Private Sub Form_cumplimiento_CTE_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.SuspendLayout()

        Try

            Dim sr_texto As String

            ' The resource name is "cumprimento_cte" plus the language's RTF suffix. Any failure
            ' here is ignored and the control keeps its previous content.
            Using lector As New IO.StreamReader(Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado("cumprimento_cte" & IdiomasUtilidades.get_extenxion_rtf_del_idioma(CType(idiomaToInt, IdiomasUtilidades.Idiomas))))
                sr_texto = lector.ReadToEnd
            End Using
            TextControl_011.TextControl.Load(sr_texto, TXTextControl.StringStreamType.RichTextFormat)

        Catch ex As Exception

        End Try


        ' Saved texts are loaded after the template so that, where they exist, they replace it.
        Dim list_text_control() As controles.TextControl_01 = {TextControl_011}
        funciones.funciones.Cargar_TextControis(list_text_control, ruta_proyecto & IO.Path.DirectorySeparatorChar & "07 BD" & IO.Path.DirectorySeparatorChar & "Textos" & IO.Path.DirectorySeparatorChar & Me.Name)

        lbl_titulo.Focus()
        Me.ResumeLayout(True)
        modificado = False

    End Sub

    Private Sub generar_rtf(ByVal fich As String, ByVal dir As String)

        Dim path As String = System.IO.Directory.GetCurrentDirectory.ToString()

        fichero = fich
        directorio = dir

        ' Example: with a catalog name "X", the XML, the XSLT and the transformed output are all
        ' written as Plantilla files, and genera_rtf later renames Plantilla_gen.rtf to X_gen.rtf.
        fich_aux = fichero
        fichero = Plantilla
        montar_xml()

        genera_rtf()


    End Sub

    ''' <summary>
    ''' Builds the XML input for the transform in UTF-8. It overwrites any previous file at
    ''' ruta_proyecto &amp; directorio &amp; separator &amp; fichero &amp; ".xml".
    ''' </summary>
    Private Sub montar_xml()
        Dim fich As System.IO.StreamWriter
        Dim texto As String
        fich = New System.IO.StreamWriter(ruta_proyecto & directorio & IO.Path.DirectorySeparatorChar & fichero & ".xml", False, System.Text.Encoding.UTF8)

        texto = "<?xml version=""1.0"" encoding=""UTF-8"" ?>"
        ' The processing instruction names a fixed stylesheet, but the transform below loads its
        ' stylesheet from fichero & ".xslt" and does not use this reference.
        texto = texto & "<?xml-stylesheet href=""" & "24-NBE_CT-79KG.xslt" & """ type=""text/xsl""?>" & "<informe>"

        texto = texto & "<titulo_rtf>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(mostrar_mensaje("titulo_cumplimiento_cte", False, MsgBoxStyle.Information, "")) & "</titulo_rtf>"

        ' The accent conversion runs over the whole text so far, header included; the closing tag
        ' is written afterwards without it.
        texto = funciones.funciones.pasar_texto_a_texto_xml_rtf_acentos(texto)

        fich.WriteLine(texto)
        fich.WriteLine("</informe>")
        fich.Close()
    End Sub

    Private Sub genera_rtf()
        Dim path As String = System.IO.Directory.GetCurrentDirectory.ToString()

        If form_visualizador IsNot Nothing Then
            form_visualizador.Close()
            form_visualizador = Nothing
        End If

        ' The stylesheet is produced here by gen_xslt, so this must run before transformer.Load
        ' reads fichero & ".xslt".
        func.gen_xslt(fichero & ".rtf", directorio, fichero, ruta_proyecto, path)

        Dim doc As XmlDocument = New XmlDocument()
        ' With no resolver, loading does not fetch external DTDs or entities referenced by the
        ' XML.
        doc.XmlResolver = Nothing
        Try

            doc.Load(ruta_proyecto & directorio & IO.Path.DirectorySeparatorChar & fichero & ".xml")
        Catch ex As System.Exception
            mostrar_mensaje(ex.Message, MsgBoxStyle.Exclamation)
            Return
        End Try

        Dim transformer As XslTransform = New XslTransform
        Dim writer As XmlTextWriter = Nothing

        Try

            ' The output is written in the system's default ANSI encoding, not the UTF-8 used for
            ' the XML input.
            writer = New XmlTextWriter(ruta_proyecto & directorio & IO.Path.DirectorySeparatorChar & fichero & "_gen.rtf", System.Text.Encoding.Default)

            transformer.Load(ruta_proyecto & directorio & IO.Path.DirectorySeparatorChar & fichero & ".xslt")

            transformer.Transform(doc, Nothing, writer, Nothing)
            writer.Close()
        Catch ex As System.Exception
            If writer IsNot Nothing Then writer.Close()
            mostrar_mensaje(ex.Message, MsgBoxStyle.Exclamation)
            Return
        End Try

        ' fichero1 is the final name built from the catalog name; fichero2 is the freshly
        ' transformed template output.
        Dim fichero1 As String = ruta_proyecto & directorio & IO.Path.DirectorySeparatorChar & fich_aux & "_gen.rtf"
        Dim fichero2 As String = ruta_proyecto & directorio & IO.Path.DirectorySeparatorChar & fichero & "_gen.rtf"

        Dim fichero_control As String = ruta_proyecto & directorio & IO.Path.DirectorySeparatorChar & fichero

        Dim lista_nom_textos() As String = {"mem_texto_rtf_mem"}
        Dim lista_obj_textos(0) As controles.TextControl_01
        lista_obj_textos(0) = TextControl_011

        ' Passes the edited control, paired with the name "mem_texto_rtf_mem", together with the
        ' template path without extension and the "_gen.rtf" suffix. The helper therefore works on
        ' fichero2, which is why this step comes before the rename.
        funciones.funciones.Insertar_textos_TXTextControl(lista_nom_textos, lista_obj_textos, fichero_control, TextControl_invisible.TextControl, "_gen.rtf")

        ' File.Move throws if the destination already exists, so the old output is deleted first.
        ' The delete ignores its own errors; a failed rename is reported.
        If System.IO.File.Exists(fichero1) Then
            Try
                System.IO.File.Delete(fichero1)
            Catch ex As System.Exception

            End Try
        End If
        Try

            System.IO.File.Move(fichero2, fichero1)
        Catch ex As System.Exception
            mostrar_mensaje(ex.Message, MsgBoxStyle.Exclamation)
        End Try
        ' Restores the catalog name, so Button3_Click builds the viewer path to the renamed file.
        fichero = fich_aux

    End Sub


    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_finalizar.Click
        grabar_datos()
        grabar_estado_finalizar()
        modificado = False
    End Sub

    Private Sub lb_cierra_form_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lb_cierra_form.Click
        Me.Close()
    End Sub

    Private Sub TextControl_011_TextoModificado(ByVal sender As controles.TextControl_01) Handles TextControl_011.TextoModificado
        modificado = True
    End Sub



    ''' <summary>
    ''' Saves without asking on close, and only when there are unsaved edits. The close is never
    ''' cancelled.
    ''' </summary>
    Private Sub Form_Proyecto_Basico_def_trabajo_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
        If modificado Then
            grabar_datos()
            grabar_estado()
        End If
    End Sub

    ''' <summary>
    ''' Regenerates the document, then replaces any open viewer with a new one on the renamed file,
    ''' shown as an MDI child at this form's position.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        fichero = funciones.funciones.get_fichero_rtf(Me.Id_Form, Me.idiomaToInt, Me.oConn_Cat, "documentos")
        directorio = funciones.funciones.get_directorio_rtf(Me.Id_Form, Me.idiomaToInt, Me.oConn_Cat, "documentos")
        generar_rtf(fichero, directorio)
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
End Class
