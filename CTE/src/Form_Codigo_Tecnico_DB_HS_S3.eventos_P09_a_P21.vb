' Drives questions 9 to 21 of the indoor air quality section of the form. Yes/no radio pairs and
' checkboxes decide which question panels and sub-panels are shown, and each change reruns a set
' of Comprobar_* checks so that dependent answers stay consistent. Sub-panels inside a question
' are toggled with mostrar_des/ocultar_des together with Visible. Whole question panels are
' chained in with Poner_Panel(new, anchor) and dropped with Quitar_Panel, and anchors are chosen
' by looking panels up in the Paneles array, so the checkbox helpers depend on call order. Two
' parallel blocks share the same logic: panels 10 to 14 under question 9 and panels 16 to 20 under
' question 15. The Cargar_idioma_* methods load each language's embedded RTF help into the
' information controls of both blocks at once.
Imports System.Windows.Forms
Imports System.IO
Imports VisualizadorRTF
Imports Idiomas.IdiomasUtilidades

Partial Public Class Form_Codigo_Tecnico_DB_HS_S3
    Inherits formulario_resx.form_resx

#Region "SECCIÓN 3. CALIDAD DE AIRE INTERIOR"

#Region "Pregunta 09_01"

    ''' <summary>
    ''' Applies the answer to question 9_01. Si shows its checkbox panel and re-applies all three
    ''' checkboxes. No hides that panel and removes panels 10 to 14 whatever the checkboxes say, so
    ''' no sub-question panel stays placed. If neither button is checked yet, neither branch runs
    ''' and the panels keep their current state, but the checks at the end still run.
    ''' </summary>
    Private Sub Colocar_paneles_Radio_P09_01_Si()

        ' All seven checks run after either branch because placing or removing panels 10 to 14 can
        ' change any of their results. In the Si case the checkbox helpers have already run
        ' several of them, so those run more than once per change.
        If Radio_P09_01_Si.Checked Then
            TPanel_P09_01.mostrar_des()
            TPanel_P09_01.Visible = True

            ' Order matters here. Panel 10 must be placed before the P09_02 helper looks it up,
            ' and panel 12 before the P09_03 helper does. Swapping these calls could anchor panel
            ' 11 or 13 to Panel_DB_HS3_09 even though an intermediate panel ends up placed.
            Colocar_paneles_Ckb_P09_01()
            Colocar_paneles_Ckb_P09_02()
            Colocar_paneles_Ckb_P09_03()
        ElseIf Radio_P09_01_No.Checked Then
            ' The checkbox states are not touched, so answering Si again later re-applies them
            ' through the three helpers above.
            TPanel_P09_01.ocultar_des()
            TPanel_P09_01.Visible = False

            'Aqui se quitan todos los hijos!!
            Me.Quitar_Panel(Panel_DB_HS3_10)
            Me.Quitar_Panel(Panel_DB_HS3_11)
            Me.Quitar_Panel(Panel_DB_HS3_12)
            Me.Quitar_Panel(Panel_DB_HS3_13)
            Me.Quitar_Panel(Panel_DB_HS3_14)
        End If

        'Cuidado!!!!!!!!!!!!!!!!!
        Comprobar_abertura_de_admision()
        Comprobar_abertura_de_mixta()
        Comprobar_abertura_de_paso()
        Comprobar_abertura_de_ventilacion()
        Comprobar_ventilacion_hibrida()
        Comprobar_conductos_extraccion_para_ventilacion_hibrida()
        Comprobar_conductos_extraccion_para_ventilacion_mecanica()
    End Sub

    ''' <summary>
    ''' Both buttons of the pair route to the same method, which reads the current Checked states
    ''' rather than the sender, so it makes no difference which event arrives first.
    ''' </summary>
    Private Sub Radio_P09_01_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P09_01_Si.CheckedChanged
        Me.Colocar_paneles_Radio_P09_01_Si()
    End Sub

    Private Sub Radio_P09_01_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P09_01_No.CheckedChanged
        Me.Colocar_paneles_Radio_P09_01_Si()
    End Sub
#End Region

#Region "Pregunta 09_01_01"
    ''' <summary>
    ''' Places panel 10 with panel 09 as its anchor when checked and removes it otherwise. Panel 10
    ''' is first in the chain under question 9, so its anchor never varies. It is the only
    ''' question-9 helper that reruns the mixed opening check, which the P10_01 handlers below also
    ''' trigger.
    ''' </summary>
    Private Sub Colocar_paneles_Ckb_P09_01()
        If Me.Ckb_P09_01.Checked = True Then
            Me.Poner_Panel(Panel_DB_HS3_10, Panel_DB_HS3_09)
        ElseIf Me.Ckb_P09_01.Checked = False Then
            Me.Quitar_Panel(Panel_DB_HS3_10)
        End If

        Comprobar_abertura_de_admision()
        Comprobar_abertura_de_mixta()
        Comprobar_abertura_de_ventilacion()
    End Sub

    Private Sub Ckb_P09_01_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ckb_P09_01.CheckedChanged
        Me.Colocar_paneles_Ckb_P09_01()
    End Sub
#End Region

#Region "Pregunta 09_01_02"
    ''' <summary>
    ''' Places panels 11 and 12 as a pair and removes both together when unchecked. Panel 12 is
    ''' always anchored to 11, wherever 11 itself landed.
    ''' </summary>
    Private Sub Colocar_paneles_Ckb_P09_02()
        If Me.Ckb_P09_02.Checked = True Then
            ' Array.IndexOf returns -1 when panel 10 is not in Paneles, so a positive index means
            ' question 9_01's panel is placed and 11 follows it. Example: with Ckb_P09_01
            ' unchecked, IndexOf gives -1, 11 is anchored to 09, and the chain reads 09, 11, 12.
            If Array.IndexOf(Me.Paneles, Panel_DB_HS3_10) > 0 Then
                Me.Poner_Panel(Panel_DB_HS3_11, Panel_DB_HS3_10)
            Else
                Me.Poner_Panel(Panel_DB_HS3_11, Panel_DB_HS3_09)
            End If

            Me.Poner_Panel(Panel_DB_HS3_12, Panel_DB_HS3_11)
        ElseIf Me.Ckb_P09_02.Checked = False Then
            Me.Quitar_Panel(Panel_DB_HS3_11)
            Me.Quitar_Panel(Panel_DB_HS3_12)
        End If

        ' Includes both hybrid ventilation checks. The P11_02, P12_01 and P17/P18 handlers tied to
        ' the panels added here also trigger those checks.
        Comprobar_abertura_de_admision()
        Comprobar_abertura_de_paso()
        Comprobar_abertura_de_ventilacion()
        Comprobar_ventilacion_hibrida()
        Comprobar_conductos_extraccion_para_ventilacion_hibrida()
    End Sub

    Private Sub Ckb_P09_02_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ckb_P09_02.CheckedChanged
        Me.Colocar_paneles_Ckb_P09_02()
    End Sub
#End Region

#Region "Pregunta 09_01_03"
    ''' <summary>
    ''' Places panels 13 and 14. The anchor for 13 is the first placed panel found among 12, 10 and
    ''' 09, searched in that order, and 14 is always anchored to 13.
    ''' </summary>
    Private Sub Colocar_paneles_Ckb_P09_03()
        If Me.Ckb_P09_03.Checked = True Then
            ' Example: with 9_01 and 9_03 checked but not 9_02, panel 12 gives -1 and panel 10
            ' gives a positive index. Panel 13 therefore goes after 10, and the chain is 09, 10,
            ' 13, 14.
            If Array.IndexOf(Me.Paneles, Panel_DB_HS3_12) > 0 Then
                Me.Poner_Panel(Panel_DB_HS3_13, Panel_DB_HS3_12)
            Else
                If Array.IndexOf(Me.Paneles, Panel_DB_HS3_10) > 0 Then
                    Me.Poner_Panel(Panel_DB_HS3_13, Panel_DB_HS3_10)
                Else
                    ' Neither earlier sub-question panel is placed, so 13 follows the question-9
                    ' panel itself.
                    Me.Poner_Panel(Panel_DB_HS3_13, Panel_DB_HS3_09)
                End If

            End If

            Me.Poner_Panel(Panel_DB_HS3_14, Panel_DB_HS3_13)

        ElseIf Me.Ckb_P09_03.Checked = False Then
            Me.Quitar_Panel(Panel_DB_HS3_13)
            Me.Quitar_Panel(Panel_DB_HS3_14)
        End If

        ' Reruns the mechanical extraction duct check rather than the hybrid ones. This matches
        ' the P13 and P14 handlers that belong to panels 13 and 14.
        Comprobar_abertura_de_admision()
        Comprobar_abertura_de_paso()
        Comprobar_abertura_de_ventilacion()
        Comprobar_conductos_extraccion_para_ventilacion_mecanica()
    End Sub

    Private Sub Ckb_P09_03_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ckb_P09_03.CheckedChanged
        Me.Colocar_paneles_Ckb_P09_03()
    End Sub
#End Region

#Region "Cargar Idiomas"
    ''' <summary>
    ''' Loads panel 10's help texts in the given language. Each resource name is the RTF base name
    ''' plus the extension returned for that language. The first stream is also handed to question
    ''' 16's control, so both blocks show the same text for that question.
    ''' </summary>
    Private Sub Cargar_idioma_Panel_DB_HS3_10(ByVal idioma As Idiomas.IdiomasUtilidades.Idiomas)

        Dim stream_rtf As Stream = Nothing

        stream_rtf = Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(Me.RTF_P10_01 + Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(idioma))
        Me.Control_informacion_P10_01.Cargar_RTF(stream_rtf, RichTextBoxStreamType.RichText)
        Me.Control_informacion_P16_01.Cargar_RTF(stream_rtf, RichTextBoxStreamType.RichText)

        stream_rtf = Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(Me.RTF_P10_02 + Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(idioma))
        Me.Control_informacion_P10_02.Cargar_RTF(stream_rtf, RichTextBoxStreamType.RichText)

    End Sub
#End Region

#Region "Pregunta 10_01"
    ''' <summary>
    ''' Question 10_01's answer feeds only the mixed opening check.
    ''' </summary>
    Private Sub Radio_P10_01_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P10_01_Si.CheckedChanged
        Comprobar_abertura_de_mixta()
    End Sub

    Private Sub Radio_P10_01_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P10_01_No.CheckedChanged
        Comprobar_abertura_de_mixta()
    End Sub
#End Region

#Region "Pregunta 10_02"
    ''' <summary>
    ''' Question 10_02's answer feeds only the admission opening check.
    ''' </summary>
    Private Sub Radio_P10_02_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P10_02_Si.CheckedChanged
        Comprobar_abertura_de_admision()
    End Sub

    Private Sub Radio_P10_02_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P10_02_No.CheckedChanged
        Comprobar_abertura_de_admision()
    End Sub
#End Region

#Region "Cargar Idiomas"
    ''' <summary>
    ''' Loads panel 11's three help texts, and each stream also goes to the matching control of
    ''' question 13, so panels 11 and 13 share their help. Control numbering skips _02: resource 02
    ''' feeds the _03 controls and resource 03 feeds the _04 controls.
    ''' </summary>
    Private Sub Cargar_idioma_Panel_DB_HS3_11(ByVal idioma As Idiomas.IdiomasUtilidades.Idiomas)
        Dim stream_rtf As Stream = Nothing

        stream_rtf = Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(Me.RTF_P11_01 + Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(idioma))
        Me.Control_informacion_P11_01.Cargar_RTF(stream_rtf, RichTextBoxStreamType.RichText)
        Me.Control_informacion_P13_01.Cargar_RTF(stream_rtf, RichTextBoxStreamType.RichText)

        stream_rtf = Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(Me.RTF_P11_02 + Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(idioma))
        Me.Control_informacion_P11_03.Cargar_RTF(stream_rtf, RichTextBoxStreamType.RichText)
        Me.Control_informacion_P13_03.Cargar_RTF(stream_rtf, RichTextBoxStreamType.RichText)

        stream_rtf = Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(Me.RTF_P11_03 + Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(idioma))
        Me.Control_informacion_P11_04.Cargar_RTF(stream_rtf, RichTextBoxStreamType.RichText)
        Me.Control_informacion_P13_04.Cargar_RTF(stream_rtf, RichTextBoxStreamType.RichText)
    End Sub
#End Region

#Region "Pregunta 11_02"
    ''' <summary>
    ''' Shows or hides question 11_02's three sub-question panels together. It then reruns the
    ''' passage opening and hybrid duct checks, the same ones triggered by the 11_02_03 and 11_02_01
    ''' handlers.
    ''' </summary>
    Private Sub Colocar_paneles_Radio_P11_02_Si()

        If Radio_P11_02_Si.Checked Then
            Me.TPanel_P11_02_01.mostrar_des()
            Me.TPanel_P11_02_01.Visible = True

            Me.TPanel_P11_02_02.mostrar_des()
            Me.TPanel_P11_02_02.Visible = True

            Me.TPanel_P11_02_03.mostrar_des()
            Me.TPanel_P11_02_03.Visible = True

        ElseIf Radio_P11_02_No.Checked Then
            ' On No the sub-panels are only hidden; their radio answers are not reset here.
            Me.TPanel_P11_02_01.ocultar_des()
            Me.TPanel_P11_02_01.Visible = False

            Me.TPanel_P11_02_02.ocultar_des()
            Me.TPanel_P11_02_02.Visible = False

            Me.TPanel_P11_02_03.ocultar_des()
            Me.TPanel_P11_02_03.Visible = False

        End If

        'Cuidado!!!!!!!!!!!!!!!!!
        Comprobar_abertura_de_paso()
        Comprobar_conductos_extraccion_para_ventilacion_hibrida()
    End Sub

    Private Sub Radio_P11_02_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P11_02_Si.CheckedChanged
        Me.Colocar_paneles_Radio_P11_02_Si()
    End Sub

    Private Sub Radio_P11_02_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P11_02_No.CheckedChanged
        Me.Colocar_paneles_Radio_P11_02_Si()
    End Sub
#End Region

#Region "Pregunta 11_01"
    ''' <summary>
    ''' Question 11_01 feeds only the admission opening check, as do 13_01, 16_03, 17_02 and 19_02
    ''' below.
    ''' </summary>
    Private Sub Radio_P11_01_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P11_01_Si.CheckedChanged
        Comprobar_abertura_de_admision()
    End Sub

    Private Sub Radio_P11_01_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P11_01_No.CheckedChanged
        Comprobar_abertura_de_admision()
    End Sub

#Region "Pregunta 11_02_03"
    ''' <summary>
    ''' Sub-question 11_02_03 affects only the passage opening check, while 11_02_01 below affects
    ''' only the hybrid duct check.
    ''' </summary>
    Private Sub Radio_P11_02_Si_03_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P11_02_Si_03_Si.CheckedChanged
        Comprobar_abertura_de_paso()
    End Sub

    Private Sub Radio_P11_02_Si_03_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P11_02_Si_03_No.CheckedChanged
        Comprobar_abertura_de_paso()
    End Sub
#End Region

#Region "Pregunta 11_02_01"
    Private Sub Radio_P11_02_Si_01_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P11_02_Si_01_Si.CheckedChanged
        Comprobar_conductos_extraccion_para_ventilacion_hibrida()
    End Sub

    Private Sub Radio_P11_02_Si_01_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P11_02_Si_01_No.CheckedChanged
        Comprobar_conductos_extraccion_para_ventilacion_hibrida()
    End Sub
#End Region
#End Region

#Region "Cargar Idiomas"
    ''' <summary>
    ''' Loads panel 12's help texts. The first resource is shown in four controls: 12_01, 12_02 and
    ''' their question-14 counterparts. The second resource goes to 12_03 and 14_03.
    ''' </summary>
    Private Sub Cargar_idioma_Panel_DB_HS3_12(ByVal idioma As Idiomas.IdiomasUtilidades.Idiomas)
        Dim stream_rtf As Stream = Nothing

        stream_rtf = Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(Me.RTF_P12_01 + Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(idioma))
        Me.Control_informacion_P12_01.Cargar_RTF(stream_rtf, RichTextBoxStreamType.RichText)
        Me.Control_informacion_P12_02.Cargar_RTF(stream_rtf, RichTextBoxStreamType.RichText)
        Me.Control_informacion_P14_01.Cargar_RTF(stream_rtf, RichTextBoxStreamType.RichText)
        Me.Control_informacion_P14_02.Cargar_RTF(stream_rtf, RichTextBoxStreamType.RichText)

        stream_rtf = Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(Me.RTF_P12_02 + Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(idioma))
        Me.Control_informacion_P12_03.Cargar_RTF(stream_rtf, RichTextBoxStreamType.RichText)
        Me.Control_informacion_P14_03.Cargar_RTF(stream_rtf, RichTextBoxStreamType.RichText)
    End Sub
#End Region

#Region "Pregunta 12_01"

    ''' <summary>
    ''' Its Si alone calls for the hybrid extraction ducts, so that check reruns, as P11_02's does.
    ''' </summary>
    Private Sub Colocar_paneles_Radio_P12_01_Si()
        If Radio_P12_01_Si.Checked Then
            Me.TPanel_P12_01_01.mostrar_des()
            Me.TPanel_P12_01_01.Visible = True

            Me.TPanel_P12_01_02.mostrar_des()
            Me.TPanel_P12_01_02.Visible = True

        ElseIf Radio_P12_01_No.Checked Then
            Me.TPanel_P12_01_01.ocultar_des()
            Me.TPanel_P12_01_01.Visible = False

            Me.TPanel_P12_01_02.ocultar_des()
            Me.TPanel_P12_01_02.Visible = False

        End If
        Comprobar_conductos_extraccion_para_ventilacion_hibrida()
    End Sub

    Private Sub Radio_P12_01_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P12_01_Si.CheckedChanged
        Me.Colocar_paneles_Radio_P12_01_Si()
    End Sub

    Private Sub Radio_P12_01_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P12_01_No.CheckedChanged
        Me.Colocar_paneles_Radio_P12_01_Si()
    End Sub
#End Region

#Region "Pregunta 13_02"
    ''' <summary>
    ''' Mechanical-side counterpart of Colocar_paneles_Radio_P11_02_Si. The same three sub-panels
    ''' toggle, but the duct check rerun afterwards is the mechanical one.
    ''' </summary>
    Private Sub Colocar_paneles_Radio_P13_02_Si()
        If Radio_P13_02_Si.Checked Then
            Me.TPanel_P13_02_01.mostrar_des()
            Me.TPanel_P13_02_01.Visible = True

            Me.TPanel_P13_02_02.mostrar_des()
            Me.TPanel_P13_02_02.Visible = True

            Me.TPanel_P13_02_03.mostrar_des()
            Me.TPanel_P13_02_03.Visible = True

        ElseIf Radio_P13_02_No.Checked Then
            Me.TPanel_P13_02_01.ocultar_des()
            Me.TPanel_P13_02_01.Visible = False

            Me.TPanel_P13_02_02.ocultar_des()
            Me.TPanel_P13_02_02.Visible = False

            Me.TPanel_P13_02_03.ocultar_des()
            Me.TPanel_P13_02_03.Visible = False

        End If

        'Cuidado!!!!!!!!!!!!!!!!!
        Comprobar_abertura_de_paso()
        Comprobar_conductos_extraccion_para_ventilacion_mecanica()
    End Sub

    Private Sub Radio_P13_02_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P13_02_Si.CheckedChanged
        Me.Colocar_paneles_Radio_P13_02_Si()
    End Sub

    Private Sub Radio_P13_02_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P13_02_No.CheckedChanged
        Me.Colocar_paneles_Radio_P13_02_Si()
    End Sub
#End Region

#Region "Pregunta 13_01"
    Private Sub Radio_P13_01_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P13_01_Si.CheckedChanged
        Comprobar_abertura_de_admision()
    End Sub

    Private Sub Radio_P13_01_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P13_01_No.CheckedChanged
        Comprobar_abertura_de_admision()
    End Sub
#End Region

#Region "Pregunta 13_02_03"
    ''' <summary>
    ''' Like 11_02_03, sub-question 13_02_03 reruns only the passage opening check.
    ''' </summary>
    Private Sub Radio_P13_02_Si_03_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P13_02_Si_03_Si.CheckedChanged
        Comprobar_abertura_de_paso()
    End Sub

    Private Sub Radio_P13_02_Si_03_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P13_02_Si_03_No.CheckedChanged
        Comprobar_abertura_de_paso()
    End Sub
#End Region

#Region "Pregunta 13_02_01"
    ''' <summary>
    ''' Sub-question 13_02_01 reruns the mechanical duct check, mirroring what 11_02_01 does for the
    ''' hybrid one.
    ''' </summary>
    Private Sub Radio_P13_02_Si_01_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P13_02_Si_01_Si.CheckedChanged
        Comprobar_conductos_extraccion_para_ventilacion_mecanica()
    End Sub

    Private Sub Radio_P13_02_Si_01_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P13_02_Si_01_No.CheckedChanged
        Comprobar_conductos_extraccion_para_ventilacion_mecanica()
    End Sub
#End Region

#Region "Pregunta 14_01"
    ''' <summary>
    ''' Toggles question 14_01's two sub-panels. Unlike 13_02, it skips the passage opening check
    ''' and reruns only the mechanical duct check, as the 12_01 method does for the hybrid one.
    ''' </summary>
    Private Sub Colocar_paneles_Radio_P14_01_Si()
        If Radio_P14_01_Si.Checked Then
            Me.TPanel_P14_01_01.mostrar_des()
            Me.TPanel_P14_01_01.Visible = True

            Me.TPanel_P14_01_02.mostrar_des()
            Me.TPanel_P14_01_02.Visible = True

        ElseIf Radio_P14_01_No.Checked Then
            Me.TPanel_P14_01_01.ocultar_des()
            Me.TPanel_P14_01_01.Visible = False

            Me.TPanel_P14_01_02.ocultar_des()
            Me.TPanel_P14_01_02.Visible = False

        End If
        Comprobar_conductos_extraccion_para_ventilacion_mecanica()
    End Sub

    Private Sub Radio_P14_01_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P14_01_Si.CheckedChanged
        Me.Colocar_paneles_Radio_P14_01_Si()
    End Sub

    Private Sub Radio_P14_01_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P14_01_No.CheckedChanged
        Me.Colocar_paneles_Radio_P14_01_Si()
    End Sub
#End Region

#End Region

#Region "Pregunta 15_01"
    ''' <summary>
    ''' Second block with the same pattern as Colocar_paneles_Radio_P09_01_Si. Panels 16 to 20 are
    ''' anchored from Panel_DB_HS3_15, and the three checkbox helpers must run in this order for the
    ''' same anchor lookups.
    ''' </summary>
    Private Sub Colocar_paneles_Radio_P15_01_Si()
        If Me.Radio_P15_01_Si.Checked = True Then
            Me.Tpanel_P15_01.mostrar_des()
            Me.Tpanel_P15_01.Visible = True

            Me.Colocar_paneles_Ckb_P15_01()
            Me.Colocar_paneles_Ckb_P15_02()
            Me.Colocar_paneles_Ckb_P15_03()

        ElseIf Me.Radio_P15_01_No.Checked = True Then
            ' No hides the checkbox panel and removes panels 16 to 20. The checkboxes keep their
            ' states, so a later Si re-applies them.
            Me.Tpanel_P15_01.ocultar_des()
            Me.Tpanel_P15_01.Visible = False

            'Aqui se quitan todos los hijos!!
            Me.Quitar_Panel(Panel_DB_HS3_16)
            Me.Quitar_Panel(Panel_DB_HS3_17)
            Me.Quitar_Panel(Panel_DB_HS3_18)
            Me.Quitar_Panel(Panel_DB_HS3_19)
            Me.Quitar_Panel(Panel_DB_HS3_20)
        End If

        'Cuidado!!!!!!!!!!!!!!!!!
        Comprobar_abertura_de_admision()
        Comprobar_abertura_de_mixta()
        Comprobar_abertura_de_paso()
        Comprobar_abertura_de_ventilacion()
        Comprobar_ventilacion_hibrida()
        Comprobar_conductos_extraccion_para_ventilacion_hibrida()
        Comprobar_conductos_extraccion_para_ventilacion_mecanica()
    End Sub

    Private Sub Radio_P15_01_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P15_01_Si.CheckedChanged
        Me.Colocar_paneles_Radio_P15_01_Si()
    End Sub

    Private Sub Radio_P15_01_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P15_01_No.CheckedChanged
        Me.Colocar_paneles_Radio_P15_01_Si()
    End Sub

#Region "Pregunta 15_01_01"
    ''' <summary>
    ''' Panel 16 is always anchored to panel 15. Unlike Colocar_paneles_Ckb_P09_01, this helper also
    ''' reruns the passage opening check.
    ''' </summary>
    Private Sub Colocar_paneles_Ckb_P15_01()
        If Me.Ckb_P15_01.Checked = True Then
            Me.Poner_Panel(Panel_DB_HS3_16, Panel_DB_HS3_15)
        ElseIf Me.Ckb_P15_01.Checked = False Then
            Me.Quitar_Panel(Panel_DB_HS3_16)
        End If

        Comprobar_abertura_de_admision()
        Comprobar_abertura_de_mixta()
        Comprobar_abertura_de_paso()
        Comprobar_abertura_de_ventilacion()
    End Sub

    Private Sub Ckb_P15_01_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ckb_P15_01.CheckedChanged
        Me.Colocar_paneles_Ckb_P15_01()
    End Sub
#End Region

#Region "Pregunta 15_01_02"
    ''' <summary>
    ''' Same anchoring as Colocar_paneles_Ckb_P09_02, shifted by six panels. Panel 17 follows 16
    ''' when IndexOf finds 16 at a positive index and follows 15 otherwise. Panel 18 always follows
    ''' 17.
    ''' </summary>
    Private Sub Colocar_paneles_Ckb_P15_02()
        If Me.Ckb_P15_02.Checked = True Then
            If Array.IndexOf(Me.Paneles, Panel_DB_HS3_16) > 0 Then
                Me.Poner_Panel(Panel_DB_HS3_17, Panel_DB_HS3_16)
            Else
                Me.Poner_Panel(Panel_DB_HS3_17, Panel_DB_HS3_15)
            End If
            Me.Poner_Panel(Panel_DB_HS3_18, Panel_DB_HS3_17)
        ElseIf Me.Ckb_P15_02.Checked = False Then
            Me.Quitar_Panel(Panel_DB_HS3_17)
            Me.Quitar_Panel(Panel_DB_HS3_18)
        End If

        Comprobar_abertura_de_admision()
        Comprobar_abertura_de_paso()
        Comprobar_abertura_de_ventilacion()
        Comprobar_ventilacion_hibrida()
        Comprobar_conductos_extraccion_para_ventilacion_hibrida()
    End Sub

    Private Sub Ckb_P15_02_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ckb_P15_02.CheckedChanged
        Me.Colocar_paneles_Ckb_P15_02()
    End Sub
#End Region

#Region "Pregunta 15_01_03"
    ''' <summary>
    ''' Searches 18, then 16, then 15 for panel 19's anchor. Example: with only 15_02 and 15_03
    ''' checked, 18 is found, so the chain becomes 15, 17, 18, 19, 20.
    ''' </summary>
    Private Sub Colocar_paneles_Ckb_P15_03()
        If Me.Ckb_P15_03.Checked = True Then
            If Array.IndexOf(Me.Paneles, Panel_DB_HS3_18) > 0 Then
                Me.Poner_Panel(Panel_DB_HS3_19, Panel_DB_HS3_18)
            Else
                If Array.IndexOf(Me.Paneles, Panel_DB_HS3_16) > 0 Then
                    Me.Poner_Panel(Panel_DB_HS3_19, Panel_DB_HS3_16)
                Else
                    Me.Poner_Panel(Panel_DB_HS3_19, Panel_DB_HS3_15)
                End If
            End If

            Me.Poner_Panel(Panel_DB_HS3_20, Panel_DB_HS3_19)
        ElseIf Me.Ckb_P15_03.Checked = False Then

            Me.Quitar_Panel(Panel_DB_HS3_19)
            Me.Quitar_Panel(Panel_DB_HS3_20)
        End If

        Comprobar_abertura_de_admision()
        Comprobar_abertura_de_paso()
        Comprobar_abertura_de_ventilacion()
        Comprobar_conductos_extraccion_para_ventilacion_mecanica()
    End Sub

    Private Sub Ckb_P15_03_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ckb_P15_03.CheckedChanged
        Me.Colocar_paneles_Ckb_P15_03()
    End Sub
#End Region


#End Region

#Region "Pregunta 16_01"
    ''' <summary>
    ''' Question 16 mirrors question 10 for the second block: 16_01 feeds the mixed opening check
    ''' and 16_03 the admission check.
    ''' </summary>
    Private Sub Radio_P16_01_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P16_01_Si.CheckedChanged
        Comprobar_abertura_de_mixta()
    End Sub

    Private Sub Radio_P16_01_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P16_01_No.CheckedChanged
        Comprobar_abertura_de_mixta()
    End Sub
#End Region

#Region "Pregunta 16_03"
    Private Sub Radio_P16_03_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P16_03_Si.CheckedChanged
        Comprobar_abertura_de_admision()
    End Sub

    Private Sub Radio_P16_03_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P16_03_No.CheckedChanged
        Comprobar_abertura_de_admision()
    End Sub
#End Region

#Region "Pregunta 16_02_01"
    ''' <summary>
    ''' Both 16_02 and its sub-question 16_02_01 rerun only the passage opening check.
    ''' </summary>
    Private Sub Radio_P16_02_Si_01_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P16_02_Si_01_Si.CheckedChanged
        Comprobar_abertura_de_paso()
    End Sub

    Private Sub Radio_P16_02_Si_01_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P16_02_Si_01_No.CheckedChanged
        Comprobar_abertura_de_paso()
    End Sub
#End Region

#Region "Pregunta 16_02"
    Private Sub Radio_P16_02_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P16_02_Si.CheckedChanged
        Comprobar_abertura_de_paso()
    End Sub

    ''' <summary>
    ''' The handler name uses a lowercase "no", but the Handles clause, not the name, binds it to
    ''' Radio_P16_02_No.
    ''' </summary>
    Private Sub Radio_P16_02_no_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P16_02_No.CheckedChanged
        Comprobar_abertura_de_paso()
    End Sub
#End Region

#Region "Pregunta 17_01"
    ''' <summary>
    ''' Hybrid-side counterpart of 11_02 in the second block, with two sub-panels instead of three.
    ''' Afterwards it reruns the passage opening and hybrid duct checks.
    ''' </summary>
    Private Sub Colocar_paneles_Radio_P17_01_Si()
        If Radio_P17_01_Si.Checked Then
            Me.TPanel_P17_01_01.mostrar_des()
            Me.TPanel_P17_01_01.Visible = True
            Me.TPanel_P17_01_02.mostrar_des()
            Me.TPanel_P17_01_02.Visible = True

        ElseIf Radio_P17_01_No.Checked Then
            Me.TPanel_P17_01_01.ocultar_des()
            Me.TPanel_P17_01_01.Visible = False
            Me.TPanel_P17_01_02.ocultar_des()
            Me.TPanel_P17_01_02.Visible = False
        End If

        Comprobar_abertura_de_paso()
        Comprobar_conductos_extraccion_para_ventilacion_hibrida()


    End Sub

    Private Sub Radio_P17_01_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P17_01_Si.CheckedChanged
        Me.Colocar_paneles_Radio_P17_01_Si()
    End Sub

    Private Sub Radio_P17_01_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P17_01_No.CheckedChanged
        Me.Colocar_paneles_Radio_P17_01_Si()
    End Sub

#Region "Pregunta 17_01_02"

    ''' <summary>
    ''' Sub-question 17_01_02 plays the role of 11_02_03 and feeds only the passage opening check.
    ''' </summary>
    Private Sub Radio_P17_01_Si_02_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P17_01_Si_02_Si.CheckedChanged
        Comprobar_abertura_de_paso()
    End Sub

    Private Sub Radio_P17_01_Si_02_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P17_01_Si_02_No.CheckedChanged
        Comprobar_abertura_de_paso()
    End Sub
#End Region

#Region "Pregunta 17_02"

    Private Sub Radio_P17_02_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P17_02_Si.CheckedChanged
        Comprobar_abertura_de_admision()
    End Sub

    Private Sub Radio_P17_02_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P17_02_No.CheckedChanged
        Comprobar_abertura_de_admision()
    End Sub
#End Region

#Region "Pregunta 17_01_01"
    ''' <summary>
    ''' Sub-question 17_01_01 plays the role of 11_02_01 and feeds only the hybrid duct check.
    ''' </summary>
    Private Sub Radio_P17_01_Si_01_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P17_01_Si_01_Si.CheckedChanged
        Comprobar_conductos_extraccion_para_ventilacion_hibrida()
    End Sub

    Private Sub Radio_P17_01_Si_01_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P17_01_Si_01_No.CheckedChanged
        Comprobar_conductos_extraccion_para_ventilacion_hibrida()
    End Sub
#End Region


#Region "Cargar Idiomas"
    ''' <summary>
    ''' Loads panel 18's single help text and also shows it in question 20's control, pairing 18
    ''' with 20 in the same way that 12 is paired with 14.
    ''' </summary>
    Private Sub Cargar_idioma_Panel_DB_HS3_18(ByVal idioma As Idiomas.IdiomasUtilidades.Idiomas)
        Dim stream_rtf As Stream = Nothing

        stream_rtf = Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado(Me.RTF_P18_01 + Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(idioma))
        Me.Control_informacion_P18_01.Cargar_RTF(stream_rtf, RichTextBoxStreamType.RichText)
        Me.Control_informacion_P20_01.Cargar_RTF(stream_rtf, RichTextBoxStreamType.RichText)
    End Sub
#End Region


#Region "Pregunta 18_01"
    ''' <summary>
    ''' Both answers of 18_01 and 18_02 rerun only the hybrid duct check, which is also the only
    ''' check the 12_01 method reruns.
    ''' </summary>
    Private Sub Radio_P18_01_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P18_01_Si.CheckedChanged
        Comprobar_conductos_extraccion_para_ventilacion_hibrida()
    End Sub

    Private Sub Radio_P18_01_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P18_01_No.CheckedChanged
        Comprobar_conductos_extraccion_para_ventilacion_hibrida()
    End Sub
#End Region

#Region "Pregunta 18_02"
    Private Sub Radio_P18_02_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P18_02_Si.CheckedChanged
        Comprobar_conductos_extraccion_para_ventilacion_hibrida()
    End Sub

    Private Sub Radio_P18_02_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P18_02_No.CheckedChanged
        Comprobar_conductos_extraccion_para_ventilacion_hibrida()
    End Sub
#End Region

#Region "Pregunta 19_01"
    ''' <summary>
    ''' Mechanical counterpart of 17_01. It toggles the same two sub-panels but reruns the
    ''' mechanical duct check instead of the hybrid one.
    ''' </summary>
    Private Sub Colocar_paneles_Radio_P19_01_Si()
        If Radio_P19_01_Si.Checked Then
            Me.TPanel_P19_01_01.mostrar_des()
            Me.TPanel_P19_01_01.Visible = True
            Me.TPanel_P19_01_02.mostrar_des()
            Me.TPanel_P19_01_02.Visible = True

        ElseIf Radio_P19_01_No.Checked Then
            Me.TPanel_P19_01_01.ocultar_des()
            Me.TPanel_P19_01_01.Visible = False
            Me.TPanel_P19_01_02.ocultar_des()
            Me.TPanel_P19_01_02.Visible = False
        End If

        Comprobar_abertura_de_paso()
        Comprobar_conductos_extraccion_para_ventilacion_mecanica()
    End Sub

    Private Sub Radio_P19_01_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P19_01_Si.CheckedChanged
        Me.Colocar_paneles_Radio_P19_01_Si()
    End Sub

    Private Sub Radio_P19_01_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P19_01_No.CheckedChanged
        Me.Colocar_paneles_Radio_P19_01_Si()
    End Sub
#End Region

#Region "Pregunta 19_01_01"
    Private Sub Radio_P19_01_Si_01_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P19_01_Si_01_Si.CheckedChanged
        Comprobar_conductos_extraccion_para_ventilacion_mecanica()
    End Sub

    Private Sub Radio_P19_01_Si_01_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P19_01_Si_01_No.CheckedChanged
        Comprobar_conductos_extraccion_para_ventilacion_mecanica()
    End Sub
#End Region

#Region "Pregunta 19_02"
    Private Sub Radio_P19_02_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P19_02_Si.CheckedChanged
        Comprobar_abertura_de_admision()
    End Sub

    Private Sub Radio_P19_02_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P19_02_No.CheckedChanged
        Comprobar_abertura_de_admision()
    End Sub
#End Region

#Region "Pregunta 19_01_02"
    ''' <summary>
    ''' Sub-question 19_01_02 reruns only the passage opening check, like 17_01_02.
    ''' </summary>
    Private Sub Radio_P19_01_Si_02_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P19_01_Si_02_Si.CheckedChanged
        Comprobar_abertura_de_paso()
    End Sub

    Private Sub Radio_P19_01_Si_02_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P19_01_Si_02_No.CheckedChanged
        Comprobar_abertura_de_paso()
    End Sub
#End Region

#Region "Pregunta 20_01"
    ''' <summary>
    ''' Questions 20_01 and 20_02 rerun only the mechanical duct check, mirroring 18_01 and 18_02 on
    ''' the hybrid side.
    ''' </summary>
    Private Sub Radio_P20_01_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P20_01_Si.CheckedChanged
        Comprobar_conductos_extraccion_para_ventilacion_mecanica()
    End Sub

    Private Sub Radio_P20_01_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P20_01_No.CheckedChanged
        Comprobar_conductos_extraccion_para_ventilacion_mecanica()
    End Sub
#End Region

#Region "Pregunta 20_02"
    Private Sub Radio_P20_02_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P20_02_Si.CheckedChanged
        Comprobar_conductos_extraccion_para_ventilacion_mecanica()
    End Sub

    Private Sub Radio_P20_02_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P20_02_No.CheckedChanged
        Comprobar_conductos_extraccion_para_ventilacion_mecanica()
    End Sub
#End Region


#Region "Pregunta 21_01"
    ''' <summary>
    ''' Checkbox 21_01 places panel 22 with panel 21 as its anchor.
    ''' </summary>
    Private Sub Ckb_P21_01_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ckb_P21_01.CheckedChanged
        Me.Colocar_paneles_Ckb_P21_01()
    End Sub

    ''' <summary>
    ''' Uses a plain Else, so any unchecked state removes panel 22. It reruns the same three checks
    ''' as Colocar_paneles_Ckb_P09_01.
    ''' </summary>
    Private Sub Colocar_paneles_Ckb_P21_01()
        If Me.Ckb_P21_01.Checked = True Then
            Me.Poner_Panel(Panel_DB_HS3_22, Panel_DB_HS3_21)
        Else
            Me.Quitar_Panel(Panel_DB_HS3_22)
        End If

        Comprobar_abertura_de_admision()
        Comprobar_abertura_de_mixta()
        Comprobar_abertura_de_ventilacion()
    End Sub

    ''' <summary>
    ''' Unlike the other yes/no pairs, these handlers act only for the button that became checked. A
    ''' change of answer therefore runs Colocar_paneles_Radio_P21_01_Si once, not twice.
    ''' </summary>
    Private Sub Radio_P21_01_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P21_01_Si.CheckedChanged
        If Me.Radio_P21_01_Si.Checked = True Then
            Me.Colocar_paneles_Radio_P21_01_Si()
        End If
    End Sub

    Private Sub Radio_P21_01_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P21_01_No.CheckedChanged
        If Me.Radio_P21_01_No.Checked = True Then
            Me.Colocar_paneles_Radio_P21_01_Si()
        End If
    End Sub
#End Region

#Region "Pregunta 21_02"
    Private Sub Ckb_P21_02_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ckb_P21_02.CheckedChanged
        Me.Colocar_paneles_Ckb_P21_02()
    End Sub

    ''' <summary>
    ''' Same anchoring rule as the second question-9 checkbox. Panel 23 goes after 22 if IndexOf
    ''' finds 22 at a positive index and after 21 otherwise, and 24 always follows 23. Example: with
    ''' 21_01 unchecked, 22 gives -1, so the chain becomes 21, 23, 24.
    ''' </summary>
    Private Sub Colocar_paneles_Ckb_P21_02()
        If Me.Ckb_P21_02.Checked = True Then
            If Array.IndexOf(Me.Paneles, Panel_DB_HS3_22) > 0 Then
                Me.Poner_Panel(Panel_DB_HS3_23, Panel_DB_HS3_22)
            Else
                Me.Poner_Panel(Panel_DB_HS3_23, Panel_DB_HS3_21)
            End If

            Me.Poner_Panel(Panel_DB_HS3_24, Panel_DB_HS3_23)
        Else
            Me.Quitar_Panel(Panel_DB_HS3_23)
            Me.Quitar_Panel(Panel_DB_HS3_24)
        End If

        ' Only this helper triggers Comprobar_aspiradores_hibridos_mecanicos_o_extractores in this
        ' file. It also skips the admission and mixed opening checks that
        ' Colocar_paneles_Ckb_P21_01 runs.
        Comprobar_abertura_de_ventilacion()
        Comprobar_conductos_extraccion_para_ventilacion_mecanica()
        Comprobar_aspiradores_hibridos_mecanicos_o_extractores()
    End Sub
#End Region

#End Region

End Class
