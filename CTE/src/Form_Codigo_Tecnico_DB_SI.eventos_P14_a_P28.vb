' Drives the show and hide logic for question panels P14 to P28 of the form. Each Yes/No radio
' pair either toggles a warning control or shows a dependent justification panel, and the link
' labels open modal RTF help dialogs in the current language. The Cargar_idioma_* methods fill
' warning and info texts for a language, and the Ocultar_controis_* methods return a panel's
' dependent controls to hidden. Panels 24, 26 and 27 are coupled: answering P24_01 inserts or
' removes Panel26 and Panel27 through Poner_Panel and Quitar_Panel. Whether a panel may be removed
' is decided by the _Mostrar_columna_seca flag and by the visibility of sibling panels inside
' Panel27.
Imports controles
Imports Idiomas
Imports Idiomas.IdiomasUtilidades

Partial Public Class Form_Codigo_Tecnico_DB_SI
    Inherits formulario_resx.form_resx


    ''' <summary>
    ''' Opens a modal help dialog: the title is message 317 (also used as Titulo), the footer is
    ''' empty, and the body is the embedded RTF resource RTF_3_6_1 for the current language.
    ''' ShowDialog blocks until the user closes it.
    ''' </summary>
    Private Sub Lkl_P14_01_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        Dim frm_pos As Form_Informacion_Rtf = New Form_Informacion_Rtf(controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_o_rato_saia)
        frm_pos.titulo_formulario = mostrar_mensaje(317, False, MsgBoxStyle.Information, "")
        frm_pos.Titulo = frm_pos.titulo_formulario
        frm_pos.pe_de_paxina = ""

        ' The resource name is the base name followed by the extension that
        ' get_extenxion_rtf_del_idioma returns. The current language comes from idiomaToInt as a
        ' number and is cast back to the Idiomas enum that this call takes.
        frm_pos.Cargar_rtf(Get_Stream_Recurso_Incrustado(RTF_3_6_1 & get_extenxion_rtf_del_idioma(CType(idiomaToInt(), IdiomasUtilidades.Idiomas))), RichTextBoxStreamType.RichText)

        frm_pos.ShowDialog()
    End Sub
    ''' <summary>
    ''' Sets each panel 15 warning text from a message key for the given language. The key numbering
    ''' does not follow the control numbering: P15_05 gets _12 and P15_04 gets _14. P15_06 belongs
    ''' to this panel but is toggled by the P16_02 radios.
    ''' </summary>
    Private Sub Cargar_idioma_panel15(ByVal idioma As IdiomasUtilidades.Idiomas)
        Control_advertencia_P15_02.mensaxe = cargar_mensaxe("texto_sinalizacion_04", idioma)
        Control_advertencia_P15_03.mensaxe = cargar_mensaxe("texto_sinalizacion_06", idioma)
        Control_advertencia_P15_06.mensaxe = cargar_mensaxe("texto_sinalizacion_08", idioma)
        Control_advertencia_P15_05.mensaxe = cargar_mensaxe("texto_sinalizacion_12", idioma)
        Control_advertencia_P15_04.mensaxe = cargar_mensaxe("texto_sinalizacion_14", idioma)
    End Sub
    ''' <summary>
    ''' This handler and the next five do not test Checked, so each runs on both checking and
    ''' unchecking. The visibility left at the end depends on which handler of the pair runs last.
    ''' </summary>
    Private Sub Radio_P15_02_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P15_02_Si.CheckedChanged
        Control_advertencia_P15_02.Visible = False
    End Sub
    Private Sub Radio_P15_02_no_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P15_02_No.CheckedChanged
        Control_advertencia_P15_02.Visible = True
    End Sub
    Private Sub Radio_P15_03_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P15_03_Si.CheckedChanged
        Control_advertencia_P15_03.Visible = False
    End Sub
    Private Sub Radio_P15_03_no_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P15_03_No.CheckedChanged
        Control_advertencia_P15_03.Visible = True
    End Sub
    Private Sub Radio_P15_04_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P15_04_Si.CheckedChanged
        Control_advertencia_P15_04.Visible = False
    End Sub
    Private Sub Radio_P15_04_no_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P15_04_No.CheckedChanged
        Control_advertencia_P15_04.Visible = True
    End Sub
    ''' <summary>
    ''' From here on, the handlers act only when their own button becomes checked. The unchecking
    ''' event of the partner button changes nothing.
    ''' </summary>
    Private Sub Radio_P15_05_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P15_05_Si.CheckedChanged
        If Radio_P15_05_Si.Checked Then
            Control_advertencia_P15_05.Visible = False
        End If
    End Sub
    Private Sub Radio_P15_05_no_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P15_05_No.CheckedChanged
        If Radio_P15_05_No.Checked Then
            Control_advertencia_P15_05.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' The P16_02 answers drive the P15_06 warning, whose text is loaded in Cargar_idioma_panel15.
    ''' </summary>
    Private Sub Radio_P16_02_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P16_02_Si.CheckedChanged
        Control_advertencia_P15_06.Visible = False
    End Sub
    Private Sub Radio_P16_02_No_no_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P16_02_No.CheckedChanged
        Control_advertencia_P15_06.Visible = True
    End Sub


#Region "panel16"
    ''' <summary>
    ''' Panel 16 has a single warning, with its text taken from key texto_sinalizacion_10.
    ''' </summary>
    Private Sub Cargar_idioma_panel16(ByVal idioma As IdiomasUtilidades.Idiomas)
        Control_advertencia_P16_01.mensaxe = cargar_mensaxe("texto_sinalizacion_10", idioma)
    End Sub
    Private Sub Radio_P16_01_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P16_01_Si.CheckedChanged
        Control_advertencia_P16_01.Visible = False
    End Sub
    Private Sub Radio_P16_01_no_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P16_01_No.CheckedChanged
        Control_advertencia_P16_01.Visible = True
    End Sub

#End Region

#Region "panel17"
    ''' <summary>
    ''' Resets panel 17. ocultar_des is called on the justification panel before Visible is cleared,
    ''' the same pairing used for every justification panel in this file.
    ''' </summary>
    Private Sub Ocultar_controis_panel17()
        Pnl_Jus_Inc_Eva_Inc_Apa_Si_P17.ocultar_des()
        Pnl_Jus_Inc_Eva_Inc_Apa_Si_P17.Visible = False
        Control_advertencia17.Visible = False
    End Sub
    ''' <summary>
    ''' Same dialog pattern as the P14 link, with title message 352 and resource RTF_3_8_1.
    ''' </summary>
    Private Sub Lkl_P17_01_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_P17_01.LinkClicked
        Dim frm_pos As Form_Informacion_Rtf = New Form_Informacion_Rtf(controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_o_rato_saia)
        frm_pos.titulo_formulario = mostrar_mensaje(352, False, MsgBoxStyle.Information, "")
        frm_pos.Titulo = frm_pos.titulo_formulario
        frm_pos.pe_de_paxina = ""

        frm_pos.Cargar_rtf(Get_Stream_Recurso_Incrustado(RTF_3_8_1 & get_extenxion_rtf_del_idioma(CType(idiomaToInt(), IdiomasUtilidades.Idiomas))), RichTextBoxStreamType.RichText)

        frm_pos.ShowDialog()
    End Sub
    ''' <summary>
    ''' Same dialog pattern, with title message 353 and resource RTF_3_8_2.
    ''' </summary>
    Private Sub Lkl_P17_02_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_P17_02.LinkClicked
        Dim frm_pos As Form_Informacion_Rtf = New Form_Informacion_Rtf(controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_o_rato_saia)
        frm_pos.titulo_formulario = mostrar_mensaje(353, False, MsgBoxStyle.Information, "")
        frm_pos.Titulo = frm_pos.titulo_formulario
        frm_pos.pe_de_paxina = ""

        frm_pos.Cargar_rtf(Get_Stream_Recurso_Incrustado(RTF_3_8_2 & get_extenxion_rtf_del_idioma(CType(idiomaToInt(), IdiomasUtilidades.Idiomas))), RichTextBoxStreamType.RichText)
        frm_pos.ShowDialog()
    End Sub
    ''' <summary>
    ''' Unlike panel 15, this text is fetched through mostrar_mensaje by message number, the same
    ''' call used for the dialog titles, rather than by key and language.
    ''' </summary>
    Private Sub Cargar_idioma_Panel17(ByVal idioma As IdiomasUtilidades.Idiomas)
        Control_advertencia17.mensaxe = mostrar_mensaje(VALOR_MENSAXE_ADVERTENCIA_14, False, MsgBoxStyle.Information, "")
    End Sub
    ''' <summary>
    ''' Checking radio 67 shows the justification panel. It also sets the warning to match radio 56
    ''' at that moment, so an answer to 56 given earlier is reflected at once. Unchecking 67 does
    ''' nothing here; hiding is done by radio 66's handler.
    ''' </summary>
    Private Sub Control_radio_flat67_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Control_radio_flat67.CheckedChanged
        If Control_radio_flat67.Checked Then
            Pnl_Jus_Inc_Eva_Inc_Apa_Si_P17.mostrar_des()
            Pnl_Jus_Inc_Eva_Inc_Apa_Si_P17.Visible = True
            If Control_radio_flat56.Checked Then
                Control_advertencia17.Visible = True
            Else
                Control_advertencia17.Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Hides only the justification panel. Control_advertencia17 keeps whatever visibility radio 56
    ''' last gave it.
    ''' </summary>
    Private Sub Control_radio_flat66_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Control_radio_flat66.CheckedChanged
        If Control_radio_flat66.Checked Then
            Pnl_Jus_Inc_Eva_Inc_Apa_Si_P17.ocultar_des()
            Pnl_Jus_Inc_Eva_Inc_Apa_Si_P17.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' The warning follows radio 56 on both check and uncheck, whether or not the P17 justification
    ''' panel is shown.
    ''' </summary>
    Private Sub Control_radio_flat56_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Control_radio_flat56.CheckedChanged
        If Control_radio_flat56.Checked Then
            Control_advertencia17.Visible = True
        Else
            Control_advertencia17.Visible = False
        End If

    End Sub
#End Region


#Region "panel23"
    ''' <summary>
    ''' Both panel 23 warnings are given the same message number, so they show identical text.
    ''' </summary>
    Private Sub Cargar_idioma_Panel23(ByVal idioma As IdiomasUtilidades.Idiomas)
        Control_advertencia_P23_01.mensaxe = mostrar_mensaje(VALOR_MENSAXE_ADVERTENCIA_P23_01, False, MsgBoxStyle.Information, "")
        Control_advertencia_P23_02.mensaxe = mostrar_mensaje(VALOR_MENSAXE_ADVERTENCIA_P23_01, False, MsgBoxStyle.Information, "")
    End Sub

    Private Sub Radio_p23_01_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P23_01_Si.CheckedChanged
        If Radio_P23_01_Si.Checked Then
            Control_advertencia_P23_01.Visible = False
        End If
    End Sub

    Private Sub Radio_p23_01_No_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P23_01_No.CheckedChanged
        If Radio_P23_01_No.Checked Then
            Control_advertencia_P23_01.Visible = True
        End If
    End Sub
    Private Sub Radio_p23_02_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P23_02_Si.CheckedChanged
        If Radio_P23_02_Si.Checked Then
            Control_advertencia_P23_02.Visible = False
        End If
    End Sub
    Private Sub Radio_p23_02_No_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P23_02_No.CheckedChanged
        If Radio_P23_02_No.Checked Then
            Control_advertencia_P23_02.Visible = True
        End If
    End Sub
#End Region


#Region "panel24"

    ''' <summary>
    ''' Resets panel 24: both labels, both justification panels and both warnings are hidden.
    ''' Panel26, Panel27 and the approach controls are not touched here.
    ''' </summary>
    Private Sub Ocultar_controis_panel24()
        Lbl_P24_03.Visible = False


        Pnl_Jus_Inc_Int_Con_Apr_Si_Via_P24.ocultar_des()
        Pnl_Jus_Inc_Int_Con_Apr_Si_Via_P24.Visible = False
        Lbl_P24_04.Visible = False

        Pnl_Jus_Inc_Int_Con_Apr_Si_Tra_P24.ocultar_des()
        Pnl_Jus_Inc_Int_Con_Apr_Si_Tra_P24.Visible = False
        Control_advertencia_P24_01.Visible = False
        Control_advertencia_P24_02.Visible = False

    End Sub
    ''' <summary>
    ''' As in panel 23, both warnings share one message number.
    ''' </summary>
    Private Sub Cargar_idioma_Panel24(ByVal idioma As IdiomasUtilidades.Idiomas)
        Control_advertencia_P24_01.mensaxe = mostrar_mensaje(VALOR_MENSAXE_ADVERTENCIA_P24_01, False, MsgBoxStyle.Information, "")
        Control_advertencia_P24_02.mensaxe = mostrar_mensaje(VALOR_MENSAXE_ADVERTENCIA_P24_01, False, MsgBoxStyle.Information, "")
    End Sub

    Private Sub Lkl_P24_01_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_P24_01.LinkClicked
        Mostrar_informacion("", "texto_altura_de_evacuacion", "343", "")
    End Sub
    ''' <summary>
    ''' Yes on P24_01 shows the two labelled sub-panels. Each warning is re-shown only if its own
    ''' question is already answered No, so an answer given earlier is honoured. The access panel
    ''' inside Panel27 is then shown, and the two later panels are inserted.
    ''' </summary>
    Private Sub Radio_P24_01_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P24_01_Si.CheckedChanged
        If Radio_P24_01_Si.Checked Then
            Lbl_P24_03.Visible = True


            Pnl_Jus_Inc_Int_Con_Apr_Si_Via_P24.mostrar_des()
            Pnl_Jus_Inc_Int_Con_Apr_Si_Via_P24.Visible = True
            Lbl_P24_04.Visible = True

            Pnl_Jus_Inc_Int_Con_Apr_Si_Tra_P24.mostrar_des()
            Pnl_Jus_Inc_Int_Con_Apr_Si_Tra_P24.Visible = True
            If Radio_P24_02_No.Checked Then
                Control_advertencia_P24_01.Visible = True
            End If
            If Radio_P24_03_No.Checked Then
                Control_advertencia_P24_02.Visible = True
            End If
            Pnl_Jus_Inc_Int_Con_Acc_Fac_P27.Visible = True

            ' Panel26 is placed relative to Panel25 before Panel27 is placed relative to Panel26.
            ' The second call therefore positions against a panel that is already in place.
            Poner_Panel(Panel26, Panel25)
            Poner_Panel(Panel27, Panel26)
            Mostrar_aproximacion(True)
            ' Records the state separately from control visibility. Ocultar_controis_panel26 hides
            ' the approach controls without clearing this flag.
            _Mostrar_aproximacion = True
        End If

    End Sub

    ''' <summary>
    ''' No on P24_01 hides the sub-panels and the approach controls. Panel26 and Panel27 are removed
    ''' only when nothing else still needs them. The P24_01 and P24_02 warnings keep their current
    ''' visibility.
    ''' </summary>
    Private Sub Radio_P24_01_No_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P24_01_No.CheckedChanged
        If Radio_P24_01_No.Checked Then

            Lbl_P24_03.Visible = False


            Pnl_Jus_Inc_Int_Con_Apr_Si_Via_P24.ocultar_des()
            Pnl_Jus_Inc_Int_Con_Apr_Si_Via_P24.Visible = False
            Lbl_P24_04.Visible = False

            Pnl_Jus_Inc_Int_Con_Apr_Si_Tra_P24.ocultar_des()
            Pnl_Jus_Inc_Int_Con_Apr_Si_Tra_P24.Visible = False
            ' Panel26 is kept while the dry-column controls are in use, as recorded in
            ' _Mostrar_columna_seca.
            If Not _Mostrar_columna_seca Then
                Quitar_Panel(Panel26)
            End If

            Pnl_Jus_Inc_Int_Con_Acc_Fac_P27.Visible = False

            ' Panel27 also holds the Acc_Apa panel shown by Mostrar_aparcamento_robotizado. The
            ' panel is removed only if that panel is hidden too, which matches the rule applied in
            ' Mostrar_aparcamento_robotizado(False).
            If Not Pnl_Jus_Inc_Int_Con_Acc_Apa_P27.Visible Then
                Quitar_Panel(Panel27)
            End If

            Mostrar_aproximacion(False)
            _Mostrar_aproximacion = False

        End If
    End Sub

    Private Sub Radio_P24_02_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P24_02_Si.CheckedChanged
        If Radio_P24_02_Si.Checked Then
            Control_advertencia_P24_01.Visible = False
        End If
    End Sub

    Private Sub Radio_P24_02_No_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P24_02_No.CheckedChanged
        If Radio_P24_02_No.Checked Then
            Control_advertencia_P24_01.Visible = True
        End If
    End Sub
    Private Sub Radio_P24_03_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P24_03_Si.CheckedChanged
        If Radio_P24_03_Si.Checked Then
            Control_advertencia_P24_02.Visible = False
        End If
    End Sub
    Private Sub Radio_P24_03_No_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P24_03_No.CheckedChanged
        If Radio_P24_03_No.Checked Then
            Control_advertencia_P24_02.Visible = True
        End If
    End Sub
#End Region


#Region "panel25"

    ''' <summary>
    ''' Resets panel 25: both justification panels, both warnings and the info control are hidden.
    ''' </summary>
    Private Sub Ocultar_controis_panel25()

        Pnl_Jus_Inc_Int_Con_Ent_Via_Si_P25.ocultar_des()
        Pnl_Jus_Inc_Int_Con_Ent_Via_Si_P25.Visible = False
        Pnl_Jus_Inc_Int_Con_Ent_Zon_Si_P25.ocultar_des()
        Pnl_Jus_Inc_Int_Con_Ent_Zon_Si_P25.Visible = False
        Control_advertencia_P25_01.Visible = False
        Control_advertencia_P25_02.Visible = False
        Control_informacion_P25_01.Visible = False
    End Sub
    Private Sub Cargar_idioma_Panel25(ByVal idioma As IdiomasUtilidades.Idiomas)
        ' The info control loads RTF_P25_01 for the given language and uses message "397" for both
        ' text arguments. Here the language comes from the parameter rather than from idiomaToInt.
        Control_informacion_P25_01.Cargar_RTF(Get_Stream_Recurso_Incrustado(RTF_P25_01 & get_extenxion_rtf_del_idioma(idioma)), RichTextBoxStreamType.RichText, cargar_mensaxe("397", idioma), "", cargar_mensaxe("397", idioma), Form_Informacion_Rtf.visualizar_rtf.ata_que_o_rato_saia)
        Control_advertencia_P25_01.mensaxe = mostrar_mensaje(VALOR_MENSAXE_ADVERTENCIA_P25_01, False, MsgBoxStyle.Information, "")
        Control_advertencia_P25_02.mensaxe = mostrar_mensaje(VALOR_MENSAXE_ADVERTENCIA_P25_02, False, MsgBoxStyle.Information, "")
    End Sub

    ''' <summary>
    ''' Yes on P25_01 shows its sub-panel. The P25_01 warning is raised if P25_03 was already
    ''' answered No.
    ''' </summary>
    Private Sub Radio_P25_01_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P25_01_Si.CheckedChanged
        If Radio_P25_01_Si.Checked Then

            Pnl_Jus_Inc_Int_Con_Ent_Via_Si_P25.mostrar_des()
            Pnl_Jus_Inc_Int_Con_Ent_Via_Si_P25.Visible = True

            If Radio_P25_03_No.Checked Then
                Control_advertencia_P25_01.Visible = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Hides the sub-panel only. The P25_01 warning keeps its current visibility.
    ''' </summary>
    Private Sub Radio_P25_01_No_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P25_01_No.CheckedChanged
        If Radio_P25_01_No.Checked Then
            Pnl_Jus_Inc_Int_Con_Ent_Via_Si_P25.ocultar_des()
            Pnl_Jus_Inc_Int_Con_Ent_Via_Si_P25.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Yes on P25_02 shows its sub-panel and the info control. The P25_02 warning is raised if
    ''' P25_04 was already answered No.
    ''' </summary>
    Private Sub Radio_P25_02_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P25_02_Si.CheckedChanged
        If Radio_P25_02_Si.Checked Then
            Pnl_Jus_Inc_Int_Con_Ent_Zon_Si_P25.mostrar_des()
            Pnl_Jus_Inc_Int_Con_Ent_Zon_Si_P25.Visible = True
            Control_informacion_P25_01.Visible = True
            If Radio_P25_04_No.Checked Then
                Control_advertencia_P25_02.Visible = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Hides the sub-panel and the info control. The P25_02 warning keeps its current visibility.
    ''' </summary>
    Private Sub Radio_P25_02_No_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P25_02_No.CheckedChanged
        If Radio_P25_02_No.Checked Then

            Pnl_Jus_Inc_Int_Con_Ent_Zon_Si_P25.ocultar_des()
            Pnl_Jus_Inc_Int_Con_Ent_Zon_Si_P25.Visible = False
            Control_informacion_P25_01.Visible = False

        End If
    End Sub

    Private Sub Radio_P25_03_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P25_03_Si.CheckedChanged
        If Radio_P25_03_Si.Checked Then
            Control_advertencia_P25_01.Visible = False
        End If
    End Sub

    Private Sub Radio_P25_03_No_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P25_03_No.CheckedChanged
        If Radio_P25_03_No.Checked Then
            Control_advertencia_P25_01.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' The control name has a doubled I (Radio_P25_04_SiI), and the Handles clause must match it
    ''' exactly.
    ''' </summary>
    Private Sub Radio_P25_04_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P25_04_SiI.CheckedChanged
        If Radio_P25_04_SiI.Checked Then
            Control_advertencia_P25_02.Visible = False
        End If
    End Sub

    Private Sub Radio_P25_04_No_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P25_04_No.CheckedChanged
        If Radio_P25_04_No.Checked Then
            Control_advertencia_P25_02.Visible = True
        End If
    End Sub
#End Region


#Region "panel26"

    ''' <summary>
    ''' Resets panel 26: all four warnings and both control groups are hidden. Neither
    ''' _Mostrar_aproximacion nor _Mostrar_columna_seca is changed, and Quitar_Panel is not called.
    ''' </summary>
    Private Sub Ocultar_controis_panel26()

        Control_advertencia_P26_01.Visible = False
        Control_advertencia_P26_02.Visible = False
        Control_advertencia_P26_03.Visible = False
        Control_advertencia_P26_04.Visible = False
        Mostrar_aproximacion(False)
        Mostrar_columna_seca(False)

    End Sub
    ''' <summary>
    ''' Loads RTF_P26_01 with message "400" as its texts. The first three warnings share message
    ''' P26_01 and the fourth uses P26_02.
    ''' </summary>
    Private Sub Cargar_idioma_Panel26(ByVal idioma As IdiomasUtilidades.Idiomas)
        Control_informacion_P26_01.Cargar_RTF(Get_Stream_Recurso_Incrustado(RTF_P26_01 & get_extenxion_rtf_del_idioma(idioma)), RichTextBoxStreamType.RichText, cargar_mensaxe("400", idioma), "", cargar_mensaxe("400", idioma), Form_Informacion_Rtf.visualizar_rtf.ata_que_o_rato_saia)
        Control_advertencia_P26_01.mensaxe = mostrar_mensaje(VALOR_MENSAXE_ADVERTENCIA_P26_01, False, MsgBoxStyle.Information, "")
        Control_advertencia_P26_02.mensaxe = mostrar_mensaje(VALOR_MENSAXE_ADVERTENCIA_P26_01, False, MsgBoxStyle.Information, "")
        Control_advertencia_P26_03.mensaxe = mostrar_mensaje(VALOR_MENSAXE_ADVERTENCIA_P26_01, False, MsgBoxStyle.Information, "")
        Control_advertencia_P26_04.mensaxe = mostrar_mensaje(VALOR_MENSAXE_ADVERTENCIA_P26_02, False, MsgBoxStyle.Information, "")

    End Sub
    Private Sub Radio_P26_01_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P26_01_Si.CheckedChanged
        If Radio_P26_01_Si.Checked Then
            Control_advertencia_P26_01.Visible = False
        End If
    End Sub

    Private Sub Radio_P26_01_No_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P26_01_No.CheckedChanged
        If Radio_P26_01_No.Checked Then
            Control_advertencia_P26_01.Visible = True
        End If
    End Sub

    Private Sub Radio_P26_02_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P26_02_Si.CheckedChanged
        If Radio_P26_02_Si.Checked Then
            Control_advertencia_P26_02.Visible = False
        End If
    End Sub

    Private Sub Radio_P26_02_No_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P26_02_No.CheckedChanged
        If Radio_P26_02_No.Checked Then
            Control_advertencia_P26_02.Visible = True
        End If
    End Sub

    Private Sub Radio_P26_03_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P26_03_Si.CheckedChanged

        If Radio_P26_03_Si.Checked Then
            Control_advertencia_P26_03.Visible = False
        End If
    End Sub

    Private Sub Radio_P26_03_No_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P26_03_No.CheckedChanged
        If Radio_P26_03_No.Checked Then
            Control_advertencia_P26_03.Visible = True
        End If
    End Sub

    Private Sub Radio_P26_04_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P26_04_Si.CheckedChanged

        If Radio_P26_04_Si.Checked Then
            Control_advertencia_P26_04.Visible = False
        End If
    End Sub

    Private Sub Radio_P26_04_No_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P26_04_No.CheckedChanged
        If Radio_P26_04_No.Checked Then
            Control_advertencia_P26_04.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Shows or hides the approach group: the info control plus three label and panel pairs. Both
    ''' the P24_01 handlers and the panel 26 reset call it.
    ''' </summary>
    Private Sub Mostrar_aproximacion(ByVal mostrar As Boolean)
        Control_informacion_P26_01.Visible = mostrar
        Lbl_P26_02.Visible = mostrar
        Pnl_Jus_Inc_Int_Con_Ent_Edi_P26.Visible = mostrar
        Lbl_P26_03.Visible = mostrar
        Pnl_Jus_Inc_Int_Con_Ent_Con_P26.Visible = mostrar
        Lbl_P26_04.Visible = mostrar
        Pnl_Jus_Inc_Int_Con_Ent_Esp_P26.Visible = mostrar

    End Sub
    ''' <summary>
    ''' Shows or hides the dry-column label and panel. The _Mostrar_columna_seca flag that
    ''' Radio_P24_01_No reads is not set here.
    ''' </summary>
    Private Sub Mostrar_columna_seca(ByVal mostrar As Boolean)
        Lbl_P26_05.Visible = mostrar
        Pnl_Jus_Inc_Int_Con_Ent_Exi_P26.Visible = mostrar
    End Sub

#End Region


#Region "panel27"
    ''' <summary>
    ''' Resets panel 27. Mostrar_aparcamento_robotizado(False) may also remove Panel27 when its
    ''' access panel is hidden.
    ''' </summary>
    Private Sub Ocultar_controis_panel27()
        Mostrar_aparcamento_robotizado(False)
        Control_advertencia_P27_01.Visible = False
        Control_advertencia_P27_02.Visible = False
    End Sub
    Private Sub Cargar_idioma_Panel27(ByVal idioma As IdiomasUtilidades.Idiomas)
        ' Loads RTF_P27_01 with message "403" as its texts. The P27_02 warning reuses the P23_01
        ' message number.
        Control_informacion_P27_01.Cargar_RTF(Get_Stream_Recurso_Incrustado(RTF_P27_01 & get_extenxion_rtf_del_idioma(idioma)), RichTextBoxStreamType.RichText, cargar_mensaxe("403", idioma), "", cargar_mensaxe("403", idioma), Form_Informacion_Rtf.visualizar_rtf.ata_que_o_rato_saia)
        Control_advertencia_P27_01.mensaxe = mostrar_mensaje(VALOR_MENSAXE_ADVERTENCIA_P27_01, False, MsgBoxStyle.Information, "")
        Control_advertencia_P27_02.mensaxe = mostrar_mensaje(VALOR_MENSAXE_ADVERTENCIA_P23_01, False, MsgBoxStyle.Information, "")
    End Sub

    Private Sub Radio_P27_01_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P27_01_Si.CheckedChanged
        If Radio_P27_01_Si.Checked Then
            Control_advertencia_P27_01.Visible = False
        End If
    End Sub
    Private Sub Radio_P27_01_No_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P27_01_No.CheckedChanged
        If Radio_P27_01_No.Checked Then
            Control_advertencia_P27_01.Visible = True
        End If
    End Sub
    Private Sub Radio_P27_02_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P27_02_Si.CheckedChanged
        If Radio_P27_02_Si.Checked Then
            Control_advertencia_P27_02.Visible = False
        End If
    End Sub
    Private Sub Radio_P27_02_No_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P27_02_No.CheckedChanged
        If Radio_P27_02_No.Checked Then
            Control_advertencia_P27_02.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Keeps Panel27 present while either of its two inner panels, Acc_Apa or Acc_Fac, is visible.
    ''' For example, showing Acc_Apa while Panel27 is hidden places it after Panel26 if that panel
    ''' is visible, otherwise after Panel25. Hiding Acc_Apa removes Panel27 only if Acc_Fac is
    ''' hidden too.
    ''' </summary>
    Private Sub Mostrar_aparcamento_robotizado(ByVal mostrar As Boolean)
        Pnl_Jus_Inc_Int_Con_Acc_Apa_P27.Visible = mostrar
        If mostrar Then
            ' The visibility check stops Panel27 from being placed a second time when it is
            ' already shown, for instance after Radio_P24_01_Si has inserted it.
            If Not Panel27.Visible Then
                If Panel26.Visible Then
                    Poner_Panel(Panel27, Panel26)
                Else
                    Poner_Panel(Panel27, Panel25)
                End If
            End If
        Else
            If Not Pnl_Jus_Inc_Int_Con_Acc_Fac_P27.Visible Then
                Quitar_Panel(Panel27)
            End If
        End If

    End Sub
#End Region

#Region "panel28"

    ''' <summary>
    ''' Resets panel 28: the sectors panel, both method panels and the two equivalent-time label and
    ''' box pairs are hidden, along with all six warnings.
    ''' </summary>
    Private Sub Ocultar_controis_panel28()


        Pnl_Jus_Inc_Res_Ele_Met_Scs.ocultar_des()
        Pnl_Jus_Inc_Res_Ele_Met_Scs.Visible = False

        Pnl_Jus_Inc_Res_Ele_Met_Tab_P29.ocultar_des()
        Pnl_Jus_Inc_Res_Ele_Met_Tab_P29.Visible = False

        Pnl_Jus_Inc_Res_Ele_Met_Cal_P29.ocultar_des()
        Pnl_Jus_Inc_Res_Ele_Met_Cal_P29.Visible = False

        Lbl_P28_19_tempo_equivalente_DB_SI.Visible = False
        Txt_P28_09_Tem_Equ_Exp_lume_DB_SI.Visible = False

        Lbl_P28_20_tempo_equivalente_proxecto.Visible = False
        Txt_P28_10_Tem_Equ_Exp_lume_proxecto.Visible = False


        Control_advertencia_P28_01A.Visible = False
        Control_advertencia_P28_01B.Visible = False
        Control_advertencia_P28_01C.Visible = False
        Control_advertencia_P28_01D.Visible = False
        Control_advertencia_P28_01E.Visible = False
        Control_advertencia_P28_02.Visible = False

    End Sub

    ''' <summary>
    ''' The method chosen shows the sectors list and its own panel: the tables' panel, or the calculation panel with its
    ''' two equivalent-time boxes; the other method's is hidden.
    ''' </summary>
    Private Sub Metodo_P28_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P28_01_Taboa_3_1_e_3_2.CheckedChanged, Radio_P28_02_tempo_equivalente.CheckedChanged
        ' Both radios share this handler, so switching methods raises it for the button that
        ' unchecks as well as the one that checks. A call where neither button is checked returns
        ' without changes, so only the call with a button checked sets the layout.
        Dim tempo As Boolean = Radio_P28_02_tempo_equivalente.Checked
        If Not tempo And Not Radio_P28_01_Taboa_3_1_e_3_2.Checked Then Exit Sub
        Pnl_Jus_Inc_Res_Ele_Met_Scs.mostrar_des()
        Pnl_Jus_Inc_Res_Ele_Met_Scs.Visible = True
        ' With tempo True, the tables panel is hidden and the calculation panel shown, along with
        ' the four equivalent-time controls. With the tables radio checked, the reverse applies.
        ' mostrar_des and ocultar_des are paired with Visible as elsewhere in this file.
        If tempo Then Pnl_Jus_Inc_Res_Ele_Met_Tab_P29.ocultar_des() Else Pnl_Jus_Inc_Res_Ele_Met_Tab_P29.mostrar_des()
        Pnl_Jus_Inc_Res_Ele_Met_Tab_P29.Visible = Not tempo
        If tempo Then Pnl_Jus_Inc_Res_Ele_Met_Cal_P29.mostrar_des() Else Pnl_Jus_Inc_Res_Ele_Met_Cal_P29.ocultar_des()
        Pnl_Jus_Inc_Res_Ele_Met_Cal_P29.Visible = tempo
        Lbl_P28_19_tempo_equivalente_DB_SI.Visible = tempo
        Txt_P28_09_Tem_Equ_Exp_lume_DB_SI.Visible = tempo
        Lbl_P28_20_tempo_equivalente_proxecto.Visible = tempo
        Txt_P28_10_Tem_Equ_Exp_lume_proxecto.Visible = tempo
    End Sub
#End Region


End Class
