''' <summary>
''' Filters keystrokes in tb_superficie so that only digits, backspace and decimal-separator keys
''' are accepted.
''' </summary>
Public Class control_perdidas
    Public id_array As Integer

    Public Sub New()
        MyBase.New()

        'Llamada necesaria para el Diseñador de Windows Forms.
        InitializeComponent()

    End Sub

    Private Sub control_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tb_superficie.KeyPress
        If Not Char.IsDigit(e.KeyChar) Then
            ' Any other non-digit key is swallowed. Enter is also swallowed, but it moves focus to
            ' the next tab-stop control instead.
            If e.KeyChar <> Convert.ToChar(Keys.Back) And e.KeyChar <> "," And e.KeyChar <> "." And e.KeyChar <> Convert.ToChar(Keys.Enter) Then
                e.Handled = True
            Else
                If e.KeyChar = Convert.ToChar(Keys.Enter) Then
                    e.Handled = True
                    Me.SelectNextControl(sender, True, False, True, True)
                End If
            End If
        End If
    End Sub
End Class
