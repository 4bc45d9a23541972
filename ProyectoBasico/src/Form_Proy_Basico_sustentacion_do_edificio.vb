' Edits one rich-text section of a project report, stores it and builds an RTF document from a
' template. On load it restores control values from a project table and the text control's
' contents from the project's "07 BD/Textos" folder. Saving writes both back, regenerates the RTF
' and records a status that it announces through evento_estado. Generation writes a small XML file
' named after the template and has the shared XML helper turn it into RTF. It then inserts the
' edited text and renames the result to the form's own file name.
Imports System.Resources
Imports System.Windows.Forms
Imports common_
Imports common_.Constantes
Imports funciones
Imports System.Xml
Imports System.IO
Imports System.Math
Imports VisualizadorRTF
Imports System.Text
Imports Acceso_datos
Imports formulario_resx
Imports controles


Partial Public Class Form_Proy_Basico_sustentacion_do_edificio
    Inherits formulario_resx.form_resx


    Public Shadows Event evento_estado(ByVal menu As String)
    Public conexion_P As OleDb.OleDbConnection, conexion_G As OleDb.OleDbConnection, conexion_Cat As OleDb.OleDbConnection
    Public id_proyecto As Integer
    Public error_txt As String = ""
    ''' <summary>
    ''' Set by edits to the text control and cleared after each load or save; Form_Closing saves
    ''' only while it is True.
    ''' </summary>
    Private modificado As Boolean = False
    Public ruta_proxecto As String
    ''' <summary>
    ''' Output name and folder of the generated RTF, looked up per form and language; genera_rtf
    ''' briefly replaces fichero with Plantilla and restores it.
    ''' </summary>
    Friend fichero As String, directorio As String
    Public Plantilla As String

    Public Sub New()
        InitializeComponent()
        ' Attached by hand rather than with Handles so that unsaved edits are stored when the form
        ' closes.
        AddHandler MyBase.Closing, AddressOf Form_Closing
    End Sub

    Public Overrides Sub recargar_formulario()
        recargar_idioma()
    End Sub
    Private Sub recargar_idioma()
        Dim titulo As String = mostrar_mensaje("titulo_memoria_constructiva", False, MsgBoxStyle.Information, "")
        Control_informacion.Cargar_Texto(mostrar_mensaje("info_memoria_constructiva", False, MsgBoxStyle.Information, ""), titulo, "", titulo, controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
    End Sub

    Private Sub btn_grabar_datos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_grabar_datos.Click
        grabar_datos()
        grabar_estado()
    End Sub
    ''' <summary>
    ''' fichero and directorio must be resolved before genera_rtf runs, because it builds every path
    ''' from them.
    ''' </summary>
    Private Sub grabar_datos()
        fichero = funciones.funciones.get_fichero_rtf(Me.Id_Form, idiomaToInt(), conexion_Cat)
        directorio = funciones.funciones.get_directorio_rtf(Me.Id_Form, idiomaToInt(), conexion_Cat)

        Dim TextControlDatos As TextControl_01() = New TextControl_01() {TextControl_011}
        funciones.funciones.Gardar_TextControis(TextControlDatos, ruta_proxecto & IO.Path.DirectorySeparatorChar & "07 BD" & IO.Path.DirectorySeparatorChar & "Textos" & IO.Path.DirectorySeparatorChar & Me.Name)
        Clase_paneis_estaticos.Gardar_valores_na_taboa_dun_formulario(Me, conexion_P, Me.Name & "_controis")

        genera_rtf()

        ' Cleared last, so closing right after a save does not save again.
        modificado = False
    End Sub
    ''' <summary>
    ''' Ordinary saves and closing write status 1, while Btn_rematar writes 2; both raise
    ''' evento_estado with "memoria".
    ''' </summary>
    Private Sub grabar_estado()
        funciones.funciones.grabar_estado(Id_Form, idiomaToInt(), 1, Me.conexion_P)
        RaiseEvent evento_estado("memoria")
    End Sub
    Private Sub grabar_estado_finalizar()
        funciones.funciones.grabar_estado(Id_Form, idiomaToInt(), 2, Me.conexion_P)
        RaiseEvent evento_estado("memoria")
    End Sub
    Private Sub Form_Estudio_Previo_datos_finca_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim TextControlDatos As TextControl_01() = New TextControl_01() {TextControl_011}

        recargar_idioma()

        Clase_paneis_estaticos.Cargar_valores_da_taboa_dun_formulario(Me, conexion_P, Me.Name & "_controis")
        funciones.funciones.Cargar_TextControis(TextControlDatos, ruta_proxecto & IO.Path.DirectorySeparatorChar & "07 BD" & IO.Path.DirectorySeparatorChar & "Textos" & IO.Path.DirectorySeparatorChar & Me.Name)

        ' Reset after loading so that restored content does not count as an unsaved edit.
        modificado = False
    End Sub

    Private Sub Btn_rematar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_rematar.Click
        grabar_datos()
        grabar_estado_finalizar()
    End Sub

    Private Sub Btn_visualizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_visualizar.Click
        fichero = funciones.funciones.get_fichero_rtf(Me.Id_Form, idiomaToInt(), conexion_Cat)
        directorio = funciones.funciones.get_directorio_rtf(Me.Id_Form, idiomaToInt(), conexion_Cat)

        generar_rtf(fichero, directorio)
        ' Only one viewer is kept: an earlier one is closed before the new file is shown.
        If Not form_visualizador Is Nothing Then form_visualizador.Close()
        form_visualizador = funciones.clase_xml.visualizar_rtf(Me, ruta_proxecto & directorio & IO.Path.DirectorySeparatorChar & fichero & "_gen.rtf")
    End Sub

    Private func As New funciones.funciones
    Private acceso_bd As New Acceso_datos.Acceso_datos
    Private form_visualizador As VisualizadorRTF.visualizadorRTF
    Private Sub genera_rtf()
        Dim fichero_gen_ As String
        Dim fichero_original_ As String
        Dim fichero_temporal As String

        Dim fichero_temp As String = fichero
        ' Intermediate files use the template's name, while fichero_temp keeps the form's name for
        ' the final rename.
        fichero = Plantilla

        '-Creo ficheiro xml
        Dim sw As New System.IO.StreamWriter(ruta_proxecto & directorio & IO.Path.DirectorySeparatorChar & fichero & ".xml", False, System.Text.Encoding.UTF8)
        Dim clase_xml As New funciones.clase_xml(conexion_P, conexion_Cat, ruta_proxecto, idioma, Nothing)

        Dim xml As String = ""

        Dim textcontrols As TextControl_01() = {TextControl_011}
        ' Matched by position with textcontrols: entry 0 names where TextControl_011's text goes.
        Dim nombre_textcontrols As String() = {"mem_texto_rtf_mem"}

        xml = "<?xml version=""1.0"" encoding=""UTF-8"" ?>"
        xml = xml & "<?xml-stylesheet href=""24-NBE_CT-79KG.xslt"" type=""text/xsl""?><informe>"
        xml = xml & "<titulo_rtf>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(mostrar_mensaje("titulo_sustentacion_do_edificio", False, MsgBoxStyle.Information, "")) & "</titulo_rtf>"

        xml = funciones.funciones.pasar_texto_a_texto_xml_rtf_acentos(xml)
        sw.WriteLine(xml)
        ' Closes the <informe> root that was opened above, after the title line.
        sw.WriteLine("</informe>")
        sw.Close()

        ' Leaves "<Plantilla>_gen.rtf", which the next steps fill with text and then rename.
        clase_xml.gen_rtf(fichero, directorio, True, True, False, False, False, False, "", True)

        fichero_gen_ = ruta_proxecto & directorio & Path.DirectorySeparatorChar & fichero_temp & "_gen.rtf"
        fichero_original_ = ruta_proxecto & directorio & Path.DirectorySeparatorChar & fichero & "_gen.rtf"
        fichero_temporal = ruta_proxecto & directorio & Path.DirectorySeparatorChar & fichero

        ' Works on fichero_temporal plus "_gen.rtf", using TextControl_08_invisible's control as
        ' the editing surface.
        funciones.funciones.Insertar_textos_TXTextControl(nombre_textcontrols, textcontrols, fichero_temporal, TextControl_08_invisible.TextControl, "_gen.rtf")

        ' File.Move fails if the target exists, so the old output is removed first. If the delete
        ' fails, the error is ignored and the Move below reports it.
        If System.IO.File.Exists(fichero_gen_) = True Then
            Try
                System.IO.File.Delete(fichero_gen_)
            Catch ex As Exception
            End Try
        End If

        Try
            System.IO.File.Move(fichero_original_, fichero_gen_)
        Catch ex As Exception
            ' The error is shown instead of thrown, so grabar_datos still clears modificado.
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try

        ' Restored so later calls see the form's own output name again.
        fichero = fichero_temp
    End Sub

    Private Sub lb_cierra_form_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lb_cierra_form.Click
        Me.Close()
    End Sub

    Private Sub TextControl_011_TextoModificado(ByVal sender As controles.TextControl_01) Handles TextControl_011.TextoModificado
        modificado = True
    End Sub


    ''' <summary>
    ''' The preview path: it sets the output location, then regenerates the file.
    ''' </summary>
    Private Sub generar_rtf(ByVal fich As String, ByVal dir As String)
        fichero = fich
        directorio = dir
        genera_rtf()
    End Sub

    ''' <summary>
    ''' Never cancels the close; it only saves pending edits first.
    ''' </summary>
    Private Sub Form_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
        If modificado Then
            grabar_datos()
            grabar_estado()
        End If
    End Sub
End Class
