' The form edits one rich-text section of a project report. On Load it fills its panel values and
' its text control from storage, and it saves them back from the save button, the finish button,
' or on close when something changed. Saving writes the text to a file and the panel values
' through oConn_P, looks up the report name and folder through oConn_Cat, and then montar_xml
' builds an XML file and an RTF from them. The shared fields fichero and directorio carry that
' name and folder between montar_xml, Xerar_rtf and the viewer. After a successful save, a state
' code is recorded and evento_estado is raised.
Imports OleDb
Public Class Form_Proy_Ejecucion_sistema_estructural_CTE
    Inherits formulario_resx.form_resx

    Public oConn_P As OleDbConnection
    Public oConn_G As OleDbConnection
    Public oConn_Cat As OleDbConnection
    Public id_proyecto As Integer
    Public error_txt As String = ""
    ''' <summary>
    ''' Set by the text-change handlers and cleared after Load and after a successful grabar_datos;
    ''' the Closing handler saves only while it is True.
    ''' </summary>
    Dim modificado As Boolean = False
    Public ruta_proxecto As String
    Friend fichero As String
    Friend directorio As String

    Dim func As New funciones.funciones
    Dim acceso_bd As New Acceso_datos.Acceso_datos
    Dim form_visualizador As VisualizadorRTF.visualizadorRTF
    ''' <summary>
    ''' Base name of the XML file and of the RTF that gen_rtf produces; montar_xml swaps fichero to
    ''' this value while it works.
    ''' </summary>
    Public Plantilla As String = "Plantilla"


    Public Event evento_estado(ByVal menu As String)

    Public Sub New()
        MyBase.New()
        InitializeComponent()
        ' The Closing handler has no Handles clause, so it is attached here; without this, pending
        ' edits would not be saved on close.
        AddHandler MyBase.Closing, AddressOf Form_Proy_Ejecucion_envolvinte_compartimentacion_Closing
    End Sub

    Public Overrides Sub recargar_formulario()
        recargar_idioma()
    End Sub

    Private Sub recargar_idioma()
        Dim titulo As String = mostrar_mensaje("titulo_calidade_galiza", False, MsgBoxStyle.Information, "")
        Dim stream_rtf As System.IO.Stream = Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado("Sistema_estructural_CTE_01" & Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(CType(Me.idiomaToInt, Idiomas.IdiomasUtilidades.Idiomas)))
        ' The information panel is loaded with an empty title and caption.
        titulo = ""
        Me.Control_informacion.Cargar_RTF(stream_rtf, RichTextBoxStreamType.RichText, titulo, "", titulo, controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
    End Sub

    Private Sub btn_grabar_datos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_grabar_datos.Click
        ' grabar_estado runs only if grabar_datos did not throw, so a failed save is never
        ' recorded with state 1.
        Try
            grabar_datos()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
            Exit Sub
        End Try
        grabar_estado()
    End Sub

    Private Sub grabar_datos()
        Dim array_controles(0) As controles.TextControl_01
        array_controles(0) = Me.TextControl_011
        ' The text file path is ruta_proxecto & "\07 BD\Textos\" & the form's Name, e.g. P\07
        ' BD\Textos\Form_Proy_Ejecucion_sistema_estructural_CTE for a project folder P.
        funciones.funciones.Gardar_TextControis(array_controles, Me.ruta_proxecto & System.IO.Path.DirectorySeparatorChar & "07 BD" & System.IO.Path.DirectorySeparatorChar & "Textos" & System.IO.Path.DirectorySeparatorChar & Me.Name)
        funciones.Clase_paneis_estaticos.Gardar_valores_na_taboa_dun_formulario(Me, Me.oConn_P, Me.Name & "_controis")

        ' montar_xml reads fichero and directorio to build its paths, so both must be looked up
        ' before it is called.
        fichero = funciones.funciones.get_fichero_rtf(Me.Id_Form, Me.idiomaToInt, Me.oConn_Cat, "documentos")
        directorio = funciones.funciones.get_directorio_rtf(Me.Id_Form, Me.idiomaToInt, Me.oConn_Cat, "documentos")

        montar_xml()
        Me.modificado = False
    End Sub

    Private Sub grabar_estado()
        funciones.funciones.grabar_estado(Me.Id_Form, Me.idiomaToInt, 1, Me.oConn_P)
        RaiseEvent evento_estado("memoria")
    End Sub

    Private Sub grabar_estado_finalizar()
        funciones.funciones.grabar_estado(Me.Id_Form, Me.idiomaToInt, 2, Me.oConn_P)
        RaiseEvent evento_estado("memoria")
    End Sub

    Private Sub Form_Proy_Ejecucion_envolvinte_compartimentacion_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        recargar_idioma()
        Dim array_controles(0) As controles.TextControl_01
        array_controles(0) = Me.TextControl_011
        ' Clearing modificado last means any change events raised while the controls are filled do
        ' not count as edits.
        funciones.Clase_paneis_estaticos.Cargar_valores_da_taboa_dun_formulario(Me, Me.oConn_P, Me.Name & "_controis")

        funciones.funciones.Cargar_TextControis(array_controles, Me.ruta_proxecto & System.IO.Path.DirectorySeparatorChar & "07 BD" & System.IO.Path.DirectorySeparatorChar & "Textos" & System.IO.Path.DirectorySeparatorChar & Me.Name)
        Me.modificado = False
    End Sub



    Private Sub Btn_rematar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_rematar.Click
        Try
            grabar_datos()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
            Exit Sub
        End Try
        grabar_estado_finalizar()
    End Sub

    
    Private Sub Btn_visualizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_visualizar.Click
        ' The open viewer is closed before the RTF it shows is regenerated and replaced.
        If Not form_visualizador Is Nothing Then
            form_visualizador.Close()
            form_visualizador = Nothing
        End If

        fichero = funciones.funciones.get_fichero_rtf(Me.Id_Form, Me.idiomaToInt, Me.oConn_Cat, "documentos")
        directorio = funciones.funciones.get_directorio_rtf(Me.Id_Form, Me.idiomaToInt, Me.oConn_Cat, "documentos")

        Try
            Xerar_rtf(fichero, directorio)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try

    End Sub

    Private Sub montar_xml()
        ' The catalogue name is kept here and fichero is set back to it on every exit path,
        ' including the rethrowing ones.
        Dim nombre_virtual_rtf_anterior As String = fichero
        fichero = Me.Plantilla
        Dim clase_xml As funciones.clase_xml
        Dim cadena_con_xml As String = ""
        ' directorio is appended to ruta_proxecto with no separator added between them; passing
        ' False to StreamWriter overwrites any earlier XML.
        Dim fich = New System.IO.StreamWriter(Me.ruta_proxecto & Me.directorio & System.IO.Path.DirectorySeparatorChar & fichero & ".xml", False, System.Text.Encoding.UTF8)
        '''''''''''''''''''''''''''''''''
        clase_xml = New funciones.clase_xml(Me.oConn_P, Me.oConn_Cat, Me.ruta_proxecto, Me.idioma, Nothing)
       
        cadena_con_xml = "<?xml version=" & Chr(34) & "1.0" & Chr(34) & " encoding=" & Chr(34) & "UTF-8" & Chr(34) & " ?>"
        cadena_con_xml &= "<?xml-stylesheet href=" & Chr(34) & "24-NBE_CT-79KG.xslt" & Chr(34) & " type=" & Chr(34) & "text" & Chr(47) & "xsl" & Chr(34) & "?>" & "<informe>"
        Dim titulo As String
        titulo = mostrar_mensaje("titulo_sistema_estructural_cte", False, MsgBoxStyle.Information, "")
        cadena_con_xml &= "<titulo_rtf>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(titulo) & "</titulo_rtf>"

        ' Accent conversion runs over the whole string, after the title was already escaped on its
        ' own.
        cadena_con_xml = funciones.funciones.pasar_texto_a_texto_xml_rtf_acentos(cadena_con_xml)


        fich.WriteLine(cadena_con_xml)
        fich.WriteLine("</informe>")
        fich.Close()

        ' The paths below expect gen_rtf to leave its output at fichero & "_gen.rtf" in the same
        ' folder.
        clase_xml.gen_rtf(fichero, directorio, True, True, False, False, False, False, "", True)

        '''''''''''''''''''''''''''''''''''''''''
        Dim ficheiro As String = Me.ruta_proxecto & Me.directorio & System.IO.Path.DirectorySeparatorChar & nombre_virtual_rtf_anterior & "_gen.rtf"
        ' With catalogue name X, ficheiro is ...\X_gen.rtf, orixe is ...\Plantilla_gen.rtf and
        ' nova_ruta_archivo is ...\Plantilla, with the "_gen.rtf" suffix passed separately to the
        ' helper.
        Dim orixe As String = Me.ruta_proxecto & Me.directorio & System.IO.Path.DirectorySeparatorChar & fichero & "_gen.rtf"
        Dim nova_ruta_archivo As String = Me.ruta_proxecto & Me.directorio & System.IO.Path.DirectorySeparatorChar & fichero

        Dim array_controles(0) As String
        Dim array_textos_controis(0) As controles.TextControl_01

        array_controles(0) = "mem_texto_rtf_mem"
        array_textos_controis(0) = Me.TextControl_011

        ' Places the text of TextControl_011 at the marker "mem_texto_rtf_mem" in the generated
        ' file, using the invisible control as a working surface.
        funciones.funciones.Insertar_textos_TXTextControl(array_controles, array_textos_controis, nova_ruta_archivo, Me.TextControl_08_invisible.TextControl, "_gen.rtf")

        ''''''''''''''''''''''''''''''''''''''''
        If System.IO.File.Exists(ficheiro) Then
            Try
                ' File.Move throws if the target already exists, so the old report is removed
                ' first. Errors are passed to the caller, so a locked file is not recorded as
                ' saved.
                System.IO.File.Delete(ficheiro)
            Catch ex As Exception
                ' fichero is restored before rethrowing, so later calls still use the catalogue
                ' name.
                fichero = nombre_virtual_rtf_anterior
                Throw
            End Try
        End If

        Try
            ' The generated Plantilla_gen.rtf is renamed to X_gen.rtf, the file the viewer later
            ' opens.
            System.IO.File.Move(orixe, ficheiro)
        Catch ex As Exception
            fichero = nombre_virtual_rtf_anterior
            Throw
        End Try
        '''''''''''''''''''''''''''''''''''''''''
        fichero = nombre_virtual_rtf_anterior
    End Sub

    
    Private Sub lb_cierra_form_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb_cierra_form.Click
        Me.Close()
    End Sub

    Private Sub Txt_01_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        modificado = True
    End Sub

    Private Sub TextControl_011_TextoModificado(ByVal sender As controles.TextControl_01) Handles TextControl_011.TextoModificado
        modificado = True

    End Sub

        
    Private Sub Xerar_rtf(ByVal fich As String, ByVal dir As String)
        ' The shared fields are set first because montar_xml and the viewer path both read them.
        ' Exceptions from montar_xml reach Btn_visualizar_Click, which shows the message.
        fichero = fich
        directorio = dir
        montar_xml()
        If Not form_visualizador Is Nothing Then
            form_visualizador.Close()
        End If
        form_visualizador = New VisualizadorRTF.visualizadorRTF
        ' Points at the renamed output; montar_xml has already put fichero back to the catalogue
        ' name, so this is X_gen.rtf.
        form_visualizador.fichero = ruta_proxecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & "_gen.rtf"
        form_visualizador.MdiParent = Me.MdiParent
        form_visualizador.Show()
    End Sub

    ''' <summary>
    ''' e.Cancel is never set, so the form closes even when the save fails; only the message is
    ''' shown, and the state is not recorded.
    ''' </summary>
    Private Sub Form_Proy_Ejecucion_envolvinte_compartimentacion_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
        If modificado Then
            Try
                grabar_datos()
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Exclamation)
                Exit Sub
            End Try
            grabar_estado()
        End If
    End Sub
End Class
