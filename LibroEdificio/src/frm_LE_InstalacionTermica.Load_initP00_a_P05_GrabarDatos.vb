' Drives a multi-page form for a building's thermal installation: panels held in the paneles array
' are shown one at a time, and a progress control, two link labels and per-section title labels
' move between them. On load the panel sequence is built with Poner_Panel, each section's optional
' image area is hidden, change handlers are attached to the input controls, stored control values
' and image lists are read through the project connection, and language-specific RTF help is
' loaded. Any edit sets the shared modificado flag. Saving writes controls and image lists back,
' regenerates the RTF with CreaRTF, records a state code and raises evento_estado. panel_actual is
' a zero-based index into paneles while progressCaracteristicas.PosicionActual is one-based, so
' every navigation path sets PosicionActual to panel_actual + 1 and then refreshes the arrows.
Imports System.IO

Partial Public Class frm_LE_InstalacionTermica
    Inherits formulario_resx.form_resx


    ''' <summary>
    ''' Re-reads only the help text for the current language; panel layout, control values and the
    ''' modified flag are left as they are.
    ''' </summary>
    Public Overrides Sub recargar_formulario()
        Cargar_idioma_en_informacion()
    End Sub

    ''' <summary>
    ''' Steps back one panel. All panels are hidden and the target is shown and raised, so exactly
    ''' one is visible afterwards. On the first panel nothing moves, but the progress position and
    ''' arrows are still resynchronised.
    ''' </summary>
    Private Sub LinkLabel_anterior_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_anterior.LinkClicked
        If (panel_actual > 0) Then
            panel_actual = panel_actual - 1
            For i As Integer = 0 To paneles.Length - 1
                paneles(i).Visible = False
            Next
            paneles(panel_actual).Visible = True
            paneles(panel_actual).BringToFront()
        End If

        ' PosicionActual is one-based, so panel index 0 is progress step 1.
        progressCaracteristicas.PosicionActual = panel_actual + 1
        comprobar_lb_siguiente_y_anterior()
    End Sub
    ''' <summary>
    ''' Works like the Previous handler but advances one panel, unless the current index is already
    ''' the last one, paneles.Length - 1.
    ''' </summary>
    Private Sub LinkLabel_siguiente_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_seguinte.LinkClicked
        If (panel_actual < paneles.Length - 1) Then
            panel_actual = panel_actual + 1
            For i As Integer = 0 To paneles.Length - 1
                paneles(i).Visible = False
            Next
            paneles(panel_actual).Visible = True
            paneles(panel_actual).BringToFront()
        End If

        progressCaracteristicas.PosicionActual = panel_actual + 1
        comprobar_lb_siguiente_y_anterior()

    End Sub
    ''' <summary>
    ''' Maps a click on the progress bar to a panel by splitting its width into PasosTotales equal
    ''' segments.
    ''' </summary>
    Private Sub progressCaracteristicas_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles progressCaracteristicas.MouseDown
        Dim ancho_ctrl_progress As Integer = sender.size.width
        Dim pasos As Integer = progressCaracteristicas.PasosTotales
        ' VB's / is floating-point here. With a width of 600 and 12 steps, each segment is 50
        ' pixels, so a click at X = 175 gives Floor(3.5) = 3, which selects paneles(3) and
        ' PosicionActual 4.
        Dim seleccion As Integer = CInt(Math.Floor(e.X / (ancho_ctrl_progress / pasos)))

        ' Positions outside the segments and clicks on the panel already showing are rejected; in
        ' those cases only the progress position and arrows are refreshed.
        If seleccion < progressCaracteristicas.PasosTotales And seleccion >= 0 And seleccion <> panel_actual Then
            panel_actual = seleccion
            For i As Integer = 0 To paneles.Length - 1
                paneles(i).Visible = False
            Next
            paneles(panel_actual).Visible = True
            paneles(panel_actual).BringToFront()
        End If

        progressCaracteristicas.PosicionActual = panel_actual + 1
        comprobar_lb_siguiente_y_anterior()
    End Sub
    ''' <summary>
    ''' Derives arrow and progress visibility from the one-based progress position: no Next on the
    ''' last step, no Previous on step 1, and the progress bar itself hidden when there is at most
    ''' one step. Callers must set PosicionActual before calling it.
    ''' </summary>
    Private Sub comprobar_lb_siguiente_y_anterior()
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

    ''' <summary>
    ''' Inserts panel p immediately after p_anterior and makes the progress step count follow the
    ''' array length. Nothing happens when p is already in paneles or p_anterior is not, so repeated
    ''' calls do not create duplicates.
    ''' </summary>
    Private Sub Poner_Panel(ByVal p As Panel, ByVal p_anterior As Panel)
        Dim posicion_nuevo As Integer = Array.IndexOf(paneles, p)
        Dim posicion_anterior As Integer = Array.IndexOf(paneles, p_anterior)

        If posicion_nuevo = -1 And posicion_anterior > (-1) Then
            Dim tamano_vector As Integer = paneles.Length
            ' ReDim takes an upper bound, so bound tamano_vector grows the array to length
            ' tamano_vector + 1.
            ReDim Preserve paneles(tamano_vector)

            ' Shifts the entries after p_anterior one slot to the right, working from the end so
            ' nothing is overwritten. With [A, B, C] and p_anterior = A, i runs 3 then 2, giving
            ' [A, B, B, C], and p then lands in slot 1 as [A, p, B, C]. When p_anterior is last
            ' the loop does not run and p is appended.
            For i As Integer = tamano_vector To posicion_anterior + 2 Step -1
                paneles(i) = paneles(i - 1)
            Next

            ' The new panel goes to the back of the z-order and is made visible, so it stays
            ' behind whichever panel is currently raised.
            p.SendToBack()
            p.Visible = True


            paneles(posicion_anterior + 1) = p

            ' The progress control always gets as many steps as there are panels, so a click on it
            ' can resolve to any entry.
            progressCaracteristicas.PasosTotales = paneles.Length
            comprobar_lb_siguiente_y_anterior()

        End If
    End Sub

    ''' <summary>
    ''' Removes panel p from the sequence by hiding it and closing the gap; a panel not in paneles
    ''' is ignored. panel_actual is not adjusted here.
    ''' </summary>
    Private Sub Quitar_Panel(ByVal p As Panel)
        Dim posicion_borrar As Integer = Array.IndexOf(paneles, p)
        If posicion_borrar > (-1) Then
            paneles(posicion_borrar).Visible = False
            Dim tamano_vector As Integer = paneles.Length
            ' With [A, B, C, D] and p = B, the loop copies C and D one slot left, giving [A, C, D,
            ' D].
            For i As Integer = posicion_borrar To tamano_vector - 2
                paneles(i) = paneles(i + 1)
            Next
            ' Bound tamano_vector - 2 drops the duplicated last slot, so the example becomes [A,
            ' C, D].
            ReDim Preserve paneles(tamano_vector - 2)
            progressCaracteristicas.PasosTotales = paneles.Length
            comprobar_lb_siguiente_y_anterior()
        End If
    End Sub

    Private Sub lb_cierra_form_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lb_cierra_form.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Load order matters. The sequence is built first, then each section's image area is hidden,
    ''' then change handlers are attached, and only then are stored values loaded. Loading can fire
    ''' CheckedChanged and TextChanged, which is why modificado is cleared at the very end.
    ''' </summary>
    Private Sub frm_LE_InstalacionTermica_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load


        ' Slot 0 is seeded so the first Poner_Panel call can find its predecessor. Each later call
        ' inserts after the panel added just before it, so the final order alternates section
        ' titles and content panels exactly as listed.
        paneles(0) = Panel_Titulo_seccion_01
        Poner_Panel(Panel0, Panel_Titulo_seccion_01)
        Poner_Panel(Panel_Titulo_seccion_02, Panel0)
        Poner_Panel(Panel1_new, Panel_Titulo_seccion_02)
        Poner_Panel(Panel_Titulo_seccion_03, Panel1_new)
        Poner_Panel(Panel2_new, Panel_Titulo_seccion_03)
        Poner_Panel(Panel_Titulo_seccion_04, Panel2_new)
        Poner_Panel(Panel3_new, Panel_Titulo_seccion_04)
        Poner_Panel(Panel_Titulo_seccion_05, Panel3_new)
        Poner_Panel(Panel4_new, Panel_Titulo_seccion_05)
        Poner_Panel(Panel_Titulo_seccion_06, Panel4_new)
        Poner_Panel(Panel5_new, Panel_Titulo_seccion_06)


        ' Every panel is left visible and stacked. paneles(0) is raised to the top so it is the
        ' one seen, until a navigation handler hides the rest.
        For i As Integer = 0 To paneles.Length - 1
            paneles(i).Visible = True
        Next
        paneles(0).Visible = True
        panel_actual = 0
        paneles(0).BringToFront()


        ' These put each section's optional image area into its hidden state before stored values
        ' are applied. A saved 'escaneado' choice then shows it again through its CheckedChanged
        ' handler.
        initP00_new()
        initP01_new()
        initP02_new()
        initP03_new()
        initP04_new()
        initP05_new()


        ' Handlers are attached before values are read from the table, so the stored values below
        ' still mark the form as modified until the flag is reset. Control values are keyed by the
        ' form name plus '_controis'.
        Me.asigna_eventos(Me.Controls)
        funciones.Clase_paneis_estaticos.Cargar_valores_da_taboa_dun_formulario(Me, _conexionP, Me.Name + "_controis")


        ' The documents folder is checked before its path is handed to the image lists and before
        ' stored list entries are loaded from the '_listas' table.
        funciones.funciones.ComprobaCarpetaDocumentosLE(ruta_proyecto)

        Ctrl_ListaImaxen_P00_01.RutaDocumentos = funciones.funciones.DevuelveCarpetaDocumentosLE(ruta_proyecto)
        Ctrl_ListaImaxen_P00_02.RutaDocumentos = funciones.funciones.DevuelveCarpetaDocumentosLE(ruta_proyecto)
        Ctrl_ListaImaxen_P00_03.RutaDocumentos = funciones.funciones.DevuelveCarpetaDocumentosLE(ruta_proyecto)

        Ctrl_ListaImaxen_P03_01.RutaDocumentos = funciones.funciones.DevuelveCarpetaDocumentosLE(ruta_proyecto)
        Ctrl_ListaImaxen_P04_01.RutaDocumentos = funciones.funciones.DevuelveCarpetaDocumentosLE(ruta_proyecto)
        Ctrl_ListaImaxen_P05_01.RutaDocumentos = funciones.funciones.DevuelveCarpetaDocumentosLE(ruta_proyecto)

        ' Each list is loaded under its own control name, the same key GrabarDatos saves it under.
        funciones.funciones.carga_listaImaxes(Ctrl_ListaImaxen_P00_01.Lista, Ctrl_ListaImaxen_P00_01.Name, Me.Name + "_listas", _conexionP)
        funciones.funciones.carga_listaImaxes(Ctrl_ListaImaxen_P00_02.Lista, Ctrl_ListaImaxen_P00_02.Name, Me.Name + "_listas", _conexionP)
        funciones.funciones.carga_listaImaxes(Ctrl_ListaImaxen_P00_03.Lista, Ctrl_ListaImaxen_P00_03.Name, Me.Name + "_listas", _conexionP)
        funciones.funciones.carga_listaImaxes(Ctrl_ListaImaxen_P03_01.Lista, Ctrl_ListaImaxen_P03_01.Name, Me.Name + "_listas", _conexionP)
        funciones.funciones.carga_listaImaxes(Ctrl_ListaImaxen_P04_01.Lista, Ctrl_ListaImaxen_P04_01.Name, Me.Name + "_listas", _conexionP)
        funciones.funciones.carga_listaImaxes(Ctrl_ListaImaxen_P05_01.Lista, Ctrl_ListaImaxen_P05_01.Name, Me.Name + "_listas", _conexionP)


        ' Clearing modificado last discards the changes flagged while stored values were loaded,
        ' so closing an untouched form does not save.
        Cargar_idioma_en_informacion()
        modificado = False
    End Sub

    ''' <summary>
    ''' Builds the resource name from RTF_info_01 plus the extension for the selected language,
    ''' opens that embedded resource as a stream and passes the same stream to all six info
    ''' controls.
    ''' </summary>
    Private Sub Cargar_idioma_en_informacion()

        Dim idioma_selec As Idiomas.IdiomasUtilidades.Idiomas = idiomaToInt()

        Dim rtf_street As System.IO.Stream = Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(RTF_info_01 & Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(idioma_selec))

        Dim fonte As String = ""
        Dim tamano As String = ""

        Control_informacion_info_01.Cargar_RTF(rtf_street, RichTextBoxStreamType.RichText, fonte, tamano, "", controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
        Control_informacion_info_02.Cargar_RTF(rtf_street, RichTextBoxStreamType.RichText, fonte, tamano, "", controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
        Control_informacion_info_03.Cargar_RTF(rtf_street, RichTextBoxStreamType.RichText, fonte, tamano, "", controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
        Control_informacion_info_04.Cargar_RTF(rtf_street, RichTextBoxStreamType.RichText, fonte, tamano, "", controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
        Control_informacion_info_05.Cargar_RTF(rtf_street, RichTextBoxStreamType.RichText, fonte, tamano, "", controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
        Control_informacion_info_06.Cargar_RTF(rtf_street, RichTextBoxStreamType.RichText, fonte, tamano, "", controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)

        Try

        Catch ex As Exception

        End Try
    End Sub

#Region "INICIALIZACION DAS SECCIONES DO FORMULARIO"

    ''' <summary>
    ''' Each initPxx_new starts its section with the image area hidden, matching the 'separata'
    ''' option.
    ''' </summary>
    Private Sub initP00_new()

        TPanel_P00_01.ocultar_des()
        TPanel_P00_01.Visible = False

    End Sub

    ''' <summary>
    ''' CheckedChanged fires both when a button is checked and when it is unchecked, so each handler
    ''' acts only when its own button becomes checked. The separata and escaneado pair thus switches
    ''' TPanel_P00_01 between hidden and shown.
    ''' </summary>
    Private Sub Radio_P00_01_separata_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P00_01_separata.CheckedChanged
        If Radio_P00_01_separata.Checked Then
            TPanel_P00_01.ocultar_des()
            TPanel_P00_01.Visible = False
        End If
    End Sub

    Private Sub Radio_P00_01_escaneado_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P00_01_escaneado.CheckedChanged
        If Radio_P00_01_escaneado.Checked Then
            TPanel_P00_01.mostrar_des()
            TPanel_P00_01.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Copies a chosen image into the project's documents folder and lists it; BuscarArquivo
    ''' returns an empty string when nothing is picked. The substring from the last directory
    ''' separator keeps the separator, so 'C:\fotos\caldera.jpg' yields '\caldera.jpg', which is
    ''' appended directly to the folder path and is also the text stored in the list. Copy
    ''' overwrites a file of the same name.
    ''' </summary>
    Private Sub btn_P00_01_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_P00_01.Click
        Dim archivo_a_copiar As String
        archivo_a_copiar = funciones.funciones.BuscarArquivo("Imágenes (*.BMP;*.JPG;*.GIF;*.PNG)|*.BMP;*.JPG;*.GIF;*.PNG")
        If archivo_a_copiar <> "" Then
            System.IO.File.Copy(archivo_a_copiar, funciones.funciones.DevuelveCarpetaDocumentosLE(ruta_proyecto) & archivo_a_copiar.Substring(archivo_a_copiar.LastIndexOf(Path.DirectorySeparatorChar)), True)
            Ctrl_ListaImaxen_P00_01.Lista.Items.Add(archivo_a_copiar.Substring(archivo_a_copiar.LastIndexOf(Path.DirectorySeparatorChar)))
            modificado = True
        End If
    End Sub
    ''' <summary>
    ''' Same start state as initP00_new, for the second image area.
    ''' </summary>
    Private Sub initP01_new()

        TPanel_P00_02.ocultar_des()
        TPanel_P00_02.Visible = False

    End Sub

    ''' <summary>
    ''' Same toggle as the P00_01 pair, applied to TPanel_P00_02.
    ''' </summary>
    Private Sub Radio_P00_02_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P00_02_separata.CheckedChanged
        If Radio_P00_02_separata.Checked Then
            TPanel_P00_02.ocultar_des()
            TPanel_P00_02.Visible = False
        End If
    End Sub

    Private Sub Radio_P00_02_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P00_02_escaneado.CheckedChanged
        If Radio_P00_02_escaneado.Checked Then
            TPanel_P00_02.mostrar_des()
            TPanel_P00_02.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Same copy-and-list steps as btn_P00_01_Click, feeding Ctrl_ListaImaxen_P00_02.
    ''' </summary>
    Private Sub btn_P00_02_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_P00_02.Click
        Dim archivo_a_copiar As String
        archivo_a_copiar = funciones.funciones.BuscarArquivo("Imágenes (*.BMP;*.JPG;*.GIF;*.PNG)|*.BMP;*.JPG;*.GIF;*.PNG")
        If archivo_a_copiar <> "" Then
            System.IO.File.Copy(archivo_a_copiar, funciones.funciones.DevuelveCarpetaDocumentosLE(ruta_proyecto) & archivo_a_copiar.Substring(archivo_a_copiar.LastIndexOf(Path.DirectorySeparatorChar)), True)
            Ctrl_ListaImaxen_P00_02.Lista.Items.Add(archivo_a_copiar.Substring(archivo_a_copiar.LastIndexOf(Path.DirectorySeparatorChar)))
            modificado = True
        End If
    End Sub
    ''' <summary>
    ''' Hides the third image area, TPanel_P00_03, at load.
    ''' </summary>
    Private Sub initP02_new()

        TPanel_P00_03.ocultar_des()
        TPanel_P00_03.Visible = False


    End Sub
    Private Sub Radio_P00_03_si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P00_03_separata.CheckedChanged
        If Radio_P00_03_separata.Checked Then
            TPanel_P00_03.ocultar_des()
            TPanel_P00_03.Visible = False
        End If
    End Sub

    Private Sub Radio_P00_03_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P00_03_escaneado.CheckedChanged
        If Radio_P00_03_escaneado.Checked Then
            TPanel_P00_03.mostrar_des()
            TPanel_P00_03.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Same copy-and-list steps, feeding Ctrl_ListaImaxen_P00_03.
    ''' </summary>
    Private Sub btn_P00_03_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_P00_03.Click
        Dim archivo_a_copiar As String
        archivo_a_copiar = funciones.funciones.BuscarArquivo("Imágenes (*.BMP;*.JPG;*.GIF;*.PNG)|*.BMP;*.JPG;*.GIF;*.PNG")
        If archivo_a_copiar <> "" Then
            System.IO.File.Copy(archivo_a_copiar, funciones.funciones.DevuelveCarpetaDocumentosLE(ruta_proyecto) & archivo_a_copiar.Substring(archivo_a_copiar.LastIndexOf(Path.DirectorySeparatorChar)), True)
            Ctrl_ListaImaxen_P00_03.Lista.Items.Add(archivo_a_copiar.Substring(archivo_a_copiar.LastIndexOf(Path.DirectorySeparatorChar)))
            modificado = True
        End If
    End Sub
    ''' <summary>
    ''' Hides TPanel_P03_01 at load.
    ''' </summary>
    Private Sub initP03_new()

        TPanel_P03_01.ocultar_des()
        TPanel_P03_01.Visible = False


    End Sub
    Private Sub Radio_P03_01_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P03_01_Separata.CheckedChanged
        If Radio_P03_01_Separata.Checked Then
            TPanel_P03_01.ocultar_des()
            TPanel_P03_01.Visible = False
        End If
    End Sub

    Private Sub Radio_P03_01_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P03_01_escaneado.CheckedChanged
        If Radio_P03_01_escaneado.Checked Then
            TPanel_P03_01.mostrar_des()
            TPanel_P03_01.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Same copy-and-list steps for Ctrl_ListaImaxen_P03_01.
    ''' </summary>
    Private Sub btn_P03_01_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_P03_01.Click
        Dim archivo_a_copiar As String
        archivo_a_copiar = funciones.funciones.BuscarArquivo("Imágenes (*.BMP;*.JPG;*.GIF;*.PNG)|*.BMP;*.JPG;*.GIF;*.PNG")
        If archivo_a_copiar <> "" Then
            System.IO.File.Copy(archivo_a_copiar, funciones.funciones.DevuelveCarpetaDocumentosLE(ruta_proyecto) & archivo_a_copiar.Substring(archivo_a_copiar.LastIndexOf(Path.DirectorySeparatorChar)), True)
            Ctrl_ListaImaxen_P03_01.Lista.Items.Add(archivo_a_copiar.Substring(archivo_a_copiar.LastIndexOf(Path.DirectorySeparatorChar)))
            modificado = True
        End If
    End Sub
    ''' <summary>
    ''' Hides TPanel_P04_01 at load.
    ''' </summary>
    Private Sub initP04_new()

        TPanel_P04_01.ocultar_des()
        TPanel_P04_01.Visible = False


    End Sub
    Private Sub Radio_P04_01_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P04_01_Separata.CheckedChanged
        If Radio_P04_01_Separata.Checked Then
            TPanel_P04_01.ocultar_des()
            TPanel_P04_01.Visible = False
        End If
    End Sub

    Private Sub Radio_P04_01_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P04_01_escaneado.CheckedChanged
        If Radio_P04_01_escaneado.Checked Then
            TPanel_P04_01.mostrar_des()
            TPanel_P04_01.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Same copy-and-list steps for Ctrl_ListaImaxen_P04_01.
    ''' </summary>
    Private Sub btn_P04_01_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_P04_01.Click
        Dim archivo_a_copiar As String
        archivo_a_copiar = funciones.funciones.BuscarArquivo("Imágenes (*.BMP;*.JPG;*.GIF;*.PNG)|*.BMP;*.JPG;*.GIF;*.PNG")
        If archivo_a_copiar <> "" Then
            System.IO.File.Copy(archivo_a_copiar, funciones.funciones.DevuelveCarpetaDocumentosLE(ruta_proyecto) & archivo_a_copiar.Substring(archivo_a_copiar.LastIndexOf(Path.DirectorySeparatorChar)), True)
            Ctrl_ListaImaxen_P04_01.Lista.Items.Add(archivo_a_copiar.Substring(archivo_a_copiar.LastIndexOf(Path.DirectorySeparatorChar)))
            modificado = True
        End If
    End Sub
    ''' <summary>
    ''' Hides TPanel_P05_01 at load.
    ''' </summary>
    Private Sub initP05_new()

        TPanel_P05_01.ocultar_des()
        TPanel_P05_01.Visible = False
    End Sub
    Private Sub Radio_P05_01_Separata_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P05_01_Separata.CheckedChanged
        If Radio_P05_01_Separata.Checked Then
            TPanel_P05_01.ocultar_des()
            TPanel_P05_01.Visible = False
        End If
    End Sub

    Private Sub Radio_P05_01_escaneado_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P05_01_escaneado.CheckedChanged
        If Radio_P05_01_escaneado.Checked Then
            TPanel_P05_01.mostrar_des()
            TPanel_P05_01.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Same copy-and-list steps for Ctrl_ListaImaxen_P05_01, the last image list saved by
    ''' GrabarDatos.
    ''' </summary>
    Private Sub btn_P05_01_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_P05_01.Click
        Dim archivo_a_copiar As String
        archivo_a_copiar = funciones.funciones.BuscarArquivo("Imágenes (*.BMP;*.JPG;*.GIF;*.PNG)|*.BMP;*.JPG;*.GIF;*.PNG")
        If archivo_a_copiar <> "" Then
            System.IO.File.Copy(archivo_a_copiar, funciones.funciones.DevuelveCarpetaDocumentosLE(ruta_proyecto) & archivo_a_copiar.Substring(archivo_a_copiar.LastIndexOf(Path.DirectorySeparatorChar)), True)
            Ctrl_ListaImaxen_P05_01.Lista.Items.Add(archivo_a_copiar.Substring(archivo_a_copiar.LastIndexOf(Path.DirectorySeparatorChar)))
            modificado = True
        End If
    End Sub
#End Region

#Region "xestion controis"

    ''' <summary>
    ''' Walks a control collection recursively and hooks each editable control's change event to
    ''' evento_modificado.
    ''' </summary>
    Private Sub asigna_eventos(ByVal coleccion_controles As System.Windows.Forms.Control.ControlCollection)

        Dim texto As String

        For Each ctrl As Control In coleccion_controles
            ' Matching is on the lower-cased full type name, so only these exact types are hooked,
            ' not classes derived from them.
            texto = LCase(ctrl.GetType.ToString)
            Select Case texto
                Case "system.windows.forms.checkbox"

                    Dim ctrl_checkbox As CheckBox = DirectCast(ctrl, CheckBox)
                    AddHandler ctrl_checkbox.CheckedChanged, AddressOf Me.evento_modificado
                Case "controles.control_radio_flat"

                    Dim ctrl_radioflat As controles.control_radio_flat = DirectCast(ctrl, controles.control_radio_flat)
                    AddHandler ctrl_radioflat.CheckedChanged, AddressOf Me.evento_modificado
                Case "system.windows.forms.textbox"
                    Dim ctrl_text As TextBox = DirectCast(ctrl, TextBox)
                    AddHandler ctrl_text.TextChanged, AddressOf Me.evento_modificado
                Case "controles.textbox_num"
                    Dim ctrl_text As controles.Textbox_num = DirectCast(ctrl, controles.Textbox_num)
                    AddHandler ctrl_text.TextChanged, AddressOf Me.evento_modificado
                ' Container types are descended into rather than hooked, so inputs at any nesting
                ' depth are reached.
                Case "gui.forms.winpanel", "system.windows.forms.panel", "system.windows.forms.groupbox", "gui.forms.winroundpanel", "documentos_tortafen.checks", "controles.groupb", "controles.transpanel"
                    'el transpanel lanza los mismos eventos que el contenido del panel, 
                    'el programador usará el transpanel para agrupar controles que cargue o descargue del formulario provocando cambios en el contenido del formulario.
                    asigna_eventos(ctrl.Controls)
                Case "system.windows.forms.radiobutton"
                    Dim ctrl_Radiobuton As RadioButton = DirectCast(ctrl, RadioButton)
                    AddHandler ctrl_Radiobuton.CheckedChanged, AddressOf Me.evento_modificado
                Case "system.windows.forms.checkedlistbox"
                    Dim ctrl_Checkedlistbox As CheckedListBox = DirectCast(ctrl, CheckedListBox)
                    AddHandler ctrl_Checkedlistbox.SelectedValueChanged, AddressOf Me.evento_modificado
                Case "system.windows.forms.datetimepicker"
                    Dim ctrl_datetimepicker As DateTimePicker = DirectCast(ctrl, DateTimePicker)
                    AddHandler ctrl_datetimepicker.ValueChanged, AddressOf Me.evento_modificado
                ' For the image list control, only a click on its Label1 counts as a change. List
                ' additions made by the btn_Pxx handlers set modificado themselves.
                Case "libro_edificio.ctrl_listaimaxen"
                    AddHandler DirectCast(ctrl, ctrl_ListaImaxen).Label1.Click, AddressOf Me.evento_modificado
            End Select
        Next

    End Sub

    Private Sub evento_modificado(ByVal sender As System.Object, ByVal e As System.EventArgs)
        modificado = True
    End Sub

    ''' <summary>
    ''' Saves with state code 1. btn_finalizar uses grabar_estado_finalizar, which differs only in
    ''' passing code 2.
    ''' </summary>
    Private Sub btn_grabar_datos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_grabar_datos.Click
        grabar_estado()
    End Sub

    ''' <summary>
    ''' Writes the form controls to the '_controis' table and each image list to the '_listas'
    ''' table, keyed by control name, mirroring what the Load handler reads. A new image list
    ''' control must be added both here and in Load.
    ''' </summary>
    Private Sub GrabarDatos()

        'Grabar os controis do formulario
        funciones.Clase_paneis_estaticos.Gardar_valores_na_taboa_dun_formulario(Me, _conexionP, Me.Name + "_controis")

        funciones.funciones.garda_listaImaxes(Ctrl_ListaImaxen_P00_01.Lista, Ctrl_ListaImaxen_P00_01.Name, Me.Name + "_listas", _conexionP)
        funciones.funciones.garda_listaImaxes(Ctrl_ListaImaxen_P00_02.Lista, Ctrl_ListaImaxen_P00_02.Name, Me.Name + "_listas", _conexionP)
        funciones.funciones.garda_listaImaxes(Ctrl_ListaImaxen_P00_03.Lista, Ctrl_ListaImaxen_P00_03.Name, Me.Name + "_listas", _conexionP)
        funciones.funciones.garda_listaImaxes(Ctrl_ListaImaxen_P03_01.Lista, Ctrl_ListaImaxen_P03_01.Name, Me.Name + "_listas", _conexionP)
        funciones.funciones.garda_listaImaxes(Ctrl_ListaImaxen_P04_01.Lista, Ctrl_ListaImaxen_P04_01.Name, Me.Name + "_listas", _conexionP)
        funciones.funciones.garda_listaImaxes(Ctrl_ListaImaxen_P05_01.Lista, Ctrl_ListaImaxen_P05_01.Name, Me.Name + "_listas", _conexionP)


        ' Regenerates the RTF output after the data is stored, so it reflects the values just
        ' saved.
        CreaRTF(False)

        modificado = False

    End Sub


    Private Sub btn_Rematar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_finalizar.Click
        grabar_estado_finalizar()
    End Sub

    ''' <summary>
    ''' Persists data first, then records state 1 for this form and language, and notifies listeners
    ''' with 'memoria'. The flag is cleared again after the event is raised.
    ''' </summary>
    Private Sub grabar_estado()
        GrabarDatos()
        funciones.funciones.grabar_estado(Id_Form, idiomaToInt(), 1, _conexionP)
        RaiseEvent evento_estado("memoria")
        modificado = False
    End Sub

    ''' <summary>
    ''' Same steps as grabar_estado, but it records state 2.
    ''' </summary>
    Private Sub grabar_estado_finalizar()
        GrabarDatos()
        funciones.funciones.grabar_estado(Id_Form, idiomaToInt(), 2, _conexionP)
        RaiseEvent evento_estado("memoria")
        modificado = False
    End Sub

#End Region

    ''' <summary>
    ''' Shows the panel whose Name equals nome_panel, searching only the first PasosTotales entries;
    ''' if several match, the last one wins.
    ''' </summary>
    Public Sub Ir_ao_panel(ByVal nome_panel As String)

        Dim numero_paneis As Integer = Me.progressCaracteristicas.PasosTotales

        If Not paneles Is Nothing Then
            Dim indice_a_activar As Integer = (-1)

            ' Nothing happens when paneles is Nothing, when the step count exceeds the array
            ' length, or when no name matches.
            If numero_paneis <= paneles.Length Then
                For r As Integer = 0 To numero_paneis - 1

                    If Not paneles(r) Is Nothing Then

                        If paneles(r).Name = nome_panel Then
                            indice_a_activar = r
                        End If

                    End If
                Next


                ' Unlike the arrow handlers, this does not hide the other panels; the target is
                ' only raised above them with BringToFront.
                If indice_a_activar > (-1) Then
                    panel_actual = indice_a_activar

                    paneles(panel_actual).Visible = True
                    paneles(panel_actual).BringToFront()
                    progressCaracteristicas.PosicionActual = panel_actual + 1
                    comprobar_lb_siguiente_y_anterior()
                End If
            End If
        End If


    End Sub

    ''' <summary>
    ''' Each section handler is wired to one label in each of the six title panels, giving a jump to
    ''' that section from every title page.
    ''' </summary>
    Private Sub Ir_a_seccion_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb_Panel01_01.Click, lb_Panel02_01.Click, lb_Panel03_01.Click, lb_Panel04_01.Click, lb_Panel05_01.Click, lb_Panel06_01.Click
        Ir_ao_panel(Panel_Titulo_seccion_01.Name)
    End Sub

    Private Sub Ir_a_seccion_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb_Panel01_02.Click, lb_Panel02_02.Click, lb_Panel03_02.Click, lb_Panel04_02.Click, lb_Panel05_02.Click, lb_Panel06_02.Click
        Ir_ao_panel(Panel_Titulo_seccion_02.Name)
    End Sub

    Private Sub Ir_a_seccion_3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb_Panel01_03.Click, lb_Panel02_03.Click, lb_Panel03_03.Click, lb_Panel04_03.Click, lb_Panel05_03.Click, lb_Panel06_03.Click
        Ir_ao_panel(Panel_Titulo_seccion_03.Name)
    End Sub

    Private Sub Ir_a_seccion_4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb_Panel01_06.Click, lb_Panel02_04.Click, lb_Panel03_04.Click, lb_Panel04_04.Click, lb_Panel05_04.Click, lb_Panel06_04.Click
        Ir_ao_panel(Panel_Titulo_seccion_04.Name)
    End Sub

    Private Sub Ir_a_seccion_5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb_Panel01_04.Click, lb_Panel02_05.Click, lb_Panel03_05.Click, lb_Panel04_05.Click, lb_Panel05_05.Click, lb_Panel06_05.Click
        Ir_ao_panel(Panel_Titulo_seccion_05.Name)
    End Sub

    Private Sub Ir_a_seccion_6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb_Panel01_05.Click, lb_Panel02_06.Click, lb_Panel03_06.Click, lb_Panel04_06.Click, lb_Panel05_06.Click, lb_Panel06_06.Click
        Ir_ao_panel(Panel_Titulo_seccion_06.Name)
    End Sub


    ''' <summary>
    ''' Saves automatically on close when anything changed, with state 1, and does not set e.Cancel,
    ''' so the close goes ahead.
    ''' </summary>
    Private Sub frm_LE_InstalacionTermica_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        If modificado Then
            grabar_estado()
        End If
    End Sub
End Class
