' Lets the user edit one rich-text section and builds an RTF document from it. The text is loaded
' from the Textos_proyecto table and a per-form text file, and saved back to that file.
' generar_rtf writes an XML file and XSLT under the template name, transforms them into a
' _gen.rtf, inserts the edited text and renames the result to the file name looked up for this
' form. The shared fields fichero, directorio and fich_aux carry these names from step to step.
' After a save, a status of 1 (save) or 2 (finish) is recorded and evento_estado reports it.
Imports System.Xml
Imports System.Xml.Xsl
Imports System.IO
Imports System.Text
Imports TXTextControl


Partial Public Class Form_Proyecto_Basico_servidumbres_aparentes


    ''' <summary>
    ''' Raised with "memoria" each time a status value has been written through oConn_P.
    ''' </summary>
    Public Event evento_estado(ByVal menu As String)

    ''' <summary>
    ''' Set by TextoModificado, cleared by grabar_datos and at the end of Load; Closing saves only
    ''' while it is True.
    ''' </summary>
    Private modificado As Boolean = False
    Public oConn_P As OleDb.OleDbConnection
    Public oConn_G As OleDb.OleDbConnection
    Public oConn_Cat As OleDb.OleDbConnection
    Private acceso_bd As Acceso_datos.Acceso_datos = New Acceso_datos.Acceso_datos

    Public error_txt As String
    Private func As funciones.funciones = New funciones.funciones
    Public fichero As String
    Public directorio As String
    Public ruta_proyecto As String
    Private form_visualizador As VisualizadorRTF.visualizadorRTF

    'Nombre de la plantilla de este formulario
    Public Plantilla As String = "Plantilla"
    ''' <summary>
    ''' Holds the real output name while fichero temporarily holds the template name during
    ''' generation.
    ''' </summary>
    Private fich_aux As String
    ''' <summary>
    ''' Reset to True at the start of genera_rtf and cleared only when deleting the old output or
    ''' renaming the new one fails; a failed XML load or transform only shows a message.
    ''' </summary>
    Private rtf_grabado As Boolean = True


    Public Sub New()
        MyBase.New()

        'El Diseñador de Windows Forms requiere esta llamada.
        InitializeComponent()

        'Agregar cualquier inicialización después de la llamada a InitializeComponent()
        AddHandler Me.Closing, AddressOf Form_Proyecto_Basico_servidumbres_aparentes_Closing
        ' Closing and the viewer button are wired here because their handlers carry no Handles
        ' clause.
        AddHandler btn_visualizar.Click, AddressOf btn_visualizar_Click

    End Sub

    Private Sub btn_grabar_datos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_grabar_datos.Click
        grabar_datos()

        'genera rtf---------------------------
        fichero = funciones.funciones.get_fichero_rtf(Id_Form, idiomaToInt, oConn_Cat, "documentos")
        directorio = funciones.funciones.get_directorio_rtf(Id_Form, idiomaToInt, oConn_Cat, "documentos")

        generar_rtf(fichero, directorio)
        If rtf_grabado Then grabar_estado()
        '-----------------------------

    End Sub

    Private Sub grabar_datos()

        Dim mis_text(0) As controles.TextControl_01
        mis_text(0) = TextControl_011

        ' The text file lives under ruta_proyecto\07 BD\Textos and is named after the form, the
        ' same path Load reads from.
        funciones.funciones.Gardar_TextControis(mis_text, ruta_proyecto & System.IO.Path.DirectorySeparatorChar & "07 BD" & System.IO.Path.DirectorySeparatorChar & "Textos" & System.IO.Path.DirectorySeparatorChar & Me.Name)


        'genera rtf---------------------------
        fichero = funciones.funciones.get_fichero_rtf(Id_Form, idiomaToInt, oConn_Cat, "documentos")
        directorio = funciones.funciones.get_directorio_rtf(Id_Form, idiomaToInt, oConn_Cat, "documentos")

        generar_rtf(fichero, directorio)
        '--------------------------------------------------------------
        modificado = False


    End Sub

    Private Sub grabar_estado()
        ' Status 1 is written for a plain save, including the save made on closing.
        funciones.funciones.grabar_estado(Me.Id_Form, idiomaToInt, 1, oConn_P)
        RaiseEvent evento_estado("memoria")

    End Sub

    Private Sub grabar_estado_finalizar()
        funciones.funciones.grabar_estado(Me.Id_Form, idiomaToInt, 2, oConn_P)
        RaiseEvent evento_estado("memoria")
    End Sub

    Private Sub btn_finalizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_finalizar.Click
        grabar_datos()
        modificado = False
        ' Status 2 is recorded only if the rename in the generation run made by grabar_datos
        ' succeeded.
        If rtf_grabado Then grabar_estado_finalizar()
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        modificado = True
    End Sub
    ''' <summary>
    ''' Example: for fich "Memoria", the files Plantilla.xml, Plantilla.xslt and Plantilla_gen.rtf
    ''' are built, then renamed to Memoria_gen.rtf, and fichero ends as "Memoria" again.
    ''' </summary>
    Private Sub generar_rtf(ByVal fich As String, ByVal dir As String)
        Dim dir_aplicacion As String = System.IO.Directory.GetCurrentDirectory().ToString


        fichero = fich
        directorio = dir

        fich_aux = fichero

        'las generaciones son similares éste sólo genera un producto por formulario
        fichero = Plantilla


        ' montar_xml must run first because genera_rtf loads the XML it writes.
        montar_xml()
        genera_rtf()
    End Sub

    Private Sub montar_xml()
        'Crear fichero XML para pasar datos de la tabla a el WORD mediante RTF
        Dim objxmlwriter As IO.StreamWriter = New IO.StreamWriter(ruta_proyecto & directorio & IO.Path.DirectorySeparatorChar & fichero & ".xml", False, System.Text.Encoding.UTF8)


        ' No separator is inserted between ruta_proyecto and directorio in any of these paths, so
        ' one of them must supply it.
        Dim mystream As String = "<?xml version=""1.0"" encoding=""UTF-8"" ?>"
        mystream = mystream & "<?xml-stylesheet href=""24-NBE_CT-79KG.xslt"" type=""text/xsl""?><informe>"
        mystream = mystream & "<titulo_rtf>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(mostrar_mensaje("titulo_servidumes_aparentes", False, MsgBoxStyle.Information, "")) & "</titulo_rtf>"
        ' The accent conversion covers the header and title but not the closing tag written
        ' afterwards.
        mystream = funciones.funciones.pasar_texto_a_texto_xml_rtf_acentos(mystream)

        objxmlwriter.WriteLine(mystream)
        objxmlwriter.WriteLine("</informe>")
        'Cerrar el fichero
        objxmlwriter.Close()
    End Sub

    Private Sub genera_rtf()

        Dim dir_aplicacion As String = System.IO.Directory.GetCurrentDirectory().ToString

        ' Cleared again only by the delete or rename steps below.
        rtf_grabado = True

        'generar xslt
        func.gen_xslt(fichero & ".rtf", directorio, fichero, ruta_proyecto, dir_aplicacion)

        'generar rtf a partir de xslt y xml i guardamos en _gen.rtf
        'Load the XML file.
        Dim XmlDoc_a_grabar = New XmlDocument()
        dir_aplicacion = System.IO.Directory.GetCurrentDirectory().ToString()


        'intenta abrir el fichero xml
        Try
            ' If loading fails, the message is shown and the transform below still runs on the
            ' empty document; any error it raises is caught there.
            XmlDoc_a_grabar.Load(ruta_proyecto & directorio & IO.Path.DirectorySeparatorChar & fichero & ".xml")
        Catch Ex As Exception
            mostrar_mensaje(Ex.Message, MsgBoxStyle.Exclamation)
        End Try

        Dim x As New Xml.Xsl.XslTransform
        Dim rtfWriter As XmlTextWriter = Nothing
        '‘cargar la hoja de estilos
        Try
            ' The RTF is written in the system's default ANSI encoding, while the XML input is
            ' UTF-8.
            rtfWriter = New XmlTextWriter(ruta_proyecto & directorio & IO.Path.DirectorySeparatorChar & fichero & "_gen.rtf", System.Text.Encoding.Default)
            'Load the XSLT stylesheet. 
            Dim xt_a_grabar = New XslTransform
            xt_a_grabar.Load(ruta_proyecto & directorio & IO.Path.DirectorySeparatorChar & fichero & ".xslt")
            'Transform the XML.
            xt_a_grabar.Transform(XmlDoc_a_grabar, Nothing, rtfWriter, Nothing)
            rtfWriter.Close()
        Catch Ex As Exception
            ' Closes the writer so the partial _gen.rtf isn't left locked for the rename that
            ' follows.
            If rtfWriter IsNot Nothing Then rtfWriter.Close()
            mostrar_mensaje(Ex.Message, MsgBoxStyle.Exclamation)
        End Try


        'Borrar ficheros innecesarios y renombrar el fichero _gen.rtf

        Dim fich_ren As String
        Dim fich_orig As String
        Dim dir_proyecto_y_fich As String


        ' fich_ren uses the real output name and fich_orig uses the template name; both sit in the
        ' same folder.
        fich_ren = ruta_proyecto & directorio & IO.Path.DirectorySeparatorChar & fich_aux & "_gen.rtf"
        fich_orig = ruta_proyecto & directorio & IO.Path.DirectorySeparatorChar & fichero & "_gen.rtf"
        dir_proyecto_y_fich = ruta_proyecto & directorio & IO.Path.DirectorySeparatorChar & fichero

        'guardar el contenido de mem_texto_rtf_mem al final del fichero

        Dim mis_text(0) As controles.TextControl_01

        Dim campos(0) As String

        campos(0) = "mem_texto_rtf_mem"

        mis_text(0) = TextControl_011
        ' campos and mis_text are parallel one-element arrays, pairing the field name with
        ' TextControl_011; the path is passed without an extension, and "_gen.rtf" is given
        ' separately.
        funciones.funciones.Insertar_textos_TXTextControl(campos, mis_text, dir_proyecto_y_fich, Me.TextControl_invisible.TextControl, "_gen.rtf")

        ' File.Move throws if the target exists, so an old output file is deleted first. Errors
        ' from the delete and the move are shown and keep the state from being recorded.
        If System.IO.File.Exists(fich_ren) Then
            Try
                System.IO.File.Delete(fich_ren)
            Catch ex As Exception
                rtf_grabado = False
                mostrar_mensaje(ex.Message, MsgBoxStyle.Exclamation)
            End Try
        End If
        Try
            System.IO.File.Move(fich_orig, fich_ren)
        Catch ex As Exception
            rtf_grabado = False
            mostrar_mensaje(ex.Message, MsgBoxStyle.Exclamation)
        End Try


        ' Restores the real name so that callers, such as btn_visualizar, can build the path of
        ' the renamed file.
        fichero = fich_aux


    End Sub

    Private Sub Form_Proyecto_Basico_servidumbres_aparentes_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.SuspendLayout()

        'Carga datos de la bd

        acceso_bd.conexion = oConn_P

        'transforma querys y los ejecuta
        Dim a_consulta As String = "SELECT * FROM Textos_proyecto"
        ' Runs on oConn_P; only the first row's servidumbres_aparentes column is used.
        Dim tabla_aux As DataSet = acceso_bd.ejecuta_consulta(a_consulta, error_txt)


        '-----------------------------------------------------------------------
        '        2-- Textcontrols abierto en pantalla
        '-----------------------------------------------------------------------

        'asignar otros TextControls 
        If tabla_aux.Tables(0).Rows.Count > 0 Then
            ' When the table has no rows or the value is empty, the control keeps its current
            ' text.
            Dim swap_valor As String = funciones.funciones.FixNull(tabla_aux.Tables(0).Rows(0).Item("servidumbres_aparentes"))
            If swap_valor <> "" Then
                Me.TextControl_011.TextControl.Text = swap_valor
            End If
        End If


        Dim mis_text(0) As controles.TextControl_01
        mis_text(0) = TextControl_011

        ' Runs after the database value is applied, reading from the same per-form file path that
        ' grabar_datos writes to.
        funciones.funciones.Cargar_TextControis(mis_text, ruta_proyecto & System.IO.Path.DirectorySeparatorChar & "07 BD" & System.IO.Path.DirectorySeparatorChar & "Textos" & System.IO.Path.DirectorySeparatorChar & Me.Name)

        Label1.Focus()

        Me.ResumeLayout(True)
        ' Cleared last, so the form starts out unmodified whatever the loading steps triggered.
        modificado = False

    End Sub

    Private Sub lb_cierra_form_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb_cierra_form.Click
        Me.Close()
    End Sub

    Private Sub TextControl_011_TextoModificado(ByVal sender As controles.TextControl_01) Handles TextControl_011.TextoModificado
        modificado = True
    End Sub



    Private Sub Form_Proyecto_Basico_servidumbres_aparentes_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
        ' Saving on close records status 1 without checking rtf_grabado.
        If modificado Then
            grabar_datos()
            grabar_estado()
        End If
    End Sub

    Private Sub btn_visualizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        fichero = funciones.funciones.get_fichero_rtf(Me.Id_Form, Me.idiomaToInt, Me.oConn_Cat, "documentos")
        directorio = funciones.funciones.get_directorio_rtf(Me.Id_Form, Me.idiomaToInt, Me.oConn_Cat, "documentos")
        generar_rtf(fichero, directorio)
        ' Only one viewer is kept: a previously opened one is closed before the new one is
        ' created.
        If Not form_visualizador Is Nothing Then
            form_visualizador.Close()
        End If
        form_visualizador = New VisualizadorRTF.visualizadorRTF
        ' Because generar_rtf restores fichero to the looked-up name, this path points at the
        ' renamed output file.
        form_visualizador.fichero = ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & "_gen.rtf"
        ' The viewer opens as a child of the same MDI parent, at this form's position.
        form_visualizador.MdiParent = Me.ParentForm
        form_visualizador.Left = Me.Left
        form_visualizador.Top = Me.Top
        form_visualizador.Show()
    End Sub
End Class
