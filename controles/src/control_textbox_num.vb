''' <summary>
''' Restricts TextBox1 to digits, backspace and a single decimal separator, either '.' or ','.
''' Return is swallowed and moves focus to the next control, wrapping around and including controls
''' without tab stops.
''' </summary>
Public Class control_textbox_num

    Public Sub New()
        MyBase.New()

        'El Diseñador de Windows Forms requiere esta llamada.
        InitializeComponent()

        'Agregue cualquier inicialización después de la llamada a InitializeComponent()

    End Sub

    Private Sub TextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress

        If Char.IsDigit(e.KeyChar) = False Then
            If e.KeyChar <> Convert.ToChar(8) And e.KeyChar <> "," And e.KeyChar <> "." And e.KeyChar <> Convert.ToChar(Keys.Return) Then
                e.Handled = True

            Else
                If e.KeyChar = Convert.ToChar(Keys.Return) Then
                    e.Handled = True
                    SelectNextControl(sender, True, False, True, True)

                End If
                If e.KeyChar = "." Or e.KeyChar = "," Then
                    ' Either separator blocks the other: with "3,5" already typed, a '.' is
                    ' rejected.
                    If TextBox1.Text.IndexOf(".") >= 0 Or TextBox1.Text.IndexOf(",") >= 0 Then
                        e.Handled = True

                    End If
                End If
            End If

        End If

    End Sub

End Class
