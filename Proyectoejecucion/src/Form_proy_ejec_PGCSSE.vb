''' <summary>
''' A Windows form edits one project document section and turns it into an RTF file. The user either
''' takes a built-in document (asistencia mode, which adds a second step panel) or writes free text
''' in a text control (texto mode). Step panels live in the paneles array, and panel_actual is kept
''' in step with the 1-based progress bar position. Saving stores control values and text, generates
''' "&lt;fichero&gt;_gen.rtf" under the project folder, records a state code and raises
''' evento_estado("memoria"). Closing the form runs the same save when modificado is set.
''' </summary>
Public Class Form_proy_ejec_PGCSSE
    Inherits formulario_resx.form_resx
    Private error_txt As String
    ''' <summary>
    ''' oConn_P holds the form's control values and state, and oConn_CAT supplies the output file
    ''' name and folder.
    ''' </summary>
    Public oConn_P, oConn_G, oConn_CAT As OleDb.OleDbConnection
    ''' <summary>
    ''' Catalog folder values are appended to this path with no separator, while the text folder
    ''' path adds one.
    ''' </summary>
    Public ruta_proxecto As String
    'Indica si el formulario ha cambiado con respecto al documento original que se ha abierto.
    Dim modificado As Boolean = False

    ''' <summary>
    ''' Only one viewer is kept: a new preview closes the previous one first.
    ''' </summary>
    Private form_visualizador As VisualizadorRTF.visualizadorRTF
    ''' <summary>
    ''' Xerar_rtf and btn_visualizar set these from the catalog; Montar_xml_texto swaps fichero for
    ''' Plantilla and restores it afterwards.
    ''' </summary>
    Private fichero, directorio As String

    ''' <summary>
    ''' Embedded resource base names; the language's RTF extension is appended when they are loaded.
    ''' </summary>
    Const RTF_P01_01 As String = "introduccion_ss"
    Const RTF_P02_01 As String = "RTF_PGCSSE"

    ''' <summary>
    ''' Starts with one slot, which is filled with Pnl_01 on Load; array order is the step order
    ''' shown by progressCaracteristicas.
    ''' </summary>
    Dim paneles(0) As Panel
    ''' <summary>
    ''' Zero-based, so the progress bar position is always panel_actual + 1.
    ''' </summary>
    Dim panel_actual As Integer = 0

    Public Event evento_estado(ByVal menu As String)

    Sub New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        AddHandler MyBase.Closing, AddressOf Form_proy_ejec_PGCSSE_Closing
        ' This button is wired here rather than with Handles, so it is attached once per instance.
        AddHandler btn_visualizar.Click, AddressOf btn_visualizar_Click
    End Sub

    ''' <summary>
    ''' Base name for the intermediate XML and RTF that Montar_xml_texto produces before renaming.
    ''' </summary>
    Public Plantilla As String = "Plantilla"

    Private Sub LinkLabel_anterior_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_anterior.LinkClicked
        ' At the first panel nothing moves, but the bar and link visibility are still refreshed.
        If panel_actual > 0 Then
            panel_actual -= 1
            For i As Integer = 0 To paneles.Length - 1
                paneles(i).Visible = False
            Next
            paneles(panel_actual).Visible = True
            paneles(panel_actual).BringToFront()

        End If

        progressCaracteristicas.PosicionActual = panel_actual + 1
        comprobar_lb_siguiente_y_anterior()
    End Sub

    Private Sub LinkLabel_siguiente_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_seguinte.LinkClicked
        ' At the last panel the index stays put; otherwise every panel is hidden and only the new
        ' one is shown.
        If panel_actual < paneles.Length - 1 Then
            panel_actual += 1
            For i As Integer = 0 To paneles.Length - 1
                paneles(i).Visible = False
            Next
            paneles(panel_actual).Visible = True
            paneles(panel_actual).BringToFront()

        End If

        progressCaracteristicas.PosicionActual = panel_actual + 1
        comprobar_lb_siguiente_y_anterior()
    End Sub

    Private Sub progressCaracteristicas_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles progressCaracteristicas.MouseDown
        Dim ancho_panel As Integer
        Dim pasos_totales As Integer
        Dim valor_click As Integer

        ancho_panel = sender.size.width
        pasos_totales = progressCaracteristicas.PasosTotales

        ' Each step owns an equal slice of the bar width. For example, width 300 with 3 steps
        ' gives 100 px slices, so a click at x=250 gives floor(2.5)=2, the third panel.
        valor_click = CInt(Math.Floor(e.X / (ancho_panel / pasos_totales)))

        ' Clicks past the last slice or on the current panel change nothing.
        If valor_click < progressCaracteristicas.PasosTotales And _
                valor_click >= 0 And _
                valor_click <> panel_actual Then
            panel_actual = valor_click

            For i As Integer = 0 To paneles.Length - 1
                paneles(i).Visible = False
            Next
            paneles(panel_actual).Visible = True
            paneles(panel_actual).BringToFront()

        End If

        progressCaracteristicas.PosicionActual = panel_actual + 1
        comprobar_lb_siguiente_y_anterior()
    End Sub

    Private Sub comprobar_lb_siguiente_y_anterior()
        ' The next link hides on the last step and the previous link on the first; with a single
        ' step both hide and so does the bar.
        If progressCaracteristicas.PosicionActual = progressCaracteristicas.PasosTotales Then
            Lkl_seguinte.Visible = False

        Else
            Lkl_seguinte.Visible = True
        End If

        If progressCaracteristicas.PosicionActual = 1 Then
            Lkl_anterior.Visible = False
        Else
            Lkl_anterior.Visible = True
        End If

        If progressCaracteristicas.PasosTotales <= 1 Then
            progressCaracteristicas.Visible = False
        Else
            progressCaracteristicas.Visible = True
        End If
    End Sub

    Private Sub Poner_Panel(ByVal p As Panel, ByVal p_anterior As Panel)
        Dim pos_panel, pos_paneles_anterior As Integer
        ' Inserts p right after p_anterior only when p is absent and p_anterior is present, so
        ' checking the same radio again never duplicates a panel.
        pos_panel = Array.IndexOf(paneles, p)
        pos_paneles_anterior = Array.IndexOf(paneles, p_anterior)

        If pos_panel = -1 And pos_paneles_anterior > -1 Then
            Dim l As Integer
            l = paneles.Length
            ReDim Preserve paneles(l)
            ' Shifts entries one slot right, from the end down to just past p_anterior. Example:
            ' {Pnl_01} inserting after index 0 grows to 2 slots, the loop from 1 to 2 does not
            ' run, and slot 1 gets p.
            For i As Integer = l To pos_paneles_anterior + 2 Step -1
                paneles(i) = paneles(i - 1)
            Next
            ' Sent to the back so the panel currently in front stays on top even though p is made
            ' visible.
            p.SendToBack()
            p.Visible = True
            paneles(pos_paneles_anterior + 1) = p
            progressCaracteristicas.PasosTotales = paneles.Length
            comprobar_lb_siguiente_y_anterior()

        End If
    End Sub

    Private Sub Quitar_Panel(ByVal p As Panel)

        Dim pos_panel As Integer
        pos_panel = Array.IndexOf(paneles, p)
        ' Absent panels are ignored; otherwise entries after it shift left and the array shrinks
        ' by one, e.g. {Pnl_01, Pnl_02} removing index 1 leaves {Pnl_01}.
        If pos_panel > -1 Then
            paneles(pos_panel).Visible = False
            Dim l As Integer
            l = paneles.Length
            For i As Integer = pos_panel To l - 2
                paneles(i) = paneles(i + 1)
            Next
            ReDim Preserve paneles(l - 2)
            progressCaracteristicas.PasosTotales = paneles.Length
            comprobar_lb_siguiente_y_anterior()
        End If
    End Sub

    Public Overrides Sub recargar_formulario()
        ' Re-reads the introduction text in the current language when the base form asks for a
        ' reload.
        Cargar_idioma_Pnl_01(idiomaToInt())
    End Sub


    Private Sub Cargar_idioma_Pnl_01(ByVal idioma As Idiomas.IdiomasUtilidades.Idiomas)


        Dim ruta As String = ""
        ' The resource name is RTF_P01_01 plus the language's RTF extension.
        Me.Control_informacion_P01_01.Cargar_RTF(Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(RTF_P01_01 & Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(idioma)), RichTextBoxStreamType.RichText, "", ruta, "", controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
    End Sub

    Private Sub btn_grabar_datos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_grabar_datos.Click
        Dim cursor_anterior As Cursor
        ' The previous cursor is kept so it can be put back after the save.
        cursor_anterior = Me.Cursor
        Me.Cursor = Cursors.WaitCursor
        grabar_estado()
        Me.Cursor = cursor_anterior

    End Sub

    Private Sub grabar_estado()
        grabar_datos()
        ' Data is written before the state code, and listeners are notified last.
        funciones.funciones.grabar_estado(Me.Id_Form, idiomaToInt, 1, oConn_P)  'estado en_elaboracion
        RaiseEvent evento_estado("memoria")
    End Sub
    Private Sub grabar_estado_finalizar()
        ' Grabamos los datos en la base de datos
        grabar_datos()
        'Grabamos el estado en la base de datos
        funciones.funciones.grabar_estado(Me.Id_Form, idiomaToInt, 2, oConn_P)  'estado finalizado

        RaiseEvent evento_estado("memoria")
    End Sub

    Private Sub btn_finalizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_finalizar.Click
        Dim cursor_anterior As Cursor
        cursor_anterior = Me.Cursor
        Me.Cursor = Cursors.WaitCursor
        grabar_estado_finalizar()
        Me.Cursor = cursor_anterior

    End Sub

    Private Sub lb_cierra_form_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb_cierra_form.Click
        Me.Close()
    End Sub

    Private Sub grabar_datos()
        ' Control values go to the table named after the form plus "_controis"; the text control
        ' is saved only in texto mode, then the RTF is regenerated and modificado cleared.
        funciones.Clase_paneis_estaticos.Gardar_valores_na_taboa_dun_formulario(Me, Me.oConn_P, Me.Name & "_controis")
        If Me.Radio_01_texto.Checked Then
            grabar_datos_textcontrol()
        End If
        Xerar_rtf()

        modificado = False
    End Sub

    Private Sub grabar_datos_textcontrol()
        Dim tcs(0) As controles.TextControl_01
        tcs(0) = Me.TextControl_011
        ' The same folder, ruta_proxecto\07 BD\Textos\<form name>, is the one Cargar_datos reads
        ' back.
        funciones.funciones.Gardar_TextControis(tcs, ruta_proxecto & IO.Path.DirectorySeparatorChar & "07 BD" & IO.Path.DirectorySeparatorChar & "Textos" & IO.Path.DirectorySeparatorChar & Me.Name)
    End Sub

    Private Sub Xerar_rtf()
        ' The output name and folder depend on the form id and language in the catalog.
        fichero = funciones.funciones.get_fichero_rtf(Me.Id_Form, idiomaToInt, Me.oConn_CAT, "documentos")
        directorio = funciones.funciones.get_directorio_rtf(Me.Id_Form, idiomaToInt, Me.oConn_CAT, "documentos")
        ' If neither radio is checked, no RTF is written.
        If Me.Radio_01_asistencia.Checked Then
            Xerar_RTF_asistencia_Si()
        ElseIf Me.Radio_01_texto.Checked Then
            Montar_xml_texto(fichero, directorio)
        End If

    End Sub

    Private Sub Xerar_RTF_asistencia_Si()
        'Leemos el fichero RTF donde estan contenidos el PGCSSE
        Dim contenido_RTF As String = ""
        ' The embedded RTF for the current language is read whole into a string.
        Using sr As New IO.StreamReader(Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(RTF_P02_01 & Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(idiomaToInt)))
            contenido_RTF = sr.ReadToEnd()
        End Using

        'Copiamos el contenido
        Me.TextControl_08_invisible.TextControl.Text = ""
        ' The caret is placed at the start of the emptied document so the loaded RTF becomes its
        ' entire content.
        Me.TextControl_08_invisible.TextControl.Select(0, 0)
        Me.TextControl_08_invisible.TextControl.Selection.Load(contenido_RTF, TXTextControl.StringStreamType.RichTextFormat)
        'guardamos el documento
        Me.TextControl_08_invisible.TextControl.Save(ruta_proxecto & directorio & _
                                                     IO.Path.DirectorySeparatorChar & fichero & "_gen" & ".rtf", _
                                                     TXTextControl.StreamType.RichTextFormat)
    End Sub

    ''' <summary>
    ''' Builds a minimal XML report holding only a title, has clase_xml render it as
    ''' Plantilla_gen.rtf, inserts the text control's content at the field "mem_texto_rtf_mem", then
    ''' renames the result to "&lt;fichero&gt;_gen.rtf".
    ''' </summary>
    Private Sub Montar_xml_texto(ByVal fich As String, ByVal dir As String)

        Dim contenido_archivo As String
        Dim ruta_entrada, ruta_salida As String
        Dim ruta_rtf As String

        Dim fichero_origen As String = fich


        ' gen_rtf below receives the fields fichero and directorio rather than these parameters,
        ' so fichero must hold Plantilla during generation.
        fichero = Plantilla

        'Creamos el archivo xml para formularlo posteriormente
        Dim sr_xml As New IO.StreamWriter(ruta_proxecto & dir & IO.Path.DirectorySeparatorChar & fichero & ".xml", False, System.Text.Encoding.UTF8)

        'Escribimos el xml en la ruta del proyecto

        Dim xml As New funciones.clase_xml(oConn_P, oConn_CAT, ruta_proxecto, idioma, Nothing)
        contenido_archivo = ""

        contenido_archivo = "<?xml version=""1.0"" encoding=""UTF-8"" ?>"
        contenido_archivo = contenido_archivo & "<?xml-stylesheet href=""24-NBE_CT-79KG.xslt"" type=""text/xsl""?><informe>"
        contenido_archivo = contenido_archivo & "<titulo_rtf>" & funciones.funciones.pasar_texto_a_texto_xml_rtf(mostrar_mensaje("titulo_pliego_seguridad_salud", False, MsgBoxStyle.Information, "")) & "</titulo_rtf>"
        ' Accent conversion runs over the whole string built so far, header included.
        contenido_archivo = funciones.funciones.pasar_texto_a_texto_xml_rtf_acentos(contenido_archivo)
        sr_xml.WriteLine(contenido_archivo)
        ' The closing tag is written separately and does not pass through the accent conversion.
        sr_xml.WriteLine("</informe>")

        sr_xml.Close()

        'llamamos a la función que nos va a generar el fichero rtf con los datos cogidos del xml
        xml.gen_rtf(fichero, directorio, True, True, False, False, False, False, "", True)

        ' ruta_salida is the catalog name that the viewer opens; ruta_entrada is the Plantilla
        ' output just generated.
        ruta_salida = ruta_proxecto & directorio & IO.Path.DirectorySeparatorChar & fichero_origen & "_gen" & ".rtf"
        ruta_entrada = ruta_proxecto & directorio & IO.Path.DirectorySeparatorChar & fichero & "_gen" & ".rtf"

        ' Given without an extension; Insertar_textos_TXTextControl is passed the "_gen.rtf"
        ' suffix separately.
        ruta_rtf = ruta_proxecto & directorio & IO.Path.DirectorySeparatorChar & fichero

        Dim f(0) As String
        Dim v(0) As controles.TextControl_01

        ' f and v are parallel arrays: field name at index i is filled from the text control at
        ' index i.
        f(0) = "mem_texto_rtf_mem"

        v(0) = Me.TextControl_011

        funciones.funciones.Insertar_textos_TXTextControl(f, v, ruta_rtf, Me.TextControl_08_invisible.TextControl, "_gen.rtf")


        'copiamos el archivo nuevo rtf en la ruta original
        If IO.File.Exists(ruta_salida) Then
            ' File.Move throws when the destination exists, so any earlier output is deleted
            ' first. A failed delete makes the move fail too, and that failure is shown to the user.
            Try
                IO.File.Delete(ruta_salida)
            Catch ex As Exception

            End Try
        End If

        Try
            IO.File.Move(ruta_entrada, ruta_salida)
        Catch ex As Exception
            mostrar_mensaje(ex.Message, MsgBoxStyle.Exclamation)
        End Try

        ' Restored so later uses of fichero see the catalog name again.
        fichero = fichero_origen


    End Sub

    Private Sub Form_proy_ejec_PGCSSE_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' paneles(0) must hold Pnl_01 before data is loaded, because a radio handler fired during
        ' loading inserts or removes Pnl_02 relative to Pnl_01.
        panel_actual = 0
        paneles(panel_actual) = Me.Pnl_01
        paneles(panel_actual).Visible = True
        paneles(panel_actual).BringToFront()

        Cargar_idioma_Pnl_01(idiomaToInt)
        Cargar_datos()
    End Sub

    Private Sub Cargar_datos()
        Dim tcs(0) As controles.TextControl_01
        tcs(0) = Me.TextControl_011
        funciones.Clase_paneis_estaticos.Cargar_valores_da_taboa_dun_formulario(Me, Me.oConn_P, Me.Name & "_controis")
        funciones.funciones.Cargar_TextControis(tcs, ruta_proxecto & IO.Path.DirectorySeparatorChar & "07 BD" & IO.Path.DirectorySeparatorChar & "Textos" & IO.Path.DirectorySeparatorChar & Me.Name)
        ' Change handlers fired while values are restored set modificado, so it is reset here and
        ' only later edits count.
        modificado = False
    End Sub

    Private Sub Radio_01_asistencia_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_01_asistencia.CheckedChanged
        If Me.Radio_01_asistencia.Checked Then

            ' Asistencia mode hides the text editor and adds Pnl_02 as the step after Pnl_01.
            Me.TPanel.ocultar_des()
            Me.TPanel.Visible = False

            Poner_Panel(Me.Pnl_02, Me.Pnl_01)
            Me.progressCaracteristicas.Visible = True
        End If
        ' Set for both the checked and the unchecked radio, since switching raises CheckedChanged
        ' on both.
        modificado = True
    End Sub

    Private Sub Radio_01_texto_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_01_texto.CheckedChanged
        If Me.Radio_01_texto.Checked Then
            ' Texto mode removes the assistance step and brings back the text editor.
            Quitar_Panel(Me.Pnl_02)
            Me.progressCaracteristicas.Visible = False

            Me.TPanel.mostrar_des()
            Me.TPanel.Visible = True
        End If

        modificado = True
    End Sub

    Private Sub TextControl_011_TextoModificado(ByVal sender As controles.TextControl_01) Handles TextControl_011.TextoModificado
        modificado = True
    End Sub


    Private Sub btn_visualizar_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        grabar_datos()
        ' Saving first regenerates the file, so the preview shows current data.
        fichero = get_fichero_rtf(Id_Form, idiomaToInt, oConn_Cat, "documentos")
        directorio = get_directorio_rtf(Id_Form, idiomaToInt, oConn_Cat, "documentos")
        If Not form_visualizador Is Nothing Then
            form_visualizador.Close()
        End If
        form_visualizador = New VisualizadorRTF.visualizadorRTF
        ' This path matches the file that Xerar_rtf writes.
        form_visualizador.fichero = ruta_proxecto & directorio & System.IO.Path.DirectorySeparatorChar & fichero & "_gen.rtf"
        form_visualizador.MdiParent = Me.MdiParent
        form_visualizador.Show()
    End Sub

    Private Sub Form_proy_ejec_PGCSSE_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
        ' A modified form is saved on close with the in-progress state, not the finished one.
        If modificado Then
            grabar_estado()
        End If
    End Sub
End Class
