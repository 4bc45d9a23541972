' A user control shown as the ellipse inscribed in its bounds, with an optional pulse that
' enlarges it and restores it around its center. OnPaint paints the parent's background under the
' control and draws the filled ellipse through an off-screen bitmap. It then sets Region to the
' same ellipse so only that shape is shown. parpadear computes the enlarged size and shifted
' location and starts or stops a 500 ms timer whose ticks alternate between the two states.
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging


Public Class PanelCircular
    Inherits System.Windows.Forms.UserControl


    Private WithEvents timer_parpadeo As New System.Windows.Forms.Timer

    ''' <summary>
    ''' While False, Timer1_Tick changes nothing.
    ''' </summary>
    Public _parpadeo As Boolean = False
    Private aumento As Single
    Private size_inicial, size_final As Size
    Private localizacion_inicial, localizacion_final As Point

    Public Sub New()
        MyBase.New()
        timer_parpadeo.Interval = 500
    End Sub

    ''' <summary>
    ''' The timer is stopped and disposed only when disposing is True, before the base releases the
    ''' rest.
    ''' </summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            timer_parpadeo.Stop()
            timer_parpadeo.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        Dim color As Brush
        Dim g As Graphics

        Dim path As System.Drawing.Drawing2D.GraphicsPath
        path = rect_path(0, 0, Me.Width, Me.Height, 90)

        ' Eizar transparencia
        If Me.BackgroundImage Is Nothing Then
            ' Parent is dereferenced here, so painting without a BackgroundImage needs the control
            ' to sit in a parent. The image is copied from the source rectangle at Left, Top, the
            ' part the control covers.
            If Not Me.Parent.BackgroundImage Is Nothing Then
                e.Graphics.DrawImage(Me.Parent.BackgroundImage, New Rectangle(0, 0, Me.Width, Me.Height), Me.Left, Me.Top, Me.Width, Me.Height, GraphicsUnit.Pixel)
            Else
                Using fondo As New SolidBrush(Me.Parent.BackColor)
                    e.Graphics.FillRectangle(fondo, New Rectangle(0, 0, Me.Width, Me.Height))
                    e.Graphics.FillPath(fondo, path)
                End Using

            End If
        End If

        Dim imageAttributes As New ImageAttributes()

        Dim bmp As Bitmap
        ' The ellipse is filled into a bitmap the size of the control, and the bitmap is then
        ' copied to the screen.
        bmp = New Bitmap(Me.Width, Me.Height, System.Drawing.Imaging.PixelFormat.Format24bppRgb)
        g = Graphics.FromImage(bmp)
        color = New SolidBrush(Me.BackColor)
        FillRoundRect(g, color, 0, 0, Me.Width, Me.Height, 90)
        e.Graphics.DrawImage(bmp, New Rectangle(0, 0, Me.Width, Me.Height), 0, 0, Me.Width, Me.Height, GraphicsUnit.Pixel, imageAttributes)
        color.Dispose()
        g.Dispose()
        bmp.Dispose()
        imageAttributes.Dispose()
        ' The Region clips the window to the ellipse, so the corners are neither shown nor reached
        ' by the mouse.
        Me.Region = New Region(path)



    End Sub

    ''' <summary>
    ''' Fills the ellipse inscribed in the box x, y, width, height with brush p.
    ''' </summary>
    Public Sub FillRoundRect(ByVal g As Graphics, ByVal p As Brush, ByVal x As Single, ByVal y As Single, ByVal width As Single, ByVal height As Single, ByVal radius As Single)
        Dim path As New GraphicsPath
        path.AddEllipse(x, y, width, height)
        path.CloseFigure()
        g.FillPath(p, path)
        path.Dispose()
    End Sub

    Public Function rect_path(ByVal x As Single, ByVal y As Single, ByVal width As Single, ByVal height As Single, ByVal radius As Single) As System.Drawing.Drawing2D.GraphicsPath

        Dim path As New GraphicsPath
        path.AddEllipse(x, y, width, height)
        path.CloseFigure()
        Return path

    End Function

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timer_parpadeo.Tick
        If _parpadeo Then
            ' At the starting size the panel grows; at any other size it returns to the start, so
            ' successive ticks alternate. It grows only while half its width and height fit left
            ' of and above its location; at X = 20 with width 50, 20 - 25 < 0 and it stays small.
            If (size_inicial.Width = Me.Size.Width And size_inicial.Height = Me.Size.Height) Then
                If (Me.Location.X - Me.Size.Width / 2 >= 0 And Me.Location.Y - Me.Size.Height / 2 >= 0) Then
                    Me.Location = localizacion_final
                    Me.ResizeRedraw = True
                    Me.Size = size_final
                End If
            Else
                Me.Location = localizacion_inicial
                Me.ResizeRedraw = True
                Me.Size = size_inicial
            End If
        End If
    End Sub

    Public Sub parpadear(ByVal aumento As Single, ByVal tam_inicial As Size, ByVal posicion As Point, ByVal parpadear As Boolean)
        _parpadeo = parpadear
        Me.aumento = aumento
        Me.size_inicial = tam_inicial
        ' The size scales by 1 + aumento and the location moves up-left by half the growth,
        ' keeping the center. For example, aumento 0.2 and 50 x 50 at (100, 100) give 60 x 60 at
        ' (95, 95).
        Me.size_final = New Size(tam_inicial.Width + tam_inicial.Width * aumento, tam_inicial.Height + tam_inicial.Height * Me.aumento)
        Me.localizacion_inicial = posicion
        Me.localizacion_final = New Point(posicion.X - Me.size_inicial.Width * Me.aumento / 2, posicion.Y - (Me.size_inicial.Height) * Me.aumento / 2)
        If _parpadeo Then
            timer_parpadeo.Enabled = True
        Else
            ' Stopping keeps whatever size and location the last tick set.
            timer_parpadeo.Enabled = False
        End If

    End Sub

End Class
