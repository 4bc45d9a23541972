''' <summary>
''' A form for one rich-text section of a project's execution report. On load it fills
''' TextControl_011 with a language-specific template from an embedded resource, then applies the
''' table values and texts previously saved under the project path. Saving writes those values and
''' texts back, looks up the document file and directory in the catalog, builds an XML report and
''' turns it into a generated RTF, then records a state value and raises evento_estado. The
''' modificado flag records unsaved edits, so closing the form saves automatically. The preview
''' button regenerates the RTF and opens it in a viewer.
''' </summary>
Public Class Form_Proy_Ejecucion_control_obra

#Region "Declaracion de variables"
    Public oConn_P As OleDb.OleDbConnection  'Conexión da BD do proxecto
    Public oConn_G As OleDb.OleDbConnection  'Conexión da BD xeneral
    Public oConn_Cat As OleDb.OleDbConnection  'Conexión da BD catálogo
    Public id_proyecto As Integer 'Identificador único do proxecto

    'pasase a cadea error_txt da función grabar_taboas_formulario
    Public error_txt As String = ""

    ''' <summary>
    ''' Set by edits to the text control and cleared after each load or save; the Closing handler
    ''' saves only while it is True.
    ''' </summary>
    Private modificado As Boolean = False 'Indica o estado modificado de algún control da páxina
#End Region

    Public ruta_proxecto As String  'Cadea coa ruta do proxecto
    ''' <summary>
    ''' Set from the catalog before each generation; montar_xml uses it as the base name of the
    ''' final "_gen.rtf" output.
    ''' </summary>
    Friend fichero As String  'Nombre do único documento da página
    Friend directorio As String  'Nombre do único directorio da página
#Region "Evento que indica que se modificou o estado"
    ' Declare the event.
    Public Event evento_estado(ByVal menu As String)
#End Region

#Region "Declaracion das clases que se instanciaran en el modulo de execucion"
    Dim func As funciones.funciones = New funciones.funciones
    Dim acceso_bd As New Acceso_datos.Acceso_datos
    Dim form_visualizador As VisualizadorRTF.visualizadorRTF
#End Region

#Region "Variables para o documento xml que se mostrara en una páxina web"
    ''' <summary>
    ''' Base name used for the intermediate XML and RTF files. montar_xml swaps it into fichero
    ''' while generating.
    ''' </summary>
    Public Plantilla As String = "Plantilla"
#End Region

    Public Sub New()
        MyBase.New()
        InitializeComponent()
        ' Closing is wired up here instead of with Handles, so unsaved changes are stored whenever
        ' the form closes.
        AddHandler MyBase.Closing, AddressOf Form_Proy_Ejecucion_envolvinte_compartimentacion_Closing
    End Sub

#Region "Funcion para grabar os valores actuales dos controis do formulario"
    Private Sub btn_grabar_datos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_grabar_datos.Click
        Try
            grabar_datos()

            ' Raise the event with the new value.
            grabar_estado()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub

#Region "Gardar copias da información"
    ''' <summary>
    ''' Order matters: fichero and directorio must be resolved before montar_xml, because it builds
    ''' every path from them. modificado is cleared only if every step succeeds.
    ''' </summary>
    Private Sub grabar_datos()

        'Grabación dos textcontrol do formulario
        Dim textcontrol(0) As controles.TextControl_01
        textcontrol(0) = TextControl_011
        ' Texts are stored under ruta_proxecto\07 BD\Textos\<form name>; Load reads them back from
        ' the same path.
        funciones.funciones.Gardar_TextControis(textcontrol, ruta_proxecto & System.IO.Path.DirectorySeparatorChar & "07 BD" & System.IO.Path.DirectorySeparatorChar & "Textos" & System.IO.Path.DirectorySeparatorChar & Me.Name)
        'Grabación dos valores de taboa do formulario
        funciones.Clase_paneis_estaticos.Gardar_valores_na_taboa_dun_formulario(Me, oConn_P, Me.Name & "_controis")

        fichero = funciones.funciones.get_fichero_rtf(Me.Id_Form, Me.idiomaToInt, oConn_Cat, "documentos")
        directorio = funciones.funciones.get_directorio_rtf(Me.Id_Form, Me.idiomaToInt, oConn_Cat, "documentos")
        montar_xml()
        modificado = False
    End Sub
    ''' <summary>
    ''' Writes state value 1 for this form and language, then tells listeners the "memoria" menu
    ''' changed.
    ''' </summary>
    Private Sub grabar_estado()

        'Gravación estado
        funciones.funciones.grabar_estado(Id_Form, idiomaToInt, 1, oConn_P)

        RaiseEvent evento_estado("memoria")
    End Sub
    ''' <summary>
    ''' Same as grabar_estado except that it writes state value 2. Btn_rematar uses it to mark the
    ''' section as finished.
    ''' </summary>
    Private Sub grabar_estado_finalizar()

        'Gravación estado
        funciones.funciones.grabar_estado(Id_Form, idiomaToInt, 2, oConn_P)

        RaiseEvent evento_estado("memoria")
    End Sub
#End Region

#End Region
#Region "Funcion para cargar os valores da taboa na ultima ocasion que se gravaron"
    ''' <summary>
    ''' Any failure while loading the embedded template is ignored, so the form still opens with
    ''' whatever the control held. The saved table values and texts are applied after the template.
    ''' </summary>
    Private Sub Form_Proy_Ejecucion_envolvinte_compartimentacion_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'Cargando o texto dos TextControls
        Dim textcontrol(0) As controles.TextControl_01
        textcontrol(0) = TextControl_011
        Dim fr As String
        Try
            Using lector As New System.IO.StreamReader(Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado("control_de_obra" & Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(CType(idiomaToInt, Idiomas.IdiomasUtilidades.Idiomas))))
                fr = lector.ReadToEnd
            End Using
            TextControl_011.TextControl.Load(fr, TXTextControl.StringStreamType.RichTextFormat)
        Catch ex As Exception
        End Try

        'Cargando os valores da taboa
        funciones.Clase_paneis_estaticos.Cargar_valores_da_taboa_dun_formulario(Me, oConn_P, Me.Name & "_controis")
        funciones.funciones.Cargar_TextControis(textcontrol, ruta_proxecto & System.IO.Path.DirectorySeparatorChar & "07 BD" & System.IO.Path.DirectorySeparatorChar & "Textos" & System.IO.Path.DirectorySeparatorChar & Me.Name)
        ' Cleared after loading, so the values just read do not count as user edits when the form
        ' closes.
        modificado = False


    End Sub

    Private Sub Btn_rematar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_rematar.Click

        'Se asigna valor ao evento estado añadindo estado finalizado

        Try
            grabar_datos()
            grabar_estado_finalizar()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub

#End Region

#Region "Se non esta creado o visualizador de rtf, se crea"

    ''' <summary>
    ''' The old viewer is closed and released first, so at most one preview window stays open.
    ''' </summary>
    Private Sub Btn_visualizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_visualizar.Click
        If Not form_visualizador Is Nothing Then
            form_visualizador.Close()
            form_visualizador = Nothing
        End If

        fichero = funciones.funciones.get_fichero_rtf(Me.Id_Form, Me.idiomaToInt, oConn_Cat, "documentos")
        directorio = funciones.funciones.get_directorio_rtf(Me.Id_Form, Me.idiomaToInt, oConn_Cat, "documentos")

        Try
            Me.Xerar_rtf(fichero, directorio)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try

    End Sub

#End Region

#Region "Montaxe de documento xml que despois se envira a web"

    ''' <summary>
    ''' Writes &lt;ruta_proxecto&gt;&lt;directorio&gt;\Plantilla.xml, has clase_xml render it as
    ''' Plantilla_gen.rtf, and inserts the TextControl_011 text into it. It then replaces
    ''' &lt;fichero&gt;_gen.rtf with that file. directorio is joined to ruta_proxecto with no
    ''' separator, so one of them must supply it.
    ''' </summary>
    Private Sub montar_xml()
        'contido do documento xml que vamos a crear
        Dim contido As String
        Dim fich_gen As String = fichero
        ' fichero holds Plantilla until generation ends. Every exit path restores the saved name
        ' in fich_gen.
        fichero = Plantilla

        contido = ""

        Dim file As System.IO.StreamWriter
        file = New System.IO.StreamWriter(ruta_proxecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & ".xml", False, System.Text.Encoding.UTF8)

        'creamos o codigo xml
        Dim obxeto_xml As funciones.clase_xml = New funciones.clase_xml(oConn_P, oConn_Cat, ruta_proxecto, Me.idioma, Nothing)

        'codigo html engadido + <?xml version="1.0" encoding="UTF-8" ?>
        contido = "<?xml version=""1.0"" encoding=""UTF-8"" ?>" & "<?xml-stylesheet href=""24-NBE_CT-79KG.xslt"" type=""text/xsl""?>" & "<informe>"
        ' The title comes from the message table for the current language and is escaped for XML
        ' before it is embedded.
        contido &= "<titulo_rtf>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(mostrar_mensaje("titulo_control_obra", False, MsgBoxStyle.Information, "")) & "</titulo_rtf>"
        contido = funciones.funciones.pasar_texto_a_texto_xml_rtf_acentos(contido)
        file.WriteLine(contido)
        file.WriteLine("</informe>")
        file.Close()

        ' Reads the XML just written under the Plantilla name, which is why the StreamWriter must
        ' be closed first.
        obxeto_xml.gen_rtf(fichero, directorio, True, True, False, False, False, False, "", True)


#Region "Eliminamos o documento e copiamos o xml xerado"

        ' Example: with fichero "doc" and directorio "\docs", id_1 is <ruta>\docs\doc_gen.rtf,
        ' id_2 is <ruta>\docs\Plantilla_gen.rtf and id_3 is <ruta>\docs\Plantilla.
        Dim id_1, id_2, id_3 As String
        id_1 = ruta_proxecto & directorio & System.IO.Path.DirectorySeparatorChar & fich_gen & "_gen.rtf"
        id_2 = ruta_proxecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & "_gen.rtf"
        id_3 = ruta_proxecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero

        Dim texto_aux(0) As String
        Dim controis(0) As controles.TextControl_01
        texto_aux(0) = "mem_texto_rtf_mem"
        controis(0) = TextControl_011
        funciones.funciones.Insertar_textos_TXTextControl(texto_aux, controis, id_3, Me.TextControl_08_invisible.TextControl, "_gen.rtf")

        ' File.Move throws if the destination exists, so the previous output is deleted first. On
        ' failure fichero is restored before rethrowing, and callers show the message.
        If System.IO.File.Exists(id_1) = True Then
            Try
                System.IO.File.Delete(id_1)
            Catch ex As Exception
                fichero = fich_gen
                Throw
            End Try
        End If


        Try
            ' Renames the generated template output to the document's own "_gen.rtf" name, which
            ' the viewer opens.
            System.IO.File.Move(id_2, id_1)
        Catch ex As Exception
            fichero = fich_gen
            Throw
        End Try

#End Region
        fichero = fich_gen

    End Sub
#End Region

#Region "Funcions para controlar se o formulario é modificado"

    Private Sub lb_cierra_form_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb_cierra_form.Click
        Me.Close()
    End Sub


    Private Sub Txt_01_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        modificado = True
    End Sub

#End Region

    ''' <summary>
    ''' Any text change in the editor marks the form as having unsaved changes.
    ''' </summary>
    Private Sub TextControl_011_TextoModificado(ByVal sender As controles.TextControl_01) Handles TextControl_011.TextoModificado
        modificado = True
    End Sub

    ''' <summary>
    ''' Generation runs before the viewer is created, so the viewer's path points to the freshly
    ''' replaced file. Exceptions from montar_xml propagate to the button handler.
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
        form_visualizador.MdiParent = Me.MdiParent
        form_visualizador.Show()
    End Sub

    ''' <summary>
    ''' Saves and writes state 1 only when modificado is set. Errors are shown but do not cancel the
    ''' close.
    ''' </summary>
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
