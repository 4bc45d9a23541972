' Edits one rich-text section of a project and builds a preview document from it. Loading fills
' the form's controls from a project table and the rich text from a file under the project's "07
' BD\Textos" folder, and saving writes both back. Saving also rebuilds the RTF: it writes an XML
' title file, transforms it with XSLT, inserts the edited text and renames the result. The
' modificado flag is shared by the text-change handler, load, save and the closing handler, so
' unsaved edits are saved when the form closes.
Imports TXTextControl
Imports Tipos_de_datos
Imports System.Xml
Imports System.IO
Imports controles
Imports System.Xml.Xsl
Imports OleDb
Imports VisualizadorRTF
Imports Idiomas

Public Class Form_Proy_Basico_requisitos_basicos
    Inherits formulario_resx.form_resx

#Region " Código generado por el Diseñador de Windows Forms "

    Public Sub New()
        MyBase.New()

        'El Diseñador de Windows Forms requiere esta llamada.
        InitializeComponent()

        ' Closing and the preview button are wired here rather than with Handles, so these two
        ' handlers run only on instances built through this constructor.
        AddHandler MyBase.Closing, AddressOf Form_Estudio_Previo_datos_finca_Closing
        AddHandler Btn_visualizar.Click, AddressOf Btn_visualizar_Click
    End Sub

    Public oConn_P As OleDbConnection  'Conexión co proyecto
    Public oConn_G As OleDbConnection  ' Conexion coa base de datos
    Public oConn_Cat As OleDbConnection  ' Conexion coa base de datos
    Public id_proyecto As Integer
    Public error_txt As String = ""   'Cadena de control de erro ao importar os controis
    ''' <summary>
    ''' Set by the text control's change event and cleared after every load and save; the closing
    ''' handler saves only while it is True.
    ''' </summary>
    Dim modificado As Boolean = False
    Public ruta_proyecto As String
    ''' <summary>
    ''' Holds the catalog document name between calls; generar_rtf points it at Plantilla while it
    ''' builds the output, then restores it.
    ''' </summary>
    Friend fichero As String
    Friend directorio As String
    Private func As funciones.funciones = New funciones.funciones
    Private acceso_bd As New Acceso_datos.Acceso_datos
    Private form_visualizador As VisualizadorRTF.visualizadorRTF
    Public Plantilla As String = "Plantilla"
    ''' <summary>
    ''' Raised with "memoria" after each status write, so listeners can refresh their menu state.
    ''' </summary>
    Public Event evento_estado(ByVal menu As String)

#End Region

    Public Overrides Sub recargar_formulario()

        recargar_idioma()

    End Sub


    Private Sub recargar_idioma()

        Dim titulo As String = mostrar_mensaje("titulo_requisitos_basicos", False, MsgBoxStyle.Information, "")
        Control_informacion.Cargar_Texto(mostrar_mensaje("info_requisitos_basicos", False, MsgBoxStyle.Information, ""), titulo, "", titulo, controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)

    End Sub

    ''' <summary>
    ''' Saving marks the section as in progress (status 1), while Btn_rematar marks it finished
    ''' (status 2).
    ''' </summary>
    Private Sub btn_grabar_datos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_grabar_datos.Click

        grabar_datos()
        grabar_estado()
    End Sub


    Private Sub grabar_datos()
        Dim listatextcontris(0) As TextControl_01
        listatextcontris(0) = TextControl_011

        funciones.funciones.Gardar_TextControis(listatextcontris, ruta_proyecto & System.IO.Path.DirectorySeparatorChar & "07 BD" & System.IO.Path.DirectorySeparatorChar & "Textos" & System.IO.Path.DirectorySeparatorChar & Me.Name)
        funciones.Clase_paneis_estaticos.Gardar_valores_na_taboa_dun_formulario(Me, oConn_P, Me.Name & "_controis")
        generar_rtf()
        ' The reset comes after generar_rtf, so an edit that appears while the document is being
        ' built is not kept as pending.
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
    Private Sub Form_Estudio_Previo_datos_finca_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        recargar_idioma()
        Cargar_datos()
        ' The reset is repeated because any TextoModificado raised during the form's Load would
        ' otherwise leave the flag True and force a save on close.
        modificado = False
    End Sub
    Private Sub Cargar_datos()
        Dim listatextcontris(0) As TextControl_01
        listatextcontris(0) = TextControl_011

        funciones.Clase_paneis_estaticos.Cargar_valores_da_taboa_dun_formulario(Me, oConn_P, Me.Name & "_controis")

        funciones.funciones.Cargar_TextControis(listatextcontris, ruta_proyecto & System.IO.Path.DirectorySeparatorChar & "07 BD" & System.IO.Path.DirectorySeparatorChar & "Textos" & System.IO.Path.DirectorySeparatorChar & Me.Name)

        modificado = False

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_rematar.Click
        grabar_datos()
        grabar_estado_finalizar()
    End Sub

    ''' <summary>
    ''' Order matters: montar_xml and genera_rtf both read fichero, so it must already hold
    ''' Plantilla. For example, with the catalog name "memoria" they write Plantilla.xml and
    ''' Plantilla_gen.rtf, and that file is then moved to memoria_gen.rtf.
    ''' </summary>
    Private Sub generar_rtf()
        fichero = funciones.funciones.get_fichero_rtf(Id_Form, idiomaToInt, Me.oConn_Cat, "documentos")
        directorio = funciones.funciones.get_directorio_rtf(Id_Form, idiomaToInt, Me.oConn_Cat, "documentos")

        Dim fich_genKout As String
        Dim fich_genKoutXML As String
        Dim fich_rtf_in As String

        Dim ficha As String = fichero
        fichero = Plantilla
        montar_xml()
        genera_rtf()

        fich_genKout = ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & ficha & "_gen.rtf"

        fich_genKoutXML = ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & "_gen.rtf"
        fich_rtf_in = ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero


        Dim var_obs_scontroles(0) As String
        Dim var_obs_controles(0) As TextControl_01

        var_obs_scontroles(0) = "mem_texto_rtf_mem"

        var_obs_controles(0) = TextControl_011

        ' The control's content is placed under the "mem_texto_rtf_mem" key, working from the
        ' template path and the "_gen.rtf" suffix, with the hidden text control doing the work.
        funciones.funciones.Insertar_textos_TXTextControl(var_obs_scontroles, var_obs_controles, fich_rtf_in, TextControl_invisible.TextControl, "_gen.rtf")

        ' File.Move throws if the destination exists, so any earlier output is deleted first.
        ' Delete and move failures are swallowed, so a failed step leaves the older output or none
        ' at all.
        If File.Exists(fich_genKout) Then
            Try
                File.Delete(fich_genKout)
            Catch ex As Exception
            End Try
        End If
        Try
            File.Move(fich_genKoutXML, fich_genKout)
        Catch ex As Exception

        End Try

        ' Restoring the catalog name lets Btn_visualizar_Click open the renamed file rather than
        ' the template output.
        fichero = ficha
    End Sub
    Private Sub montar_xml()

        Dim sw As StreamWriter
        ' The second argument False overwrites the file instead of appending, so each build starts
        ' from an empty XML file.
        sw = New StreamWriter(ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & ".xml", False, System.Text.Encoding.UTF8)

        Dim texto_xml As String

        texto_xml = "<?xml version=""1.0"" encoding=""UTF-8"" ?>"
        texto_xml = texto_xml + "<?xml-stylesheet href=""24-NBE_CT-79KG.xslt"" type=""text/xsl""?>" & "<informe>"
        texto_xml = texto_xml & "<titulo_rtf>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(mostrar_mensaje("titulo_requisitos_basicos_02", False, MsgBoxStyle.Information, "")) & "</titulo_rtf>"
        ' The accent conversion covers the whole header and title; the closing tag is written
        ' afterwards and is left unconverted.
        texto_xml = funciones.funciones.pasar_texto_a_texto_xml_rtf_acentos(texto_xml)
        sw.WriteLine(texto_xml)
        sw.WriteLine("</informe>")
        sw.Close()

    End Sub

    Private Sub genera_rtf()
        Dim directorio_actual As String
        directorio_actual = System.IO.Directory.GetCurrentDirectory.ToString

        func.gen_xslt(fichero & ".rtf", directorio, fichero, ruta_proyecto, directorio_actual)

        Dim Doc_origen As New XmlDocument
        ' With no resolver set, Load does not fetch external DTDs or entities referenced by the
        ' XML.
        Doc_origen.XmlResolver = Nothing
        Try
            Doc_origen.Load(ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & ".xml")

        Catch ex As System.Exception
            mostrar_mensaje(ex.Message, MsgBoxStyle.OkOnly Or MsgBoxStyle.Exclamation)
            ' If the XML cannot be loaded, the XSLT step is skipped and the older _gen.rtf, if
            ' any, stays in place.
            Exit Sub
        End Try

        Dim Xsl As New Xsl.XslTransform

        Try
            ' The output is written in the system's default ANSI encoding, not the UTF-8 used for
            ' the XML input.
            Dim Texto As New Xml.XmlTextWriter(ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & "_gen.rtf", System.Text.Encoding.Default)


            Xsl.Load(ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & ".xslt")

            Xsl.Transform(Doc_origen, Nothing, Texto, Nothing)
            Texto.Close()

        Catch ex As System.Exception
            mostrar_mensaje(ex.Message, MsgBoxStyle.OkOnly Or MsgBoxStyle.Exclamation)
        End Try

    End Sub

    Private Sub lb_cierra_form_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb_cierra_form.Click
        Me.Close()
    End Sub


    Private Sub TextControl_011_TextoModificado(ByVal sender As controles.TextControl_01) Handles TextControl_011.TextoModificado
        modificado = True
    End Sub

    Private Sub Form_Estudio_Previo_datos_finca_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
        If modificado Then
            grabar_datos()
            grabar_estado()
        End If
    End Sub

    Private Sub Btn_visualizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        generar_rtf()
        ' Only one preview window is kept open: the old one is closed before a new one opens,
        ' placed at this form's position.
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
