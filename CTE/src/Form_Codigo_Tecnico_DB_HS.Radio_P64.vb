' Shows or hides the question-64 follow-up panels from six radio buttons. Every CheckedChanged
' handler calls one shared routine, which re-reads all the radio states, so the result never
' depends on which button fired. A yes on the top question shows two follow-up panels and calls
' Poner_Panel with panels 65 and 64. Each follow-up's own yes/no then shows or hides its nested
' panel. A no hides both follow-ups and removes panel 65.
Partial Public Class Form_Codigo_Tecnico_DB_HS
    Inherits formulario_resx.form_resx

#Region " SubPanel preguntas DB_HS_64 "
    ''' <summary>
    ''' One click fires CheckedChanged on both the newly checked and the unchecked radio, so the
    ''' shared routine may run twice; this is harmless because it only reads current state.
    ''' </summary>
    Private Sub Radio_P64_01_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P64_01_Si.CheckedChanged
        Sub_Radio_P64_01_Si()
    End Sub
    Private Sub Radio_P64_01_No_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P64_01_No.CheckedChanged
        Sub_Radio_P64_01_Si()
    End Sub

    Private Sub Radio_P64_01_Si_01_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P64_01_Si_01_Si.CheckedChanged
        Sub_Radio_P64_01_Si()
    End Sub
    Private Sub Radio_P64_01_Si_01_No_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P64_01_Si_01_No.CheckedChanged
        Sub_Radio_P64_01_Si()
    End Sub

    Private Sub Radio_P64_01_Si_02_Si_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P64_01_Si_02_Si.CheckedChanged
        Sub_Radio_P64_01_Si()
    End Sub
    Private Sub Radio_P64_01_Si_02_No_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_P64_01_Si_02_No.CheckedChanged
        Sub_Radio_P64_01_Si()
    End Sub
    Private Sub Sub_Radio_P64_01_Si()

        ' If neither top radio is checked, nothing is changed.
        If Radio_P64_01_Si.Checked Then

            TPanel_P64_01_01.mostrar_des()
            TPanel_P64_01_01.Visible = True
            TPanel_P64_01_02.mostrar_des()
            TPanel_P64_01_02.Visible = True
            Poner_Panel(Panel_DB_HS_65, Panel_DB_HS_64)

            ' The nested panels are only updated under a top-level yes.
            If Radio_P64_01_Si_01_Si.Checked Then

                TPanel_P64_01_01_01.mostrar_des()
                TPanel_P64_01_01_01.Visible = True

            ElseIf Radio_P64_01_Si_01_No.Checked Then
                TPanel_P64_01_01_01.ocultar_des()
                TPanel_P64_01_01_01.Visible = False
            End If

            If Radio_P64_01_Si_02_Si.Checked Then
                TPanel_P64_01_02_01.mostrar_des()
                TPanel_P64_01_02_01.Visible = True

            ElseIf Radio_P64_01_Si_02_No.Checked Then
                TPanel_P64_01_02_01.ocultar_des()
                TPanel_P64_01_02_01.Visible = False
            End If

        ElseIf Radio_P64_01_No.Checked Then

            ' This branch leaves the nested panels' settings untouched, but their parent panels
            ' are hidden.
            TPanel_P64_01_01.ocultar_des()
            TPanel_P64_01_01.Visible = False
            TPanel_P64_01_02.ocultar_des()
            TPanel_P64_01_02.Visible = False
            Quitar_Panel(Panel_DB_HS_65)
        End If

    End Sub

#End Region

End Class
