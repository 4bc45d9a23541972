' Animates a control in two ways. Timer1 fades it by stepping Opacity, and Timer2 unfolds or folds
' it by stepping its size toward Ancho_fijo and Alto_fijo. The shared flag degradado sets the
' direction for both timers: mostrar and mostrar_des clear it to show the control, and ocultar
' sets it to hide. Each tick stops its timer once the next step would leave the allowed range.
' Timer2 also stops Timer1 and raises cerrado when both dimensions reach their limit. The class
' also offers helpers that build rounded-rectangle paths.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Math
Public Class TransPanel

    Public Sub New(ByVal Container As System.ComponentModel.IContainer)
        MyClass.New()

        'Requerido para dar soporte al Diseñador de componentes de Windows.Forms
        Container.Add(Me)
        ' Double buffering with painting confined to WM_PAINT keeps the frequent Invalidate calls
        ' from the animations from flashing a separate background erase.
        SetStyle(ControlStyles.DoubleBuffer, True)
        SetStyle(ControlStyles.AllPaintingInWmPaint, True)
        SetStyle(ControlStyles.UserPaint, True)
    End Sub

    Public Sub New()
        MyBase.New()

        'El Diseñador de componentes requiere esta llamada.
        InitializeComponent()

        'Agregue cualquier inicialización después de la llamada a InitializeComponent()

    End Sub

    ''' <summary>
    ''' This is the height Timer2_Tick grows toward and clamps at. Its default of 100 matches the
    ''' initial _altura.
    ''' </summary>
    <System.ComponentModel.Category("Appearance"), DescriptionAttribute("Altura do panel totalmente despregado."), DefaultValueAttribute(GetType(Integer), "100")> _
    Public Property Alto_fijo() As Integer
        Get
            Return Me._altura
        End Get
        Set(Value As Integer)
            Me._altura = Value
            Me.Invalidate()
        End Set
    End Property
    <System.ComponentModel.Category("Appearance"), DescriptionAttribute("Anchura do panel totalmente despregado."), DefaultValueAttribute(GetType(Integer), "100")> _
    Public Property Ancho_fijo() As Integer
        Get
            Return Me._anchura
        End Get
        Set(Value As Integer)
            Me._anchura = Value
            Me.Invalidate()
        End Set
    End Property

    ''' <summary>
    ''' The setter does not clamp, but Timer1_Tick only ever assigns values between 0 and 1.
    ''' </summary>
    <System.ComponentModel.Category("Appearance"), DescriptionAttribute("Nivel de Opacidade do panel."), DefaultValueAttribute(GetType(Double), "0.1")> _
    Public Property Opacity() As Double
        Get
            Return Me._opacity
        End Get
        Set(Value As Double)
            Me._opacity = Value
            Me.Invalidate()
        End Set
    End Property
    Protected Overrides Sub OnMove(e As EventArgs)
        ' The base call raises Move first, then the whole panel is repainted at its new position.
        MyBase.OnMove(e)
        Me.Invalidate()
    End Sub

    ''' <summary>
    ''' Traces the top edge, then the arcs and edges clockwise, each arc in a square of side
    ''' 2*radius. With x=0, y=0, width=100 and radius=5, the top line runs from (5,0) to (90,0) and
    ''' the arc starts at (95,0). The path's automatic joining covers the gap between them.
    ''' </summary>
    Public Sub DrawRoundRect(g As Graphics,
                             p As Pen,
                             x As Single,
                             y As Single,
                             width As Single,
                             height As Single,
                             radius As Single)

        Dim r As New Drawing2D.GraphicsPath
        r.AddLine(x + radius, y, x + width - (radius * 2), y)
        r.AddArc(x + width - (radius * 2), y, radius * 2, radius * 2, 270, 90)
        r.AddLine(x + width, y + radius, x + width, y + height - (radius * 2))
        r.AddArc(x + width - (radius * 2), y + height - (radius * 2), radius * 2, radius * 2, 0, 90)
        r.AddLine(x + width - (radius * 2), y + height, x + radius, y + height)
        r.AddArc(x, y + height - (radius * 2), radius * 2, radius * 2, 90, 90)
        r.AddLine(x, y + height - (radius * 2), x, y + radius)
        r.AddArc(x, y, radius * 2, radius * 2, 180, 90)
        r.CloseFigure()
        g.DrawPath(p, r)
        r.Dispose()
    End Sub

    ''' <summary>
    ''' Fills the same outline that DrawRoundRect strokes. The path is temporary and disposed here.
    ''' </summary>
    Public Sub FillRoundRect(g As Graphics,
                             p As Brush,
                             x As Single,
                             y As Single,
                             width As Single,
                             height As Single,
                             radius As Single)

        Dim r As New Drawing2D.GraphicsPath
        r.AddLine(x + radius, y, x + width - (radius * 2), y)
        r.AddArc(x + width - (radius * 2), y, radius * 2, radius * 2, 270, 90)
        r.AddLine(x + width, y + radius, x + width, y + height - (radius * 2))
        r.AddArc(x + width - (radius * 2), y + height - (radius * 2), radius * 2, radius * 2, 0, 90)
        r.AddLine(x + width - (radius * 2), y + height, x + radius, y + height)
        r.AddArc(x, y + height - (radius * 2), radius * 2, radius * 2, 90, 90)
        r.AddLine(x, y + height - (radius * 2), x, y + radius)
        r.AddArc(x, y, radius * 2, radius * 2, 180, 90)
        r.CloseFigure()
        g.FillPath(p, r)
        r.Dispose()
    End Sub
    ''' <summary>
    ''' Returns the same outline without drawing it, so the caller owns the GraphicsPath and must
    ''' dispose it.
    ''' </summary>
    Public Function rect_path(ByVal x As Single, ByVal y As Single, ByVal width As Single, ByVal height As Single, ByVal radius As Single) As System.Drawing.Drawing2D.GraphicsPath
        Dim r As New Drawing2D.GraphicsPath
        r.AddLine(x + radius, y, x + width - (radius * 2), y)
        r.AddArc(x + width - (radius * 2), y, radius * 2, radius * 2, 270, 90)
        r.AddLine(x + width, y + radius, x + width, y + height - (radius * 2))
        r.AddArc(x + width - (radius * 2), y + height - (radius * 2), radius * 2, radius * 2, 0, 90)
        r.AddLine(x + width - (radius * 2), y + height, x + radius, y + height)
        r.AddArc(x, y + height - (radius * 2), radius * 2, radius * 2, 90, 90)
        r.AddLine(x, y + height - (radius * 2), x, y + radius)
        r.AddArc(x, y, radius * 2, radius * 2, 180, 90)
        r.CloseFigure()
        Return r
    End Function
    ''' <summary>
    ''' Starts a fade-in: each Timer1 tick adds 0.02, so going from the initial 0.1 to 1 takes about
    ''' 45 ticks.
    ''' </summary>
    Public Sub mostrar()
        Me.Timer1.Enabled = True
        degradado = False
    End Sub
    ''' <summary>
    ''' Raised from Timer2_Tick when both size limits are reached, after unfolding as well as
    ''' folding.
    ''' </summary>
    Public Event cerrado()
    ''' <summary>
    ''' Fades out at 0.3 per tick and hides every child control at once; Timer1_Tick never shows
    ''' them again.
    ''' </summary>
    Public Sub ocultar()
        ' ocultación con difuminado
        Me.Timer1.Enabled = True
        degradado = True

        Dim des As Control
        For Each des In Me.Controls
            des.Visible = False
        Next
    End Sub
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim valor As Double
        ' Starting from 1, the fade-out goes 0.7, 0.4, about 0.1, and then -0.2 falls outside the
        ' range and stops the timer.
        If degradado = True Then
            valor = Opacity - 0.3
        Else
            valor = Opacity + 0.02
        End If
        ' An out-of-range step is not applied, so Opacity stays at the last value inside [0,1].
        If valor >= 0 And valor <= 1 Then
            Opacity = valor
        Else
            Timer1.Enabled = False
        End If
    End Sub
    Public Sub mostrar_des()
        ' Starts unfolding through Timer2 in the growing direction.
        Me.Timer2.Enabled = True
        degradado = False
    End Sub
    Public Sub ocultar_des()
        ' Collapses at once, without animation, leaving the timers and the flag as they were.
        Me.Width = 0
        Me.Height = 0
    End Sub
    ''' <summary>
    ''' When growing, the width rises by 20 per tick while the height is held at 8, or left as is
    ''' once the next height reaches 35. The height rises by 30 per tick only after the width has
    ''' hit Ancho_fijo. With 100x100 limits from 0x0: width 20, 40 ... 100 at height 8, then height
    ''' 38, 68, 98, and finish. When shrinking, both sides drop by 20 per tick together.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        Dim fin_alto As Boolean = False
        Dim fin_ancho As Boolean = False

        Dim nuevo_alto As Integer
        Dim nuevo_ancho As Integer
        If degradado = True Then
            nuevo_alto = Me.Height - 20
            nuevo_ancho = Me.Width - 20
        Else
            nuevo_alto = Me.Height + 30
            nuevo_ancho = Me.Width + 20
        End If

        If nuevo_ancho >= 0 And nuevo_ancho <= Me.Ancho_fijo Then
            If degradado Then
                Me.Width = nuevo_ancho
                If Me.Height < 35 And degradado = True Then
                    Me.Width = nuevo_ancho
                Else
                    If degradado = False Then
                        Me.Width = nuevo_ancho
                    End If
                End If
            Else
                Me.Width = nuevo_ancho
            End If

        Else
            ' An overshoot clamps to the limit and marks this dimension as finished.
            If nuevo_ancho < 0 Then
                Me.Width = 0
            Else
                Me.Width = Me.Ancho_fijo
            End If
            fin_ancho = True
        End If

        If nuevo_alto >= 0 And nuevo_alto <= Me.Alto_fijo Then
            If degradado Then
                Me.Height = nuevo_alto
            Else
                If nuevo_alto < 35 And fin_ancho = False Then
                    Me.Height = 8
                Else
                    If fin_ancho = True Then
                        Me.Height = nuevo_alto
                    End If
                End If
            End If
        Else
            If nuevo_alto < 0 Then
                Me.Height = 0
            Else
                Me.Height = Me.Alto_fijo
            End If
            fin_alto = True
        End If

        If fin_alto = True And fin_ancho = True Then
            ' A completed unfold ends fully opaque, and a completed fold ends at Opacity 0.
            If degradado = False And nuevo_alto >= Me.Alto_fijo And nuevo_ancho >= Me.Ancho_fijo Then
                Dim des As Control
                For Each des In Me.Controls
                    If des.Visible Then
                        des.Visible = True
                    End If
                Next
                Me.Opacity = 1
            Else
                Me.Opacity = 0
            End If
            ' Stopping both timers also ends any fade that Timer1 was still running.
            Me.Timer1.Enabled = False
            Me.Timer2.Enabled = False
            RaiseEvent cerrado()
        Else
            ' Opacity is 1 throughout the size animation.
            Me.Opacity = 1
        End If
        Me.Invalidate()
    End Sub
    ''' <summary>
    ''' Setting these references neither repaints nor touches the timers.
    ''' </summary>
    Private _dato3 As Windows.Forms.Control
    Private _dato8 As control_combo_flat
    Private _dato9 As Windows.Forms.Control
    Private _dato10 As Windows.Forms.Control
    Private _dato11 As Windows.Forms.Control
    Private _dato11a As Windows.Forms.Control
    Private _dato12 As control_combo_flat
    Property DATO3() As Windows.Forms.Control
        Get
            Return _dato3
        End Get
        Set(ByVal Value As Windows.Forms.Control)
            _dato3 = Value
        End Set
    End Property

    Property DATO8() As control_combo_flat
        Get
            Return _dato8
        End Get
        Set(ByVal Value As control_combo_flat)
            _dato8 = Value
        End Set
    End Property
    Property DATO9() As Windows.Forms.Control
        Get
            Return _dato9
        End Get
        Set(ByVal Value As Windows.Forms.Control)
            _dato9 = Value
        End Set
    End Property
    Property DATO10() As Windows.Forms.Control
        Get
            Return _dato10
        End Get
        Set(ByVal Value As Windows.Forms.Control)
            _dato10 = Value
        End Set
    End Property
    Property DATO11() As Windows.Forms.Control
        Get
            Return _dato11
        End Get
        Set(ByVal Value As Windows.Forms.Control)
            _dato11 = Value
        End Set
    End Property
    Property DATO11a() As Windows.Forms.Control
        Get
            Return _dato11a
        End Get
        Set(ByVal Value As Windows.Forms.Control)
            _dato11a = Value
        End Set
    End Property
    Property DATO12() As control_combo_flat
        Get
            Return _dato12
        End Get
        Set(ByVal Value As control_combo_flat)
            _dato12 = Value
        End Set
    End Property
    ':::::::::::::::::::::::::::::::::
    ': procedimiento que cierra todo :
    ':::::::::::::::::::::::::::::::::
    Public Sub cierra_todo()
        ' Stops both animations and collapses the panel immediately, without raising cerrado or
        ' changing Opacity or degradado.
        Me.Timer1.Enabled = False
        Me.Timer2.Enabled = False
        Me.Width = 0
        Me.Height = 0
        Me.Invalidate()
    End Sub
    ':::::::::::::::::::::::::::::::::
    Private _opacity As Double = 0.1
    ''' <summary>
    ''' Starts True, so enabling Timer2 before any call to mostrar or mostrar_des shrinks the panel.
    ''' </summary>
    Private degradado As Boolean = True
    ''' <summary>
    ''' These initial values match the DefaultValue attributes of Alto_fijo and Ancho_fijo.
    ''' </summary>
    Private _altura As Integer = 100
    Private _anchura As Integer = 100
End Class
