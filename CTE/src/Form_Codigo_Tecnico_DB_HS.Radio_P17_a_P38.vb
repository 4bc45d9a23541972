' Drives the conditional layout of questions 17 to 38 on this form. Each Si/No radio handler shows
' or hides its sub-question panels with mostrar_des or ocultar_des plus Visible, and adds or
' removes whole question panels with Poner_Panel and Quitar_Panel. Checkbox groups share one
' warning control that stays visible only while every box in the group is unchecked, so each box's
' handler re-reads its siblings before showing it. Parent answers (P19, P22, P23, P33) decide
' whether child panels exist, and re-selecting a parent replays the children's current answers so
' removed panels return in step with their boxes. This part of the class keeps no fields of its
' own; all state is read back from the controls' Checked properties.
Option Strict Off
Option Explicit On

Partial Public Class Form_Codigo_Tecnico_DB_HS
	Inherits formulario_resx.form_resx
	
    ''' <summary>
    ''' WinForms raises CheckedChanged on both radios of a group when the selection moves, so each
    ''' handler acts only when its own radio has just become checked, and the one being cleared does
    ''' nothing. Here Si hides the P17_02_01 warning.
    ''' </summary>
    Private Sub Radio_P17_02_01_Si_CheckedChanged(ByVal sender As Object, ByVal eventArgs As System.EventArgs) Handles Radio_P17_02_01_Si.CheckedChanged
        If Radio_P17_02_01_Si.Checked Then

            Me.Control_advertencia_P17_02_01.Visible = False

        End If
    End Sub
    ''' <summary>
    ''' Counterpart of the Si handler: together they keep the warning visible exactly while No is
    ''' selected. While neither radio is checked, neither handler runs its body, so the warning
    ''' keeps the visibility it already has.
    ''' </summary>
    Private Sub Radio_P17_02_01_No_CheckedChanged(ByVal sender As Object, ByVal eventArgs As System.EventArgs) Handles Radio_P17_02_01_No.CheckedChanged
        If Radio_P17_02_01_No.Checked Then

            Me.Control_advertencia_P17_02_01.Visible = True

        End If
    End Sub

    ''' <summary>
    ''' The same Si-hides, No-shows pattern repeats for P17_03_01 through P17_06_01, each pair
    ''' owning its own warning control and touching no panels.
    ''' </summary>
    Private Sub Radio_P17_03_01_Si_CheckedChanged(ByVal sender As Object, ByVal eventArgs As System.EventArgs) Handles Radio_P17_03_01_Si.CheckedChanged
        If Radio_P17_03_01_Si.Checked Then

            Me.Control_advertencia_P17_03_01.Visible = False

        End If
    End Sub
    Private Sub Radio_P17_03_01_No_CheckedChanged(ByVal sender As Object, ByVal eventArgs As System.EventArgs) Handles Radio_P17_03_01_No.CheckedChanged
        If Radio_P17_03_01_No.Checked Then

            Me.Control_advertencia_P17_03_01.Visible = True

        End If
    End Sub

    Private Sub Radio_P17_04_01_Si_CheckedChanged(ByVal sender As Object, ByVal eventArgs As System.EventArgs) Handles Radio_P17_04_01_Si.CheckedChanged
        If Radio_P17_04_01_Si.Checked Then

            Me.Control_advertencia_P17_04_01.Visible = False

        End If
    End Sub
    Private Sub Radio_P17_04_01_No_CheckedChanged(ByVal sender As Object, ByVal eventArgs As System.EventArgs) Handles Radio_P17_04_01_No.CheckedChanged
        If Radio_P17_04_01_No.Checked Then

            Me.Control_advertencia_P17_04_01.Visible = True

        End If
    End Sub

    Private Sub Radio_P17_05_01_Si_CheckedChanged(ByVal sender As Object, ByVal eventArgs As System.EventArgs) Handles Radio_P17_05_01_Si.CheckedChanged
        If Radio_P17_05_01_Si.Checked Then

            Me.Control_advertencia_P17_05_01.Visible = False

        End If
    End Sub
    Private Sub Radio_P17_05_01_No_CheckedChanged(ByVal sender As Object, ByVal eventArgs As System.EventArgs) Handles Radio_P17_05_01_No.CheckedChanged
        If Radio_P17_05_01_No.Checked Then

            Me.Control_advertencia_P17_05_01.Visible = True

        End If
    End Sub

    Private Sub Radio_P17_06_01_Si_CheckedChanged(ByVal sender As Object, ByVal eventArgs As System.EventArgs) Handles Radio_P17_06_01_Si.CheckedChanged
        If Radio_P17_06_01_Si.Checked Then

            Me.Control_advertencia_P17_06_01.Visible = False

        End If
    End Sub
    Private Sub Radio_P17_06_01_No_CheckedChanged(ByVal sender As Object, ByVal eventArgs As System.EventArgs) Handles Radio_P17_06_01_No.CheckedChanged
        If Radio_P17_06_01_No.Checked Then

            Me.Control_advertencia_P17_06_01.Visible = True

        End If
    End Sub

    ''' <summary>
    ''' Choosing Si on P19 rebuilds panels 20 to 23 as a chain in ascending order, each Poner_Panel
    ''' call taking the previous panel as its second argument (20 with 19, 21 with 20, and so on).
    ''' </summary>
    Private Sub Radio_P19_01_Si_CheckedChanged(ByVal sender As Object, ByVal eventArgs As System.EventArgs) Handles Radio_P19_01_Si.CheckedChanged
        If Radio_P19_01_Si.Checked Then

            TPanel_P19_01_01.mostrar_des()
            Me.TPanel_P19_01_01.Visible = True
            TPanel_P19_01_02.mostrar_des()
            Me.TPanel_P19_01_02.Visible = True

            Poner_Panel(Panel_DB_HS_20, Panel_DB_HS_19)
            Poner_Panel(Panel_DB_HS_21, Panel_DB_HS_20)
            Poner_Panel(Panel_DB_HS_22, Panel_DB_HS_21)
            Poner_Panel(Panel_DB_HS_23, Panel_DB_HS_22)
            ' P19 No removes 22_01, 22_02 and 23_01 whatever their boxes say, so re-selecting Si
            ' must replay the P22 and P23 answers to bring those sub-panels back only where their
            ' boxes are still checked. This block repeats the body of
            ' Radio_P22_01_Si_CheckedChanged, so a change to one needs the same change in the
            ' other.
            If Radio_P22_01_Si.Checked Then
                TPanel_P22_01_01.mostrar_des()
                Me.TPanel_P22_01_01.Visible = True

                If Ckb_P22_01.Checked Then
                    Poner_Panel(Panel_DB_HS_22_01, Panel_DB_HS_22)
                Else

                    Quitar_Panel(Panel_DB_HS_22_01)

                End If

                ' Panel 22_02 is anchored to 22_01 when Ckb_P22_01 is checked and to 22 otherwise.
                ' Example: P22 Si, Ckb_P22_01 unchecked and Ckb_P22_02 checked gives 22_01 removed
                ' and 22_02 placed with 22 as its second argument.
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
                Me.TPanel_P22_01_01.Visible = False

                Quitar_Panel(Panel_DB_HS_22_01)
                Quitar_Panel(Panel_DB_HS_22_02)
            End If


            ' The P23 replay is written inline rather than through Sub_Ckb_P23_01, so it places or
            ' removes panel 23_01 but leaves Control_advertencia_P23_01 untouched.
            If Radio_P23_01_Si.Checked Then
                TPanel_P23_01_01.mostrar_des()
                Me.TPanel_P23_01_01.Visible = True

                If Ckb_P23_01.Checked Then

                    Poner_Panel(Panel_DB_HS_23_01, Panel_DB_HS_23)

                Else

                    Quitar_Panel(Panel_DB_HS_23_01)

                End If

            Else

                Quitar_Panel(Panel_DB_HS_23_01)

            End If

        End If
    End Sub
    ''' <summary>
    ''' Removes every panel that the Si branch can place, including the sub-panels of 22 and 23, but
    ''' leaves all checkboxes and radios of those questions as they are, which is what lets the Si
    ''' branch restore them later.
    ''' </summary>
    Private Sub Radio_P19_01_No_CheckedChanged(ByVal sender As Object, ByVal eventArgs As System.EventArgs) Handles Radio_P19_01_No.CheckedChanged
        If Radio_P19_01_No.Checked Then

            TPanel_P19_01_01.ocultar_des()
            Me.TPanel_P19_01_01.Visible = False
            TPanel_P19_01_02.ocultar_des()
            Me.TPanel_P19_01_02.Visible = False

            Quitar_Panel(Panel_DB_HS_20)
            Quitar_Panel(Panel_DB_HS_21)
            Quitar_Panel(Panel_DB_HS_22)
            Quitar_Panel(Panel_DB_HS_22_01)
            Quitar_Panel(Panel_DB_HS_22_02)
            Quitar_Panel(Panel_DB_HS_23)
            Quitar_Panel(Panel_DB_HS_23_01)

        End If
    End Sub

    ''' <summary>
    ''' Warning P20_04 is shown only while neither Ckb_P20_01 nor Ckb_P20_02 is checked. Checking
    ''' either box hides it at once; unchecking one shows it only if the other is also clear.
    ''' Example: clearing Ckb_P20_01 while Ckb_P20_02 is checked leaves the warning hidden.
    ''' </summary>
    Private Sub Ckb_P20_01_CheckedChanged(ByVal sender As Object, ByVal eventArgs As System.EventArgs) Handles Ckb_P20_01.CheckedChanged
        If Ckb_P20_01.Checked Then

            Me.TPanel_P20_01_01_01.mostrar_des()
            Me.TPanel_P20_01_01_01.Visible = True

            Me.Control_advertencia_P20_04.Visible = False

        Else

            Me.TPanel_P20_01_01_01.ocultar_des()
            Me.TPanel_P20_01_01_01.Visible = False

            If Ckb_P20_02.Checked = False Then

                Me.Control_advertencia_P20_04.Visible = True

            End If


        End If
    End Sub
    ''' <summary>
    ''' Ckb_P20_02 governs two sub-panels, 02 and 03, which always change together; the warning rule
    ''' is the mirror of the one in Ckb_P20_01's handler.
    ''' </summary>
    Private Sub Ckb_P20_02_CheckedChanged(ByVal sender As Object, ByVal eventArgs As System.EventArgs) Handles Ckb_P20_02.CheckedChanged
        If Ckb_P20_02.Checked Then

            Me.TPanel_P20_01_01_02.mostrar_des()
            Me.TPanel_P20_01_01_02.Visible = True
            Me.TPanel_P20_01_01_03.mostrar_des()
            Me.TPanel_P20_01_01_03.Visible = True

            Me.Control_advertencia_P20_04.Visible = False

        Else

            Me.TPanel_P20_01_01_02.ocultar_des()
            Me.TPanel_P20_01_01_02.Visible = False
            Me.TPanel_P20_01_01_03.ocultar_des()
            Me.TPanel_P20_01_01_03.Visible = False

            If Ckb_P20_01.Checked = False Then

                Me.Control_advertencia_P20_04.Visible = True

            End If


        End If
    End Sub


    ''' <summary>
    ''' Besides its own sub-panel, P21 Si also shows TPanel_P26_03, which belongs to a later
    ''' question, so that panel's visibility depends on this answer and P21 No hides it again.
    ''' </summary>
    Private Sub Radio_P21_01_Si_CheckedChanged(ByVal sender As Object, ByVal eventArgs As System.EventArgs) Handles Radio_P21_01_Si.CheckedChanged
        If Radio_P21_01_Si.Checked Then

            Me.TPanel_P21_01_01.mostrar_des()
            Me.TPanel_P21_01_01.Visible = True

            Me.TPanel_P26_03.mostrar_des()
            Me.TPanel_P26_03.Visible = True

        End If
    End Sub
    Private Sub Radio_P21_01_No_CheckedChanged(ByVal sender As Object, ByVal eventArgs As System.EventArgs) Handles Radio_P21_01_No.CheckedChanged
        If Radio_P21_01_No.Checked Then

            Me.TPanel_P21_01_01.ocultar_des()
            Me.TPanel_P21_01_01.Visible = False

            Me.TPanel_P26_03.ocultar_des()
            Me.TPanel_P26_03.Visible = False

        End If
    End Sub

    ''' <summary>
    ''' Builds the resource name by appending the language's RTF extension from
    ''' get_extenxion_rtf_del_idioma to RTF_P22_01_01, opens that embedded resource as a stream and
    ''' loads it as rich text into Control_informacion_P2201_01. The three empty strings and the
    ''' ata_que_se_peche mode are passed as they stand.
    ''' </summary>
    Private Sub Cargar_idioma_Panel_DB_HS_22(ByVal idioma As Idiomas.IdiomasUtilidades.Idiomas)
        Dim Flujo_Entrada As System.IO.Stream = Idiomas.IdiomasUtilidades.get_Stream_Recurso_Incrustado(RTF_P22_01_01 + Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(idioma))
        Control_informacion_P2201_01.Cargar_RTF(Flujo_Entrada, System.Windows.Forms.RichTextBoxStreamType.RichText, "", "", "", controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
    End Sub
    ''' <summary>
    ''' Shows the sub-question, then places or removes 22_01 and 22_02 from the current checkboxes,
    ''' so boxes ticked before a No answer get their panels back on Si.
    ''' </summary>
    Private Sub Radio_P22_01_Si_CheckedChanged(ByVal sender As Object, ByVal eventArgs As System.EventArgs) Handles Radio_P22_01_Si.CheckedChanged
        If Radio_P22_01_Si.Checked Then

            TPanel_P22_01_01.mostrar_des()
            Me.TPanel_P22_01_01.Visible = True

            If Ckb_P22_01.Checked Then

                Poner_Panel(Panel_DB_HS_22_01, Panel_DB_HS_22)

            Else

                Quitar_Panel(Panel_DB_HS_22_01)

            End If

            If Ckb_P22_02.Checked Then

                If Ckb_P22_01.Checked Then

                    Poner_Panel(Panel_DB_HS_22_02, Panel_DB_HS_22_01)

                Else
                    Poner_Panel(Panel_DB_HS_22_02, Panel_DB_HS_22)

                End If

            Else

                Quitar_Panel(Panel_DB_HS_22_02)

            End If

        End If
    End Sub
    ''' <summary>
    ''' Removes both sub-panels but leaves the boxes and Control_advertencia_P22_01 unchanged, so
    ''' the warning keeps its last state while the question is answered No.
    ''' </summary>
    Private Sub Radio_P22_01_No_CheckedChanged(ByVal sender As Object, ByVal eventArgs As System.EventArgs) Handles Radio_P22_01_No.CheckedChanged
        If Radio_P22_01_No.Checked Then

            TPanel_P22_01_01.ocultar_des()
            Me.TPanel_P22_01_01.Visible = False

            Quitar_Panel(Panel_DB_HS_22_01)
            Quitar_Panel(Panel_DB_HS_22_02)

        End If
    End Sub


    ''' <summary>
    ''' Ckb_P22_01, 02 and 03 share Control_advertencia_P22_01, which shows only when all three are
    ''' clear. Example: unchecking 01 while 03 is checked removes panel 22_01 but keeps the warning
    ''' hidden.
    ''' </summary>
    Private Sub Ckb_P22_01_CheckedChanged(ByVal sender As Object, ByVal eventArgs As System.EventArgs) Handles Ckb_P22_01.CheckedChanged
        If Ckb_P22_01.Checked Then

            Poner_Panel(Panel_DB_HS_22_01, Panel_DB_HS_22)

            Me.Control_advertencia_P22_01.Visible = False

        Else

            Quitar_Panel(Panel_DB_HS_22_01)

            If Ckb_P22_03.Checked = False And Ckb_P22_02.Checked = False Then
                Me.Control_advertencia_P22_01.Visible = True
            End If

        End If
    End Sub
    ''' <summary>
    ''' Uses the same anchoring rule as the P19 and P22 Si handlers: 22_02 follows 22_01 when that
    ''' box is checked, otherwise it follows 22.
    ''' </summary>
    Private Sub Ckb_P22_02_CheckedChanged(ByVal sender As Object, ByVal eventArgs As System.EventArgs) Handles Ckb_P22_02.CheckedChanged
        If Ckb_P22_02.Checked Then

            If Ckb_P22_01.Checked Then

                Poner_Panel(Panel_DB_HS_22_02, Panel_DB_HS_22_01)

            Else
                Poner_Panel(Panel_DB_HS_22_02, Panel_DB_HS_22)
            End If

            Me.Control_advertencia_P22_01.Visible = False

        Else

            Quitar_Panel(Panel_DB_HS_22_02)

            If Ckb_P22_01.Checked = False And Ckb_P22_03.Checked = False Then
                Me.Control_advertencia_P22_01.Visible = True
            End If

        End If
    End Sub
    ''' <summary>
    ''' Ckb_P22_03 owns no panel; it only counts toward the shared warning, re-checking the other
    ''' two boxes before showing it.
    ''' </summary>
    Private Sub Ckb_P22_03_CheckedChanged(ByVal sender As Object, ByVal eventArgs As System.EventArgs) Handles Ckb_P22_03.CheckedChanged
        If Ckb_P22_03.Checked Then

            Me.Control_advertencia_P22_01.Visible = False

        Else

            If Ckb_P22_01.Checked = False And Ckb_P22_02.Checked = False Then
                Me.Control_advertencia_P22_01.Visible = True
            End If

        End If
    End Sub

    ''' <summary>
    ''' Shows the sub-question, then reuses Sub_Ckb_P23_01 so panel 23_01 and the P23 warning follow
    ''' the current state of Ckb_P23_01.
    ''' </summary>
    Private Sub Radio_P23_01_Si_CheckedChanged(ByVal sender As Object, ByVal eventArgs As System.EventArgs) Handles Radio_P23_01_Si.CheckedChanged
        If Radio_P23_01_Si.Checked Then

            TPanel_P23_01_01.mostrar_des()
            Me.TPanel_P23_01_01.Visible = True

            Sub_Ckb_P23_01()

        End If
    End Sub
    ''' <summary>
    ''' Removes panel 23_01 only; Ckb_P23_01 and Control_advertencia_P23_01 keep their state for
    ''' when Si is chosen again.
    ''' </summary>
    Private Sub Radio_P23_01_No_CheckedChanged(ByVal sender As Object, ByVal eventArgs As System.EventArgs) Handles Radio_P23_01_No.CheckedChanged
        If Radio_P23_01_No.Checked Then

            TPanel_P23_01_01.ocultar_des()
            Me.TPanel_P23_01_01.Visible = False

            Quitar_Panel(Panel_DB_HS_23_01)

        End If
    End Sub

    ''' <summary>
    ''' The checkbox handler and the P23 Si handler both route through Sub_Ckb_P23_01, so placement
    ''' and warning logic for this box live in one place.
    ''' </summary>
    Private Sub Ckb_P23_01_CheckedChanged(ByVal sender As Object, ByVal eventArgs As System.EventArgs) Handles Ckb_P23_01.CheckedChanged
        Sub_Ckb_P23_01()
    End Sub
    ''' <summary>
    ''' Four boxes share Control_advertencia_P23_01, but only Ckb_P23_01 owns a panel, placed with
    ''' 23 as its second argument. The warning shows only when all four boxes are clear.
    ''' </summary>
    Private Sub Sub_Ckb_P23_01()
        If Ckb_P23_01.Checked Then

            Poner_Panel(Panel_DB_HS_23_01, Panel_DB_HS_23)

            Me.Control_advertencia_P23_01.Visible = False

        Else

            Quitar_Panel(Panel_DB_HS_23_01)

            If Ckb_P23_03.Checked = False And Ckb_P23_02.Checked = False And Ckb_P23_04.Checked = False Then
                Me.Control_advertencia_P23_01.Visible = True
            End If

        End If
    End Sub
    ''' <summary>
    ''' Ckb_P23_02 to Ckb_P23_04 affect only the shared warning; each hides it when checked and,
    ''' when cleared, shows it only if the other three are clear.
    ''' </summary>
    Private Sub Ckb_P23_02_CheckedChanged(ByVal sender As Object, ByVal eventArgs As System.EventArgs) Handles Ckb_P23_02.CheckedChanged
        If Ckb_P23_02.Checked Then

            Me.Control_advertencia_P23_01.Visible = False

        Else

            If Ckb_P23_03.Checked = False And Ckb_P23_01.Checked = False And Ckb_P23_04.Checked = False Then
                Me.Control_advertencia_P23_01.Visible = True
            End If

        End If
    End Sub
    Private Sub Ckb_P23_03_CheckedChanged(ByVal sender As Object, ByVal eventArgs As System.EventArgs) Handles Ckb_P23_03.CheckedChanged
        If Ckb_P23_03.Checked Then

            Me.Control_advertencia_P23_01.Visible = False

        Else

            If Ckb_P23_01.Checked = False And Ckb_P23_02.Checked = False And Ckb_P23_04.Checked = False Then
                Me.Control_advertencia_P23_01.Visible = True
            End If

        End If
    End Sub
    Private Sub Ckb_P23_04_CheckedChanged(ByVal sender As Object, ByVal eventArgs As System.EventArgs) Handles Ckb_P23_04.CheckedChanged
        If Ckb_P23_04.Checked Then

            Me.Control_advertencia_P23_01.Visible = False

        Else

            If Ckb_P23_03.Checked = False And Ckb_P23_02.Checked = False And Ckb_P23_01.Checked = False Then
                Me.Control_advertencia_P23_01.Visible = True
            End If

        End If
    End Sub

    ''' <summary>
    ''' Same loading steps as Cargar_idioma_Panel_DB_HS_22, using RTF_P24_01 and
    ''' Control_informacion_P24_01.
    ''' </summary>
    Private Sub Cargar_idioma_Panel_DB_HS_24(ByVal idioma As Idiomas.IdiomasUtilidades.Idiomas)
        Dim Flujo_Entrada As System.IO.Stream = Idiomas.IdiomasUtilidades.get_Stream_Recurso_Incrustado(RTF_P24_01 + Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(idioma))
        Control_informacion_P24_01.Cargar_RTF(Flujo_Entrada, System.Windows.Forms.RichTextBoxStreamType.RichText, "", "", "", controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
    End Sub
    ''' <summary>
    ''' P24 Si shows three sub-panels and changes no panel chain, so the No handler only needs to
    ''' hide the same three.
    ''' </summary>
    Private Sub Radio_P24_01_Si_CheckedChanged(ByVal sender As Object, ByVal eventArgs As System.EventArgs) Handles Radio_P24_01_Si.CheckedChanged
        If Radio_P24_01_Si.Checked Then

            TPanel_P24_01_01.mostrar_des()
            Me.TPanel_P24_01_01.Visible = True
            TPanel_P24_01_02.mostrar_des()
            Me.TPanel_P24_01_02.Visible = True
            TPanel_P24_01_03.mostrar_des()
            Me.TPanel_P24_01_03.Visible = True

        End If
    End Sub
    ''' <summary>
    ''' The Handles clause names Radio_P24_01_NO; Visual Basic identifiers ignore case, so this is
    ''' the same control as the Radio_P24_01_No in the method name.
    ''' </summary>
    Private Sub Radio_P24_01_No_CheckedChanged(ByVal sender As Object, ByVal eventArgs As System.EventArgs) Handles Radio_P24_01_NO.CheckedChanged
        If Radio_P24_01_NO.Checked Then

            TPanel_P24_01_01.ocultar_des()
            Me.TPanel_P24_01_01.Visible = False
            TPanel_P24_01_02.ocultar_des()
            Me.TPanel_P24_01_02.Visible = False
            TPanel_P24_01_03.ocultar_des()
            Me.TPanel_P24_01_03.Visible = False

        End If
    End Sub

    ''' <summary>
    ''' Besides two sub-panels, P25 Si places panel 26 with 25 as its second argument; the No
    ''' handler removes 26 again.
    ''' </summary>
    Private Sub Radio_P25_02_Si_CheckedChanged(ByVal sender As Object, ByVal eventArgs As System.EventArgs) Handles Radio_P25_02_Si.CheckedChanged
        If Radio_P25_02_Si.Checked Then

            TPanel_P25_02_01.mostrar_des()
            Me.TPanel_P25_02_01.Visible = True
            TPanel_P25_02_02.mostrar_des()
            Me.TPanel_P25_02_02.Visible = True

            Poner_Panel(Panel_DB_HS_26, Panel_DB_HS_25)

        End If
    End Sub
    Private Sub Radio_P25_02_No_CheckedChanged(ByVal sender As Object, ByVal eventArgs As System.EventArgs) Handles Radio_P25_02_No.CheckedChanged
        If Radio_P25_02_No.Checked Then

            TPanel_P25_02_01.ocultar_des()
            Me.TPanel_P25_02_01.Visible = False
            TPanel_P25_02_02.ocultar_des()
            Me.TPanel_P25_02_02.Visible = False

            Quitar_Panel(Panel_DB_HS_26)

        End If
    End Sub

    ''' <summary>
    ''' Same shape as P25: two sub-panels plus panel 28 placed with 27, and No removes 28.
    ''' </summary>
    Private Sub Radio_P27_01_Si_CheckedChanged(ByVal sender As Object, ByVal eventArgs As System.EventArgs) Handles Radio_P27_01_Si.CheckedChanged
        If Radio_P27_01_Si.Checked Then

            TPanel_P27_01_01.mostrar_des()
            Me.TPanel_P27_01_01.Visible = True
            TPanel_P27_01_02.mostrar_des()
            Me.TPanel_P27_01_02.Visible = True

            Poner_Panel(Panel_DB_HS_28, Panel_DB_HS_27)

        End If
    End Sub
    Private Sub Radio_P27_01_No_CheckedChanged(ByVal sender As Object, ByVal eventArgs As System.EventArgs) Handles Radio_P27_01_No.CheckedChanged
        If Radio_P27_01_No.Checked Then

            TPanel_P27_01_01.ocultar_des()
            Me.TPanel_P27_01_01.Visible = False
            TPanel_P27_01_02.ocultar_des()
            Me.TPanel_P27_01_02.Visible = False

            Quitar_Panel(Panel_DB_HS_28)

        End If
    End Sub


    ''' <summary>
    ''' Ckb_P29_01 and Ckb_P29_02 share Control_advertencia_P29_01, visible only while both are
    ''' clear; neither box places or removes a panel.
    ''' </summary>
    Private Sub Ckb_P29_01_CheckedChanged(ByVal sender As Object, ByVal eventArgs As System.EventArgs) Handles Ckb_P29_01.CheckedChanged
        If Ckb_P29_01.Checked Then

            Me.Control_advertencia_P29_01.Visible = False

        Else

            If Ckb_P29_02.Checked = False Then
                Me.Control_advertencia_P29_01.Visible = True
            End If

        End If
    End Sub
    Private Sub Ckb_P29_02_CheckedChanged(ByVal sender As Object, ByVal eventArgs As System.EventArgs) Handles Ckb_P29_02.CheckedChanged
        If Ckb_P29_02.Checked Then

            Me.Control_advertencia_P29_01.Visible = False

        Else

            If Ckb_P29_01.Checked = False Then
                Me.Control_advertencia_P29_01.Visible = True
            End If

        End If
    End Sub


    ''' <summary>
    ''' P29_02 Si chains panels 30, 31 and 32, each after the previous one, and No removes all three
    ''' regardless of their contents.
    ''' </summary>
    Private Sub Radio_P29_02_Si_CheckedChanged(ByVal sender As Object, ByVal eventArgs As System.EventArgs) Handles Radio_P29_02_Si.CheckedChanged
        If Radio_P29_02_Si.Checked Then

            TPanel_P29_02_01.mostrar_des()
            Me.TPanel_P29_02_01.Visible = True

            Poner_Panel(Panel_DB_HS_30, Panel_DB_HS_29)
            Poner_Panel(Panel_DB_HS_31, Panel_DB_HS_30)
            Poner_Panel(Panel_DB_HS_32, Panel_DB_HS_31)

        End If
    End Sub
    Private Sub Radio_P29_02_No_CheckedChanged(ByVal sender As Object, ByVal eventArgs As System.EventArgs) Handles Radio_P29_02_No.CheckedChanged
        If Radio_P29_02_No.Checked Then

            TPanel_P29_02_01.ocultar_des()
            Me.TPanel_P29_02_01.Visible = False

            Quitar_Panel(Panel_DB_HS_30)
            Quitar_Panel(Panel_DB_HS_31)
            Quitar_Panel(Panel_DB_HS_32)

        End If
    End Sub


    ''' <summary>
    ''' Opens one stream from RTF_P31_01 with the language extension and hands that same stream
    ''' object to Control_informacion_P37_01 and then to Control_informacion_P38_01.
    ''' </summary>
    Private Sub Cargar_idioma_Panel_DB_HS_31(ByVal idioma As Idiomas.IdiomasUtilidades.Idiomas)
        Dim Flujo_Entrada As System.IO.Stream = Idiomas.IdiomasUtilidades.get_Stream_Recurso_Incrustado(RTF_P31_01 + Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(idioma))
        Control_informacion_P37_01.Cargar_RTF(Flujo_Entrada, System.Windows.Forms.RichTextBoxStreamType.RichText, "", "", "", controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
        Control_informacion_P38_01.Cargar_RTF(Flujo_Entrada, System.Windows.Forms.RichTextBoxStreamType.RichText, "", "", "", controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
    End Sub

    ''' <summary>
    ''' P32 Si shows two sub-panels and changes no panel chain; No hides the same two.
    ''' </summary>
    Private Sub Radio_P32_01_Si_CheckedChanged(ByVal sender As Object, ByVal eventArgs As System.EventArgs) Handles Radio_P32_01_Si.CheckedChanged
        If Radio_P32_01_Si.Checked Then

            TPanel_P32_01_01.mostrar_des()
            Me.TPanel_P32_01_01.Visible = True
            TPanel_P32_01_02.mostrar_des()
            Me.TPanel_P32_01_02.Visible = True

        End If
    End Sub
    Private Sub Radio_P32_01_No_CheckedChanged(ByVal sender As Object, ByVal eventArgs As System.EventArgs) Handles Radio_P32_01_No.CheckedChanged
        If Radio_P32_01_No.Checked Then

            TPanel_P32_01_01.ocultar_des()
            Me.TPanel_P32_01_01.Visible = False
            TPanel_P32_01_02.ocultar_des()
            Me.TPanel_P32_01_02.Visible = False

        End If
    End Sub


    ''' <summary>
    ''' Panel 34 and warning P33_01 follow the deepest answer. Under Si, they are set here only when
    ''' Radio_P33_01_Si_01_Si is chosen. Panel 34 is then placed and the warning hidden only if
    ''' Radio_P33_01_Si_01_Si_01_Si is checked; otherwise the warning shows and 34 is removed.
    ''' </summary>
    Private Sub Radio_P33_01_Si_CheckedChanged(ByVal sender As Object, ByVal eventArgs As System.EventArgs) Handles Radio_P33_01_Si.CheckedChanged
        If Radio_P33_01_Si.Checked Then

            TPanel_P33_01_01.mostrar_des()
            Me.TPanel_P33_01_01.Visible = True

            ' If neither nested radio is checked yet, the handler stops after showing
            ' TPanel_P33_01_01 and leaves panel 34 and the warning unchanged.
            If Radio_P33_01_Si_01_Si.Checked Then

                TPanel_P33_01_01_01.mostrar_des()
                Me.TPanel_P33_01_01_01.Visible = True

                If Radio_P33_01_Si_01_Si_01_Si.Checked Then

                    Me.Control_advertencia_P33_01.Visible = False

                    Poner_Panel(Panel_DB_HS_34, Panel_DB_HS_33)


                Else

                    Me.Control_advertencia_P33_01.Visible = True

                    Quitar_Panel(Panel_DB_HS_34)

                End If


            ElseIf Radio_P33_01_Si_01_No.Checked Then

                ' Delegates to Sub_Radio_P33_01_Si_01_No, whose own guard on Radio_P33_01_Si
                ' passes here because this branch runs only under Si.
                Sub_Radio_P33_01_Si_01_No()

            End If


        End If
    End Sub
    ''' <summary>
    ''' With No on P33_01, the nested question TPanel_P33_01_01_01 is still shown, and
    ''' Radio_P33_01_Si_01_Si_01_Si alone decides panel 34 and the warning.
    ''' </summary>
    Private Sub Radio_P33_01_No_CheckedChanged(ByVal sender As Object, ByVal eventArgs As System.EventArgs) Handles Radio_P33_01_No.CheckedChanged
        If Radio_P33_01_No.Checked Then

            TPanel_P33_01_01.ocultar_des()
            Me.TPanel_P33_01_01.Visible = False

            TPanel_P33_01_01_01.mostrar_des()
            Me.TPanel_P33_01_01_01.Visible = True

            If Radio_P33_01_Si_01_Si_01_Si.Checked Then

                Me.Control_advertencia_P33_01.Visible = False

                Poner_Panel(Panel_DB_HS_34, Panel_DB_HS_33)


            Else

                Me.Control_advertencia_P33_01.Visible = True

                Quitar_Panel(Panel_DB_HS_34)

            End If

        End If
    End Sub

    ''' <summary>
    ''' The guard only requires P33 not to be No, so this also runs while neither P33 radio is
    ''' checked. It acts only when this radio becomes checked; clearing it does nothing here, and
    ''' the nested No radio's handler takes over.
    ''' </summary>
    Private Sub Radio_P33_01_Si_01_Si_CheckedChanged(ByVal sender As Object, ByVal eventArgs As System.EventArgs) Handles Radio_P33_01_Si_01_Si.CheckedChanged
        If Radio_P33_01_No.Checked = False Then

            If Radio_P33_01_Si_01_Si.Checked Then

                TPanel_P33_01_01_01.mostrar_des()
                Me.TPanel_P33_01_01_01.Visible = True

                If Radio_P33_01_Si_01_Si_01_Si.Checked Then

                    Me.Control_advertencia_P33_01.Visible = False

                    Poner_Panel(Panel_DB_HS_34, Panel_DB_HS_33)


                Else

                    Me.Control_advertencia_P33_01.Visible = True

                    Quitar_Panel(Panel_DB_HS_34)

                End If

            End If

        End If
    End Sub
    Private Sub Radio_P33_01_Si_01_No_CheckedChanged(ByVal sender As Object, ByVal eventArgs As System.EventArgs) Handles Radio_P33_01_Si_01_No.CheckedChanged
        Sub_Radio_P33_01_Si_01_No()
    End Sub
    ''' <summary>
    ''' Acts only under P33 Si with Si_01_No checked: hides the nested question and removes panel
    ''' 34, but leaves Control_advertencia_P33_01 as it was last set.
    ''' </summary>
    Private Sub Sub_Radio_P33_01_Si_01_No()
        If Radio_P33_01_Si.Checked Then

            If Radio_P33_01_Si_01_No.Checked Then

                TPanel_P33_01_01_01.ocultar_des()
                Me.TPanel_P33_01_01_01.Visible = False

                Quitar_Panel(Panel_DB_HS_34)


            End If

        End If
    End Sub
    Private Sub Radio_P33_01_Si_01_Si_01_Si_CheckedChanged(ByVal sender As Object, ByVal eventArgs As System.EventArgs) Handles Radio_P33_01_Si_01_Si_01_Si.CheckedChanged
        Sub_Radio_P33_01_Si_01_Si_01_Si()
    End Sub
    ''' <summary>
    ''' Shared by the handler; it only acts when the radio becomes checked, hiding the warning and
    ''' placing 34 with 33 as second argument. The clearing direction is handled by
    ''' Sub_Radio_P33_01_Si_01_Si_01_No.
    ''' </summary>
    Private Sub Sub_Radio_P33_01_Si_01_Si_01_Si()
        ' The deepest answer counts only while its question is in effect: either P33_01 is No, or
        ' P33_01 is Si together with Radio_P33_01_Si_01_Si.
        If Radio_P33_01_No.Checked Or (Radio_P33_01_Si.Checked And Radio_P33_01_Si_01_Si.Checked) Then

            If Radio_P33_01_Si_01_Si_01_Si.Checked Then

                Me.Control_advertencia_P33_01.Visible = False

                Poner_Panel(Panel_DB_HS_34, Panel_DB_HS_33)

            End If

        End If
    End Sub
    Private Sub Radio_P33_01_Si_01_Si_01_No_CheckedChanged(ByVal sender As Object, ByVal eventArgs As System.EventArgs) Handles Radio_P33_01_Si_01_Si_01_No.CheckedChanged
        Sub_Radio_P33_01_Si_01_Si_01_No()
    End Sub
    ''' <summary>
    ''' Example: P33 Si, Si_01_Si and then Si_01_Si_01_No shows the warning and removes 34. With P33
    ''' Si and Si_01_No checked the guard fails and nothing happens here; Sub_Radio_P33_01_Si_01_No
    ''' has already removed 34.
    ''' </summary>
    Private Sub Sub_Radio_P33_01_Si_01_Si_01_No()
        If Radio_P33_01_No.Checked Or (Radio_P33_01_Si.Checked And Radio_P33_01_Si_01_Si.Checked) Then

            If Radio_P33_01_Si_01_Si_01_No.Checked Then

                Me.Control_advertencia_P33_01.Visible = True

                Quitar_Panel(Panel_DB_HS_34)

            End If

        End If
    End Sub


    ''' <summary>
    ''' Same loading steps as the other Cargar_idioma methods, using RTF_P35_01 and
    ''' Control_informacion_P35_01.
    ''' </summary>
    Private Sub Cargar_idioma_Panel_DB_HS_35(ByVal idioma As Idiomas.IdiomasUtilidades.Idiomas)
        Dim Flujo_Entrada As System.IO.Stream = Idiomas.IdiomasUtilidades.get_Stream_Recurso_Incrustado(RTF_P35_01 + Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(idioma))
        Control_informacion_P35_01.Cargar_RTF(Flujo_Entrada, System.Windows.Forms.RichTextBoxStreamType.RichText, "", "", "", controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
    End Sub
    ''' <summary>
    ''' P35 Si shows two sub-panels and changes no panel chain; No hides the same two.
    ''' </summary>
    Private Sub Radio_P35_01_Si_CheckedChanged(ByVal sender As Object, ByVal eventArgs As System.EventArgs) Handles Radio_P35_01_Si.CheckedChanged
        If Radio_P35_01_Si.Checked Then

            TPanel_P35_01_01.mostrar_des()
            Me.TPanel_P35_01_01.Visible = True
            TPanel_P35_01_02.mostrar_des()
            Me.TPanel_P35_01_02.Visible = True

        End If
    End Sub
    Private Sub Radio_P35_01_No_CheckedChanged(ByVal sender As Object, ByVal eventArgs As System.EventArgs) Handles Radio_P35_01_No.CheckedChanged
        If Radio_P35_01_No.Checked Then

            TPanel_P35_01_01.ocultar_des()
            Me.TPanel_P35_01_01.Visible = False
            TPanel_P35_01_02.ocultar_des()
            Me.TPanel_P35_01_02.Visible = False

        End If
    End Sub
    ''' <summary>
    ''' Ckb_P35_01 and Ckb_P35_02 share Control_advertencia_P35_03, shown only while both are clear;
    ''' checking either hides it.
    ''' </summary>
    Private Sub Ckb_P35_01_CheckedChanged(ByVal sender As Object, ByVal eventArgs As System.EventArgs) Handles Ckb_P35_01.CheckedChanged
        If Ckb_P35_01.Checked Then

            Me.Control_advertencia_P35_03.Visible = False

        Else
            If Ckb_P35_02.Checked = False Then
                Me.Control_advertencia_P35_03.Visible = True
            End If

        End If
    End Sub
    Private Sub Ckb_P35_02_CheckedChanged(ByVal sender As Object, ByVal eventArgs As System.EventArgs) Handles Ckb_P35_02.CheckedChanged
        If Ckb_P35_02.Checked Then

            Me.Control_advertencia_P35_03.Visible = False

        Else
            If Ckb_P35_01.Checked = False Then
                Me.Control_advertencia_P35_03.Visible = True
            End If

        End If
    End Sub

    ''' <summary>
    ''' Ckb_P36_01 and Ckb_P36_02 share Control_advertencia_P36_02 under the same both-clear rule,
    ''' and neither box places or removes a panel.
    ''' </summary>
    Private Sub Ckb_P36_01_CheckedChanged(ByVal sender As Object, ByVal eventArgs As System.EventArgs) Handles Ckb_P36_01.CheckedChanged
        If Ckb_P36_01.Checked Then

            Me.Control_advertencia_P36_02.Visible = False

        Else

            If Ckb_P36_02.Checked = False Then
                Me.Control_advertencia_P36_02.Visible = True
            End If

        End If
    End Sub
    Private Sub Ckb_P36_02_CheckedChanged(ByVal sender As Object, ByVal eventArgs As System.EventArgs) Handles Ckb_P36_02.CheckedChanged
        If Ckb_P36_02.Checked Then

            Me.Control_advertencia_P36_02.Visible = False

        Else

            If Ckb_P36_01.Checked = False Then
                Me.Control_advertencia_P36_02.Visible = True
            End If

        End If
    End Sub


    ''' <summary>
    ''' Same loading steps as the other Cargar_idioma methods, using RTF_P38_02 and
    ''' Control_informacion_P38_02.
    ''' </summary>
    Private Sub Cargar_idioma_Panel_DB_HS_38(ByVal idioma As Idiomas.IdiomasUtilidades.Idiomas)
        Dim Flujo_Entrada As System.IO.Stream = Idiomas.IdiomasUtilidades.get_Stream_Recurso_Incrustado(RTF_P38_02 + Idiomas.IdiomasUtilidades.get_extenxion_rtf_del_idioma(idioma))
        Control_informacion_P38_02.Cargar_RTF(Flujo_Entrada, System.Windows.Forms.RichTextBoxStreamType.RichText, "", "", "", controles.Form_Informacion_Rtf.visualizar_rtf.ata_que_se_peche)
    End Sub

End Class
