' Drives the assisted questionnaire of the form. The answer to each radio pair decides which
' question panels are placed in the flow and which detail sub-panels are shown, and a set of
' routines loads per-language RTF help text into information controls. Both CheckedChanged events
' of a pair go to one shared routine, which reads the current Checked states, so the layout
' follows the selection rather than the button that raised the event. Panels enter the flow
' through Poner_Panel, each anchored on a panel that must already be placed, and leave it through
' Quitar_Panel. Top-level routines therefore place the fixed part of a chain first and then call
' the branch routines that add panels depending on further answers.
Partial Public Class Form_Codigo_Tecnico_DB_HS_S4
    Inherits formulario_resx.form_resx

#Region "Panel_DB_HS4_01"

    ''' <summary>
    ''' Builds the embedded resource name from RTF_P01_01 plus the RTF extension that
    ''' Idiomas.IdiomasUtilidades gives for the chosen language, then hands the stream to the
    ''' information control. The other Cargar_idioma_ routines below follow the same pattern, so
    ''' each language needs its own resource under that extension.
    ''' </summary>
    Private Sub Cargar_idioma_Panel_DB_HS4_01(ByVal idioma As Idiomas.IdiomasUtilidades.Idiomas)

        Dim Stream_idioma As IO.Stream = Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(RTF_P01_01 & Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(idioma))
        Control_informacion_P01_01.Cargar_RTF(Stream_idioma, Nothing, "", "", "", controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)

    End Sub

#End Region '(Panel_DB_HS4_01)

#Region "Panel_DB_HS4_03"

    ''' <summary>
    ''' Both buttons of the pair call the same routine. When the selection moves, each button raises
    ''' CheckedChanged, so the routine can run twice per switch and decides only from the current
    ''' Checked states.
    ''' </summary>
    Private Sub Radio_01_texto_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_01_texto.CheckedChanged
        Colocacion_Asistencia_programa()
    End Sub

    Private Sub Radio_01_asistencia_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_01_asistencia.CheckedChanged
        Colocacion_Asistencia_programa()
    End Sub

    ''' <summary>
    ''' Switches between the text option and the assisted flow. With assistance, the panels from 03
    ''' to 91 that depend on no other answer are chained, each anchored on the one placed just
    ''' before it, so the call order is the on-screen order. Moving a line would anchor a panel on
    ''' one not yet placed. With neither button checked, nothing changes.
    ''' </summary>
    Private Sub Colocacion_Asistencia_programa()
        If Radio_01_asistencia.Checked = True Then
            TPanel_P01_01_01.ocultar_des()
            TPanel_P01_01_01.Visible = False
            Poner_Panel(Panel_DB_HS4_03, Panel_DB_HS4_02)
            Poner_Panel(Panel_DB_HS4_04, Panel_DB_HS4_03)
            Poner_Panel(Panel_DB_HS4_05, Panel_DB_HS4_04)
            Poner_Panel(Panel_DB_HS4_06, Panel_DB_HS4_05)
            Poner_Panel(Panel_DB_HS4_07, Panel_DB_HS4_06)
            Poner_Panel(Panel_DB_HS4_08, Panel_DB_HS4_07)
            Poner_Panel(Panel_DB_HS4_09, Panel_DB_HS4_08)
            Poner_Panel(Panel_DB_HS4_10, Panel_DB_HS4_09)
            Poner_Panel(Panel_DB_HS4_11, Panel_DB_HS4_10)
            Poner_Panel(Panel_DB_HS4_12, Panel_DB_HS4_11)
            Poner_Panel(Panel_DB_HS4_13, Panel_DB_HS4_12)
            Poner_Panel(Panel_DB_HS4_14_RED, Panel_DB_HS4_13)
            ' Panel 32 is anchored directly on 14_RED, which leaves a gap for 15–31;
            ' Sub_Radio_P14_01_Si fills it later by anchoring 15 on 14_RED.
            Poner_Panel(Panel_DB_HS4_32, Panel_DB_HS4_14_RED)
            ' Panels 33–37 are likewise left out here, so 38 follows 32; Sub_Radio_P32_01_Si
            ' inserts them after 32.
            Poner_Panel(Panel_DB_HS4_38, Panel_DB_HS4_32)
            Poner_Panel(Panel_DB_HS4_39, Panel_DB_HS4_38)
            Poner_Panel(Panel_DB_HS4_40, Panel_DB_HS4_39)
            Poner_Panel(Panel_DB_HS4_41, Panel_DB_HS4_40)
            Poner_Panel(Panel_DB_HS4_42, Panel_DB_HS4_41)
            Poner_Panel(Panel_DB_HS4_43, Panel_DB_HS4_42)
            Poner_Panel(Panel_DB_HS4_44, Panel_DB_HS4_43)
            Poner_Panel(Panel_DB_HS4_45, Panel_DB_HS4_44)
            Poner_Panel(Panel_DB_HS4_46, Panel_DB_HS4_45)
            Poner_Panel(Panel_DB_HS4_47, Panel_DB_HS4_46)
            Poner_Panel(Panel_DB_HS4_48, Panel_DB_HS4_47)
            Poner_Panel(Panel_DB_HS4_49, Panel_DB_HS4_48)
            Poner_Panel(Panel_DB_HS4_50, Panel_DB_HS4_49)
            Poner_Panel(Panel_DB_HS4_51, Panel_DB_HS4_50)
            Poner_Panel(Panel_DB_HS4_52, Panel_DB_HS4_51)
            Poner_Panel(Panel_DB_HS4_54, Panel_DB_HS4_52)
            Poner_Panel(Panel_DB_HS4_55, Panel_DB_HS4_54)
            Poner_Panel(Panel_DB_HS4_59, Panel_DB_HS4_55)
            Poner_Panel(Panel_DB_HS4_60, Panel_DB_HS4_59)
            Poner_Panel(Panel_DB_HS4_61, Panel_DB_HS4_60)
            Poner_Panel(Panel_DB_HS4_63, Panel_DB_HS4_61)
            Poner_Panel(Panel_DB_HS4_64, Panel_DB_HS4_63)
            Poner_Panel(Panel_DB_HS4_65, Panel_DB_HS4_64)
            Poner_Panel(Panel_DB_HS4_66, Panel_DB_HS4_65)
            Poner_Panel(Panel_DB_HS4_67, Panel_DB_HS4_66)
            Poner_Panel(Panel_DB_HS4_68, Panel_DB_HS4_67)
            Poner_Panel(Panel_DB_HS4_69, Panel_DB_HS4_68)
            Poner_Panel(Panel_DB_HS4_70, Panel_DB_HS4_69)
            Poner_Panel(Panel_DB_HS4_73, Panel_DB_HS4_70)
            Poner_Panel(Panel_DB_HS4_76, Panel_DB_HS4_73)
            Poner_Panel(Panel_DB_HS4_80, Panel_DB_HS4_76)
            Poner_Panel(Panel_DB_HS4_82, Panel_DB_HS4_80)
            Poner_Panel(Panel_DB_HS4_84, Panel_DB_HS4_82)
            Poner_Panel(Panel_DB_HS4_85, Panel_DB_HS4_84)
            Poner_Panel(Panel_DB_HS4_86, Panel_DB_HS4_85)
            Poner_Panel(Panel_DB_HS4_88, Panel_DB_HS4_86)
            Poner_Panel(Panel_DB_HS4_89, Panel_DB_HS4_88)
            Poner_Panel(Panel_DB_HS4_90, Panel_DB_HS4_89)
            Poner_Panel(Panel_DB_HS4_91, Panel_DB_HS4_90)

            ' The chain above also skips 53, 56–58, 62, 71–72, 74–75, 77–79, 81, 83 and 87. After
            ' the chain, each branch routine is replayed with the answers currently selected,
            ' because text mode removes branch panels as well and the chain alone does not restore
            ' them. These calls must stay after the chain, since anchors such as 14_RED and 32
            ' exist only once it has run.
            Sub_Radio_P14_01_Si()
            Sub_Radio_P32_01_Si()
            Sub_Radio_P52_03_Si()
            Sub_Radio_P55_01_Si()
            Sub_Radio_P61_01_Si()
            Sub_Radio_P70_01_Si()
            Sub_Radio_P73_01_Si()

            Sub_Radio_P76_01_Si()
            Sub_Radio_P80_01_Si()
            Sub_Radio_P82_01_Si()
            Sub_Radio_P86_01_Si()


        ElseIf Radio_01_texto.Checked = True Then
            ' Text mode shows the explanatory panel and removes every panel from 03 through 91,
            ' branch panels included, so no question of the assisted flow stays placed whatever
            ' was answered. The radio answers themselves are not touched here and are reapplied
            ' when assistance is chosen again.
            TPanel_P01_01_01.mostrar_des()
            TPanel_P01_01_01.Visible = True
            Quitar_Panel(Panel_DB_HS4_03)
            Quitar_Panel(Panel_DB_HS4_04)
            Quitar_Panel(Panel_DB_HS4_05)
            Quitar_Panel(Panel_DB_HS4_06)
            Quitar_Panel(Panel_DB_HS4_07)
            Quitar_Panel(Panel_DB_HS4_08)
            Quitar_Panel(Panel_DB_HS4_09)
            Quitar_Panel(Panel_DB_HS4_10)
            Quitar_Panel(Panel_DB_HS4_11)
            Quitar_Panel(Panel_DB_HS4_12)
            Quitar_Panel(Panel_DB_HS4_13)
            Quitar_Panel(Panel_DB_HS4_14_RED)
            Quitar_Panel(Panel_DB_HS4_15)
            Quitar_Panel(Panel_DB_HS4_16)
            Quitar_Panel(Panel_DB_HS4_17)
            Quitar_Panel(Panel_DB_HS4_18)
            Quitar_Panel(Panel_DB_HS4_19)
            Quitar_Panel(Panel_DB_HS4_20)
            Quitar_Panel(Panel_DB_HS4_21)
            Quitar_Panel(Panel_DB_HS4_22)
            Quitar_Panel(Panel_DB_HS4_23)
            Quitar_Panel(Panel_DB_HS4_24)
            Quitar_Panel(Panel_DB_HS4_25)
            Quitar_Panel(Panel_DB_HS4_26)
            Quitar_Panel(Panel_DB_HS4_27)
            Quitar_Panel(Panel_DB_HS4_28)
            Quitar_Panel(Panel_DB_HS4_29)
            Quitar_Panel(Panel_DB_HS4_30)
            Quitar_Panel(Panel_DB_HS4_31)
            Quitar_Panel(Panel_DB_HS4_32)
            Quitar_Panel(Panel_DB_HS4_33)
            Quitar_Panel(Panel_DB_HS4_34)
            Quitar_Panel(Panel_DB_HS4_35)
            Quitar_Panel(Panel_DB_HS4_36)
            Quitar_Panel(Panel_DB_HS4_37)
            Quitar_Panel(Panel_DB_HS4_38)
            Quitar_Panel(Panel_DB_HS4_39)
            Quitar_Panel(Panel_DB_HS4_40)
            Quitar_Panel(Panel_DB_HS4_41)
            Quitar_Panel(Panel_DB_HS4_42)
            Quitar_Panel(Panel_DB_HS4_43)
            Quitar_Panel(Panel_DB_HS4_44)
            Quitar_Panel(Panel_DB_HS4_45)
            Quitar_Panel(Panel_DB_HS4_46)
            Quitar_Panel(Panel_DB_HS4_47)
            Quitar_Panel(Panel_DB_HS4_48)
            Quitar_Panel(Panel_DB_HS4_49)
            Quitar_Panel(Panel_DB_HS4_50)
            Quitar_Panel(Panel_DB_HS4_51)
            Quitar_Panel(Panel_DB_HS4_52)
            Quitar_Panel(Panel_DB_HS4_53)
            Quitar_Panel(Panel_DB_HS4_54)
            Quitar_Panel(Panel_DB_HS4_55)
            Quitar_Panel(Panel_DB_HS4_56)
            Quitar_Panel(Panel_DB_HS4_57)
            Quitar_Panel(Panel_DB_HS4_58)
            Quitar_Panel(Panel_DB_HS4_59)
            Quitar_Panel(Panel_DB_HS4_60)
            Quitar_Panel(Panel_DB_HS4_61)
            Quitar_Panel(Panel_DB_HS4_62)
            Quitar_Panel(Panel_DB_HS4_63)
            Quitar_Panel(Panel_DB_HS4_64)
            Quitar_Panel(Panel_DB_HS4_65)
            Quitar_Panel(Panel_DB_HS4_66)
            Quitar_Panel(Panel_DB_HS4_67)
            Quitar_Panel(Panel_DB_HS4_68)
            Quitar_Panel(Panel_DB_HS4_69)
            Quitar_Panel(Panel_DB_HS4_70)
            Quitar_Panel(Panel_DB_HS4_71)
            Quitar_Panel(Panel_DB_HS4_72)
            Quitar_Panel(Panel_DB_HS4_73)
            Quitar_Panel(Panel_DB_HS4_74)
            Quitar_Panel(Panel_DB_HS4_75)
            Quitar_Panel(Panel_DB_HS4_76)
            Quitar_Panel(Panel_DB_HS4_77)
            Quitar_Panel(Panel_DB_HS4_78)
            Quitar_Panel(Panel_DB_HS4_79)
            Quitar_Panel(Panel_DB_HS4_80)
            Quitar_Panel(Panel_DB_HS4_81)
            Quitar_Panel(Panel_DB_HS4_82)
            Quitar_Panel(Panel_DB_HS4_83)
            Quitar_Panel(Panel_DB_HS4_84)
            Quitar_Panel(Panel_DB_HS4_85)
            Quitar_Panel(Panel_DB_HS4_86)
            Quitar_Panel(Panel_DB_HS4_87)
            Quitar_Panel(Panel_DB_HS4_88)
            Quitar_Panel(Panel_DB_HS4_89)
            Quitar_Panel(Panel_DB_HS4_90)
            Quitar_Panel(Panel_DB_HS4_91)
        End If
    End Sub

#End Region '(Panel_DB_HS4_03)

#Region "Panel_DB_HS4_04"

    Private Sub Radio_P13_01_Unica_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P13_01_Unica.CheckedChanged
        Sub_Radio_P13_01_Unica()
    End Sub

    Private Sub Radio_P13_01_Multiple_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P13_01_Multiple.CheckedChanged
        Sub_Radio_P13_01_Unica()
    End Sub

    ''' <summary>
    ''' Serves both P13_01 handlers despite its name. The TPanel matching the checked button is
    ''' shown and the other is hidden first; if neither button is checked, both panels keep their
    ''' state.
    ''' </summary>
    Private Sub Sub_Radio_P13_01_Unica()
        If Radio_P13_01_Unica.Checked = True Then
            TPanel_P13_01_multiple.ocultar_des()
            TPanel_P13_01_multiple.Visible = False
            TPanel_P13_01_unica.mostrar_des()
            TPanel_P13_01_unica.Visible = True

        ElseIf Radio_P13_01_Multiple.Checked = True Then
            TPanel_P13_01_unica.ocultar_des()
            TPanel_P13_01_unica.Visible = False
            TPanel_P13_01_multiple.mostrar_des()
            TPanel_P13_01_multiple.Visible = True
        End If
    End Sub

#End Region '(Panel_DB_HS4_04)

#Region "P13_02"

    Private Sub Radio_P13_02_a_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P13_02_a.CheckedChanged
        Colocar_paneles_Radio_P13_02()
    End Sub

    Private Sub Radio_P13_02_b_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P13_02_b.CheckedChanged
        Colocar_paneles_Radio_P13_02()
    End Sub

    ''' <summary>
    ''' Chooses between panel 17 (option a) and panel 23 (option b), so only one of them is in the
    ''' flow. The unchosen one is always removed, but the chosen one is placed only when P14 is Si,
    ''' because its anchor (16 or 22) belongs to the P14 branch. Example: P14 No with option b
    ''' removes 17 and leaves 23 unplaced.
    ''' </summary>
    Private Sub Colocar_paneles_Radio_P13_02()
        If Radio_P13_02_a.Checked Then
            Quitar_Panel(Panel_DB_HS4_23)
            If Radio_P14_01_Si.Checked Then
                Poner_Panel(Panel_DB_HS4_17, Panel_DB_HS4_16)
            End If
        ElseIf Radio_P13_02_b.Checked Then
            Quitar_Panel(Panel_DB_HS4_17)
            If Radio_P14_01_Si.Checked Then
                Poner_Panel(Panel_DB_HS4_23, Panel_DB_HS4_22)
            End If
        End If
    End Sub

#End Region '(P13_02)

#Region "Rama_de_P14"

    Private Sub Radio_P14_01_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P14_01_Si.CheckedChanged
        Sub_Radio_P14_01_Si()
    End Sub

    Private Sub Radio_P14_01_No_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P14_01_No.CheckedChanged
        Sub_Radio_P14_01_Si()
    End Sub

    ''' <summary>
    ''' P14 Si chains the branch from 15 to 29. Panel 18 is anchored on 16, leaving 17 to
    ''' Colocar_paneles_Radio_P13_02; 26–27 and 30–31 are left to the P25 and P29 routines. P14 No
    ''' removes all of 15–31, whatever the nested answers are.
    ''' </summary>
    Private Sub Sub_Radio_P14_01_Si()
        If Radio_P14_01_Si.Checked Then
            Poner_Panel(Panel_DB_HS4_15, Panel_DB_HS4_14_RED)
            Poner_Panel(Panel_DB_HS4_16, Panel_DB_HS4_15)
            Poner_Panel(Panel_DB_HS4_18, Panel_DB_HS4_16)
            Poner_Panel(Panel_DB_HS4_19, Panel_DB_HS4_18)
            Poner_Panel(Panel_DB_HS4_20, Panel_DB_HS4_19)
            Poner_Panel(Panel_DB_HS4_21, Panel_DB_HS4_20)
            Poner_Panel(Panel_DB_HS4_22, Panel_DB_HS4_21)
            ' Panel 23 is placed unconditionally so that 24 has an anchor.
            ' Colocar_paneles_Radio_P13_02 then takes it out again when option a is chosen.
            Poner_Panel(Panel_DB_HS4_23, Panel_DB_HS4_22)
            Poner_Panel(Panel_DB_HS4_24, Panel_DB_HS4_23)
            Poner_Panel(Panel_DB_HS4_25, Panel_DB_HS4_24)
            Poner_Panel(Panel_DB_HS4_28, Panel_DB_HS4_25)
            Poner_Panel(Panel_DB_HS4_29, Panel_DB_HS4_28)
            ' Must run after 16 and 22 are placed, since it anchors 17 or 23 on them.
            Colocar_paneles_Radio_P13_02()

            ' Replays the nested branches from their current answers. The P25 and P29 routines
            ' anchor on 25 and 29, placed just above, while the P28 routine only toggles the
            ' detail panels of panel 28.
            Sub_Radio_P25_02_Si()
            Sub_Radio_P28_01_Si()
            Sub_Radio_P29_01_Si()

        ElseIf Radio_P14_01_No.Checked = True Then
            ' Removes every panel the Si branch or its nested branches can place, including 17,
            ' 26, 27, 30 and 31, which the Si chain leaves to other routines.
            Quitar_Panel(Panel_DB_HS4_15)
            Quitar_Panel(Panel_DB_HS4_16)
            Quitar_Panel(Panel_DB_HS4_17)
            Quitar_Panel(Panel_DB_HS4_18)
            Quitar_Panel(Panel_DB_HS4_19)
            Quitar_Panel(Panel_DB_HS4_20)
            Quitar_Panel(Panel_DB_HS4_21)
            Quitar_Panel(Panel_DB_HS4_22)
            Quitar_Panel(Panel_DB_HS4_23)
            Quitar_Panel(Panel_DB_HS4_24)
            Quitar_Panel(Panel_DB_HS4_25)
            Quitar_Panel(Panel_DB_HS4_26)
            Quitar_Panel(Panel_DB_HS4_27)
            Quitar_Panel(Panel_DB_HS4_28)
            Quitar_Panel(Panel_DB_HS4_29)
            Quitar_Panel(Panel_DB_HS4_30)
            Quitar_Panel(Panel_DB_HS4_31)
        End If

    End Sub

#End Region '(P14_01)

#Region "Panel_DB_HS4_17"

    Private Sub Cargar_idioma_Panel_DB_HS4_17(ByVal idioma As Idiomas.IdiomasUtilidades.Idiomas)

        Dim Stream_idioma As IO.Stream = Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(RTF_P17_01 & Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(idioma))
        Control_informacion_P17_01.Cargar_RTF(Stream_idioma, Nothing, "", "", "", controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)

    End Sub

#End Region

#Region "rama_de_P17_01"

    Private Sub Radio_P17_01_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P17_01_Si.CheckedChanged
        Sub_Radio_P17_01_Si()
    End Sub

    Private Sub Radio_P17_01_No_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P17_01_No.CheckedChanged
        Sub_Radio_P17_01_Si()
    End Sub

    ''' <summary>
    ''' The P17 answer toggles five detail panels together, including those named for P18 and P19,
    ''' so those parts of later panels follow P17 rather than their own questions. Each panel gets
    ''' the ocultar_des or mostrar_des call and then its Visible change.
    ''' </summary>
    Private Sub Sub_Radio_P17_01_Si()

        If Radio_P17_01_Si.Checked = True Then
            TPanel_P17_01_01.mostrar_des()
            TPanel_P17_01_01.Visible = True
            TPanel_P17_01_02.mostrar_des()
            TPanel_P17_01_02.Visible = True
            TPanel_P17_01_03.mostrar_des()
            TPanel_P17_01_03.Visible = True
            TPanel_P18_02.mostrar_des()
            TPanel_P18_02.Visible = True
            TPanel_P19_05.mostrar_des()
            TPanel_P19_05.Visible = True

        ElseIf Radio_P17_01_No.Checked = True Then
            TPanel_P17_01_01.ocultar_des()
            TPanel_P17_01_01.Visible = False
            TPanel_P17_01_02.ocultar_des()
            TPanel_P17_01_02.Visible = False
            TPanel_P17_01_03.ocultar_des()
            TPanel_P17_01_03.Visible = False
            TPanel_P18_02.ocultar_des()
            TPanel_P18_02.Visible = False
            TPanel_P19_05.ocultar_des()
            TPanel_P19_05.Visible = False

        End If

    End Sub

#End Region

#Region "Panel_DB_HS4_19"

    Private Sub Cargar_idioma_Panel_DB_HS4_19(ByVal idioma As Idiomas.IdiomasUtilidades.Idiomas)

        Dim Stream_idioma As IO.Stream = Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(RTF_P19_01 & Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(idioma))
        Control_informacion_P19_01.Cargar_RTF(Stream_idioma, Nothing, "", "", "", controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)

    End Sub

#End Region '(Panel_DB_HS4_19)

#Region "P21_03"

    Private Sub Radio_P21_03_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P21_03_Si.CheckedChanged
        Sub_Radio_P21_03_Si()
    End Sub

    Private Sub Radio_P21_03_No_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P21_03_No.CheckedChanged
        Sub_Radio_P21_03_Si()
    End Sub

    ''' <summary>
    ''' Si hides the warning and shows the detail panel. No hides the detail panel and shows the
    ''' warning only when Tipo_de_obra is Refoma_mayor at the moment the answer changes; for any
    ''' other type of work the warning stays hidden.
    ''' </summary>
    Private Sub Sub_Radio_P21_03_Si()
        If Radio_P21_03_Si.Checked Then
            Control_advertencia_P21_04.Visible = False
            TPanel_P21_03_Si_01.mostrar_des()
            TPanel_P21_03_Si_01.Visible = True
        ElseIf Radio_P21_03_No.Checked Then
            If Me.Tipo_de_obra = Tipos_de_datos.Enumerados.Tipo_de_obras.Refoma_mayor Then
                Control_advertencia_P21_04.Visible = True
            Else
                Control_advertencia_P21_04.Visible = False
            End If
            TPanel_P21_03_Si_01.ocultar_des()
            TPanel_P21_03_Si_01.Visible = False
        End If
    End Sub

#End Region

#Region "Panel_DB_HS4_23"

    Private Sub Cargar_idioma_Panel_DB_HS4_23(ByVal idioma As Idiomas.IdiomasUtilidades.Idiomas)

        Dim Stream_idioma As IO.Stream = Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(RTF_P23_01 & Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(idioma))
        Control_informacion_P23_01.Cargar_RTF(Stream_idioma, Nothing, "", "", "", controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)

    End Sub

#End Region '(Panel_DB_HS4_23)

#Region "Panel_DB_HS4_24"

    Private Sub Cargar_idioma_Panel_DB_HS4_24(ByVal idioma As Idiomas.IdiomasUtilidades.Idiomas)

        Dim Stream_idioma As IO.Stream = Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(RTF_P24_01 & Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(idioma))
        Control_informacion_P24_01.Cargar_RTF(Stream_idioma, Nothing, "", "", "", controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)

    End Sub

#End Region '(Panel_DB_HS4_24)

#Region "Panel_DB_HS4_25"

    ''' <summary>
    ''' Loads two RTF texts into this panel's information controls, reusing one stream variable for
    ''' both. It then sets the question control's help text from the message key
    ''' db_hs4_control_interrogacion_p25_01.
    ''' </summary>
    Private Sub Cargar_idioma_Panel_DB_HS4_25(ByVal idioma As Idiomas.IdiomasUtilidades.Idiomas)

        Dim Stream_idioma As IO.Stream = Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(RTF_P25_01 & Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(idioma))
        Control_informacion_P25_01.Cargar_RTF(Stream_idioma, Nothing, "", "", "", controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)

        Stream_idioma = Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(RTF_P25_02 & Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(idioma))
        Control_informacion_P25_02.Cargar_RTF(Stream_idioma, Nothing, "", "", "", controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)

        Control_interrogacion_P25_01.mensaxe = mostrar_mensaje("db_hs4_control_interrogacion_p25_01", False, MsgBoxStyle.Information, "")
    End Sub

#End Region

#Region "P25_02"

    Private Sub Radio_P25_02_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P25_02_Si.CheckedChanged
        Sub_Radio_P25_02_Si()
    End Sub

    Private Sub Radio_P25_02_No_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P25_02_No.CheckedChanged
        Sub_Radio_P25_02_Si()
    End Sub

    ''' <summary>
    ''' Si places 26 after 25 and then 27 after 26, so the two calls must keep this order. No
    ''' removes both. Anchor 25 is placed by the P14 Si chain.
    ''' </summary>
    Private Sub Sub_Radio_P25_02_Si()
        If Radio_P25_02_Si.Checked Then
            Poner_Panel(Panel_DB_HS4_26, Panel_DB_HS4_25)
            Poner_Panel(Panel_DB_HS4_27, Panel_DB_HS4_26)

        ElseIf Radio_P25_02_No.Checked Then
            Quitar_Panel(Panel_DB_HS4_26)
            Quitar_Panel(Panel_DB_HS4_27)

        End If
    End Sub

#Region "P26_01"
    Private Sub Ckb_P26_01_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ckb_P26_01.CheckedChanged
        Sub_Ckb_P26_01()
    End Sub

    Private Sub Ckb_P26_02_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ckb_P26_02.CheckedChanged
        Sub_Ckb_P26_01()
    End Sub

    ''' <summary>
    ''' The warning is visible only when neither checkbox is ticked. Both clear makes it visible;
    ''' either or both ticked hides it.
    ''' </summary>
    Private Sub Sub_Ckb_P26_01()
        If Ckb_P26_01.Checked = True Or Ckb_P26_02.Checked = True Then
            Control_advertencia_P26_01.Visible = False
        Else
            Control_advertencia_P26_01.Visible = True
        End If
    End Sub

#End Region '(P26_01)

#End Region '(P25_02)

#Region "Panel_DB_HS4_27"

    ''' <summary>
    ''' Loads no RTF and does not read idioma: it only sets both help controls of panel 27 from the
    ''' same message key used for panel 25.
    ''' </summary>
    Private Sub Cargar_idioma_Panel_DB_HS4_27(ByVal idioma As Idiomas.IdiomasUtilidades.Idiomas)

        Control_interrogacion_P27_01.mensaxe = mostrar_mensaje("db_hs4_control_interrogacion_p25_01", False, MsgBoxStyle.Information, "")
        Control_interrogacion_P27_02.mensaxe = mostrar_mensaje("db_hs4_control_interrogacion_p25_01", False, MsgBoxStyle.Information, "")
    End Sub

#End Region '(Panel_DB_HS4_27)

#Region "Panel_DB_HS4_28"

    Private Sub Radio_P28_01_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P28_01_Si.CheckedChanged
        Sub_Radio_P28_01_Si()
    End Sub

    Private Sub Radio_P28_01_No_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P28_01_No.CheckedChanged
        Sub_Radio_P28_01_Si()
    End Sub

    ''' <summary>
    ''' Only toggles the two detail panels of panel 28; no panel is placed or removed, so the flow
    ''' layout does not depend on this answer.
    ''' </summary>
    Private Sub Sub_Radio_P28_01_Si()
        If Radio_P28_01_Si.Checked Then
            TPanel_P28_01_01.mostrar_des()
            TPanel_P28_01_01.Visible = True
            TPanel_P28_01_02.mostrar_des()
            TPanel_P28_01_02.Visible = True
        ElseIf Radio_P28_01_No.Checked Then
            TPanel_P28_01_01.ocultar_des()
            TPanel_P28_01_01.Visible = False
            TPanel_P28_01_02.ocultar_des()
            TPanel_P28_01_02.Visible = False
        End If
    End Sub

#End Region

#Region "P29_01_Si"
    Private Sub Radio_P29_01_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P29_01_Si.CheckedChanged
        Sub_Radio_P29_01_Si()
    End Sub

    Private Sub Radio_P29_01_No_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P29_01_No.CheckedChanged
        Sub_Radio_P29_01_Si()
    End Sub

    ''' <summary>
    ''' Si shows the three detail panels and places 30 after 29, then 31 after 30. No hides them and
    ''' removes 30 and 31. Anchor 29 comes from the P14 Si chain.
    ''' </summary>
    Private Sub Sub_Radio_P29_01_Si()
        If Radio_P29_01_Si.Checked = True Then
            TPanel_P29_01_01.mostrar_des()
            TPanel_P29_01_01.Visible = True
            TPanel_P29_01_02.mostrar_des()
            TPanel_P29_01_02.Visible = True
            TPanel_P29_01_03.mostrar_des()
            TPanel_P29_01_03.Visible = True
            Poner_Panel(Panel_DB_HS4_30, Panel_DB_HS4_29)
            Poner_Panel(Panel_DB_HS4_31, Panel_DB_HS4_30)

        ElseIf Radio_P29_01_No.Checked = True Then
            TPanel_P29_01_01.ocultar_des()
            TPanel_P29_01_01.Visible = False
            TPanel_P29_01_02.ocultar_des()
            TPanel_P29_01_02.Visible = False
            TPanel_P29_01_03.ocultar_des()
            TPanel_P29_01_03.Visible = False
            Quitar_Panel(Panel_DB_HS4_30)
            Quitar_Panel(Panel_DB_HS4_31)
        End If
    End Sub

    ''' <summary>
    ''' Opens the PDF with whatever the system associates with the file. Any exception from
    ''' Process.Start, such as a missing file, is caught and reported as message "203" with
    ''' Me.idiomaToInt instead of escaping the click handler.
    ''' </summary>
    Private Sub Lbl_axuda_P29_01_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lbl_axuda_P29_01.Click
        Try
            ' The path is built from the executable's folder, so it does not depend on the
            ' working directory.
            System.Diagnostics.Process.Start(System.Windows.Forms.Application.StartupPath & "\00 Documentos\Otros\Codigo tecnico\R.D. 13712007 db-hr.pdf")
        Catch ex As Exception
            Idiomas.IdiomasUtilidades.mostrar_mensaxe("203", Me.idiomaToInt, MsgBoxStyle.Exclamation, "", False)
        End Try

    End Sub

#End Region '(P29_01)

#Region "Panel_DB_HS4_32"

    Private Sub Radio_P32_01_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P32_01_Si.CheckedChanged
        Sub_Radio_P32_01_Si()
    End Sub

    Private Sub Radio_P32_01_No_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P32_01_No.CheckedChanged
        Sub_Radio_P32_01_Si()
    End Sub

    ''' <summary>
    ''' Si shows the two detail panels and places 33, 35, 36 and 37 in that order. No hides them and
    ''' removes 33 through 37, 34 included, since the P33 branch may have placed 34.
    ''' </summary>
    Private Sub Sub_Radio_P32_01_Si()
        If Radio_P32_01_Si.Checked = True Then
            TPanel_P32_01.mostrar_des()
            TPanel_P32_01.Visible = True
            TPanel_P32_02.mostrar_des()
            TPanel_P32_02.Visible = True
            ' Panel 34 is skipped (35 is anchored on 33) because only the P33 answer places it.
            ' Sub_Radio_P33_01_Si below inserts it after 33 when that answer is Si.
            Poner_Panel(Panel_DB_HS4_33, Panel_DB_HS4_32)
            Poner_Panel(Panel_DB_HS4_35, Panel_DB_HS4_33)
            Poner_Panel(Panel_DB_HS4_36, Panel_DB_HS4_35)
            Poner_Panel(Panel_DB_HS4_37, Panel_DB_HS4_36)

            ' Must follow the placement of 33, which is the anchor that routine uses for 34.
            Sub_Radio_P33_01_Si()

        ElseIf Radio_P32_01_No.Checked = True Then
            TPanel_P32_01.ocultar_des()
            TPanel_P32_01.Visible = False
            TPanel_P32_02.ocultar_des()
            TPanel_P32_02.Visible = False
            Quitar_Panel(Panel_DB_HS4_33)
            Quitar_Panel(Panel_DB_HS4_34)
            Quitar_Panel(Panel_DB_HS4_35)
            Quitar_Panel(Panel_DB_HS4_36)
            Quitar_Panel(Panel_DB_HS4_37)
        End If
    End Sub

#End Region '(Panel_DB_HS4_32)

#Region "P33_01"

    Private Sub Radio_P33_01_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P33_01_Si.CheckedChanged
        Sub_Radio_P33_01_Si()
    End Sub

    Private Sub Radio_P33_01_No_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P33_01_No.CheckedChanged
        Sub_Radio_P33_01_Si()
    End Sub

    ''' <summary>
    ''' Si shows the two detail panels and inserts 34 after 33, between 33 and 35. No hides them and
    ''' removes 34. Sub_Radio_P32_01_Si also calls this routine, so 34 follows the current P33
    ''' answer whenever the P32 branch is rebuilt.
    ''' </summary>
    Private Sub Sub_Radio_P33_01_Si()
        If Radio_P33_01_Si.Checked = True Then
            TPanel_P33_01_01.mostrar_des()
            TPanel_P33_01_01.Visible = True
            TPanel_P33_01_02.mostrar_des()
            TPanel_P33_01_02.Visible = True
            Poner_Panel(Panel_DB_HS4_34, Panel_DB_HS4_33)
        ElseIf Radio_P33_01_No.Checked = True Then
            TPanel_P33_01_01.ocultar_des()
            TPanel_P33_01_01.Visible = False
            TPanel_P33_01_02.ocultar_des()
            TPanel_P33_01_02.Visible = False
            Quitar_Panel(Panel_DB_HS4_34)

        End If
    End Sub

#End Region '(P33_01)
End Class
