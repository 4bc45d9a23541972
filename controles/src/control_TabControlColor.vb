''' <summary>
''' Repaints a tab control in custom colors after the base control has painted. On each paint
''' message it fills the whole control with the border color, then draws each tab header as a filled
''' rectangle with an outline and its page's text. BorderColor and TabColor each keep a matching
''' brush that the paint code reads. Changing either color replaces that brush and invalidates the
''' control, which triggers the repaint.
''' </summary>
Public Class control_TabControlColor

    ''' <summary>
    ''' BorderBrush is built from this starting value, so the brush has to be rebuilt whenever the
    ''' color changes.
    ''' </summary>
    Private _BorderColor As Color = Color.FromArgb(46, 94, 124)
    Private _TabColor As Color = Color.FromArgb(226, 236, 242)
    Private BorderBrush As Brush = New SolidBrush(_BorderColor)
    Private TabBrush As Brush = New SolidBrush(_TabColor)

    Public Sub New(ByVal Container As System.ComponentModel.IContainer)
        MyClass.New()

        'Required for Windows.Forms Class Composition Designer support
        Container.Add(Me)
    End Sub

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows.Forms Form Designer.
        InitializeComponent()

    End Sub

    Public Property BorderColor() As Color
        Get
            Return _BorderColor
        End Get
        Set(ByVal Value As Color)
            _BorderColor = Value
            ' The old brush is disposed before it is replaced so its GDI handle is released;
            ' WndProc reads the current brush on every paint.
            BorderBrush.Dispose()
            BorderBrush = New SolidBrush(_BorderColor)
            Me.Invalidate()
        End Set
    End Property
    Public Property TabColor() As Color
        Get
            Return _TabColor
        End Get
        Set(ByVal Value As Color)
            _TabColor = Value
            TabBrush.Dispose()
            TabBrush = New SolidBrush(_TabColor)
            Me.Invalidate()
        End Set
    End Property
    'Manually paint the control
    Protected Overrides Sub WndProc(ByRef m As Message)
        MyBase.WndProc(m)

        ' &HF is the Windows WM_PAINT message; drawing after MyBase.WndProc lets this fill cover
        ' what the base control just painted.
        If m.Msg = &HF Then

            Dim g As Graphics = Me.CreateGraphics
            Dim SubRect As Rectangle = New Rectangle(0, 0, Me.Width, Me.Height)

            g.FillRectangle(BorderBrush, SubRect)
            Me.BackColor = Me.BorderColor

            For i As Integer = 0 To Me.TabCount - 1
                Dim g2 As Graphics = Me.CreateGraphics
                Dim Rect2 As Object = Me.GetTabRect(i)
                g.FillRectangle(TabBrush, Rect2)
                Using TabPen As New Pen(Color.FromArgb(46, 94, 124))
                    g.DrawRectangle(TabPen, Rect2)
                End Using
                ' The label is always black, placed 2 pixels right of the tab's left edge and 2
                ' pixels below the top of the control.
                g.DrawString(Me.TabPages(i).Text, Me.TabPages(i).Font, Brushes.Black, 2 + Me.GetTabRect(i).Left, 2)
                g2.Dispose()
            Next
            g.Dispose()

        End If

    End Sub

    Private Sub control_TabControlColor_DrawItem(ByVal sender As Object, ByVal e As System.Windows.Forms.DrawItemEventArgs) Handles Me.DrawItem

    End Sub
End Class
