' Shows or hides form panels in response to paired yes/no radio buttons. Each Si handler calls
' mostrar_des on its panels and makes them visible, and each No handler calls ocultar_des and
' hides them, so panel visibility is the only state the handlers share. The first question governs
' three panels and the second governs one.
Partial Public Class Form_Codigo_Tecnico_DB_HS
    Inherits formulario_resx.form_resx

    Private Sub Radio_P52_01_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P52_01_Si.CheckedChanged
        ' CheckedChanged also fires when a button is unchecked, so acting only on the checked
        ' state leaves all hiding to the paired No handler.
        If Radio_P52_01_Si.Checked Then
            TPanel_P52_01.mostrar_des()
            TPanel_P52_01.Visible = True
            TPanel_P52_02.mostrar_des()
            TPanel_P52_02.Visible = True
            TPanel_P52_03.mostrar_des()
            TPanel_P52_03.Visible = True
        End If
    End Sub

    Private Sub Radio_P52_01_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P52_01_No.CheckedChanged
        ' TPanel_P52_02_01 is not touched here, so it keeps whatever state the second question
        ' last gave it.
        If Radio_P52_01_No.Checked Then
            TPanel_P52_01.ocultar_des()
            TPanel_P52_01.Visible = False
            TPanel_P52_02.ocultar_des()
            TPanel_P52_02.Visible = False
            TPanel_P52_03.ocultar_des()
            TPanel_P52_03.Visible = False
        End If
    End Sub


    Private Sub Radio_P52_01_Si_02_Si_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P52_01_Si_02_Si.CheckedChanged
        ' The first answer is never read here, so this sub-panel is shown even if
        ' Radio_P52_01_No is checked.
        If Radio_P52_01_Si_02_Si.Checked Then
            TPanel_P52_02_01.mostrar_des()
            TPanel_P52_02_01.Visible = True
        End If
    End Sub

    Private Sub Radio_P52_01_Si_02_No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_P52_01_Si_02_No.CheckedChanged
        ' The same checked-only guard keeps the Si and No handlers from both acting on one switch.
        If Radio_P52_01_Si_02_No.Checked Then
            TPanel_P52_02_01.ocultar_des()
            TPanel_P52_02_01.Visible = False
        End If
    End Sub

End Class
