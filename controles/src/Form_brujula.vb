''' <summary>
''' The compass the heat-loss windows (Instalaciones' frm_calefaccion_perdidas, frm_calefaccion_perdidas_CTE)
''' open beside a wall's orientation link: eight buttons set round it, from N clockwise to NO.
''' Clicking one keeps its code in opcion and closes the dialog with OK; Escape closes it with
''' Cancel. The caller places it through Left and Top.
''' </summary>
Public Class Form_brujula
    Inherits System.Windows.Forms.Form

    Private Shared ReadOnly orientacions() As String = {"N", "NE", "E", "SE", "S", "SO", "O", "NO"}

    ''' <summary>
    ''' The orientation chosen: N, NE, E, SE, S, SO, O or NO.
    ''' </summary>
    Public opcion As String = ""

    Public Sub New()
        MyBase.New()
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.StartPosition = FormStartPosition.Manual
        Me.ShowInTaskbar = False
        Me.ClientSize = New Size(132, 132)
        Dim cancelar As New Button With {.DialogResult = DialogResult.Cancel, .Size = New Size(0, 0)}
        Me.Controls.Add(cancelar)
        Me.CancelButton = cancelar
        For i As Integer = 0 To orientacions.Length - 1
            ' Button i sits at 45 i degrees clockwise from north, 48 pixels from the centre.
            Dim angulo As Double = i * Math.PI / 4
            Dim boton As New Button With {.Text = orientacions(i), .Size = New Size(36, 24), .FlatStyle = FlatStyle.Flat}
            boton.Location = New Point(CInt(66 + 48 * Math.Sin(angulo) - 18), CInt(66 - 48 * Math.Cos(angulo) - 12))
            AddHandler boton.Click, AddressOf orientacion_Click
            Me.Controls.Add(boton)
        Next
    End Sub

    Private Sub orientacion_Click(ByVal sender As Object, ByVal e As EventArgs)
        opcion = CType(sender, Button).Text
        Me.DialogResult = DialogResult.OK
    End Sub

End Class
