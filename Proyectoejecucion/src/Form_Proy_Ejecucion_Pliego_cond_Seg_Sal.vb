Imports funciones.Clase_control_acceso_a_idiomas
Imports System.IO
Imports System.Xml
Imports TXTextControl
Imports TXTextControl.DocumentServer
Imports VisualizadorRTF
Imports funciones.funciones
Imports Acceso_datos.Acceso_datos
Imports funciones.Clase_paneis_estaticos



Public Class Form_Proy_Ejecucion_Pliego_cond_Seg_Sal
    Inherits formulario_resx.form_resx


    Public oConn_P As OleDb.OleDbConnection
    Public oConn_G As OleDb.OleDbConnection
    Public oConn_Cat As OleDb.OleDbConnection
    Public id_proyecto As Integer
    'Variables de control de flujos
    Public error_txt As String = ""
    ''' <summary>
    ''' Set by TextoModificado and cleared after loading or saving.
    ''' </summary>
    Dim modificado As Boolean = False ' si detecta que el texto ha sido modificado avisa de ello
    Dim func As New funciones.funciones
    Dim acceso_bd As New Acceso_datos.Acceso_datos
    Public ruta_proxecto As String
    Friend fichero As String
    Friend directorio As String
    Private form_visualizador As VisualizadorRTF.visualizadorRTF
    Public Event evento_estado(ByVal menu As String)
    Public Plantilla As String = "Plantilla"

    Public Sub New()
        MyBase.New()
        InitializeComponent()
        AddHandler Me.Closing, AddressOf Form_Proy_Ejecucion_envolvinte_compartimentacion_Closing
    End Sub

    '--------------------------------------
    ' SECCIÓN DE CÓDIGO DE CONTORLES
    '--------------------------------------

    Private Sub btn_grabar_datos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_grabar_datos.Click
        ' Data is written before the state so the state never claims a save that did not happen.
        Try
            grabar_datos()
            grabar_estado()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Private Sub grabar_datos()

        Dim paneles(0) As controles.TextControl_01
        paneles(0) = TextControl_011


        'salva_datos
        funciones.funciones.Gardar_TextControis(paneles, ruta_proxecto & IO.Path.DirectorySeparatorChar & "07 BD" & IO.Path.DirectorySeparatorChar & "Textos" & IO.Path.DirectorySeparatorChar & Me.Name)
        Clase_paneis_estaticos.Gardar_valores_na_taboa_dun_formulario(Me, Me.oConn_P, Me.Name & "_controis")

        'habria que salvarlo como rtf y desplegarlo
        fichero = get_fichero_rtf(Me.Id_Form, idiomaToInt, oConn_Cat, "documentos")
        directorio = get_directorio_rtf(Me.Id_Form, idiomaToInt, oConn_Cat, "documentos")
        Me.montar_xml()


        ' The text now matches what is on disk.
        modificado = False ' non hay cambios a salvar

    End Sub

    Private Sub grabar_estado()
        ' State 1 marks the step as saved; Btn_rematar writes 2 instead.
        funciones.funciones.grabar_estado(Me.Id_Form, idiomaToInt, 1, Me.oConn_P)
        RaiseEvent evento_estado("memoria")
    End Sub

    Private Sub grabar_estado_finalizar()
        funciones.funciones.grabar_estado(Me.Id_Form, idiomaToInt, 2, Me.oConn_P)
        RaiseEvent evento_estado("memoria")

    End Sub

    Private Sub Form_Proy_Ejecucion_envolvinte_compartimentacion_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        Dim paneles(0) As controles.TextControl_01
        Dim fichero1 As String
        ' This local directorio hides the form field of the same name; the field is left unchanged
        ' here.
        Dim directorio As String
        paneles(0) = TextControl_011

        'Cargar valores da taboa dun formulario, no caso de que almacene valores en ella
        Cargar_valores_da_taboa_dun_formulario(Me, Me.oConn_P, Me.Name & "_controis")

        directorio = ruta_proxecto & IO.Path.DirectorySeparatorChar & "07 BD" & IO.Path.DirectorySeparatorChar & "Textos" & IO.Path.DirectorySeparatorChar & Me.Name
        fichero1 = directorio & IO.Path.DirectorySeparatorChar & TextControl_011.Name
        ' Only the file for TextControl_011 is checked; when it is missing, text is loaded from
        ' the application's current directory instead of the project.
        If Not IO.File.Exists(fichero1) Then
            directorio = System.Environment.CurrentDirectory & IO.Path.DirectorySeparatorChar & "07 BD\Textos" & IO.Path.DirectorySeparatorChar & Me.Name

        End If
        funciones.funciones.Cargar_TextControis(paneles, directorio)



        ' Freshly loaded text counts as unchanged.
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

        ' Any earlier preview is closed so that only one stays open.
        If form_visualizador IsNot Nothing Then
            form_visualizador.Close()
            form_visualizador = Nothing
        End If

        fichero = get_fichero_rtf(Me.Id_Form, idiomaToInt, oConn_Cat, "documentos")
        directorio = get_directorio_rtf(Me.Id_Form, idiomaToInt, oConn_Cat, "documentos")
        Try
            Me.Xerar_rtf(fichero, directorio)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try

    End Sub

#Region "ASSOC"
    '
    '//////////////////////////////////////////////////////////////////////////////////////////////
    '///////////////////////////////////////////////////////////////////////////////////////////////////////////////////
    '
    Private Sub montar_xml()

        Dim documento As String = fichero
        ' fichero holds the template name until the end of this method, so every path built below
        ' points at the template files; the document name is kept in documento and put back at the
        ' end.
        fichero = Plantilla

        ' directorio is joined to ruta_proxecto with no separator between them.
        Dim fich_sal As String = ruta_proxecto & directorio & IO.Path.DirectorySeparatorChar & fichero & ".xml"
        ' False overwrites any earlier XML; the UTF-8 encoding matches the one declared in the XML
        ' header.
        Dim fi_salida As New IO.StreamWriter(fich_sal, False, System.Text.Encoding.UTF8)

        Dim ar_xml As New funciones.clase_xml(Me.oConn_P, Me.oConn_Cat, ruta_proxecto, Me.idioma, Nothing)

        Dim texto As String = ""


        texto = "<?xml version=""1.0"" encoding=""UTF-8"" ?><?xml-stylesheet href=""24-NBE_CT-79KG.xslt"" type=""text/xsl""?><informe>"

        texto &= "<titulo_rtf>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(Me.mostrar_mensaje("titulo_pliego_seguridad_salud", False, MsgBoxStyle.Information, "")) & "</titulo_rtf>"


        ' Accent conversion runs over the whole text before writing, so the closing tag is written
        ' afterwards on its own.
        texto = funciones.funciones.pasar_texto_a_texto_xml_rtf_acentos(texto)
        fi_salida.WriteLine(texto)
        fi_salida.WriteLine("</informe>")
        fi_salida.Close()

        '---------------------------------------------------------
        ' PASAR A RTF
        '---------------------------------------------------------
        ar_xml.gen_rtf(fichero, directorio, True, True, False, False, False, False, "", True)


        'ahora tengo tres ficheros activos
        '_gen que se corresponde al documento que quiero
        '.rtaf que se corresponde con el doc que viene generado de rtf bulder más los tags estos , pero estos no eran necesarios
        '_gen.rtf que añadira ciertas marcas y si cubrira los textos creados por el usuario
        'en principio la unica diferencia es que acabo metiendo el texto y final, lo que implica tener .rtaf amas de.pero , estos ultimos no los quiero salvar, igual no los obtengo directamente al final


        Dim dest_gen As String = ruta_proxecto & directorio & IO.Path.DirectorySeparatorChar & documento & "_gen.rtf"
        Dim origen_gen As String = ruta_proxecto & directorio & IO.Path.DirectorySeparatorChar & fichero & "_gen.rtf"
        Dim path_fich_gen As String = ruta_proxecto & directorio & IO.Path.DirectorySeparatorChar & fichero


        Dim paneles(0) As controles.TextControl_01
        Dim campos_bd(0) As String
        campos_bd(0) = "mem_texto_rtf_mem"
        paneles(0) = TextControl_011

        ' Fills the template's "_gen.rtf" with the text of TextControl_011 for the field
        ' mem_texto_rtf_mem; panel and field arrays must line up by index.
        funciones.funciones.Insertar_textos_TXTextControl(campos_bd, paneles, path_fich_gen, TextControl_08_invisible.TextControl, "_gen.rtf")

        ' File.Move fails when the destination exists, so the old document is deleted first;
        ' a failed delete is ignored here, but a failed move is passed on to the caller.
        If System.IO.File.Exists(dest_gen) Then
            Try
                System.IO.File.Delete(dest_gen)
            Catch ex As System.Exception

            End Try
        End If

        Try
            System.IO.File.Move(origen_gen, dest_gen)
        Catch ex As System.Exception
            fichero = documento
            Throw
        End Try


        ' Restores the document name so later uses of fichero no longer point at the template.
        fichero = documento

    End Sub
#End Region


    ' Cerrar o formulario
    Private Sub lb_cierra_form_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb_cierra_form.Click
        Me.Close()
    End Sub

    '-----------------------------------
    ' CONTROL DE CAMBIOS
    ' detecta se hai cambios nos controles
    '-----------------------------------


    Private Sub Txt_01_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        modificado = True ' detecta que hubo cambios en el formulario y hay que salvarlos en la tabla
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
