''' <summary>
''' Restricts four text boxes to digits, comma, period and Backspace, and makes Enter move focus to
''' the next control.
''' </summary>
Public Class control_estructuras

    Private Sub control_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) _
    Handles Textbox_num3.KeyPress, Textbox_num2.KeyPress, Textbox_num1.KeyPress, Textbox_num4.KeyPress
        If Char.IsDigit(e.KeyChar) = False Then
            If e.KeyChar <> Convert.ToChar(Keys.Back) And e.KeyChar <> "," And e.KeyChar <> "." And e.KeyChar <> Convert.ToChar(Keys.Enter) Then
                e.Handled = True
            Else
                If e.KeyChar = Convert.ToChar(Keys.Enter) Then
                    e.Handled = True
                    ' Moves forward from sender, counting controls without tab stops and nested
                    ' ones, and wraps around after the last.
                    Me.SelectNextControl(sender, True, False, True, True)
                End If
            End If
        End If
    End Sub
End Class
