''' <summary>
''' Five text boxes are held in array_tb in index order (TextBox1 at 0) so callers can loop over
''' them. desahibilita turns all of them into read-only, centred display cells that are skipped by
''' Tab. One KeyPress handler blocks every character except digits, comma, dot, Backspace and Enter.
''' Enter moves the focus on instead of being typed.
''' </summary>
Public Class Control_textbox5

    Public Sub New()
        MyBase.New()

        'El Diseñador de Windows Forms requiere esta llamada.
        InitializeComponent()

        'Agregar cualquier inicialización después de la llamada a InitializeComponent()
        array_tb(0) = TextBox1
        array_tb(1) = TextBox2
        array_tb(2) = TextBox3
        array_tb(3) = TextBox4
        array_tb(4) = TextBox5
    End Sub

    Public array_tb(4) As System.Windows.Forms.TextBox

    Private Sub Control_textbox5_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Public Sub desahibilita()
        Dim i As Integer
        Dim j As New Color

        For i = 0 To array_tb.Length - 1
            j = Nothing


            array_tb(i).ForeColor = Color.Black
            array_tb(i).BackColor = Color.LightSteelBlue

            array_tb(i).TextAlign = HorizontalAlignment.Center
            array_tb(i).ReadOnly = True
            array_tb(i).TabStop = False

        Next
    End Sub

    Private Sub TextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress, TextBox2.KeyPress, _
        TextBox3.KeyPress, TextBox4.KeyPress, TextBox5.KeyPress
        If Not Char.IsDigit(e.KeyChar) Then
            If Not e.KeyChar = Convert.ToChar(Keys.Back) And Not CStr(e.KeyChar) = "," And Not CStr(e.KeyChar) = "." And Not e.KeyChar = Convert.ToChar(Keys.Enter) Then
                e.Handled = True
            Else
                If e.KeyChar = Convert.ToChar(Keys.Enter) Then
                    e.Handled = True
                    ' tabStopOnly is False, so Enter still reaches boxes whose TabStop was cleared
                    ' by desahibilita. Wrap is True, so after the last control focus returns to
                    ' the first.
                    Me.SelectNextControl(sender, True, False, True, True)
                End If
            End If
        End If
    End Sub

End Class
