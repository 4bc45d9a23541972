''' <summary>
''' A ComboBox that paints its own flat look over the native one after every paint message: a white
''' frame, an inner area in the border brush, a gradient drop button and an arrow that turns orange
''' while the list is open. The mouse and focus overrides and the BorderColor setter rebuild the
''' border brush from _BorderColor and call Invalidate, which leads back to the painting in WndProc.
''' Key presses are swallowed, so typing inserts no characters.
''' </summary>
Public Class control_combo_flat
    Inherits System.Windows.Forms.ComboBox

#Region " Fields "

    Private _BorderColor As Color = Color.FromArgb(226, 236, 242)
    ''' <summary>
    ''' Holds the window colour until the first mouse, focus or BorderColor change replaces it with
    ''' _BorderColor.
    ''' </summary>
    Private BorderBrush As Brush = New SolidBrush(SystemColors.Window)
    Private ArrowBrush As Brush = New SolidBrush(SystemColors.ControlText)
    ''' <summary>
    ''' The gradient is defined over a fixed 16-pixel square, not over the button's actual
    ''' rectangle.
    ''' </summary>
    Private DropButtonBrush As New Drawing2D.LinearGradientBrush(New RectangleF(4, 4, 16, 16), Color.White, Color.FromArgb(46, 94, 124), Drawing2D.LinearGradientMode.Vertical)
    Private _ButtonColor As Color = SystemColors.Control


#End Region

#Region " Properites "

    Public Property ButtonColor() As Color
        Get
            Return _ButtonColor
        End Get
        Set(ByVal value As Color)
            _ButtonColor = value
            ' The brush is rebuilt with the same fixed end colours as the field initializer;
            ' _ButtonColor is only stored and returned by Get.
            Me.DropButtonBrush = New Drawing2D.LinearGradientBrush(New RectangleF(4, 4, 16, 16), Color.White, Color.FromArgb(46, 94, 124), Drawing2D.LinearGradientMode.Vertical)
            Me.Invalidate()
        End Set
    End Property

    Public Property BorderColor() As Color
        Get
            Return _BorderColor
        End Get
        Set(ByVal value As Color)
            _BorderColor = value
            BorderBrush = New SolidBrush(_BorderColor)
            Me.Invalidate()
        End Set
    End Property

#End Region

#Region " User Drawing "

    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)
        ' The base paints first, so the drawing below lands on top of the native combo box.
        MyBase.WndProc(m)
        Select Case m.Msg
            ' 15 is the Win32 WM_PAINT message.
            Case 15
                Dim G As Graphics = Me.CreateGraphics
                Dim Pen As New Pen(Color.White, 2)
                Dim ClientRectangler As Rectangle = Me.ClientRectangle
                ' Shrinking by 1 on each side leaves a 1-pixel white frame: a 120x21 client area
                ' gives an inner rectangle at (1, 1) of 118x19.
                ClientRectangler.X += 1
                ClientRectangler.Y += 1
                ClientRectangler.Height -= 2
                ClientRectangler.Width -= 2
                G.FillRectangle(Brushes.White, Me.ClientRectangle)
                G.FillRectangle(BorderBrush, ClientRectangler)




                ' The button hugs the right edge: a 120x21 control gives x 105, y 3 and a 12x15
                ' rectangle.
                Dim ButtonRect As New Rectangle(Me.Width - 15, 3, 12, Me.Height - 6)
                Dim ButtonRectr As Rectangle = ButtonRect
                G.FillRectangle(DropButtonBrush, ButtonRect)
                Using ButtonPen As New Pen(Color.FromArgb(46, 94, 124))
                    G.DrawRectangle(ButtonPen, ButtonRect)
                End Using


                Dim Arrow As New Drawing2D.GraphicsPath
                ' For a 120x21 control the arrow points are (107, 8), (114, 8) and (111, 11.5);
                ' FillPath closes the open figure into a downward triangle.
                Dim point1 As New PointF(Me.Width - 13, (Me.Height - 5) / 2)
                Dim point11 As PointF = point1


                point1 = New PointF(Me.Width - 6, (Me.Height - 5) / 2)
                Dim point2 As PointF = point1

                Dim point3 As New PointF(Me.Width - 9, (Me.Height + 2) / 2)
                Dim point31 As PointF = point3

                Arrow.AddLine(point11, point2)
                Arrow.AddLine(point2, point31)
                G.SmoothingMode = Drawing2D.SmoothingMode.HighQuality

                ' The brush from the previous paint is disposed before its replacement is chosen.
                ArrowBrush.Dispose()
                If Me.DroppedDown Then
                    ArrowBrush = New SolidBrush(Color.Orange)
                Else
                    ArrowBrush = New SolidBrush(SystemColors.HighlightText)
                End If

                G.FillPath(ArrowBrush, Arrow)
                Arrow.Dispose()
                Pen.Dispose()
                G.Dispose()
            Case Else
        End Select
    End Sub

#End Region

#Region " Focus Colors "

    Protected Overrides Sub OnMouseEnter(ByVal e As System.EventArgs)
        MyBase.OnMouseEnter(e)
        BorderBrush = New SolidBrush(_BorderColor)
        Me.Invalidate()
    End Sub
    Protected Overrides Sub OnMouseLeave(ByVal e As System.EventArgs)
        MyBase.OnMouseLeave(e)
        ' While the control has focus, leaving with the mouse keeps the current brush and skips
        ' the repaint.
        If Me.Focused Then
        Else
            BorderBrush = New SolidBrush(_BorderColor)
            Me.Invalidate()
        End If
    End Sub
    Protected Overrides Sub OnLostFocus(ByVal e As System.EventArgs)
        MyBase.OnLostFocus(e)
        BorderBrush = New SolidBrush(_BorderColor)
        Me.Invalidate()
    End Sub
    Protected Overrides Sub OnGotFocus(ByVal e As System.EventArgs)
        MyBase.OnGotFocus(e)
        BorderBrush = New SolidBrush(_BorderColor)
        Me.Invalidate()
    End Sub
    Protected Overrides Sub OnMouseHover(ByVal e As System.EventArgs)
        MyBase.OnMouseHover(e)
        BorderBrush = New SolidBrush(_BorderColor)
        Me.Invalidate()
    End Sub


#End Region

    Private Sub TextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MyBase.KeyPress
        ' Marking every KeyPress as handled blocks character entry into the edit part.
        e.Handled = True
    End Sub

End Class
