' Runs one section of a multi-panel wizard, keeping its panels in the ordered array Paneles, with
' panel_actual as the 0-based index of the panel in front and progressCaracteristicas showing the
' same position 1-based. The navigation links and clicks on the progress bar change panel_actual,
' bring that panel to the front and refresh the hint label. Going back from the first panel raises
' Evento_ir_a_seccion(3), and going forward from the last raises Evento_ir_a_seccion(5). The Si/No
' applicability answer grows or trims Paneles, and Load restores the saved answers. The modificado
' flag, set by control handlers, decides whether closing saves the data and status, while the
' save, finish and view actions all run through Executar_con_estado.
Partial Public Class Form_Codigo_Tecnico_DB_HS_S4
    Inherits formulario_resx.form_resx

#Region "cargar Form"

    ''' <summary>
    ''' Calls the Definicion_panel_DB_HS4_ methods for panels 80 to 91 in order; nothing else is
    ''' done here.
    ''' </summary>
    Private Sub Inicio()
        Definicion_panel_DB_HS4_80()
        Definicion_panel_DB_HS4_81()
        Definicion_panel_DB_HS4_82()
        Definicion_panel_DB_HS4_83()
        Definicion_panel_DB_HS4_84()
        Definicion_panel_DB_HS4_85()
        Definicion_panel_DB_HS4_86()
        Definicion_panel_DB_HS4_87()
        Definicion_panel_DB_HS4_88()
        Definicion_panel_DB_HS4_89()
        Definicion_panel_DB_HS4_90()
        Definicion_panel_DB_HS4_91()
    End Sub

    ''' <summary>
    ''' Reloads the panel texts and asks for fichero and directorio again with the current
    ''' idiomaToInt, because both lookups depend on the language. Load fills them only when they are
    ''' empty.
    ''' </summary>
    Public Overrides Sub recargar_formulario()
        Cargar_idiomas_paneles()
        Comprobar_lbl_siguiente_y_anterior()
        fichero = funciones.funciones.get_fichero_rtf(Id_Form, idiomaToInt, _conexionCAT, "documentos")
        directorio = funciones.funciones.get_directorio_rtf(Id_Form, idiomaToInt, _conexionCAT, "documentos")

    End Sub


#End Region

#Region "Funciones generales"

    ''' <summary>
    ''' Steps back one panel. The progress bar gets panel_actual + 1 because its position is
    ''' 1-based.
    ''' </summary>
    Private Sub LinkLabel_anterior_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_anterior.LinkClicked
        If panel_actual > 0 Then
            panel_actual -= 1
            Paneles(panel_actual).BringToFront()
            progressCaracteristicas.PosicionActual = panel_actual + 1
        Else
            ' Before the first panel, this hands over to section 3 instead of wrapping.
            RaiseEvent Evento_ir_a_seccion(3)
        End If
        Comprobar_lbl_siguiente_y_anterior()
    End Sub

    Private Sub LinkLabel_siguiente_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_seguinte.LinkClicked
        If panel_actual < Paneles.Length - 1 Then
            panel_actual += 1
            Paneles(panel_actual).BringToFront()
            progressCaracteristicas.PosicionActual = panel_actual + 1
        Else
            ' Past the last panel, this hands over to section 5.
            RaiseEvent Evento_ir_a_seccion(5)
        End If
        Comprobar_lbl_siguiente_y_anterior()
    End Sub

    Private Sub progressCaracteristicas_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles progressCaracteristicas.MouseDown
        ' The width is read late-bound from sender, which is the progress bar itself.
        Dim ancho As Integer = CInt(sender.size.width)
        Dim pasos As Integer = progressCaracteristicas.PasosTotales
        ' Each step spans ancho / pasos pixels. For example, 300 px wide with 12 steps gives 25 px
        ' per step, so a click at X = 130 selects index 5, the sixth panel.
        Dim posicion As Integer = CInt(Math.Floor((e.X) / (ancho / pasos)))

        ' A negative X floors to a negative index and X past the last step gives an index of at
        ' least PasosTotales, so both are ignored here.
        If posicion < progressCaracteristicas.PasosTotales And posicion >= 0 Then
            If posicion <> panel_actual Then
                panel_actual = posicion
                Paneles(panel_actual).BringToFront()
            End If
        End If

        ' This is reassigned even when the click falls outside the steps, so the bar snaps back to
        ' the panel still shown. PosicionActual is 1-based while panel_actual is 0-based.
        progressCaracteristicas.PosicionActual = panel_actual + 1
        Comprobar_lbl_siguiente_y_anterior()
    End Sub

    ''' <summary>
    ''' Updates the hint label after every change of panel_actual or of Paneles. The Nothing check
    ''' lets it run before Load has built the array.
    ''' </summary>
    Private Sub Comprobar_lbl_siguiente_y_anterior()
        If Paneles IsNot Nothing Then
            If Paneles IsNot Nothing Then
                ' The last panel is tested first, so with a single panel the next-section hint is
                ' shown rather than the previous-section one.
                If Paneles.Length - 1 = panel_actual Then
                    Lbl_info_sig_ant.Text = mostrar_mensaje("lbl_db_hs_ant_sig_05", False, MsgBoxStyle.Information, "")
                    Lbl_info_sig_ant.Visible = True
                ElseIf panel_actual = 0 Then
                    Lbl_info_sig_ant.Text = mostrar_mensaje("lbl_db_hs_ant_sig_09", False, MsgBoxStyle.Information, "")
                    Lbl_info_sig_ant.Visible = True
                Else
                    Lbl_info_sig_ant.Visible = False
                End If
            End If
        End If
    End Sub

#End Region

#Region "Paneis, carga e botons"
    Private Const RTF_P01_01 As String = "DB_HS_RTF_S4_info_01"
    Private Const RTF_P17_01 As String = "DB_HS4_P17_01"
    Private Const RTF_P19_01 As String = "DB_HS4_P19_01"
    Private Const RTF_P23_01 As String = "DB_HS4_P23_01"
    Private Const RTF_P24_01 As String = "DB_HS4_P24_01"
    Private Const RTF_P25_01 As String = "DB_HS4_P25_01"
    Private Const RTF_P25_02 As String = "DB_HS4_P25_02"
    Private Const RTF_P48_01 As String = "DB_HS4_P48_01"
    Private Const RTF_P48_02 As String = "DB_HS4_P48_02"
    Private Const RTF_P48_03 As String = "DB_HS4_P48_03"
    Private Const RTF_P48_04 As String = "DB_HS4_P48_04"
    Private Const RTF_P71_01 As String = "DB_HS4_P71_01"
    Private Const RTF_P88_01 As String = "DB_HS4_P88_01"
    Private Const RTF_P88_02 As String = "DB_HS4_P88_02"
    Private Const RTF_P89_01 As String = "DB_HS4_P89_01"
    Private Const RTF_P89_02 As String = "DB_HS4_P89_02"
    Private Const RTF_P89_03 As String = "DB_HS4_P89_03"
    Private Const RTF_P89_04 As String = "DB_HS4_P89_04"
    Private Const RTF_P90_01 As String = "DB_HS4_P90_01"
    Private Const RTF_P91_01 As String = "DB_HS4_P91_01"
    Private Const RTF_P91_02 As String = "DB_HS4_P91_02"

    Private Sub Form_Codigo_Tecnico_DB_HS_S4_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Paneles starts with two slots, the index panel and the applicability panel.
        ' Colocacion_Aplicacion_DB_HS4 adds more later, depending on the restored answer.
        ReDim Paneles(1)
        Paneles(0) = Panel_DB_HS4_00_indice
        Paneles(1) = Panel_DB_HS4_01
        Paneles(0).BringToFront()
        panel_actual = 0
        progressCaracteristicas.PasosTotales = 2
        Cargar_idiomas_paneles()
        ' The change handlers are attached before the saved values are loaded, so loading them
        ' sets modificado. That is why modificado is cleared as the last step of Load.
        asigna_eventos(Controls)
        funciones.Clase_paneis_estaticos.Cargar_valores_da_taboa_dun_formulario(Me, _conexionP, Me.Name & "_controis")
        Dim aTextcontrols(0) As controles.TextControl_01
        aTextcontrols(0) = TextControl_011
        funciones.funciones.Cargar_TextControis(aTextcontrols, _ruta_proxecto & IO.Path.DirectorySeparatorChar & "07 BD" & IO.Path.DirectorySeparatorChar & "Textos" & IO.Path.DirectorySeparatorChar & Me.Name)
        ' Runs after the saved values are restored, so the panel list matches the stored Si/No
        ' answer when the form opens.
        Colocacion_Aplicacion_DB_HS4()
        If String.IsNullOrEmpty(fichero) Then fichero = funciones.funciones.get_fichero_rtf(Id_Form, idiomaToInt, _conexionCAT, "documentos")
        If String.IsNullOrEmpty(directorio) Then directorio = funciones.funciones.get_directorio_rtf(Id_Form, idiomaToInt, _conexionCAT, "documentos")
        Comprobar_lbl_siguiente_y_anterior()
        modificado = False
    End Sub

    Private Sub Cargar_idiomas_paneles()
        Cargar_idioma_Panel_DB_HS4_01(idiomaToInt)
        Cargar_idioma_Panel_DB_HS4_17(idiomaToInt)
        Cargar_idioma_Panel_DB_HS4_19(idiomaToInt)
        Cargar_idioma_Panel_DB_HS4_23(idiomaToInt)
        Cargar_idioma_Panel_DB_HS4_24(idiomaToInt)
        Cargar_idioma_Panel_DB_HS4_25(idiomaToInt)
        Cargar_idioma_Panel_DB_HS4_27(idiomaToInt)
        Cargar_idioma_Panel_DB_HS4_48(idiomaToInt)
        Cargar_idioma_Panel_DB_HS4_71(idiomaToInt)
        Cargar_idioma_Panel_DB_HS4_88(idiomaToInt)
        Cargar_idioma_Panel_DB_HS4_89(idiomaToInt)
        Cargar_idioma_Panel_DB_HS4_90(idiomaToInt)
        Cargar_idioma_Panel_DB_HS4_91(idiomaToInt)
    End Sub

    ''' <summary>
    ''' Both radios share this handler, so it also fires for the one being unchecked;
    ''' Colocacion_Aplicacion_DB_HS4 reads the Checked state and not sender.
    ''' </summary>
    Private Sub Radio_P01_01_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P01_01_Si.CheckedChanged, Radio_P01_01_No.CheckedChanged
        Colocacion_Aplicacion_DB_HS4()
    End Sub

    ' Si puts the justification panel after the applicability one; No takes every later panel out.
    Private Sub Colocacion_Aplicacion_DB_HS4()
        If Radio_P01_01_Si.Checked Then
            Es_de_aplicacion = True
            Poner_Panel(Panel_DB_HS4_02, Panel_DB_HS4_01)
            Colocacion_Asistencia_programa()
            RaiseEvent Evento_HS_e_de_aplicacion()
        ElseIf Radio_P01_01_No.Checked Then
            Es_de_aplicacion = False
            ' Keeps only slots 0 and 1. If the user was on a later panel, they are moved back to
            ' the applicability panel.
            ReDim Preserve Paneles(1)
            progressCaracteristicas.PasosTotales = Paneles.Length
            If panel_actual > 1 Then
                panel_actual = 1
                Paneles(panel_actual).BringToFront()
                progressCaracteristicas.PosicionActual = panel_actual + 1
            End If
            Comprobar_lbl_siguiente_y_anterior()
            RaiseEvent Evento_HS_e_de_aplicacion()
        End If
    End Sub

    ''' <summary>
    ''' Inserts p right after p_anterior, unless p is already in the list or p_anterior is missing.
    ''' For example, [A, B, C] with p after A: n_paneis is 3, the array grows to 4, the loop copies
    ''' C to slot 3 and B to slot 2, and p goes to slot 1, giving [A, p, B, C]. When p_anterior is
    ''' last, the loop does not run and p is appended. panel_actual is not changed.
    ''' </summary>
    Private Sub Poner_Panel(ByVal p As Panel, ByVal p_anterior As Panel)
        Dim indice As Integer = Array.IndexOf(Paneles, p_anterior)
        If Array.IndexOf(Paneles, p) = -1 And indice > -1 Then
            Dim n_paneis As Integer = Paneles.Length
            ReDim Preserve Paneles(n_paneis)
            For i As Integer = n_paneis To indice + 2 Step -1
                Paneles(i) = Paneles(i - 1)
            Next
            Paneles(indice + 1) = p
            progressCaracteristicas.PasosTotales = Paneles.Length
        End If
        Comprobar_lbl_siguiente_y_anterior()
    End Sub

    ''' <summary>
    ''' Removes p by shifting later panels left and dropping the last slot. For example, removing B
    ''' from [A, B, C] copies C into slot 1 and then shrinks the array to [A, C]. panel_actual is
    ''' clamped to the new last index, but no panel is brought to the front.
    ''' </summary>
    Private Sub Quitar_Panel(ByVal p As Panel)
        Dim indice As Integer = Array.IndexOf(Paneles, p)
        If indice > -1 Then
            Dim n_paneis As Integer = Paneles.Length
            For i As Integer = indice To n_paneis - 2
                Paneles(i) = Paneles(i + 1)
            Next
            ReDim Preserve Paneles(n_paneis - 2)
            progressCaracteristicas.PasosTotales = Paneles.Length
            If panel_actual > Paneles.Length - 1 Then panel_actual = Paneles.Length - 1
        End If
        Comprobar_lbl_siguiente_y_anterior()
    End Sub

    ''' <summary>
    ''' Saves the rich-text control to a file named after the form under "07 BD/Textos" in the
    ''' project folder, then saves the control values to the table named after the form plus
    ''' "_controis". It uses the same locations that Load reads from.
    ''' </summary>
    Private Sub grabar_datos()
        Dim lista_TXT(0) As controles.TextControl_01
        lista_TXT(0) = TextControl_011
        funciones.funciones.Gardar_TextControis(lista_TXT, _ruta_proxecto & IO.Path.DirectorySeparatorChar & "07 BD" & IO.Path.DirectorySeparatorChar & "Textos" & IO.Path.DirectorySeparatorChar & Me.Name)
        funciones.Clase_paneis_estaticos.Gardar_valores_na_taboa_dun_formulario(Me, _conexionP, Me.Name & "_controis")
        modificado = False
    End Sub

    ''' <summary>
    ''' Stores the status for this form and language, then raises Evento_estado with "memoria".
    ''' </summary>
    Private Sub grabar_estado(ByVal estado As Integer)
        funciones.funciones.grabar_estado(Id_Form, Me.idiomaToInt, estado, Me._conexionP)
        RaiseEvent Evento_estado("memoria")
    End Sub

    ' The status window shows while the step runs and closes when it ends, also on an error.
    Private Sub Executar_con_estado(ByVal tipo As controles.Form_Mensaxe_Estado.Tipo_mensaxe, ByVal estado As Integer)
        Dim estado_F As New controles.Form_Mensaxe_Estado(tipo)
        estado_F.Show()
        Try
            If estado > 0 Then grabar_datos()
            xerar_rtf()
            If estado > 0 Then grabar_estado(estado)
        Catch ex As Exception
        End Try
        estado_F.Close()
    End Sub

    Private Sub Grabando_datos()
        ' Saving records status 1; finishing with Btn_rematar records status 2.
        Executar_con_estado(controles.Form_Mensaxe_Estado.Tipo_mensaxe.A2_Grabando, 1)
    End Sub

    Private Sub Btn_rematar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_rematar.Click
        Executar_con_estado(controles.Form_Mensaxe_Estado.Tipo_mensaxe.A0_Finalizando, 2)
    End Sub

    Private form_visualizador As VisualizadorRTF.visualizadorRTF

    Private Sub Btn_visualizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_visualizar.Click
        ' Regenerates the RTF without saving or changing the status. Any viewer still open is
        ' closed, so only one stays open. The path is rebuilt from new lookups, not from the
        ' fichero and directorio fields, and ends in "_gen.rtf".
        Executar_con_estado(controles.Form_Mensaxe_Estado.Tipo_mensaxe.A1_Visualizando, 0)
        If Not form_visualizador Is Nothing Then form_visualizador.Close()
        form_visualizador = funciones.clase_xml.visualizar_rtf(Me, _ruta_proxecto & funciones.funciones.get_directorio_rtf(Id_Form, idiomaToInt, _conexionCAT, "documentos") & IO.Path.DirectorySeparatorChar & funciones.funciones.get_fichero_rtf(Id_Form, idiomaToInt, _conexionCAT, "documentos") & "_gen.rtf")
    End Sub

    ' Each answer, tick and box the user changes marks the window changed, so its close saves them, as the other
    ' sections' windows do.
    Private Sub asigna_eventos(ByVal coleccion_controles As Control.ControlCollection)
        ' Recurses into each child collection, so controls nested inside panels and group boxes
        ' also get the handler.
        For Each c As Control In coleccion_controles
            If TypeOf c Is RadioButton Then AddHandler CType(c, RadioButton).CheckedChanged, AddressOf evento_modificado
            If TypeOf c Is CheckBox Then AddHandler CType(c, CheckBox).CheckedChanged, AddressOf evento_modificado
            If TypeOf c Is TextBox Then AddHandler c.TextChanged, AddressOf evento_modificado
            asigna_eventos(c.Controls)
        Next
    End Sub

    Private Sub evento_modificado(ByVal sender As Object, ByVal e As EventArgs)
        modificado = True
    End Sub

    ''' <summary>
    ''' Saves on close only when something changed since the last load or save, and then always
    ''' records status 1.
    ''' </summary>
    Private Sub Form_Codigo_Tecnico_DB_HS_S4_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        If modificado Then
            grabar_datos()
            grabar_estado(1)
        End If
    End Sub

    Private Sub Lbl_cierra_form_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lbl_cierra_form.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' These links lead to sections 0, 1, 2, 3 and 5; all three P77_01 to P77_03 labels lead to
    ''' section 0.
    ''' </summary>
    Private Sub Lbl_P77_DB_HS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lbl_P77_01.Click, Lbl_P77_02.Click, Lbl_P77_03.Click
        RaiseEvent Evento_ir_a_seccion(0)
    End Sub

    Private Sub Lbl_P77_07_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lbl_P77_07.Click
        RaiseEvent Evento_ir_a_seccion(1)
    End Sub

    Private Sub Lbl_P77_08_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lbl_P77_08.Click
        RaiseEvent Evento_ir_a_seccion(2)
    End Sub

    Private Sub Lbl_P77_09_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lbl_P77_09.Click
        RaiseEvent Evento_ir_a_seccion(3)
    End Sub

    Private Sub Lbl_P77_11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lbl_P77_11.Click
        RaiseEvent Evento_ir_a_seccion(5)
    End Sub
#End Region
End Class
