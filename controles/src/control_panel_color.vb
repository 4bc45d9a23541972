''' <summary>
''' A panel that paints its own fill and a rectangular border, with colour and thickness set through
''' three properties. Each setter stores the value and invalidates the panel, so the Paint handler
''' redraws with the new settings.
''' </summary>
Public Class control_panel_color
    Inherits System.Windows.Forms.Panel

    Private c_borde As Color = Color.Black
    Private c_fondo As Color = Color.White
    Private i_grosor As Integer = 1


    Public Property color_borde() As Color
        Get
            Return c_borde
        End Get
        Set(ByVal value As Color)
            c_borde = value
            Me.Invalidate()
        End Set
    End Property

    Public Property grosor_borde() As Integer
        Get
            Return i_grosor
        End Get
        Set(ByVal value As Integer)
            i_grosor = value
            Me.Invalidate()
        End Set
    End Property

    Public Property color_fondo() As Color
        Get
            Return c_fondo
        End Get
        Set(ByVal value As Color)
            c_fondo = value
            Me.Invalidate()
        End Set
    End Property


    Private Sub control_panel_color_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        Dim myGraphics As Graphics = e.Graphics
        Using brocha As New SolidBrush(Me.c_fondo)
            myGraphics.FillRectangle(brocha, 0, 0, Me.Width - 1, Me.Height - 1)
        End Using
        Using lapiz As New Pen(Me.c_borde, grosor_borde)
            ' The border is inset by grosor_borde - 1 so a thick pen stays inside the panel; with
            ' grosor_borde 3 on a 728 by 30 panel the rectangle starts at (2,2) and is 725 by 27.
            myGraphics.DrawRectangle(lapiz, Me.grosor_borde - 1, Me.grosor_borde - 1, Me.Width - grosor_borde, Me.Height - grosor_borde)
        End Using

    End Sub
End Class
