' Drives the form's nested question panels from radio button and check box choices, and loads
' their localized texts. Each CheckedChanged handler acts only for the control that has just
' become checked, except the check box handler, which acts both ways. A handler may show a
' dependent TPanel with mostrar_des and Visible = True, hide it with ocultar_des and Visible =
' False, or toggle a CAdvertencia warning that is visible while the No answer is selected. Nested
' handlers first test the Visible flag of the enclosing TPanel, and parent handlers re-read the
' nested radios when they reopen, so panel visibility serves as the shared state that keeps deeper
' levels consistent with their ancestors. The Cargar_idioma_PanelNN methods take a language value,
' fetch warning texts through mostrar_mensaje and, where a panel has CInformacion controls, feed
' them RTF documents read from embedded resources.
Partial Class Form_Codigo_Tecnico_DB_SU
    Inherits formulario_resx.form_resx

#Region " Código generado por el Diseñador de Windows Forms "

    '************Panel--> DB_SU_20 *******************************
    Private Sub Radio_P20_01_Si_01_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P20_01_Si_01_Si.CheckedChanged
        ' CheckedChanged fires both when a radio button is checked and when it is unchecked, so
        ' the Checked test lets only the newly selected answer act. The TPanel_P20_01 test makes
        ' any change made while that enclosing panel is hidden do nothing here.
        If Radio_P20_01_Si_01_Si.Checked And Me.TPanel_P20_01.Visible = True Then
            Me.TPanel_P20_02.mostrar_des()
            Me.TPanel_P20_02.Visible = True
            ' Reopening the second level also restores the third when its No answer is still
            ' selected, because a radio keeps its state while its panel is hidden. Example: pick
            ' Radio_P20_01_Si_01_Si_01_No so that P20_03 shows, then pick Si_01_No, which hides
            ' both panels. Picking Si_01_Si again shows P20_02 and, since that nested No is still
            ' checked, P20_03 too.
            If Radio_P20_01_Si_01_Si_01_No.Checked = True Then
                Me.TPanel_P20_03.mostrar_des()
                Me.TPanel_P20_03.Visible = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Mirror of the Si handler, under the same guard on TPanel_P20_01 being shown.
    ''' </summary>
    Private Sub Radio_P20_01_Si_01_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P20_01_Si_01_No.CheckedChanged
        If Radio_P20_01_Si_01_No.Checked And Me.TPanel_P20_01.Visible = True Then
            ' Hides the whole subtree, deepest level first, so no third-level panel stays shown
            ' under a hidden second level. The nested answers are left untouched, which is what
            ' lets the Si handler above rebuild the same view later.
            Me.TPanel_P20_03.ocultar_des()
            Me.TPanel_P20_03.Visible = False
            Me.TPanel_P20_02.ocultar_des()
            Me.TPanel_P20_02.Visible = False
        End If
    End Sub
    Private Sub Radio_P20_01_Si_01_Si_01_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P20_01_Si_01_Si_01_Si.CheckedChanged
        ' Acts only while TPanel_P20_02 is shown, so a change made while that level is collapsed
        ' leaves P20_03 as it was. The parent Si handler reconciles it on reopening by reading the
        ' No radio of this pair.
        If Radio_P20_01_Si_01_Si_01_Si.Checked And Me.TPanel_P20_02.Visible = True Then
            Me.TPanel_P20_03.ocultar_des()
            Me.TPanel_P20_03.Visible = False
        End If
    End Sub
    Private Sub Radio_P20_01_Si_01_Si_01_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P20_01_Si_01_Si_01_No.CheckedChanged
        ' Opens the third level under the same guard. If the second level is collapsed, the choice
        ' takes effect only when the parent Si handler reopens it.
        If Radio_P20_01_Si_01_Si_01_No.Checked And Me.TPanel_P20_02.Visible = True Then
            Me.TPanel_P20_03.mostrar_des()
            Me.TPanel_P20_03.Visible = True
        End If
    End Sub

    Private Sub Radio_P20_01_Si_01_Si_01_No_01_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P20_01_Si_01_Si_01_No_01_Si.CheckedChanged
        ' The warning follows this answer pair with no panel-visibility guard. Si hides
        ' CAdvertencia_P20_01 and the No handler below shows it, even while the enclosing panels
        ' are collapsed.
        If Radio_P20_01_Si_01_Si_01_No_01_Si.Checked Then
            Me.CAdvertencia_P20_01.Visible = False
        End If
    End Sub
    Private Sub Radio_P20_01_Si_01_Si_01_No_01_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P20_01_Si_01_Si_01_No_01_No.CheckedChanged
        If Radio_P20_01_Si_01_Si_01_No_01_No.Checked Then
            Me.CAdvertencia_P20_01.Visible = True
        End If
    End Sub


    ''' <summary>
    ''' TPanel_P20_04 has a single level and no guard: it is shown whenever this Si becomes checked
    ''' and hidden whenever the matching No does.
    ''' </summary>
    Private Sub Radio_P20_02_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P20_02_Si.CheckedChanged
        If Radio_P20_02_Si.Checked Then
            Me.TPanel_P20_04.mostrar_des()
            Me.TPanel_P20_04.Visible = True
        End If
    End Sub
    Private Sub Radio_P20_02_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P20_02_No.CheckedChanged
        If Radio_P20_02_No.Checked Then
            Me.TPanel_P20_04.ocultar_des()
            Me.TPanel_P20_04.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Same warning pattern as above, for CAdvertencia_P20_02: Si hides it, and the No handler that
    ''' follows shows it.
    ''' </summary>
    Private Sub Radio_P20_02_Si_01_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P20_02_Si_01_Si.CheckedChanged
        If Radio_P20_02_Si_01_Si.Checked Then
            Me.CAdvertencia_P20_02.Visible = False
        End If
    End Sub
    Private Sub Radio_P20_02_Si_01_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P20_02_Si_01_No.CheckedChanged
        If Radio_P20_02_Si_01_No.Checked Then
            Me.CAdvertencia_P20_02.Visible = True
        End If
    End Sub


    ''' <summary>
    ''' The text is fetched once and the same string goes to both warnings, so CAdvertencia_P21_01
    ''' and CAdvertencia_P21_02 always carry identical wording after this runs.
    ''' </summary>
    Private Sub Cargar_idioma_Panel21(ByVal idioma As Idiomas.IdiomasUtilidades.Idiomas)
        Dim Men As String = Me.mostrar_mensaje("CAdvertencia_P21_01", False, MsgBoxStyle.Information, "")

        Me.CAdvertencia_P21_01.mensaxe = Men
        Me.CAdvertencia_P21_02.mensaxe = Men
    End Sub


    '************Panel--> DB_SU_21 *******************************
    Private Sub Radio_P21_01_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P21_01_Si.CheckedChanged
        ' This is a top-level question, so no enclosing panel is tested. Showing TPanel_P21_01
        ' also restores TPanel_P21_02 when Radio_P21_01_Si_01_No is already selected. For example,
        ' after a No then Si round trip, an earlier nested No answer brings P21_02 back at once.
        If Radio_P21_01_Si.Checked Then
            Me.TPanel_P21_01.mostrar_des()
            Me.TPanel_P21_01.Visible = True
            If Radio_P21_01_Si_01_No.Checked = True Then
                Me.TPanel_P21_02.mostrar_des()
                Me.TPanel_P21_02.Visible = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Collapses both levels of the first question; the nested answers keep their state for the
    ''' next time Si is chosen.
    ''' </summary>
    Private Sub Radio_P21_01_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P21_01_No.CheckedChanged
        If Radio_P21_01_No.Checked Then
            Me.TPanel_P21_01.ocultar_des()
            Me.TPanel_P21_01.Visible = False
            Me.TPanel_P21_02.ocultar_des()
            Me.TPanel_P21_02.Visible = False
        End If
    End Sub
    Private Sub Radio_P21_01_Si_01_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P21_01_Si_01_Si.CheckedChanged
        ' Guarded by TPanel_P21_01 being shown, so a nested choice made while the first level is
        ' hidden is applied later by the parent Si handler instead.
        If Radio_P21_01_Si_01_Si.Checked And Me.TPanel_P21_01.Visible = True Then
            Me.TPanel_P21_02.ocultar_des()
            Me.TPanel_P21_02.Visible = False
        End If
    End Sub
    Private Sub Radio_P21_01_Si_01_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P21_01_Si_01_No.CheckedChanged
        ' Opens the second level under the same guard as its Si partner.
        If Radio_P21_01_Si_01_No.Checked And Me.TPanel_P21_01.Visible = True Then
            Me.TPanel_P21_02.mostrar_des()
            Me.TPanel_P21_02.Visible = True
        End If
    End Sub
    Private Sub Radio_P21_01_Si_01_No_01_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P21_01_Si_01_No_01_Si.CheckedChanged
        ' The warning toggles regardless of panel visibility: Si here hides CAdvertencia_P21_01,
        ' and the No handler below shows it.
        If Radio_P21_01_Si_01_No_01_Si.Checked Then
            Me.CAdvertencia_P21_01.Visible = False
        End If
    End Sub
    Private Sub Radio_P21_01_Si_01_No_01_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P21_01_Si_01_No_01_No.CheckedChanged
        If Radio_P21_01_Si_01_No_01_No.Checked Then
            Me.CAdvertencia_P21_01.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Restores up to three levels in cascade, each only if the answer that opens it is still
    ''' selected. Example: with Si_01_No and Si_01_No_01_No both checked, Si shows P21_03, P21_04
    ''' and P21_05. With Si_01_No checked but Si_01_No_01_Si selected, only P21_03 and P21_04
    ''' appear.
    ''' </summary>
    Private Sub Radio_P21_02_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P21_02_Si.CheckedChanged
        If Radio_P21_02_Si.Checked Then
            Me.TPanel_P21_03.mostrar_des()
            Me.TPanel_P21_03.Visible = True
            If Radio_P21_02_Si_01_No.Checked = True Then
                Me.TPanel_P21_04.mostrar_des()
                Me.TPanel_P21_04.Visible = True
                If Radio_P21_02_Si_01_No_01_No.Checked = True Then
                    Me.TPanel_P21_05.mostrar_des()
                    Me.TPanel_P21_05.Visible = True
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Collapses all three levels from the deepest up, so no inner panel is left shown under a
    ''' hidden outer one. The nested answers are kept so the Si handler can rebuild the same view.
    ''' </summary>
    Private Sub Radio_P21_02_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P21_02_No.CheckedChanged
        If Radio_P21_02_No.Checked Then
            Me.TPanel_P21_05.ocultar_des()
            Me.TPanel_P21_05.Visible = False
            Me.TPanel_P21_04.ocultar_des()
            Me.TPanel_P21_04.Visible = False
            Me.TPanel_P21_03.ocultar_des()
            Me.TPanel_P21_03.Visible = False
        End If
    End Sub


    Private Sub Radio_P21_02_Si_01_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P21_02_Si_01_Si.CheckedChanged
        ' Closing the second level also closes the third, since P21_05 is only ever opened beneath
        ' P21_04. The guard on TPanel_P21_03 keeps collapsed branches untouched.
        If Radio_P21_02_Si_01_Si.Checked And Me.TPanel_P21_03.Visible = True Then
            Me.TPanel_P21_05.ocultar_des()
            Me.TPanel_P21_05.Visible = False
            Me.TPanel_P21_04.ocultar_des()
            Me.TPanel_P21_04.Visible = False
        End If
    End Sub
    Private Sub Radio_P21_02_Si_01_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P21_02_Si_01_No.CheckedChanged
        ' Same restore rule one level down: P21_04 opens, and P21_05 opens with it only if its own
        ' No answer is already selected.
        If Radio_P21_02_Si_01_No.Checked And Me.TPanel_P21_03.Visible = True Then
            Me.TPanel_P21_04.mostrar_des()
            Me.TPanel_P21_04.Visible = True
            If Radio_P21_02_Si_01_No_01_No.Checked = True Then
                Me.TPanel_P21_05.mostrar_des()
                Me.TPanel_P21_05.Visible = True
            End If
        End If
    End Sub
    Private Sub Radio_P21_02_Si_01_No_01_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P21_02_Si_01_No_01_Si.CheckedChanged
        ' Guarded by TPanel_P21_04 being shown. While that level is collapsed, the choice is
        ' picked up later by the cascading checks in the handlers above.
        If Radio_P21_02_Si_01_No_01_Si.Checked And Me.TPanel_P21_04.Visible = True Then
            Me.TPanel_P21_05.ocultar_des()
            Me.TPanel_P21_05.Visible = False
        End If
    End Sub
    Private Sub Radio_P21_02_Si_01_No_01_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P21_02_Si_01_No_01_No.CheckedChanged
        ' Opens the deepest panel under the same guard as its Si partner.
        If Radio_P21_02_Si_01_No_01_No.Checked And Me.TPanel_P21_04.Visible = True Then
            Me.TPanel_P21_05.mostrar_des()
            Me.TPanel_P21_05.Visible = True
        End If
    End Sub


    Private Sub Radio_P21_02_Si_01_No_01_No_01_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P21_02_Si_01_No_01_No_01_Si.CheckedChanged
        ' The deepest answer of this question only drives CAdvertencia_P21_02. The warning's text
        ' was set by the Panel21 loader from the same key as CAdvertencia_P21_01.
        If Radio_P21_02_Si_01_No_01_No_01_Si.Checked Then
            Me.CAdvertencia_P21_02.Visible = False
        End If
    End Sub
    Private Sub Radio_P21_02_Si_01_No_01_No_01_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P21_02_Si_01_No_01_No_01_No.CheckedChanged
        If Radio_P21_02_Si_01_No_01_No_01_No.Checked Then
            Me.CAdvertencia_P21_02.Visible = True
        End If
    End Sub


    ''' <summary>
    ''' Loads the texts for this group. The embedded resource name is a fixed prefix plus the RTF
    ''' extension that get_extenxion_rtf_del_idioma returns for idioma, so each language reads its
    ''' own document.
    ''' </summary>
    Private Sub Cargar_idioma_Panel22(ByVal idioma As Idiomas.IdiomasUtilidades.Idiomas)
        Dim Stream As System.IO.Stream
        Dim Titulo_Info1, Cadea, Titulo_menu As String

        '    Informacion del Panel DB_SU_22_01
        ' ---------------------------------------------------
        Stream = Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado("DB_SU_Info_P22_01" & Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(idioma))

        ' The title text from mostrar_mensaje serves as both the window title and the menu title.
        ' Cadea is passed empty.
        Titulo_Info1 = Me.mostrar_mensaje("Titulo_DB_SU_Info_P22_01", False, MsgBoxStyle.Information, "")

        Titulo_menu = Titulo_Info1
        Cadea = ""
        ' Cargar_RTF receives the stream as RichText with the ata_que_se_peche option. Every info
        ' loader in this class passes the same stream type and option.
        Me.CInformacion_P22_01.Cargar_RTF(Stream, System.Windows.Forms.RichTextBoxStreamType.RichText, Titulo_Info1, Cadea, Titulo_menu, controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)

        '*** Advertencias del panel DB_SU_22 y 23 ****
        Me.CAdvertencia_P22_01.mensaxe = Me.mostrar_mensaje("CAdvertencia_P22_01", False, MsgBoxStyle.Information, "")
        ' The key "465" is shared with the Panel23 and Panel28 warnings and with
        ' CAdvertencia_P25_02, so editing that one message changes all of them.
        Me.CAdvertencia_P22_02.mensaxe = Me.mostrar_mensaje("465", False, MsgBoxStyle.Information, "")
    End Sub

    '************Panel--> DB_SU_22 *******************************
    Private Sub Radio_P22_01_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P22_01_Si.CheckedChanged
        ' A single sub-panel with no further nesting, so no guard or restore step is needed: Si
        ' shows TPanel_P22_01 and No hides it.
        If Radio_P22_01_Si.Checked Then
            Me.TPanel_P22_01.mostrar_des()
            Me.TPanel_P22_01.Visible = True
        End If
    End Sub
    Private Sub Radio_P22_01_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P22_01_No.CheckedChanged
        If Radio_P22_01_No.Checked Then
            Me.TPanel_P22_01.ocultar_des()
            Me.TPanel_P22_01.Visible = False
        End If
    End Sub
    Private Sub Radio_P22_01_Si_01_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P22_01_Si_01_Si.CheckedChanged
        ' CAdvertencia_P22_01 follows this nested pair: hidden on Si, shown on No.
        If Radio_P22_01_Si_01_Si.Checked Then
            Me.CAdvertencia_P22_01.Visible = False
        End If
    End Sub
    Private Sub Radio_P22_01_Si_01_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P22_01_Si_01_No.CheckedChanged
        If Radio_P22_01_Si_01_No.Checked Then
            Me.CAdvertencia_P22_01.Visible = True
        End If
    End Sub

    '************Panel--> DB_SU_23 *******************************
    Private Sub Radio_P22_02_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P22_02_Si.CheckedChanged
        ' Same single-level pattern as the first question of this group, for TPanel_P22_02.
        If Radio_P22_02_Si.Checked Then
            Me.TPanel_P22_02.mostrar_des()
            Me.TPanel_P22_02.Visible = True
        End If
    End Sub
    Private Sub Radio_P22_02_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P22_02_No.CheckedChanged
        If Radio_P22_02_No.Checked Then
            Me.TPanel_P22_02.ocultar_des()
            Me.TPanel_P22_02.Visible = False
        End If
    End Sub
    Private Sub Radio_P22_02_Si_01_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P22_02_Si_01_Si.CheckedChanged
        ' Toggles CAdvertencia_P22_02, whose text comes from the shared "465" key.
        If Radio_P22_02_Si_01_Si.Checked Then
            Me.CAdvertencia_P22_02.Visible = False
        End If
    End Sub
    Private Sub Radio_P22_02_Si_01_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P22_02_Si_01_No.CheckedChanged
        If Radio_P22_02_Si_01_No.Checked Then
            Me.CAdvertencia_P22_02.Visible = True
        End If
    End Sub


    Private Sub Cargar_idioma_Panel23(ByVal idioma As Idiomas.IdiomasUtilidades.Idiomas)
        ' Fetches the "465" text once and reuses it for the three warnings, so they stay
        ' identical.
        Dim Men As String = Me.mostrar_mensaje("465", False, MsgBoxStyle.Information, "")

        '*** Advertencias del panel DB_SU_23 ****
        Me.CAdvertencia_P23_01.mensaxe = Men
        Me.CAdvertencia_P23_02.mensaxe = Men
        Me.CAdvertencia_P23_03.mensaxe = Men
    End Sub

    '************Panel--> DB_SU_24 *******************************
    Private Sub Radio_P23_01_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P23_01_Si.CheckedChanged
        ' Single-level panel: Si shows TPanel_P23_01 and No hides it, with no guard.
        If Radio_P23_01_Si.Checked Then
            Me.TPanel_P23_01.mostrar_des()
            Me.TPanel_P23_01.Visible = True
        End If
    End Sub
    Private Sub Radio_P23_01_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P23_01_No.CheckedChanged
        If Radio_P23_01_No.Checked Then
            Me.TPanel_P23_01.ocultar_des()
            Me.TPanel_P23_01.Visible = False
        End If
    End Sub
    Private Sub Radio_P23_01_Si_01_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P23_01_Si_01_Si.CheckedChanged
        ' This nested pair drives CAdvertencia_P23_01 only.
        If Radio_P23_01_Si_01_Si.Checked Then
            Me.CAdvertencia_P23_01.Visible = False
        End If
    End Sub
    Private Sub Radio_P23_01_Si_01_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P23_01_Si_01_No.CheckedChanged
        If Radio_P23_01_Si_01_No.Checked Then
            Me.CAdvertencia_P23_01.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' These questions have no sub-panel. The answer only toggles the matching warning, hidden on
    ''' Si and shown on No.
    ''' </summary>
    Private Sub Radio_P23_02_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P23_02_Si.CheckedChanged
        If Radio_P23_02_Si.Checked Then
            Me.CAdvertencia_P23_02.Visible = False
        End If
    End Sub
    Private Sub Radio_P23_02_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P23_02_No.CheckedChanged
        If Radio_P23_02_No.Checked Then
            Me.CAdvertencia_P23_02.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Same pattern as the previous pair, for CAdvertencia_P23_03.
    ''' </summary>
    Private Sub Radio_P23_03_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P23_03_Si.CheckedChanged
        If Radio_P23_03_Si.Checked Then
            Me.CAdvertencia_P23_03.Visible = False
        End If
    End Sub
    Private Sub Radio_P23_03_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P23_03_No.CheckedChanged
        If Radio_P23_03_No.Checked Then
            Me.CAdvertencia_P23_03.Visible = True
        End If
    End Sub


    ''' <summary>
    ''' Runs the Panel22 loading steps twice, once per info control. Stream, Titulo_Info1 and
    ''' Titulo_menu are reassigned before the second block, so each Cargar_RTF call gets the values
    ''' set just above it.
    ''' </summary>
    Private Sub Cargar_idioma_Panel24(ByVal idioma As Idiomas.IdiomasUtilidades.Idiomas)
        Dim Stream As System.IO.Stream
        Dim Titulo_Info1, Cadea, Titulo_menu As String

        '    Informacion del Panel DB_SU_24_01
        ' ---------------------------------------------------
        Stream = Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado("DB_SU_Info_P24_01" & Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(idioma))

        Titulo_Info1 = Me.mostrar_mensaje("Titulo_DB_SU_Info_P24_01", False, MsgBoxStyle.Information, "")

        Titulo_menu = Titulo_Info1
        Cadea = ""
        ' Loads the first document; the second block below repeats the steps with the P24_02
        ' names.
        Me.CInformacion_P24_01.Cargar_RTF(Stream, System.Windows.Forms.RichTextBoxStreamType.RichText, Titulo_Info1, Cadea, Titulo_menu, controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)


        '    Informacion del Panel DB_SU_24_02
        ' ---------------------------------------------------
        Stream = Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado("DB_SU_Info_P24_02" & Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(idioma))

        Titulo_Info1 = Me.mostrar_mensaje("Titulo_DB_SU_Info_P24_02", False, MsgBoxStyle.Information, "")

        Titulo_menu = Titulo_Info1
        Cadea = ""
        ' Receives the second resource and title, read after the first call has been made.
        Me.CInformacion_P24_02.Cargar_RTF(Stream, System.Windows.Forms.RichTextBoxStreamType.RichText, Titulo_Info1, Cadea, Titulo_menu, controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)

        '*** Advertencias del panel DB_SU_24  ****
        Me.CAdvertencia_P24_01.mensaxe = Me.mostrar_mensaje("CAdvertencia_P24_01", False, MsgBoxStyle.Information, "")
        ' Each warning of this group reads its own key, unlike groups whose warnings share one
        ' text.
        Me.CAdvertencia_P24_02.mensaxe = Me.mostrar_mensaje("CAdvertencia_P24_02", False, MsgBoxStyle.Information, "")
        Me.CAdvertencia_P24_03.mensaxe = Me.mostrar_mensaje("CAdvertencia_P24_03", False, MsgBoxStyle.Information, "")
    End Sub


    '************Panel--> DB_SU_25 *******************************
    Private Sub Radio_P24_01_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P24_01_Si.CheckedChanged
        ' These three questions only drive their own warnings, hidden on Si and shown on No, with
        ' no panels to open.
        If Radio_P24_01_Si.Checked Then
            Me.CAdvertencia_P24_01.Visible = False
        End If
    End Sub
    Private Sub Radio_P24_01_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P24_01_No.CheckedChanged
        If Radio_P24_01_No.Checked Then
            Me.CAdvertencia_P24_01.Visible = True
        End If
    End Sub

    Private Sub Radio_P24_02_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P24_02_Si.CheckedChanged
        If Radio_P24_02_Si.Checked Then
            Me.CAdvertencia_P24_02.Visible = False
        End If
    End Sub
    Private Sub Radio_P24_02_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P24_02_No.CheckedChanged
        If Radio_P24_02_No.Checked Then
            Me.CAdvertencia_P24_02.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Last warning pair of this group, for CAdvertencia_P24_03.
    ''' </summary>
    Private Sub Radio_P24_03_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P24_03_Si.CheckedChanged
        If Radio_P24_03_Si.Checked Then
            Me.CAdvertencia_P24_03.Visible = False
        End If
    End Sub
    Private Sub Radio_P24_03_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P24_03_No.CheckedChanged
        If Radio_P24_03_No.Checked Then
            Me.CAdvertencia_P24_03.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Same two-document loading steps as Panel24, followed by the four warning texts.
    ''' </summary>
    Private Sub Cargar_idioma_Panel25(ByVal idioma As Idiomas.IdiomasUtilidades.Idiomas)
        Dim Stream As System.IO.Stream
        Dim Titulo_Info1, Cadea, Titulo_menu As String

        '    Informacion del Panel DB_SU_25_01
        ' ---------------------------------------------------
        Stream = Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado("DB_SU_Info_P25_01" & Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(idioma))

        Titulo_Info1 = Me.mostrar_mensaje("Titulo_DB_SU_Info_P25_01", False, MsgBoxStyle.Information, "")

        Titulo_menu = Titulo_Info1
        Cadea = ""
        Me.CInformacion_P25_01.Cargar_RTF(Stream, System.Windows.Forms.RichTextBoxStreamType.RichText, Titulo_Info1, Cadea, Titulo_menu, controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)

        '    Informacion del Panel DB_SU_25_02
        ' ---------------------------------------------------
        Stream = Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado("DB_SU_Info_P25_02" & Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(idioma))

        Titulo_Info1 = Me.mostrar_mensaje("Titulo_DB_SU_Info_P25_02", False, MsgBoxStyle.Information, "")

        Titulo_menu = Titulo_Info1
        Cadea = ""
        Me.CInformacion_P25_02.Cargar_RTF(Stream, System.Windows.Forms.RichTextBoxStreamType.RichText, Titulo_Info1, Cadea, Titulo_menu, controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)

        '*** Advertencias del panel DB_SU_25 ****
        Me.CAdvertencia_P25_01.mensaxe = Me.mostrar_mensaje("CAdvertencia_P25_01", False, MsgBoxStyle.Information, "")
        ' CAdvertencia_P25_02 takes the shared "465" text, while its neighbours read their own
        ' keys.
        Me.CAdvertencia_P25_02.mensaxe = Me.mostrar_mensaje("465", False, MsgBoxStyle.Information, "")
        Me.CAdvertencia_P25_03.mensaxe = Me.mostrar_mensaje("CAdvertencia_P25_03", False, MsgBoxStyle.Information, "")
        ' Copies the text just assigned to CAdvertencia_P25_03, so this line has to stay after
        ' that assignment. If it were moved above, P25_04 would get whatever text P25_03 held
        ' before.
        Me.CAdvertencia_P25_04.mensaxe = Me.CAdvertencia_P25_03.mensaxe
    End Sub


    '************Panel--> DB_SU_26 *******************************
    Private Sub Ckb_P25_01_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ckb_P25_01.CheckedChanged
        ' A check box has no partner control whose event fires on the opposite choice, so this
        ' handler covers both directions with If/Else. When checked, it shows TPanel_P25_01 and,
        ' if Radio_P25_01_Si is already selected, the three panels beneath it.
        If Ckb_P25_01.Checked Then
            Me.TPanel_P25_01.mostrar_des()
            Me.TPanel_P25_01.Visible = True

            If Radio_P25_01_Si.Checked = True Then
                Me.TPanel_P25_02.mostrar_des()
                Me.TPanel_P25_02.Visible = True
                Me.TPanel_P25_03.mostrar_des()
                Me.TPanel_P25_03.Visible = True

                Me.TPanel_P25_04.mostrar_des()
                Me.TPanel_P25_04.Visible = True
            End If

            ' Poner_Panel is called for Panel_DB_SU_26 together with Panel_DB_SU_25, then for
            ' Panel_DB_SU_27 together with Panel_DB_SU_26, so the second call names the panel
            ' handled by the first.
            Poner_Panel(Panel_DB_SU_26, Panel_DB_SU_25)
            Poner_Panel(Panel_DB_SU_27, Panel_DB_SU_26)

        Else
            ' **** Oculto los paneles *****
            Me.TPanel_P25_02.ocultar_des()
            ' Hides the three inner panels, then TPanel_P25_01, then calls Quitar_Panel for panels
            ' 26 and 27, undoing both parts of the checked branch. The Radio_P25_01 answers are
            ' kept for the next time the box is checked.
            Me.TPanel_P25_02.Visible = False
            Me.TPanel_P25_03.ocultar_des()
            Me.TPanel_P25_03.Visible = False
            Me.TPanel_P25_04.ocultar_des()
            Me.TPanel_P25_04.Visible = False
            Me.TPanel_P25_01.ocultar_des()
            Me.TPanel_P25_01.Visible = False
            Quitar_Panel(Panel_DB_SU_26)
            Quitar_Panel(Panel_DB_SU_27)
        End If
    End Sub
    Private Sub Radio_P25_01_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P25_01_Si.CheckedChanged
        ' Guarded by TPanel_P25_01 being shown, so answering while the check box is cleared
        ' changes nothing, not even the warning. The check box handler later reopens the three
        ' panels when Si is still selected but leaves CAdvertencia_P25_01 as it was.
        If Radio_P25_01_Si.Checked And Me.TPanel_P25_01.Visible = True Then
            Me.TPanel_P25_02.mostrar_des()
            Me.TPanel_P25_02.Visible = True
            Me.TPanel_P25_03.mostrar_des()
            Me.TPanel_P25_03.Visible = True

            Me.TPanel_P25_04.mostrar_des()
            Me.TPanel_P25_04.Visible = True

            Me.CAdvertencia_P25_01.Visible = False
        End If
    End Sub
    Private Sub Radio_P25_01_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P25_01_No.CheckedChanged
        ' Mirror of the Si handler. It closes the three panels and shows the warning, and it too
        ' acts only while TPanel_P25_01 is visible.
        If Radio_P25_01_No.Checked And Me.TPanel_P25_01.Visible = True Then
            Me.TPanel_P25_02.ocultar_des()
            Me.TPanel_P25_02.Visible = False
            Me.TPanel_P25_03.ocultar_des()
            Me.TPanel_P25_03.Visible = False

            Me.TPanel_P25_04.ocultar_des()
            Me.TPanel_P25_04.Visible = False

            Me.CAdvertencia_P25_01.Visible = True
        End If
    End Sub


    '************Panel--> DB_SU_27 *******************************
    Private Sub Radio_P25_01_Si_01_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P25_01_Si_01_Si.CheckedChanged
        ' The three nested pairs each drive one warning, CAdvertencia_P25_02, 03 and 04 in turn,
        ' with no visibility guard.
        If Radio_P25_01_Si_01_Si.Checked Then
            Me.CAdvertencia_P25_02.Visible = False
        End If
    End Sub
    Private Sub Radio_P25_01_Si_01_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P25_01_Si_01_No.CheckedChanged
        If Radio_P25_01_Si_01_No.Checked Then
            Me.CAdvertencia_P25_02.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' CAdvertencia_P25_03 shares its text with CAdvertencia_P25_04 through the copy made in the
    ''' Panel25 loader.
    ''' </summary>
    Private Sub Radio_P25_01_Si_02_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P25_01_Si_02_Si.CheckedChanged
        If Radio_P25_01_Si_02_Si.Checked Then
            Me.CAdvertencia_P25_03.Visible = False
        End If
    End Sub
    Private Sub Radio_P25_01_Si_02_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P25_01_Si_02_No.CheckedChanged
        If Radio_P25_01_Si_02_No.Checked Then
            Me.CAdvertencia_P25_03.Visible = True
        End If
    End Sub


    ''' <summary>
    ''' Drives CAdvertencia_P25_04, whose text is a copy of CAdvertencia_P25_03's.
    ''' </summary>
    Private Sub Radio_P25_01_Si_03_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P25_01_Si_03_Si.CheckedChanged
        If Radio_P25_01_Si_03_Si.Checked Then
            Me.CAdvertencia_P25_04.Visible = False
        End If
    End Sub
    Private Sub Radio_P25_01_Si_03_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P25_01_Si_03_No.CheckedChanged
        If Radio_P25_01_Si_03_No.Checked Then
            Me.CAdvertencia_P25_04.Visible = True
        End If
    End Sub


    ''' <summary>
    ''' Only one warning text is needed for this group.
    ''' </summary>
    Private Sub Cargar_idioma_Panel26(ByVal idioma As Idiomas.IdiomasUtilidades.Idiomas)
        '*** Advertencias del panel DB_SU_26 ****
        Me.CAdvertencia_P26_01.mensaxe = Me.mostrar_mensaje("CAdvertencia_P26_01", False, MsgBoxStyle.Information, "")
    End Sub


    '************Panel--> DB_SU_28 *******************************
    Private Sub Radio_P26_01_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P26_01_Si.CheckedChanged
        ' Single answer pair, hidden on Si and shown on No, with no panels involved.
        If Radio_P26_01_Si.Checked Then
            Me.CAdvertencia_P26_01.Visible = False
        End If
    End Sub
    Private Sub Radio_P26_01_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P26_01_No.CheckedChanged
        If Radio_P26_01_No.Checked Then
            Me.CAdvertencia_P26_01.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' One RTF document plus two warning texts, loaded with the same steps as the Panel22 loader.
    ''' </summary>
    Private Sub Cargar_idioma_Panel27(ByVal idioma As Idiomas.IdiomasUtilidades.Idiomas)
        Dim Stream As System.IO.Stream
        Dim Titulo_Info1, Cadea, Titulo_menu As String

        '    Informacion del Panel DB_SU_28_01
        ' ---------------------------------------------------
        Stream = Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado("DB_SU_Info_P27_01" & Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(idioma))

        Titulo_Info1 = Me.mostrar_mensaje("Titulo_DB_SU_Info_P27_01", False, MsgBoxStyle.Information, "")

        Titulo_menu = Titulo_Info1
        Cadea = ""
        Me.CInformacion_P27_01.Cargar_RTF(Stream, System.Windows.Forms.RichTextBoxStreamType.RichText, Titulo_Info1, Cadea, Titulo_menu, controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)

        '*** Advertencias del panel DB_SU_27 ****
        Me.CAdvertencia_P27_01.mensaxe = Me.mostrar_mensaje("CAdvertencia_P27_01", False, MsgBoxStyle.Information, "")
        ' Reads the key "CAdvertencia_P26_01", the same one used for CAdvertencia_P26_01, so both
        ' warnings show the same wording.
        Me.CAdvertencia_P27_02.mensaxe = Me.mostrar_mensaje("CAdvertencia_P26_01", False, MsgBoxStyle.Information, "")
    End Sub


    '************Panel--> DB_SU_29 *******************************
    Private Sub Radio_P27_01_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P27_01_Si.CheckedChanged
        ' Each pair of this group toggles its own warning: Si hides it and No shows it.
        If Radio_P27_01_Si.Checked Then
            Me.CAdvertencia_P27_01.Visible = False
        End If
    End Sub
    Private Sub Radio_P27_01_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P27_01_No.CheckedChanged
        If Radio_P27_01_No.Checked Then
            Me.CAdvertencia_P27_01.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Drives CAdvertencia_P27_02, whose text comes from the key shared with the previous group.
    ''' </summary>
    Private Sub Radio_P27_02_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P27_02_Si.CheckedChanged
        If Radio_P27_02_Si.Checked Then
            Me.CAdvertencia_P27_02.Visible = False
        End If
    End Sub
    Private Sub Radio_P27_02_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P27_02_No.CheckedChanged
        If Radio_P27_02_No.Checked Then
            Me.CAdvertencia_P27_02.Visible = True
        End If
    End Sub


    Private Sub Cargar_idioma_Panel28(ByVal idioma As Idiomas.IdiomasUtilidades.Idiomas)
        ' Men is fetched before the RTF work but used only at the end, where both warnings receive
        ' the shared "465" text.
        Dim Men As String = Me.mostrar_mensaje("465", False, MsgBoxStyle.Information, "")
        Dim Stream As System.IO.Stream
        Dim Titulo_Info1, Cadea, Titulo_menu As String

        '    Informacion del Panel DB_SU_29_01
        ' ---------------------------------------------------
        Stream = Idiomas.IdiomasUtilidades.Get_Stream_Recurso_Incrustado("DB_SU_Info_P28_01" & Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(idioma))

        Titulo_Info1 = Me.mostrar_mensaje("Titulo_DB_SU_Info_P28_01", False, MsgBoxStyle.Information, "")

        Titulo_menu = Titulo_Info1
        Cadea = ""
        ' Same Cargar_RTF call as the other loaders, with this group's resource and title.
        Me.CInformacion_P28_01.Cargar_RTF(Stream, System.Windows.Forms.RichTextBoxStreamType.RichText, Titulo_Info1, Cadea, Titulo_menu, controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)


        '*** Advertencias del panel DB_SU_28 ****
        Me.CAdvertencia_P28_01.mensaxe = Men
        ' Both warnings hold the same string, so the two stay identical after a language load.
        Me.CAdvertencia_P28_02.mensaxe = Men
    End Sub


#End Region

End Class
