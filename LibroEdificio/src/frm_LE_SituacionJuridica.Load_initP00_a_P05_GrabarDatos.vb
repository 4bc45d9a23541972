' Drives a multi-page data-entry form whose pages are panels held in the paneles array and shown
' one at a time, through the previous and next links or by clicking on the progress bar, whose
' PasosTotales is kept equal to the array length. On load the pages are inserted in order, and
' each question's detail panel stays hidden until its "Si" radio is chosen. Change handlers are
' wired to set modificado, and saved control values, rich text and image lists are read back.
' Saving writes those same stores under the same keys and records the form state, and closing with
' unsaved changes saves automatically.
Imports formulario_resx
Imports funciones
Imports Idiomas
Imports controles
Imports System.IO

Partial Class frm_LE_SituacionJuridica
    Inherits formulario_resx.form_resx


    ''' <summary>
    ''' Se executa cada vez que se cambia de idioma.
    ''' </summary>
    ''' <remarks>Hay que sobrecargarlo en cada form.</remarks>
    Public Overrides Sub recargar_formulario()

        ' Called on every language change, so the info texts are reloaded in the new language.
        Cargar_idioma_en_informacion()

    End Sub



#Region "Control de paneis"

    Private Sub LinkLabel_anterior_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_anterior.LinkClicked
        ' The guard keeps panel_actual at zero or above, so clicking "anterior" on the first page
        ' changes nothing but still resynchronises the bar and the links below.
        If panel_actual > 0 Then
            panel_actual -= 1

            ' Pages are stacked on top of each other, so every page is hidden before the chosen
            ' one is shown and brought to the front.
            For i = 0 To paneles.Length - 1
                paneles(i).Visible = False
            Next

            paneles(panel_actual).Visible = True
            paneles(panel_actual).BringToFront()
        End If

        ' PosicionActual is one-based while panel_actual is a zero-based array index, hence the
        ' +1.
        progressCaracteristicas.PosicionActual = panel_actual + 1

        comprobar_lb_siguiente_y_anterior()
    End Sub

    ''' <summary>
    ''' Handles Lkl_seguinte.LinkClicked
    ''' </summary>
    Private Sub LinkLabel_siguiente_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_seguinte.LinkClicked
        ' The upper bound is the last index of paneles, so "seguinte" on the last page leaves
        ' panel_actual unchanged.
        If panel_actual < paneles.Length - 1 Then
            panel_actual += 1

            For i = 0 To paneles.Length - 1
                paneles(i).Visible = False
            Next

            paneles(panel_actual).Visible = True
            paneles(panel_actual).BringToFront()
        End If

        progressCaracteristicas.PosicionActual = panel_actual + 1

        comprobar_lb_siguiente_y_anterior()
    End Sub

    ''' <summary>
    ''' Handles progressCaracteristicas.MouseDown
    ''' </summary>
    Private Sub progressCaracteristicas_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles progressCaracteristicas.MouseDown
        'Calcular a posición do Break
        'Posicion , relativa ao control = e.X
        'Ancho total do control 
        Dim AnchoTotalControl As Integer = CInt(sender.size.width)
        Dim AnchoRelativo As Integer

        'numero total de breaks

        Dim NbreakTotal As Integer = progressCaracteristicas.PasosTotales

        'break Seleccionado

        Dim BreakSelecc As Integer = Math.Floor(e.X / (AnchoTotalControl / NbreakTotal))

        ' The bar is split into PasosTotales equal segments, and the clicked segment is e.X
        ' divided by one segment's width. For example, with a width of 600 and 12 steps each
        ' segment is 50 wide, so a click at X=175 gives Floor(3.5)=3, which shows paneles(3) and
        ' sets PosicionActual to 4. The range check rejects a click at the very right edge, which
        ' would give PasosTotales. Clicking the current segment skips the redraw.
        If BreakSelecc < progressCaracteristicas.PasosTotales And BreakSelecc >= 0 And BreakSelecc <> panel_actual Then
            panel_actual = BreakSelecc

            For i = 0 To paneles.Length - 1
                paneles(i).Visible = False
            Next

            paneles(panel_actual).Visible = True
            paneles(panel_actual).BringToFront()
        End If

        progressCaracteristicas.PosicionActual = panel_actual + 1

        comprobar_lb_siguiente_y_anterior()
    End Sub

    ''' <summary>
    ''' Comproba a presenza dos liknlabels de seguinte e anterior.
    ''' </summary>
    Private Sub comprobar_lb_siguiente_y_anterior()
        ' condicion para mostrar seguinte e anterior
        If progressCaracteristicas.PosicionActual = progressCaracteristicas.PasosTotales Then
            ' On the last step there is no "seguinte" link.
            Lkl_seguinte.Visible = False
        Else
            Lkl_seguinte.Visible = True
        End If

        If progressCaracteristicas.PosicionActual = 1 Then
            ' On the first step (PosicionActual 1) there is no "anterior" link.
            Lkl_anterior.Visible = False
        Else

            Lkl_anterior.Visible = True
        End If

        ' With zero or one page there is nothing to navigate, so the progress bar itself is
        ' hidden.
        If progressCaracteristicas.PasosTotales <= 1 Then
            progressCaracteristicas.Visible = False
        Else
            progressCaracteristicas.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Meton na colección de paneles o panel de páginas.
    ''' Metolo na colección.
    ''' Poñollo visible.
    ''' </summary>
    ''' <param name="p">Panel</param>
    ''' <param name="p_anterior">Panel anterior ao que se quere inserir</param>
    Private Sub Poner_Panel(ByVal p As Panel, ByVal p_anterior As Panel)

        ' Insertion needs p to be absent and p_anterior to be present in paneles. Otherwise the
        ' call does nothing, so inserting the same panel twice has no effect.
        Dim indP As Integer = Array.IndexOf(paneles, p)
        Dim indP_ant As Integer = Array.IndexOf(paneles, p_anterior)

        If indP = -1 And indP_ant > -1 Then
            ' non existe
            Dim longi As Integer = paneles.Length
            ReDim Preserve paneles(longi)
            ' The array grows by one slot, and the elements after p_anterior are shifted up one
            ' place from the end down. For example, [A,B] with p inserted after A becomes [A,B,B]
            ' and then [A,p,B]. When p_anterior is last, the loop does not run and p fills the new
            ' final slot.
            For i As Integer = longi To indP_ant + 2 Step -1
                paneles(i) = paneles(i - 1)
            Next
            ' quedan desorde no array
            p.SendToBack()
            p.Visible = True
            paneles(indP_ant + 1) = p



            ' Keeping PasosTotales equal to paneles.Length keeps the bar's segment indexes valid
            ' as indexes into paneles.
            progressCaracteristicas.PasosTotales = paneles.Length

            comprobar_lb_siguiente_y_anterior()

        End If

    End Sub

    ''' <summary>
    ''' Quita un panel da colección de paneles e tamben da súa visualización.
    ''' </summary>
    Private Sub Quitar_Panel(ByVal p As Panel)
        Dim indP As Integer = Array.IndexOf(paneles, p)
        If indP > -1 Then

            paneles(indP).Visible = False
            Dim longi As Integer = paneles.Length
            ' Elements after the removed one are shifted down one place, and the last slot is then
            ' cut off. For example, removing p from [A,p,B] gives [A,B,B] and then [A,B]. Removing
            ' the only element leaves an empty array.
            For i As Integer = indP To longi - 2
                paneles(i) = paneles(i + 1)
            Next
            ReDim Preserve paneles(longi - 2)


            progressCaracteristicas.PasosTotales = paneles.Length

            comprobar_lb_siguiente_y_anterior()
        End If
    End Sub

#End Region


    ''' <summary>
    ''' Evento para o lb_cerrar_form
    ''' </summary>
    Private Sub lb_cierra_form_Click(ByVal sender As Object, ByVal e As EventArgs) Handles lb_cierra_form.Click
        ' Closing raises the Closing event, which saves first when there are unsaved changes.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Evento para o momento en que se carga o formulario
    ''' </summary>
    Private Sub frm_LE_SituacionJuridica_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load


        ' This relies on paneles already having a slot at index 0. Every later page is inserted
        ' after the one added just before it, so the page order is the order of these calls.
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


        ' All pages are made visible, and only the z-order decides which one is seen. The
        ' navigation handlers later switch to hiding every page except the current one.
        For i As Integer = 0 To paneles.Length - 1
            paneles(i).Visible = True
        Next

        paneles(0).Visible = True
        panel_actual = 0
        paneles(0).BringToFront()


        ' *****************************************************************
        ' Poñer as condicións dos checkstate
        ' *****************************************************************

        initP00_new()
        ' Each init hides its detail panel. The saved values loaded further down can then reopen
        ' it through the radio handlers.
        initP01_new()
        initP02_new()
        initP03_new()
        initP04_new()
        initP05_new()


        '   Eventos de coller datos
        asigna_eventos(Controls)


        ' Cargar os controis rtf ***********************

        Dim controi(0) As TextControl_01
        ' The array form is what Cargar_TextControis and Gardar_TextControis take. Only one rich
        ' text control is handled here.
        controi(0) = TextControl_011
        ' CreateControl forces the control to be created even though its page may not be on screen
        ' yet, before saved text is loaded into it.
        TextControl_011.CreateControl()

        ' Cargar controis
        ' ****************************************************
        ' Cargamos o estado gardado
        ' *****************************************
        Clase_paneis_estaticos.Cargar_valores_da_taboa_dun_formulario(Me, _conexionP, Me.Name & "_controis")


        ' Load dos TextControls
        Cargar_TextControis(controi, ruta_proyecto & IO.Path.DirectorySeparatorChar & "07 BD" & IO.Path.DirectorySeparatorChar & "Textos" & IO.Path.DirectorySeparatorChar & Me.Name)

        'obtén a carpeta de documentos do libro e se non existe créaa.
        ComprobaCarpetaDocumentosLE(ruta_proyecto)
        'unha vez sabemos que existe a ruta dos documentsos, obtemola
        Ctrl_ListaImaxen_P00_02.RutaDocumentos = DevuelveCarpetaDocumentosLE(ruta_proyecto)
        ' All five image lists share the same documents folder, which is the folder the image
        ' buttons copy files into.
        Ctrl_ListaImaxen_P00_03.RutaDocumentos = DevuelveCarpetaDocumentosLE(ruta_proyecto)
        Ctrl_ListaImaxen_P03_01.RutaDocumentos = DevuelveCarpetaDocumentosLE(ruta_proyecto)
        Ctrl_ListaImaxen_P04_01.RutaDocumentos = DevuelveCarpetaDocumentosLE(ruta_proyecto)
        Ctrl_ListaImaxen_P05_01.RutaDocumentos = DevuelveCarpetaDocumentosLE(ruta_proyecto)

        ' Each list is loaded from the table named after the form plus "_listas", keyed by the
        ' control's Name. Renaming a control therefore changes the key under which its saved items
        ' are looked up.
        carga_listaImaxes(Ctrl_ListaImaxen_P00_02.Lista, Ctrl_ListaImaxen_P00_02.Name, Me.Name & "_listas", _conexionP)
        carga_listaImaxes(Ctrl_ListaImaxen_P00_03.Lista, Ctrl_ListaImaxen_P00_03.Name, Me.Name & "_listas", _conexionP)
        carga_listaImaxes(Ctrl_ListaImaxen_P03_01.Lista, Ctrl_ListaImaxen_P03_01.Name, Me.Name & "_listas", _conexionP)
        carga_listaImaxes(Ctrl_ListaImaxen_P04_01.Lista, Ctrl_ListaImaxen_P04_01.Name, Me.Name & "_listas", _conexionP)
        carga_listaImaxes(Ctrl_ListaImaxen_P05_01.Lista, Ctrl_ListaImaxen_P05_01.Name, Me.Name & "_listas", _conexionP)


        ' cargar os idiomas
        ' **************************************
        Cargar_idioma_en_informacion()



        ' Handlers were wired before the saved values were loaded, and loading fires them. Without
        ' this reset, the form would count as modified right after opening and would save on
        ' close.
        Me.modificado = False

    End Sub


    Private Sub Cargar_idioma_en_informacion()
        Dim info_pot_est As Stream
        Dim t As String
        ' The resource name is RTF_info_01 plus the RTF extension that matches the current
        ' language, so each language has its own embedded RTF.
        info_pot_est = Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(Me.RTF_info_01 & Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(Me.idiomaToInt))

        ' The same stream object is handed to all five info controls.
        Control_informacion_info_01.Cargar_RTF(info_pot_est, RichTextBoxStreamType.RichText, _
                                               Nothing, Nothing, Nothing, Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
        Control_informacion_info_02.Cargar_RTF(info_pot_est, RichTextBoxStreamType.RichText, _
                                               Nothing, Nothing, Nothing, Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
        Control_informacion_info_03.Cargar_RTF(info_pot_est, RichTextBoxStreamType.RichText, _
                                               Nothing, Nothing, Nothing, Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
        Control_informacion_info_04.Cargar_RTF(info_pot_est, RichTextBoxStreamType.RichText, _
                                               Nothing, Nothing, Nothing, Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
        Control_informacion_info_05.Cargar_RTF(info_pot_est, RichTextBoxStreamType.RichText, _
                                               Nothing, Nothing, Nothing, Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
        Try
        Catch ex As Exception

        End Try

    End Sub


    ''' <summary>
    ''' inicializa o control P00_01
    ''' </summary>
    Private Sub initP00_new()

        ' The detail panel starts hidden and only appears once the "Si" radio is checked.
        TPanel_P00_01.ocultar_des()
        TPanel_P00_01.Visible = False
    End Sub

    Private Sub Radio_P00_01_Si_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Radio_P00_01_Si.CheckedChanged
        ' CheckedChanged fires both for the radio that becomes checked and for the one that
        ' becomes unchecked. Acting only when Checked is true means each switch is handled once,
        ' by the radio that was chosen.
        If Radio_P00_01_Si.Checked Then
            TPanel_P00_01.mostrar_des()
            TPanel_P00_01.Visible = True
        End If
    End Sub

    Private Sub Radio_P00_01_No_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Radio_P00_01_No.CheckedChanged
        If Radio_P00_01_No.Checked Then
            TPanel_P00_01.ocultar_des()
            TPanel_P00_01.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' inicializamos o control P00_02
    ''' </summary>
    Private Sub initP01_new()
        TPanel_P00_02.ocultar_des()
        TPanel_P00_02.Visible = False
    End Sub

    Private Sub Radio_P00_02_Si_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Radio_P00_02_Si.CheckedChanged
        If Radio_P00_02_Si.Checked Then
            TPanel_P00_02.mostrar_des()
            TPanel_P00_02.Visible = True
        End If
    End Sub

    Private Sub Radio_P00_02_No_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Radio_P00_02_No.CheckedChanged
        If Radio_P00_02_No.Checked Then
            TPanel_P00_02.ocultar_des()
            TPanel_P00_02.Visible = False
        End If
    End Sub

    Private Sub Radio_P00_02_Si_escaneado_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Radio_P00_02_Si_escaneado.CheckedChanged
        ' Unlike the single-purpose handlers, this one has an Else branch, so unchecking the
        ' scanned option hides the image button and its list again.
        If Radio_P00_02_Si_escaneado.Checked Then
            btn_P00_02.Visible = True
            Ctrl_ListaImaxen_P00_02.Visible = True
        Else
            btn_P00_02.Visible = False
            Ctrl_ListaImaxen_P00_02.Visible = False
        End If
    End Sub

    Private Sub btn_P00_02_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn_P00_02.Click
        Dim ruta As String
        ruta = BuscarArquivo("Imágenes (*.BMP;*.JPG;*.GIF;*.PNG)|*.BMP;*.JPG;*.GIF;*.PNG")
        ' The copy runs only when the file picker returned a path.
        If ruta <> "" Then
            ' The substring starts at the last separator and keeps it, so it can be appended
            ' directly to the documents folder path. For example, a picked path ending in
            ' "\fotos\a.jpg" gives "\a.jpg". Overwrite is True, so a file with the same name in
            ' the folder is replaced. The list stores that same separator-prefixed name.
            System.IO.File.Copy(ruta, DevuelveCarpetaDocumentosLE(ruta_proyecto) & ruta.Substring(ruta.LastIndexOf(IO.Path.DirectorySeparatorChar)), True)
            Ctrl_ListaImaxen_P00_02.Lista.Items.Add(ruta.Substring(ruta.LastIndexOf(IO.Path.DirectorySeparatorChar)))
            ' Adding an image counts as a change, because list item additions are not covered by
            ' the wired change handlers.
            modificado = True
        End If
    End Sub

    ''' <summary>
    ''' inicializa o control P00_03
    ''' </summary>
    Private Sub initP02_new()
        TPanel_P00_03.ocultar_des()
        TPanel_P00_03.Visible = False
    End Sub
    Private Sub Radio_P00_03_si_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Radio_P00_03_si.CheckedChanged
        If Radio_P00_03_si.Checked Then
            TPanel_P00_03.mostrar_des()
            TPanel_P00_03.Visible = True
        End If
    End Sub

    Private Sub Radio_P00_03_No_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Radio_P00_03_No.CheckedChanged
        If Radio_P00_03_No.Checked Then
            TPanel_P00_03.ocultar_des()
            TPanel_P00_03.Visible = False
        End If
    End Sub

    Private Sub Radio_P00_03_si_escaneado_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Radio_P00_03_si_escaneado.CheckedChanged
        If Radio_P00_03_si_escaneado.Checked Then
            btn_P00_03.Visible = True
            Ctrl_ListaImaxen_P00_03.Visible = True
        Else
            btn_P00_03.Visible = False
            Ctrl_ListaImaxen_P00_03.Visible = False
        End If
    End Sub

    Private Sub btn_P00_03_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn_P00_03.Click
        Dim ruta As String
        ruta = BuscarArquivo("Imágenes (*.BMP;*.JPG;*.GIF;*.PNG)|*.BMP;*.JPG;*.GIF;*.PNG")
        If ruta <> "" Then
            System.IO.File.Copy(ruta, DevuelveCarpetaDocumentosLE(ruta_proyecto) & ruta.Substring(ruta.LastIndexOf(IO.Path.DirectorySeparatorChar)), True)
            Ctrl_ListaImaxen_P00_03.Lista.Items.Add(ruta.Substring(ruta.LastIndexOf(IO.Path.DirectorySeparatorChar)))
            modificado = True
        End If
    End Sub
    ''' <summary>
    ''' inicializa o control P03_01
    ''' </summary>
    Private Sub initP03_new()
        TPanel_P03_01.ocultar_des()
        TPanel_P03_01.Visible = False
    End Sub
    Private Sub Radio_P03_01_Si_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Radio_P03_01_Si.CheckedChanged
        If Radio_P03_01_Si.Checked Then
            TPanel_P03_01.mostrar_des()
            TPanel_P03_01.Visible = True
        End If
    End Sub

    Private Sub Radio_P03_01_No_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Radio_P03_01_No.CheckedChanged
        If Radio_P03_01_No.Checked Then
            TPanel_P03_01.ocultar_des()
            TPanel_P03_01.Visible = False
        End If
    End Sub

    Private Sub Radio_P03_01_Si_separata_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Radio_P03_01_Si_separata.CheckedChanged
        ' The separate-document and scanned options each act only when checked. Switching between
        ' them hides or shows the image button and its list, and choosing "No" leaves that
        ' visibility as it was inside the hidden panel.
        If Radio_P03_01_Si_separata.Checked Then
            btn_P03_01.Visible = False
            Ctrl_ListaImaxen_P03_01.Visible = False

        End If
    End Sub

    Private Sub Radio_P03_01_Si_escaneado_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Radio_P03_01_Si_escaneado.CheckedChanged
        If Radio_P03_01_Si_escaneado.Checked Then
            btn_P03_01.Visible = True
            Ctrl_ListaImaxen_P03_01.Visible = True

        End If
    End Sub
    Private Sub btn_P03_01_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn_P03_01.Click
        Dim ruta As String
        ruta = BuscarArquivo("Imágenes (*.BMP;*.JPG;*.GIF;*.PNG)|*.BMP;*.JPG;*.GIF;*.PNG")
        If ruta <> "" Then
            System.IO.File.Copy(ruta, DevuelveCarpetaDocumentosLE(ruta_proyecto) & ruta.Substring(ruta.LastIndexOf(IO.Path.DirectorySeparatorChar)), True)
            Ctrl_ListaImaxen_P03_01.Lista.Items.Add(ruta.Substring(ruta.LastIndexOf(IO.Path.DirectorySeparatorChar)))
            modificado = True
        End If
    End Sub


    ''' <summary>
    ''' inicializa o control P04_01
    ''' </summary>
    Private Sub initP04_new()
        TPanel_P04_01.ocultar_des()
        TPanel_P04_01.Visible = False
    End Sub
    Private Sub Radio_P04_01_Si_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Radio_P04_01_Si.CheckedChanged
        If Radio_P04_01_Si.Checked Then
            TPanel_P04_01.mostrar_des()
            TPanel_P04_01.Visible = True
        End If
    End Sub

    Private Sub Radio_P04_01_No_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Radio_P04_01_No.CheckedChanged
        If Radio_P04_01_No.Checked Then
            TPanel_P04_01.ocultar_des()
            TPanel_P04_01.Visible = False
        End If
    End Sub

    Private Sub Radio_P04_01_Si_separata_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Radio_P04_01_Si_separata.CheckedChanged
        If Radio_P04_01_Si_separata.Checked Then
            btn_P04_01.Visible = False
            Ctrl_ListaImaxen_P04_01.Visible = False

        End If
    End Sub

    Private Sub Radio_P04_01_Si_escaneado_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Radio_P04_01_Si_escaneado.CheckedChanged
        If Radio_P04_01_Si_escaneado.Checked Then
            btn_P04_01.Visible = True
            Ctrl_ListaImaxen_P04_01.Visible = True

        End If
    End Sub
    Private Sub btn_P04_01_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn_P04_01.Click
        Dim ruta As String
        ruta = BuscarArquivo("Imágenes (*.BMP;*.JPG;*.GIF;*.PNG)|*.BMP;*.JPG;*.GIF;*.PNG")
        If ruta <> "" Then
            System.IO.File.Copy(ruta, DevuelveCarpetaDocumentosLE(ruta_proyecto) & ruta.Substring(ruta.LastIndexOf(IO.Path.DirectorySeparatorChar)), True)
            Ctrl_ListaImaxen_P04_01.Lista.Items.Add(ruta.Substring(ruta.LastIndexOf(IO.Path.DirectorySeparatorChar)))
            modificado = True
        End If
    End Sub

    ''' <summary>
    ''' inicializa o control P05_01
    ''' </summary>
    Private Sub initP05_new()
        TPanel_P05_01.ocultar_des()
        TPanel_P05_01.Visible = False
    End Sub
    Private Sub Radio_P05_01_Si_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Radio_P05_01_Si.CheckedChanged
        If Radio_P05_01_Si.Checked Then
            TPanel_P05_01.mostrar_des()
            TPanel_P05_01.Visible = True
        End If
    End Sub

    Private Sub Radio_P05_01_No_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Radio_P05_01_No.CheckedChanged
        If Radio_P05_01_No.Checked Then
            TPanel_P05_01.ocultar_des()
            TPanel_P05_01.Visible = False
        End If
    End Sub

    Private Sub Radio_P05_01_Si_separata_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Radio_P05_01_Si_separata.CheckedChanged
        If Radio_P05_01_Si_separata.Checked Then
            btn_P05_01.Visible = False
            Ctrl_ListaImaxen_P05_01.Visible = False

        End If
    End Sub

    Private Sub Radio_P05_01_Si_escaneado_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Radio_P05_01_Si_escaneado.CheckedChanged
        If Radio_P05_01_Si_escaneado.Checked Then
            btn_P05_01.Visible = True
            Ctrl_ListaImaxen_P05_01.Visible = True

        End If
    End Sub
    Private Sub btn_P05_01_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn_P05_01.Click
        Dim ruta As String
        ruta = BuscarArquivo("Imágenes (*.BMP;*.JPG;*.GIF;*.PNG)|*.BMP;*.JPG;*.GIF;*.PNG")
        If ruta <> "" Then
            System.IO.File.Copy(ruta, DevuelveCarpetaDocumentosLE(ruta_proyecto) & ruta.Substring(ruta.LastIndexOf(IO.Path.DirectorySeparatorChar)), True)
            Ctrl_ListaImaxen_P05_01.Lista.Items.Add(ruta.Substring(ruta.LastIndexOf(IO.Path.DirectorySeparatorChar)))
            modificado = True
        End If
    End Sub




    ''' <summary>
    ''' Asigna o evento de check modificado para cando se modifica algo na colección de controles.
    ''' </summary>
    ''' <param name="coleccion_controles">Colección de controles dun panel ou formulario ao que lle vamos a asignar os eventos de modificación</param>
    Private Sub asigna_eventos(ByVal coleccion_controles As Control.ControlCollection)
        For Each c As Control In coleccion_controles
            ' Types are matched by their lowercased full type name, so a subclass or a control
            ' type not named here gets no handler. Container types are walked recursively, so
            ' inputs nested at any depth are covered.
            Select Case LCase(c.GetType.ToString)
                Case "system.windows.forms.checkbox"
                    AddHandler DirectCast(c, CheckBox).CheckedChanged, AddressOf evento_modificado
                Case "controles.control_radio_flat"
                    AddHandler DirectCast(c, control_radio_flat).CheckedChanged, AddressOf evento_modificado
                Case "system.windows.forms.textbox"
                    AddHandler DirectCast(c, TextBox).TextChanged, AddressOf evento_modificado
                Case "controles.textbox_num"
                    AddHandler DirectCast(c, Textbox_num).TextChanged, AddressOf evento_modificado
                Case "gui.forms.winpanel", "system.windows.forms.panel", "system.windows.forms.groupbox", "gui.forms.winroundpanel", "documentos_tortafen.checks", "controles.groupb", "controles.transpanel"
                    asigna_eventos(c.Controls)

                Case "system.windows.forms.radiobutton"

                    AddHandler DirectCast(c, RadioButton).CheckedChanged, AddressOf evento_modificado
                Case "system.windows.forms.checkedlistbox"
                    AddHandler DirectCast(c, CheckedListBox).SelectedValueChanged, AddressOf evento_modificado

                Case "system.windows.forms.datetimepicker"
                    AddHandler DirectCast(c, DateTimePicker).ValueChanged, AddressOf evento_modificado
                Case "libro_edificio.ctrl_listaimaxen"
                    ' For image lists, a click on the inner Label1 is what marks the form as
                    ' modified.
                    AddHandler DirectCast(c, ctrl_ListaImaxen).Label1.Click, AddressOf evento_modificado
            End Select

        Next

    End Sub

    ''' <summary>
    ''' Evento propiamente dito para cando o estado do documento é modificado.
    ''' </summary>
    Private Sub evento_modificado(ByVal sender As Object, ByVal e As EventArgs)
        ' Every wired change handler points here. The flag is cleared again after loading and
        ' after each save.
        modificado = True
    End Sub


    ''' <summary>
    ''' Handles btn_grabar_datos.Click
    ''' </summary>
    ''' <remarks>
    ''' Grava os datos no documento libro do edificio
    ''' </remarks>
    Private Sub btn_grabar_datos_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn_grabar_datos.Click
        grabar_estado()
    End Sub


    ''' <summary>
    ''' Grava os datos para o libro
    ''' </summary>
    Private Sub GrabarDatos()

        ' grabar o RTF
        ' **********************************************

        Dim controi(0) As TextControl_01
        controi(0) = TextControl_011
        ' This writes to the same folder path that Load reads from: the project path, then "07
        ' BD", "Textos" and the form name. Changing one path without the other loses the text.
        Gardar_TextControis(controi, ruta_proyecto & IO.Path.DirectorySeparatorChar & "07 BD" & IO.Path.DirectorySeparatorChar & "Textos" & IO.Path.DirectorySeparatorChar & Me.Name)

        ' **************************************
        ' **************************************
        ' Gardar controis do formulario
        ' *****************************************
        Clase_paneis_estaticos.Gardar_valores_na_taboa_dun_formulario(Me, _conexionP, Me.Name & "_controis")

        ' Each list is saved under its control's Name in the form's "_listas" table, mirroring
        ' carga_listaImaxes in Load.
        garda_listaImaxes(Ctrl_ListaImaxen_P00_02.Lista, Ctrl_ListaImaxen_P00_02.Name, Me.Name & "_listas", _conexionP)
        garda_listaImaxes(Ctrl_ListaImaxen_P00_03.Lista, Ctrl_ListaImaxen_P00_03.Name, Me.Name & "_listas", _conexionP)
        garda_listaImaxes(Ctrl_ListaImaxen_P03_01.Lista, Ctrl_ListaImaxen_P03_01.Name, Me.Name & "_listas", _conexionP)
        garda_listaImaxes(Ctrl_ListaImaxen_P04_01.Lista, Ctrl_ListaImaxen_P04_01.Name, Me.Name & "_listas", _conexionP)
        garda_listaImaxes(Ctrl_ListaImaxen_P05_01.Lista, Ctrl_ListaImaxen_P05_01.Name, Me.Name & "_listas", _conexionP)


        Me.modificado = False


    End Sub

    ''' <summary>
    ''' Handles btn_finalizar.Click
    ''' </summary>
    Private Sub btn_Rematar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn_finalizar.Click
        grabar_estado_finalizar()
    End Sub

    Private Sub grabar_estado()

        ' Data is written before the RTF is generated and the state is recorded.
        GrabarDatos()
        CreaRTF(False)

        ' The form id and the current language identify the stored state.
        funciones.funciones.grabar_estado(Me.Id_Form, idiomaToInt, 1, _conexionP)
        ' Listeners of evento_estado receive "memoria" after the data has been saved.
        RaiseEvent evento_estado("memoria")

        ' The flag is cleared after the whole sequence, so the Closing handler does not save
        ' again.
        Me.modificado = False


    End Sub

    Private Sub frm_LE_SituacionJuridica_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        ' Saving on close happens only when some wired control, or an image button, set modificado
        ' since the last load or save.
        If modificado Then
            grabar_estado()
        End If
    End Sub
End Class
