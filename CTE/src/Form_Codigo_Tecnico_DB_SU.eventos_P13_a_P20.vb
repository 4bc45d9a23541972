' Handles panels 13 to 20 of the form: each radio button or check box reacts to CheckedChanged by
' showing or hiding a warning (CAdvertencia_*) or a nested sub-panel (TPanel_*). Each
' Cargar_idioma_PanelN method fills the warnings' mensaxe text through mostrar_mensaje and loads
' embedded RTF, chosen by language, into the information controls (CInformacion_*). Panels are
' switched by calling mostrar_des or ocultar_des and then setting Visible. That Visible flag is
' the only state handlers share: in panels 14 and 17 the sub-answer handlers act only while their
' parent panel is visible. When a parent answer turns back on, its handler replays the sub-answers
' still held by the radio buttons, so nested panels reappear as they were left.
Imports System.IO
Imports CTE.Utilidades
Imports fmpro = CTE.FuncionesMySQLPro
Imports visualizador_rtf_n_net = VisualizadorRTF.VisualizadorRTF_N_NET

Imports Idiomas

Partial Public Class Form_Codigo_Tecnico_DB_SU
    Inherits formulario_resx.form_resx

#Region "Panel Nº 13"

    ''' <summary>
    ''' CheckedChanged fires both when a button becomes checked and when it is cleared, so every
    ''' handler in this file tests its own Checked first. Only the newly selected button acts, and
    ''' the partner being cleared does nothing. Here choosing No shows CAdvertencia_P13_01.
    ''' </summary>
    Private Sub Radio_P13_01_Si_01_No_CheckedChanged(sender As Object, e As System.EventArgs) Handles Radio_P13_01_Si_01_No.CheckedChanged
        If Radio_P13_01_Si_01_No.Checked Then
            CAdvertencia_P13_01.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Each _Si/_No pair drives one warning: Si hides it and No shows it, so the warning mirrors
    ''' the last answer given. Example: choosing No and then Si on question 02 leaves
    ''' CAdvertencia_P13_02 hidden.
    ''' </summary>
    Private Sub Radio_P13_01_Si_02_Si_CheckedChanged(sender As Object, e As System.EventArgs) Handles Radio_P13_01_Si_02_Si.CheckedChanged
        If Radio_P13_01_Si_02_Si.Checked Then
            CAdvertencia_P13_02.Visible = False
        End If

    End Sub

    Private Sub Radio_P13_01_Si_02_No_CheckedChanged(sender As Object, e As System.EventArgs) Handles Radio_P13_01_Si_02_No.CheckedChanged
        If Radio_P13_01_Si_02_No.Checked Then
            CAdvertencia_P13_02.Visible = True
        End If
    End Sub

    Private Sub Radio_P13_01_Si_03_Si_CheckedChanged(sender As Object, e As System.EventArgs) Handles Radio_P13_01_Si_03_Si.CheckedChanged
        If Radio_P13_01_Si_03_Si.Checked Then
            CAdvertencia_P13_03.Visible = False
        End If
    End Sub

    Private Sub Radio_P13_01_Si_03_No_CheckedChanged(sender As Object, e As System.EventArgs) Handles Radio_P13_01_Si_03_No.CheckedChanged
        If Radio_P13_01_Si_03_No.Checked Then
            CAdvertencia_P13_03.Visible = True
        End If
    End Sub


#End Region


#Region "Panel Nº 14"

    ''' <summary>
    ''' Reads the shared text under key "465" once and assigns it to three of the four warnings.
    ''' CAdvertencia_P14_01 gets its own text, looked up by its control name. Only mensaxe is set
    ''' here; each warning's visibility is left to the answer handlers.
    ''' </summary>
    Private Sub Cargar_idioma_Panel14(ByVal idioma As Idiomas.IdiomasUtilidades.Idiomas)


        Dim sColectivoNoInspeccionado As String = mostrar_mensaje("465", False)


        CAdvertencia_P14_01.mensaxe = mostrar_mensaje("CAdvertencia_P14_01", False)
        CAdvertencia_P14_02.mensaxe = sColectivoNoInspeccionado
        CAdvertencia_P14_03.mensaxe = sColectivoNoInspeccionado
        CAdvertencia_P14_04.mensaxe = sColectivoNoInspeccionado

    End Sub
    ''' <summary>
    ''' CAdvertencia_P14_01 is not touched here, so it keeps the visibility its sub-answer last gave
    ''' it. If Radio_P14_01_Si_01_No holds the stored answer, the three child panels are left as
    ''' they are rather than shown.
    ''' </summary>
    Private Sub Radio_P14_01_Si_CheckedChanged(sender As Object, e As System.EventArgs) Handles Radio_P14_01_Si.CheckedChanged
        If Radio_P14_01_Si.Checked Then
            ' Every panel switch pairs mostrar_des or ocultar_des with the Visible flag. The flag
            ' must follow, because sub-answer handlers such as Radio_P14_01_Si_01_Si test Visible to
            ' decide whether to act.
            TPanel_P14_01_01.mostrar_des()
            TPanel_P14_01_01.Visible = True

            If Radio_P14_01_Si_01_Si.Checked Then
                TPanel_P14_01_01_01.mostrar_des()
                TPanel_P14_01_01_01.Visible = True

                TPanel_P14_01_01_02.mostrar_des()
                TPanel_P14_01_01_02.Visible = True

                TPanel_P14_01_01_03.mostrar_des()
                TPanel_P14_01_01_03.Visible = True

            End If

        End If
    End Sub

    ''' <summary>
    ''' Hides the parent and all three child panels whatever the stored sub-answer. The sub-answer
    ''' radios keep their Checked state, which is what Radio_P14_01_Si_CheckedChanged reads when it
    ''' replays them.
    ''' </summary>
    Private Sub Radio_P14_01_No_CheckedChanged(sender As Object, e As System.EventArgs) Handles Radio_P14_01_No.CheckedChanged

        If Radio_P14_01_No.Checked Then
            TPanel_P14_01_01.ocultar_des()
            TPanel_P14_01_01.Visible = False

            TPanel_P14_01_01_01.ocultar_des()
            TPanel_P14_01_01_01.Visible = False

            TPanel_P14_01_01_02.ocultar_des()
            TPanel_P14_01_01_02.Visible = False

            TPanel_P14_01_01_03.ocultar_des()
            TPanel_P14_01_01_03.Visible = False

        End If
    End Sub

    Private Sub Radio_P14_01_Si_01_Si_CheckedChanged(sender As Object, e As System.EventArgs) Handles Radio_P14_01_Si_01_Si.CheckedChanged
        ' Sub-answers only take effect while TPanel_P14_01_01 is shown. With the parent answered
        ' No, flipping this button changes nothing on screen. Radio_P14_01_Si_CheckedChanged replays
        ' the stored answer when the parent turns back to Si.
        If Radio_P14_01_Si_01_Si.Checked And TPanel_P14_01_01.Visible = True Then
            ' CAdvertencia_P14_01 follows this sub-answer, not the parent: Si hides it and
            ' Radio_P14_01_Si_01_No shows it.
            CAdvertencia_P14_01.Visible = False

            TPanel_P14_01_01_01.mostrar_des()
            TPanel_P14_01_01_01.Visible = True

            TPanel_P14_01_01_02.mostrar_des()
            TPanel_P14_01_01_02.Visible = True

            TPanel_P14_01_01_03.mostrar_des()
            TPanel_P14_01_01_03.Visible = True

        End If
    End Sub

    Private Sub Radio_P14_01_Si_01_No_CheckedChanged(sender As Object, e As System.EventArgs) Handles Radio_P14_01_Si_01_No.CheckedChanged
        ' Mirror of the Si sub-answer: while the parent panel is shown, No raises
        ' CAdvertencia_P14_01 and hides the three child panels. VB's And does not short-circuit,
        ' so both operands are always evaluated; here both are plain property reads, so only the
        ' combined result matters.
        If Radio_P14_01_Si_01_No.Checked And TPanel_P14_01_01.Visible = True Then
            CAdvertencia_P14_01.Visible = True

            TPanel_P14_01_01_01.ocultar_des()
            TPanel_P14_01_01_01.Visible = False

            TPanel_P14_01_01_02.ocultar_des()
            TPanel_P14_01_01_02.Visible = False

            TPanel_P14_01_01_03.ocultar_des()
            TPanel_P14_01_01_03.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' The three child questions each own one warning, P14_02 to P14_04. Their handlers test only
    ''' their own button, not any panel's Visible flag, so a warning keeps the state last set here
    ''' even after its panel is hidden.
    ''' </summary>
    Private Sub Radio_P14_01_Si_01_Si_01_Si_CheckedChanged(sender As Object, e As System.EventArgs) Handles Radio_P14_01_Si_01_Si_01_Si.CheckedChanged
        If Radio_P14_01_Si_01_Si_01_Si.Checked Then
            CAdvertencia_P14_02.Visible = False
        End If
    End Sub

    Private Sub Radio_P14_01_Si_01_Si_01_No_CheckedChanged(sender As Object, e As System.EventArgs) Handles Radio_P14_01_Si_01_Si_01_No.CheckedChanged
        If Radio_P14_01_Si_01_Si_01_No.Checked Then
            CAdvertencia_P14_02.Visible = True
        End If
    End Sub

    Private Sub Radio_P14_01_Si_01_Si_02_Si_CheckedChanged(sender As Object, e As System.EventArgs) Handles Radio_P14_01_Si_01_Si_02_Si.CheckedChanged
        If Radio_P14_01_Si_01_Si_02_Si.Checked Then
            CAdvertencia_P14_03.Visible = False
        End If
    End Sub

    Private Sub Radio_P14_01_Si_01_Si_02_No_CheckedChanged(sender As Object, e As System.EventArgs) Handles Radio_P14_01_Si_01_Si_02_No.CheckedChanged
        If Radio_P14_01_Si_01_Si_02_No.Checked Then
            CAdvertencia_P14_03.Visible = True
        End If
    End Sub

    Private Sub Radio_P14_01_Si_01_Si_03_Si_CheckedChanged(sender As Object, e As System.EventArgs) Handles Radio_P14_01_Si_01_Si_03_Si.CheckedChanged
        If Radio_P14_01_Si_01_Si_03_Si.Checked Then
            CAdvertencia_P14_04.Visible = False
        End If
    End Sub

    Private Sub Radio_P14_01_Si_01_Si_03_No_CheckedChanged(sender As Object, e As System.EventArgs) Handles Radio_P14_01_Si_01_Si_03_No.CheckedChanged

        If Radio_P14_01_Si_01_Si_03_No.Checked Then
            CAdvertencia_P14_04.Visible = True
        End If
    End Sub
#End Region


#Region "Panel Nº 15"

    ''' <summary>
    ''' Panel 15 only sets the shared "465" text on both warnings; no RTF is loaded for this panel.
    ''' </summary>
    Private Sub Cargar_idioma_Panel15(ByVal idioma As Idiomas.IdiomasUtilidades.Idiomas)

        Dim sColectivoNoInspeccionado As String = mostrar_mensaje("465", False)

        CAdvertencia_P15_01.mensaxe = sColectivoNoInspeccionado
        CAdvertencia_P15_02.mensaxe = sColectivoNoInspeccionado
    End Sub

    ''' <summary>
    ''' Si shows both child panels with no further condition, and No hides both. Neither handler
    ''' touches CAdvertencia_P15_01 or _02, which keep the visibility their own radios last set.
    ''' </summary>
    Private Sub Radio_P15_01_Si_CheckedChanged(sender As Object, e As System.EventArgs) Handles Radio_P15_01_Si.CheckedChanged
        If Radio_P15_01_Si.Checked Then
            TPanel_P15_01_01.mostrar_des()
            TPanel_P15_01_01.Visible = True

            TPanel_P15_01_02.mostrar_des()
            TPanel_P15_01_02.Visible = True


        End If
    End Sub


    Private Sub Radio_P15_01_No_CheckedChanged(sender As Object, e As System.EventArgs) Handles Radio_P15_01_No.CheckedChanged
        If Radio_P15_01_No.Checked Then
            TPanel_P15_01_01.ocultar_des()
            TPanel_P15_01_01.Visible = False

            TPanel_P15_01_02.ocultar_des()
            TPanel_P15_01_02.Visible = False
        End If
    End Sub

    Private Sub Radio_P15_01_Si_01_Si_CheckedChanged(sender As Object, e As System.EventArgs) Handles Radio_P15_01_Si_01_Si.CheckedChanged
        ' Testing Checked = True is the same test as Checked alone used elsewhere; this pair
        ' toggles CAdvertencia_P15_01.
        If Radio_P15_01_Si_01_Si.Checked = True Then
            CAdvertencia_P15_01.Visible = False
        End If
    End Sub

    Private Sub Radio_P15_01_Si_01_No_CheckedChanged(sender As Object, e As System.EventArgs) Handles Radio_P15_01_Si_01_No.CheckedChanged
        If Radio_P15_01_Si_01_No.Checked = True Then
            CAdvertencia_P15_01.Visible = True
        End If
    End Sub

    Private Sub Radio_P15_01_Si_02_Si_CheckedChanged(sender As Object, e As System.EventArgs) Handles Radio_P15_01_Si_02_Si.CheckedChanged
        If Radio_P15_01_Si_02_Si.Checked Then
            CAdvertencia_P15_02.Visible = False
        End If
    End Sub

    Private Sub Radio_P15_01_Si_02_No_CheckedChanged(sender As Object, e As System.EventArgs) Handles Radio_P15_01_Si_02_No.CheckedChanged
        If Radio_P15_01_Si_02_No.Checked Then
            CAdvertencia_P15_02.Visible = True
        End If
    End Sub

#End Region

#Region "Panel Nº 16"

    Private Sub Cargar_idioma_Panel16(ByVal idioma As Idiomas.IdiomasUtilidades.Idiomas)

        Dim sColectivoNoInspeccionado As String = mostrar_mensaje("465", False)

        'Panel Informacion_P16_01
        Dim stream As Stream
        Dim sTitulo As String
        Dim sPath As String = ""

        ' The resource name is a fixed prefix plus whatever get_extenxion_rtf_del_idioma returns
        ' for the language, so each language needs its own embedded RTF under that combined name.
        stream = Get_Stream_Recurso_Incrustado("DB_SU_Info_P16_01" & get_extenxion_rtf_del_idioma(idioma))

        Dim TituloAyuda As String = mostrar_mensaje("Titulo_DB_SU_Info_P16_01", False)

        ' sPath stays empty and sTitulo just copies TituloAyuda, so Cargar_RTF receives the same
        ' title in two arguments.
        sTitulo = TituloAyuda
        CInformacion_P16_01.Cargar_RTF(stream, RichTextBoxStreamType.RichText, TituloAyuda, sPath, sTitulo, 1)
        ' CInformacion_P16_02 is given the same stream object and title as CInformacion_P16_01; no
        ' second resource is fetched for it.
        CInformacion_P16_02.Cargar_RTF(stream, RichTextBoxStreamType.RichText, TituloAyuda, sPath, sTitulo, 1)

        CAdvertencia_P16_01.mensaxe = sColectivoNoInspeccionado

    End Sub

    Private Sub Radio_P16_01_Si_CheckedChanged(sender As Object, e As System.EventArgs) Handles Radio_P16_01_Si.CheckedChanged
        If Radio_P16_01_Si.Checked Then
            CAdvertencia_P16_01.Visible = False
        End If
    End Sub

    Private Sub Radio_P16_01_No_CheckedChanged(sender As Object, e As System.EventArgs) Handles Radio_P16_01_No.CheckedChanged
        If Radio_P16_01_No.Checked Then
            CAdvertencia_P16_01.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' The check box alone drives TPanel_P16_01: checked shows it, cleared hides it. The ElseIf
    ''' condition is the exact complement of the If, so one branch runs on every change, unlike the
    ''' radio handlers that act only for the selected button.
    ''' </summary>
    Private Sub Ckb_P16_01_CheckedChanged(sender As Object, e As System.EventArgs) Handles Ckb_P16_01.CheckedChanged
        If Ckb_P16_01.Checked = True Then
            TPanel_P16_01.mostrar_des()
            TPanel_P16_01.Visible = True

        ElseIf Not Ckb_P16_01.Checked Then
            TPanel_P16_01.ocultar_des()
            TPanel_P16_01.Visible = False

        End If
    End Sub
#End Region

#Region "Panel Nº 17"

    ''' <summary>
    ''' Builds its RTF and title the same way as panel 16, with one information control.
    ''' CAdvertencia_P17_03 gets its text from key "242" instead of the shared "465" text, and it is
    ''' toggled by the two check boxes rather than by a Si/No pair.
    ''' </summary>
    Private Sub Cargar_idioma_Panel17(ByVal idioma As Idiomas.IdiomasUtilidades.Idiomas)

        Dim sColectivoNoInspeccionado As String = mostrar_mensaje("465", False)

        'Panel Informacion_P17_01
        Dim stream As Stream
        Dim sTitulo As String
        Dim sPath As String = ""

        stream = Get_Stream_Recurso_Incrustado("DB_SU_Info_P17_01" & get_extenxion_rtf_del_idioma(idioma))

        Dim TituloAyuda As String = mostrar_mensaje("Titulo_DB_SU_Info_P17_01", False)

        sTitulo = TituloAyuda
        CInformacion_P17_01.Cargar_RTF(stream, RichTextBoxStreamType.RichText, TituloAyuda, sPath, sTitulo, 1)

        CAdvertencia_P17_01.mensaxe = sColectivoNoInspeccionado
        CAdvertencia_P17_02.mensaxe = sColectivoNoInspeccionado
        CAdvertencia_P17_03.mensaxe = mostrar_mensaje("242", False)

    End Sub

    ''' <summary>
    ''' Panel 17 keeps two exclusive branches: the Si branch is TPanel_P17_05 plus TPanel_P17_02,
    ''' and the No branch is TPanel_P17_04 plus TPanel_P17_01 and TPanel_P17_03. Choosing Si first
    ''' hides the whole No branch, then shows TPanel_P17_05. Example: with No and No_01_No answered,
    ''' panels 04, 01 and 03 are shown; switching to Si hides those three, shows 05, and shows 02
    ''' only if Si_Si was checked.
    ''' </summary>
    Private Sub Radio_P17_01_Si_CheckedChanged(sender As Object, e As System.EventArgs) Handles Radio_P17_01_Si.CheckedChanged
        If Radio_P17_01_Si.Checked Then
            TPanel_P17_04.ocultar_des() 'Respuesta correcta del padre para saber si el padre esta visible
            TPanel_P17_04.Visible = False
            TPanel_P17_01.ocultar_des()
            TPanel_P17_01.Visible = False
            TPanel_P17_03.ocultar_des()
            TPanel_P17_03.Visible = False

            TPanel_P17_05.mostrar_des()   'respuesta del padre no visible
            TPanel_P17_05.Visible = True


            ' Replays the Si sub-answer: TPanel_P17_02 follows Radio_P17_01_Si_Si. It is hidden
            ' explicitly in every other case, including when neither Si_Si nor Si_No has been
            ' chosen yet.
            If Radio_P17_01_Si_Si.Checked Then
                TPanel_P17_02.mostrar_des()  'respuesta del padre si
                TPanel_P17_02.Visible = True

            Else
                TPanel_P17_02.ocultar_des()
                TPanel_P17_02.Visible = False

            End If


        End If
    End Sub

    ''' <summary>
    ''' Choosing No hides TPanel_P17_05 and TPanel_P17_02, shows TPanel_P17_04, then replays the
    ''' stored No_01 answer. Showing TPanel_P17_04 opens the gate in the No_01_Si and No_01_No
    ''' handlers, since both test its Visible flag.
    ''' </summary>
    Private Sub Radio_P17_01_No_CheckedChanged(sender As Object, e As System.EventArgs) Handles Radio_P17_01_No.CheckedChanged
        If Radio_P17_01_No.Checked Then

            TPanel_P17_05.ocultar_des()  'respuesta del padre visible
            TPanel_P17_05.Visible = False

            TPanel_P17_04.mostrar_des() 'Respuesta incorrecta del padre 
            TPanel_P17_04.Visible = True

            TPanel_P17_02.ocultar_des()
            TPanel_P17_02.Visible = False

            ' These two branches repeat the bodies of Radio_P17_01_No_01_Si_CheckedChanged and
            ' Radio_P17_01_No_01_No_CheckedChanged, so a change to one must be copied to the
            ' other. If neither sub-answer is checked, TPanel_P17_01 and TPanel_P17_03 keep their
            ' previous state, which is hidden if Si was chosen last.
            If Radio_P17_01_No_01_Si.Checked Then
                TPanel_P17_01.ocultar_des() 'respuesta del padre si
                TPanel_P17_01.Visible = False
                TPanel_P17_03.ocultar_des() 'respuesta del padre si
                TPanel_P17_03.Visible = False

                'Filtro de las hijas del padre respuesta Si; No.
                TPanel_P17_02.ocultar_des()
                TPanel_P17_02.Visible = False

            ElseIf Radio_P17_01_No_01_No.Checked Then

                'Filtro de las hijas del padre respuesta No; No.
                TPanel_P17_01.mostrar_des() 'respuesta del padre no visible
                TPanel_P17_01.Visible = True
                TPanel_P17_03.mostrar_des() 'respuesta del padre no visible
                TPanel_P17_03.Visible = True


                TPanel_P17_02.ocultar_des()
                TPanel_P17_02.Visible = False


            End If
        End If

    End Sub

    Private Sub Radio_P17_01_No_01_Si_CheckedChanged(sender As Object, e As System.EventArgs) Handles Radio_P17_01_No_01_Si.CheckedChanged
        ' Acts only while TPanel_P17_04 is visible; Radio_P17_01_No sets that flag and
        ' Radio_P17_01_Si clears it. Otherwise the choice is only stored, and
        ' Radio_P17_01_No_CheckedChanged applies it later. Si here hides both follow-up panels.
        If Radio_P17_01_No_01_Si.Checked And TPanel_P17_04.Visible = True Then

            TPanel_P17_01.ocultar_des() 'respuesta del padre si
            TPanel_P17_01.Visible = False
            TPanel_P17_03.ocultar_des() 'respuesta del padre si
            TPanel_P17_03.Visible = False

            'Filtro de las hijas del padre respuesta Si; No.
            TPanel_P17_02.ocultar_des()
            TPanel_P17_02.Visible = False

        End If
    End Sub

    Private Sub Radio_P17_01_No_01_No_CheckedChanged(sender As Object, e As System.EventArgs) Handles Radio_P17_01_No_01_No.CheckedChanged
        ' No_01_No shows follow-up panels 01 and 03. TPanel_P17_02 belongs to the Si branch and is
        ' hidden again here.
        If Radio_P17_01_No_01_No.Checked And TPanel_P17_04.Visible = True Then

            'Filtro de las hijas del padre respuesta No; No.
            TPanel_P17_01.mostrar_des() 'respuesta del padre no visible
            TPanel_P17_01.Visible = True
            TPanel_P17_03.mostrar_des() 'respuesta del padre no visible
            TPanel_P17_03.Visible = True


            TPanel_P17_02.ocultar_des()
            TPanel_P17_02.Visible = False

        End If
    End Sub

    ''' <summary>
    ''' CAdvertencia_P17_03 is visible only when neither check box is ticked: checking either box
    ''' hides it, and clearing one shows it only if the other is also clear. Example: with both
    ''' ticked, clearing Ckb_P17_01 leaves Ckb_P17_02 ticked, so the warning stays hidden; clearing
    ''' Ckb_P17_02 as well shows it. Inside the ElseIf, Not Ckb_P17_01.Checked is already known
    ''' true, so only the other box decides.
    ''' </summary>
    Private Sub Ckb_P17_01_CheckedChanged(sender As Object, e As System.EventArgs) Handles Ckb_P17_01.CheckedChanged
        If Ckb_P17_01.Checked = True Then
            CAdvertencia_P17_03.Visible = False
        ElseIf Not Ckb_P17_01.Checked And Not Ckb_P17_02.Checked Then
            CAdvertencia_P17_03.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Same rule seen from the other box. Both handlers must keep the same condition, or the
    ''' warning's state would depend on which box was cleared last.
    ''' </summary>
    Private Sub Ckb_P17_02_CheckedChanged(sender As Object, e As System.EventArgs) Handles Ckb_P17_02.CheckedChanged
        If Ckb_P17_02.Checked = True Then
            CAdvertencia_P17_03.Visible = False
        ElseIf Not Ckb_P17_01.Checked And Not Ckb_P17_02.Checked Then
            CAdvertencia_P17_03.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' These two pairs toggle CAdvertencia_P17_01 and _02 and test only their own button, not
    ''' TPanel_P17_04 or any other panel.
    ''' </summary>
    Private Sub Radio_P17_01_No_01_No_01_Si_CheckedChanged(sender As Object, e As System.EventArgs) Handles Radio_P17_01_No_01_No_01_Si.CheckedChanged
        If Radio_P17_01_No_01_No_01_Si.Checked Then
            CAdvertencia_P17_01.Visible = False
        End If
    End Sub

    Private Sub Radio_P17_01_No_01_No_01_No_CheckedChanged(sender As Object, e As System.EventArgs) Handles Radio_P17_01_No_01_No_01_No.CheckedChanged
        If Radio_P17_01_No_01_No_01_No.Checked Then
            CAdvertencia_P17_01.Visible = True
        End If
    End Sub

    Private Sub Radio_P17_01_No_01_No_02_Si_CheckedChanged(sender As Object, e As System.EventArgs) Handles Radio_P17_01_No_01_No_02_Si.CheckedChanged
        If Radio_P17_01_No_01_No_02_Si.Checked Then
            CAdvertencia_P17_02.Visible = False
        End If
    End Sub

    Private Sub Radio_P17_01_No_01_No_02_No_CheckedChanged(sender As Object, e As System.EventArgs) Handles Radio_P17_01_No_01_No_02_No.CheckedChanged
        If Radio_P17_01_No_01_No_02_No.Checked Then
            CAdvertencia_P17_02.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Si_Si and Si_No set TPanel_P17_02 directly. Radio_P17_01_Si_CheckedChanged reads
    ''' Radio_P17_01_Si_Si to restore the same panel when the parent returns to Si.
    ''' </summary>
    Private Sub Radio_P17_01_Si_Si_CheckedChanged(sender As Object, e As System.EventArgs) Handles Radio_P17_01_Si_Si.CheckedChanged
        If Radio_P17_01_Si_Si.Checked Then
            TPanel_P17_02.mostrar_des()
            TPanel_P17_02.Visible = True
        End If

    End Sub

    Private Sub Radio_P17_01_Si_No_CheckedChanged(sender As Object, e As System.EventArgs) Handles Radio_P17_01_Si_No.CheckedChanged
        If Radio_P17_01_Si_No.Checked Then
            TPanel_P17_02.ocultar_des()
            TPanel_P17_02.Visible = False
        End If
    End Sub

#End Region

#Region "Panel Nº 18"

    ''' <summary>
    ''' Loads the resource named DB_SU_Info_P01_03 and the title under key "488" rather than names
    ''' built from P18. Renaming either one changes what this panel shows.
    ''' </summary>
    Private Sub Cargar_idioma_Panel18(ByVal idioma As Idiomas.IdiomasUtilidades.Idiomas)

        Dim sColectivoNoInspeccionado As String = mostrar_mensaje("465", False)

        'Panel Informacion_P18_01
        Dim stream As Stream
        Dim sTitulo As String
        Dim sPath As String = ""

        stream = Get_Stream_Recurso_Incrustado("DB_SU_Info_P01_03" & get_extenxion_rtf_del_idioma(idioma))

        Dim TituloAyuda As String = mostrar_mensaje("488", False)

        sTitulo = TituloAyuda
        CInformacion_P18_01.Cargar_RTF(stream, RichTextBoxStreamType.RichText, TituloAyuda, sPath, sTitulo, 1)

        CAdvertencia_P18_01.mensaxe = sColectivoNoInspeccionado
        CAdvertencia_P18_02.mensaxe = sColectivoNoInspeccionado
        CAdvertencia_P18_03.mensaxe = sColectivoNoInspeccionado

    End Sub


    ''' <summary>
    ''' Question 01 opens two panels together, and question 02 separately opens TPanel_P18_03. The
    ''' two questions do not interact, and no handler here replays sub-answers or resets warnings
    ''' when a panel is hidden.
    ''' </summary>
    Private Sub Radio_P18_01_Si_CheckedChanged(sender As Object, e As System.EventArgs) Handles Radio_P18_01_Si.CheckedChanged
        If Radio_P18_01_Si.Checked = True Then
            TPanel_P18_01.mostrar_des()
            TPanel_P18_01.Visible = True
            TPanel_P18_02.mostrar_des()
            TPanel_P18_02.Visible = True

        End If
    End Sub

    Private Sub Radio_P18_01_No_CheckedChanged(sender As Object, e As System.EventArgs) Handles Radio_P18_01_No.CheckedChanged
        If Radio_P18_01_No.Checked = True Then
            TPanel_P18_01.ocultar_des()
            TPanel_P18_01.Visible = False
            TPanel_P18_02.ocultar_des()
            TPanel_P18_02.Visible = False

        End If
    End Sub


    Private Sub Radio_P18_02_Si_CheckedChanged(sender As Object, e As System.EventArgs) Handles Radio_P18_02_Si.CheckedChanged
        If Radio_P18_02_Si.Checked = True Then
            TPanel_P18_03.mostrar_des()
            TPanel_P18_03.Visible = True

        End If
    End Sub

    Private Sub Radio_P18_02_No_CheckedChanged(sender As Object, e As System.EventArgs) Handles Radio_P18_02_No.CheckedChanged
        If Radio_P18_02_No.Checked = True Then
            TPanel_P18_03.ocultar_des()
            TPanel_P18_03.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Each sub-answer pair owns one warning, where Si hides it and No shows it. P18_01 and P18_02
    ''' go with question 01, and P18_03 goes with question 02.
    ''' </summary>
    Private Sub Radio_P18_01_Si_01_Si_CheckedChanged(sender As Object, e As System.EventArgs) Handles Radio_P18_01_Si_01_Si.CheckedChanged
        If Radio_P18_01_Si_01_Si.Checked = True Then
            CAdvertencia_P18_01.Visible = False
        End If
    End Sub

    Private Sub Radio_P18_01_Si_01_No_CheckedChanged(sender As Object, e As System.EventArgs) Handles Radio_P18_01_Si_01_No.CheckedChanged
        If Radio_P18_01_Si_01_No.Checked = True Then
            CAdvertencia_P18_01.Visible = True
        End If
    End Sub

    Private Sub Radio_P18_01_Si_02_Si_CheckedChanged(sender As Object, e As System.EventArgs) Handles Radio_P18_01_Si_02_Si.CheckedChanged
        If Radio_P18_01_Si_02_Si.Checked = True Then
            CAdvertencia_P18_02.Visible = False
        End If
    End Sub

    Private Sub Radio_P18_01_Si_02_No_CheckedChanged(sender As Object, e As System.EventArgs) Handles Radio_P18_01_Si_02_No.CheckedChanged
        If Radio_P18_01_Si_02_No.Checked = True Then
            CAdvertencia_P18_02.Visible = True
        End If
    End Sub

    Private Sub Radio_P18_02_Si_01_Si_CheckedChanged(sender As Object, e As System.EventArgs) Handles Radio_P18_02_Si_01_Si.CheckedChanged
        If Radio_P18_02_Si_01_Si.Checked = True Then
            CAdvertencia_P18_03.Visible = False
        End If
    End Sub

    Private Sub Radio_P18_02_Si_01_No_CheckedChanged(sender As Object, e As System.EventArgs) Handles Radio_P18_02_Si_01_No.CheckedChanged
        If Radio_P18_02_Si_01_No.Checked = True Then
            CAdvertencia_P18_03.Visible = True
        End If
    End Sub


#End Region

#Region "Panel Nº 19"

    ''' <summary>
    ''' Warnings 01 and 03 share the "465" text. CAdvertencia_P19_02 gets text looked up under its
    ''' own control name, and the two check boxes drive it instead of a Si/No pair.
    ''' </summary>
    Private Sub Cargar_idioma_Panel19(ByVal idioma As Idiomas.IdiomasUtilidades.Idiomas)

        Dim sColectivoNoInspeccionado As String = mostrar_mensaje("465", False)

        'Panel Informacion_P19_01
        Dim stream As Stream
        Dim sTitulo As String
        Dim sPath As String = ""

        stream = Get_Stream_Recurso_Incrustado("DB_SU_Info_P19_01" & get_extenxion_rtf_del_idioma(idioma))

        Dim TituloAyuda As String = mostrar_mensaje("Titulo_DB_SU_Info_P19_01", False)

        sTitulo = TituloAyuda
        CInformacion_P19_01.Cargar_RTF(stream, RichTextBoxStreamType.RichText, TituloAyuda, sPath, sTitulo, 1)

        CAdvertencia_P19_01.mensaxe = sColectivoNoInspeccionado
        CAdvertencia_P19_03.mensaxe = sColectivoNoInspeccionado
        CAdvertencia_P19_02.mensaxe = mostrar_mensaje("CAdvertencia_P19_02", False)
    End Sub

    ''' <summary>
    ''' Questions 01, 02 and 03 each show or hide exactly one panel of the same number and do not
    ''' affect each other.
    ''' </summary>
    Private Sub Radio_P19_01_Si_CheckedChanged(sender As Object, e As System.EventArgs) Handles Radio_P19_01_Si.CheckedChanged
        If Radio_P19_01_Si.Checked = True Then
            TPanel_P19_01.mostrar_des()
            TPanel_P19_01.Visible = True

        End If
    End Sub

    Private Sub Radio_P19_01_No_CheckedChanged(sender As Object, e As System.EventArgs) Handles Radio_P19_01_No.CheckedChanged
        If Radio_P19_01_No.Checked = True Then
            TPanel_P19_01.ocultar_des()
            TPanel_P19_01.Visible = False

        End If
    End Sub

    ''' <summary>
    ''' Only questions 01 and 03 have sub-answer warnings; each pair toggles the warning with its
    ''' number.
    ''' </summary>
    Private Sub Radio_P19_01_Si_01_Si_CheckedChanged(sender As Object, e As System.EventArgs) Handles Radio_P19_01_Si_01_Si.CheckedChanged
        If Radio_P19_01_Si_01_Si.Checked = True Then
            CAdvertencia_P19_01.Visible = False
        End If
    End Sub

    Private Sub Radio_P19_01_Si_01_No_CheckedChanged(sender As Object, e As System.EventArgs) Handles Radio_P19_01_Si_01_No.CheckedChanged
        If Radio_P19_01_Si_01_No.Checked = True Then
            CAdvertencia_P19_01.Visible = True
        End If
    End Sub

    Private Sub Radio_P19_03_Si_CheckedChanged(sender As Object, e As System.EventArgs) Handles Radio_P19_03_Si.CheckedChanged
        If Radio_P19_03_Si.Checked = True Then
            TPanel_P19_03.mostrar_des()
            TPanel_P19_03.Visible = True
        End If
    End Sub


    Private Sub Radio_P19_03_No_CheckedChanged(sender As Object, e As System.EventArgs) Handles Radio_P19_03_No.CheckedChanged
        If Radio_P19_03_No.Checked = True Then
            TPanel_P19_03.ocultar_des()
            TPanel_P19_03.Visible = False
        End If
    End Sub

    Private Sub Radio_P19_02_Si_CheckedChanged(sender As Object, e As System.EventArgs) Handles Radio_P19_02_Si.CheckedChanged
        If Radio_P19_02_Si.Checked = True Then
            TPanel_P19_02.mostrar_des()
            TPanel_P19_02.Visible = True
        End If
    End Sub

    Private Sub Radio_P19_02_No_CheckedChanged(sender As Object, e As System.EventArgs) Handles Radio_P19_02_No.CheckedChanged
        If Radio_P19_02_No.Checked = True Then
            TPanel_P19_02.ocultar_des()
            TPanel_P19_02.Visible = False
        End If
    End Sub

    Private Sub Radio_P19_03_Si_01_Si_CheckedChanged(sender As Object, e As System.EventArgs) Handles Radio_P19_03_Si_01_Si.CheckedChanged
        If Radio_P19_03_Si_01_Si.Checked = True Then
            CAdvertencia_P19_03.Visible = False
        End If
    End Sub

    Private Sub Radio_P19_03_Si_01_No_CheckedChanged(sender As Object, e As System.EventArgs) Handles Radio_P19_03_Si_01_No.CheckedChanged
        If Radio_P19_03_Si_01_No.Checked = True Then
            CAdvertencia_P19_03.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Same rule as the panel 17 check boxes with a shorter test: inside the ElseIf this box is
    ''' already known clear, so only the other box decides. Example: with Ckb_P19_01 ticked and
    ''' Ckb_P19_02 clear, clearing Ckb_P19_01 shows CAdvertencia_P19_02.
    ''' </summary>
    Private Sub Ckb_P19_01_CheckedChanged(sender As Object, e As System.EventArgs) Handles Ckb_P19_01.CheckedChanged
        If Ckb_P19_01.Checked = True Then
            CAdvertencia_P19_02.Visible = False
        ElseIf Not Ckb_P19_02.Checked Then
            CAdvertencia_P19_02.Visible = True
        End If
    End Sub

    Private Sub Ckb_P19_02_CheckedChanged(sender As Object, e As System.EventArgs) Handles Ckb_P19_02.CheckedChanged
        If Ckb_P19_02.Checked = True Then
            CAdvertencia_P19_02.Visible = False
        ElseIf Not Ckb_P19_01.Checked Then
            CAdvertencia_P19_02.Visible = True
        End If
    End Sub


#End Region

#Region "Panel Nº 20"

    ''' <summary>
    ''' Loads two RTF resources in turn and reuses stream, TituloAyuda and sTitulo for the second.
    ''' Each Cargar_RTF call runs before those variables are overwritten; moving it below the next
    ''' assignment would hand it the second resource and title.
    ''' </summary>
    Private Sub Cargar_idioma_Panel20(ByVal idioma As Idiomas.IdiomasUtilidades.Idiomas)

        Dim sColectivoNoInspeccionado As String = mostrar_mensaje("465", False)

        'Panel Informacion_P20_01
        Dim stream As Stream
        Dim sTitulo As String
        Dim sPath As String = ""

        stream = Get_Stream_Recurso_Incrustado("DB_SU_Info_P20_01" & get_extenxion_rtf_del_idioma(idioma))

        Dim TituloAyuda As String = mostrar_mensaje("Titulo_DB_SU_Info_P20_01", False)

        sTitulo = TituloAyuda
        CInformacion_P20_01.Cargar_RTF(stream, RichTextBoxStreamType.RichText, TituloAyuda, sPath, sTitulo, 1)

        stream = Get_Stream_Recurso_Incrustado("DB_SU_Info_P20_02" & get_extenxion_rtf_del_idioma(idioma))

        TituloAyuda = mostrar_mensaje("Titulo_DB_SU_Info_P20_02", False)

        sTitulo = TituloAyuda
        CInformacion_P20_02.Cargar_RTF(stream, RichTextBoxStreamType.RichText, TituloAyuda, sPath, sTitulo, 1)

        CAdvertencia_P20_01.mensaxe = sColectivoNoInspeccionado
        CAdvertencia_P20_02.mensaxe = sColectivoNoInspeccionado

    End Sub

    ''' <summary>
    ''' Three levels nest here: TPanel_P20_01 on Si, TPanel_P20_02 when Radio_P20_01_Si_01_Si is
    ''' also checked, and TPanel_P20_03 when Radio_P20_01_Si_01_Si_01_No is checked as well. A level
    ''' whose radio is not checked is left unchanged, not hidden. Example: stored answers Si, No
    ''' restore only TPanel_P20_01, while Si, Si, No restore all three.
    ''' </summary>
    Private Sub Radio_P20_01_Si_CheckedChanged(sender As Object, e As System.EventArgs) Handles Radio_P20_01_Si.CheckedChanged
        If Radio_P20_01_Si.Checked Then
            TPanel_P20_01.mostrar_des() 'respuesta padre si 
            TPanel_P20_01.Visible = True

            'Hija activa
            If Radio_P20_01_Si_01_Si.Checked Then
                TPanel_P20_02.mostrar_des() 'Si; Si
                TPanel_P20_02.Visible = True
                If Radio_P20_01_Si_01_Si_01_No.Checked Then
                    TPanel_P20_03.mostrar_des() 'Si; Si; No
                    TPanel_P20_03.Visible = True
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' No hides all three levels, deepest first, regardless of the stored answers. Those answers
    ''' stay checked, so Radio_P20_01_Si_CheckedChanged can rebuild the same view later.
    ''' </summary>
    Private Sub Radio_P20_01_No_CheckedChanged(sender As Object, e As System.EventArgs) Handles Radio_P20_01_No.CheckedChanged
        If Radio_P20_01_No.Checked Then

            TPanel_P20_03.ocultar_des()
            TPanel_P20_03.Visible = False

            TPanel_P20_02.ocultar_des()
            TPanel_P20_02.Visible = False

            TPanel_P20_01.ocultar_des()
            TPanel_P20_01.Visible = False
        End If
    End Sub


#End Region

End Class
