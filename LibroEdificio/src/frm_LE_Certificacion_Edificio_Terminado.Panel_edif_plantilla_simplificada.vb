' Lays out the building option panels, keeps the option check boxes exclusive, and grades a
' building from five numeric text boxes. Radio buttons insert or remove the simplified and complex
' section panels through Poner_Panel and Quitar_Panel, and xml_Panel00 turns the same radio state
' into localized XML elements. The combo boxes set Tipo_edif, Num_tabla and Compacidad, and each
' change reloads the table through cargaValoresTablaLE. Tipo_edif also picks which grade
' thresholds compruebaCalificacion uses. Option Strict Off is needed for the late-bound
' sender.Checked and sender.name calls and the numeric-to-text label assignments below.
Option Strict Off
Option Explicit On

Imports funciones
Imports funciones.funciones
Imports Idiomas.IdiomasUtilidades


Partial Public Class frm_LE_Certificacion_Edificio_Terminado
    Inherits formulario_resx.form_resx

#Region "Panel de edificio"

    ''' <summary>
    ''' Stacks the labels of one option panel under its title, then sizes and places the combos
    ''' panel after the last visible option panel. numeroOpciones decides how many option panels are
    ''' shown; values other than 1, 2 or 3 leave visibility and the combos position unchanged.
    ''' </summary>
    Private Sub ColocaLabelsPAnel_edif(ByVal oPanel As Panel, ByVal numeroOpciones As Integer)

        oPanel.Visible = True
        Dim n_labels_visibles As Integer = 0
        Dim topLabel_Ini As Integer
        Dim lb As Integer, topLabel As Integer

        ' Only the three option panel names are handled; any other panel is made visible but gets
        ' no label layout.
        Select Case ((LCase(oPanel.Name)))
            Case "panel1_opcion1_edif"

                ' Label 0 sits directly below the title. Example: title Top 20 and Height 30 put
                ' label 0 at 50.
                topLabel_Ini = ((lb_Panel1_opcion1_titulo_edif.Top + lb_Panel1_opcion1_titulo_edif.Height))
                lbPanel4(0).Top = topLabel_Ini
                For lb = 1 To lbPanel4.Length - 1
                    If lbPanel4(lb).Text <> "" Then
                        ' Each shown label goes at the previous position plus the height of the
                        ' preceding array element minus one, so borders overlap by a pixel. The
                        ' step uses that element's height even when it is hidden. Example: label 0
                        ' at 50 with Height 18 puts label 1 at 67.
                        topLabel_Ini = topLabel_Ini + (lbPanel4(lb - 1).Height - 1)
                        n_labels_visibles = n_labels_visibles + 1
                        ' Labels 10 and 13 get one extra pixel, so their border does not overlap
                        ' the row above.
                        Select Case lb
                            Case 10, 13
                                topLabel_Ini = topLabel_Ini + 1
                        End Select
                        lbPanel4(lb).Top = topLabel_Ini
                        lbPanel4(lb).Visible = True
                    Else
                        lbPanel4(lb).Visible = False
                    End If
                Next

                ' The count covers only non-empty labels from index 1 up. Exactly 16 shows all
                ' three refrigeration rows and makes the combos panel 428 tall. Any other count
                ' shows a single refrigeration row and 370.
                If n_labels_visibles = 16 Then 'unica opcion de refrigeracion
                    refrigEdif(False)
                    Panel_combos_proyecto_edif.Height = 428
                Else
                    refrigEdif(True)
                    Panel_combos_proyecto_edif.Height = 370
                End If
                Panel1_edificio.Left = 80
                Panel_combos_proyecto_edif.Width = 128

            Case "panel1_opcion2_edif"

                topLabel_Ini = ((lb_Panel1_opcion2_titulo_edif.Top + lb_Panel1_opcion2_titulo_edif.Height))
                lbPanel5(0).Top = topLabel_Ini

                For lb = 1 To lbPanel5.Length - 1
                    If lbPanel5(lb).Text <> "" Then
                        topLabel_Ini = topLabel_Ini + (lbPanel5(lb - 1).Height - 1)
                        Select Case lb
                            Case 10, 13
                                topLabel_Ini = topLabel_Ini + 1
                        End Select
                        lbPanel5(lb).Top = topLabel_Ini
                        lbPanel5(lb).Visible = True
                    Else
                        lbPanel5(lb).Visible = False
                    End If
                Next

                Panel1_edificio.Left = 32
                Panel_combos_proyecto_edif.Height = 428
                Panel_combos_proyecto_edif.Width = 128

            Case "panel1_opcion3_edif"

                topLabel_Ini = ((lb_Panel1_opcion3_titulo_edif.Top + lb_Panel1_opcion3_titulo_edif.Height))
                lbPanel6(0).Top = topLabel_Ini

                For lb = 1 To lbPanel6.Length - 1
                    If lbPanel6(lb).Text <> "" Then
                        topLabel_Ini = topLabel_Ini + (lbPanel6(lb - 1).Height - 1)

                        Select Case lb
                            Case 10, 13
                                topLabel_Ini = topLabel_Ini + 1
                        End Select
                        lbPanel6(lb).Top = topLabel_Ini
                        lbPanel6(lb).Visible = True
                    Else
                        lbPanel6(lb).Visible = False
                    End If
                Next

                Panel1_edificio.Left = 10
                Panel_combos_proyecto_edif.Height = 428
                Panel_combos_proyecto_edif.Width = 84

        End Select

        ' The title width steps by 98 per shown option. The combos panel is placed after the last
        ' visible option panel and overlaps it by one pixel.
        Select Case numeroOpciones
            Case 1
                lb_Titulo_claseD_EDIF.Width = 146
                Panel1_opcion2_edif.Visible = False
                Panel1_opcion3_edif.Visible = False
                ' Option 1 is widened before its Width is read for the combos panel's Left. With
                ' one option this gives Left = opcion1.Left + 146 - 1.
                ancheaPanel1_edif(True)
                Panel1_opcion1_edif.Visible = True
                Panel1_opcion2_edif.Visible = False
                Panel1_opcion3_edif.Visible = False
                Panel_combos_proyecto_edif.Left = Panel1_opcion1_edif.Left + Panel1_opcion1_edif.Width - 1

            Case 2
                lb_Titulo_claseD_EDIF.Width = 244
                Panel1_opcion3_edif.Visible = False
                ancheaPanel1_edif(False)
                Panel1_opcion1_edif.Visible = True
                Panel1_opcion2_edif.Visible = True
                Panel1_opcion3_edif.Visible = False
                Panel_combos_proyecto_edif.Left = Panel1_opcion2_edif.Left + Panel1_opcion2_edif.Width - 1

            Case 3
                lb_Titulo_claseD_EDIF.Width = 342
                ancheaPanel1_edif(False)
                Panel1_opcion1_edif.Visible = True
                Panel1_opcion2_edif.Visible = True
                Panel1_opcion3_edif.Visible = True
                Panel_combos_proyecto_edif.Left = Panel1_opcion3_edif.Left + Panel1_opcion3_edif.Width - 1
        End Select

        ' The project title follows the combos panel's final position and width, so it must run
        ' after both Select blocks.
        lb_Titulo_proy_edif.Left = Panel_combos_proyecto_edif.Left
        lb_Titulo_proy_edif.Width = Panel_combos_proyecto_edif.Width
    End Sub
    ''' <summary>
    ''' Shows one or three refrigeration rows, fits the refrigeration title to them, and restacks
    ''' the four ACS labels directly under the last visible refrigeration row.
    ''' </summary>
    Private Sub refrigEdif(ByVal UnicaOpcion As Boolean)

        If UnicaOpcion = True Then
            lb_edif_refrigeracion1.Visible = True
            lb_edif_refrigeracion2.Visible = False
            lb_edif_refrigeracion3.Visible = False
            ' With one row the title is exactly that row's height. With three rows it is the sum
            ' minus 2, for the two one-pixel overlaps between the rows.
            lb_edif_refrigeracion_titulo.Height = lb_edif_refrigeracion1.Height

#Region "Rehubicamos ACS"
            'Situamos los labels del titulo de ACS 1,2,3,4
            lb_edif_acs1.Top = lb_edif_refrigeracion1.Top + lb_edif_refrigeracion1.Height
            ' Each later ACS label overlaps the one above by a pixel, matching the option-label
            ' stacking. The first sits flush under the refrigeration row without overlap.
            lb_edif_acs2.Top = lb_edif_acs1.Top + lb_edif_acs1.Height - 1
            lb_edif_acs3.Top = lb_edif_acs2.Top + lb_edif_acs2.Height - 1
            lb_edif_acs4.Top = lb_edif_acs3.Top + lb_edif_acs3.Height - 1
            lb_edif_acs_titulo.Top = lb_edif_acs1.Top
#End Region

        Else
            lb_edif_refrigeracion1.Visible = True
            lb_edif_refrigeracion2.Visible = True
            lb_edif_refrigeracion3.Visible = True
            lb_edif_refrigeracion_titulo.Height = lb_edif_refrigeracion1.Height + lb_edif_refrigeracion2.Height + lb_edif_refrigeracion3.Height - 2

#Region "Rehubicamos ACS"
            'Situamos los labels del titulo de ACS 1,2,3,4
            lb_edif_acs1.Top = lb_edif_refrigeracion3.Top + lb_edif_refrigeracion3.Height
            lb_edif_acs2.Top = lb_edif_acs1.Top + lb_edif_acs1.Height - 1
            lb_edif_acs3.Top = lb_edif_acs2.Top + lb_edif_acs2.Height - 1
            lb_edif_acs4.Top = lb_edif_acs3.Top + lb_edif_acs3.Height - 1
            lb_edif_acs_titulo.Top = lb_edif_acs1.Top
#End Region
        End If
    End Sub


    ''' <summary>
    ''' Sets option panel 1, its title and every label in lbPanel4 to 146 wide when it is the only
    ''' option, otherwise to 100. ColocaLabelsPAnel_edif reads this width when placing the combos
    ''' panel.
    ''' </summary>
    Private Sub ancheaPanel1_edif(ByVal anchear As Boolean)
        Dim lb As Integer = 0
        If anchear = True Then
            Panel1_opcion1_edif.Width = 146
            lb_Panel1_opcion1_titulo_edif.Width = 146
            For lb = 0 To lbPanel4.Length - 1
                lbPanel4(lb).Width = 146
            Next
        Else
            Panel1_opcion1_edif.Width = 100
            lb_Panel1_opcion1_titulo_edif.Width = 100
            For lb = 0 To lbPanel4.Length - 1
                lbPanel4(lb).Width = 100
            Next

        End If
    End Sub

#End Region

#Region "Combos y propiedades"
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' Index 0 and 1 map directly. Any other index, including -1 when nothing is selected,
        ' gives building type 2, which compruebaCalificacion grades with the dwelling thresholds.
        Select Case ComboBox1.SelectedIndex
            Case 0
                Tipo_edif = 0
            Case 1
                Tipo_edif = 1
            Case Else : Tipo_edif = 2
        End Select
        ' The third argument is True whenever Compacidad is non-zero, so the -1 set by ComboBox3
        ' index 0 counts as True.
        cargaValoresTablaLE(Tipo_edif, Num_tabla, (Compacidad <> 0))
    End Sub

    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        ' Maps indices 0 to 5 onto tables 1 to 6; anything else, including -1, falls back to table
        ' 1.
        Select Case ComboBox2.SelectedIndex
            Case 0 : Num_tabla = 1
            Case 1 : Num_tabla = 2
            Case 2 : Num_tabla = 3
            Case 3 : Num_tabla = 4
            Case 4 : Num_tabla = 5
            Case 5 : Num_tabla = 6
            Case Else : Num_tabla = 1
        End Select
        cargaValoresTablaLE(Tipo_edif, Num_tabla, (Compacidad <> 0))
    End Sub

    Private Sub ComboBox3_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox3.SelectedIndexChanged
        ' Any index other than 0 or 1 keeps the previous Compacidad, but the table is still
        ' reloaded.
        Select Case ComboBox3.SelectedIndex
            Case 0 : Compacidad = -1 'si alpha<0.5
            Case 1 : Compacidad = 0 'no alpha>0.5
        End Select
        cargaValoresTablaLE(Tipo_edif, Num_tabla, (Compacidad <> 0))
    End Sub
#End Region


#Region "Radio button panels viv y edif"


    ''' <summary>
    ''' Makes the three dwelling boxes act as one choice and records which one is selected in
    ''' _opcion, with rating D. Unchecking the selected box, or any change while the dwelling panel
    ''' is hidden, resets to option 0 and rating E.
    ''' </summary>
    Private Sub ck_panel1_viv_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ck_panel1_viv.CheckedChanged, ck_panel2_viv.CheckStateChanged, ck_panel3_viv.CheckStateChanged

        If sender.Checked And Panel1_vivienda.Visible Then
            Select Case sender.name
                Case "ck_panel1_viv"
                    ' Clearing another box can re-enter this handler through its change event and
                    ' run the reset branch. _opcion and Calificacion_simplificada are assigned
                    ' after the clears so that reset is overwritten.
                    Me.ck_panel2_viv.Checked = False
                    Me.ck_panel3_viv.Checked = False
                    _opcion = 1
                    Calificacion_simplificada = "D"
                Case "ck_panel2_viv"
                    Me.ck_panel1_viv.Checked = False
                    Me.ck_panel3_viv.Checked = False
                    _opcion = 2
                    Calificacion_simplificada = "D"
                Case "ck_panel3_viv"
                    Me.ck_panel2_viv.Checked = False
                    Me.ck_panel1_viv.Checked = False
                    _opcion = 3
                    Calificacion_simplificada = "D"
            End Select
        Else
            _opcion = 0
            Calificacion_simplificada = "E"
        End If

    End Sub


    ''' <summary>
    ''' Same exclusive-choice logic as the dwelling handler, but for the building boxes and gated on
    ''' the building panel. The same late assignment order keeps the nested reset from winning.
    ''' </summary>
    Private Sub ck_panel1_edif_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ck_panel1_edif.CheckedChanged, ck_panel2_edif.CheckedChanged, ck_panel3_edif.CheckedChanged



        If sender.Checked And Panel1_edificio.Visible Then
            Select Case sender.name
                Case "ck_panel1_edif"
                    Me.ck_panel2_edif.Checked = False
                    Me.ck_panel3_edif.Checked = False
                    _opcion = 1
                    Calificacion_simplificada = "D"
                Case "ck_panel2_edif"
                    Me.ck_panel1_edif.Checked = False
                    Me.ck_panel3_edif.Checked = False
                    _opcion = 2
                    Calificacion_simplificada = "D"
                Case "ck_panel3_edif"
                    Me.ck_panel2_edif.Checked = False
                    Me.ck_panel1_edif.Checked = False
                    _opcion = 3
                    Calificacion_simplificada = "D"
            End Select
        Else
            _opcion = 0
            Calificacion_simplificada = "E"
        End If
    End Sub

#End Region


    ''' <summary>
    ''' Yes shows the description panel and applies both sub-options at once, so panels match
    ''' whichever of A or B is already checked. No removes every section panel this handler can add.
    ''' </summary>
    Private Sub Radio_P00_01_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P00_01_Si.CheckedChanged
        If Radio_P00_01_Si.Checked Then
            TPanel_P00_01.mostrar_des()
            TPanel_P00_01.Visible = True
            If Radio_P00_01_Si_B.Checked Then 'divide segun tipo de edificio
                Select Case _ProyectoTipoEdificio
                    Case 1, 2, 3, 4, 5
                        ' Panel0_simplificada is placed first because it is the anchor passed when
                        ' placing Panel1. Building types 1 to 5 get the simplified panels; any
                        ' other type only shows the warning.
                        Poner_Panel(Panel0_simplificada, Panel_Titulo_seccion_02)
                        Poner_Panel(Panel1, Panel0_simplificada)
                        Control_advertencia_simplificada.Visible = False
                    Case Else
                        Control_advertencia_simplificada.Visible = True
                End Select
            Else
                Quitar_Panel(Panel0_simplificada)
                Quitar_Panel(Panel1)
            End If
            'proyectos complejos

            If Radio_P00_01_Si_A.Checked Then
                ' Panel1_bb goes in before Panel1_b because Panel1_b is anchored to it.
                Poner_Panel(Panel1_bb, Panel_Titulo_seccion_02)
                Poner_Panel(Panel1_b, Panel1_bb)
            Else
                Quitar_Panel(Panel1_b)
                Quitar_Panel(Panel1_bb)
            End If
        Else
            TPanel_P00_01.ocultar_des()

            TPanel_P00_01.Visible = False
            Quitar_Panel(Panel1)
            Quitar_Panel(Panel1_b)
            Quitar_Panel(Panel1_bb)
            Quitar_Panel(Panel0_simplificada)
        End If

    End Sub

    ''' <summary>
    ''' Builds the certification XML fragment from localized texts in the Textos_xml_LE resource, in
    ''' the current language. With neither Yes nor No checked, the function name is never assigned
    ''' and the result is Nothing. Yes without A or B yields only the certificacion element.
    ''' </summary>
    Private Function xml_Panel00() As String

        If Radio_P00_01_Si.Checked Then
            xml_Panel00 &= "<certificacion>" + leer_arquivo_resx("certificacion_aplicacion_si", idiomaToInt(), "Textos_xml_LE", False) + "</certificacion>"
            If Radio_P00_01_Si_A.Checked Then
                xml_Panel00 &= "<texto_certificacion>" + leer_arquivo_resx("certificacion_aplicacion_general", idiomaToInt(), "Textos_xml_LE", False) + "</texto_certificacion>"
            ElseIf Radio_P00_01_Si_B.Checked Then
                xml_Panel00 &= "<texto_certificacion>" + leer_arquivo_resx("certificacion_aplicacion_simplificada", idiomaToInt(), "Textos_xml_LE", False) + "</texto_certificacion>"
            End If
        ElseIf Radio_P00_01_No.Checked Then
            xml_Panel00 &= "<certificacion>" + leer_arquivo_resx("certificacion_aplicacion_no", idiomaToInt(), "Textos_xml_LE", False) + "</certificacion>"
        End If

    End Function

    ''' <summary>
    ''' Repeats the simplified-panel logic from the Yes handler, so switching sub-option while Yes
    ''' is checked updates the panels. Leaving B, or having Yes unchecked, removes the panels and
    ''' hides the warning.
    ''' </summary>
    Private Sub Radio_P00_01_Si_B_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P00_01_Si_B.CheckedChanged
        If Radio_P00_01_Si.Checked And Radio_P00_01_Si_B.Checked Then 'divide segun tipo de edificio
            Select Case _ProyectoTipoEdificio
                Case 1, 2, 3, 4, 5
                    Poner_Panel(Panel0_simplificada, Panel_Titulo_seccion_02)
                    Poner_Panel(Panel1, Panel0_simplificada)
                    Control_advertencia_simplificada.Visible = False
                Case Else
                    Control_advertencia_simplificada.Visible = True
            End Select
            ' An empty simplified rating starts at E, the same value the check-box handlers use
            ' when no option is chosen.
            If Calificacion_simplificada = "" Then Calificacion_simplificada = "E"
        Else
            Control_advertencia_simplificada.Visible = False
            Quitar_Panel(Panel1)
            Quitar_Panel(Panel0_simplificada)
        End If
    End Sub

    ''' <summary>
    ''' Mirrors the complex-project branch of the Yes handler, so toggling A alone adds or removes
    ''' Panel1_bb and Panel1_b.
    ''' </summary>
    Private Sub Radio_P00_01_Si_A_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P00_01_Si_A.CheckedChanged
        'proyectos complejos
        If Radio_P00_01_Si.Checked And Radio_P00_01_Si_A.Checked Then
            Poner_Panel(Panel1_bb, Panel_Titulo_seccion_02)
            Poner_Panel(Panel1_b, Panel1_bb)
        Else
            Quitar_Panel(Panel1_b)
            Quitar_Panel(Panel1_bb)
        End If
    End Sub
#Region "Calculos plantilla simplificada"
    'se usan las variables Io,Ir,R
    Private Sub tb_Io_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb_Io.TextChanged, tb_Ir.TextChanged, tb_Is.TextChanged, tb_R.TextChanged, tb_Rprima.TextChanged
        ' Empty or unparsable boxes are read through obten_doble. If Ir is 0 or R is 1, oValor_C1
        ' keeps its default 0, which avoids dividing by zero; the same holds for C2 with Is and
        ' Rprima.
        Dim oValor_C1 As Double, oValor_C2 As Double 'Zonas W1 y C1 y W2 y C2
        Dim Io As Double = obten_doble(tb_Io.Text)
        Dim Ir As Double = obten_doble(tb_Ir.Text)
        Dim [Is] As Double = obten_doble(tb_Is.Text)
        Dim R As Double = obten_doble(tb_R.Text)
        Dim Rprima As Double = obten_doble(tb_Rprima.Text)

        If Ir <> 0 And R <> 1 Then
            ' Example: Io 3, Ir 2, R 2 gives ((1.5 * 2) - 1) / (2 * 1) + 0.6 = 1.6, shown as "1.6"
            ' by the 0.### format.
            oValor_C1 = ((((Io / Ir) * R) - 1) / (2 * (R - 1))) + 0.6
            lb_valor_C1.Text = Format(oValor_C1, "0.###")
        Else
            lb_valor_C1.Text = 0
        End If

        If [Is] <> 0 And Rprima <> 1 Then
            ' Example: Io 3, Is 2, Rprima 3 gives ((1.5 * 3) - 1) / (2 * 2) + 0.5 = 1.375. Both
            ' values are graded even when one fell back to 0, so a 0 C1 grades A for either
            ' building type.
            oValor_C2 = ((((Io / [Is]) * Rprima) - 1) / (2 * (Rprima - 1))) + 0.5
            lb_valor_C2.Text = Format(oValor_C2, "0.###")
        Else
            lb_valor_C2.Text = 0
        End If
        compruebaCalificacion(oValor_C1, oValor_C2)
    End Sub


    ''' <summary>
    ''' Sets Calificacion from C1 and C2 and shows _calificacion in the label. Building types 0 and
    ''' 1 use C1 below 1.75 and fall back to C2 otherwise. Other types use only C1.
    ''' </summary>
    Private Sub compruebaCalificacion(ByVal C1 As Double, ByVal C2 As Double)

        Select Case Tipo_edif
            Case 0, 1
                'Edificios
                If C1 < 1.75 Then 'calificacion W1
                    ' C1 from 1 up to 1.75 is D, from 0.5 is C, from 0.15 is B, and below 0.15 is
                    ' A. Example: 1.6 grades D.
                    If 1 <= C1 Then
                        Calificacion = "D"
                        lb_certificacion_etiqueta.Text = _calificacion
                    ElseIf 0.5 <= C1 Then
                        Calificacion = "C"
                        lb_certificacion_etiqueta.Text = _calificacion
                    ElseIf 0.15 <= C1 Then
                        Calificacion = "B"
                        lb_certificacion_etiqueta.Text = _calificacion
                    Else : Calificacion = "A"
                        lb_certificacion_etiqueta.Text = _calificacion
                    End If
                Else 'calificacion W2
                    ' Reached only when C1 is 1.75 or more. C2 below 1 is E, below 1.5 is F, and
                    ' otherwise G. Example: C2 1.375 grades F.
                    If C2 < 1 Then
                        Calificacion = "E"
                        lb_certificacion_etiqueta.Text = _calificacion
                    ElseIf C2 < 1.5 Then
                        Calificacion = "F"
                        lb_certificacion_etiqueta.Text = _calificacion
                    Else
                        Calificacion = "G"
                        lb_certificacion_etiqueta.Text = _calificacion
                    End If
                End If
            Case Else
                'Viviendas
                If C1 < 0.4 Then
                    Calificacion = "A" : lb_certificacion_etiqueta.Text = _calificacion
                ElseIf C1 < 0.65 Then
                    Calificacion = "B" : lb_certificacion_etiqueta.Text = _calificacion
                ElseIf C1 < 1 Then
                    Calificacion = "C" : lb_certificacion_etiqueta.Text = _calificacion
                ElseIf C1 < 1.3 Then
                    Calificacion = "D" : lb_certificacion_etiqueta.Text = _calificacion
                ElseIf C1 < 1.6 Then
                    Calificacion = "E" : lb_certificacion_etiqueta.Text = _calificacion
                ElseIf C1 < 2 Then
                    Calificacion = "F" : lb_certificacion_etiqueta.Text = _calificacion
                Else
                    Calificacion = "G" : lb_certificacion_etiqueta.Text = _calificacion
                End If

        End Select

    End Sub
    ''' <summary>
    ''' Draws an arrow outline around the rating label whose tip is at the fixed point 219, 40 on
    ''' Panel_etiqueta. The shape is filled with the label's back colour and outlined in black.
    ''' </summary>
    Private Sub pintaEtiqueta()
        Dim g As Graphics = Me.Panel_etiqueta.CreateGraphics()
        posX = 219
        posY = 40

        Dim path As New System.Drawing.Drawing2D.GraphicsPath()
        With lb_certificacion_etiqueta
            ' The outline extends one pixel left and above the label and two pixels right and
            ' below. The path runs along the top edge, out to the tip, back to the bottom-right
            ' corner, along the bottom edge and up the left side.
            path.AddLine(.Left - 1, .Top - 1, .Left + .Width + 2, .Top - 1)
            path.AddLine(.Left + .Width + 2, .Top - 1, posX, posY)
            path.AddLine(posX, posY, .Left + .Width + 2, .Top + .Height + 2)
            path.AddLine(.Left + .Width + 2, .Top + .Height + 2, .Left - 1, .Top + .Height + 2)
            path.AddLine(.Left - 1, .Top + .Height + 2, .Left - 1, .Top - 1)
        End With

        Dim bkgrnd = New SolidBrush(lb_certificacion_etiqueta.BackColor)
        Dim myPen As Pen = New Pen(Drawing.Color.Black)


        ' Closing the figure joins the last point to the first before the fill and outline are
        ' drawn.
        path.CloseFigure()
        g.FillPath(bkgrnd, path)

        g.DrawPath(myPen, path)

        ' The pen, brush, path and Graphics are disposed here because none are reused after the
        ' drawing.
        myPen.Dispose()
        bkgrnd.Dispose()
        path.Dispose()
        g.Dispose()
    End Sub

#End Region


End Class
