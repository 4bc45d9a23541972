' Partial form logic for questions P07 to P10 of the DB HS questionnaire. Each Si/No radio pair
' shows or hides a sub-panel with mostrar_des/ocultar_des plus Visible, or toggles a warning
' control. The P07 pair also builds or tears down the chain of question panels from Panel_DB_HS_08
' onward, using Poner_Panel, Quitar_Panel and membership checks on the shared paneles array. Every
' chain edit runs before Modificar_paneis_en_funcion_das_cubertas, which is called last in both
' P07 handlers. The Cargar_idioma_* methods load language-specific RTF text into the information
' controls of panels 08, 09 and 10.
Imports TXT_Modulos.Funciones
Imports Bases_de_datos.BD
Imports funciones.Funciones_cadenas

Imports Tipos_de_datos.Tipos_datos
Imports formularios_comunes.Form_Lista_Id


Imports System.IO
Imports formularios_comunes


Imports Idiomas.IdiomasUtilidades
Imports Variables_comunes.Cadenas_constantes_idiomas


Imports TXTextControl
Imports TXTextControl.Tables

Partial Public Class Form_Codigo_Tecnico_DB_HS
    Inherits formulario_resx.form_resx

#Region "VARIABLES"


    ''' <summary>
    ''' Answering Si to P07 rebuilds the whole panel chain from 08 onward, reading the current
    ''' Checked state of many later questions, so the chain matches answers the user already gave,
    ''' even after a previous No removed every panel.
    ''' </summary>
    Private Sub Radio_P07_01_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P07_01_Si.CheckedChanged
        ' CheckedChanged fires on the radio that gains the check and on the one that loses it, so
        ' only the newly selected radio acts.
        If Radio_P07_01_Si.Checked Then

            ' Each description sub-panel is shown in two steps, mostrar_des followed by Visible =
            ' True; the hide path mirrors this with ocultar_des and Visible = False.
            TPanel_P07_01.mostrar_des()
            TPanel_P07_01.Visible = True

            TPanel_P07_02.mostrar_des()
            TPanel_P07_02.Visible = True

            ' The base chain links each panel to the one before it, 08 to 07, 09 to 08 and so on
            ' up to 14. The second argument is the anchor panel.
            Poner_Panel(Panel_DB_HS_08, Panel_DB_HS_07)
            Poner_Panel(Panel_DB_HS_09, Panel_DB_HS_08)
            Poner_Panel(Panel_DB_HS_10, Panel_DB_HS_09)
            Poner_Panel(Panel_DB_HS_11, Panel_DB_HS_10)
            Poner_Panel(Panel_DB_HS_12, Panel_DB_HS_11)
            Poner_Panel(Panel_DB_HS_13, Panel_DB_HS_12)
            Poner_Panel(Panel_DB_HS_14, Panel_DB_HS_13)



            ' Panel 16 is anchored on 14 even though 14 may be removed a few lines below when
            ' Ckb_P12_01 is unchecked. Panel 15, which would sit between them, is only added in
            ' the Ckb_P12_02 block.
            Poner_Panel(Panel_DB_HS_16, Panel_DB_HS_14)
            Poner_Panel(Panel_DB_HS_17_01, Panel_DB_HS_16)
            Poner_Panel(Panel_DB_HS_18, Panel_DB_HS_17_01)
            Poner_Panel(Panel_DB_HS_19, Panel_DB_HS_18)
            '--------------------------------------------------------------------------

            Poner_Panel(Panel_DB_HS_24, Panel_DB_HS_19)
            ' Panel 24 is anchored directly on 19 here. Panels 20 to 23 are anchored on 19 and on
            ' each other only later, inside the Radio_P19_01_Si block.
            Poner_Panel(Panel_DB_HS_25, Panel_DB_HS_24)

            'Panel 25 : Radio_P25_02_Si


            If Ckb_P12_01.Checked Then
                ' With Ckb_P12_01 checked, 14 and 25 are placed again with the same anchors used
                ' above, and the chain is extended through 27, 29, 33, 35, 36 and 37. The
                ' odd-numbered gaps (26, 28, 30 to 32, 34) are filled below only when their own
                ' questions are answered Si.
                Poner_Panel(Panel_DB_HS_14, Panel_DB_HS_13)

                Poner_Panel(Panel_DB_HS_25, Panel_DB_HS_24)

                ' Panel 27 is anchored on 25 rather than on 26, because 26 is optional and only
                ' inserted after 25 when Radio_P25_02_Si is checked.
                Poner_Panel(Panel_DB_HS_27, Panel_DB_HS_25)

                'Panel 27 : Radio_P27_01_Si

                Poner_Panel(Panel_DB_HS_29, Panel_DB_HS_27)
                'POner doble cubierta
                Poner_Panel(Panel_DB_HS_33, Panel_DB_HS_29)

                Poner_Panel(Panel_DB_HS_35, Panel_DB_HS_33)

                'Panel 35 : Radio_P35_01_Si
                Poner_Panel(Panel_DB_HS_36, Panel_DB_HS_35)
                'Panel 36 : Radio_P36_01_Si
                Poner_Panel(Panel_DB_HS_37, Panel_DB_HS_36)

                ' Each optional panel is either anchored on its parent or removed, so re-running
                ' this handler leaves no stale optional panel behind.
                If (Radio_P25_02_Si.Checked) Then
                    Poner_Panel(Panel_DB_HS_26, Panel_DB_HS_25)
                Else
                    Quitar_Panel(Panel_DB_HS_26)
                End If


                'Panel 26 : Radio_P26_01_Si

                If (Radio_P27_01_Si.Checked) Then
                    Poner_Panel(Panel_DB_HS_28, Panel_DB_HS_27)
                Else
                    Quitar_Panel(Panel_DB_HS_28)
                End If

                ' Panels 30 to 32 form a sub-chain hanging from 29. They are added or removed
                ' together, depending only on Radio_P29_02_Si.
                If (Radio_P29_02_Si.Checked) Then
                    Poner_Panel(Panel_DB_HS_30, Panel_DB_HS_29)

                    Poner_Panel(Panel_DB_HS_31, Panel_DB_HS_30)

                    Poner_Panel(Panel_DB_HS_32, Panel_DB_HS_31)

                Else


                    Quitar_Panel(Panel_DB_HS_30)
                    Quitar_Panel(Panel_DB_HS_31)
                    Quitar_Panel(Panel_DB_HS_32)


                End If

                ' Panel 34 depends on the innermost P33 answer. When Radio_P33_01_Si is checked,
                ' the intermediate sub-panel and its Si/No answer decide first. If that answer is
                ' No, the work is delegated to Sub_Radio_P33_01_Si_01_No. If neither intermediate
                ' radio is checked, panel 34 and its warning are left unchanged.
                If ((Radio_P33_01_Si.Checked)) Then
                    TPanel_P33_01_01.mostrar_des()
                    TPanel_P33_01_01.Visible = True
                    If ((Radio_P33_01_Si_01_Si.Checked)) Then
                        TPanel_P33_01_01_01.mostrar_des()
                        TPanel_P33_01_01_01.Visible = True

                        ' Only Radio_P33_01_Si_01_Si_01_Si checked hides the warning and anchors
                        ' 34 on 33. Any other state shows the warning and removes 34.
                        If ((Radio_P33_01_Si_01_Si_01_Si.Checked)) Then
                            Control_advertencia_P33_01.Visible = False
                            Poner_Panel(Panel_DB_HS_34, Panel_DB_HS_33)

                        Else

                            Control_advertencia_P33_01.Visible = True
                            Quitar_Panel(Panel_DB_HS_34)
                        End If
                    ElseIf ((Radio_P33_01_Si_01_No.Checked)) Then
                        Sub_Radio_P33_01_Si_01_No()
                    End If

                Else
                    ' When P33_01 is not Si, the intermediate sub-panel is skipped and
                    ' TPanel_P33_01_01_01 is shown directly. Panel 34 then follows the same
                    ' innermost-answer rule as above.
                    TPanel_P33_01_01_01.mostrar_des()
                    TPanel_P33_01_01_01.Visible = True

                    If ((Radio_P33_01_Si_01_Si_01_Si.Checked)) Then
                        Control_advertencia_P33_01.Visible = False
                        Poner_Panel(Panel_DB_HS_34, Panel_DB_HS_33)

                    Else


                        Control_advertencia_P33_01.Visible = True
                        Quitar_Panel(Panel_DB_HS_34)
                    End If

                End If

            Else

                ' Ckb_P12_01 unchecked removes 14, 25 and all of 26 to 37, including the panels
                ' placed unconditionally earlier in this handler.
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

            ' The Ckb_P12_02 block runs after the Ckb_P12_01 block because it reads paneles to see
            ' whether 14 survived.
            If Ckb_P12_02.Checked Then
                TPanel_P12_01_02.mostrar_des()
                TPanel_P12_01_02.Visible = True
                ' Panel 15 goes after 14 if 14 is present, otherwise after 13. For example, with
                ' Ckb_P12_01 unchecked, 14 was just removed, IndexOf returns -1, and 15 is
                ' anchored on 13.
                If Array.IndexOf(paneles, Panel_DB_HS_14) > -1 Then
                    Poner_Panel(Panel_DB_HS_15, Panel_DB_HS_14)
                Else
                    Poner_Panel(Panel_DB_HS_15, Panel_DB_HS_13)
                End If

                ' Panel 38 follows the last panel of the P12_01 chain (37) when that chain exists,
                ' otherwise it follows 24. This uses the checkbox state, not a paneles lookup.
                If Ckb_P12_01.Checked Then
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
                ' Panel 49 is anchored on 47 unconditionally, while 48 is anchored on 47 only when
                ' Radio_P47_01_Si is checked.
                Poner_Panel(Panel_DB_HS_49, Panel_DB_HS_47)

                ' The four P47 description sub-panels are only shown here and are never hidden in
                ' this handler.
                If (Radio_P47_01_Si.Checked) Then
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
                    Quitar_Panel(Panel_DB_HS_48)
                End If



            Else
                ' Unchecking Ckb_P12_02 hides its description and removes 15 and the whole 38 to
                ' 49 range in one pass.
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


            ' Panels 17_02 to 17_07 each belong to one Ckb_P17_01_0n checkbox. Each present panel
            ' is anchored on the nearest earlier 17_xx panel still in paneles, falling back to
            ' 17_01. The blocks must run in this ascending order, because each lookup relies on
            ' the removals and additions made by the blocks before it.
            If Ckb_P17_01_01.Checked Then
                Poner_Panel(Panel_DB_HS_17_02, Panel_DB_HS_17_01)
            Else
                Quitar_Panel(Panel_DB_HS_17_02)
            End If

            If Ckb_P17_01_02.Checked Then
                ' Panel 17_03 goes after 17_02 if 17_02 was kept by the previous block, otherwise
                ' after 17_01.
                If Array.IndexOf(paneles, Panel_DB_HS_17_02) > -1 Then
                    Poner_Panel(Panel_DB_HS_17_03, Panel_DB_HS_17_02)

                Else
                    Poner_Panel(Panel_DB_HS_17_03, Panel_DB_HS_17_01)
                End If
            Else
                Quitar_Panel(Panel_DB_HS_17_03)
            End If

            If Ckb_P17_01_03.Checked Then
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

            ' Worked case: with 01 unchecked, 02 checked and 03 unchecked, 17_02 is removed, 17_03
            ' sits on 17_01 and 17_04 is removed. Here 17_04 is absent but 17_03 is present, so
            ' 17_05 is anchored on 17_03.
            If Ckb_P17_01_04.Checked Then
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

            If Ckb_P17_01_05.Checked Then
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

            ' Panel 17_07 has the longest fallback list. It searches downward from 17_06 to 17_02
            ' and uses 17_01 when none of them is present.
            If Ckb_P17_01_06.Checked Then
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


            ' Radio_P19_01_Si inserts 20 to 23 as a straight chain after 19. Their optional
            ' children 22_01, 22_02 and 23_01 are decided by the nested radios and checkboxes
            ' below.
            If (Radio_P19_01_Si.Checked) Then
                TPanel_P19_01_01.mostrar_des()
                TPanel_P19_01_01.Visible = True

                TPanel_P19_01_02.mostrar_des()
                TPanel_P19_01_02.Visible = True

                Poner_Panel(Panel_DB_HS_20, Panel_DB_HS_19)

                Poner_Panel(Panel_DB_HS_21, Panel_DB_HS_20)

                Poner_Panel(Panel_DB_HS_22, Panel_DB_HS_21)

                Poner_Panel(Panel_DB_HS_23, Panel_DB_HS_22)

                If (Radio_P22_01_Si.Checked) Then
                    TPanel_P22_01_01.mostrar_des()
                    TPanel_P22_01_01.Visible = True

                    ' Panel 22_01 appears only when both Radio_P22_01_Si and Ckb_P22_01 are
                    ' checked.
                    If Ckb_P22_01.Checked Then
                        Poner_Panel(Panel_DB_HS_22_01, Panel_DB_HS_22)
                    Else
                        Quitar_Panel(Panel_DB_HS_22_01)
                    End If

                    ' Panel 22_02 is anchored on 22_01 when Ckb_P22_01 is checked, otherwise
                    ' directly on 22. The choice reads the checkbox, not paneles.
                    If Ckb_P22_02.Checked Then
                        If Ckb_P22_01.Checked Then
                            Poner_Panel(Panel_DB_HS_22_02, Panel_DB_HS_22_01)
                        Else
                            Poner_Panel(Panel_DB_HS_22_02, Panel_DB_HS_22)
                        End If
                    Else
                        Quitar_Panel(Panel_DB_HS_22_02)
                    End If


                Else
                    TPanel_P22_01_01.ocultar_des()
                    TPanel_P22_01_01.Visible = False

                    Quitar_Panel(Panel_DB_HS_22_01)
                    Quitar_Panel(Panel_DB_HS_22_02)

                End If


                ' Panel 23_01 requires both Radio_P23_01_Si and Ckb_P23_01. If either is
                ' unchecked, the panel is removed.
                If (Radio_P23_01_Si.Checked) Then
                    TPanel_P23_01_01.mostrar_des()
                    TPanel_P23_01_01.Visible = True

                    If Ckb_P23_01.Checked Then
                        Poner_Panel(Panel_DB_HS_23_01, Panel_DB_HS_23)
                    Else
                        Quitar_Panel(Panel_DB_HS_23_01)

                    End If
                Else
                    Quitar_Panel(Panel_DB_HS_23_01)
                End If
            Else

                ' P19 not Si removes 20 to 23 together with their optional children, so none of
                ' them can stay anchored on a removed parent.
                Quitar_Panel(Panel_DB_HS_20)
                Quitar_Panel(Panel_DB_HS_21)
                Quitar_Panel(Panel_DB_HS_22)
                Quitar_Panel(Panel_DB_HS_22_01)
                Quitar_Panel(Panel_DB_HS_22_02)

                Quitar_Panel(Panel_DB_HS_23)
                Quitar_Panel(Panel_DB_HS_23_01)

            End If



            ' This is called after every Poner_Panel/Quitar_Panel of the handler, so it sees the
            ' final panel set.
            Modificar_paneis_en_funcion_das_cubertas()

        End If
    End Sub


    ''' <summary>
    ''' Answering No to P07 hides both P07 description sub-panels and removes every panel from 49
    ''' down to 08. Panel 07 itself stays.
    ''' </summary>
    Private Sub Radio_P07_01_No_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P07_01_No.CheckedChanged
        If Radio_P07_01_No.Checked Then

            TPanel_P07_01.ocultar_des()
            TPanel_P07_01.Visible = False

            TPanel_P07_02.ocultar_des()
            TPanel_P07_02.Visible = False

            ' The removals run roughly from the deepest panels back toward 08: the 26 to 49 block
            ' first, then 25 and 24, the 23/22 children before their parents, then 19 down to 08.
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
            ' The 17_xx panels are removed from 17_07 down to 17_01, the reverse of the order in
            ' which they are anchored.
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

            ' As in the Si handler, this runs only after all removals are done.
            Modificar_paneis_en_funcion_das_cubertas()
        End If

    End Sub


    ''' <summary>
    ''' The P07 first sub-question only toggles its warning: Si hides Control_advertencia_P07_01 and
    ''' No shows it. No panels change.
    ''' </summary>
    Private Sub Radio_P07_01_Si_01_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P07_01_Si_01_Si.CheckedChanged
        If Radio_P07_01_Si_01_Si.Checked Then
            Control_advertencia_P07_01.Visible = False

        End If
    End Sub


    Private Sub Radio_P07_01_Si_01_No_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P07_01_Si_01_No.CheckedChanged
        If Radio_P07_01_Si_01_No.Checked Then
            Control_advertencia_P07_01.Visible = True

        End If
    End Sub


    ''' <summary>
    ''' The second P07 sub-question shows or hides its nested description TPanel_P07_02_01. The
    ''' nested question's own radios toggle Control_advertencia_P07_02.
    ''' </summary>
    Private Sub Radio_P07_01_Si_02_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P07_01_Si_02_Si.CheckedChanged
        If Radio_P07_01_Si_02_Si.Checked Then
            TPanel_P07_02_01.mostrar_des()
            TPanel_P07_02_01.Visible = True

        End If
    End Sub

    Private Sub Radio_P07_01_Si_02_No_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P07_01_Si_02_No.CheckedChanged
        If Radio_P07_01_Si_02_No.Checked Then
            TPanel_P07_02_01.ocultar_des()
            TPanel_P07_02_01.Visible = False

        End If
    End Sub


    ''' <summary>
    ''' Si on the nested P07_02 question hides the warning; the No handler below shows it.
    ''' </summary>
    Private Sub Radio_P07_01_Si_02_Si_01_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P07_01_Si_02_Si_01_Si.CheckedChanged
        If Radio_P07_01_Si_02_Si_01_Si.Checked Then
            Control_advertencia_P07_02.Visible = False
        End If
    End Sub


    Private Sub Radio_P07_01_Si_02_Si_01_No_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P07_01_Si_02_Si_01_No.CheckedChanged
        If Radio_P07_01_Si_02_Si_01_No.Checked Then
            Control_advertencia_P07_02.Visible = True
        End If
    End Sub

#End Region

#Region "DB HS 08"

    ''' <summary>
    ''' Builds one resource name from RTF_P07_02 plus the language's RTF extension, fetches that
    ''' embedded stream once and passes the same stream to all three P08 information controls.
    ''' </summary>
    Private Sub Cargar_idioma_Panel_DB_HS_08(ByVal idioma As Idiomas.IdiomasUtilidades.Idiomas)

        Dim recurso As String


        ' The resource name depends only on the idioma argument, so each language loads its own
        ' RTF version of the same text.
        Dim stream_idioma As Stream = Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(RTF_P07_02 & Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(idioma))
        Control_informacion_P08_01.Cargar_RTF(stream_idioma, RichTextBoxStreamType.RichText, "")
        Control_informacion_P08_02.Cargar_RTF(stream_idioma, RichTextBoxStreamType.RichText, "")
        Control_informacion_P08_03.Cargar_RTF(stream_idioma, RichTextBoxStreamType.RichText, "")


    End Sub
    ''' <summary>
    ''' The P08_01 answer shows or hides both of its description sub-panels together. The warnings
    ''' inside them are driven by the separate handlers below.
    ''' </summary>
    Private Sub Radio_P08_01_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P08_01_Si.CheckedChanged
        If Radio_P08_01_Si.Checked Then
            TPanel_P08_01_01.mostrar_des()
            TPanel_P08_01_01.Visible = True
            TPanel_P08_01_02.mostrar_des()
            TPanel_P08_01_02.Visible = True

        End If
    End Sub

    Private Sub Radio_P08_01_No_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P08_01_No.CheckedChanged
        If Radio_P08_01_No.Checked Then
            TPanel_P08_01_01.ocultar_des()
            TPanel_P08_01_01.Visible = False
            TPanel_P08_01_02.ocultar_des()
            TPanel_P08_01_02.Visible = False

        End If
    End Sub



    ''' <summary>
    ''' Each P08 sub-question follows the same rule: Si hides its warning control and No shows it.
    ''' P08_01_01 drives advertencia 01, P08_01_02 drives 02, P08_02 drives 03 and P08_03_01 drives
    ''' 04.
    ''' </summary>
    Private Sub Radio_P08_01_Si_01_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P08_01_Si_01_Si.CheckedChanged
        If Radio_P08_01_Si_01_Si.Checked Then
            Control_advertencia_P08_01.Visible = False
        End If
    End Sub

    Private Sub Radio_P08_01_Si_01_No_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P08_01_Si_01_No.CheckedChanged
        If Radio_P08_01_Si_01_No.Checked Then
            Control_advertencia_P08_01.Visible = True
        End If
    End Sub

    Private Sub Radio_P08_01_Si_02_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P08_01_Si_02_Si.CheckedChanged
        If Radio_P08_01_Si_02_Si.Checked Then
            Control_advertencia_P08_02.Visible = False
        End If
    End Sub

    Private Sub Radio_P08_01_Si_02_No_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P08_01_Si_02_No.CheckedChanged
        If Radio_P08_01_Si_02_No.Checked Then
            Control_advertencia_P08_02.Visible = True
        End If
    End Sub

    Private Sub Radio_P08_02_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P08_02_Si.CheckedChanged
        If Radio_P08_02_Si.Checked Then
            Control_advertencia_P08_03.Visible = False
        End If
    End Sub

    Private Sub Radio_P08_02_No_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P08_02_No.CheckedChanged
        If Radio_P08_02_No.Checked Then
            Control_advertencia_P08_03.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' P08_03 shows or hides TPanel_P08_03_01, which holds the P08_03_01 question whose answer
    ''' drives Control_advertencia_P08_04.
    ''' </summary>
    Private Sub Radio_P08_03_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P08_03_Si.CheckedChanged
        If Radio_P08_03_Si.Checked Then
            TPanel_P08_03_01.mostrar_des()
            TPanel_P08_03_01.Visible = True

        End If
    End Sub

    Private Sub Radio_P08_03_No_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P08_03_No.CheckedChanged
        If Radio_P08_03_No.Checked Then
            TPanel_P08_03_01.ocultar_des()
            TPanel_P08_03_01.Visible = False

        End If
    End Sub

    Private Sub Radio_P08_03_Si_01_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P08_03_Si_01_Si.CheckedChanged
        If Radio_P08_03_Si_01_Si.Checked Then
            Control_advertencia_P08_04.Visible = False
        End If
    End Sub

    Private Sub Radio_P08_03_Si_01_No_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P08_03_Si_01_No.CheckedChanged
        If Radio_P08_03_Si_01_No.Checked Then
            Control_advertencia_P08_04.Visible = True
        End If
    End Sub



#End Region

#Region "DB HS 9"

    ''' <summary>
    ''' Loads the same RTF_P07_02-based resource for the chosen language into the single P09
    ''' information control.
    ''' </summary>
    Private Sub Cargar_idioma_Panel_DB_HS_09(ByVal idioma As Idiomas.IdiomasUtilidades.Idiomas)

        Dim recurso As String


        Dim stream_idioma As Stream = Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(RTF_P07_02 & Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(idioma))
        Control_informacion_P09_01.Cargar_RTF(stream_idioma, RichTextBoxStreamType.RichText, "")


    End Sub

    ''' <summary>
    ''' P09_01 shows or hides TPanel_P09_01_01. The nested answer toggles
    ''' Control_advertencia_P09_01, hidden on Si and shown on No.
    ''' </summary>
    Private Sub Radio_P09_01_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P09_01_Si.CheckedChanged
        If Radio_P09_01_Si.Checked Then
            TPanel_P09_01_01.mostrar_des()
            TPanel_P09_01_01.Visible = True

        End If
    End Sub

    Private Sub Radio_P09_01_No_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P09_01_No.CheckedChanged
        If Radio_P09_01_No.Checked Then
            TPanel_P09_01_01.ocultar_des()
            TPanel_P09_01_01.Visible = False

        End If
    End Sub

    Private Sub Radio_P09_01_Si_01_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P09_01_Si_01_Si.CheckedChanged
        If Radio_P09_01_Si_01_Si.Checked Then
            Control_advertencia_P09_01.Visible = False
        End If
    End Sub

    Private Sub Radio_P09_01_Si_01_No_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P09_01_Si_01_No.CheckedChanged
        If Radio_P09_01_Si_01_No.Checked Then
            Control_advertencia_P09_01.Visible = True
        End If
    End Sub


#End Region

#Region "DB HS 10"
    ''' <summary>
    ''' Fetches one stream for the chosen language, again from the RTF_P07_02-based resource name,
    ''' and passes it to all six P10 information controls in order.
    ''' </summary>
    Private Sub Cargar_idioma_Panel_DB_HS_10(ByVal idioma As Idiomas.IdiomasUtilidades.Idiomas)

        Dim recurso As String


        Dim stream_idioma As Stream = Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(RTF_P07_02 & Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(idioma))
        Control_informacion_P10_01.Cargar_RTF(stream_idioma, RichTextBoxStreamType.RichText, "")
        Control_informacion_P10_02.Cargar_RTF(stream_idioma, RichTextBoxStreamType.RichText, "")
        Control_informacion_P10_03.Cargar_RTF(stream_idioma, RichTextBoxStreamType.RichText, "")
        Control_informacion_P10_04.Cargar_RTF(stream_idioma, RichTextBoxStreamType.RichText, "")
        Control_informacion_P10_05.Cargar_RTF(stream_idioma, RichTextBoxStreamType.RichText, "")
        Control_informacion_P10_06.Cargar_RTF(stream_idioma, RichTextBoxStreamType.RichText, "")

    End Sub


    ''' <summary>
    ''' The three P10 questions each control one description sub-panel: TPanel_P10_01_01,
    ''' TPanel_P10_02_01 and TPanel_P10_03_01 respectively. None of them touch the panel chain or
    ''' any warning.
    ''' </summary>
    Private Sub Radio_P10_01_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P10_01_Si.CheckedChanged
        If Radio_P10_01_Si.Checked Then
            TPanel_P10_01_01.mostrar_des()
            TPanel_P10_01_01.Visible = True

        End If
    End Sub

    Private Sub Radio_P10_01_No_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P10_01_No.CheckedChanged
        If Radio_P10_01_No.Checked Then
            TPanel_P10_01_01.ocultar_des()
            TPanel_P10_01_01.Visible = False

        End If
    End Sub

    Private Sub Radio_P10_02_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P10_02_Si.CheckedChanged
        If Radio_P10_02_Si.Checked Then
            TPanel_P10_02_01.mostrar_des()
            TPanel_P10_02_01.Visible = True

        End If
    End Sub

    Private Sub Radio_P10_02_No_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P10_02_No.CheckedChanged
        If Radio_P10_02_No.Checked Then
            TPanel_P10_02_01.ocultar_des()
            TPanel_P10_02_01.Visible = False

        End If
    End Sub
    ''' <summary>
    ''' Same pattern as P10_01 and P10_02: Si shows TPanel_P10_03_01 with mostrar_des and Visible,
    ''' No hides it with ocultar_des.
    ''' </summary>
    Private Sub Radio_P10_03_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P10_03_Si.CheckedChanged
        If Radio_P10_03_Si.Checked Then
            TPanel_P10_03_01.mostrar_des()
            TPanel_P10_03_01.Visible = True

        End If
    End Sub

    Private Sub Radio_P10_03_No_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P10_03_No.CheckedChanged
        If Radio_P10_03_No.Checked Then
            TPanel_P10_03_01.ocultar_des()
            TPanel_P10_03_01.Visible = False

        End If
    End Sub

#End Region

End Class
