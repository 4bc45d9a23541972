' Edits one rich-text section of a project in a single text control and turns it into an RTF
' document. On load, text comes from the first row of the Textos_proyecto table, and then a
' per-form file under the project's "07 BD/Textos" folder is loaded. Saving writes that file back,
' records a state through grabar_estado and regenerates the RTF. Generation writes an XML file
' named after Plantilla and transforms it with an XSLT into Plantilla_gen.rtf. It then inserts the
' edited text and renames the result to the document name looked up through oConn_Cat. The
' modificado flag decides whether closing the form saves automatically.
Imports controles.cajas_de_texto
Imports System.Windows.Forms
Imports Tipos_de_datos.consultas
Imports Tipos_de_datos.Tabla
Imports formulario_resx
Imports controles

Public Class Form_solucion_adoptada
    Inherits formulario_resx.form_resx

    Private contador As Integer = 0

    ''' <summary>
    ''' Raised with the fixed argument "memoria" after each state write, for whatever listener hosts
    ''' this form.
    ''' </summary>
    Public Event evento_estado(ByVal menu As String)
    ''' <summary>
    ''' Set by any edit in TextControl_011 and cleared after loading and after every save path; the
    ''' closing handler saves only while it is True.
    ''' </summary>
    Private modificado As Boolean = False
    Public Sub New()
        MyBase.New()

        'El Diseñador de Windows Forms requiere esta llamada.
        InitializeComponent()

        'Agregar cualquier inicialización después de la llamada a InitializeComponent()
        AddHandler MyBase.Closing, AddressOf Form_Proyecto_Basico_def_trabajo_Closing
        ' btn_visualizar is wired here instead of with Handles, so Button3_Click runs on its
        ' click.
        AddHandler btn_visualizar.Click, AddressOf Button3_Click
    End Sub

    ''' <summary>
    ''' oConn_P serves the Textos_proyecto query and the state writes, and oConn_Cat serves only the
    ''' document name and folder lookups. oConn_P must be set before Load, and oConn_Cat before any
    ''' save or view.
    ''' </summary>
    Public oConn_P As OleDb.OleDbConnection
    Public oConn_G As OleDb.OleDbConnection
    Public oConn_Cat As OleDb.OleDbConnection
    Dim acceso_bd As New Acceso_datos.Acceso_datos
    Public error_txt As String
    Dim func As New funciones.funciones
    ''' <summary>
    ''' ruta_proyecto and directorio are joined by plain concatenation with no separator added
    ''' between them, so every generated path depends on how directorio begins.
    ''' </summary>
    Public fichero As String
    Public directorio As String
    Public ruta_proyecto As String
    Dim form_visualizador As VisualizadorRTF.visualizadorRTF
    ''' <summary>
    ''' Base name of the intermediate .xml, .xslt and _gen.rtf files; every generation reuses it and
    ''' then renames the output.
    ''' </summary>
    Public Plantilla As String = "Plantilla"
    ''' <summary>
    ''' Keeps the real document name while fichero temporarily holds Plantilla during generation.
    ''' </summary>
    Private fich_aux As String


    ''' <summary>
    ''' State 1 is written before the data, so evento_estado fires before the RTF is rebuilt.
    ''' </summary>
    Private Sub btn_grabar_datos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_grabar_datos.Click
        grabar_estado()
        grabar_datos()
        modificado = False
    End Sub

    ''' <summary>
    ''' The text file is written first, then the document name and folder are looked up again on
    ''' each save, so a changed catalog entry takes effect on the next save.
    ''' </summary>
    Private Sub grabar_datos()
        funciones.funciones.Gardar_TextControis(New controles.TextControl_01(0) {Me.TextControl_011}, ruta_proyecto + System.IO.Path.DirectorySeparatorChar + "07 BD" + System.IO.Path.DirectorySeparatorChar + "Textos" + System.IO.Path.DirectorySeparatorChar + Me.Name)
        fichero = funciones.funciones.get_fichero_rtf(Id_Form, idiomaToInt, oConn_Cat, "documentos")
        directorio = funciones.funciones.get_directorio_rtf(Id_Form, idiomaToInt, oConn_Cat, "documentos")
        Me.generar_rtf(fichero, directorio)
        modificado = False
    End Sub
    Private Sub grabar_estado()
        funciones.funciones.grabar_estado(Id_Form, idiomaToInt, 1, Me.oConn_P)
        RaiseEvent evento_estado("memoria")
    End Sub
    ''' <summary>
    ''' Same as grabar_estado but writes state 2; only btn_finalizar calls it.
    ''' </summary>
    Private Sub grabar_estado_finalizar()
        funciones.funciones.grabar_estado(Id_Form, idiomaToInt, 2, Me.oConn_P)
        RaiseEvent evento_estado("memoria")
    End Sub
    ''' <summary>
    ''' The table value is applied first and the per-form file is loaded afterwards; an empty or
    ''' null column leaves the control unchanged.
    ''' </summary>
    Private Sub Form_solucion_adoptada_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.SuspendLayout()
        Dim txt_control As String
        acceso_bd.conexion = Me.oConn_P

        Dim consulta As System.Data.DataSet = acceso_bd.ejecuta_consulta("SELECT * FROM Textos_proyecto", error_txt)

        If consulta.Tables(0).Rows.Count > 0 Then
            txt_control = funciones.funciones.FixNull(consulta.Tables(0).Rows(0)("solucion_adoptada"))
            If txt_control <> "" Then
                Me.TextControl_011.TextControl.Text = txt_control

            End If
        End If
        funciones.funciones.Cargar_TextControis(New controles.TextControl_01(0) {Me.TextControl_011}, ruta_proyecto + System.IO.Path.DirectorySeparatorChar + "07 BD" + System.IO.Path.DirectorySeparatorChar + "Textos" + System.IO.Path.DirectorySeparatorChar + Me.Name)
        lbl_titulo.Focus()
        Me.ResumeLayout(True)
        ' Clears any flag raised while filling the control, so an unedited form does not save on
        ' close.
        modificado = False
    End Sub

    Private Sub generar_rtf(ByVal fich As String, ByVal dir As String)
        Dim ruta As String = System.IO.Directory.GetCurrentDirectory().ToString()
        fichero = fich
        directorio = dir
        ' Example: with fich "doc", the work files are Plantilla.xml, Plantilla.xslt and
        ' Plantilla_gen.rtf, and the output ends up as doc_gen.rtf.
        fich_aux = fichero
        fichero = Me.Plantilla
        Me.montar_xml()
        Me.genera_rtf()

    End Sub
    Private Sub montar_xml()
        'crea el fichero xml
        Dim archivo As New System.IO.StreamWriter(ruta_proyecto + directorio + System.IO.Path.DirectorySeparatorChar + fichero + ".xml", False, System.Text.Encoding.UTF8)
        Dim cadena As String
        cadena = "<?xml version=""1.0"" encoding=""UTF-8"" ?>"
        cadena = cadena + "<?xml-stylesheet href=""24-NBE_CT-79KG.xslt"" type=""text/xsl""?><informe>"
        cadena = cadena + "<titulo_rtf>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(mostrar_mensaje("titulo_solucion_adoptada", False, MsgBoxStyle.Information Or MsgBoxStyle.OKOnly, "")) & "</titulo_rtf>"
        ' Accent conversion runs over the whole string, header included, after the title has been
        ' escaped.
        cadena = funciones.funciones.pasar_texto_a_texto_xml_rtf_acentos(cadena)
        archivo.WriteLine(cadena)
        archivo.WriteLine("</informe>")
        archivo.Close()
    End Sub

    Private Sub genera_rtf()
        Dim fich_proc As String
        Dim fich_proc_trabajo As String
        Dim directorio_proc As String
        Dim ruta As String = System.IO.Directory.GetCurrentDirectory().ToString()
        If Not form_visualizador Is Nothing Then
            form_visualizador.Close()
            form_visualizador = Nothing
        End If

        ' Builds the stylesheet from fichero, which at this point is Plantilla, so the transform
        ' below loads Plantilla.xslt.
        func.gen_xslt(fichero & ".rtf", Me.directorio, fichero, Me.ruta_proyecto, ruta)
        Dim xmlDoc_proc As New System.Xml.XmlDocument()
        ' External resources referenced by the XML are not resolved while loading.
        xmlDoc_proc.XmlResolver = Nothing
        ruta = System.IO.Directory.GetCurrentDirectory().ToString()
        Try
            ' A failed load only shows the message; the transform still runs and shows its own
            ' error if it fails.
            xmlDoc_proc.Load(Me.ruta_proyecto & Me.directorio & System.IO.Path.DirectorySeparatorChar & fichero & ".xml")
        Catch expt As System.Exception
            mostrar_mensaje(expt.Message, MsgBoxStyle.Exclamation Or MsgBoxStyle.OKOnly)
        End Try

        'Creates a XslTransform object and loads the stylesheet.
        Dim xslt_proc As New System.Xml.Xsl.XslTransform()

        'Transforms the document to a .rtf file.
        Try
            ' Encoding.Default writes in the system's ANSI code page, unlike the UTF-8 XML input.
            Dim writer_proc As New System.Xml.XmlTextWriter(Me.ruta_proyecto & Me.directorio & System.IO.Path.DirectorySeparatorChar & fichero & "_gen.rtf", System.Text.Encoding.Default)
            Dim xslt As New System.Xml.Xsl.XslTransform()
            xslt.Load(Me.ruta_proyecto & Me.directorio & System.IO.Path.DirectorySeparatorChar & fichero & ".xslt")
            xslt.Transform(xmlDoc_proc, Nothing, writer_proc, Nothing)
            writer_proc.Close()
        Catch expt As Exception
            mostrar_mensaje(expt.Message, MsgBoxStyle.Exclamation Or MsgBoxStyle.OKOnly)

        End Try

        ' fich_proc is the final name built from fich_aux, fich_proc_trabajo is the freshly
        ' transformed file, and directorio_proc is the Plantilla path without extension.
        fich_proc = Me.ruta_proyecto & Me.directorio & System.IO.Path.DirectorySeparatorChar & fich_aux & "_gen.rtf"
        fich_proc_trabajo = Me.ruta_proyecto & Me.directorio & System.IO.Path.DirectorySeparatorChar & fichero & "_gen.rtf"
        directorio_proc = Me.ruta_proyecto & Me.directorio & System.IO.Path.DirectorySeparatorChar & fichero

        Dim lista_texts(0) As String
        Dim textcontrol(0) As controles.TextControl_01

        ' Marker names and controls are matched by index; TextControl_invisible is passed as a
        ' working control for the insertion.
        lista_texts(0) = "mem_texto_rtf_mem"
        textcontrol(0) = Me.TextControl_011
        funciones.funciones.Insertar_textos_TXTextControl(lista_texts, textcontrol, directorio_proc, Me.TextControl_invisible.TextControl, "_gen.rtf")
        ' File.Move throws if the target exists, so an earlier output is deleted first. If the
        ' delete fails the move fails too; the move's error is shown and the old file remains.
        If System.IO.File.Exists(fich_proc) Then
            Try
                System.IO.File.Delete(fich_proc)
            Catch expt As Exception

            End Try
        End If


        Try
            System.IO.File.Move(fich_proc_trabajo, fich_proc)
        Catch expt As Exception
            mostrar_mensaje(expt.Message, MsgBoxStyle.Exclamation Or MsgBoxStyle.OKOnly)

        End Try

        ' Restores the real name, so Button3_Click opens fichero_gen.rtf, the renamed output.
        fichero = fich_aux
    End Sub

    ''' <summary>
    ''' Writes the data first and then state 2, the reverse of the order in btn_grabar_datos.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_finalizar.Click
        Me.grabar_datos()
        grabar_estado_finalizar()
        modificado = False
    End Sub

    Private Sub lb_cierra_form_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lb_cierra_form.Click
        Me.Close()
    End Sub

    Private Sub TextControl_011_TextoModificado(ByVal sender As controles.TextControl_01) Handles TextControl_011.TextoModificado
        modificado = True
    End Sub

    ''' <summary>
    ''' e.Cancel is never set, so the form closes even after saving; unmodified forms close without
    ''' writing anything.
    ''' </summary>
    Private Sub Form_Proyecto_Basico_def_trabajo_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
        If modificado Then
            grabar_datos()
            grabar_estado()
        End If
    End Sub

    ''' <summary>
    ''' Regenerates the RTF from the current editor contents without saving the text file or
    ''' clearing modificado. It then opens a new viewer as an MDI child of this form's parent,
    ''' placed at this form's position.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        fichero = funciones.funciones.get_fichero_rtf(Me.Id_Form, Me.idiomaToInt, Me.oConn_Cat, "documentos")
        directorio = funciones.funciones.get_directorio_rtf(Me.Id_Form, Me.idiomaToInt, Me.oConn_Cat, "documentos")
        generar_rtf(fichero, directorio)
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
