' Edits one free-text construction report, stored as the single row of table
' Proy_Basico_memoria_constructiva on the project connection, and turns it into an RTF document.
' On load the form makes sure the table exists and shows the stored Texto. Saving replaces the
' row, writes an XML file, builds an XSLT and transforms them into a "_gen.rtf" file under
' ruta_proxecto & directorio. The shared fields fichero and directorio must be loaded from the
' catalog before montar_xml and genera_rtf run. After a successful save a state is recorded and
' evento_estado is raised so the caller can refresh.
Imports OleDb
Imports funciones
Imports Acceso_datos
Imports VisualizadorRTF
Imports controles
Imports formulario_resx
Imports System.IO
Imports forms_comunes
Imports System.Xml
Imports System.Xml.Xsl
Imports System.Xml.XPath
Partial Public Class Form_Proy_Basico_memoria_constructiva
    Inherits form_resx

#Region "declaracion_variables"

    Public conexion_P As OleDbConnection 'conexion de proyecto
    Public conexion_G As OleDbConnection 'conexion de general
    Public conexion_Cat As OleDbConnection 'conexion de catalogo


    Public id_proyecto As Integer
    ''' <summary>
    ''' Holds the last database error from grabar_datos; the button handlers record the state only
    ''' while it is empty.
    ''' </summary>
    Public error_txt As String = ""

    ''' <summary>
    ''' Set by every text change and cleared after loading and saving; when it is True, closing the
    ''' form saves automatically.
    ''' </summary>
    Private modificado As Boolean = False
    Public ruta_proxecto As String
    Friend fichero As String
    Friend directorio As String

    Private func As New funciones.funciones
    Private acceso_bd As New Acceso_datos.Acceso_datos
    'Visualizador de RTF
    Private form_visualizador As VisualizadorRTF.visualizadorRTF
#End Region

#Region "declaracion_delegados"
    ''' <summary>
    ''' Carries a menu name to the caller; this form always passes "memoria".
    ''' </summary>
    Public Delegate Sub evento_estadoEventHandler(ByVal menu As String)
    Public Event evento_estado As evento_estadoEventHandler

#End Region


#Region " Código generado por el Diseñador de Windows Forms "

    Public Sub New()
        MyBase.New()

        'El Diseñador de Windows Forms requiere esta llamada.
        InitializeComponent()

        ' The Closing handler is attached here rather than through a Handles clause, so it runs
        ' for every way the form is closed.
        AddHandler MyBase.Closing, AddressOf Form_Closing
    End Sub

#End Region
    Public Overrides Sub recargar_formulario()
        recargar_idioma()
    End Sub

    Private Sub recargar_idioma()
        Dim titulo As String = mostrar_mensaje("titulo_memoria_constructiva", False, MsgBoxStyle.Information, "")
        Control_informacion.Cargar_Texto(mostrar_mensaje("info_memoria_constructiva", False, MsgBoxStyle.Information, ""), titulo, "", titulo, Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)

    End Sub
    Private Sub btn_grabar_datos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_grabar_datos.Click
        grabar_datos()
        ' The state is written only if neither the delete nor the insert failed; errors from RTF
        ' generation are shown but do not set error_txt.
        If error_txt = "" Then grabar_estado()
    End Sub


    Private Sub grabar_datos()

        Dim datos As New Acceso_datos.Acceso_datos
        datos.conexion = conexion_P
        ' The values of the form's controls are stored first, in a table named after the form plus
        ' "_controis".
        Clase_paneis_estaticos.Gardar_valores_na_taboa_dun_formulario(Me, conexion_P, Me.Name & "_controis")

        Dim sql As String
        Dim RS As DataSet

        ' The table keeps at most one row: all rows are deleted and the current text is inserted.
        ' If the insert fails after the delete, the table stays empty.
        sql = "DELETE FROM Proy_Basico_memoria_constructiva"
        error_txt = datos.ejecuta_actualizacion(sql)
        If error_txt <> "" Then
            mostrar_mensaje(error_txt, MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        sql = "INSERT INTO Proy_Basico_memoria_constructiva (Texto) " & _
              "VALUES ('" & Replace(Txt_01.Text, "'", "''") & "')"
        error_txt = datos.ejecuta_actualizacion(sql)
        If error_txt <> "" Then
            mostrar_mensaje(error_txt, MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        datos = Nothing

        '*************************************************************
        'Códigos para crear rtf desde xml y xslt
        '*************************************************************
        modificado = False


        ' File name and folder come from the catalog for this form and language. Both feed every
        ' path built in montar_xml and genera_rtf: ruta_proxecto & directorio & separator &
        ' fichero & extension.
        fichero = func.get_fichero_rtf(Id_Form, idiomaToInt(), conexion_Cat, "documentos")
        directorio = func.get_directorio_rtf(Id_Form, idiomaToInt(), conexion_Cat, "documentos")
        montar_xml()
        genera_rtf()


        '*************************************************************
        '*************************************************************


    End Sub

    Private Sub grabar_estado()
        'grabamos estado que le pasamos a formulario que lo llamo
        funciones.funciones.grabar_estado(Id_Form, idiomaToInt(), Form_estado.iniciado, conexion_P)
        ' Tells the calling form that this section changed state.
        RaiseEvent evento_estado("memoria")
    End Sub
    Private Sub grabar_estado_finalizar()
        'grabamos estado que le pasamos a formulario que lo llamo
        funciones.funciones.grabar_estado(Id_Form, idiomaToInt(), Form_estado.Finalizado, conexion_P)
        RaiseEvent evento_estado("memoria")
    End Sub

    Private Sub Form_Estudio_Previo_datos_finca_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        recargar_idioma()
        Cargar_datos()
        ' Reset because assigning Txt_01.Text in Cargar_datos fires TextChanged, which would
        ' otherwise mark an untouched form as modified.
        modificado = False
    End Sub
    Private Sub Cargar_datos()

        Dim sql As String
        Dim RS As DataSet
        Dim error_bd As String
        sql = "SELECT * FROM Proy_Basico_memoria_constructiva"
        Dim datos As Acceso_datos.Acceso_datos
        datos = New Acceso_datos.Acceso_datos
        datos.conexion = conexion_P

        'comproba se existe a taboa
        funciones.funciones.compruebaExisteTabla("Proy_Basico_memoria_constructiva", conexion_P, " (id COUNTER, Texto TEXT)")

        ' If the query reports an error, the text box keeps its current content.
        RS = datos.ejecuta_consulta(sql, error_bd)

        If error_bd = "" Then
            Dim nRec As Integer = RS.Tables(0).Rows.Count
            If nRec > 0 Then
                ' Only the first row is read, matching the one-row layout kept by grabar_datos;
                ' FixNull handles a null Texto.
                Txt_01.Text = funciones.funciones.FixNull(RS.Tables(0).Rows(0).Item("Texto"))
            End If
        End If
        datos = Nothing

    End Sub

    Private Sub Btn_rematar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn_rematar.Click
        grabar_datos()
        If error_txt = "" Then grabar_estado_finalizar()
    End Sub

    Private Sub Btn_visualizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_visualizar.Click
        fichero = func.get_fichero_rtf(Id_Form, idiomaToInt(), conexion_Cat, "documentos")
        directorio = func.get_directorio_rtf(Id_Form, idiomaToInt(), conexion_Cat, "documentos")
        ' The RTF is rebuilt from the text currently on screen without writing it to the database.
        generar_rtf(fichero, directorio)
        ' Any earlier viewer is closed so that only one stays open.
        If Not form_visualizador Is Nothing Then form_visualizador.Close()
        form_visualizador = Global.funciones.clase_xml.visualizar_rtf(Me, ruta_proxecto & directorio & IO.Path.DirectorySeparatorChar & fichero & "_gen.rtf")

    End Sub

    Private Sub montar_xml()
        '*************************************************************
        'Códigos para crear xml 
        '*************************************************************

        'StreamWriter: crea el objeto fich, para escribir una serie de cadenas en el fichero.

        Dim fich As System.IO.StreamWriter
        Dim str As String

        ' False overwrites any earlier XML for this document instead of appending to it.
        fich = New System.IO.StreamWriter(ruta_proxecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & ".xml", False, System.Text.Encoding.UTF8)

        'Declarar las reglas de transformación
        str = "<?xml version=""1.0"" encoding=""UTF-8"" ?>"
        ' genera_rtf does not use this stylesheet reference; it loads fichero & ".xslt" directly.
        str = str & "<?xml-stylesheet href=""" & "24-NBE_CT-79KG.xslt" _
             & """ type=""text/xsl""?><informe>"

        If Txt_01.Text <> "" Then
            ' Escape turns <, >, &, quotes and apostrophes into entities so the user's text keeps
            ' the XML well formed.
            str = str & "<definicion>" & System.Security.SecurityElement.Escape(Txt_01.Text) & "</definicion>"

        Else
            ' When the text box is empty a single space is written, so the element always has
            ' content.
            str = str & "<definicion>" & " " & "</definicion>"
        End If

        fich.WriteLine(str)

        fich.WriteLine("</informe>")

        fich.Close()


        '*************************************************************
        '*************************************************************

    End Sub

    Private Sub genera_rtf()

        'Genero el XSLT del archivo
        Dim apppath As String = System.IO.Directory.GetCurrentDirectory.ToString
        ' gen_xslt writes the stylesheet loaded below from the same folder; apppath is the
        ' process's current directory.
        func.gen_xslt(fichero & ".rtf", directorio, fichero, ruta_proxecto, apppath)


        '*************************************************************
        'Crear el archivo RTF desde el archivo XML y XSLT
        '*************************************************************

        'Creo los dos objetos XmlDocument y XslTransform necesarios para el proceso

        Dim ficheroxml As New XmlDocument()
        Dim ficheroxslt As XslTransform
        ' With no resolver, loading the XML does not fetch external resources such as the
        ' stylesheet it references.
        ficheroxml.XmlResolver = Nothing

        ' Cargo el archivo XML en un objeto de tipo XmlDocument
        Try
            ficheroxml.Load(ruta_proxecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & ".xml")
        Catch ex As Exception
            mostrar_mensaje(ex.Message, MsgBoxStyle.Exclamation)
            ' If the XML cannot be read, no RTF is produced and the caller goes on as if the save
            ' succeeded.
            Exit Sub
        End Try


        ' Creo una transformacion pasandole como parametro
        ' el objeto XPathDocument con el XML cargado
        ficheroxslt = New XslTransform()
        Dim writer As XmlTextWriter = Nothing
        Try
            ' Encoding.Default is the system's ANSI code page, not UTF-8 like the XML input.
            writer = New XmlTextWriter(ruta_proxecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & "_gen.rtf", System.Text.Encoding.Default)


            ' Cargo la transformacion

            ficheroxslt.Load(ruta_proxecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & ".xslt")

            ' Realizo la transformacion

            ficheroxslt.Transform(ficheroxml, Nothing, writer, Nothing)
            writer.Close()

        Catch ex As Exception
            ' The writer is closed on failure so the partly written RTF file is not left locked.
            If writer IsNot Nothing Then writer.Close()
            mostrar_mensaje(ex.Message, MsgBoxStyle.Exclamation)
        End Try

        '*************************************************************
        '*************************************************************

    End Sub

    Private Sub lb_cierra_form_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lb_cierra_form.Click
        Me.Close()
    End Sub

    Private Sub Txt_01_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_01.TextChanged
        modificado = True
    End Sub


    ''' <summary>
    ''' Stores the given name and folder in the shared fields and then runs the same two steps that
    ''' grabar_datos uses.
    ''' </summary>
    Private Sub generar_rtf(ByVal fich As String, ByVal dir As String)
        fichero = fich
        directorio = dir
        montar_xml()
        genera_rtf()
    End Sub

    Private Sub Form_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
        ' Saves only when the text changed; here grabar_estado runs without checking error_txt.
        If modificado Then
            grabar_datos()
            grabar_estado()
        End If
    End Sub

    ''' <summary>
    ''' The numbers passed to grabar_estado: 1 after a normal save, 2 after Btn_rematar.
    ''' </summary>
    Private Enum Form_estado
        iniciado = 1
        Finalizado = 2
    End Enum
End Class
