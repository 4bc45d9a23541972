' Event handlers and layout routines for one section of the form: they read radio buttons, check
' boxes and two numeric text boxes, and respond by showing or hiding detail panels and by adding
' or removing whole panels through Poner_Panel and Quitar_Panel. Several Comprobar routines derive
' locked options from answers given across the form; each tests its rules in order, applies the
' first match and returns, or else reaches a reset block at its end. State shared between handlers
' lives in _n_plazas, _n_redes_DB_HS3, _n_redes_proyecto and the Paneles array. The Cargar_idioma
' routines fill information controls with embedded RTF text for the chosen language.
Imports controles.Extensiones
Imports controles
Imports formulario_resx
Imports Acceso_datos
Imports CTE.UtilidadesAD
Imports funciones
Imports funciones.Cadenas
Imports funciones.Tipos
Imports funciones.Arrays
Imports funciones.Controles
Imports Tipos_datos
Imports Idiomas
Imports VisualizadorRTF
Imports forms_comunes
Partial Public Class Form_Codigo_Tecnico_DB_HS_S3
    Inherits form_resx

    ''' <summary>
    ''' With neither radio checked, no panel is touched, but the four checks below still run. They
    ''' read Radio_P21_01_Si and its boxes, so they must run after the panels are laid out.
    ''' </summary>
    Private Sub Colocar_paneles_Radio_P21_01_Si()
        ' Every TPanel show in this file pairs mostrar_des with Visible = True, and every hide
        ' pairs ocultar_des with Visible = False, so keep both halves together when editing.
        If Radio_P21_01_Si.Checked Then
            TPanel_P21_01.mostrar_des()
            TPanel_P21_01.Visible = True
            TPanel_P21_02.mostrar_des()
            TPanel_P21_02.Visible = True
            ' Once both panels are shown, the nested answers are applied again, so the panels
            ' under Ckb_P21_01, Ckb_P21_02 and the P22 radios match their current state.
            ' Colocar_paneles_Radio_P22_01_Si itself runs the admission and mixed-opening checks,
            ' so those two also run again below.
            Colocar_paneles_Ckb_P21_01()
            Colocar_paneles_Ckb_P21_02()
            Colocar_paneles_Radio_P22_01_Si()
        ElseIf Radio_P21_01_No.Checked Then
            TPanel_P21_01.ocultar_des()
            TPanel_P21_01.Visible = False
            TPanel_P21_02.ocultar_des()
            TPanel_P21_02.Visible = False
            ' Answering No hides the two P21 panels and also takes panels 22, 23 and 24 out of the
            ' form through Quitar_Panel.
            Quitar_Panel(Panel_DB_HS3_22)
            Quitar_Panel(Panel_DB_HS3_23)
            Quitar_Panel(Panel_DB_HS3_24)
        End If
        Comprobar_abertura_de_admision()
        Comprobar_abertura_de_mixta()
        Comprobar_abertura_de_ventilacion()
        Comprobar_conductos_extraccion_para_ventilacion_mecanica()
    End Sub
    Private Sub Txt_plazas_garage_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_plazas_garage.TextChanged
        ' Integer.Parse throws on empty, non-numeric or out-of-range text, and the catch writes
        ' the last accepted _n_plazas back into the box. That assignment raises TextChanged again,
        ' and the nested pass parses the restored number and runs the rest of the method. The
        ' outer pass then continues with the same old count, so after bad input the box shows the
        ' previous value and every check below sees it. An emptied box is refilled at once.
        Try
            _n_plazas = Integer.Parse(Txt_plazas_garage.Text)
        Catch ex As Exception
            Txt_plazas_garage.Text = _n_plazas
        End Try
        ' This rule is repeated in Colocar_paneles_Radio_P22_01_Si. Both places must use the same
        ' threshold, or the warning will depend on which control changed last.
        If (Radio_P22_01_No.Checked And _n_plazas >= 5) Then
            Control_advertencia_P22_03.Visible = True
        Else
            Control_advertencia_P22_03.Visible = False
        End If
        ' The required network count is recomputed from the new _n_plazas and written to
        ' Txt_P24_n_redes_DB_HS3 before the warning comparison on the next line.
        Calcular_numero_de_redes_DB_HS3()
        Comprobar_numero_de_redes()
        ' With 5 places and No selected, the P22_03 warning above shows while TPanel_P24_03 stays
        ' hidden; the panel appears only from 6 places upward.
        If _n_plazas <= 5 Then
            TPanel_P24_03.ocultar_des()
            TPanel_P24_03.Visible = False
        Else
            TPanel_P24_03.mostrar_des()
            TPanel_P24_03.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Each link label hands its own RTF resource constant, followed by three empty strings, to
    ''' Mostrar_informacion; the link handlers below follow the same pattern.
    ''' </summary>
    Private Sub Lkl_P21_01_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_P21_01.LinkClicked
        Mostrar_informacion(RTF_P21_01, "", "", "")
    End Sub
    Private Sub Lkl_P21_02_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_P21_02.LinkClicked
        Mostrar_informacion(RTF_P21_02, "", "", "")
    End Sub
    ''' <summary>
    ''' Builds an embedded-resource name by appending the extension that IdiomasUtilidades returns
    ''' for the given language to the RTF_P22_01 constant. It opens that resource as a stream and
    ''' loads it into Control_informacion_P22_01 as RichText. Font, colour and selected text go in
    ''' as empty strings, and the last argument selects the ata_que_se_peche mode of
    ''' Form_Informacion_Rtf.visualizar_rtf.
    ''' </summary>
    Private Sub Cargar_idioma_Panel_DB_HS3_22(ByVal idioma As Idiomas.IdiomasUtilidades.Idiomas)
        'cargamos el archivo rtf dependiendo del idioma
        Dim seleccionRtfStream As IO.Stream
        Dim texto_seleccionado As String
        Dim Font_RTF As String
        Dim color_RTF As String

        Font_RTF = ""
        color_RTF = ""
        seleccionRtfStream = IdiomasUtilidades.Get_Stream_Recurso_Incrustado(RTF_P22_01 & IdiomasUtilidades.get_extenxion_rtf_del_idioma(idioma))
        Font_RTF = ""
        color_RTF = Font_RTF
        texto_seleccionado = ""
        Control_informacion_P22_01.Cargar_RTF(seleccionRtfStream, RichTextBoxStreamType.RichText, Font_RTF, texto_seleccionado, color_RTF, Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
    End Sub
    ''' <summary>
    ''' Both radios call the same layout routine, because CheckedChanged fires on the radio being
    ''' cleared as well as on the one being checked. The routine reads only the current Checked
    ''' values, so either call leaves the same final layout.
    ''' </summary>
    Private Sub Radio_P22_01_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P22_01_Si.CheckedChanged
        Colocar_paneles_Radio_P22_01_Si()
    End Sub
    Private Sub Radio_P22_01_No_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P22_01_No.CheckedChanged
        Colocar_paneles_Radio_P22_01_Si()
    End Sub
    ''' <summary>
    ''' Si shows both P22 detail panels and always hides the P22_03 warning. No hides the panels and
    ''' shows the warning only from 5 places, so 4 places hides it and 5 shows it. With neither
    ''' radio checked, no panel or warning changes, but the checks at the end still run.
    ''' </summary>
    Private Sub Colocar_paneles_Radio_P22_01_Si()
        If Radio_P22_01_Si.Checked Then
            TPanel_P22_01_01.mostrar_des()
            TPanel_P22_01_01.Visible = True
            TPanel_P22_01_02.mostrar_des()
            TPanel_P22_01_02.Visible = True
            Control_advertencia_P22_03.Visible = False
        ElseIf Radio_P22_01_No.Checked Then
            TPanel_P22_01_01.ocultar_des()
            TPanel_P22_01_01.Visible = False
            TPanel_P22_01_02.ocultar_des()
            TPanel_P22_01_02.Visible = False
            If _n_plazas >= 5 Then
                Control_advertencia_P22_03.Visible = True
            Else
                Control_advertencia_P22_03.Visible = False
            End If
        End If
        ' Radio_P22_01_No drives the last rule in Comprobar_abertura_de_admision and
        ' Radio_P22_01_Si drives the last rule in Comprobar_abertura_de_mixta, so both must be
        ' evaluated again whenever this answer changes.
        Comprobar_abertura_de_admision()
        Comprobar_abertura_de_mixta()
    End Sub
    Private Sub Lkl_P22_01_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_P22_01.LinkClicked
        Mostrar_informacion(RTF_P22_01, "", "", "")
    End Sub
    Private Sub Lkl_P22_02_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_P22_02.LinkClicked
        Mostrar_informacion(RTF_P22_02, "", "", "")
    End Sub
    Private Sub Lkl_P23_01_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_P23_01.LinkClicked
        Mostrar_informacion(RTF_P23_01, "", "", "")
    End Sub
    Private Sub Lkl_P23_02_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_P23_02.LinkClicked
        Mostrar_informacion(RTF_P23_01, "", "", "")
    End Sub
    Private Sub Lkl_P23_03_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_P23_03.LinkClicked
        Mostrar_informacion(RTF_P23_02, "", "", "")
    End Sub
    Private Sub Lkl_P23_04_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Lkl_P23_04.LinkClicked
        Mostrar_informacion(RTF_P23_03, "", "", "")
    End Sub
    ''' <summary>
    ''' In this group only Ckb_P23_05 drives a panel directly. The other P23 boxes and radios just
    ''' rerun the mechanical-ventilation extraction check.
    ''' </summary>
    Private Sub Ckb_P23_05_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ckb_P23_05.CheckedChanged
        If Ckb_P23_05.Checked Then
            TPanel_P23_02_01.mostrar_des()
            TPanel_P23_02_01.Visible = True
        Else
            TPanel_P23_02_01.ocultar_des()
            TPanel_P23_02_01.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Each of the four P23 boxes and both P23_01 radios hands off to the same check and has no
    ''' logic of its own.
    ''' </summary>
    Private Sub Ckb_P23_03_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ckb_P23_03.CheckedChanged
        Comprobar_conductos_extraccion_para_ventilacion_mecanica()
    End Sub
    Private Sub Ckb_P23_04_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ckb_P23_04.CheckedChanged
        Comprobar_conductos_extraccion_para_ventilacion_mecanica()
    End Sub
    Private Sub Ckb_P23_01_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ckb_P23_01.CheckedChanged
        Comprobar_conductos_extraccion_para_ventilacion_mecanica()

    End Sub
    Private Sub Ckb_P23_02_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ckb_P23_02.CheckedChanged
        Comprobar_conductos_extraccion_para_ventilacion_mecanica()
    End Sub
    ''' <summary>
    ''' Both radios trigger the check, so a switch runs it once for the radio being cleared and once
    ''' for the one being checked.
    ''' </summary>
    Private Sub Radio_P23_01_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P23_01_Si.CheckedChanged
        Comprobar_conductos_extraccion_para_ventilacion_mecanica()
    End Sub
    Private Sub Radio_P23_01_No_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P23_01_No.CheckedChanged
        Comprobar_conductos_extraccion_para_ventilacion_mecanica()
    End Sub
    ''' <summary>
    ''' Loads two RTF texts, P24_01 and P24_02, into their information controls, using the same
    ''' resource-name and empty-argument steps as the P22 loader.
    ''' </summary>
    Private Sub Cargar_idioma_Panel_DB_HS3_24(ByVal idioma As Idiomas.IdiomasUtilidades.Idiomas)
        'cargamos el archivo rtf dependiendo del idioma
        Dim seleccionRtfStream As IO.Stream
        Dim texto_seleccionado As String
        Dim Font_RTF As String
        Dim color_RTF As String

        Font_RTF = ""
        color_RTF = ""
        seleccionRtfStream = IdiomasUtilidades.Get_Stream_Recurso_Incrustado(RTF_P24_01 & IdiomasUtilidades.get_extenxion_rtf_del_idioma(idioma))
        Font_RTF = ""
        color_RTF = Font_RTF
        texto_seleccionado = ""
        Control_informacion_P24_01.Cargar_RTF(seleccionRtfStream, RichTextBoxStreamType.RichText, Font_RTF, texto_seleccionado, color_RTF, Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)


        'cargamos el archivo rtf dependiendo del idioma
        Font_RTF = ""
        color_RTF = ""
        seleccionRtfStream = IdiomasUtilidades.Get_Stream_Recurso_Incrustado(RTF_P24_02 & IdiomasUtilidades.get_extenxion_rtf_del_idioma(idioma))
        Font_RTF = ""
        color_RTF = Font_RTF
        texto_seleccionado = ""
        Control_informacion_P24_02.Cargar_RTF(seleccionRtfStream, RichTextBoxStreamType.RichText, Font_RTF, texto_seleccionado, color_RTF, Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
    End Sub
    ''' <summary>
    ''' Minimum networks from _n_plazas: 1 up to 15, 2 up to 80, above that 1 + plazas/40, truncated.
    ''' The result is written to Txt_P24_n_redes_DB_HS3 and compared with the project count.
    ''' </summary>
    Private Sub Calcular_numero_de_redes_DB_HS3()

        ' el número mínimo de redes se realizará como sigue:
        'De 1 a 15 plazas, 1 red.
        '    De 16 a 80 plazas, 2 redes.
        '   Más de 80 plazas, 1+(Nº_plazas/40)

        If _n_plazas <= 15 Then
            _n_redes_DB_HS3 = 1
        ElseIf _n_plazas <= 80 Then
            _n_redes_DB_HS3 = 2
        Else
            ' Integer division is used here: "\" drops the fractional part of plazas/40.
            ' 81 places gives 1 + 2 = 3 networks. 100 gives 1 + 2 = 3.
            ' 140 gives 1 + 3 = 4.
            _n_redes_DB_HS3 = 1 + _n_plazas \ 40
        End If

        ' The Integer is turned into its decimal string by implicit conversion. The comparison
        ' that follows makes the warning track the new required count even when the project count
        ' has not changed.
        Txt_P24_n_redes_DB_HS3.Text = _n_redes_DB_HS3
        Comprobar_numero_de_redes()
    End Sub
    Private Sub Txt_P24_n_redes_proyecto_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_P24_n_redes_proyecto.TextChanged
        ' Uses the same parse-or-restore pattern as the places box. Invalid text is replaced by
        ' the last accepted _n_redes_proyecto, which raises TextChanged again with a number that
        ' parses.
        Try
            _n_redes_proyecto = Integer.Parse(Txt_P24_n_redes_proyecto.Text)
        Catch ex As Exception
            Txt_P24_n_redes_proyecto.Text = _n_redes_proyecto
        End Try
        ' The project count feeds both the aspirator and extractor check and the comparison
        ' against the required count, so both are refreshed here.
        Comprobar_aspiradores_hibridos_mecanicos_o_extractores()
        Comprobar_numero_de_redes()
    End Sub
    Private Sub Comprobar_numero_de_redes()
        ' Warns only when the required count is larger than the declared one. With 100 places the
        ' requirement is 3, so a project count of 2 shows Control_advertencia_P24_02 and a count
        ' of 3 or more hides it.
        If _n_redes_DB_HS3 > _n_redes_proyecto Then
            Control_advertencia_P24_02.Visible = True
        Else
            Control_advertencia_P24_02.Visible = False
        End If
    End Sub
    Private Sub Radio_P24_02_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P24_02_Si.CheckedChanged
        ' Only the radio that became checked acts. A switch between Si and No therefore runs the
        ' aspirator and extractor check once, where the P22 and P26 radio pairs run their routine
        ' twice.
        If Radio_P24_02_Si.Checked Then
            Comprobar_aspiradores_hibridos_mecanicos_o_extractores()
        End If
    End Sub
    Private Sub Radio_P24_02_No_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P24_02_No.CheckedChanged
        If Radio_P24_02_No.Checked Then
            Comprobar_aspiradores_hibridos_mecanicos_o_extractores()
        End If
    End Sub
    ''' <summary>
    ''' Loads twelve texts, and each block repeats one step: build the resource name from an RTF
    ''' constant plus the language extension, open the stream, and load it into the matching
    ''' Control_informacion control. A new text needs one more such block with its own constant and
    ''' control.
    ''' </summary>
    Private Sub Cargar_idioma_Panel_DB_HS3_25(ByVal idioma As Idiomas.IdiomasUtilidades.Idiomas)
        'cargamos el archivo rtf dependiendo del idioma
        Dim seleccionRtfStream As IO.Stream
        Dim texto_seleccionado As String
        Dim Font_RTF As String
        Dim color_RTF As String

        Font_RTF = ""
        color_RTF = ""
        seleccionRtfStream = IdiomasUtilidades.Get_Stream_Recurso_Incrustado(RTF_P25_01 & IdiomasUtilidades.get_extenxion_rtf_del_idioma(idioma))
        Font_RTF = ""
        color_RTF = Font_RTF
        texto_seleccionado = ""
        Control_informacion_P25_01.Cargar_RTF(seleccionRtfStream, RichTextBoxStreamType.RichText, Font_RTF, texto_seleccionado, color_RTF, Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)


        'cargamos el archivo rtf dependiendo del idioma
        Font_RTF = ""
        color_RTF = ""
        seleccionRtfStream = IdiomasUtilidades.Get_Stream_Recurso_Incrustado(RTF_P25_02 & IdiomasUtilidades.get_extenxion_rtf_del_idioma(idioma))
        Font_RTF = ""
        color_RTF = Font_RTF
        texto_seleccionado = ""
        Control_informacion_P25_02.Cargar_RTF(seleccionRtfStream, RichTextBoxStreamType.RichText, Font_RTF, texto_seleccionado, color_RTF, Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)

        'cargamos el archivo rtf dependiendo del idioma
        Font_RTF = ""
        color_RTF = ""
        seleccionRtfStream = IdiomasUtilidades.Get_Stream_Recurso_Incrustado(RTF_P27_01 & IdiomasUtilidades.get_extenxion_rtf_del_idioma(idioma))
        Font_RTF = ""
        color_RTF = Font_RTF
        texto_seleccionado = ""
        Control_informacion_P27_01.Cargar_RTF(seleccionRtfStream, RichTextBoxStreamType.RichText, Font_RTF, texto_seleccionado, color_RTF, Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)

        'cargamos el archivo rtf dependiendo del idioma
        Font_RTF = ""
        color_RTF = ""
        seleccionRtfStream = IdiomasUtilidades.Get_Stream_Recurso_Incrustado(RTF_P29_01 & IdiomasUtilidades.get_extenxion_rtf_del_idioma(idioma))
        Font_RTF = ""
        color_RTF = Font_RTF
        texto_seleccionado = ""
        Control_informacion_P29_01.Cargar_RTF(seleccionRtfStream, RichTextBoxStreamType.RichText, Font_RTF, texto_seleccionado, color_RTF, Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)

        'cargamos el archivo rtf dependiendo del idioma
        Font_RTF = ""
        color_RTF = ""
        seleccionRtfStream = IdiomasUtilidades.Get_Stream_Recurso_Incrustado(RTF_P29_02 & IdiomasUtilidades.get_extenxion_rtf_del_idioma(idioma))
        Font_RTF = ""
        color_RTF = Font_RTF
        texto_seleccionado = ""
        Control_informacion_P29_02.Cargar_RTF(seleccionRtfStream, RichTextBoxStreamType.RichText, Font_RTF, texto_seleccionado, color_RTF, Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)

        'cargamos el archivo rtf dependiendo del idioma
        Font_RTF = ""
        color_RTF = ""
        seleccionRtfStream = IdiomasUtilidades.Get_Stream_Recurso_Incrustado(RTF_P31_01 & IdiomasUtilidades.get_extenxion_rtf_del_idioma(idioma))
        Font_RTF = ""
        color_RTF = Font_RTF
        texto_seleccionado = ""
        Control_informacion_P31_01.Cargar_RTF(seleccionRtfStream, RichTextBoxStreamType.RichText, Font_RTF, texto_seleccionado, color_RTF, Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)

        'cargamos el archivo rtf dependiendo del idioma
        Font_RTF = ""
        color_RTF = ""
        seleccionRtfStream = IdiomasUtilidades.Get_Stream_Recurso_Incrustado(RTF_P35_01 & IdiomasUtilidades.get_extenxion_rtf_del_idioma(idioma))
        Font_RTF = ""
        color_RTF = Font_RTF
        texto_seleccionado = ""
        Control_informacion_P35_01.Cargar_RTF(seleccionRtfStream, RichTextBoxStreamType.RichText, Font_RTF, texto_seleccionado, color_RTF, Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)

        'cargamos el archivo rtf dependiendo del idioma
        Font_RTF = ""
        color_RTF = ""
        seleccionRtfStream = IdiomasUtilidades.Get_Stream_Recurso_Incrustado(RTF_P35_02 & IdiomasUtilidades.get_extenxion_rtf_del_idioma(idioma))
        Font_RTF = ""
        color_RTF = Font_RTF
        texto_seleccionado = ""
        Control_informacion_P35_02.Cargar_RTF(seleccionRtfStream, RichTextBoxStreamType.RichText, Font_RTF, texto_seleccionado, color_RTF, Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)

        'cargamos el archivo rtf dependiendo del idioma
        Font_RTF = ""
        color_RTF = ""
        seleccionRtfStream = IdiomasUtilidades.Get_Stream_Recurso_Incrustado(RTF_P35_03 & IdiomasUtilidades.get_extenxion_rtf_del_idioma(idioma))
        Font_RTF = ""
        color_RTF = Font_RTF
        texto_seleccionado = ""
        Control_informacion_P35_03.Cargar_RTF(seleccionRtfStream, RichTextBoxStreamType.RichText, Font_RTF, texto_seleccionado, color_RTF, Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)

        'cargamos el archivo rtf dependiendo del idioma
        Font_RTF = ""
        color_RTF = ""
        seleccionRtfStream = IdiomasUtilidades.Get_Stream_Recurso_Incrustado(RTF_P26_01 & IdiomasUtilidades.get_extenxion_rtf_del_idioma(idioma))
        Font_RTF = ""
        color_RTF = Font_RTF
        texto_seleccionado = ""
        Control_informacion_P26_01.Cargar_RTF(seleccionRtfStream, RichTextBoxStreamType.RichText, Font_RTF, texto_seleccionado, color_RTF, Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)

        'cargamos el archivo rtf dependiendo del idioma
        Font_RTF = ""
        color_RTF = ""
        seleccionRtfStream = IdiomasUtilidades.Get_Stream_Recurso_Incrustado(RTF_P44_01 & IdiomasUtilidades.get_extenxion_rtf_del_idioma(idioma))
        Font_RTF = ""
        color_RTF = Font_RTF
        texto_seleccionado = ""
        Control_informacion_P44_01.Cargar_RTF(seleccionRtfStream, RichTextBoxStreamType.RichText, Font_RTF, texto_seleccionado, color_RTF, Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)

        'cargamos el archivo rtf dependiendo del idioma
        Font_RTF = ""
        color_RTF = ""
        seleccionRtfStream = IdiomasUtilidades.Get_Stream_Recurso_Incrustado(RTF_P49_01 & IdiomasUtilidades.get_extenxion_rtf_del_idioma(idioma))
        Font_RTF = ""
        color_RTF = Font_RTF
        texto_seleccionado = ""
        Control_informacion_P49_01.Cargar_RTF(seleccionRtfStream, RichTextBoxStreamType.RichText, Font_RTF, texto_seleccionado, color_RTF, Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
    End Sub
    ''' <summary>
    ''' Decides whether the admission opening applies. The rules are tested top to bottom, and the
    ''' first match calls Sub_poner_opciones_admision and returns, so later rules are not reached.
    ''' Only when no rule matches does control fall through to the end, which unticks Ckb_P25_01 and
    ''' removes Panel_DB_HS3_28.
    ''' </summary>
    Private Sub Comprobar_abertura_de_admision()
        If Radio_P04_01_Si.Checked Then
            If Radio_P05_01_Si.Checked Then
                Sub_poner_opciones_admision()
                Exit Sub
            End If
        End If

        'esto es para nueva construccion
        If Ckb_P06_01.Checked Then
            If Ckb_P06_01_01.Checked Or Ckb_P06_01_02.Checked Or Ckb_P06_01_03.Checked Then
                Sub_poner_opciones_admision()
                Exit Sub
            End If
        End If

        If Ckb_P06_02.Checked Then
            If Ckb_P06_02_01.Checked Or Ckb_P06_02_02.Checked Or Ckb_P06_02_03.Checked Then
                Sub_poner_opciones_admision()
                Exit Sub
            End If
        End If
        'esto es para ampliacion
        If Ckb_P09_01.Checked Then
            If Radio_P10_02_Si.Checked Then
                Sub_poner_opciones_admision()
                Exit Sub
            End If
        End If
        'esto es para reforma
        If Ckb_P09_02.Checked Then
            If Radio_P11_01_Si.Checked Then
                Sub_poner_opciones_admision()
                Exit Sub
            End If
        End If
        'esto es para cambio de uso
        If Ckb_P09_03.Checked Then
            If Radio_P13_01_Si.Checked Then
                Sub_poner_opciones_admision()
                Exit Sub
            End If
        End If
        'esto es para intervencion parcial
        If Radio_P15_01_Si.Checked Then
            If Ckb_P15_01.Checked Then
                If Radio_P16_03_Si.Checked Then
                    Sub_poner_opciones_admision()
                    Exit Sub
                End If
            End If

            If Ckb_P15_02.Checked Then
                If Radio_P17_02_Si.Checked Then
                    Sub_poner_opciones_admision()
                    Exit Sub
                End If
            End If
            If Ckb_P15_03.Checked Then
                If Radio_P19_02_Si.Checked Then
                    Sub_poner_opciones_admision()
                    Exit Sub
                End If
            End If
        End If

        ' When P21 is Si and Ckb_P21_01 is ticked, the P22 answer decides the outcome. No leads
        ' here to the admission opening, while Si lets Comprobar_abertura_de_mixta tick the mixed
        ' opening instead.
        If Radio_P21_01_Si.Checked Then
            If Ckb_P21_01.Checked Then
                If Radio_P22_01_No.Checked Then
                    Sub_poner_opciones_admision()
                    Exit Sub
                End If
            End If
        End If

        ' Enabled is switched on only around the assignment and then off again, which leaves the
        ' box locked so the user cannot change a value derived from other answers. When the value
        ' actually changes, Ckb_P25_01_CheckedChanged runs and updates Tpanel_P25_01.
        Ckb_P25_01.Enabled = True
        Ckb_P25_01.Checked = False
        Ckb_P25_01.Enabled = False
        Quitar_Panel(Panel_DB_HS3_28)
    End Sub
    ''' <summary>
    ''' Ticks the admission box with the same lock pattern and inserts Panel_DB_HS3_28. The second
    ''' argument to Poner_Panel is Panel_DB_HS3_27 when Paneles already holds it, otherwise
    ''' Panel_DB_HS3_26. The result therefore depends on whether Comprobar_ventilacion_hibrida has
    ''' added panel 27 before this runs.
    ''' </summary>
    Private Sub Sub_poner_opciones_admision()
        Ckb_P25_01.Enabled = True
        Ckb_P25_01.Checked = True
        Ckb_P25_01.Enabled = False
        If Array.IndexOf(Paneles, Panel_DB_HS3_27) > -1 Then
            Poner_Panel(Panel_DB_HS3_28, Panel_DB_HS3_27)

        Else
            Poner_Panel(Panel_DB_HS3_28, Panel_DB_HS3_26)
        End If
    End Sub
    ''' <summary>
    ''' Uses the same first-match scheme as the admission check, but it only sets or clears the
    ''' locked Ckb_P25_02 and adds or removes no panel. Three rules can tick the box; any other
    ''' state falls through and clears it.
    ''' </summary>
    Private Sub Comprobar_abertura_de_mixta()
        'esto es para ampliacion
        If Ckb_P09_01.Checked Then
            If Radio_P10_01_Si.Checked Then
                Ckb_P25_02.Enabled = True
                Ckb_P25_02.Checked = True
                Ckb_P25_02.Enabled = False
                Exit Sub
            End If
        End If

        If Radio_P15_01_Si.Checked Then
            If Ckb_P15_01.Checked Then
                If Radio_P16_01_Si.Checked Then
                    Ckb_P25_02.Enabled = True
                    Ckb_P25_02.Checked = True
                    Ckb_P25_02.Enabled = False
                    Exit Sub
                End If
            End If
        End If

        If Radio_P21_01_Si.Checked Then
            If Ckb_P21_01.Checked Then
                If Radio_P22_01_Si.Checked Then
                    Ckb_P25_02.Enabled = True
                    Ckb_P25_02.Checked = True
                    Ckb_P25_02.Enabled = False
                    Exit Sub
                End If
            End If
        End If

        'si llega aqui que quite la apertura de mixta
        Ckb_P25_02.Enabled = True
        Ckb_P25_02.Checked = False
        Ckb_P25_02.Enabled = False
    End Sub
    ''' <summary>
    ''' Controls only whether GBox_P25_02 is visible: it is shown when any one of the listed answer
    ''' combinations holds and hidden otherwise. And does not short-circuit here, but both sides are
    ''' plain Checked reads, so the result equals AndAlso.
    ''' </summary>
    Private Sub Comprobar_abertura_de_paso()
        'esto es para nueva construccion
        If Radio_P04_01_Si.Checked Then
            If Radio_P05_03_Si.Checked Then
                GBox_P25_02.Visible = True
                Exit Sub
            End If

            If Radio_P06_04_Si.Checked Then
                If Radio_P07_01_Si.Checked Then
                    GBox_P25_02.Visible = True
                    Exit Sub
                End If
            End If
        End If

        If Ckb_P09_02.Checked Then
            If Radio_P11_02_Si.Checked Then
                If Radio_P11_02_Si_01_Si.Checked Then
                    GBox_P25_02.Visible = True
                    Exit Sub
                End If
            End If
        End If

        'esto es para cambio de uso
        If Ckb_P09_03.Checked Then
            If Radio_P13_02_Si.Checked Then
                If Radio_P13_02_Si_01_Si.Checked Then
                    GBox_P25_02.Visible = True
                    Exit Sub
                End If

            End If
        End If
        'esto es para intervencion parcial
        If Radio_P15_01_Si.Checked Then
            If Ckb_P15_01.Checked Then
                If Radio_P16_02_Si.Checked And Radio_P16_02_Si_01_Si.Checked Then
                    GBox_P25_02.Visible = True
                    Exit Sub
                End If
            End If
            If Ckb_P15_02.Checked Then
                If Radio_P17_01_Si.Checked And Radio_P17_01_Si_02_Si.Checked Then
                    GBox_P25_02.Visible = True
                    Exit Sub
                End If
            End If
            If Ckb_P15_03.Checked Then
                If Radio_P19_01_Si.Checked And Radio_P19_01_Si_02_Si.Checked Then
                    GBox_P25_02.Visible = True
                    Exit Sub
                End If
            End If
        End If

        'si llega hasta ahi que quite la opcion de paso
        GBox_P25_02.Visible = False


    End Sub
    ''' <summary>
    ''' The three P25 handlers share one rule. A box that becomes the only ticked one shows
    ''' Tpanel_P25_01, reaching zero ticked boxes hides it, and every other combination leaves the
    ''' panel alone. Traced: tick 01 and it is shown; tick 02, no branch, still shown; untick 01, no
    ''' branch, still shown; untick 02 and it is hidden. The panel is thus shown exactly when at
    ''' least one box is ticked, provided it matched that before the change.
    ''' </summary>
    Private Sub Ckb_P25_01_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ckb_P25_01.CheckedChanged
        If Ckb_P25_01.Checked And Not Ckb_P25_02.Checked And Not Ckb_P25_03.Checked Then
            Tpanel_P25_01.mostrar_des()
            Tpanel_P25_01.Visible = True
        ElseIf Not Ckb_P25_01.Checked And Not Ckb_P25_02.Checked And Not Ckb_P25_03.Checked Then
            Tpanel_P25_01.ocultar_des()
            Tpanel_P25_01.Visible = False
        End If
    End Sub
    Private Sub Ckb_P25_02_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ckb_P25_02.CheckedChanged
        ' Mirrors the handler above, with Ckb_P25_02 as the box that must be the only one ticked.
        If Not Ckb_P25_01.Checked And Ckb_P25_02.Checked And Not Ckb_P25_03.Checked Then
            Tpanel_P25_01.mostrar_des()
            Tpanel_P25_01.Visible = True

        ElseIf Not Ckb_P25_01.Checked And Not Ckb_P25_02.Checked And Not Ckb_P25_03.Checked Then
            Tpanel_P25_01.ocultar_des()
            Tpanel_P25_01.Visible = False
        End If
    End Sub
    Private Sub Ckb_P25_03_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ckb_P25_03.CheckedChanged
        ' Mirrors the handler above, with Ckb_P25_03 as the box that must be the only one ticked.
        If Not Ckb_P25_01.Checked And Not Ckb_P25_02.Checked And Ckb_P25_03.Checked Then
            Tpanel_P25_01.mostrar_des()
            Tpanel_P25_01.Visible = True
        ElseIf Not Ckb_P25_01.Checked And Not Ckb_P25_02.Checked And Not Ckb_P25_03.Checked Then
            Tpanel_P25_01.ocultar_des()
            Tpanel_P25_01.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Shows the P26 ventilation-opening group when any listed box is ticked under a Si answer to
    ''' P04, P09, P15 or P21. The first hit calls Sub_poner_opciones_abertura_de_ventilacion and
    ''' returns. Colocar_paneles_Radio_P21_01_Si calls this after laying out its own panels, so
    ''' Ckb_P21_01 and Ckb_P21_02 are read in their current state.
    ''' </summary>
    Private Sub Comprobar_abertura_de_ventilacion()
        'esto es para nuea construccion 
        If Radio_P04_01_Si.Checked Then
            If Ckb_P04_01.Checked Then
                Sub_poner_opciones_abertura_de_ventilacion()
                Exit Sub
            End If
            If Ckb_P04_02.Checked Then
                Sub_poner_opciones_abertura_de_ventilacion()
                Exit Sub
            End If
        End If

        If Radio_P09_01_Si.Checked Then
            If Ckb_P09_01.Checked Then
                Sub_poner_opciones_abertura_de_ventilacion()
                Exit Sub
            End If
            If Ckb_P09_02.Checked Then
                Sub_poner_opciones_abertura_de_ventilacion()
                Exit Sub
            End If
            If Ckb_P09_03.Checked Then
                Sub_poner_opciones_abertura_de_ventilacion()
                Exit Sub
            End If
        End If

        If Radio_P15_01_Si.Checked Then
            If Ckb_P15_01.Checked Then
                Sub_poner_opciones_abertura_de_ventilacion()
                Exit Sub
            End If
            If Ckb_P15_02.Checked Then
                Sub_poner_opciones_abertura_de_ventilacion()
                Exit Sub
            End If
            If Ckb_P15_03.Checked Then
                Sub_poner_opciones_abertura_de_ventilacion()
                Exit Sub
            End If
        End If

        If Radio_P21_01_Si.Checked Then
            If Ckb_P21_01.Checked Then
                Sub_poner_opciones_abertura_de_ventilacion()
                Exit Sub
            End If
            If Ckb_P21_02.Checked Then
                Sub_poner_opciones_abertura_de_ventilacion()
                Exit Sub
            End If
        End If

        ' The panels are hidden here directly, because Colocar_paneles_Radio_P26_01_Si would keep
        ' them shown while "Si" is still checked.
        GBox_P26_01.Visible = False
        TPanel_P26_01.ocultar_des()
        TPanel_P26_01.Visible = False
        TPanel_P26_02.ocultar_des()
        TPanel_P26_02.Visible = False
        ' Removing Panel_DB_HS3_36 undoes the Poner_Panel call in
        ' Sub_poner_opciones_abertura_de_ventilacion.
        Quitar_Panel(Panel_DB_HS3_36)

    End Sub
    ''' <summary>
    ''' Inserts Panel_DB_HS3_36 with Panel_DB_HS3_35 as the second argument. It then applies the P26
    ''' radio layout before showing the group, so the detail panels match the current Si or No
    ''' answer when the group appears. With neither radio checked, those panels keep whatever state
    ''' they already had.
    ''' </summary>
    Private Sub Sub_poner_opciones_abertura_de_ventilacion()

        Poner_Panel(Panel_DB_HS3_36, Panel_DB_HS3_35)
        Colocar_paneles_Radio_P26_01_Si()
        GBox_P26_01.Visible = True
    End Sub
    Private Sub Radio_P26_01_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P26_01_Si.CheckedChanged
        ' The layout routine looks only at the current Checked values, so the second call of a
        ' Si/No switch repeats the result of the first.
        Colocar_paneles_Radio_P26_01_Si()
    End Sub
    Private Sub Radio_P26_01_No_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P26_01_No.CheckedChanged
        Colocar_paneles_Radio_P26_01_Si()
    End Sub
    Private Sub Colocar_paneles_Radio_P26_01_Si()
        ' Unlike the hide block in Comprobar_abertura_de_ventilacion, this routine changes nothing
        ' when neither radio is checked.
        If Radio_P26_01_Si.Checked Then
            TPanel_P26_01.mostrar_des()
            TPanel_P26_01.Visible = True
            TPanel_P26_02.mostrar_des()
            TPanel_P26_02.Visible = True
        ElseIf Radio_P26_01_No.Checked Then
            TPanel_P26_01.ocultar_des()
            TPanel_P26_01.Visible = False
            TPanel_P26_02.ocultar_des()
            TPanel_P26_02.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Adds Panel_DB_HS3_27, with Panel_DB_HS3_26 as the second argument, for the first of three
    ''' box-and-radio pairs that holds, then returns; otherwise it removes the panel. Whether panel
    ''' 27 is in Paneles decides where Sub_poner_opciones_admision places panel 28.
    ''' </summary>
    Private Sub Comprobar_ventilacion_hibrida()

        'esto es para nuea construccion 
        If Radio_P04_01_Si.Checked Then
            If Ckb_P04_01.Checked Then
                Poner_Panel(Panel_DB_HS3_27, Panel_DB_HS3_26)
                Exit Sub
            End If
        End If

        If Radio_P09_01_Si.Checked Then
            If Ckb_P09_02.Checked Then
                Poner_Panel(Panel_DB_HS3_27, Panel_DB_HS3_26)
                Exit Sub
            End If
        End If

        If Radio_P15_01_Si.Checked Then
            If Ckb_P15_02.Checked Then
                Poner_Panel(Panel_DB_HS3_27, Panel_DB_HS3_26)
                Exit Sub
            End If
        End If

        Quitar_Panel(Panel_DB_HS3_27)
    End Sub

    ''' <summary>
    ''' Tests its conditions in order and calls Sub_poner_opciones_extraccion_hibrida on the first
    ''' match. If none holds, panels 29, 30 and 37 are removed together, and
    ''' Comprobar_aspiradores_hibridos_mecanicos_o_extractores runs after the removal.
    ''' </summary>
    Private Sub Comprobar_conductos_extraccion_para_ventilacion_hibrida()

        If Radio_P09_01_Si.Checked Then
            If Ckb_P09_02.Checked Then
                ' These And tests need both the main answer and its nested follow-up, and either
                ' one alone does not qualify. The P12_01 rule below needs only its own radio.
                If Radio_P11_02_Si.Checked And Radio_P11_02_Si_01_Si.Checked Then
                    Sub_poner_opciones_extraccion_hibrida()
                    Exit Sub
                End If
                If Radio_P12_01_Si.Checked Then
                    Sub_poner_opciones_extraccion_hibrida()
                    Exit Sub
                End If
            End If
        End If

        If Radio_P15_01_Si.Checked Then
            If Ckb_P15_02.Checked Then
                ' As above, both the P17_01 answer and its follow-up must be Si, while each P18
                ' radio below qualifies on its own.
                If Radio_P17_01_Si.Checked And Radio_P17_01_Si_01_Si.Checked Then
                    Sub_poner_opciones_extraccion_hibrida()
                    Exit Sub
                End If
                If Radio_P18_01_Si.Checked Then
                    Sub_poner_opciones_extraccion_hibrida()
                    Exit Sub
                End If
                If Radio_P18_02_Si.Checked Then
                    Sub_poner_opciones_extraccion_hibrida()
                    Exit Sub
                End If
            End If
        End If

        Quitar_Panel(Panel_DB_HS3_29)
        Quitar_Panel(Panel_DB_HS3_30)
        Quitar_Panel(Panel_DB_HS3_37)
        Comprobar_aspiradores_hibridos_mecanicos_o_extractores()
    End Sub

End Class
