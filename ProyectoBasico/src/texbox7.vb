''' <summary>
''' Keeps eight text boxes in array_tb, filled by the constructor, so desahibilita can lock them all
''' and edits can be summed. Boxes one to five accept only digits, separators, backspace and Enter,
''' which moves focus on. Edits in boxes two to eight recompute total.
''' </summary>
Public Class texbox7
   ''' <summary>
   ''' Indexes 0 to 7 give eight slots, and the loops below need every slot filled by the
   ''' constructor.
   ''' </summary>
   Public array_tb(7) As TextBox
   Public total As Double = 0
   Public Sub New()
      ' Llamada necesaria para el diseñador.
      InitializeComponent()

      ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
      array_tb(0) = TextBox1
      array_tb(1) = TextBox2
      array_tb(2) = TextBox3
      array_tb(3) = TextBox4
      array_tb(4) = TextBox5
      array_tb(5) = TextBox6
      array_tb(6) = TextBox7
      array_tb(7) = TextBox8
   End Sub

   Private Sub texbox7_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

   End Sub
   Public Sub desahibilita()
      Dim i As Integer
      For i = 0 To (array_tb.Length - 1)
         Dim microcolor As New System.Drawing.Color
         array_tb(i).ForeColor = Color.Black
         array_tb(i).BackColor = Color.LightSteelBlue
         array_tb(i).TextAlign = HorizontalAlignment.Center
         array_tb(i).ReadOnly = True
         array_tb(i).TabStop = False
      Next

   End Sub


   Private Sub TextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress, TextBox2.KeyPress, TextBox3.KeyPress, _
       TextBox4.KeyPress, TextBox5.KeyPress
      If Char.IsDigit(e.KeyChar) = False Then
         ' Any other non-digit key is swallowed, while backspace, comma and period reach the box.
         If e.KeyChar <> Convert.ToChar(Keys.Back) And e.KeyChar <> "," And e.KeyChar <> "." And e.KeyChar <> Convert.ToChar(Keys.Enter) Then
            e.Handled = True
            Exit Sub
         Else
            If e.KeyChar = Convert.ToChar(Keys.Enter) Then
               e.Handled = True
               Me.SelectNextControl(sender, True, False, True, True)
            End If
         End If
      End If

   End Sub

   Private Sub TextBox1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged, TextBox3.TextChanged, TextBox4.TextChanged, TextBox5.TextChanged, TextBox6.TextChanged, _
                TextBox7.TextChanged, TextBox8.TextChanged
      total = 0
      Try
         Dim i As Integer
         ' The loop starts at 1, so TextBox1 never counts toward total.
         For i = 1 To (array_tb.Length - 1)
            Dim cadena As String = array_tb(i).Text
            Dim subtot As Double
            If cadena = "" Then
               subtot = 0
            Else
               ' Periods become commas before the implicit conversion to Double, which follows the
               ' current culture, so "2.5" is read as "2,5".
               cadena = Replace(cadena, ".", ",")
               subtot = cadena
            End If
            total += subtot
         Next
      Catch ex As Exception
         ' After a bad value, total keeps only the boxes summed before it.
         MsgBox("Valor no numérico: " & ex.Message, MsgBoxStyle.Exclamation)
      End Try

   End Sub
End Class
