' Shows a three-page editor for the functional, formal and technical aspects of a project, with
' one text control per page. On load it fills the controls from database rows for the current
' language and then from files under the project's "07 BD\Textos" folder. Saving writes the texts
' back, builds an XML skeleton, turns it into fichero_gen.rtf with an XSLT sheet and inserts the
' three texts into it. A project state is recorded only when that RTF step succeeded, and the menu
' is told through evento_estado. The fields fichero and directorio are shared by the RTF steps, so
' they must be set before montar_xml and genera_rtf run.
Imports funciones.funciones
Imports Acceso_datos
Imports OleDb
Imports System.IO
Imports System.Xml
Imports System.Xml.Xsl
Imports formulario_resx.formularios
Imports System.Enum
Imports Proyecto_Basico.Idioma_Proyecto_Basico
Imports controles


Imports Idioma = Idiomas.Idioma

Partial Public Class Form_Proyecto_Basico_aspectos_funcionales
    Inherits formulario_resx.form_resx


#Region " Código generado por el Diseñador de Windows Forms "

    Public Sub New()
        MyBase.New()

        'El Diseñador de Windows Forms requiere esta llamada.
        InitializeComponent()

        ' Closing and the preview button are wired here with AddHandler because their handlers
        ' have no Handles clause.
        AddHandler MyBase.Closing, AddressOf Form_Proyecto_Basico_aspectos_funcionales_Closing
        AddHandler btn_visualizar.Click, AddressOf btn_visualizar_Click
    End Sub

#End Region

    ''' <summary>
    ''' Project, general and catalogue connections are supplied by the caller; this form uses
    ''' oConn_P for texts and state and oConn_Cat to look up the RTF file name and folder.
    ''' </summary>
    Public oConn_P As OleDb.OleDbConnection
    Public oConn_G As OleDb.OleDbConnection
    Public oConn_Cat As OleDb.OleDbConnection
    Public id_proyecto As Integer

    Public error_txt As String = ""
    ''' <summary>
    ''' Holds Panel1 to Panel3 in page order, and panel_actual indexes it from 0 to 2, while the
    ''' progress bar position is 1-based.
    ''' </summary>
    Private paneles(2) As Panel
    Private panel_actual As Integer
    ''' <summary>
    ''' Set by any TextoModificado event and cleared after load and after each save; Closing saves
    ''' only while it is True.
    ''' </summary>
    Private modificado As Boolean = False
    ''' <summary>
    ''' Becomes True only at the end of a full genera_rtf run, and the save buttons record a state
    ''' only when it is True.
    ''' </summary>
    Private rtf_correcto As Boolean = False
    Private func As New funciones.funciones
    Public fichero As String
    Public directorio As String

    Public ruta_proyecto As String
    ' almacena el form del visualizador de rtf
    Private form_visualizador As VisualizadorRTF.visualizadorRTF

    Private Sub LinkLabel_anterior_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel_anterior.LinkClicked
        Dim i As Integer
        ' On the first page nothing changes, but the bar position is still rewritten from
        ' panel_actual.
        If panel_actual > 0 Then
            panel_actual = panel_actual - 1
            For i = 0 To paneles.Length - 1
                paneles(i).Visible = False
            Next
            paneles(panel_actual).Visible = True
            paneles(panel_actual).BringToFront()
        End If
        progressCaracteristicas.PosicionActual = panel_actual + 1
    End Sub

    Private Sub LinkLabel_siguiente_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel_siguiente.LinkClicked
        Dim i As Integer
        ' Upper bound is the last index of paneles, so on page 2 the click leaves the page
        ' unchanged.
        If panel_actual < paneles.Length - 1 Then
            panel_actual = panel_actual + 1
            For i = 0 To paneles.Length - 1
                paneles(i).Visible = False
            Next
            paneles(panel_actual).Visible = True
            paneles(panel_actual).BringToFront()
        End If
        progressCaracteristicas.PosicionActual = panel_actual + 1
    End Sub

    Private Sub progressCaracteristicas_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles progressCaracteristicas.MouseDown
        Dim X As Integer = sender.location.x
        Dim Largo As Integer = sender.size.width
        Dim pasostotales As Integer = progressCaracteristicas.PasosTotales
        ' The bar's own width, on which e.X is measured, is split into one slice per step. With
        ' the designer values, 809 / 3 = 269.67, rounded to 270.
        Dim l_per_pas As Double = Math.Round(Largo / pasostotales)
        ' e.X is relative to the bar. A click at 0-269 gives page 0, 270-539 gives page 1 and
        ' 540-808 gives page 2.
        Dim l_pas_actual As Double = e.X \ l_per_pas
        Dim i As Integer
        ' A click beyond the last slice, such as e.X 809 or more with 270-pixel slices, gives a
        ' step of 3 or more and is ignored.
        If l_pas_actual < progressCaracteristicas.PasosTotales And l_pas_actual >= 0 Then
            panel_actual = l_pas_actual
            For i = 0 To paneles.Length - 1
                paneles(i).Visible = False
            Next
            paneles(panel_actual).Visible = True
            paneles(panel_actual).BringToFront()
        End If
        progressCaracteristicas.PosicionActual = panel_actual + 1
    End Sub


    Private Sub Form_Proyecto_Basico_aspectos_funcionales_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        ' The panel array must be filled before anything else, because the navigation handlers
        ' index it.
        paneles(0) = Panel1
        paneles(1) = Panel2
        paneles(2) = Panel3

        paneles(0).Visible = True
        paneles(0).BringToFront()
        paneles(1).Visible = False
        paneles(2).Visible = False

        ' Database texts go into the controls first; Cargar_TextControis then loads from the
        ' per-form folder, whose name is built from ruta_proyecto, "07 BD", "Textos" and the
        ' form's Name.
        cargar_textos_car()

        Dim text_controls(2) As TextControl_01
        text_controls(0) = TextControl_01
        text_controls(1) = TextControl_02
        text_controls(2) = TextControl_03

        Cargar_TextControis(text_controls, ruta_proyecto & Path.DirectorySeparatorChar & "07 BD" & Path.DirectorySeparatorChar & "Textos" & Path.DirectorySeparatorChar & Me.Name)

        ' Reset last so that any TextoModificado raised while the controls were being filled does
        ' not count as a user edit.
        modificado = False

    End Sub

    Private Sub cargar_textos_car()
        Dim idioma As Integer = idiomaToInt()
        Dim textos(2) As String
        Dim ds, ds1 As DataSet
        Dim i As Integer
        Dim acceso_inf As New Acceso_datos.Acceso_datos
        acceso_inf.conexion = oConn_P
        ds = acceso_inf.ejecuta_consulta("SELECT * FROM Asp_Fft_Val_idioma WHERE idioma = " & idioma, error_txt)
        ' The same query is rerun on each pass and row i of the fresh result fills textos(i), so
        ' rows map to the three controls in the order the query returns them.
        For i = 0 To ds.Tables(0).Rows.Count - 1
            ds1 = acceso_inf.ejecuta_consulta("SELECT * FROM Asp_Fft_Val_Idioma WHERE idioma = " & idioma, error_txt)
            textos(i) = FixNull(ds1.Tables(0).Rows(i).Item("Valor"))
        Next
        TextControl_01.TextControl.Text = textos(0)
        TextControl_02.TextControl.Text = textos(1)
        TextControl_03.TextControl.Text = textos(2)
        ds.Dispose()
        acceso_inf.cerrar_conexion()

    End Sub


    ''' <summary>
    ''' The state is written only when grabar_textos left rtf_correcto True; a failed XML or XSLT
    ''' step shows a message and records nothing.
    ''' </summary>
    Private Sub btn_grabar_datos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_grabar_datos.Click
        grabar_textos()
        If rtf_correcto Then grabar_estado()

    End Sub

    Private Sub grabar_textos()
        Dim text_controls(2) As TextControl_01
        text_controls(0) = TextControl_01
        text_controls(1) = TextControl_02
        text_controls(2) = TextControl_03
        Gardar_TextControis(text_controls, ruta_proyecto & Path.DirectorySeparatorChar & "07 BD" & Path.DirectorySeparatorChar & "Textos" & Path.DirectorySeparatorChar & Me.Name)
        ' File name and folder come from the catalogue for this form's Id_Form and language under
        ' the "documentos" category, and generar_rtf stores them in the shared fields.
        fichero = get_fichero_rtf(Me.Id_Form, idiomaToInt(), oConn_Cat, "documentos")
        directorio = get_directorio_rtf(Me.Id_Form, idiomaToInt(), oConn_Cat, "documentos")
        generar_rtf(fichero, directorio)
        modificado = False
    End Sub

    Private Sub grabar_estado()
        ' State 1 is written on a plain save; grabar_estado_finalizar writes 2 for the finish
        ' button, and both raise "memoria" for the menu.
        funciones.funciones.grabar_estado(Me.id_form, idiomaToInt(), 1, oConn_P)
        ' actualiza el menu
        RaiseEvent evento_estado("memoria")
    End Sub

    Private Sub grabar_estado_finalizar()
        funciones.funciones.grabar_estado(Me.id_form, idiomaToInt(), 2, oConn_P)
        ' actualiza el menu
        RaiseEvent evento_estado("memoria")
    End Sub

    Private Sub generar_rtf(ByVal fich As String, ByVal dir As String)
        Dim dir_proyecto As String = System.IO.Directory.GetCurrentDirectory().ToString
        ' The path is ruta_proyecto joined directly to directorio with no separator added.
        If Not Directory.Exists(Me.ruta_proyecto + directorio) Then
            Directory.CreateDirectory(Me.ruta_proyecto + directorio)
        End If
        ' montar_xml and genera_rtf read the fields, not these parameters, so the assignment must
        ' come before them.
        fichero = fich
        directorio = dir
        montar_xml()
        genera_rtf()
    End Sub

    Private Sub montar_xml()
        ' The False argument overwrites any earlier XML, which holds only the header, a stylesheet
        ' instruction and an empty informe root.
        Dim otw As New StreamWriter(Me.ruta_proyecto & directorio & Path.DirectorySeparatorChar & fichero & ".xml", False, System.Text.Encoding.UTF8)
        Dim gen_text As String

        gen_text = "<?xml version=""1.0"" encoding=""UTF-8"" ?>"
        gen_text = gen_text & "<?xml-stylesheet href=""24-NBE_CT-79KG.xslt"" type=""text/xsl""?>"
        gen_text = gen_text & "<informe>"
        gen_text = pasar_texto_a_texto_xml_rtf_acentos(gen_text)
        otw.WriteLine(gen_text)

        otw.WriteLine("</informe>")
        otw.Close()
    End Sub

    Private Sub genera_rtf()
        Dim par As String
        Dim doc As XmlDocument
        Dim xslt As XslTransform
        ' Cleared first so any early Exit Sub leaves the flag False for the caller.
        rtf_correcto = False
        ' func.gen_xslt is given the RTF name, folder, project path and working directory before
        ' the XSLT file is loaded below.
        func.gen_xslt(fichero & ".rtf", directorio, fichero, ruta_proyecto, System.IO.Directory.GetCurrentDirectory().ToString)

        doc = New XmlDocument
        Try
            doc.Load(ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & ".xml")
        Catch ex As Exception
            mostrar_mensaje(ex.Message, MsgBoxStyle.Exclamation)
            Exit Sub
        End Try

        ' Se crea el objeto que crea las transformaciones XSLT
        xslt = New XslTransform
        Dim writer As XmlTextWriter = Nothing
        Try
            ' The transform writes fichero_gen.rtf in the system default encoding, beside the XML
            ' and XSLT files.
            writer = New XmlTextWriter(ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & "_gen.rtf", System.Text.Encoding.Default)
            'cargar el documento xslt
            xslt.Load(ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & ".xslt")
            'realizar la transformación
            xslt.Transform(doc, Nothing, writer, Nothing)
            writer.Close()
        Catch ex As Exception
            ' The writer is closed on failure too, so the output file is not left open before the
            ' message is shown.
            If writer IsNot Nothing Then writer.Close()
            mostrar_mensaje(ex.Message, MsgBoxStyle.Exclamation)
            Exit Sub
        End Try
        par = ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero
        Dim nombres(2) As String
        Dim controles(2) As TextControl_01

        ' Each name is paired by index with the control whose text goes into the generated RTF;
        ' TextControl_invisible is passed as a working control and "_gen.rtf" as the file suffix
        ' added to par.
        nombres(0) = "mem_aspectos_funcionales_mem"
        controles(0) = TextControl_01
        nombres(1) = "mem_aspectos_formales_mem"
        controles(1) = TextControl_02
        nombres(2) = "mem_aspectos_tecnicos_mem"
        controles(2) = TextControl_03
        funciones.funciones.Insertar_textos_TXTextControl(nombres, controles, par, TextControl_invisible.TextControl, "_gen.rtf")
        rtf_correcto = True

    End Sub

    Private Sub lb_cierra_form_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb_cierra_form.Click
        Me.Close()

    End Sub

    Private Sub btn_finalizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_finalizar.Click
        grabar_textos()
        ' Same as saving, but the state written is 2.
        If rtf_correcto Then grabar_estado_finalizar()

    End Sub

    Private Sub TextControl_01_TextoModificado(ByVal sender As controles.TextControl_01) Handles TextControl_01.TextoModificado, TextControl_02.TextoModificado, TextControl_03.TextoModificado
        ' el texto a cambiado
        modificado = True
    End Sub

    ' Definicion de evento al grabar estado
    Public Event evento_estado(ByVal menu As String)


    Private Sub Form_Proyecto_Basico_aspectos_funcionales_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
        If modificado Then
            ' Unlike the buttons, the state is written here whatever rtf_correcto holds after
            ' grabar_textos.
            grabar_textos()
            grabar_estado()
        End If
    End Sub

    Private Sub btn_visualizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        fichero = funciones.funciones.get_fichero_rtf(Me.Id_Form, Me.idiomaToInt, Me.oConn_Cat, "documentos")
        directorio = funciones.funciones.get_directorio_rtf(Me.Id_Form, Me.idiomaToInt, Me.oConn_Cat, "documentos")
        ' The RTF is rebuilt from the current texts before preview, without clearing modificado.
        generar_rtf(fichero, directorio)
        ' Any earlier viewer is closed first, so at most one preview window from this form stays
        ' open.
        If Not form_visualizador Is Nothing Then
            form_visualizador.Close()
        End If
        form_visualizador = New VisualizadorRTF.visualizadorRTF
        form_visualizador.fichero = ruta_proyecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & "_gen.rtf"
        ' The viewer opens as a child of the same MDI parent, at this form's position, showing the
        ' newly generated file.
        form_visualizador.MdiParent = Me.ParentForm
        form_visualizador.Left = Me.Left
        form_visualizador.Top = Me.Top
        form_visualizador.Show()
    End Sub
End Class
