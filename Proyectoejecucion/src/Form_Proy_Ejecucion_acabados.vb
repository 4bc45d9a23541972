Imports system.IO
Imports system.text
Imports acceso_datos
Imports funciones
Imports visualizadorRTF

Partial Public Class Form_Proy_Ejecucion_acabados
    Inherits formulario_resx.form_resx


    Public oConn_P As OleDb.OleDbConnection
    Public oConn_G As OleDb.OleDbConnection
    Public oConn_Cat As OleDb.OleDbConnection
    Public id_proyecto As Integer
    Public error_txt As String = ""


    Public Event evento_estado(ByVal menu As String)

    Dim modificado As Boolean = False

    Public ruta_proxecto As String
    Friend fichero As String
    Friend directorio As String
    Dim func As New funciones.funciones
    Dim acceso_bd As New Acceso_datos.Acceso_datos
    Private form_visualizador As visualizadorRTF.visualizadorRTF

    Public Plantilla As String = "Plantilla"


#Region " código generado por el Diseñador de Windows Forms "

    Public Sub New()
        MyBase.New()

        InitializeComponent()

        AddHandler MyBase.Closing, AddressOf Form_Proy_Ejecucion_envolvinte_compartimentacion_Closing
    End Sub

#End Region


    Public Overrides Sub recargar_formulario()

        recargar_idioma()

    End Sub


    Private Sub recargar_idioma()
        Dim titulo As String = mostrar_mensaje("titulo_acabados", False, MsgBoxStyle.Information, "")

        Control_informacion_acabados.Cargar_Texto(mostrar_mensaje("info_acabados", False, MsgBoxStyle.Information, ""), titulo, "", titulo, controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
    End Sub

    Private Sub btn_grabar_datos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_grabar_datos.Click
        Try
            grabar_datos()
            ' State 1 marks the section as saved. Btn_rematar writes state 2 instead to mark it as
            ' finished.
            grabar_estado()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub
    Private Sub grabar_datos()

        'Gardar os valores dos obxectos tipo panel da táboa panel_5_controis
        Clase_paneis_estaticos.Gardar_valores_na_taboa_dun_formulario(Me, oConn_P, Me.Name + "_controis")

        ' montar_xml reads fichero and directorio, so both must be loaded before it runs.
        fichero = funciones.funciones.get_fichero_rtf(Me.Id_Form, idiomaToInt, oConn_Cat, "documentos")
        directorio = funciones.funciones.get_directorio_rtf(Me.Id_Form, idiomaToInt, oConn_Cat, "documentos")

        'Gardar os textos longos guardase en rtf.
        Dim controles(0) As controles.TextControl_01
        controles(0) = TextControl_011
        ' Load reads the text back from this same folder, so the two paths must stay identical.
        Funciones.funciones.Gardar_TextControis(controles, ruta_proxecto & System.IO.Path.DirectorySeparatorChar & "07 BD" & System.IO.Path.DirectorySeparatorChar & "Textos" & System.IO.Path.DirectorySeparatorChar & Me.Name)

        'Gardar os valores dos obxectos tipo panel da táboa panel_5_controis
        Clase_paneis_estaticos.Gardar_valores_na_taboa_dun_formulario(Me, oConn_P, Me.Name + "_controis")

        montar_xml()
        ' A save clears the pending-changes flag.
        modificado = False
    End Sub

    Private Sub grabar_estado()
        'Os formularios de resumo estan visibles desde o inicio e non teñen textos en rtf
        'iniciais
        funciones.funciones.grabar_estado(Me.Id_Form, idiomaToInt, 1, oConn_P)
        RaiseEvent evento_estado("memoria")
    End Sub

    Private Sub grabar_estado_finalizar()
        funciones.funciones.grabar_estado(Me.Id_Form, idiomaToInt, 2, oConn_P)
        RaiseEvent evento_estado("memoria")
    End Sub


    Private Sub Form_Proy_Ejecucion_envolvinte_compartimentacion_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        recargar_idioma()
        Dim controles(0) As controles.TextControl_01
        controles(0) = TextControl_011


        'Cargar os valores dos obxectos tipo panel na táboa panel_5_controis
        Funciones.Clase_paneis_estaticos.Cargar_valores_da_taboa_dun_formulario(Me, oConn_P, Me.Name + "_controis")
        funciones.funciones.Cargar_TextControis(controles, ruta_proxecto & System.IO.Path.DirectorySeparatorChar & "07 BD" & System.IO.Path.DirectorySeparatorChar & "Textos" & System.IO.Path.DirectorySeparatorChar & Me.Name)

        ' The flag is cleared after loading so that values set during the load don't count as user
        ' edits.
        modificado = False

    End Sub
    Private Sub Btn_rematar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_rematar.Click
        Try
            grabar_datos()
            grabar_estado_finalizar()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Private Sub Btn_visualizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_visualizar.Click

        ' Any open preview is closed before the document is regenerated.
        If Not form_visualizador Is Nothing Then
            form_visualizador.Close()
            form_visualizador = Nothing
        End If
        fichero = funciones.funciones.get_fichero_rtf(Me.Id_Form, idiomaToInt, oConn_Cat, "documentos")
        directorio = funciones.funciones.get_directorio_rtf(Me.Id_Form, idiomaToInt, oConn_Cat, "documentos")

        Try
            generar_rtf(fichero, directorio)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub
    Private Sub montar_xml()
        Dim nom_xml As String
        Dim nom_RTF As String
        Dim nombre_fich_sin_sufixo As String = fichero
        ' The section name is swapped for the template name so that the XML written here and the
        ' RTF built by gen_rtf both use the template name. It is restored at the end of the
        ' method.
        fichero = Plantilla

        Dim clase As funciones.clase_xml
        Dim sw_archivo As StreamWriter
        Dim xml_text As String = ""
        Dim controles(0) As controles.TextControl_01

        ' The directory value is appended straight onto the project path, so it must carry its own
        ' leading separator. Passing False overwrites any earlier XML.
        sw_archivo = New System.IO.StreamWriter(ruta_proxecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & ".xml", False, System.Text.Encoding.UTF8)

        clase = New clase_xml(oConn_P, oConn_Cat, ruta_proxecto, idioma, Nothing)

        xml_text = "<?xml version=" & Chr(34) & "1.0" & Chr(34) & " encoding=" & Chr(34) & "UTF-8" & Chr(34) & " ?>"
        xml_text = xml_text & "<?xml-stylesheet href=" & Chr(34) & "24-NBE_CT-79KG.xslt" & Chr(34) & " type=" & Chr(34) & "text/xsl" & Chr(34) & "?>" & "<informe>"

        xml_text = xml_text & "<titulo_rtf>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(mostrar_mensaje("titulo_acabados", False, MsgBoxStyle.Information, "")) & "</titulo_rtf>"

        ' The accent conversion runs over the whole string, header included, after the title has
        ' already been escaped.
        xml_text = funciones.funciones.pasar_texto_a_texto_xml_rtf_acentos(xml_text)
        sw_archivo.WriteLine(xml_text)

        sw_archivo.WriteLine("</informe>")
        ' The file must be closed before gen_rtf reads it.
        sw_archivo.Close()

        clase.gen_rtf(fichero, directorio, True, True, False, False, False, False, "", True)

        nom_RTF = ruta_proxecto & directorio & System.IO.Path.DirectorySeparatorChar & nombre_fich_sin_sufixo & "_gen.rtf"
        ' This is the RTF generated under the template name. The Move below renames it to the
        ' section's own "_gen.rtf" name.
        nom_xml = ruta_proxecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & "_gen.rtf"

        Dim ruta_destino As String = ruta_proxecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero

        Dim num_controls(0) As String
        num_controls(0) = "mem_texto_rtf_mem"

        controles(0) = TextControl_011
        ' This fills the template's "_gen.rtf" file with the long text. It has to run after
        ' gen_rtf creates that file and before the Move renames it.
        Funciones.funciones.Insertar_textos_TXTextControl(num_controls, controles, ruta_destino, TextControl_08_invisible.TextControl, "_gen.rtf")


        ' The old file has to go first, because File.Move throws when the destination already
        ' exists.
        If File.Exists(nom_RTF) Then
            Dim miException As Exception
            Try
                'Si exsite elimina o documento co nome orixinal que leva o sufixo '_gen.rtf'
                'Existe para que preview sexa a saida
                File.Delete(nom_RTF)
            Catch FileDoesntExist As Exception
                miException = FileDoesntExist
                fichero = nombre_fich_sin_sufixo
                Throw
            End Try

        End If

        Dim miException2 As Exception
        Try
            'move rname ten como parámetros (nome_atual, nome_novo)
            File.Move(nom_xml, nom_RTF)

        Catch miException22 As Exception
            miException2 = miException22
            fichero = nombre_fich_sin_sufixo
            Throw
        End Try

        ' The section name is put back so that later saves and previews rebuild their paths from
        ' it.
        fichero = nombre_fich_sin_sufixo

    End Sub
    Private Sub lb_cierra_form_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lb_cierra_form.Click
        Me.Close()
    End Sub

    Private Sub Txt_02_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        modificado = True
    End Sub

    Private Sub Txt_01_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        modificado = True
    End Sub

    Private Sub TextControl_011_TextoModificado(ByVal sender As controles.TextControl_01) Handles TextControl_011.TextoModificado
        modificado = True
    End Sub

    Private Sub generar_rtf(ByVal fich As String, ByVal dir As String)
        fichero = fich
        directorio = dir
        montar_xml()
        If Not form_visualizador Is Nothing Then
            form_visualizador.Close()
        End If
        form_visualizador = New VisualizadorRTF.visualizadorRTF
        form_visualizador.fichero = ruta_proxecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & "_gen.rtf"
        form_visualizador.MdiParent = Me.MdiParent
        form_visualizador.Show()
    End Sub

    Private Sub Form_Proy_Ejecucion_envolvinte_compartimentacion_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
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
