' Edits one rich-text section of a project, starting from a language-specific template embedded as
' a resource, and stores it with the form's control values in the project database and a text
' folder under the project path. Saving, finishing and closing with pending edits all call
' grabar_datos. It writes the text and values, then rebuilds the report document, after which a
' state code is recorded and evento_estado is raised. Report generation briefly swaps fichero for
' the template name. It writes a small XML, has clase_xml produce an RTF, inserts the edited text
' and renames the output to the real document name.
Imports System.IO
Imports funciones.funciones
Imports Acceso_datos.Acceso_datos
Imports OleDb
Imports System.Text
Imports VisualizadorRTF.visualizadorRTF
Imports Idiomas.IdiomasUtilidades

Partial Public Class Form_Proy_Ejecucion_ctrl_calidade_galicia
    Inherits formulario_resx.form_resx

#Region "Variables globales"
    Public oConn_P As OleDbConnection
    Public oConn_G As OleDbConnection
    Public oConn_Cat As OleDbConnection
    Public id_proyecto As Integer
    Public error_txt As String = ""
    ''' <summary>
    ''' Set by text edits and cleared after loading and after a save that completes; the Closing
    ''' handler saves only while this is True.
    ''' </summary>
    Dim modificado As Boolean = False
    Public ruta_proxecto As String
    ''' <summary>
    ''' Looked up from oConn_Cat before each generation; montar_xml builds every path from these and
    ''' changes fichero while it runs.
    ''' </summary>
    Friend fichero, directorio As String
    Dim func As New funciones.funciones
    Dim acceso_bd As New Acceso_datos.Acceso_datos
    ''' <summary>
    ''' At most one viewer is kept open; a previous one is closed before another is shown.
    ''' </summary>
    Dim form_visualizador As VisualizadorRTF.visualizadorRTF
    'Estas funcións controlan o estado do formulario
    Public Event evento_estado(ByVal menu As String)
    ''' <summary>
    ''' Name under which the XML and intermediate RTF are written before the result is renamed to
    ''' the real document name.
    ''' </summary>
    Public Plantilla As String = "Plantilla"
#End Region

    Public Sub New()
        MyBase.New()
        InitializeComponent()
        ' Attached here so that closing the form runs the pending-edit save in the Closing
        ' handler.
        AddHandler MyBase.Closing, AddressOf Form_Proy_Ejecucion_envolvinte_compartimentacion_Closing
    End Sub

    '***************Recargar_formulario*****************

    Public Overrides Sub recargar_formulario()
        recargar_idioma()
    End Sub


    Private Sub recargar_idioma()
        Dim titulo As String = mostrar_mensaje("titulo_calidade_galiza", False, MsgBoxStyle.Information, "")


        Control_informacion.Cargar_Texto( _
        mostrar_mensaje("info_calidade_galiza", False, MsgBoxStyle.Information, ""), _
        titulo, "", titulo, controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)

    End Sub

    '*************** Grabar datos *****************
    Private Sub btn_grabar_datos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_grabar_datos.Click
        Try
            ' The state is recorded only if grabar_datos finished without throwing.
            grabar_datos()
            grabar_estado()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Private Sub grabar_datos()

        Dim TextControls(0) As controles.TextControl_01
        TextControls(0) = TextControl_011
        ' For a project path P, texts go to P, "07 BD", "Textos" and then the form's Name, joined
        ' by the platform separator; loading reads the same folder.
        Gardar_TextControis(TextControls, ruta_proxecto & System.IO.Path.DirectorySeparatorChar & "07 BD" & System.IO.Path.DirectorySeparatorChar & "Textos" + System.IO.Path.DirectorySeparatorChar + Me.Name)
        funciones.Clase_paneis_estaticos.Gardar_valores_na_taboa_dun_formulario(Me, oConn_P, Me.Name + "_controis")
        ' Re-read before montar_xml, which needs both to build its file paths.
        fichero = funciones.funciones.get_fichero_rtf(Id_Form, idiomaToInt, oConn_Cat, "documentos")
        directorio = funciones.funciones.get_directorio_rtf(Id_Form, idiomaToInt, oConn_Cat, "documentos")
        montar_xml()
        ' Reached only after montar_xml succeeds, so a failed save leaves the flag set and closing
        ' the form will try again.
        modificado = False
    End Sub

    Private Sub grabar_estado()

        ' State 1 marks a save in progress; grabar_estado_finalizar writes 2 for a finished
        ' section, and both raise "memoria".
        funciones.funciones.grabar_estado(Id_Form, idiomaToInt, 1, oConn_P)
        RaiseEvent evento_estado("memoria")
    End Sub

    Private Sub grabar_estado_finalizar()
        funciones.funciones.grabar_estado(Id_Form, idiomaToInt, 2, oConn_P)
        RaiseEvent evento_estado("memoria")
    End Sub

    '*************** Formulario *****************

    Private Sub Form_Proy_Ejecucion_envolvinte_compartimentacion_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        recargar_idioma()

        Dim reader As System.IO.StreamReader
        Try
            ' The resource name is the base name plus the rtf extension for the current language;
            ' any failure is swallowed, leaving the control as it was.
            reader = New StreamReader(Get_Stream_Recurso_Incrustado("Control_calidade_galiza" & get_extenxion_rtf_del_idioma(idiomaToInt)))
            Dim temporal As String = reader.ReadToEnd
            reader.Close()
            TextControl_011.TextControl.Load(temporal, TXTextControl.StringStreamType.RichTextFormat)
        Catch ex As Exception
        End Try

        Dim TextControls(0) As controles.TextControl_01
        TextControls(0) = TextControl_011

        ' Stored values and saved texts load after the template, so a previously saved text
        ' replaces the template's.
        funciones.Clase_paneis_estaticos.Cargar_valores_da_taboa_dun_formulario(Me, oConn_P, Me.Name + "_controis")
        Cargar_TextControis(TextControls, ruta_proxecto & System.IO.Path.DirectorySeparatorChar & "07 BD" & System.IO.Path.DirectorySeparatorChar & "Textos" + System.IO.Path.DirectorySeparatorChar + Me.Name)

        ' Reset after loading so that only later edits mark the form as changed.
        modificado = False

    End Sub


    Private Sub Btn_rematar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_rematar.Click
        Try
            grabar_datos()
            ' Same save as the save button, but the recorded state is 2 instead of 1.
            grabar_estado_finalizar()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub

    '************ INFORMES XERAR (rtf) ******************

    Private Sub Btn_visualizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_visualizar.Click
        ' The viewer is closed first so that the regenerated file is shown in a new one.
        If Not form_visualizador Is Nothing Then
            form_visualizador.Close()
            form_visualizador = Nothing
        End If

        fichero = funciones.funciones.get_fichero_rtf(Id_Form, idiomaToInt, oConn_Cat, "documentos")
        directorio = funciones.funciones.get_directorio_rtf(Id_Form, idiomaToInt, oConn_Cat, "documentos")
        Try
            Xerar_rtf(fichero, directorio)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Private Sub montar_xml()
        Dim fich_ant, fich_gen_ant, fich_gen As String
        fich_ant = fichero 'Gardamos o nome do ficheiro e xeramos sobre a plantilla
        ' fich_ant keeps the real name for the rename at the end.
        fichero = Plantilla

        'Se xera o arquivo xml
        Dim c_xml As funciones.clase_xml
        'escribimos en el xml
        Dim xml As System.IO.StreamWriter = New System.IO.StreamWriter(ruta_proxecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & ".xml", False, System.Text.Encoding.UTF8)
        c_xml = New funciones.clase_xml(oConn_P, oConn_Cat, ruta_proxecto, idioma, Nothing)
        Dim liña As String = ""
        liña = "<?xml version=""1.0"" encoding=""UTF-8"" ?>"
        ' Inside informe only the title element is written; the edited text is added later into
        ' the generated RTF.
        liña += "<?xml-stylesheet href=""24-NBE_CT-79KG.xslt"" type=""text/xsl""?>" + "<informe>"

        ' Titulo do RTF
        liña += "<titulo_rtf>" + funciones.funciones.pasar_texto_a_texto_xml_rtf(mostrar_mensaje("titulo_ctrl_calidade_galiza", False, MsgBoxStyle.Information, "")) + "</titulo_rtf>"
        ' The accent conversion runs over the whole accumulated line, header included.
        liña = funciones.funciones.pasar_texto_a_texto_xml_rtf_acentos(liña)
        xml.WriteLine(liña)

        xml.WriteLine("</informe>")
        xml.Close()

        'Creamos o fichero rtf a partir do xml
        c_xml.gen_rtf(fichero, directorio, True, True, False, False, False, False, "", True)

        'Copiamos os ficheiros para ficheiros .rtf que serán editables co wordpad
        fich_gen_ant = ruta_proxecto & directorio & System.IO.Path.DirectorySeparatorChar & fich_ant & "_gen.rtf"
        ' With fichero "Plantilla" and fich_ant "doc", Plantilla_gen.rtf in the document folder is
        ' later moved to doc_gen.rtf.
        fich_gen = ruta_proxecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & "_gen.rtf"
        '---Insertamos informacion no texto rtf
        Dim rutas(0) As String
        Dim fichs(0) As controles.TextControl_01
        Dim ficheiro_rtf As String = ruta_proxecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero

        rutas(0) = "mem_texto_rtf_mem"
        fichs(0) = TextControl_011

        ' The arrays are matched by index, so marker mem_texto_rtf_mem goes with TextControl_011;
        ' the hidden control is passed for the call to work with, and "_gen.rtf" is the suffix of
        ' the file it edits.
        funciones.funciones.Insertar_textos_TXTextControl(rutas, fichs, ficheiro_rtf, TextControl_08_invisible.TextControl, "_gen.rtf")


        ' File.Move throws if the target already exists, so the previous output is deleted first.
        ' A failed delete is ignored, so a locked old file makes the move below fail too.
        If System.IO.File.Exists(fich_gen_ant) Then
            Try
                System.IO.File.Delete(fich_gen_ant)
            Catch ex As Exception
            End Try
        End If

        Try
            System.IO.File.Move(fich_gen, fich_gen_ant)
        Catch ex As Exception
            ' The real name is put back before rethrowing so that callers still see it.
            fichero = fich_ant
            Throw
        End Try
        ' The saved name is put back here, as it is when the move fails; an exception thrown
        ' earlier leaves fichero holding the template name.
        fichero = fich_ant
    End Sub

    Private Sub lb_cierra_form_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb_cierra_form.Click

        Me.Close()


    End Sub

    Private Sub Txt_01_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        modificado = True

    End Sub
    '************ Controis *******************

#Region "control_de_TextControls"

    ''' <summary>
    ''' Any edit in the text control counts as a pending change for the close check.
    ''' </summary>
    Private Sub TextControl_011_TextoModificado(ByVal sender As controles.TextControl_01) Handles TextControl_011.TextoModificado
        modificado = True

    End Sub

#End Region
    ''' <summary>
    ''' montar_xml generates and renames the file and then restores fichero, so the viewer below
    ''' opens the renamed document.
    ''' </summary>
    Private Sub Xerar_rtf(ByVal fich As String, ByVal dir As String)
        fichero = fich
        directorio = dir
        montar_xml()
        If Not form_visualizador Is Nothing Then
            form_visualizador.Close()
        End If
        form_visualizador = New VisualizadorRTF.visualizadorRTF
        form_visualizador.fichero = ruta_proxecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & "_gen.rtf"
        ' The viewer opens as a sibling under the same MDI parent as this form.
        form_visualizador.MdiParent = Me.MdiParent
        form_visualizador.Show()
    End Sub

    Private Sub Form_Proy_Ejecucion_envolvinte_compartimentacion_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
        ' Errors are only shown; the close is never cancelled, so edits can be lost when saving
        ' fails.
        If modificado Then
            Try
                grabar_datos()
                grabar_estado()
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Exclamation)
            End Try
        End If
    End Sub
End Class
