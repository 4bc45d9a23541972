' Three controls draw over the normal Windows painting. The group box, label and text box each let
' the base class handle every message in WndProc, and after a WM_PAINT they draw a colored border
' and their text with a Graphics from CreateGraphics. Each keeps its caption in a private _text
' field through an overridden Text property. A changed value raises TextChanged, whose handler
' calls Refresh, so a new WM_PAINT draws the new caption. BorderColor is read at paint time, but
' setting it does not repaint by itself.
Imports System
Imports System.Drawing
Imports System.Windows.Forms

''' <summary>
''' Group box whose border is one rectangle whose top edge runs through the middle of the caption
''' line. The caption sits on a patch of BackColor that hides the border beneath it.
''' </summary>
Public Class Groupb
    Inherits System.Windows.Forms.GroupBox

    ''' <summary>
    ''' Message number of WM_PAINT; the custom drawing runs only after the base class has handled
    ''' this message.
    ''' </summary>
    Private Const WM_PAINT As Integer = 15
    Private _BorderColor As Color = Color.FromArgb(CType(92, Integer), CType(120, Integer), CType(143, Integer))
    Private IamON As Boolean

    Public Property BorderColor() As System.Drawing.Color
        Get
            Return _BorderColor
        End Get
        Set(ByVal Value As System.Drawing.Color)
            _BorderColor = Value
        End Set
    End Property

    '--- we have to override the Text property to assign it to our internal text field
    Private _text As String = ""
    ''' <summary>
    ''' Nothing is stored as an empty string, and an equal value returns before TextChanged is
    ''' raised, so setting the same caption causes no repaint.
    ''' </summary>
    Public Overrides Property Text() As String
        Get
            Return _text
        End Get
        Set(ByVal Value As String)
            ' A new text raises TextChanged, as the base Text does, so the handler below repaints it.
            If _text = If(Value, "") Then Exit Property
            _text = If(Value, "")
            OnTextChanged(EventArgs.Empty)
        End Set
    End Property

    Private Sub Groupb_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.TextChanged
        ' Refresh invalidates and paints at once, so WndProc redraws the caption before the Text
        ' setter returns.
        Me.Refresh()
    End Sub

    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)


        ' The base paints first and everything below is drawn over its result; calling the base
        ' afterwards would cover the custom frame with the standard one.
        MyBase.WndProc(m)
        If m.Msg <> WM_PAINT Then
            Return
        End If

        Dim MyGraph As Graphics
        Dim MyRect, TextRect2 As Rectangle
        Dim FontHeight2, fontWidth2, fontHigh As Integer
        Dim leftmargin As Integer = 8
        MyGraph = CreateGraphics()
        '--- draw our new control
        '
        FontHeight2 = Me.FontHeight

        ' Inset 1 pixel on the left and lowered half a font height so the top line crosses the
        ' caption. For FontHeight 13 in a 200 x 100 client area this gives Y = CInt(6.5) = 6 (CInt
        ' rounds halves to even), width 197 and height CInt(91.5) = 92.
        MyRect = New Rectangle(Me.ClientRectangle.X + 1, CInt(Me.ClientRectangle.Y + (FontHeight2 / 2)), Me.ClientRectangle.Width - 3, CInt(Me.ClientRectangle.Height - (FontHeight2 / 2) - 2))


        ' Whole client area, filled with BackColor first to cover what the base drew.
        TextRect2 = New Rectangle(Me.ClientRectangle.X, Me.ClientRectangle.Y, Me.ClientRectangle.Width, Me.ClientRectangle.Height)


        Dim labelSize As SizeF = MyGraph.MeasureString(Me.Text, Me.Font)
        ' Int floors before adding one, so a measured 14.7 x 52.3 caption gives a 15 x 53 box.
        fontHigh = Int(labelSize.Height) + 1
        fontWidth2 = Int(labelSize.Width) + 1

        ' Placed at x = leftmargin on the top edge, over the stretch of the border's top line that
        ' would cross the text.
        Dim TextRect As New Rectangle(leftmargin, 0, fontWidth2, fontHigh)


        With MyGraph
            .SmoothingMode = Drawing2D.SmoothingMode.HighQuality

            ' The order is background, border, caption patch, then text; painting the patch before
            ' the border would let the line show through the caption.
            .FillRectangle(New SolidBrush(Me.BackColor), TextRect2)

            .DrawRectangle(New Pen(_BorderColor, 1), MyRect)

            ' With an empty caption the border's top line stays unbroken.
            If _text <> "" Then
                .FillRectangle(New SolidBrush(Me.BackColor), TextRect)
                .DrawString(_text, Me.Font, New SolidBrush(Me.ForeColor), leftmargin, 1)
            End If
            ' Releases the Graphics taken from CreateGraphics on every paint.
            .Dispose()
        End With

    End Sub


End Class


''' <summary>
''' Label drawn with a 2-pixel border and its text at x = 4, centered vertically. Nothing fills the
''' background, so what the base painted stays under the border and text.
''' </summary>
Public Class label_borde
    Inherits System.Windows.Forms.Label

    Private Const WM_PAINT As Integer = 15
    Private _BorderColor As Color = Color.FromArgb(CType(92, Integer), CType(120, Integer), CType(143, Integer))


    Public Property BorderColor() As System.Drawing.Color
        Get
            Return _BorderColor
        End Get
        Set(ByVal Value As System.Drawing.Color)
            _BorderColor = Value
        End Set
    End Property

    '--- we have to override the Text property to assign it to our internal text field
    Private _text As String = ""
    Public Overrides Property Text() As String
        Get
            Return _text
        End Get
        Set(ByVal Value As String)
            ' A new text raises TextChanged, as the base Text does, so the handler below repaints it.
            If _text = If(Value, "") Then Exit Property
            _text = If(Value, "")
            OnTextChanged(EventArgs.Empty)
        End Set
    End Property

    Private Sub Groupb_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.TextChanged
        Me.Refresh()
    End Sub

    Sub New()
        MyBase.New()
        MyBase.FlatStyle = FlatStyle.Flat
    End Sub

    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)


        MyBase.WndProc(m)
        Dim MyGraph As Graphics
        Dim MyRect As Rectangle
        Dim fontWidth, fontHigh As Integer
        Dim leftmargin As Integer = 8

        If m.Msg <> WM_PAINT Then
            Return
        End If
        MyGraph = CreateGraphics()

        '--- draw our new control

        Dim FontHeight2 As Integer
        FontHeight2 = Me.FontHeight
        ' Inset 1 pixel; for a 100 x 30 label the path runs from (1, 1) to (98, 28), and the
        ' 2-pixel pen spreads around it.
        MyRect = New Rectangle(Me.ClientRectangle.X + 1, Me.ClientRectangle.Y + 1, Me.ClientRectangle.Width - 3, Me.ClientRectangle.Height - 3)

        Dim TextRect2 As Rectangle

        TextRect2 = New Rectangle(Me.ClientRectangle.X, Me.ClientRectangle.Y, Me.ClientRectangle.Width, Me.ClientRectangle.Height)


        Dim labelSize As SizeF = MyGraph.MeasureString(Me.Text, Me.Font)
        fontHigh = Int(labelSize.Height) + 1
        fontWidth = Int(labelSize.Width) + 1


        With MyGraph
            .SmoothingMode = Drawing2D.SmoothingMode.HighQuality
            .DrawRectangle(New Pen(_BorderColor, 2), MyRect)
            ' Text top is half the client height minus half the measured height, using integer
            ' division; height 30 with fontHigh 15 gives 15 - 7 = 8.
            .DrawString(Me.Text, Me.Font, New SolidBrush(Me.ForeColor), 4, (Me.ClientRectangle.Height \ 2) - (fontHigh \ 2))
            .Dispose()
        End With

    End Sub


End Class


''' <summary>
''' Text box painted like label_borde, except that the whole client area is first filled with
''' BackColor before the border and the text returned by Text are drawn.
''' </summary>
Public Class label_color
    Inherits System.Windows.Forms.TextBox

    Private Const WM_PAINT As Integer = 15
    Private _BorderColor As Color = Color.FromArgb(CType(92, Integer), CType(120, Integer), CType(143, Integer))


    Public Property BorderColor() As System.Drawing.Color
        Get
            Return _BorderColor
        End Get
        Set(ByVal Value As System.Drawing.Color)
            _BorderColor = Value
        End Set
    End Property

    '--- we have to override the Text property to assign it to our internal text field
    Private _text As String = ""
    Public Overrides Property Text() As String
        Get
            Return _text
        End Get
        Set(ByVal Value As String)
            ' A new text raises TextChanged, as the base Text does, so the handler below repaints it.
            If _text = If(Value, "") Then Exit Property
            _text = If(Value, "")
            OnTextChanged(EventArgs.Empty)
        End Set
    End Property

    Private Sub Groupb_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.TextChanged
        Me.Refresh()
    End Sub


    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)


        MyBase.WndProc(m)
        Dim MyGraph As Graphics
        Dim MyRect As Rectangle
        Dim fontWidth, fontHigh As Integer
        Dim leftmargin As Integer = 8

        If m.Msg <> WM_PAINT Then
            Return
        End If
        MyGraph = CreateGraphics()

        '--- draw our new control

        Dim FontHeight2 As Integer
        FontHeight2 = Me.FontHeight
        MyRect = New Rectangle(Me.ClientRectangle.X + 1, Me.ClientRectangle.Y + 1, Me.ClientRectangle.Width - 3, Me.ClientRectangle.Height - 3)

        Dim TextRect2 As Rectangle

        TextRect2 = New Rectangle(Me.ClientRectangle.X, Me.ClientRectangle.Y, Me.ClientRectangle.Width, Me.ClientRectangle.Height)


        Dim labelSize As SizeF = MyGraph.MeasureString(Me.Text, Me.Font)
        fontHigh = Int(labelSize.Height) + 1
        fontWidth = Int(labelSize.Width) + 1


        With MyGraph
            .SmoothingMode = Drawing2D.SmoothingMode.HighQuality
            ' This fill must come before the border and text, or the base's own drawing would show
            ' beneath them.
            .FillRectangle(New SolidBrush(Me.BackColor), TextRect2)
            .DrawRectangle(New Pen(_BorderColor, 2), MyRect)
            .DrawString(Me.Text, Me.Font, New SolidBrush(Me.ForeColor), 4, (Me.ClientRectangle.Height \ 2) - (fontHigh \ 2))
            .Dispose()
        End With

    End Sub


End Class
