Option Explicit On 

Partial Public Class Form_Proy_Basico_param_prev_tecn
    Inherits formulario_resx.form_resx


    Public oConn_P As OleDb.OleDbConnection ' Conexión con la bd del proxecto
    Public oConn_G As OleDb.OleDbConnection ' Conexión con la bd global (catálogos)
    Public oConn_Cat As OleDb.OleDbConnection
    Public id_proyecto As Integer
    Public error_txt As String = ""

    Private panel_actual As Integer
    Private modificado As Boolean = False '// Para saber si los datos del grid se modificaron


    Private func As New funciones.funciones

    'recibimos el fichero y directorio de la plantilla rtf que tenemos que cargar
    Public fichero As String
    Public directorio As String
    Public ruta_proxecto As String
    Public Plantilla As String = "Plantilla"

    '------------Eventos---------------------------------------------------------
    Public Event evento_estado(ByVal menu As String)
    '-----------------------------------------------------------------------------

    Private form_visualizador As VisualizadorRTF.visualizadorRTF

    Public Sub New()
        InitializeComponent()
        AddHandler MyBase.Closing, AddressOf Form_Proy_Basico_param_prev_tecn_Closing
        AddHandler btn_visualizar.Click, AddressOf btn_visualizar_Click
    End Sub

    ''' <summary>
    ''' Estamos en el formulario que edita las previsiones teniendo en cuenta...
    ''' </summary>
    Private Sub Form_Proy_Basico_param_prev_tecn_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The helper takes an array of text controls, so the single editor is wrapped in one.
        Dim array_text_control(0) As controles.TextControl_01

        'le hacemos el brinToFront a Panel1 para que se haga visible (está debajo de Panel4)
        Panel1.BringToFront()


        array_text_control(0) = TextControl_011

        ' Loading and saving use the same path, ruta_proxecto\07 BD\Textos\<form Name>, so
        ' renaming the form changes which text file is used.
        funciones.funciones.Cargar_TextControis(array_text_control, _
                                                ruta_proxecto & _
                                                System.IO.Path.DirectorySeparatorChar & _
                                                "07 BD" & _
                                                System.IO.Path.DirectorySeparatorChar & _
                                                "Textos" & _
                                                System.IO.Path.DirectorySeparatorChar & Me.Name)
        ' Loading counts as unchanged; only user edits set modificado.
        modificado = False

    End Sub
    Private Sub btn_grabar_datos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_grabar_datos.Click
        ' The text and report are saved before the status is recorded as 1 (saved).
        grabar_datos()
        grabar_estado()
    End Sub
    Private Sub grabar_datos()
        'metemos en el control los datos del text_editor
        Dim array_text_control(0) As controles.TextControl_01

        array_text_control(0) = TextControl_011

        funciones.funciones.Gardar_TextControis(array_text_control, _
                                                ruta_proxecto & _
                                                System.IO.Path.DirectorySeparatorChar & _
                                                "07 BD" & _
                                                System.IO.Path.DirectorySeparatorChar & _
                                                "Textos" & _
                                                System.IO.Path.DirectorySeparatorChar & Me.Name)
        'creamos el rtf
        xerar_rtf()

        modificado = False
    End Sub
    Private Sub grabar_estado()

        funciones.funciones.grabar_estado(Me.Id_Form, Me.idiomaToInt, 1, oConn_P)
        'lanza evento para actualizar el reloj memoria
        RaiseEvent evento_estado("memoria")

    End Sub
    Private Sub grabar_estado_finalizar()

        funciones.funciones.grabar_estado(Me.Id_Form, Me.idiomaToInt, 2, oConn_P)
        'lanza evento para actualizar el reloj memoria
        RaiseEvent evento_estado("memoria")

    End Sub
    Private Sub xerar_rtf()
        'separar directorio
        'busca fichero de salida de datos
        fichero = funciones.funciones.get_fichero_rtf(Me.Id_Form, Me.idiomaToInt, oConn_Cat, "documentos")
        directorio = funciones.funciones.get_directorio_rtf(Me.Id_Form, Me.idiomaToInt, oConn_Cat, "documentos")

        '-/-Antes de crear el documento primitivo comprobamos si existe y renombramos si lo hubiese
        Dim fichero_fin As String, fichero_collage As String, fichero_tmp As String
        fichero_fin = fichero

        ' Generation runs under the Plantilla name and is then renamed, so fichero is switched
        ' here and only restored at the end; if anything below throws, fichero stays as Plantilla.
        fichero = Plantilla

        '-/- Crear o documento primitivo
        Dim xml As funciones.clase_xml
        xml = New funciones.clase_xml(oConn_P, oConn_Cat, ruta_proxecto, idioma, Nothing)
        Dim aux As String = ""

        aux = "<?xml version=""1.0"" encoding=""UTF-8"" ?>"
        aux = aux & "<?xml-stylesheet href=""24-NBE_CT-79KG.xslt"" type=""text/xsl""?><informe>"
        'pasamos a la cabecera de configuración
        aux = aux & "<titulo_rtf>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(mostrar_mensaje("titulo_para_prev_tecn", False, MsgBoxStyle.Information, "")) & "</titulo_rtf>"
        ' Accents are converted over the whole header, after the title has been escaped for XML.
        aux = funciones.funciones.pasar_texto_a_texto_xml_rtf_acentos(aux)

        ' No separator is put between ruta_proxecto and directorio, so directorio must carry its
        ' own leading separator.
        Dim sw_pri As New System.IO.StreamWriter(ruta_proxecto & _
                                                directorio & _
                                                System.IO.Path.DirectorySeparatorChar & _
                                                fichero & ".xml", False, System.Text.Encoding.UTF8)
        sw_pri.WriteLine(aux)
        ' The primitive XML holds only the header and title, and the root element is closed here.
        sw_pri.WriteLine("</informe>")
        sw_pri.Close()
        'fin creación primitivo

        'hacemos la inserción completa del rtf y creamos la plantilla.
        xml.gen_rtf(fichero, directorio, True, True, False, False, False, False, "", True)

        '-/- Renombrar o existente
        fichero_collage = fichero_fin & "_gen.rtf"
        ' With fichero_fin "Doc", the report goes from ...\Plantilla_gen.rtf to ...\Doc_gen.rtf.
        fichero_tmp = fichero & "_gen.rtf"

        '-/- Primitivo --> Final
        Dim fich_fin, fich_tmp As String
        fich_fin = ruta_proxecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero_collage
        fich_tmp = ruta_proxecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero_tmp

        Dim arr_text_mem(0) As String
        Dim arr_NOMBRES_text_control_mem(0) As controles.TextControl_01
        arr_text_mem(0) = "mem_texto_rtf_mem"
        arr_NOMBRES_text_control_mem(0) = TextControl_011


        ' The base path and the "_gen.rtf" suffix passed here give the same name as fich_tmp, the
        ' file moved below.
        funciones.funciones.Insertar_textos_TXTextControl(arr_text_mem, _
                                          arr_NOMBRES_text_control_mem, _
                                          ruta_proxecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero, _
                                          Me.TextControl_invisible.TextControl, _
                                          "_gen.rtf")


        '------------------------------------------


        If System.IO.File.Exists(fich_fin) Then
            ' File.Move throws when the destination exists, so the earlier report is deleted
            ' first; if the delete fails, the Move below also fails, its error is shown and the
            ' earlier report stays.
            Try
                System.IO.File.Delete(fich_fin)
            Catch ex As Exception
            End Try
        End If
        Try
            System.IO.File.Move(fich_tmp, fich_fin)
        Catch ex As Exception
            mostrar_mensaje(ex.Message, MsgBoxStyle.Exclamation)
        End Try

        '--Fin renombrar

        'devolvemos el fichero cargado en el text control al valor original
        fichero = fichero_fin

    End Sub
    Private Sub lb_cierra_form_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb_cierra_form.Click
        Me.Close()
    End Sub

    Private Sub btn_finalizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_finalizar.Click
        ' As with saving, but the status is recorded as 2 (finished).
        grabar_datos()
        grabar_estado_finalizar()
    End Sub

    Private Sub TextControl_011_TextoModificado(ByVal sender As controles.TextControl_01) Handles TextControl_011.TextoModificado
        ' Cleared again on load and on every save.
        Me.modificado = True

    End Sub


    Private Sub Form_Proy_Basico_param_prev_tecn_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
        If modificado Then
            grabar_datos()
            grabar_estado()
        End If
    End Sub

    Private Sub btn_visualizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        xerar_rtf()
        If Not form_visualizador Is Nothing Then
            form_visualizador.Close()
        End If
        form_visualizador = New VisualizadorRTF.visualizadorRTF
        form_visualizador.fichero = ruta_proxecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & "_gen.rtf"
        form_visualizador.MdiParent = Me.ParentForm
        form_visualizador.Left = Me.Left
        form_visualizador.Top = Me.Top
        form_visualizador.Show()
    End Sub
End Class
