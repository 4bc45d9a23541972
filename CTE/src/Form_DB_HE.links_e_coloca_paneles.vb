' Builds and drives a step-by-step wizard of panels for this form. coloca_paneles picks the panels
' that apply to the current radio and check choices, packs them into the shared paneles array and
' sets the progress control's step count to match. The next and previous links, clicks on the
' progress bar, section-title labels and card links all move the shared index panel_actual, show
' only that panel and then refresh the end-of-range links. Jumps to section starts read indexes
' that coloca_paneles stores in panel Tags, so it must run before any jump. The file also wires
' input controls to a change flag and opens embedded help resources in modal dialogs.
Imports CTE.modDeclaraciones
Imports CTE.AyudaContexto
Imports CTE.Departamento
Imports CTE.Flags
Imports CTE.Config

Partial Public Class Form_DB_HE
    Inherits formulario_resx.form_resx

    ''' <summary>
    ''' Every assignment, even one that repeats the current zone, reruns a fixed sequence of
    ''' recalculations that ends with comprueba_valores, so values that depend on the zone are
    ''' refreshed at once.
    ''' </summary>
    Public Property sZona_climatica() As String
        Get
            Return _zona_climatica
        End Get
        Set(ByVal Value As String)
            _zona_climatica = Value
            calcula_transmitancia_max()
            CargaValoresLimiteZonas()
            obtener_Umedia_inferior()
            obter_transmitancia_ocos()
            cargar_permeabilidad_aire()
            comprueba_valores()
        End Set
    End Property


    ''' <summary>
    ''' A plain store: unlike sZona_climatica, assigning it triggers no recalculation.
    ''' </summary>
    Public Property dTemperatura_interior() As Double
        Get
            Return _dTemperatura_interior
        End Get
        Set(ByVal Value As Double)
            _dTemperatura_interior = Value

        End Set
    End Property

    ''' <summary>
    ''' Moves forward one panel unless already on the last, then hides every panel and shows only
    ''' the new current one. The progress position is 1-based, so index 3 shows as step 4. The
    ''' progress and link refresh run even when the index did not change.
    ''' </summary>
    Private Sub WinLinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles link_siguiente.LinkClicked
        If panel_actual < paneles.Length - 1 Then
            panel_actual = panel_actual + 1
            For a As Integer = 0 To paneles.Length - 1
                paneles(a).Visible = False
            Next
            paneles(panel_actual).Visible = True
        End If
        progressCaracteristicas.PosicionActual = panel_actual + 1
        comprobar_lb_siguiente_y_anterior()
    End Sub

    ''' <summary>
    ''' Mirror of the next link: it stops at index 0 instead of the last index.
    ''' </summary>
    Private Sub WinLinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles link_anterior.LinkClicked
        If panel_actual > 0 Then
            panel_actual = panel_actual - 1
            For a As Integer = 0 To paneles.Length - 1
                paneles(a).Visible = False
            Next
            paneles(panel_actual).Visible = True
        End If
        progressCaracteristicas.PosicionActual = panel_actual + 1
        comprobar_lb_siguiente_y_anterior()
    End Sub

    ''' <summary>
    ''' Maps the click's X coordinate to a step by splitting the control's width into PasosTotales
    ''' equal slices. With width 400 and 10 steps each slice is 40 px, so a click at X=95 gives
    ''' Floor(95/40)=2, selects panel index 2 and shows step 3. sender is read late-bound for its
    ''' size.
    ''' </summary>
    Private Sub progressCaracteristicas_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles progressCaracteristicas.MouseDown
        Dim d_click As Double
        Dim dAncho_control As Double
        Dim cantidad_paneles As Integer

        dAncho_control = sender.size.width
        cantidad_paneles = progressCaracteristicas.PasosTotales
        d_click = Math.Floor(e.X / (dAncho_control / cantidad_paneles))
        ' A result outside 0 to PasosTotales-1 leaves panel_actual unchanged, but position and
        ' links are still refreshed.
        If d_click < progressCaracteristicas.PasosTotales And d_click >= 0 Then
            panel_actual = d_click
            For a As Integer = 0 To paneles.Length - 1
                paneles(a).Visible = False
            Next
            paneles(panel_actual).Visible = True
            paneles(panel_actual).BringToFront()
        End If
        progressCaracteristicas.PosicionActual = panel_actual + 1
        comprobar_lb_siguiente_y_anterior()
    End Sub

    ''' <summary>
    ''' These labels jump to the index that coloca_paneles stored in the section-title panel's Tag,
    ''' because that index shifts with the optional blocks placed before it.
    ''' </summary>
    Private Sub link_HE3(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label626.Click, Label263.Click, Label458.Click
        ir_a_panel(CInt(pnl_HE_Titulo_seccion3.Tag))
    End Sub

    ''' <summary>
    ''' The section 1 title is placed at index 1 in every layout, so no Tag lookup is needed.
    ''' </summary>
    Private Sub link_HE1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label90.Click, Label628.Click, Label269.Click, Label460.Click
        ir_a_panel(1)
    End Sub

    Private Sub link_HE4(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label219.Click, Label625.Click, Label262.Click
        ir_a_panel(CInt(pnl_HE_Titulo_seccion4.Tag))
    End Sub

    Private Sub link_HE5(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label206.Click, Label456.Click, Label233.Click
        ir_a_panel(CInt(pnl_HE_Titulo_seccion5.Tag))
    End Sub

    Private Sub Label80_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label95.Click, Label459.Click, Label301.Click
        ir_a_panel(CInt(pnl_HE_Titulo_seccion2.Tag))
    End Sub

    ''' <summary>
    ''' Shows panel id and syncs progress and links. The only guard is a non-zero step count, so id
    ''' must already be a valid index into paneles, as callers obtain from stored Tags or constants.
    ''' </summary>
    Private Sub ir_a_panel(ByVal id As Integer)
        If 0 < progressCaracteristicas.PasosTotales Then
            panel_actual = id
            For a As Integer = 0 To paneles.Length - 1
                paneles(a).Visible = False
            Next
            paneles(panel_actual).Visible = True
        End If
        progressCaracteristicas.PosicionActual = panel_actual + 1
        comprobar_lb_siguiente_y_anterior()
    End Sub

    ''' <summary>
    ''' With a single step both links are hidden, because position 1 is then both first and last.
    ''' </summary>
    Private Sub comprobar_lb_siguiente_y_anterior()
        If progressCaracteristicas.PosicionActual = progressCaracteristicas.PasosTotales Then
            link_siguiente.Visible = False
        Else
            link_siguiente.Visible = True
        End If
        If progressCaracteristicas.PosicionActual = 1 Then
            link_anterior.Visible = False
        Else
            link_anterior.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds paneles from the current options. The base f=14 gives 15 slots, because ReDim takes
    ''' the upper bound. c adds 9 for the low-load cards, or -4 when demand limitation is off; b
    ''' adds 9 for the high-load cards; g adds 8 for lighting panels; d adds 48, 49 or 9 for solar
    ''' contribution. Every later index is a fixed position plus these offsets.
    ''' </summary>
    Private Sub coloca_paneles()
        Dim b As Integer
        Dim c As Integer
        Dim d As Integer
        Dim f As Integer
        Dim g As Integer
        Dim h As Integer
        Dim i As Integer
        Dim contador As Integer
        b = 0
        c = 0
        f = 14
        g = 0
        d = 0
        h = 0
        If Not radio_aplicacion_limitacion_demanda_energetica_si.Checked Then
            h = 4
        End If
        If radio_aplicacion_limitacion_demanda_energetica_si.Checked And radio_comprobacion_simplificada.Checked And radio_comprobacion_simplificada_si.Checked Then
            If ck_espacio_habitable_baja_carga.Checked Then
                contador = 0
                c = 9
            End If
            If ck_espacio_habitable_alta_carga.Checked Then
                contador = 0
                b = 9
            End If

        End If
        Dim tipo_obra As Integer = obtener_tipo_obra()
        If radio_aplicacion_limitacion_eficiencia_iluminacion_si.Checked Then
            ' g stays 0 for the three listed work types, so lighting panels are added only for
            ' other types; the later Select on tipo_obra repeats the same test.
            Select Case tipo_obra
                Case esta_obra.nueva_const_o_reforma_sin_cambio_de_uso, esta_obra.ampliacion, esta_obra.reforma_cambio_uso
                    g = 0
                Case Else
                    g = 8
            End Select
        End If

        ' d counts the extra slots of section 4. The memorias option raises it to 49 and the user
        ' option replaces it with 9.
        If radio_contribucion_solar_minima_si.Checked Then
            d = 48
            If radio_DB_HE4_condiciones_componentes_memorias.Checked Then
                d = 49
            End If
            If radio_DB_HE4_condiciones_componentes_usuario.Checked Then
                d = 9
            End If
        End If

        ' A negative c removes four slots, panels 3 to 5 and Seccion1_21, which exist only when
        ' demand limitation applies. With everything else off, ReDim 10 gives 11 panels and
        ' Titulo_seccion2 lands at 5+0-4+2=3.
        If Not radio_aplicacion_limitacion_demanda_energetica_si.Checked Then
            c = 0
            c = c - 4
        End If

        ' Example: demand limitation on with the low-load simplified check, lighting on for
        ' another work type and solar with the user option gives 14+0+9+8+9=40, so 41 panels;
        ' Titulo_seccion2 lands at 16, Titulo_seccion4 at 28 and Titulo_seccion5 at 39.
        ReDim paneles(f + b + c + g + d)
        paneles(0) = Panel_00

        paneles(1) = pnl_HE_Titulo_seccion1
        paneles(2) = pnl_HE_Seccion1_1

        If radio_aplicacion_limitacion_demanda_energetica_si.Checked Then
            paneles(3) = pnl_HE_Seccion1_2
            paneles(4) = pnl_HE_Seccion1_3
            paneles(5) = pnl_HE_Seccion1_4

            If ck_espacio_habitable_baja_carga.Checked And radio_comprobacion_simplificada.Checked And radio_comprobacion_simplificada_si.Checked Then
                paneles(6) = pnl_HE_Seccion1_titulo_baja_carga
                paneles(7) = pnl_HE_Seccion1_5
                paneles(8) = pnl_HE_Seccion1_6
                paneles(9) = pnl_HE_Seccion1_7
                paneles(10) = pnl_HE_Seccion1_8
                paneles(11) = pnl_HE_Seccion1_9
                paneles(12) = pnl_HE_Seccion1_10
                paneles(13) = pnl_HE_Seccion1_11
                paneles(14) = pnl_HE_Seccion1_12

                ' These Tags record panel positions so link_fichas_alta and link_fichas_baja can
                ' jump straight to them.
                pnl_HE_Seccion1_titulo_baja_carga.Tag = 6
                pnl_HE_Seccion1_5.Tag = 7
                pnl_HE_Seccion1_11.Tag = 13
                pnl_HE_Seccion1_12.Tag = 14

            End If
            If ck_espacio_habitable_alta_carga.Checked And radio_comprobacion_simplificada.Checked And radio_comprobacion_simplificada_si.Checked Then
                ' The high-load block follows the low-load block: it fills 15 to 23 when c=9 and 6
                ' to 14 when c=0.
                paneles(c + 5 + 1) = pnl_HE_Seccion1_titulo_alta_carga
                paneles(c + 5 + 2) = pnl_HE_Seccion1_13
                paneles(c + 5 + 3) = pnl_HE_Seccion1_14
                paneles(c + 5 + 4) = pnl_HE_Seccion1_15
                paneles(c + 5 + 5) = pnl_HE_Seccion1_16
                paneles(c + 5 + 6) = pnl_HE_Seccion1_17
                paneles(c + 5 + 7) = pnl_HE_Seccion1_18
                paneles(c + 5 + 8) = pnl_HE_Seccion1_19
                paneles(c + 5 + 9) = pnl_HE_Seccion1_20
                pnl_HE_Seccion1_titulo_alta_carga.Tag = c + 5 + 1

                pnl_HE_Seccion1_13.Tag = c + 5 + 2

                pnl_HE_Seccion1_19.Tag = c + 5 + 8

                pnl_HE_Seccion1_20.Tag = c + 5 + 9
            End If
            ' The last section 1 panel sits right after both optional card blocks; with neither
            ' present it is index 6.
            paneles(5 + c + b + 1) = pnl_HE_Seccion1_21
        Else
            c = 0
            c = c - 4
        End If

        'Sección 2
        paneles(5 + b + c + 2) = pnl_HE_Titulo_seccion2
        pnl_HE_Titulo_seccion2.Tag = 5 + b + c + 2
        paneles(5 + b + c + 3) = pnl_HE_Seccion2_1

        paneles(5 + b + c + 4) = pnl_HE_Titulo_seccion3
        pnl_HE_Titulo_seccion3.Tag = 5 + b + c + 4

        paneles(5 + b + c + 5) = pnl_HE_Seccion3_1
        Select Case tipo_obra
            Case esta_obra.nueva_const_o_reforma_sin_cambio_de_uso, esta_obra.ampliacion, esta_obra.reforma_cambio_uso
            Case Else
                If radio_aplicacion_limitacion_eficiencia_iluminacion_si.Checked Then
                    ' The eight lighting panels fill the slots g reserved, straight after
                    ' Seccion3_1 at b+c+10, since c+b+g+3 equals c+b+11 when g=8.
                    paneles(c + b + g + 3) = pnl_HE_Seccion3_2
                    paneles(c + b + g + 4) = pnl_HE_Seccion3_3
                    paneles(c + b + g + 5) = pnl_HE_Seccion3_4
                    paneles(c + b + g + 6) = pnl_HE_Seccion3_5_1
                    paneles(c + b + g + 7) = pnl_HE_Seccion3_5_2
                    paneles(c + b + g + 8) = pnl_HE_Seccion3_5_3
                    paneles(c + b + g + 9) = pnl_HE_Seccion3_5_4
                    paneles(c + b + g + 10) = pnl_HE_Seccion3_6
                End If
        End Select

        pnl_HE_Titulo_seccion4.Tag = c + b + g + 11
        paneles(c + b + g + 11) = pnl_HE_Titulo_seccion4
        paneles(c + b + g + 12) = pnl_HE_Seccion4_1
        If radio_contribucion_solar_minima_si.Checked Then
            If radio_DB_HE4_condiciones_componentes_memorias.Checked Then
                ' i is the last index of section 4: c+b+g+12+d. With memorias, d=49, so the 46
                ' panels fill c+b+g+13 to c+b+g+58 and the three closing panels take the next
                ' three slots.
                i = c + b + g + 12 + d
                paneles(i - 48) = pnl_HE_Seccion4_2
                paneles(i - 47) = pnl_HE_Seccion4_3
                paneles(i - 46) = pnl_HE_Seccion4_4
                paneles(i - 45) = pnl_HE_Seccion4_opcion_condiciones_generales
                paneles(i - 44) = pnl_HE_Seccion4_5
                paneles(i - 43) = pnl_HE_Seccion4_6
                paneles(i - 42) = pnl_HE_Seccion4_7
                paneles(i - 41) = pnl_HE_Seccion4_8
                paneles(i - 40) = pnl_HE_Seccion4_9
                paneles(i - 39) = pnl_HE_Seccion4_10
                paneles(i - 38) = pnl_HE_Seccion4_11
                paneles(i - 37) = pnl_HE_Seccion4_12
                paneles(i - 36) = pnl_HE_Seccion4_13
                paneles(i - 35) = pnl_HE_Seccion4_14
                paneles(i - 34) = pnl_HE_Seccion4_15
                paneles(i - 33) = pnl_HE_Seccion4_16
                paneles(i - 32) = pnl_HE_Seccion4_17
                paneles(i - 31) = pnl_HE_Seccion4_18
                paneles(i - 30) = pnl_HE_Seccion4_19
                paneles(i - 29) = pnl_HE_Seccion4_20
                paneles(i - 28) = pnl_HE_Seccion4_21
                paneles(i - 27) = pnl_HE_Seccion4_22
                paneles(i - 26) = pnl_HE_Seccion4_23
                paneles(i - 25) = pnl_HE_Seccion4_24
                paneles(i - 24) = pnl_HE_Seccion4_25
                paneles(i - 23) = pnl_HE_Seccion4_26
                paneles(i - 22) = pnl_HE_Seccion4_27
                paneles(i - 21) = pnl_HE_Seccion4_28
                paneles(i - 20) = pnl_HE_Seccion4_29
                paneles(i - 19) = pnl_HE_Seccion4_30
                paneles(i - 18) = pnl_HE_Seccion4_31
                paneles(i - 17) = pnl_HE_Seccion4_32
                paneles(i - 16) = pnl_HE_Seccion4_33
                paneles(i - 15) = pnl_HE_Seccion4_34
                paneles(i - 14) = pnl_HE_Seccion4_35
                paneles(i - 13) = pnl_HE_Seccion4_36
                paneles(i - 12) = pnl_HE_Seccion4_37
                paneles(i - 11) = pnl_HE_Seccion4_38
                paneles(i - 10) = pnl_HE_Seccion4_39
                paneles(i - 9) = pnl_HE_Seccion4_40
                paneles(i - 8) = pnl_HE_Seccion4_41
                paneles(i - 7) = pnl_HE_Seccion4_42
                paneles(i - 6) = pnl_HE_Seccion4_43
                paneles(i - 5) = pnl_HE_Seccion4_44
                paneles(i - 4) = pnl_HE_Seccion4_45
                paneles(i - 3) = pnl_HE_Seccion4_46
            End If

            If radio_DB_HE4_condiciones_componentes_usuario.Checked Then
                ' With the user option d=9, so six panels fill c+b+g+13 to c+b+g+18 and the
                ' closing panels take c+b+g+19 to c+b+g+21.
                i = c + b + g + 12 + d
                paneles(i - 8) = pnl_HE_Seccion4_2
                paneles(i - 7) = pnl_HE_Seccion4_3
                paneles(i - 6) = pnl_HE_Seccion4_4

                paneles(i - 5) = pnl_HE_Seccion4_opcion_condiciones_generales
                paneles(i - 4) = Panel_he4_condicones_generales
                paneles(i - 3) = Panel_he4_componentes_instalacion
            End If
            ' The three closing panels are shared by both options and always occupy the last three
            ' slots of section 4.
            paneles(i - 2) = pnl_HE_Seccion4_final1
            paneles(i - 1) = pnl_HE_Seccion4_final2
            paneles(i) = pnl_HE_Seccion4_final3
        End If
        ' Section 5 follows section 4's d extra slots, so Seccion5_1 at c+b+g+d+14 is the last
        ' element, matching the ReDim size f+b+c+g+d with f=14.
        pnl_HE_Titulo_seccion5.Tag = c + b + g + d + 13
        paneles(c + b + g + d + 13) = pnl_HE_Titulo_seccion5
        paneles(c + b + g + d + 14) = pnl_HE_Seccion5_1

        ' All panels share the same location, so only visibility decides which one is seen.
        For a As Integer = 0 To paneles.Length - 1
            paneles(a).Top = 32
            paneles(a).Left = 20
        Next
        ' panel_actual is not reset here, so the links are refreshed against the progress position
        ' as it stands.
        progressCaracteristicas.PasosTotales = paneles.Length
        comprobar_lb_siguiente_y_anterior()
    End Sub

    ''' <summary>
    ''' Maps the clicked link's Tag to the index stored in the target panel's Tag: 0 to 3 for
    ''' low-load panels, tried first when that box is checked, then 5 to 7 for high-load panels. An
    ''' unassigned Tag converts to 0, so the id &gt; 0 check skips panels absent from this layout.
    ''' </summary>
    Private Sub link_fichas_alta(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim id As Integer = 0
        If ck_espacio_habitable_baja_carga.Checked Then

            Select Case sender.tag
                Case 0
                    id = CInt(pnl_HE_Seccion1_titulo_baja_carga.Tag)
                Case 1
                    id = CInt(pnl_HE_Seccion1_5.Tag)
                Case 2
                    id = CInt(pnl_HE_Seccion1_11.Tag)
                Case 3
                    id = CInt(pnl_HE_Seccion1_12.Tag)
            End Select
            If id > 0 Then
                ir_a_panel(id)
                Exit Sub
            End If
        End If


        Select Case sender.tag
            Case 5
                id = CInt(pnl_HE_Seccion1_13.Tag)
            Case 6
                id = CInt(pnl_HE_Seccion1_19.Tag)
            Case 7
                id = CInt(pnl_HE_Seccion1_20.Tag)
        End Select
        If id > 0 Then
            ir_a_panel(id)
        End If

    End Sub

    ''' <summary>
    ''' Same mapping with priority reversed: high-load Tags 4 to 7 are tried first when that box is
    ''' checked, then low-load Tags 1 to 3. Tag 0 gives no jump here.
    ''' </summary>
    Private Sub link_fichas_baja(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim id As Integer = 0
        If ck_espacio_habitable_alta_carga.Checked Then
            Select Case sender.tag
                Case 4
                    id = CInt(pnl_HE_Seccion1_titulo_alta_carga.Tag)
                Case 5
                    id = CInt(pnl_HE_Seccion1_13.Tag)
                Case 6
                    id = CInt(pnl_HE_Seccion1_19.Tag)
                Case 7
                    id = CInt(pnl_HE_Seccion1_20.Tag)
            End Select
            If id > 0 Then
                ir_a_panel(id)
                Exit Sub
            End If
        End If

        Select Case sender.tag
            Case 1
                id = CInt(pnl_HE_Seccion1_5.Tag)

            Case 2
                id = CInt(pnl_HE_Seccion1_11.Tag)

            Case 3
                id = CInt(pnl_HE_Seccion1_12.Tag)
        End Select


        If id > 0 Then
            ir_a_panel(id)
        End If

    End Sub

    ''' <summary>
    ''' Loads the embedded resource named sArquivo through the language utilities. It shows it as a
    ''' bitmap in the image form when e_Imaxe is set, otherwise as RTF, with sTexto_imaxe as the
    ''' heading in both. Both dialogs are modal, so Dispose runs only after the user closes them.
    ''' </summary>
    Private Sub mostrar_info_DB_HE(ByVal sArquivo As String, Optional ByVal e_Imaxe As Boolean = False, Optional ByVal sTexto_imaxe As String = "")
        If e_Imaxe Then
            Dim oFormularioInfo As New controles.Form_mostrar_imaxe
            Dim imaxe As New Bitmap(Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(sArquivo))
            oFormularioInfo.Imaxe = imaxe
            oFormularioInfo.TituloFormulario = ""
            oFormularioInfo.TituloImaxe = sTexto_imaxe
            oFormularioInfo.ShowDialog()
            oFormularioInfo.Dispose()
            imaxe.Dispose()
        Else
            Dim oFormularioInfoRtf As New controles.Form_Informacion_Rtf(controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
            oFormularioInfoRtf.Cargar_rtf(Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(sArquivo), RichTextBoxStreamType.RichText)
            oFormularioInfoRtf.StartPosition = FormStartPosition.CenterScreen
            oFormularioInfoRtf.pe_de_paxina = ""

            oFormularioInfoRtf.Titulo = sTexto_imaxe
            oFormularioInfoRtf.titulo_formulario = ""
            oFormularioInfoRtf.ShowDialog()
            oFormularioInfoRtf.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Recursively walks the controls, matching each by its lower-cased full type name. Group boxes
    ''' and panels are descended into, except the twelve characteristics panels, whose empty Case
    ''' branches leave them and their children without handlers. Text boxes, radio buttons and check
    ''' boxes get cambia_algo. Calling this twice on one panel attaches the handlers twice.
    ''' </summary>
    Private Sub eventos_paneles(ByVal panel)
        For Each ctrl As Control In panel.Controls
            Dim sTipo As String
            sTipo = LCase(ctrl.GetType().ToString)
            If sTipo = "gui.forms.wingroupbox" Or sTipo = "system.windows.forms.groupbox" Or sTipo = "controles.groupb" Then
                eventos_paneles(ctrl)
            ElseIf sTipo = "System.Windows.Forms.Panel" Or sTipo = "system.windows.forms.panel" Or sTipo = "controles.transpanel" Then
                Select Case ctrl.Name
                    Case TPanel_Caracteristicas1.Name, TPanel_Caracteristicas2.Name, TPanel_Caracteristicas3.Name, TPanel_Caracteristicas4.Name, TPanel_Caracteristicas5.Name, TPanel_Caracteristicas6.Name
                    Case TPanel_Caracteristicas1_AltaCarga.Name, TPanel_Caracteristicas2_AltaCarga.Name, TPanel_Caracteristicas3_AltaCarga.Name, TPanel_Caracteristicas4_AltaCarga.Name, TPanel_Caracteristicas5_AltaCarga.Name, TPanel_Caracteristicas6_AltaCarga.Name
                    Case Else
                        eventos_paneles(ctrl)
                End Select

            ElseIf sTipo = "system.windows.forms.textbox" Or sTipo = "system.windows.forms.richtextbox" Or sTipo = "controles.textbox_num" Then
                AddHandler ctrl.TextChanged, AddressOf cambia_algo
            ElseIf sTipo = "system.windows.forms.radiobutton" Or sTipo = "controles.control_radio_flat" Then
                ' This assignment requires a controles.control_radio_flat to be a RadioButton at
                ' run time.
                Dim oRadioButton As RadioButton = ctrl
                AddHandler oRadioButton.CheckedChanged, AddressOf cambia_algo
            ElseIf sTipo = "system.windows.forms.checkbox" Then
                Dim oCheckButton As CheckBox = ctrl
                AddHandler oCheckButton.CheckedChanged, AddressOf cambia_algo
            End If
        Next
    End Sub

    ''' <summary>
    ''' Any edit to a wired control sets bool_cambio to True and modificado to False.
    ''' </summary>
    Private Sub cambia_algo(ByVal sender As System.Object, ByVal e As System.EventArgs)
        bool_cambio = True
        modificado = False
    End Sub


End Class
