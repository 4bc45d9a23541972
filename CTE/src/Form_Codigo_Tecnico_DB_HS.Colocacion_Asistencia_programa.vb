' Decides which question panels take part in the form's sequence, and in what order, from the
' current state of its radio buttons and checkboxes. Colocacion_Asistencia_programa reads the two
' mode radios first. In guided mode it chains panels from Panel_DB_HS_01_01 onward through
' Poner_Panel, which takes a panel and then the panel it is anchored to, and it drops branches
' whose answers are not Si with Quitar_Panel. In text mode it removes the numbered panels 04
' through 76. Some placements test the shared paneles array to see which anchor is present, so the
' blocks must keep their order. The one event handler here runs a different layout method,
' Colocacion_seccion_DB_HS_1, when Radio_P03_01_No changes.
Partial Public Class Form_Codigo_Tecnico_DB_HS
    Inherits formulario_resx.form_resx


#Region "Colocación_Asistencia_programa"

    ''' <summary>
    ''' Nothing is returned. The whole effect is the sequence of Poner_Panel and Quitar_Panel calls,
    ''' together with the visibility of hints and one warning. Each optional branch is decided from
    ''' the controls' current state on this pass, and every anchor a later call names is placed
    ''' earlier in the same pass.
    ''' </summary>
    Private Sub Colocacion_Asistencia_programa()

        ' Guided mode. If neither Radio_01_asistencia nor Radio_01_texto is checked, the method
        ' changes nothing.
        If Radio_01_asistencia.Checked = True Then

            'Inicio

            TPanel_P01_01_01.ocultar_des()
            ' The question 01 hint is hidden in guided mode and shown again in the Radio_01_texto
            ' branch. As with every hint toggle in this method, both ocultar_des/mostrar_des and
            ' Visible are set as a pair.
            TPanel_P01_01_01.Visible = False
            ' The fixed backbone starts here. Each call names the new panel first and its anchor
            ' second, and each anchor is the panel placed by the call just before it. Reordering
            ' these lines would anchor a panel to one not yet placed in this pass.
            Poner_Panel(Panel_DB_HS_04_inicial, Panel_DB_HS_01_01)

            ' Sections 04, 05 and 06 each have an _inicial panel placed just ahead of the numbered
            ' panel. The Radio_01_texto branch removes the numbered panels but not these _inicial
            ' ones.
            Poner_Panel(Panel_DB_HS_04, Panel_DB_HS_04_inicial)

            Poner_Panel(Panel_DB_HS_05_inicial, Panel_DB_HS_04)
            Poner_Panel(Panel_DB_HS_05, Panel_DB_HS_05_inicial)

            ' 05_01 to 05_03 always follow 05 in guided mode, and 05_03 then becomes the anchor
            ' for 06_inicial.
            Poner_Panel(Panel_DB_HS_05_01, Panel_DB_HS_05)
            Poner_Panel(Panel_DB_HS_05_02, Panel_DB_HS_05_01)
            Poner_Panel(Panel_DB_HS_05_03, Panel_DB_HS_05_02)

            Poner_Panel(Panel_DB_HS_06_inicial, Panel_DB_HS_05_03)
            Poner_Panel(Panel_DB_HS_06, Panel_DB_HS_06_inicial)

            Poner_Panel(Panel_DB_HS_06_01, Panel_DB_HS_06)
            Poner_Panel(Panel_DB_HS_06_02, Panel_DB_HS_06_01)

            ' 06_03, 06_05, 06_07 and 06_11 are left out of this chain. The Si checks below anchor
            ' each to the same panel its neighbour gets here; for example, 06_03 and 06_04 both
            ' name 06_02 as anchor.
            Poner_Panel(Panel_DB_HS_06_04, Panel_DB_HS_06_02)
            Poner_Panel(Panel_DB_HS_06_06, Panel_DB_HS_06_04)
            Poner_Panel(Panel_DB_HS_06_08, Panel_DB_HS_06_06)
            Poner_Panel(Panel_DB_HS_06_09, Panel_DB_HS_06_08)
            Poner_Panel(Panel_DB_HS_06_10, Panel_DB_HS_06_09)
            Poner_Panel(Panel_DB_HS_06_12, Panel_DB_HS_06_10)
            Poner_Panel(Panel_DB_HS_06_13, Panel_DB_HS_06_12)
            Poner_Panel(Panel_DB_HS_06_14, Panel_DB_HS_06_13)

            ' Panel 07 is the anchor both for 50 in this backbone and for 08 in the
            ' Radio_P07_01_Si branch below.
            Poner_Panel(Panel_DB_HS_07, Panel_DB_HS_06_14)

            Poner_Panel(Panel_DB_HS_50, Panel_DB_HS_07) 'Desconocido

            ' Panel 51 is not placed by this chain, nor are 58 or 62 to 73. The Radio_01_texto
            ' branch still removes 51 and 62 to 73.
            Poner_Panel(Panel_DB_HS_52, Panel_DB_HS_50)
            Poner_Panel(Panel_DB_HS_53, Panel_DB_HS_52)
            Poner_Panel(Panel_DB_HS_54, Panel_DB_HS_53)
            Poner_Panel(Panel_DB_HS_55, Panel_DB_HS_54)
            Poner_Panel(Panel_DB_HS_56, Panel_DB_HS_55)
            Poner_Panel(Panel_DB_HS_57, Panel_DB_HS_56)

            Poner_Panel(Panel_DB_HS_59, Panel_DB_HS_57)
            Poner_Panel(Panel_DB_HS_60, Panel_DB_HS_59)
            Poner_Panel(Panel_DB_HS_61, Panel_DB_HS_60)

            ' 74 to 76 close the backbone, anchored in turn after 61.
            Poner_Panel(Panel_DB_HS_74, Panel_DB_HS_61)
            Poner_Panel(Panel_DB_HS_75, Panel_DB_HS_74)
            Poner_Panel(Panel_DB_HS_76, Panel_DB_HS_75)

            ' Called on every guided pass, after the 50–76 chain is placed and whatever state
            ' Radio_P50_01_Si has.
            Sub_Radio_P50_01_Si()

            ' Each optional 06 subpanel is anchored to its parent only when the matching Si radio
            ' is checked. Any other state, including no answer, removes it.
            If Radio_P06_02_01_Si.Checked = True Then

                Poner_Panel(Panel_DB_HS_06_03, Panel_DB_HS_06_02)

            Else

                ' Quitar_Panel runs here whenever the Si radio is not checked, whether or not
                ' 06_03 was placed on an earlier pass.
                Quitar_Panel(Panel_DB_HS_06_03)

            End If

            If Radio_P06_04_01_Si.Checked = True Then

                Poner_Panel(Panel_DB_HS_06_05, Panel_DB_HS_06_04)

            Else

                Quitar_Panel(Panel_DB_HS_06_05)

            End If

            If Radio_P06_06_01_Si.Checked = True Then

                Poner_Panel(Panel_DB_HS_06_07, Panel_DB_HS_06_06)

            Else

                Quitar_Panel(Panel_DB_HS_06_07)

            End If

            If Radio_P06_10_01_Si.Checked = True Then

                Poner_Panel(Panel_DB_HS_06_11, Panel_DB_HS_06_10)

            Else

                Quitar_Panel(Panel_DB_HS_06_11)

            End If

            ' If neither Radio_P07_01_Si nor Radio_P07_01_No is checked, panels 08–49 and the 17_xx
            ' and 22_xx/23_xx subpanels are left as they were.
            If Radio_P07_01_Si.Checked = True Then

                ' Answering Si to question 07 shows both P07 hints. The Radio_P07_01_No branch
                ' below leaves them as they are.
                TPanel_P07_01.mostrar_des()
                TPanel_P07_01.Visible = True
                TPanel_P07_02.mostrar_des()
                TPanel_P07_02.Visible = True

                ' Panels 08 to 19 and 24 always follow 07 when Radio_P07_01_Si is checked. 15 and
                ' 17_02 to 17_07 are left out and hung on later by their checkboxes.
                Poner_Panel(Panel_DB_HS_08, Panel_DB_HS_07)
                Poner_Panel(Panel_DB_HS_09, Panel_DB_HS_08)
                Poner_Panel(Panel_DB_HS_10, Panel_DB_HS_09)
                Poner_Panel(Panel_DB_HS_11, Panel_DB_HS_10)
                Poner_Panel(Panel_DB_HS_12, Panel_DB_HS_11)
                Poner_Panel(Panel_DB_HS_13, Panel_DB_HS_12)
                Poner_Panel(Panel_DB_HS_14, Panel_DB_HS_13)
                ' 16 is anchored to 14 before the Ckb_P12_01 test below decides whether 14 stays.
                ' When that box is unchecked, the Else branch removes 14 after 16 has named it as
                ' anchor.
                Poner_Panel(Panel_DB_HS_16, Panel_DB_HS_14)
                Poner_Panel(Panel_DB_HS_17_01, Panel_DB_HS_16)

                Poner_Panel(Panel_DB_HS_18, Panel_DB_HS_17_01) 'Paso a lo desconocido
                Poner_Panel(Panel_DB_HS_19, Panel_DB_HS_18)

                ' 24 is the tail of the fixed 08–24 run. It is also the anchor for 38 when
                ' Ckb_P12_01 is unchecked.
                Poner_Panel(Panel_DB_HS_24, Panel_DB_HS_19)

                If Ckb_P12_01.Checked = True Then '1.2. Falta madera
                    ' Repeats the placement of 14 made above, with the same panel and anchor.
                    Poner_Panel(Panel_DB_HS_14, Panel_DB_HS_13)

                    ' The wood chain runs 25, 27, 29, 33, 35, 36, 37. The radios below hang 26,
                    ' 28, 30–32 and 34 on 25, 27, 29 and 33 respectively.
                    Poner_Panel(Panel_DB_HS_25, Panel_DB_HS_24)
                    Poner_Panel(Panel_DB_HS_27, Panel_DB_HS_25)
                    Poner_Panel(Panel_DB_HS_29, Panel_DB_HS_27)
                    Poner_Panel(Panel_DB_HS_33, Panel_DB_HS_29)
                    Poner_Panel(Panel_DB_HS_35, Panel_DB_HS_33)
                    Poner_Panel(Panel_DB_HS_36, Panel_DB_HS_35)
                    Poner_Panel(Panel_DB_HS_37, Panel_DB_HS_36)

                    If Radio_P25_02_Si.Checked = True Then

                        Poner_Panel(Panel_DB_HS_26, Panel_DB_HS_25)

                    Else

                        Quitar_Panel(Panel_DB_HS_26)

                    End If

                    If Radio_P27_01_Si.Checked = True Then

                        Poner_Panel(Panel_DB_HS_28, Panel_DB_HS_27)

                    Else

                        Quitar_Panel(Panel_DB_HS_28)

                    End If

                    If Radio_P29_02_Si.Checked = True Then

                        ' 30, 31 and 32 appear or go together, as a chain starting from 29. That
                        ' is the same anchor 33 received above.
                        Poner_Panel(Panel_DB_HS_30, Panel_DB_HS_29)
                        Poner_Panel(Panel_DB_HS_31, Panel_DB_HS_30)
                        Poner_Panel(Panel_DB_HS_32, Panel_DB_HS_31)

                    Else

                        Quitar_Panel(Panel_DB_HS_30)
                        Quitar_Panel(Panel_DB_HS_31)
                        Quitar_Panel(Panel_DB_HS_32)

                    End If

                    ' When Radio_P33_01_No is checked, the 01_01 hint stays as it was, but the same
                    ' 01_01_01 question still decides the warning and Panel_DB_HS_34. When neither
                    ' option is checked, the warning and panel 34 are not touched.
                    If Radio_P33_01_Si.Checked = True Then

                        ' Si to 33_01 shows the 01_01 hint. The 01_01_01 sub-question is reached
                        ' only through Radio_P33_01_Si_01_Si; when neither Si_01_Si nor Si_01_No
                        ' is checked, nothing past this hint changes.
                        TPanel_P33_01_01.mostrar_des()
                        TPanel_P33_01_01.Visible = True

                        If Radio_P33_01_Si_01_Si.Checked = True Then

                            TPanel_P33_01_01_01.mostrar_des()
                            TPanel_P33_01_01_01.Visible = True

                            ' Any state other than Radio_P33_01_Si_01_Si_01_Si checked, including
                            ' no answer, shows Control_advertencia_P33_01 and removes 34. For
                            ' example, checking the third-level No gives: warning visible, panel
                            ' 34 removed.
                            If Radio_P33_01_Si_01_Si_01_Si.Checked = True Then

                                Control_advertencia_P33_01.Visible = False

                                Poner_Panel(Panel_DB_HS_34, Panel_DB_HS_33)

                            Else

                                Control_advertencia_P33_01.Visible = True

                                Quitar_Panel(Panel_DB_HS_34)

                            End If

                        ElseIf Radio_P33_01_Si_01_No.Checked = True Then

                            'En obras

                            Sub_Radio_P33_01_Si_01_No()

                        End If

                    ElseIf Radio_P33_01_No.Checked = True Then

                        'Han incluido otros

                        TPanel_P33_01_01_01.mostrar_des()
                        TPanel_P33_01_01_01.Visible = True

                        If Radio_P33_01_Si_01_Si_01_Si.Checked = True Then

                            Control_advertencia_P33_01.Visible = False

                            Poner_Panel(Panel_DB_HS_34, Panel_DB_HS_33)

                        Else

                            Control_advertencia_P33_01.Visible = True

                            Quitar_Panel(Panel_DB_HS_34)

                        End If

                    End If

                Else

                    ' Without Ckb_P12_01, the wood panels 25–37 are removed and so is 14. That
                    ' leaves 13 as the anchor the Ckb_P12_02 block uses for 15.
                    Quitar_Panel(Panel_DB_HS_14)
                    Quitar_Panel(Panel_DB_HS_25)
                    Quitar_Panel(Panel_DB_HS_26)
                    Quitar_Panel(Panel_DB_HS_27)
                    Quitar_Panel(Panel_DB_HS_28)
                    Quitar_Panel(Panel_DB_HS_29)
                    Quitar_Panel(Panel_DB_HS_30)
                    Quitar_Panel(Panel_DB_HS_31)
                    Quitar_Panel(Panel_DB_HS_32)
                    Quitar_Panel(Panel_DB_HS_33)
                    Quitar_Panel(Panel_DB_HS_34)
                    Quitar_Panel(Panel_DB_HS_35)
                    Quitar_Panel(Panel_DB_HS_36)
                    Quitar_Panel(Panel_DB_HS_37)

                End If

                If Ckb_P12_02.Checked = True Then '1.2. Falta fábrica de ladrillo,canto rodado,mechinales etc.

                    ' The P12_01_02 hint follows Ckb_P12_02 directly: shown here, hidden in the
                    ' Else branch.
                    TPanel_P12_01_02.mostrar_des()
                    TPanel_P12_01_02.Visible = True

                    ' This test reads paneles after the Ckb_P12_01 block above has placed or
                    ' removed 14, so that block must stay first. With both boxes checked, 15 goes
                    ' after 14; with only Ckb_P12_02 checked, 15 goes after 13.
                    If Array.IndexOf(paneles, Panel_DB_HS_14) > -1 Then

                        Poner_Panel(Panel_DB_HS_15, Panel_DB_HS_14)

                    Else

                        Poner_Panel(Panel_DB_HS_15, Panel_DB_HS_13)

                    End If

                    ' 38 follows 37, the end of the wood chain, when that chain exists. Otherwise
                    ' it follows 24, the tail of the fixed run.
                    If Ckb_P12_01.Checked = True Then '1.2 Falta madera

                        Poner_Panel(Panel_DB_HS_38, Panel_DB_HS_37)

                    Else

                        Poner_Panel(Panel_DB_HS_38, Panel_DB_HS_24)

                    End If

                    Poner_Panel(Panel_DB_HS_39, Panel_DB_HS_38)
                    Poner_Panel(Panel_DB_HS_40, Panel_DB_HS_39)
                    Poner_Panel(Panel_DB_HS_41, Panel_DB_HS_40)
                    Poner_Panel(Panel_DB_HS_42, Panel_DB_HS_41)
                    Poner_Panel(Panel_DB_HS_43, Panel_DB_HS_42)
                    Poner_Panel(Panel_DB_HS_44, Panel_DB_HS_43)
                    Poner_Panel(Panel_DB_HS_45, Panel_DB_HS_44)
                    Poner_Panel(Panel_DB_HS_46, Panel_DB_HS_45)
                    Poner_Panel(Panel_DB_HS_47, Panel_DB_HS_46)

                    ' 49 is anchored to 47, and panel 48 is then slotted after 47 only when
                    ' Radio_P47_01_Si is checked.
                    Poner_Panel(Panel_DB_HS_49, Panel_DB_HS_47)

                    If Radio_P47_01_Si.Checked = True Then

                        ' The four P47 hints are shown together with 48. The Else branch hides
                        ' them together with it.
                        TPanel_P47_01_01.mostrar_des()
                        TPanel_P47_01_01.Visible = True
                        TPanel_P47_01_02.mostrar_des()
                        TPanel_P47_01_02.Visible = True
                        TPanel_P47_01_03.mostrar_des()
                        TPanel_P47_01_03.Visible = True
                        TPanel_P47_01_04.mostrar_des()
                        TPanel_P47_01_04.Visible = True

                        Poner_Panel(Panel_DB_HS_48, Panel_DB_HS_47)

                    Else

                        ' No answer or No to 47 hides all four hints and removes 48, while 49
                        ' keeps 47 as its anchor.
                        TPanel_P47_01_01.ocultar_des()
                        TPanel_P47_01_01.Visible = False
                        TPanel_P47_01_02.ocultar_des()
                        TPanel_P47_01_02.Visible = False
                        TPanel_P47_01_03.ocultar_des()
                        TPanel_P47_01_03.Visible = False
                        TPanel_P47_01_04.ocultar_des()
                        TPanel_P47_01_04.Visible = False

                        Quitar_Panel(Panel_DB_HS_48)

                    End If

                Else

                    ' Without Ckb_P12_02, its hint is hidden and 15 plus the whole 38–49 run are
                    ' removed. 14 and 25–37 are left to the Ckb_P12_01 decision above.
                    TPanel_P12_01_02.ocultar_des()
                    TPanel_P12_01_02.Visible = False
                    Quitar_Panel(Panel_DB_HS_15)
                    Quitar_Panel(Panel_DB_HS_38)
                    Quitar_Panel(Panel_DB_HS_39)
                    Quitar_Panel(Panel_DB_HS_40)
                    Quitar_Panel(Panel_DB_HS_41)
                    Quitar_Panel(Panel_DB_HS_42)
                    Quitar_Panel(Panel_DB_HS_43)
                    Quitar_Panel(Panel_DB_HS_44)
                    Quitar_Panel(Panel_DB_HS_45)
                    Quitar_Panel(Panel_DB_HS_46)
                    Quitar_Panel(Panel_DB_HS_47)
                    Quitar_Panel(Panel_DB_HS_48)
                    Quitar_Panel(Panel_DB_HS_49)

                End If

                ' 17_02 to 17_07 are built in ascending order. Each checked box anchors its panel
                ' to the highest-numbered lower 17_xx panel found in paneles, falling back to
                ' 17_01. Each test reads placements made by the blocks before it, so their order
                ' matters.
                If Ckb_P17_01_01.Checked = True Then 'Rastreo en los elementos de madera

                    Poner_Panel(Panel_DB_HS_17_02, Panel_DB_HS_17_01)

                Else

                    Quitar_Panel(Panel_DB_HS_17_02)

                End If

                If Ckb_P17_01_02.Checked = True Then 'Rastreo en los elementos de acero UPN

                    ' 17_03 goes after 17_02 if that panel is present, otherwise straight after
                    ' 17_01.
                    If Array.IndexOf(paneles, Panel_DB_HS_17_02) > -1 Then

                        Poner_Panel(Panel_DB_HS_17_03, Panel_DB_HS_17_02)

                    Else

                        Poner_Panel(Panel_DB_HS_17_03, Panel_DB_HS_17_01)

                    End If

                Else

                    Quitar_Panel(Panel_DB_HS_17_03)

                End If

                ' Example: with only Ckb_P17_01_03 checked, both paneles tests fail and 17_04 is
                ' anchored to 17_01.
                If Ckb_P17_01_03.Checked = True Then 'Rastreo en los elementos de acero angular

                    If Array.IndexOf(paneles, Panel_DB_HS_17_03) > -1 Then

                        Poner_Panel(Panel_DB_HS_17_04, Panel_DB_HS_17_03)

                    ElseIf Array.IndexOf(paneles, Panel_DB_HS_17_02) > -1 Then

                        Poner_Panel(Panel_DB_HS_17_04, Panel_DB_HS_17_02)

                    Else

                        Poner_Panel(Panel_DB_HS_17_04, Panel_DB_HS_17_01)

                    End If

                Else

                    Quitar_Panel(Panel_DB_HS_17_04)

                End If

                If Ckb_P17_01_04.Checked = True Then 'Rastreo en los elementos de acero en T

                    If Array.IndexOf(paneles, Panel_DB_HS_17_04) > -1 Then

                        Poner_Panel(Panel_DB_HS_17_05, Panel_DB_HS_17_04)

                    ElseIf Array.IndexOf(paneles, Panel_DB_HS_17_03) > -1 Then

                        Poner_Panel(Panel_DB_HS_17_05, Panel_DB_HS_17_03)

                    ElseIf Array.IndexOf(paneles, Panel_DB_HS_17_02) > -1 Then

                        Poner_Panel(Panel_DB_HS_17_05, Panel_DB_HS_17_02)

                    Else

                        Poner_Panel(Panel_DB_HS_17_05, Panel_DB_HS_17_01)

                    End If

                Else

                    Quitar_Panel(Panel_DB_HS_17_05)

                End If

                ' Example: with only Ckb_P17_01_02 and Ckb_P17_01_05 checked, 17_03 was anchored
                ' to 17_01, because 17_02 was removed. Here 17_05 and 17_04 are absent, so 17_06
                ' lands on 17_03.
                If Ckb_P17_01_05.Checked = True Then 'Rastreo en los elementos de acero en cajón

                    If Array.IndexOf(paneles, Panel_DB_HS_17_05) > -1 Then

                        Poner_Panel(Panel_DB_HS_17_06, Panel_DB_HS_17_05)

                    ElseIf Array.IndexOf(paneles, Panel_DB_HS_17_04) > -1 Then

                        Poner_Panel(Panel_DB_HS_17_06, Panel_DB_HS_17_04)

                    ElseIf Array.IndexOf(paneles, Panel_DB_HS_17_03) > -1 Then

                        Poner_Panel(Panel_DB_HS_17_06, Panel_DB_HS_17_03)

                    ElseIf Array.IndexOf(paneles, Panel_DB_HS_17_02) > -1 Then

                        Poner_Panel(Panel_DB_HS_17_06, Panel_DB_HS_17_02)

                    Else

                        Poner_Panel(Panel_DB_HS_17_06, Panel_DB_HS_17_01)

                    End If

                Else

                    Quitar_Panel(Panel_DB_HS_17_06)

                End If

                ' Same rule with the longest fallback list: 17_06, 17_05, 17_04, 17_03, 17_02, and
                ' finally 17_01.
                If Ckb_P17_01_06.Checked = True Then

                    If Array.IndexOf(paneles, Panel_DB_HS_17_06) > -1 Then

                        Poner_Panel(Panel_DB_HS_17_07, Panel_DB_HS_17_06)

                    ElseIf Array.IndexOf(paneles, Panel_DB_HS_17_05) > -1 Then

                        Poner_Panel(Panel_DB_HS_17_07, Panel_DB_HS_17_05)

                    ElseIf Array.IndexOf(paneles, Panel_DB_HS_17_04) > -1 Then

                        Poner_Panel(Panel_DB_HS_17_07, Panel_DB_HS_17_04)

                    ElseIf Array.IndexOf(paneles, Panel_DB_HS_17_03) > -1 Then

                        Poner_Panel(Panel_DB_HS_17_07, Panel_DB_HS_17_03)

                    ElseIf Array.IndexOf(paneles, Panel_DB_HS_17_02) > -1 Then

                        Poner_Panel(Panel_DB_HS_17_07, Panel_DB_HS_17_02)

                    Else

                        Poner_Panel(Panel_DB_HS_17_07, Panel_DB_HS_17_01)

                    End If

                Else

                    Quitar_Panel(Panel_DB_HS_17_07)

                End If

                ' Si to question 19 adds 20 to 23 after 19 and shows its two hints. The 22 and 23
                ' subpanels then depend on their own radios and boxes.
                If Radio_P19_01_Si.Checked Then

                    TPanel_P19_01_01.mostrar_des()
                    TPanel_P19_01_01.Visible = True

                    TPanel_P19_01_02.mostrar_des()
                    TPanel_P19_01_02.Visible = True

                    Poner_Panel(Panel_DB_HS_20, Panel_DB_HS_19)
                    Poner_Panel(Panel_DB_HS_21, Panel_DB_HS_20)
                    Poner_Panel(Panel_DB_HS_22, Panel_DB_HS_21)
                    Poner_Panel(Panel_DB_HS_23, Panel_DB_HS_22)

                    If Radio_P22_01_Si.Checked Then

                        TPanel_P22_01_01.mostrar_des()
                        TPanel_P22_01_01.Visible = True

                        ' 22_01 and 22_02 are decided from checkbox state, not from paneles. 22_02
                        ' goes after 22_01 when Ckb_P22_01 is checked, otherwise directly after
                        ' 22.
                        If Ckb_P22_01.Checked Then

                            Poner_Panel(Panel_DB_HS_22_01, Panel_DB_HS_22)

                        Else

                            Quitar_Panel(Panel_DB_HS_22_01)

                        End If

                        If Ckb_P22_02.Checked Then 'Yeso

                            If Ckb_P22_01.Checked Then

                                Poner_Panel(Panel_DB_HS_22_02, Panel_DB_HS_22_01)

                            Else

                                Poner_Panel(Panel_DB_HS_22_02, Panel_DB_HS_22)

                            End If

                        Else

                            Quitar_Panel(Panel_DB_HS_22_02)

                        End If

                    Else

                        ' No answer or No to 22 hides its hint and removes both subpanels, even if
                        ' their boxes are still checked.
                        TPanel_P22_01_01.ocultar_des()
                        TPanel_P22_01_01.Visible = False
                        Quitar_Panel(Panel_DB_HS_22_01)
                        Quitar_Panel(Panel_DB_HS_22_02)

                    End If

                    If Radio_P23_01_Si.Checked = True Then

                        TPanel_P23_01_01.mostrar_des()
                        TPanel_P23_01_01.Visible = True

                        ' 23_01 needs both Radio_P23_01_Si and Ckb_P23_01. Without the radio it is
                        ' removed whatever the box says.
                        If Ckb_P23_01.Checked Then

                            Poner_Panel(Panel_DB_HS_23_01, Panel_DB_HS_23)

                        Else

                            Quitar_Panel(Panel_DB_HS_23_01)

                        End If

                    Else

                        Quitar_Panel(Panel_DB_HS_23_01)

                    End If

                Else

                    ' Without Si to 19, both hints are hidden and 20 to 23_01 are removed,
                    ' including the 22 and 23 subpanels.
                    TPanel_P19_01_01.ocultar_des()
                    TPanel_P19_01_01.Visible = False

                    TPanel_P19_01_02.ocultar_des()
                    TPanel_P19_01_02.Visible = False

                    Quitar_Panel(Panel_DB_HS_20)
                    Quitar_Panel(Panel_DB_HS_21)
                    Quitar_Panel(Panel_DB_HS_22)
                    Quitar_Panel(Panel_DB_HS_22_01)
                    Quitar_Panel(Panel_DB_HS_22_02)
                    Quitar_Panel(Panel_DB_HS_23)
                    Quitar_Panel(Panel_DB_HS_23_01)

                End If

            ElseIf Radio_P07_01_No.Checked = True Then '7 Reforma de estructura horizontal o vertial

                ' No to question 07 removes every panel the Si branch can place: 08 through 49 and
                ' the 17, 22 and 23 subpanels.
                Quitar_Panel(Panel_DB_HS_26)
                Quitar_Panel(Panel_DB_HS_27)
                Quitar_Panel(Panel_DB_HS_28)
                Quitar_Panel(Panel_DB_HS_29)
                Quitar_Panel(Panel_DB_HS_30)
                Quitar_Panel(Panel_DB_HS_31)
                Quitar_Panel(Panel_DB_HS_32)
                Quitar_Panel(Panel_DB_HS_33)
                Quitar_Panel(Panel_DB_HS_34)
                Quitar_Panel(Panel_DB_HS_35)
                Quitar_Panel(Panel_DB_HS_36)
                Quitar_Panel(Panel_DB_HS_37)
                Quitar_Panel(Panel_DB_HS_38)
                Quitar_Panel(Panel_DB_HS_39)
                Quitar_Panel(Panel_DB_HS_40)
                Quitar_Panel(Panel_DB_HS_41)
                Quitar_Panel(Panel_DB_HS_42)
                Quitar_Panel(Panel_DB_HS_43)
                Quitar_Panel(Panel_DB_HS_44)
                Quitar_Panel(Panel_DB_HS_45)
                Quitar_Panel(Panel_DB_HS_46)
                Quitar_Panel(Panel_DB_HS_47)
                Quitar_Panel(Panel_DB_HS_48)
                Quitar_Panel(Panel_DB_HS_49)
                Quitar_Panel(Panel_DB_HS_25)
                Quitar_Panel(Panel_DB_HS_24)
                Quitar_Panel(Panel_DB_HS_23_01)
                Quitar_Panel(Panel_DB_HS_23)
                Quitar_Panel(Panel_DB_HS_22_02)
                Quitar_Panel(Panel_DB_HS_22_01)
                Quitar_Panel(Panel_DB_HS_22)
                Quitar_Panel(Panel_DB_HS_21)
                Quitar_Panel(Panel_DB_HS_20)
                Quitar_Panel(Panel_DB_HS_19)
                Quitar_Panel(Panel_DB_HS_18)
                Quitar_Panel(Panel_DB_HS_17_07)
                Quitar_Panel(Panel_DB_HS_17_06)
                Quitar_Panel(Panel_DB_HS_17_05)
                Quitar_Panel(Panel_DB_HS_17_04)
                Quitar_Panel(Panel_DB_HS_17_03)
                Quitar_Panel(Panel_DB_HS_17_02)
                Quitar_Panel(Panel_DB_HS_17_01)
                Quitar_Panel(Panel_DB_HS_16)
                Quitar_Panel(Panel_DB_HS_15)
                Quitar_Panel(Panel_DB_HS_14)
                Quitar_Panel(Panel_DB_HS_13)
                Quitar_Panel(Panel_DB_HS_12)
                Quitar_Panel(Panel_DB_HS_11)
                Quitar_Panel(Panel_DB_HS_10)
                Quitar_Panel(Panel_DB_HS_09)
                Quitar_Panel(Panel_DB_HS_08)

            End If

            ' These four calls run on every guided pass, after all panel decisions above and
            ' whichever way Radio_P07_01 is answered. The Radio_01_texto branch does not call
            ' them.
            Modificar_paneis_en_funcion_dos_muros()

            Modificar_paneis_en_funcion_dos_solos()

            Modificar_paneis_en_funcion_das_fachadas()

            Modificar_paneis_en_funcion_das_cubertas()

        ElseIf Radio_01_texto.Checked = True Then

            ' Text mode shows the hint hidden in guided mode and removes the numbered panels from
            ' 04 through 76. This list includes 04_01 to 04_08 and 62 to 73, which guided mode
            ' does not place in this method. The _inicial panels and 01_01 are not in it.
            TPanel_P01_01_01.mostrar_des()
            TPanel_P01_01_01.Visible = True

            'Borrar
            Quitar_Panel(Panel_DB_HS_04)
            Quitar_Panel(Panel_DB_HS_04_01)
            Quitar_Panel(Panel_DB_HS_04_02)
            Quitar_Panel(Panel_DB_HS_04_03)
            Quitar_Panel(Panel_DB_HS_04_04)
            Quitar_Panel(Panel_DB_HS_04_05)
            Quitar_Panel(Panel_DB_HS_04_06)
            Quitar_Panel(Panel_DB_HS_04_07)
            Quitar_Panel(Panel_DB_HS_04_08)
            Quitar_Panel(Panel_DB_HS_05)
            Quitar_Panel(Panel_DB_HS_05_01)
            Quitar_Panel(Panel_DB_HS_05_02)
            Quitar_Panel(Panel_DB_HS_05_03)
            Quitar_Panel(Panel_DB_HS_06)
            Quitar_Panel(Panel_DB_HS_06_01)
            Quitar_Panel(Panel_DB_HS_06_02)
            Quitar_Panel(Panel_DB_HS_06_03)
            Quitar_Panel(Panel_DB_HS_06_04)
            Quitar_Panel(Panel_DB_HS_06_05)
            Quitar_Panel(Panel_DB_HS_06_06)
            Quitar_Panel(Panel_DB_HS_06_07)
            Quitar_Panel(Panel_DB_HS_06_08)
            Quitar_Panel(Panel_DB_HS_06_09)
            Quitar_Panel(Panel_DB_HS_06_10)
            Quitar_Panel(Panel_DB_HS_06_11)
            Quitar_Panel(Panel_DB_HS_06_12)
            Quitar_Panel(Panel_DB_HS_06_13)
            Quitar_Panel(Panel_DB_HS_06_14)
            Quitar_Panel(Panel_DB_HS_07)
            Quitar_Panel(Panel_DB_HS_08)
            Quitar_Panel(Panel_DB_HS_09)
            Quitar_Panel(Panel_DB_HS_10)
            Quitar_Panel(Panel_DB_HS_11)
            Quitar_Panel(Panel_DB_HS_12)
            Quitar_Panel(Panel_DB_HS_13)
            Quitar_Panel(Panel_DB_HS_14)
            Quitar_Panel(Panel_DB_HS_15)
            Quitar_Panel(Panel_DB_HS_16)
            Quitar_Panel(Panel_DB_HS_17_01)

            ' The 17 subpanels are removed from 17_07 down to 17_02, the reverse of the order in
            ' which the guided branch places them.
            Quitar_Panel(Panel_DB_HS_17_07)
            Quitar_Panel(Panel_DB_HS_17_06)
            Quitar_Panel(Panel_DB_HS_17_05)
            Quitar_Panel(Panel_DB_HS_17_04)
            Quitar_Panel(Panel_DB_HS_17_03)
            Quitar_Panel(Panel_DB_HS_17_02)
            Quitar_Panel(Panel_DB_HS_18)
            Quitar_Panel(Panel_DB_HS_19)
            Quitar_Panel(Panel_DB_HS_20)
            Quitar_Panel(Panel_DB_HS_21)
            Quitar_Panel(Panel_DB_HS_22)
            Quitar_Panel(Panel_DB_HS_22_01)
            Quitar_Panel(Panel_DB_HS_22_02)
            Quitar_Panel(Panel_DB_HS_23)
            Quitar_Panel(Panel_DB_HS_23_01)
            Quitar_Panel(Panel_DB_HS_24)
            Quitar_Panel(Panel_DB_HS_25)
            Quitar_Panel(Panel_DB_HS_26)
            Quitar_Panel(Panel_DB_HS_27)
            Quitar_Panel(Panel_DB_HS_28)
            Quitar_Panel(Panel_DB_HS_29)
            Quitar_Panel(Panel_DB_HS_30)
            Quitar_Panel(Panel_DB_HS_31)
            Quitar_Panel(Panel_DB_HS_32)
            Quitar_Panel(Panel_DB_HS_33)
            Quitar_Panel(Panel_DB_HS_34)
            Quitar_Panel(Panel_DB_HS_35)
            Quitar_Panel(Panel_DB_HS_36)
            Quitar_Panel(Panel_DB_HS_37)
            Quitar_Panel(Panel_DB_HS_38)
            Quitar_Panel(Panel_DB_HS_39)
            Quitar_Panel(Panel_DB_HS_40)
            Quitar_Panel(Panel_DB_HS_41)
            Quitar_Panel(Panel_DB_HS_42)
            Quitar_Panel(Panel_DB_HS_43)
            Quitar_Panel(Panel_DB_HS_44)
            Quitar_Panel(Panel_DB_HS_45)
            Quitar_Panel(Panel_DB_HS_46)
            Quitar_Panel(Panel_DB_HS_47)
            Quitar_Panel(Panel_DB_HS_48)
            Quitar_Panel(Panel_DB_HS_49)
            Quitar_Panel(Panel_DB_HS_50)
            Quitar_Panel(Panel_DB_HS_51)

            Quitar_Panel(Panel_DB_HS_52)
            Quitar_Panel(Panel_DB_HS_53)
            Quitar_Panel(Panel_DB_HS_54)
            Quitar_Panel(Panel_DB_HS_55)
            Quitar_Panel(Panel_DB_HS_56)
            Quitar_Panel(Panel_DB_HS_57)
            Quitar_Panel(Panel_DB_HS_59)
            Quitar_Panel(Panel_DB_HS_60)
            Quitar_Panel(Panel_DB_HS_61)

            Quitar_Panel(Panel_DB_HS_62)
            Quitar_Panel(Panel_DB_HS_63)
            Quitar_Panel(Panel_DB_HS_64)
            Quitar_Panel(Panel_DB_HS_65)
            Quitar_Panel(Panel_DB_HS_66)
            Quitar_Panel(Panel_DB_HS_67)
            Quitar_Panel(Panel_DB_HS_68)
            Quitar_Panel(Panel_DB_HS_69)
            Quitar_Panel(Panel_DB_HS_70)
            Quitar_Panel(Panel_DB_HS_71)
            Quitar_Panel(Panel_DB_HS_72)
            Quitar_Panel(Panel_DB_HS_73)

            Quitar_Panel(Panel_DB_HS_74)
            Quitar_Panel(Panel_DB_HS_75)
            Quitar_Panel(Panel_DB_HS_76)

        End If

    End Sub

#End Region

    ''' <summary>
    ''' CheckedChanged fires both when Radio_P03_01_No becomes checked and when it becomes
    ''' unchecked, so the layout below runs on either change.
    ''' </summary>
    Private Sub Radio_P03_01_No_CheckedChanged(sender As Object, e As EventArgs) Handles Radio_P03_01_No.CheckedChanged

        ' Runs Colocacion_seccion_DB_HS_1, not the placement method in this file.
        Colocacion_seccion_DB_HS_1()

    End Sub

End Class
