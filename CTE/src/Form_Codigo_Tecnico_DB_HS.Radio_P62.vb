' Shows or hides the follow-up panels of question 62 according to its yes/no radio buttons, and
' adds or removes Panel_DB_HS_63 to match. Every CheckedChanged handler defers to one routine that
' re-reads all the radio states, so the result depends only on the current selection and not on
' which button fired.
Partial Public Class Form_Codigo_Tecnico_DB_HS
    Inherits formulario_resx.form_resx

    ''' <summary>
    ''' Both answers of each pair are handled, because CheckedChanged fires on the button being
    ''' cleared as well as the one being set.
    ''' </summary>
    Private Sub Radio_P62_01_Si_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles Radio_P62_01_Si.CheckedChanged
        Sub_Radio_P62_01_Si()
    End Sub
    Private Sub Radio_P62_01_No_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles Radio_P62_01_No.CheckedChanged
        Sub_Radio_P62_01_Si()
    End Sub
    Private Sub Radio_P62_01_Si_01_Si_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles Radio_P62_01_Si_01_Si.CheckedChanged
        Sub_Radio_P62_01_Si()
    End Sub
    Private Sub Radio_P62_01_Si_01_No_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles Radio_P62_01_Si_01_No.CheckedChanged
        Sub_Radio_P62_01_Si()
    End Sub
    Private Sub Radio_P62_01_Si_02_Si_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles Radio_P62_01_Si_02_Si.CheckedChanged
        Sub_Radio_P62_01_Si()
    End Sub
    Private Sub Radio_P62_01_Si_02_No_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles Radio_P62_01_Si_02_No.CheckedChanged
        Sub_Radio_P62_01_Si()
    End Sub
    ''' <summary>
    ''' Uses nested if-blocks: the top answer gates the two sub-questions, and each sub-answer then
    ''' gates its own detail panel.
    ''' </summary>
    Private Sub Sub_Radio_P62_01_Si()
        If Radio_P62_01_Si.Checked = True Then
            TPanel_P62_01_01.mostrar_des()
            TPanel_P62_01_01.Visible = True
            TPanel_P62_01_02.mostrar_des()
            TPanel_P62_01_02.Visible = True
            ' If neither answer of a sub-pair is checked, its detail panel keeps its previous
            ' state.
            If Radio_P62_01_Si_01_Si.Checked = True Then
                TPanel_P62_01_01_01.mostrar_des()
                TPanel_P62_01_01_01.Visible = True
            ElseIf Radio_P62_01_Si_01_No.Checked = True Then
                TPanel_P62_01_01_01.ocultar_des()
                TPanel_P62_01_01_01.Visible = False
            End If
            If Radio_P62_01_Si_02_Si.Checked = True Then
                TPanel_P62_01_02_01.mostrar_des()
                TPanel_P62_01_02_01.Visible = True
            ElseIf Radio_P62_01_Si_02_No.Checked = True Then
                TPanel_P62_01_02_01.ocultar_des()
                TPanel_P62_01_02_01.Visible = False
            End If
            ' Called on every pass through the "yes" branch, with panel 62 as the second argument.
            Poner_Panel(Panel_DB_HS_63, Panel_DB_HS_62)
        ElseIf Radio_P62_01_No.Checked = True Then
            TPanel_P62_01_01.ocultar_des()
            TPanel_P62_01_01.Visible = False
            TPanel_P62_01_02.ocultar_des()
            TPanel_P62_01_02.Visible = False
            Quitar_Panel(Panel_DB_HS_63)
        End If
    End Sub

End Class
