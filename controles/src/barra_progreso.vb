''' <summary>
''' The progress bar of the update window (formscomunes' Frm_actualizacion): Value runs from 0 to Maximum in
''' steps of Step, and the filled part is painted with a gradient from BarColor1 to BarColor2 over
''' a background shaded from BackColor1 to BackColor2.
''' </summary>
Public Class barra_progreso
    Inherits System.Windows.Forms.UserControl

    Public Enum ColorStyle
        degradado_vertical
    End Enum

    Private _value As Integer = 0
    Private _maximum As Integer = 100
    Private _step As Integer = 10
    Private _backColor1 As Color = Color.White
    Private _backColor2 As Color = Color.White
    Private _barColor1 As Color = Color.White
    Private _barColor2 As Color = Color.Blue
    Private _barColorStyle As ColorStyle = ColorStyle.degradado_vertical

    Public Sub New()
        MyBase.New()
        ' UserPaint with AllPaintingInWmPaint leaves all drawing to OnPaint, double buffering
        ' avoids flicker on each Invalidate, and ResizeRedraw repaints on resize so the filled
        ' width follows the new client width.
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.UserPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
    End Sub

    Public Property Value() As Integer
        Get
            Return _value
        End Get
        Set(ByVal v As Integer)
            ' Value is clamped to 0..Maximum. For example, with Maximum 100, setting 130 stores
            ' 100 and setting -5 stores 0.
            _value = Math.Max(0, Math.Min(v, _maximum))
            Me.Invalidate()
        End Set
    End Property

    Public Property Maximum() As Integer
        Get
            Return _maximum
        End Get
        Set(ByVal v As Integer)
            ' Maximum is kept at least 1, so the division in OnPaint never divides by zero.
            ' Lowering it below Value pulls Value down with it.
            _maximum = Math.Max(1, v)
            If _value > _maximum Then _value = _maximum
            Me.Invalidate()
        End Set
    End Property

    Public Property [Step]() As Integer
        Get
            Return _step
        End Get
        Set(ByVal v As Integer)
            ' Step is not clamped. A negative step makes PerformStep move backwards, and Value's
            ' setter still stops it at 0.
            _step = v
        End Set
    End Property

    Public Property BackColor1() As Color
        Get
            Return _backColor1
        End Get
        Set(ByVal v As Color)
            _backColor1 = v
            Me.Invalidate()
        End Set
    End Property

    Public Property BackColor2() As Color
        Get
            Return _backColor2
        End Get
        Set(ByVal v As Color)
            _backColor2 = v
            Me.Invalidate()
        End Set
    End Property

    Public Property BarColor1() As Color
        Get
            Return _barColor1
        End Get
        Set(ByVal v As Color)
            _barColor1 = v
            Me.Invalidate()
        End Set
    End Property

    Public Property BarColor2() As Color
        Get
            Return _barColor2
        End Get
        Set(ByVal v As Color)
            _barColor2 = v
            Me.Invalidate()
        End Set
    End Property

    Public Property BarColorStyle() As ColorStyle
        Get
            Return _barColorStyle
        End Get
        Set(ByVal v As ColorStyle)
            _barColorStyle = v
            Me.Invalidate()
        End Set
    End Property

    ''' <summary>
    ''' Advances Value by Step, stopping at Maximum.
    ''' </summary>
    Public Sub PerformStep()
        ' Going through the Value setter clamps and repaints. For example, value 95 with step 10
        ' and Maximum 100 gives 100.
        Me.Value = _value + _step
    End Sub

    Protected Overrides Sub OnPaint(ByVal e As System.Windows.Forms.PaintEventArgs)
        Dim area As Rectangle = Me.ClientRectangle
        ' An empty client area draws nothing, since a gradient brush cannot be built over a
        ' zero-sized rectangle.
        If area.Width <= 0 Or area.Height <= 0 Then Exit Sub
        Using fondo As New Drawing2D.LinearGradientBrush(area, _backColor1, _backColor2, Drawing2D.LinearGradientMode.Vertical)
            e.Graphics.FillRectangle(fondo, area)
        End Using
        ' The filled width is proportional to Value. For example, width 200, value 30 and Maximum
        ' 100 gives 200 * 30 / 100 = 60 pixels.
        Dim ancho As Integer = CInt(area.Width * _value / _maximum)
        If ancho > 0 Then
            ' The gradient spans the whole area and runs top to bottom, so the shading does not
            ' change as the bar grows.
            Using barra As New Drawing2D.LinearGradientBrush(area, _barColor1, _barColor2, Drawing2D.LinearGradientMode.Vertical)
                e.Graphics.FillRectangle(barra, New Rectangle(area.X, area.Y, ancho, area.Height))
            End Using
        End If
    End Sub

End Class
