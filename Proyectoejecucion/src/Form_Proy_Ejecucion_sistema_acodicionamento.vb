Imports OleDb
Imports funciones
Imports Acceso_datos
Imports Idiomas
Imports System.IO

Imports TXTextControl
Imports VisualizadorRTF

Partial Public Class Form_Proy_Ejecucion_sistema_acodicionamento
    Inherits formulario_resx.form_resx

    Public oConn_P As OleDbConnection
    Public oConn_G As OleDbConnection
    Public oConn_Cat As OleDbConnection
    Public id_proyecto As Integer
    Public error_txt As String = ""
    Private modificado As Boolean = False
    Public ruta_proxecto As String
    Friend fichero, directorio As String
    Dim func As New funciones.funciones
    Dim acceso_bd As New Acceso_datos.Acceso_datos

    '//definición dun evento para comunicarnos co formulario principal
    Public Event evento_estado(ByVal menu As String)
    Dim form_visualizador As VisualizadorRTF.visualizadorRTF
    Public Plantilla As String = "Plantilla"

    Public Sub New()
        InitializeComponent()
        AddHandler Me.Closing, AddressOf Form_Proy_Ejecucion_envolvinte_compartimentacion_Closing
    End Sub

    Private Sub btn_grabar_datos_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_grabar_datos.Click
        ' Data is saved before the state is recorded; grabar_estado stores 1 and the finish button
        ' stores 2.
        Try
            grabar_datos()
            grabar_estado()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub
    Private Sub grabar_datos()

        '//Encadea neste array todos os TxControls que hai no formulario
        Dim array_TextControl_01(0) As controles.TextControl_01
        ' TextControl_08_invisible is left out: it is only a work control for inserting texts and
        ' is never saved.
        array_TextControl_01(0) = TextControl_011

        ' For example, ruta_proxecto "C:\P" gives "C:\P\07
        ' BD\Textos\Form_Proy_Ejecucion_sistema_acodicionamento" on Windows.
        funciones.funciones.Gardar_TextControis(array_TextControl_01, ruta_proxecto & IO.Path.DirectorySeparatorChar & "07 BD" & IO.Path.DirectorySeparatorChar & "Textos" & IO.Path.DirectorySeparatorChar & Me.Name)
        funciones.Clase_paneis_estaticos.Gardar_valores_na_taboa_dun_formulario(Me, Me.oConn_P, Me.Name + "_controis")
        fichero = funciones.funciones.get_fichero_rtf(Me.Id_Form, Me.idiomaToInt, Me.oConn_Cat, "documentos")
        directorio = funciones.funciones.get_directorio_rtf(Me.Id_Form, Me.idiomaToInt, Me.oConn_Cat, "documentos")

        ' montar_xml needs fichero and directorio from the two lines above.
        montar_xml()

        modificado = False
    End Sub
    Private Sub grabar_estado()

        funciones.funciones.grabar_estado(Me.Id_Form, Me.idiomaToInt, 1, Me.oConn_P)


        '//Lanzamos o evento para xerar o menu dos formularios abertos
        RaiseEvent evento_estado("memoria")
    End Sub
    Private Sub grabar_estado_finalizar()

        funciones.funciones.grabar_estado(Me.Id_Form, Me.idiomaToInt, 2, Me.oConn_P)


        '//Lanzamos o evento para xerar o menu dos formularios abertos
        RaiseEvent evento_estado("memoria")
    End Sub
    Private Sub Form_Proy_Ejecucion_envolvinte_compartimentacion_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        '//Encadea neste array todos os TxControls que hai no formulario
        Dim array_TextControl_01(0) As controles.TextControl_01
        array_TextControl_01(0) = TextControl_011

        '//Cargamos un modelo xenerico baleiro no idioma correspondente
        Try

            ' The empty template for the current language is loaded first; the saved texts loaded
            ' below then replace it. If the resource is missing, the editor stays empty.
            Dim texto_rtf As String
            Using lector As New StreamReader(Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado("Acondicionamento_ambiental" & Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(Me.idiomaToInt)))
                texto_rtf = lector.ReadToEnd()
            End Using
            TextControl_011.TextControl.Load(texto_rtf, TXTextControl.StringStreamType.RichTextFormat)

        Catch ex As Exception

        End Try

        funciones.Clase_paneis_estaticos.Cargar_valores_da_taboa_dun_formulario(Me, Me.oConn_P, Me.Name + "_controis")
        funciones.funciones.Cargar_TextControis(array_TextControl_01, ruta_proxecto & IO.Path.DirectorySeparatorChar & "07 BD" & IO.Path.DirectorySeparatorChar & "Textos" & IO.Path.DirectorySeparatorChar & Me.Name)

        ' Cleared last, after all values are loaded, so the form starts unmodified.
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
        If (Not (form_visualizador Is Nothing)) Then
            form_visualizador.Close()
            form_visualizador = Nothing
        End If

        ' Looked up again here so a preview works without saving first.
        fichero = funciones.funciones.get_fichero_rtf(Me.Id_Form, Me.idiomaToInt, Me.oConn_Cat, "documentos")
        directorio = funciones.funciones.get_directorio_rtf(Me.Id_Form, Me.idiomaToInt, Me.oConn_Cat, "documentos")

        Try
            Xerar_rtf(fichero, directorio)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try

    End Sub

    Private Sub montar_xml()
        Dim ruta_xml_gen As String
        Dim ruta_xml_plantilla As String

        '//Gardamos o nome do fichero recibido
        Dim fichero As String = Me.fichero
        ' The XML and generated RTF are written under the template name first; the form's own name
        ' is kept in the local fichero and put back at the end of this method.
        Me.fichero = Plantilla
        Dim xml As funciones.clase_xml
        Dim xml_plantilla() As String
        Dim file_xml_gen As System.IO.StreamWriter
        Dim linea As String = ""

        '//creamos o ficheiro xml modificado para pasar ás plantillas
        file_xml_gen = New IO.StreamWriter(ruta_proxecto + directorio + IO.Path.DirectorySeparatorChar + Me.fichero + ".xml", False, System.Text.Encoding.UTF8)
        xml = New funciones.clase_xml(oConn_P, oConn_Cat, ruta_proxecto, idioma, Nothing)

        '//Escribimos a cabeceira do ficheiro XML
        linea = "<?xml version=""1.0"" encoding=""UTF-8"" ?>"
        linea = linea & "<?xml-stylesheet href=""24-NBE_CT-79KG.xslt"" type=""text/xsl""?>" & "<informe>"

        linea = linea & "<titulo_rtf>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(mostrar_mensaje("titulo_sistema_acondicionamento", False, MsgBoxStyle.Information, "")) & "</titulo_rtf>"
        ' The accent conversion runs over the whole line, including the header.
        linea = funciones.funciones.pasar_texto_a_texto_xml_rtf_acentos(linea)
        file_xml_gen.WriteLine(linea)
        file_xml_gen.WriteLine("</informe>")

        file_xml_gen.Close()

        '//xeramos o ficheiro rtf 
        xml.gen_rtf(Me.fichero, directorio, True, True, False, False, False, False, "", True)

        '//Renombramos o ficheiro rtf para que sexa xerado como o formulario 
        '//en lugar de xerar a plantilla
        ruta_xml_gen = ruta_proxecto + directorio + IO.Path.DirectorySeparatorChar + fichero & "_gen.rtf"
        ruta_xml_plantilla = ruta_proxecto + directorio + IO.Path.DirectorySeparatorChar + Me.fichero & "_gen.rtf"

        Dim archivo As String = ruta_proxecto & directorio & IO.Path.DirectorySeparatorChar & Me.fichero
        ReDim xml_plantilla(0)
        Dim array_TextControl_01(0) As controles.TextControl_01
        ' Each marker is paired by index with the TextControl at the same position, so both arrays
        ' must keep the same length and order.
        xml_plantilla(0) = "mem_texto_rtf_mem"
        array_TextControl_01(0) = TextControl_011

        '//Insertamos os textos no rtf
        funciones.funciones.Insertar_textos_TXTextControl(xml_plantilla, array_TextControl_01, archivo, TextControl_08_invisible.TextControl, "_gen.rtf")

        ' File.Move throws if the destination exists, so the previous form RTF is deleted first; a
        ' failed delete is ignored and the move below then fails too.
        If (IO.File.Exists(ruta_xml_gen)) Then
            Try
                '//chequeamos se existe o ficheiro coa plantilla para borralo
                IO.File.Delete(ruta_xml_gen)
            Catch ex As Exception

            End Try
        End If

        ' If the move fails, the output stays named after the template, an old form RTF deleted
        ' above is not restored, and the error is passed on to the caller.
        Try
            '//Renombramos o ficheiro xerado da plantilla co nome do formulario, 
            '//para que sexa igual ao que abre o formulario 
            IO.File.Move(ruta_xml_plantilla, ruta_xml_gen)
        Catch ex As Exception
            Me.fichero = fichero
            Throw
        End Try

        '//recuperamos o nome
        Me.fichero = fichero
    End Sub

    Private Sub lb_cierra_form_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb_cierra_form.Click
        Me.Close()
    End Sub
    Private Sub Txt_01_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        modificado = True
    End Sub
    Private Sub TextControl_011_TextoModificado(ByVal sender As controles.TextControl_01) Handles TextControl_011.TextoModificado
        modificado = True
    End Sub
    Private Sub Xerar_rtf(ByVal fich As String, ByVal dir As String)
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
