' Event handling for one part of a multi-panel form. Four selection lists each set a coefficient
' (_C2 to _C5), and every change recomputes Na, shows it in the P36 and P35 fields, and calls
' Comparar_Ne_con_Na. Other handlers open information pages from link labels, show or hide a
' detail panel, and jump between panels through Ir_ao_panel. Ir_ao_panel relies on the shared
' paneles array and on progressCaracteristicas.PasosTotales, which the P01 radio buttons change.
' The save, finish and preview routines put a status window in the shared field F, run their steps
' inside a Try, and then close F.
Imports forms_comunes.operaciones_estandar
Imports forms_comunes.janelas
Imports Acceso_datos.Acceso_a_datos
Imports funciones
Imports formulario_resx.formularios
Imports forms_comunes.manexo_enderezos
Imports forms_comunes.proxectos
Partial Public Class Form_Codigo_Tecnico_DB_SU
    Inherits formulario_resx.form_resx

#Region "Declaracion de Variables "

#End Region

#Region "Funcions comprobación"

    ''' <summary>
    ''' _C2 comes from a 3x3 table: roof type (_tipo_cuberta) picks the row and structure type
    ''' (_tipo_estructura) picks the column. For example, roof 1 with structure 2 gives 2.5, and
    ''' roof 2 with structure 0 gives 2. If the other index has no matching case, _C2 keeps its
    ''' previous value.
    ''' </summary>
    Private Sub Ccf_P36_01_cuberta_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Ccf_P36_01_cuberta.SelectedIndexChanged
        ' SelectedIndex is -1 when nothing is selected, so the stored fields and Na stay
        ' unchanged.
        If Ccf_P36_01_cuberta.SelectedIndex > -1 Then
            _tipo_cuberta = Ccf_P36_01_cuberta.SelectedIndex

            Select Case _tipo_cuberta
                Case 0
                    Select Case _tipo_estructura
                        Case 0
                            _C2 = 0.5
                        Case 1
                            _C2 = 1
                        Case 2
                            _C2 = 2
                    End Select
                Case 1
                    Select Case _tipo_estructura
                        Case 0
                            _C2 = 1
                        Case 1
                            _C2 = 1
                        Case 2
                            _C2 = 2.5
                    End Select
                Case 2
                    Select Case _tipo_estructura
                        Case 0
                            _C2 = 2
                        Case 1
                            _C2 = 2.5
                        Case 2
                            _C2 = 3
                    End Select
            End Select
            Txt_P36_01_C2.Text = _C2
            ' Na depends on all four coefficients, so it is recomputed after any one of them
            ' changes.
            Calcular_Na()
        End If
    End Sub

    ''' <summary>
    ''' Uses the same table as the roof handler, so _C2 is the same whichever of the two lists
    ''' changed last. A change to the table must be made in both places.
    ''' </summary>
    Private Sub Ccf_P36_02_estructura_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Ccf_P36_02_estructura.SelectedIndexChanged
        If Ccf_P36_02_estructura.SelectedIndex > -1 Then
            _tipo_estructura = Ccf_P36_02_estructura.SelectedIndex

            Select Case _tipo_cuberta
                Case 0
                    Select Case _tipo_estructura
                        Case 0
                            _C2 = 0.5
                        Case 1
                            _C2 = 1
                        Case 2
                            _C2 = 2
                    End Select
                Case 1
                    Select Case _tipo_estructura
                        Case 0
                            _C2 = 1
                        Case 1
                            _C2 = 1
                        Case 2
                            _C2 = 2.5
                    End Select
                Case 2
                    Select Case _tipo_estructura
                        Case 0
                            _C2 = 2
                        Case 1
                            _C2 = 2.5
                        Case 2
                            _C2 = 3
                    End Select
            End Select
            Txt_P36_01_C2.Text = _C2
            Calcular_Na()
        End If
    End Sub

    ''' <summary>
    ''' _C3 is 3 for index 0 and 1 for index 1. Any other index leaves _C3 unchanged.
    ''' </summary>
    Private Sub Ccf_P36_03_contido_edificio_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Ccf_P36_03_contido_edificio.SelectedIndexChanged
        If Ccf_P36_03_contido_edificio.SelectedIndex > -1 Then
            _contido_do_edificio = Ccf_P36_03_contido_edificio.SelectedIndex

            Select Case _contido_do_edificio
                Case 0
                    _C3 = 3
                Case 1
                    _C3 = 1
            End Select
            Txt_P36_01_C3.Text = _C3
            Calcular_Na()
        End If
    End Sub

    ''' <summary>
    ''' _C4 is 0.5 for index 0, 3 for index 1 and 1 for index 2.
    ''' </summary>
    Private Sub Ccf_P36_04_uso_edificio_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Ccf_P36_04_uso_edificio.SelectedIndexChanged
        If Ccf_P36_04_uso_edificio.SelectedIndex > -1 Then
            _uso_do_edificio = Ccf_P36_04_uso_edificio.SelectedIndex

            Select Case _uso_do_edificio
                Case 0
                    _C4 = 0.5
                Case 1
                    _C4 = 3
                Case 2
                    _C4 = 1
            End Select
            Txt_P36_01_C4.Text = _C4
            Calcular_Na()
        End If
    End Sub

    ''' <summary>
    ''' _C5 is 5 for index 0 and 1 for index 1.
    ''' </summary>
    Private Sub Ccf_P36_05_actividades_no_edificio_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Ccf_P36_05_actividades_no_edificio.SelectedIndexChanged
        If Ccf_P36_05_actividades_no_edificio.SelectedIndex > -1 Then
            _actividade_do_edificio = Ccf_P36_05_actividades_no_edificio.SelectedIndex

            Select Case _actividade_do_edificio
                Case 0
                    _C5 = 5
                Case 1
                    _C5 = 1
            End Select
            Txt_P36_01_C5.Text = _C5
            Calcular_Na()
        End If
    End Sub

    ''' <summary>
    ''' Computes Na as 5.5 divided by the product of the four coefficients times 1000. With all
    ''' coefficients at 1, Na is 0.0055. With C2=0.5, C3=3, C4=0.5 and C5=5, the product is 3.75, so
    ''' Na = 5.5/3750 ≈ 0.0014667, shown as "0.0015".
    ''' </summary>
    Private Sub Calcular_Na()
        _Na = 5.5 / (_C2 * _C3 * _C4 * _C5 * 1000)
        ' Both displays use four decimals, and the P35 label wraps the value as "Na (…)".
        Txt_P36_01_Na.Text = Format(_Na, "#0.0000")
        Txt_P35_Na_02.Text = "Na (" & Format(_Na, "#0.0000") & ")"
        ' Runs after Na is updated, so the comparison always sees the current value.
        Comparar_Ne_con_Na()
    End Sub
    ''' <summary>
    ''' Maps E to a level: below 0.8 gives 4, 0.8 up to 0.95 gives 3, 0.95 up to 0.98 gives 2, and
    ''' 0.98 or more gives 1. For example, E=0.9 gives 3. A negative E matches no branch and returns
    ''' the initial value 1.
    ''' </summary>
    Private Function Obtener_nivel_de_proteccion(E As Double) As Integer
        Dim NC As Integer = 1
        If E >= 0.0 And E < 0.8 Then
            NC = 4
        ElseIf E >= 0.8 And E < 0.95 Then
            NC = 3
        ElseIf E >= 0.95 And E < 0.98 Then
            NC = 2
        ElseIf E >= 0.98 Then
            NC = 1
        End If
        Return NC
    End Function
#End Region

#Region "Ligazóns a seccións do DBHE"

    ''' <summary>
    ''' Each link passes two resource keys to Mostrar_informacion: one for the content and one for
    ''' the title.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles Lkl_P35_03.LinkClicked
        Mostrar_informacion("DB_SU_seccion_8_taboa_2_1", "", "Titulo_DB_SU_seccion_8_taboa_2_1", "")
    End Sub

    Private Sub Lkl_P37_01_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles Lkl_P37_01.LinkClicked
        Mostrar_informacion("DB_SU_Info_P37_01", "", "Titulo_DB_SU_Info_P37_01", "")
    End Sub

    Private Sub Lkl_P37_02_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles Lkl_P37_02.LinkClicked
        Mostrar_informacion("DB_SU_Info_P37_02", "", "Titulo_DB_SU_Info_P37_02", "")
    End Sub

    Private Sub Lkl_P37_03_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles Lkl_P37_03.LinkClicked
        Mostrar_informacion("DB_SU_Info_P37_03", "", "Titulo_DB_SU_Info_P37_03", "")
    End Sub

    Private Sub Lkl_P37_04_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles Lkl_P37_04.LinkClicked
        Mostrar_informacion("DB_SU_Anexo_SU_A", "", "DB_SU_Anexo_A_terminologia", "")
    End Sub

    ''' <summary>
    ''' CheckedChanged also fires when a radio button is unchecked, so the panel is shown only when
    ''' Si becomes checked. The matching No handler hides it.
    ''' </summary>
    Private Sub Radio_P37_02_Si_CheckedChanged(sender As Object, e As EventArgs) Handles Radio_P37_02_Si.CheckedChanged
        If Radio_P37_02_Si.Checked Then
            TPanel_P37_01.mostrar_des()
            TPanel_P37_01.Visible = True
        End If

    End Sub

    Private Sub Radio_P37_02_No_CheckedChanged(sender As Object, e As EventArgs) Handles Radio_P37_02_No.CheckedChanged
        If Radio_P37_02_No.Checked Then
            TPanel_P37_01.ocultar_des()
            TPanel_P37_01.Visible = False
        End If
    End Sub

#End Region

#Region "Funcions comuns"
    ''' <summary>
    ''' Searches the first PasosTotales entries of paneles for a panel with this name; if several
    ''' match, the last one wins. On a match, that panel becomes current, visible and frontmost, and
    ''' the progress bar and next/previous controls are updated. When nothing matches, nothing
    ''' changes. For example, after Radio_P01_No sets PasosTotales to 2, only paneles(0) and
    ''' paneles(1) are searched.
    ''' </summary>
    Public Sub Ir_ao_panel(ByVal nome_panel As String)
        Dim lonxitude As Integer = progressCaracteristicas.PasosTotales
        Dim pos_panel As Integer = -1

        If Not paneles Is Nothing Then
            ' If PasosTotales is larger than the array, no search is made, so the loop never
            ' indexes past paneles.
            If lonxitude <= paneles.Length Then
                For i As Integer = 0 To lonxitude - 1
                    If Not paneles(i) Is Nothing Then
                        If paneles(i).Name = nome_panel Then
                            pos_panel = i
                        End If
                    End If
                Next
                If pos_panel > -1 Then
                    panel_actual = pos_panel
                    paneles(panel_actual).Visible = True
                    paneles(panel_actual).BringToFront()
                    ' The progress position is 1-based, so panel index 3 gives position 4.
                    progressCaracteristicas.PosicionActual = panel_actual + 1
                    comprobar_lb_siguiente_y_anterior()
                End If
            End If
        End If


    End Sub
#End Region

#Region "Barra de navegacion aux"
    ''' <summary>
    ''' Three labels share each section handler, one per navigation bar.
    ''' </summary>
    Private Sub Ir_a_seccion_1_Click(sender As Object, e As EventArgs) Handles Label304.Click, Label317.Click, Label330.Click
        Ir_ao_panel(Panel_Titulo_seccion_01.Name)

    End Sub

    Private Sub Ir_a_seccion_2_Click(sender As Object, e As EventArgs) Handles Label303.Click, Label316.Click, Label329.Click
        Ir_ao_panel(Panel_Titulo_seccion_02.Name)

    End Sub

    Private Sub Ir_a_seccion_3_Click(sender As Object, e As EventArgs) Handles Label302.Click, Label315.Click, Label328.Click
        Ir_ao_panel(Panel_Titulo_seccion_03.Name)
    End Sub

    Private Sub Ir_a_seccion_4_Click(sender As Object, e As EventArgs) Handles Label301.Click, Label314.Click, Label327.Click
        Ir_ao_panel(Panel_Titulo_seccion_04.Name)
    End Sub

    ''' <summary>
    ''' Section 5 has no panel to open. A message is shown instead, and the current panel stays as
    ''' it is.
    ''' </summary>
    Private Sub Ir_a_seccion_5_Click(sender As Object, e As EventArgs) Handles Label300.Click, Label313.Click, Label326.Click
        mostrar_mensaje("En la Sección 5 ""Seguridad frente al riesgo causado por situaciones " &
                           "con alta ocupación"" se genera a partir del tipo de vivienda " &
                           "escogido, por lo que no se precisa la introducción de ningún " &
                           "dato por parte del usuario", MsgBoxStyle.Information)
    End Sub

    Private Sub Ir_a_seccion_6_Click(sender As Object, e As EventArgs) Handles Label299.Click, Label312.Click, Label325.Click
        Ir_ao_panel(Panel_Titulo_seccion_06.Name)
    End Sub

    Private Sub Ir_a_seccion_7_Click(sender As Object, e As EventArgs) Handles Label298.Click, Label311.Click, Label324.Click
        Ir_ao_panel(Panel_Titulo_seccion_07.Name)
    End Sub

    Private Sub Ir_a_seccion_8_Click(sender As Object, e As EventArgs) Handles Label297.Click, Label310.Click, Label323.Click
        Ir_ao_panel(Panel_Titulo_seccion_08.Name)
    End Sub

    ''' <summary>
    ''' Loads both tooltip texts once for the current language and then gives the same text to each
    ''' information control. A new information control needs its own line here.
    ''' </summary>
    Private Sub Cargar_mensages_tooltip()
        Dim mensaxe_tooltip As String = Idiomas.IdiomasUtilidades.cargar_mensaxe("texto_tooltip_control_informacion", idiomaToInt())
        Dim mensaxe_tooltip_ir_a As String = Idiomas.IdiomasUtilidades.cargar_mensaxe("texto_tooltip_control_ir_a", idiomaToInt())
        'Control_informacion
        Cinformacion_P01_02._txt_tooltip = mensaxe_tooltip
        CInformacion_P04_01._txt_tooltip = mensaxe_tooltip
        CInformacion_P04_02._txt_tooltip = mensaxe_tooltip
        CInformacion_P05_01._txt_tooltip = mensaxe_tooltip
        Cinformacion_P05_02._txt_tooltip = mensaxe_tooltip
        CInformacion_P05_03._txt_tooltip = mensaxe_tooltip
        CInformacion_P05_04._txt_tooltip = mensaxe_tooltip
        CInformacion_P06_01._txt_tooltip = mensaxe_tooltip
        CInformacion_P06_02._txt_tooltip = mensaxe_tooltip
        CInformacion_P07_01._txt_tooltip = mensaxe_tooltip
        CInformacion_P07_02_A._txt_tooltip = mensaxe_tooltip
        CInformacion_P07_02_B._txt_tooltip = mensaxe_tooltip
        CInformacion_P07_03._txt_tooltip = mensaxe_tooltip
        CInformacion_P07_04._txt_tooltip = mensaxe_tooltip
        CInformacion_P08_01._txt_tooltip = mensaxe_tooltip
        CInformacion_P09_01._txt_tooltip = mensaxe_tooltip
        CInformacion_P16_01._txt_tooltip = mensaxe_tooltip
        CInformacion_P16_02._txt_tooltip = mensaxe_tooltip
        CInformacion_P17_01._txt_tooltip = mensaxe_tooltip
        CInformacion_P18_01._txt_tooltip = mensaxe_tooltip
        CInformacion_P19_01._txt_tooltip = mensaxe_tooltip
        CInformacion_P20_01._txt_tooltip = mensaxe_tooltip
        CInformacion_P20_02._txt_tooltip = mensaxe_tooltip
        CInformacion_P22_01._txt_tooltip = mensaxe_tooltip
        CInformacion_P24_01._txt_tooltip = mensaxe_tooltip
        CInformacion_P24_02._txt_tooltip = mensaxe_tooltip
        CInformacion_P25_01._txt_tooltip = mensaxe_tooltip
        CInformacion_P25_02._txt_tooltip = mensaxe_tooltip
        CInformacion_P27_01._txt_tooltip = mensaxe_tooltip
        CInformacion_P28_01._txt_tooltip = mensaxe_tooltip
        CInformacion_P30_01._txt_tooltip = mensaxe_tooltip
        CInformacion_P33_01._txt_tooltip = mensaxe_tooltip
        CInformacion_P34_01._txt_tooltip = mensaxe_tooltip

        'Control_ir_a
        Control_ir_a_01._txt_tooltip = mensaxe_tooltip_ir_a
    End Sub
    ''' <summary>
    ''' Selecting Si restores the step count to the full panel array. Selecting No limits it to 2
    ''' steps. Both refresh the next/previous controls.
    ''' </summary>
    Private Sub Radio_P01_Si_CheckedChanged(sender As Object, e As EventArgs) Handles Radio_P01_Si.CheckedChanged
        If Not paneles Is Nothing Then
            progressCaracteristicas.PasosTotales = paneles.Length
            comprobar_lb_siguiente_y_anterior()
        End If

    End Sub

    Private Sub Radio_P01_No_CheckedChanged(sender As Object, e As EventArgs) Handles Radio_P01_No.CheckedChanged
        progressCaracteristicas.PasosTotales = 2
        comprobar_lb_siguiente_y_anterior()
    End Sub

#End Region

#Region "Funcions Codigo_Tecnico_DB_SU_Form xerar RTF"
    'Subs que lanzan o formulario de progreso e despois xera o RTF,  
    ' The status window shows while the step runs; the step closes it.
    Private Sub Grabando_datos()
        ' F holds the status window for the running step, and Sub_Grabando_datos closes it when
        ' done.
        F = New controles.Form_Mensaxe_Estado(controles.Form_Mensaxe_Estado.Tipo_mensaxe.A2_Grabando)
        F.Show()
        Sub_Grabando_datos()
    End Sub

    Private Sub Rematando_datos()
        ' Same pattern as Grabando_datos, but the final step records the finished state.
        F = New controles.Form_Mensaxe_Estado(controles.Form_Mensaxe_Estado.Tipo_mensaxe.A0_Finalizando)
        F.Show()
        Sub_Rematando_datos()
    End Sub

    ''' <summary>
    ''' Builds the RTF first, then opens the generated file. Its path is the project path, then the
    ''' RTF directory, then a separator, then the RTF file name with "_gen.rtf" added.
    ''' </summary>
    Private Sub btn_Visualizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Visualizar.Click
        F = New controles.Form_Mensaxe_Estado(controles.Form_Mensaxe_Estado.Tipo_mensaxe.A1_Visualizando)
        F.Show()
        Sub_Xerando_datos()
        ' Closes any earlier viewer so that only one preview is open.
        If Not form_visualizadorRTF Is Nothing Then form_visualizadorRTF.Close()
        form_visualizadorRTF = funciones.clase_xml.visualizar_rtf(Me, _ruta_proxecto & funciones.funciones.get_directorio_rtf(Id_Form, idiomaToInt, _conexionCat, "documentos") & IO.Path.DirectorySeparatorChar & funciones.funciones.get_fichero_rtf(Id_Form, idiomaToInt, _conexionCat, "documentos") & "_gen.rtf")
    End Sub

    ''' <summary>
    ''' Data and state are saved on closing only when modificado is set. No RTF is built here.
    ''' </summary>
    Private Sub Form_Codigo_Tecnico_DB_SU_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        If modificado Then
            grabar_datos()
            grabar_estado()
        End If
    End Sub

    Private Sub Sub_Xerando_datos()
        ' A failure while building the RTF is shown to the user. The progress window below is
        ' still closed.
        Try
            xerar_rtf()
        Catch ex As Exception
            mostrar_mensaje(ex.Message, MsgBoxStyle.Critical)
        End Try
        If Not F Is Nothing Then
            F.Close()
        End If
    End Sub

    ''' <summary>
    ''' The steps run in this order: data is saved before the RTF is built, and the state is saved
    ''' last. An exception in any step skips the steps after it and is shown to the user.
    ''' </summary>
    Private Sub Sub_Grabando_datos()
        Try
            grabar_datos()
            xerar_rtf()
            grabar_estado()
        Catch ex As Exception
            mostrar_mensaje(ex.Message, MsgBoxStyle.Critical)
        End Try
        If Not F Is Nothing Then
            F.Close()
        End If
    End Sub

    ''' <summary>
    ''' Same order as Sub_Grabando_datos, but the last step is grabar_estado_finalizar. An exception
    ''' skips the remaining steps, and F is closed either way.
    ''' </summary>
    Private Sub Sub_Rematando_datos()
        Try
            grabar_datos()
            xerar_rtf()
            grabar_estado_finalizar()
        Catch ex As Exception
            mostrar_mensaje(ex.Message, MsgBoxStyle.Critical)
        End Try

        If Not F Is Nothing Then
            F.Close()
        End If
    End Sub


#End Region

    ''' <summary>
    ''' Delegate signature for handlers that receive a menu name as a string.
    ''' </summary>
    Public Delegate Sub evento_estadoEventHandler(ByVal menu As String)

End Class
