' Replaces a standard button's look with a flat coloured box: after the base control handles each
' WM_PAINT message, WndProc draws over it through pintar_boton with one of three colour sets
' (hovered, normal or disabled). Mouse enter and leave set IamON and invalidate, which leads to a
' new paint with the matching set. Enabled is kept in a private flag that shadows the base
' property, so the base button stays enabled and OnClick and the mouse handlers check that flag
' themselves.
Imports System.Drawing.Drawing2D
Public Class boton_color
    Inherits System.Windows.Forms.Button


#Region "Propiedades"
    Private _ActiveBorderColor As Color = Color.FromArgb(92, 120, 143)
    Private _ActiveBackColor As Color = Color.LightGray
    Private _ActiveFontColor As Color = Color.FromArgb(92, 120, 143)
    Private _InactiveBorderColor As Color = Color.FromArgb(92, 120, 143)
    Private _InactiveBackColor As Color = Color.White
    Private _InactiveFontColor As Color = Color.FromArgb(92, 120, 143)
    Private _DesenabledBorderColor As Color = Color.LightGray
    Private _DesenabledBackColor As Color = Color.White
    Private _DesenabledFontColor As Color = Color.LightGray
    ''' <summary>
    ''' Windows message number for a paint request, compared against in WndProc.
    ''' </summary>
    Private Const WM_PAINT As Integer = &HF
    ' Cuando el raton está sobre el boton
    Private IamON As Boolean
    ''' <summary>
    ''' BorderColor, BackColor and ForeColor hold the colours of the last painted state; while
    ''' enabled, WndProc overwrites them from the active or inactive set on each paint, so setting
    ''' them directly lasts only until the next paint.
    ''' </summary>
    Private _BorderColor As Color = Color.FromArgb(92, 120, 143)
    Private _BackColor As Color = Color.White
    ''' <summary>
    ''' Shadowing flag read by Enabled, WndProc, OnClick and the mouse handlers in place of the base
    ''' Enabled.
    ''' </summary>
    Private _enabled As Boolean = True
    Private _cursorEnabled As Cursor = Cursors.Hand
    Private _cursorDesenabled As Cursor = Cursors.Default
    Private _text As String = ""

#Region "Constructor"
    ''' <summary>
    ''' Starts with the hand cursor, matching _cursorEnabled for the initial enabled state.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        Cursor = Cursors.Hand
        Me.FlatStyle = FlatStyle.Standard
    End Sub
#End Region

#Region "Pintar color de borde"
    Public Property BorderColor() As Color
        Get
            Return _BorderColor
        End Get
        Set(ByVal value As Color)
            _BorderColor = value
        End Set
    End Property
#End Region

#Region "Reescritos"

    ' BackColor is the fill color of the button
    Public Overrides Property BackColor() As Color
        Get
            Return _BackColor
        End Get
        Set(ByVal value As Color)
            ' The value is only stored in the private field; the base setter is not called.
            _BackColor = value
        End Set
    End Property

    Public Overrides Property Text() As String
        Get
            Return _text
        End Get
        Set(ByVal value As String)
            ' Nothing becomes an empty string, so MeasureString and DrawString always get a
            ' string; the value is kept here and not passed to the base setter.
            _text = If(value, "")
        End Set
    End Property

#End Region

#Region "Propiedades"

#Region "Botón verde"

    Public Property ActiveBorderColor() As Color
        Get
            Return _ActiveBorderColor
        End Get
        Set(ByVal value As Color)
            _ActiveBorderColor = value
        End Set
    End Property

    Public Property ActiveBackColor() As Color
        Get
            Return _ActiveBackColor
        End Get
        Set(ByVal value As Color)

            _ActiveBackColor = value
        End Set
    End Property

    Public Property ActiveFontColor() As Color
        Get
            Return _ActiveFontColor
        End Get
        Set(ByVal value As Color)

            _ActiveFontColor = value
        End Set
    End Property

#End Region

#Region "boton azul"

    Public Property InactiveBorderColor() As Color
        Get
            Return _InactiveBorderColor
        End Get
        Set(ByVal value As Color)
            _InactiveBorderColor = value
        End Set
    End Property

    Public Property InactiveBackColor() As Color
        Get
            Return _InactiveBackColor
        End Get
        Set(ByVal value As Color)
            _InactiveBackColor = value
        End Set
    End Property

    Public Property InactiveFontColor() As Color
        Get
            Return _InactiveFontColor
        End Get
        Set(ByVal value As Color)
            _InactiveFontColor = value
        End Set
    End Property

#End Region


#Region "boton estado desenabled"

    Public Property DesenabledBorderColor() As Color
        Get
            Return _DesenabledBorderColor
        End Get
        Set(ByVal value As Color)
            _DesenabledBorderColor = value
        End Set
    End Property

    Public Property DesanebledBackColor() As Color
        Get
            Return _DesenabledBackColor
        End Get
        Set(ByVal value As Color)
            _DesenabledBackColor = value
        End Set
    End Property

    Public Property DesanebledFontColor() As Color
        Get
            Return _DesenabledFontColor
        End Get
        Set(ByVal value As Color)
            _DesenabledFontColor = value

        End Set
    End Property

#End Region

    ''' <summary>
    ''' Overloads hides the base Enabled, so setting this leaves the base button enabled. The setter
    ''' applies the matching cursor and colour set and paints at once; re-enabling shows the normal
    ''' set, and the next paint then chooses by IamON.
    ''' </summary>
    Public Overloads Property Enabled() As Boolean

        Get
            Return Me._enabled
        End Get

        Set(ByVal value As Boolean)

            Me._enabled = value

            If Me._enabled = False Then

                Me.Cursor = Me._cursorDesenabled
                Me.BorderColor = Me._DesenabledBorderColor
                Me.BackColor = Me._DesenabledBackColor
                Me.ForeColor = Me._DesenabledFontColor
                Me.pintar_boton(Me.BorderColor, Me.BackColor, Me.ForeColor)
            Else

                Me.Cursor = Me._cursorEnabled
                Me.BorderColor = Me._InactiveBorderColor
                Me.BackColor = Me._InactiveBackColor
                Me.ForeColor = Me._InactiveFontColor
                Me.pintar_boton(Me.BorderColor, Me.BackColor, Me.ForeColor)
            End If
        End Set

    End Property

    Public Property CursorEnabled() As Cursor
        Get
            Return Me._cursorEnabled
        End Get
        Set(ByVal value As Cursor)
            Me._cursorEnabled = value
        End Set
    End Property

    Public Property CursorDesenabled() As Cursor
        Get
            Return Me._cursorDesenabled
        End Get
        Set(ByVal value As Cursor)
            Me._cursorDesenabled = value
        End Set
    End Property
#End Region

#End Region

#Region "Procedimientos"

#Region "Pintar botón"
    ''' <summary>
    ''' Paints straight onto a Graphics from CreateGraphics, so it draws when called rather than
    ''' inside a paint event: it fills the whole client area with back_color, draws a 2-pixel border
    ''' on a rectangle inset by 1 pixel, and places the text at the bottom-right corner.
    ''' </summary>
    Private Sub pintar_boton(ByVal border_color As Color, ByVal back_color As Color, ByVal font_color As Color)
        Dim Rectangulo_marco As Rectangle
        Dim altura_de_letra As Integer
        Dim ancho_de_letra As Integer
        Dim borde As Integer

        borde = 8 'Dejamos pasar 8 pixeles = 4 por la izquierda y 4 por la derecha

        Dim myPath As Drawing2D.GraphicsPath
        myPath = New Drawing2D.GraphicsPath


        Dim g As Graphics
        g = Me.CreateGraphics()
        Dim Rectangulo_boton As Rectangle
        'El rectangulo es 1 pixel mas estrecho para permitir que se vea el borde
        Rectangulo_marco = New Rectangle(Me.ClientRectangle.X + 1, Me.ClientRectangle.Y + 1, Me.ClientRectangle.Width - 3, Me.ClientRectangle.Height - 3)
        Rectangulo_boton = New Rectangle(Me.ClientRectangle.X, Me.ClientRectangle.Y, Me.ClientRectangle.Width, Me.ClientRectangle.Height)

        Dim n_caracteres As Integer
        n_caracteres = Me.FontHeight
        Dim TamanoCadena As SizeF

        TamanoCadena = g.MeasureString(Me.Text, Me.Font) 'clase de Framework.
        ' The measured size is cut to a whole number and raised by one pixel. Example: a width of
        ' 40.3 gives 41, so in a 100-pixel-wide button the text starts at x = 98 - 41 = 57.
        altura_de_letra = Int(TamanoCadena.Height) + 1 'Obtenemos la altura
        ancho_de_letra = Int(TamanoCadena.Width) + 1 'Obtenemos el ancho

        With g
            .SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
            .FillRectangle(New SolidBrush(back_color), Rectangulo_boton)
            .DrawRectangle(New Pen(border_color, 2), Rectangulo_marco)
            'el rectangulo del marco es 1 pixel de anchura mas pequeño para permitir que se vea el marco.
            .DrawString(Text, Me.Font, New SolidBrush(font_color), ((Me.ClientRectangle.Width - 2) - ancho_de_letra), ((Me.ClientRectangle.Height - 2) - altura_de_letra))
        End With
        g.Dispose()
        g = Nothing
    End Sub
#End Region

#End Region

#Region "Eventos"
    Protected Overrides Sub WndProc(ByRef m As Message)

        MyBase.WndProc(m)

        ' Because this runs after MyBase.WndProc, the custom drawing covers whatever the base
        ' button just painted.
        If (m.Msg = WM_PAINT) Then
            'Estrategia para el button1
            If _enabled = True Then
                If (IamON = True) Then
                    Me.BorderColor = Me._ActiveBorderColor
                    Me.BackColor = Me._ActiveBackColor
                    Me.ForeColor = Me._ActiveFontColor
                Else
                    Me.BorderColor = Me._InactiveBorderColor
                    Me.BackColor = Me._InactiveBackColor
                    Me.ForeColor = Me._InactiveFontColor
                End If
                Me.pintar_boton(Me.BorderColor, Me.BackColor, Me.ForeColor)
            Else
                ' The disabled set is passed straight in, leaving BorderColor, BackColor and
                ' ForeColor as they were.
                Me.pintar_boton(Me._DesenabledBorderColor, Me._DesenabledBackColor, Me._DesenabledFontColor)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Repaints whenever the base control raises TextChanged.
    ''' </summary>
    Private Sub boton_color_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.TextChanged

        Me.Refresh()

    End Sub

    Protected Overrides Sub OnClick(ByVal e As System.EventArgs)
        ' While the flag is off, the Click event is not raised and nothing is repainted.
        If _enabled = True Then
            MyBase.OnClick(e)
            MyBase.Refresh()
            Me.Invalidate()
        End If
    End Sub

    Protected Overrides Sub OnMouseEnter(ByVal e As System.EventArgs)
        ' Hover is tracked only while enabled; Invalidate leads to the WM_PAINT that switches to
        ' the active set.
        If _enabled = True Then
            MyBase.OnMouseEnter(e)
            IamON = True
            Me.Invalidate()
        End If
    End Sub

    Protected Overrides Sub OnMouseLeave(ByVal e As System.EventArgs)
        ' Clearing IamON and invalidating returns to the normal set; while disabled the flag is
        ' left as it was.
        If _enabled = True Then
            MyBase.OnMouseLeave(e)
            IamON = False
            Me.Invalidate()
        End If
    End Sub
#End Region


End Class
