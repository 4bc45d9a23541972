' Event handlers for part of a questionnaire form react to radio buttons and checkboxes by showing
' or hiding warning controls, expanding or collapsing TPanel sections, and adding or removing
' whole question panels. For warnings, the Si button of a pair hides the warning and No shows it.
' For TPanel sections, Si usually expands and No collapses, but the P12_01 and P15_01 pairs work
' the other way round. Ckb_P12_01 and Ckb_P12_02 each build a long chain of panels with
' Poner_Panel, where each panel is anchored on one placed earlier, and take the chain down with
' Quitar_Panel. The Ckb_P17 checkboxes each place one panel, anchored on the nearest earlier panel
' found in the shared paneles array. The Cargar_idioma_Panel_DB_HS_* methods open one embedded RTF
' resource for the chosen language and pass that stream to the information controls of a section.
Imports Tipos_basicos.bidiomensional
Imports System.IO

Partial Public Class Form_Codigo_Tecnico_DB_HS
    Inherits formulario_resx.form_resx

#Region "Índices"

#Region "DB-HS 3"

#Region "DB-HS 3.1"

    ''' <summary>
    ''' Only the button that became checked acts. CheckedChanged also fires on the button of the
    ''' pair that is being cleared, so without the Checked test that handler would run its own
    ''' action too. Choosing Si here hides the P10_01 warning; the matching No handler shows it.
    ''' </summary>
    Private Sub Radio_P10_01_Si_01_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P10_01_Si_01_Si.CheckedChanged

        If Radio_P10_01_Si_01_Si.Checked = True Then

            Control_advertencia_P10_01.Visible = False

        End If

    End Sub

    ''' <summary>
    ''' No on the P10_01 follow-up shows the warning. In this file only the Si handler above hides
    ''' it again.
    ''' </summary>
    Private Sub Radio_P10_01_Si_01_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P10_01_Si_01_No.CheckedChanged

        If Radio_P10_01_Si_01_No.Checked = True Then

            Control_advertencia_P10_01.Visible = True

        End If

    End Sub

    ''' <summary>
    ''' Same Si-hides, No-shows warning rule as P10_01, applied to the P10_02 follow-up.
    ''' </summary>
    Private Sub Radio_P10_02_Si_01_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P10_02_Si_01_Si.CheckedChanged

        If Radio_P10_02_Si_01_Si.Checked = True Then

            Control_advertencia_P10_02.Visible = False

        End If

    End Sub

    Private Sub Radio_P10_02_Si_01_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P10_02_Si_01_No.CheckedChanged

        If Radio_P10_02_Si_01_No.Checked = True Then

            Control_advertencia_P10_02.Visible = True

        End If

    End Sub

    ''' <summary>
    ''' Same warning rule, applied to the P10_03 follow-up.
    ''' </summary>
    Private Sub Radio_P10_03_Si_01_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P10_03_Si_01_Si.CheckedChanged

        If Radio_P10_03_Si_01_Si.Checked = True Then

            Control_advertencia_P10_03.Visible = False

        End If

    End Sub

    Private Sub Radio_P10_03_Si_01_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P10_03_Si_01_No.CheckedChanged

        If Radio_P10_03_Si_01_No.Checked = True Then

            Control_advertencia_P10_03.Visible = True

        End If

    End Sub

#End Region

#Region "DB-HS 3.2"

    ''' <summary>
    ''' Carga el idioma del panel del rtf
    ''' </summary>
    ''' <param name="idioma"> se selecciona el idioma que hay que cargar</param>
    Private Sub Cargar_idioma_Panel_DB_HS_11(ByVal idioma As Idiomas.IdiomasUtilidades.Idiomas)

        ' The resource name is RTF_P07_02 with the language-specific RTF extension appended, so
        ' each language selects its own embedded document. All six P11 information controls below
        ' receive this one Stream object.
        Dim Asm As Stream = Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(RTF_P07_02 & Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(idioma))


        ' Both path arguments passed to Cargar_RTF are empty strings; ruta_inter0 is only a copy
        ' of ruta_inter.
        Dim ruta_inter As String = ""

        Dim ruta_inter0 As String = ruta_inter
        ' Each call passes the RichText stream type and the ata_que_se_peche display mode. The
        ' calls run in control order, P11_01 to P11_06, on the same stream.
        Control_informacion_P11_01.Cargar_RTF(Asm, RichTextBoxStreamType.RichText, ruta_inter, "", ruta_inter0, Controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
        Control_informacion_P11_02.Cargar_RTF(Asm, RichTextBoxStreamType.RichText, ruta_inter, "", ruta_inter0, Controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
        Control_informacion_P11_03.Cargar_RTF(Asm, RichTextBoxStreamType.RichText, ruta_inter, "", ruta_inter0, Controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
        Control_informacion_P11_04.Cargar_RTF(Asm, RichTextBoxStreamType.RichText, ruta_inter, "", ruta_inter0, Controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
        Control_informacion_P11_05.Cargar_RTF(Asm, RichTextBoxStreamType.RichText, ruta_inter, "", ruta_inter0, Controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
        Control_informacion_P11_06.Cargar_RTF(Asm, RichTextBoxStreamType.RichText, ruta_inter, "", ruta_inter0, Controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)

    End Sub
#End Region

#Region "DB-HS 3.3"

    ''' <summary>
    ''' Si expands the P11_01 subsection: mostrar_des is called first, then Visible is set. The No
    ''' handler calls ocultar_des and then clears Visible.
    ''' </summary>
    Private Sub Radio_P11_01_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P11_01_Si.CheckedChanged

        If Radio_P11_01_Si.Checked = True Then
            TPanel_P11_01_01.mostrar_des()
            TPanel_P11_01_01.Visible = True
        End If

    End Sub

    Private Sub Radio_P11_01_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P11_01_No.CheckedChanged

        ' No collapses TPanel_P11_01_01 in the same two steps, method call first and Visible
        ' second.
        If Radio_P11_01_No.Checked = True Then
            TPanel_P11_01_01.ocultar_des()
            TPanel_P11_01_01.Visible = False
        End If

    End Sub

    Private Sub Radio_P11_02_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P11_02_Si.CheckedChanged

        If Radio_P11_02_Si.Checked = True Then
            TPanel_P11_02_01.mostrar_des()
            TPanel_P11_02_01.Visible = True
        End If

    End Sub

    Private Sub Radio_P11_02_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P11_02_No.CheckedChanged

        If Radio_P11_02_No.Checked = True Then
            TPanel_P11_02_01.ocultar_des()
            TPanel_P11_02_01.Visible = False
        End If

    End Sub

    Private Sub Radio_P11_03_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P11_03_Si.CheckedChanged

        If Radio_P11_03_Si.Checked = True Then
            TPanel_P11_03_01.mostrar_des()
            TPanel_P11_03_01.Visible = True
        End If

    End Sub

    Private Sub Radio_P11_03_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P11_03_No.CheckedChanged

        If Radio_P11_03_No.Checked = True Then
            TPanel_P11_03_01.ocultar_des()
            TPanel_P11_03_01.Visible = False
        End If

    End Sub

#End Region

#Region "DB-HS 3.4"

    ''' <summary>
    ''' Warning for the question nested under P11_01, using the same rule: Si hides
    ''' Control_advertencia_P11_01 and No shows it.
    ''' </summary>
    Private Sub Radio_P11_01_Si_01_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P11_01_Si_01_Si.CheckedChanged

        If Radio_P11_01_Si_01_Si.Checked = True Then

            Control_advertencia_P11_01.Visible = False

        End If

    End Sub

    Private Sub Radio_P11_01_Si_01_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P11_01_Si_01_No.CheckedChanged

        If Radio_P11_01_Si_01_No.Checked = True Then

            Control_advertencia_P11_01.Visible = True

        End If


    End Sub

    ''' <summary>
    ''' Nested warning pair for P11_02, same rule.
    ''' </summary>
    Private Sub Radio_P11_02_Si_01_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P11_02_Si_01_Si.CheckedChanged

        If Radio_P11_02_Si_01_Si.Checked = True Then

            Control_advertencia_P11_02.Visible = False

        End If

    End Sub

    Private Sub Radio_P11_02_Si_01_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P11_02_Si_01_No.CheckedChanged

        If Radio_P11_02_Si_01_No.Checked = True Then

            Control_advertencia_P11_02.Visible = True

        End If

    End Sub

    ''' <summary>
    ''' Nested warning pair for P11_03, same rule.
    ''' </summary>
    Private Sub Radio_P11_03_Si_01_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P11_03_Si_01_Si.CheckedChanged

        If Radio_P11_03_Si_01_Si.Checked = True Then

            Control_advertencia_P11_03.Visible = False

        End If

    End Sub

    Private Sub Radio_P11_03_Si_01_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P11_03_Si_01_No.CheckedChanged

        If Radio_P11_03_Si_01_No.Checked = True Then

            Control_advertencia_P11_03.Visible = True

        End If

    End Sub

#End Region

#End Region

#Region "DB-HS 4"

    ''' <summary>
    ''' Carga el idioma del panel del rtf
    ''' </summary>
    ''' <param name="idioma"> se selecciona el idioma que hay que cargar</param>
    Private Sub Cargar_idioma_Panel_DB_HS_12(ByVal idioma As Idiomas.IdiomasUtilidades.Idiomas)

        ' Loads the same RTF_P07_02-based resource as the DB-HS 3.2 loader, here into the two P12
        ' information controls.
        Dim Asm As Stream = Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(RTF_P07_02 & Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(idioma))


        Dim ruta_inter As String = ""

        Dim ruta_inter0 As String = ruta_inter
        Control_informacion_P12_01.Cargar_RTF(Asm, RichTextBoxStreamType.RichText, ruta_inter, "", ruta_inter0, Controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
        Control_informacion_P12_02.Cargar_RTF(Asm, RichTextBoxStreamType.RichText, ruta_inter, "", ruta_inter0, Controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)

    End Sub

    ''' <summary>
    ''' Checking Ckb_P12_01 expands TPanel_P12_01_01 and places the dependent panels 14 and 25 to
    ''' 37. It then decides the optional panels 26, 28, 30 to 32, and 34 from the answers already
    ''' given. Unchecking collapses the section and removes all of these panels. Each Poner_Panel
    ''' call takes the panel to place and the panel it anchors on. The fixed chain is 14 after 13,
    ''' 25 after 24, then 27, 29, 33, 35, 36 and 37, each after the one before. This chain is built
    ''' first so that every anchor used further down is already placed.
    ''' </summary>
    Private Sub Ckb_P12_01_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ckb_P12_01.CheckedChanged

        If Ckb_P12_01.Checked = True Then


            TPanel_P12_01_01.mostrar_des()
            TPanel_P12_01_01.Visible = True

            'AKA LOS 14

            Poner_Panel(Panel_DB_HS_14, Panel_DB_HS_13)

            'AKA LOS 25

            Poner_Panel(Panel_DB_HS_25, Panel_DB_HS_24)

            'AKA LOS 27

            Poner_Panel(Panel_DB_HS_27, Panel_DB_HS_25)

            'AKA LOS 29

            Poner_Panel(Panel_DB_HS_29, Panel_DB_HS_27)

            'AKA LOS 33

            Poner_Panel(Panel_DB_HS_33, Panel_DB_HS_29)

            'AKA LOS 35

            Poner_Panel(Panel_DB_HS_35, Panel_DB_HS_33)

            'AKA LOS 36

            Poner_Panel(Panel_DB_HS_36, Panel_DB_HS_35)

            'AKA LOS 37

            Poner_Panel(Panel_DB_HS_37, Panel_DB_HS_36)


            ' The optional panels follow the current radio answers. Panel 26 goes after 25 only
            ' when P25_02 is Si; 27 is anchored directly on 25, which leaves 26 as an optional
            ' slot. Otherwise 26 is removed, so checking the box again after the answer has
            ' changed does not leave an old panel in place.
            If Radio_P25_02_Si.Checked = True Then

                Poner_Panel(Panel_DB_HS_26, Panel_DB_HS_25)

            Else

                Quitar_Panel(Panel_DB_HS_26)

            End If

            ' Panel 28 follows 27 under the same rule, driven by P27_01.
            If Radio_P27_01_Si.Checked = True Then

                Poner_Panel(Panel_DB_HS_28, Panel_DB_HS_27)

            Else

                Quitar_Panel(Panel_DB_HS_28)

            End If

            ' P29_02 Si adds the run 30, 31, 32. Each is anchored on the one before it, so they
            ' must be placed in this order. Any other state removes all three.
            If Radio_P29_02_Si.Checked = True Then

                Poner_Panel(Panel_DB_HS_30, Panel_DB_HS_29)
                Poner_Panel(Panel_DB_HS_31, Panel_DB_HS_30)
                Poner_Panel(Panel_DB_HS_32, Panel_DB_HS_31)

            Else

                Quitar_Panel(Panel_DB_HS_30)
                Quitar_Panel(Panel_DB_HS_31)
                Quitar_Panel(Panel_DB_HS_32)

            End If

            ' P33_01 decides how deep the P33 subsections open. Example: P33_01 Si, nested Si and
            ' innermost Si expand TPanel_P33_01_01 and TPanel_P33_01_01_01, hide the warning and
            ' put panel 34 after 33. If the innermost answer is anything but Si, the warning shows
            ' and 34 is removed.
            If Radio_P33_01_Si.Checked = True Then


                TPanel_P33_01_01.mostrar_des()
                TPanel_P33_01_01.Visible = True

                If Radio_P33_01_Si_01_Si.Checked = True Then


                    TPanel_P33_01_01_01.mostrar_des()
                    TPanel_P33_01_01_01.Visible = True

                    ' Any state other than Si on the innermost radio counts as not met, including
                    ' neither button being checked.
                    If Radio_P33_01_Si_01_Si_01_Si.Checked = True Then

                        Control_advertencia_P33_01.Visible = False
                        Poner_Panel(Panel_DB_HS_34, Panel_DB_HS_33)

                    Else

                        Control_advertencia_P33_01.Visible = True
                        Quitar_Panel(Panel_DB_HS_34)

                    End If

                ElseIf Radio_P33_01_Si_01_No.Checked = True Then

                    ' Nested answer no is handed to Sub_Radio_P33_01_Si_01_No. When neither nested
                    ' option is checked, nothing below P33_01_01 changes here.
                    Sub_Radio_P33_01_Si_01_No()


                End If

            Else


                ' When P33_01 is not Si, TPanel_P33_01_01 is left as it is, but
                ' TPanel_P33_01_01_01 is still expanded. Panel 34 and the warning then follow the
                ' innermost radio exactly as in the Si path.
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

            ' Unchecking removes every panel this handler can place, whatever the radio answers
            ' are. Because panel 14 is removed, Ckb_P12_02 anchors 15 on 13 the next time it is
            ' checked.
            TPanel_P12_01_01.ocultar_des()
            TPanel_P12_01_01.Visible = False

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


    End Sub

    ''' <summary>
    ''' Ckb_P12_02 mirrors Ckb_P12_01 for panels 15 and 38 to 49, and its anchors depend on what the
    ''' first checkbox has placed. Example: with only Ckb_P12_02 checked, 15 sits after 13 and the
    ''' chain runs 24, 38, 39, and so on. The Ckb_P12_01 handler never places 15 or 38 again, so
    ''' anchors chosen here keep their values when that box changes later.
    ''' </summary>
    Private Sub Ckb_P12_02_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ckb_P12_02.CheckedChanged

        If Ckb_P12_02.Checked = True Then


            TPanel_P12_01_02.mostrar_des()
            TPanel_P12_01_02.Visible = True

            'AKA LOS 15

            If (Array.IndexOf(paneles, Panel_DB_HS_14) > -1) = True Then

                ' Array.IndexOf returns -1 when the panel is not in paneles, so a result above -1
                ' means 14 is there to anchor on.
                Poner_Panel(Panel_DB_HS_15, Panel_DB_HS_14)

            Else

                Poner_Panel(Panel_DB_HS_15, Panel_DB_HS_13)

            End If

            'AKA LOS 38

            If Ckb_P12_01.Checked = True Then

                ' Here the checked state of Ckb_P12_01, not a lookup in paneles, picks the anchor.
                ' In this file only that checkbox's handler places 37.
                Poner_Panel(Panel_DB_HS_38, Panel_DB_HS_37)

            Else

                Poner_Panel(Panel_DB_HS_38, Panel_DB_HS_24)

            End If

            'AKA LOS 39

            Poner_Panel(Panel_DB_HS_39, Panel_DB_HS_38)

            'AKA LOS 40

            Poner_Panel(Panel_DB_HS_40, Panel_DB_HS_39)

            'AKA LOS 41

            Poner_Panel(Panel_DB_HS_41, Panel_DB_HS_40)

            'AKA LOS 42

            Poner_Panel(Panel_DB_HS_42, Panel_DB_HS_41)

            'AKA LOS 43

            Poner_Panel(Panel_DB_HS_43, Panel_DB_HS_42)

            'AKA LOS 44

            Poner_Panel(Panel_DB_HS_44, Panel_DB_HS_43)

            'AKA LOS 45

            Poner_Panel(Panel_DB_HS_45, Panel_DB_HS_44)

            'AKA LOS 46

            Poner_Panel(Panel_DB_HS_46, Panel_DB_HS_45)

            'AKA LOS 47

            Poner_Panel(Panel_DB_HS_47, Panel_DB_HS_46)

            'AKA LOS 49

            Poner_Panel(Panel_DB_HS_49, Panel_DB_HS_47)

            ' The fixed chain 39 to 47 is followed by 49, which is anchored on 47 and skips 48.
            ' P47_01 Si then expands the four P47 sections and places 48 after 47.
            If Radio_P47_01_Si.Checked = True Then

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

                ' Any state other than Si removes only panel 48; the four P47 sections keep
                ' whatever state they had.
                Quitar_Panel(Panel_DB_HS_48)

            End If

        Else

            ' Unchecking collapses TPanel_P12_01_02 and removes 15 and 38 to 49, whatever the P47
            ' answer is.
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


    End Sub

#Region "Índices DB-HS 4.1"

#Region "DB-HS 4.1.2"

    ''' <summary>
    ''' This pair works the other way round: Si collapses TPanel_P12_01_01_01 and No expands it.
    ''' </summary>
    Private Sub Radio_P12_01_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P12_01_Si.CheckedChanged

        If Radio_P12_01_Si.Checked = True Then

            TPanel_P12_01_01_01.ocultar_des()
            TPanel_P12_01_01_01.Visible = False

        End If


    End Sub

    Private Sub Radio_P12_01_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P12_01_No.CheckedChanged

        If Radio_P12_01_No.Checked = True Then

            TPanel_P12_01_01_01.mostrar_des()
            TPanel_P12_01_01_01.Visible = True

        End If

    End Sub

#End Region

#Region "DB-HS 4.1.3"

    ''' <summary>
    ''' Plain warning pair for P12_02: Si hides the warning, No shows it.
    ''' </summary>
    Private Sub Radio_P12_02_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P12_02_Si.CheckedChanged

        If Radio_P12_02_Si.Checked = True Then

            Control_advertencia_P12_02.Visible = False

        End If


    End Sub

    Private Sub Radio_P12_02_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P12_02_No.CheckedChanged

        If Radio_P12_02_No.Checked = True Then

            Control_advertencia_P12_02.Visible = True

        End If

    End Sub

#End Region

#End Region

#Region "Subíndices DB-HS 4.2"

    ''' <summary>
    ''' Warning for the question nested under P12_01, with the same Si-hides, No-shows rule.
    ''' </summary>
    Private Sub Radio_P12_01_Si_01_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P12_01_Si_01_Si.CheckedChanged

        If Radio_P12_01_Si_01_Si.Checked = True Then

            Control_advertencia_P12_01.Visible = False

        End If

    End Sub

    Private Sub Radio_P12_01_Si_01_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P12_01_Si_01_No.CheckedChanged

        If Radio_P12_01_Si_01_No.Checked = True Then

            Control_advertencia_P12_01.Visible = True

        End If

    End Sub

#End Region


#End Region

#Region "DB-HS 5"

#Region "DB-HS 5.2"

#Region "DB-HS 5.2.2"

    ''' <summary>
    ''' Warning pair for P12_03, same rule.
    ''' </summary>
    Private Sub Radio_P12_03_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P12_03_Si.CheckedChanged

        If Radio_P12_03_Si.Checked = True Then

            Control_advertencia_P12_03.Visible = False

        End If


    End Sub

    Private Sub Radio_P12_03_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P12_03_No.CheckedChanged

        If Radio_P12_03_No.Checked = True Then

            Control_advertencia_P12_03.Visible = True

        End If

    End Sub

#End Region

#End Region

#Region "DB-HS 5.3"

#Region "DB-HS 5.3.1"

    ''' <summary>
    ''' Carga el idioma del panel del rtf
    ''' </summary>
    ''' <param name="idioma"> se selecciona el idioma que hay que cargar</param>
    Private Sub Cargar_idioma_Panel_DB_HS_13(ByVal idioma As Idiomas.IdiomasUtilidades.Idiomas)

        ' Same resource name as the other loaders, loaded into the single P13_01 information
        ' control.
        Dim Asm As Stream = Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(RTF_P07_02 & Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(idioma))


        Dim ruta_inter As String = ""

        Dim ruta_inter0 As String = ruta_inter
        Control_informacion_P13_01.Cargar_RTF(Asm, RichTextBoxStreamType.RichText, ruta_inter, "", ruta_inter0, Controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)

    End Sub

#End Region

#End Region

#Region "DB-HS 5.5"

    ''' <summary>
    ''' Warning pair for P13_01, same rule.
    ''' </summary>
    Private Sub Radio_P13_01_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P13_01_Si.CheckedChanged

        If Radio_P13_01_Si.Checked = True Then

            Control_advertencia_P13_01.Visible = False

        End If

    End Sub

    Private Sub Radio_P13_01_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P13_01_No.CheckedChanged

        If Radio_P13_01_No.Checked = True Then

            Control_advertencia_P13_01.Visible = True

        End If

    End Sub

    ''' <summary>
    ''' Si expands TPanel_P13_02_01 (mostrar_des first, then Visible) and No collapses it. Its
    ''' warning is driven by the P13_02_Si_01 pair below.
    ''' </summary>
    Private Sub Radio_P13_02_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P13_02_Si.CheckedChanged

        If Radio_P13_02_Si.Checked = True Then
            TPanel_P13_02_01.mostrar_des()
            TPanel_P13_02_01.Visible = True
        End If

    End Sub

    Private Sub Radio_P13_02_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P13_02_No.CheckedChanged

        If Radio_P13_02_No.Checked = True Then
            TPanel_P13_02_01.ocultar_des()
            TPanel_P13_02_01.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Nested warning pair for P13_02, same rule.
    ''' </summary>
    Private Sub Radio_P13_02_Si_01_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P13_02_Si_01_Si.CheckedChanged

        If Radio_P13_02_Si_01_Si.Checked = True Then

            Control_advertencia_P13_02.Visible = False

        End If

    End Sub

    Private Sub Radio_P13_02_Si_01_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P13_02_Si_01_No.CheckedChanged

        If Radio_P13_02_Si_01_No.Checked = True Then

            Control_advertencia_P13_02.Visible = True

        End If

    End Sub

#End Region

#End Region

#Region "DB-HS 6"

    ''' <summary>
    ''' Warning pair for P14_01, same rule.
    ''' </summary>
    Private Sub Radio_P14_01_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P14_01_Si.CheckedChanged

        If Radio_P14_01_Si.Checked = True Then

            Control_advertencia_P14_01.Visible = False

        End If


    End Sub

    Private Sub Radio_P14_01_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P14_01_No.CheckedChanged

        If Radio_P14_01_No.Checked = True Then

            Control_advertencia_P14_01.Visible = True

        End If

    End Sub

#End Region

#Region "DB-HS 7"

#Region "DB-HS 7.2"

    ''' <summary>
    ''' Works the other way round, like P12_01: Si collapses TPanel_P15_01_01 and No expands it.
    ''' </summary>
    Private Sub Radio_P15_01_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P15_01_Si.CheckedChanged

        If Radio_P15_01_Si.Checked = True Then

            TPanel_P15_01_01.ocultar_des()
            TPanel_P15_01_01.Visible = False

        End If

    End Sub

    Private Sub Radio_P15_01_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P15_01_No.CheckedChanged

        If Radio_P15_01_No.Checked = True Then

            TPanel_P15_01_01.mostrar_des()
            TPanel_P15_01_01.Visible = True

        End If

    End Sub

#End Region

#Region "DB-HS 7.3"

    ''' <summary>
    ''' Nested warning pair for P15_01, same Si-hides, No-shows rule.
    ''' </summary>
    Private Sub Radio_P15_01_Si_01_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P15_01_Si_01_Si.CheckedChanged

        If Radio_P15_01_Si_01_Si.Checked = True Then

            Control_advertencia_P15_01.Visible = False

        End If


    End Sub

    Private Sub Radio_P15_01_Si_01_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P15_01_Si_01_No.CheckedChanged

        If Radio_P15_01_Si_01_No.Checked = True Then

            Control_advertencia_P15_01.Visible = True

        End If

    End Sub

#End Region

#Region "DB-HS 8"

#Region "DB-HS 8.2"

    ''' <summary>
    ''' Carga el idioma del panel del rtf
    ''' </summary>
    ''' <param name="idioma"> se selecciona el idioma que hay que cargar</param>
    Private Sub Cargar_idioma_Panel_DB_HS_16(ByVal idioma As Idiomas.IdiomasUtilidades.Idiomas)

        ' Loads the shared resource into the three P16 information controls, in order 01 to 03.
        Dim Asm As Stream = Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(RTF_P07_02 & Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(idioma))


        Dim ruta_inter As String = ""

        Dim ruta_inter0 As String = ruta_inter
        Control_informacion_P16_01.Cargar_RTF(Asm, RichTextBoxStreamType.RichText, ruta_inter, "", ruta_inter0, Controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
        Control_informacion_P16_02.Cargar_RTF(Asm, RichTextBoxStreamType.RichText, ruta_inter, "", ruta_inter0, Controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
        Control_informacion_P16_03.Cargar_RTF(Asm, RichTextBoxStreamType.RichText, ruta_inter, "", ruta_inter0, Controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)

    End Sub

#End Region

#End Region

#Region "Índices DB-HS 8.3"

#Region "DB-HS 8.3.1"

    ''' <summary>
    ''' Warning pair for P16_01, same rule.
    ''' </summary>
    Private Sub Radio_P16_01_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P16_01_Si.CheckedChanged

        If Radio_P16_01_Si.Checked = True Then

            Control_advertencia_P16_01.Visible = False

        End If

    End Sub

    Private Sub Radio_P16_01_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P16_01_No.CheckedChanged

        If Radio_P16_01_No.Checked = True Then

            Control_advertencia_P16_01.Visible = True

        End If


    End Sub

#End Region

#Region "DB-HS 8.3.2"
    ''' <summary>
    ''' P16_02 and P16_03 each expand their section on Si and collapse it on No. Their warnings are
    ''' driven by the Si_01 pairs in DB-HS 8.4.
    ''' </summary>
    Private Sub Radio_P16_02_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P16_02_Si.CheckedChanged

        If Radio_P16_02_Si.Checked = True Then
            TPanel_P16_02_01.mostrar_des()
            TPanel_P16_02_01.Visible = True
        End If

    End Sub

    Private Sub Radio_P16_02_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P16_02_No.CheckedChanged

        If Radio_P16_02_No.Checked = True Then
            TPanel_P16_02_01.ocultar_des()
            TPanel_P16_02_01.Visible = False
        End If

    End Sub
#End Region

#Region "DB-HS 8.3.3"
    ''' <summary>
    ''' Same expand-on-Si, collapse-on-No rule for TPanel_P16_03_01.
    ''' </summary>
    Private Sub Radio_P16_03_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P16_03_Si.CheckedChanged

        If Radio_P16_03_Si.Checked = True Then
            TPanel_P16_03_01.mostrar_des()
            TPanel_P16_03_01.Visible = True
        End If
    End Sub

    Private Sub Radio_P16_03_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P16_03_No.CheckedChanged

        If Radio_P16_03_No.Checked = True Then
            TPanel_P16_03_01.ocultar_des()
            TPanel_P16_03_01.Visible = False
        End If
    End Sub

#End Region

#End Region

#Region "Subíndices DB-HS 8.4"

    ''' <summary>
    ''' Nested warning pair for P16_02, same rule.
    ''' </summary>
    Private Sub Radio_P16_02_Si_01_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P16_02_Si_01_Si.CheckedChanged

        If Radio_P16_02_Si_01_Si.Checked = True Then

            Control_advertencia_P16_02.Visible = False

        End If


    End Sub

    Private Sub Radio_P16_02_Si_01_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P16_02_Si_01_No.CheckedChanged

        If Radio_P16_02_Si_01_No.Checked = True Then

            Control_advertencia_P16_02.Visible = True

        End If


    End Sub

    ''' <summary>
    ''' Nested warning pair for P16_03, same rule.
    ''' </summary>
    Private Sub Radio_P16_03_Si_01_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P16_03_Si_01_Si.CheckedChanged

        If Radio_P16_03_Si_01_Si.Checked = True Then

            Control_advertencia_P16_03.Visible = False

        End If

    End Sub

    Private Sub Radio_P16_03_Si_01_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P16_03_Si_01_No.CheckedChanged

        If Radio_P16_03_Si_01_No.Checked = True Then

            Control_advertencia_P16_03.Visible = True

        End If

    End Sub

#End Region

#End Region

#Region "DB-HS 9"

#Region "DB-HS 9.2"

    ''' <summary>
    ''' Carga el idioma del panel del rtf
    ''' </summary>
    ''' <param name="idioma"> se selecciona el idioma que hay que cargar</param>
    Private Sub Cargar_idioma_Panel_DB_HS_17(ByVal idioma As Idiomas.IdiomasUtilidades.Idiomas)

        ' Only Control_informacion_P17_01_01 receives the stream in this loader.
        Dim Asm As Stream = Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(RTF_P07_02 & Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(idioma))


        Dim ruta_inter As String = ""

        Dim ruta_inter0 As String = ruta_inter
        Control_informacion_P17_01_01.Cargar_RTF(Asm, RichTextBoxStreamType.RichText, ruta_inter, "", ruta_inter0, Controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)

    End Sub

#End Region

#Region "Íncides DB-HS 9.3"

    ''' <summary>
    ''' Six checkboxes each own one panel, 17_02 to 17_07. Each handler places its panel after the
    ''' nearest lower-numbered panel found in paneles, and falls back to 17_01. This first box has
    ''' nothing below it but 17_01, so it always anchors there.
    ''' </summary>
    Private Sub Ckb_P17_01_01_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ckb_P17_01_01.CheckedChanged

        If Ckb_P17_01_01.Checked = True Then

            'AKA LOS 17_02

            Poner_Panel(Panel_DB_HS_17_02, Panel_DB_HS_17_01)

        Else

            ' Unchecking removes only 17_02. Panels already anchored on it are not placed again by
            ' this handler.
            Quitar_Panel(Panel_DB_HS_17_02)

        End If

    End Sub

    ''' <summary>
    ''' Looks for 17_02 first and falls back to 17_01.
    ''' </summary>
    Private Sub Ckb_P17_01_02_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ckb_P17_01_02.CheckedChanged

        If Ckb_P17_01_02.Checked = True Then

            'AKA LOS 17_03

            If (Array.IndexOf(paneles, Panel_DB_HS_17_02) > -1) = True Then

                ' The anchor is chosen only at the moment the box is checked. A panel placed
                ' earlier keeps its anchor when lower boxes change afterwards, as far as these
                ' handlers go.
                Poner_Panel(Panel_DB_HS_17_03, Panel_DB_HS_17_02)

            Else

                Poner_Panel(Panel_DB_HS_17_03, Panel_DB_HS_17_01)

            End If

        Else

            Quitar_Panel(Panel_DB_HS_17_03)

        End If

    End Sub

    ''' <summary>
    ''' Searches downward from 17_03. Example: with boxes 01 and 03 checked and 02 clear, 17_03 is
    ''' absent and 17_02 is present, so 17_04 is placed after 17_02.
    ''' </summary>
    Private Sub Ckb_P17_01_03_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ckb_P17_01_03.CheckedChanged

        If Ckb_P17_01_03.Checked = True Then

            'AKA LOS 17_04

            If (Array.IndexOf(paneles, Panel_DB_HS_17_03) > -1) = True Then

                Poner_Panel(Panel_DB_HS_17_04, Panel_DB_HS_17_03)

            ElseIf (Array.IndexOf(paneles, Panel_DB_HS_17_02) > -1) = True Then

                Poner_Panel(Panel_DB_HS_17_04, Panel_DB_HS_17_02)

            Else

                Poner_Panel(Panel_DB_HS_17_04, Panel_DB_HS_17_01)

            End If

        Else

            Quitar_Panel(Panel_DB_HS_17_04)

        End If

    End Sub

    ''' <summary>
    ''' Same downward search, starting at 17_04. The first panel found wins, so the order of these
    ''' tests matters.
    ''' </summary>
    Private Sub Ckb_P17_01_04_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ckb_P17_01_04.CheckedChanged

        If Ckb_P17_01_04.Checked = True Then

            'AKA LOS 17_05

            If (Array.IndexOf(paneles, Panel_DB_HS_17_04) > -1) = True Then

                Poner_Panel(Panel_DB_HS_17_05, Panel_DB_HS_17_04)

            ElseIf (Array.IndexOf(paneles, Panel_DB_HS_17_03) > -1) = True Then

                Poner_Panel(Panel_DB_HS_17_05, Panel_DB_HS_17_03)

            ElseIf (Array.IndexOf(paneles, Panel_DB_HS_17_02) > -1) = True Then

                Poner_Panel(Panel_DB_HS_17_05, Panel_DB_HS_17_02)

            Else

                Poner_Panel(Panel_DB_HS_17_05, Panel_DB_HS_17_01)

            End If


        Else

            Quitar_Panel(Panel_DB_HS_17_05)

        End If


    End Sub

    ''' <summary>
    ''' Searches from 17_05 down to 17_02, then falls back to 17_01.
    ''' </summary>
    Private Sub Ckb_P17_01_05_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ckb_P17_01_05.CheckedChanged

        If Ckb_P17_01_05.Checked = True Then

            'AKA LOS 17_06

            If (Array.IndexOf(paneles, Panel_DB_HS_17_05) > -1) = True Then

                Poner_Panel(Panel_DB_HS_17_06, Panel_DB_HS_17_05)

            ElseIf (Array.IndexOf(paneles, Panel_DB_HS_17_04) > -1) = True Then

                Poner_Panel(Panel_DB_HS_17_06, Panel_DB_HS_17_04)

            ElseIf (Array.IndexOf(paneles, Panel_DB_HS_17_03) > -1) = True Then

                Poner_Panel(Panel_DB_HS_17_06, Panel_DB_HS_17_03)

            ElseIf (Array.IndexOf(paneles, Panel_DB_HS_17_02) > -1) = True Then

                Poner_Panel(Panel_DB_HS_17_06, Panel_DB_HS_17_02)

            Else

                Poner_Panel(Panel_DB_HS_17_06, Panel_DB_HS_17_01)

            End If

        Else

            Quitar_Panel(Panel_DB_HS_17_06)

        End If


    End Sub

    ''' <summary>
    ''' Longest search, from 17_06 down to 17_02, then falls back to 17_01.
    ''' </summary>
    Private Sub Ckb_P17_01_06_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ckb_P17_01_06.CheckedChanged

        If Ckb_P17_01_06.Checked = True Then

            'AKA LOS 17_07

            If (Array.IndexOf(paneles, Panel_DB_HS_17_06) > -1) = True Then

                Poner_Panel(Panel_DB_HS_17_07, Panel_DB_HS_17_06)

            ElseIf (Array.IndexOf(paneles, Panel_DB_HS_17_05) > -1) = True Then

                Poner_Panel(Panel_DB_HS_17_07, Panel_DB_HS_17_05)

            ElseIf (Array.IndexOf(paneles, Panel_DB_HS_17_04) > -1) = True Then

                Poner_Panel(Panel_DB_HS_17_07, Panel_DB_HS_17_04)

            ElseIf (Array.IndexOf(paneles, Panel_DB_HS_17_03) > -1) = True Then

                Poner_Panel(Panel_DB_HS_17_07, Panel_DB_HS_17_03)

            ElseIf (Array.IndexOf(paneles, Panel_DB_HS_17_02) > -1) = True Then

                Poner_Panel(Panel_DB_HS_17_07, Panel_DB_HS_17_02)

            Else

                Poner_Panel(Panel_DB_HS_17_07, Panel_DB_HS_17_01)

            End If

        Else

            ' Unchecking removes only 17_07; no other P17 handler anchors a panel on it.
            Quitar_Panel(Panel_DB_HS_17_07)

        End If


    End Sub

#End Region

#End Region

#End Region

End Class
