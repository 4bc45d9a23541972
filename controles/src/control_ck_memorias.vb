' Draws an 8x8 square at (8, 8) whose look shows a state of 0, 1 or 2. pinta_cuadrado stores the
' state and draws it at once, and the Paint handler redraws it from the stored state.
Imports System.Drawing.Drawing2D
Public Class control_ck_memorias

    Public opcion_cuadrado As Integer
    Public nombre_archivo As String, menu As String, directorio As String

    ''' <summary>
    ''' Drawing here is always an outline; the filled square for states 1 and 2 appears only on the
    ''' next Paint. Other values are stored but draw nothing.
    ''' </summary>
    Public Sub pinta_cuadrado(ByVal opcion As Integer)
        Dim grafico As Drawing.Graphics

        opcion_cuadrado = opcion
        grafico = Me.CreateGraphics

        Select Case opcion
            Case 0
                grafico.DrawRectangle(Pens.Black, 8, 8, 8, 8)
            Case 1
                grafico.DrawRectangle(Pens.Orange, 8, 8, 8, 8)
            Case 2
                grafico.DrawRectangle(Pens.SeaGreen, 8, 8, 8, 8)
        End Select
        grafico.Dispose()


    End Sub

    Private Sub control_ck_memorias_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        Dim grafico As Drawing.Graphics

        grafico = e.Graphics

        Select Case opcion_cuadrado
            Case 0
                grafico.DrawRectangle(Pens.Black, 8, 8, 8, 8)
            Case 1
                grafico.FillRectangle(Brushes.Orange, 8, 8, 8, 8)
            Case 2
                grafico.FillRectangle(Brushes.SeaGreen, 8, 8, 8, 8)
        End Select

    End Sub
End Class
