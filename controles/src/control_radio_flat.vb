''' <summary>
''' A flat radio button that draws its own check circle over the base painting and keeps its own
''' copy of the text. It also sets its height to fit that text wrapped to its width. Setting Text
''' measures the wrapped line count, resizes the control and invalidates it. Each paint message then
''' clears the check area and draws the circle, filled with a gradient when checked and white
''' otherwise. Mouse and focus events rebuild BorderBrush from the stored color and repaint. Every
''' checked change raises cambia_check with the control itself. sPanel and sAdvertencia only store
''' names for callers to read.
''' </summary>
Public Class control_radio_flat
    Inherits System.Windows.Forms.RadioButton

    Public Event cambia_check(ByVal sender As control_radio_flat)

    Private _BorderColor As Color = Color.FromArgb(46, 94, 124)
    Private BorderBrush As Brush = New SolidBrush(_BorderColor)
    ''' <summary>
    ''' Text reads and writes this field, going through add_texto_to_control instead of the base
    ''' storage.
    ''' </summary>
    Private _text As String = ""
    Private color_Brush As System.Drawing.Drawing2D.LinearGradientBrush = New System.Drawing.Drawing2D.LinearGradientBrush(New RectangleF(4.0!, 4.0!, 16.0!, 16.0!), Color.White, Color.FromArgb(46, 94, 124), Drawing2D.LinearGradientMode.Horizontal)
    Private _ButtonColor As Color = SystemColors.Control
    Private _nome_panel_asociado As String = ""
    Private _nome_advertencia_asociada As String = ""

    Public Sub New()
        Me.FlatStyle = Windows.Forms.FlatStyle.Flat
    End Sub

    Public Overrides Property Text() As String
        Get
            Return _text
        End Get
        Set(ByVal Value As String)
            ' Nothing becomes an empty string so num_lineas can call Trim on it.
            add_texto_to_control(If(Value, ""))

        End Set
    End Property

    Public Property ButtonColor() As Color
        Get
            Return _ButtonColor
        End Get
        Set(ByVal Value As Color)
            _ButtonColor = Value
            color_Brush = New System.Drawing.Drawing2D.LinearGradientBrush(New RectangleF(4.0!, 4.0!, 16.0!, 16.0!), Color.White, Color.FromArgb(46, 94, 124), Drawing2D.LinearGradientMode.Vertical)
            Me.Invalidate()
        End Set
    End Property

    Public Property BorderColor() As Color
        Get
            Return _BorderColor
        End Get
        Set(ByVal Value As Color)
            _BorderColor = Value
            BorderBrush = New SolidBrush(_BorderColor)
            Me.Invalidate()
        End Set
    End Property
    <System.ComponentModel.Category("Appearance"), _
     System.ComponentModel.DefaultValue(GetType(String), ""), _
     System.ComponentModel.Description("panel asociado ao control que se mostrará ao checkealo.")> _
    Public Property sPanel() As String
        Get
            sPanel = _nome_panel_asociado
        End Get
        Set(ByVal Value As String)
            _nome_panel_asociado = Value
        End Set
    End Property
    <System.ComponentModel.Category("Appearance"), _
     System.ComponentModel.DefaultValue(GetType(String), ""), _
     System.ComponentModel.Description("panel asociado ao control que se mostrará ao checkealo.")> _
    Public Property sAdvertencia() As String
        Get
            sAdvertencia = _nome_advertencia_asociada
        End Get
        Set(ByVal Value As String)
            _nome_advertencia_asociada = Value
        End Set
    End Property
    'Manually paint the control
    Protected Overrides Sub WndProc(ByRef m As Message)
        MyBase.WndProc(m)

        If m.Msg = &HF Then
            Using g As Graphics = Me.CreateGraphics
            Dim bordrect As RectangleF
            Dim fillrect As RectangleF
            Dim outlineColor As Color = Me.ForeColor
            ' The circle box is 10x10 and vertically centred: with a client height of 20 its top
            ' is 20 / 2 - 5 = 5. For MiddleLeft it sits at the left edge and for MiddleRight 12
            ' pixels in from the right edge; any other alignment leaves the base painting
            ' untouched.
            Select Case CheckAlign
                Case ContentAlignment.MiddleLeft
                    bordrect = New RectangleF(Me.ClientRectangle.X, Me.ClientRectangle.Height / 2 - 5, 10, 10)
                Case ContentAlignment.MiddleRight
                    bordrect = New RectangleF(Me.ClientRectangle.Width - 12, Me.ClientRectangle.Height / 2 - 5, 10, 10)
                Case Else
                    Exit Sub
            End Select
            'if control is disabled
            If Not Me.Enabled Then
                fillrect = New RectangleF(0, 0, Me.ClientRectangle.Width, Me.ClientRectangle.Height)
                outlineColor = Color.FromArgb(224, 224, 224)

                Using backFill As New SolidBrush(Me.BackColor)
                    g.FillRectangle(backFill, fillrect)
                End Using
                Using textBrush As New SolidBrush(outlineColor)
                    g.DrawString(_text, Me.Font, textBrush, 12, 2)
                End Using

            Else
                Select Case CheckAlign
                    Case ContentAlignment.MiddleLeft

                        ' When enabled, only a 12-pixel strip on the check side is cleared, so the
                        ' text drawn by the base stays visible while its check glyph is covered.
                        fillrect = New RectangleF(0, 0, 12, Me.ClientRectangle.Height)
                    Case ContentAlignment.MiddleRight
                        fillrect = New RectangleF(Me.ClientRectangle.Width - 12, 0, 12, Me.ClientRectangle.Height)
                    Case Else
                        Exit Sub

                End Select
                Using backFill As New SolidBrush(Me.BackColor)
                    g.FillRectangle(backFill, fillrect)
                End Using

            End If


            Dim BackBrush As SolidBrush
            ' When checked, this refers to the shared BorderBrush; the disposal at the end of the
            ' method runs only when unchecked, in which case the brush was created here.
            If Checked = True Then
                BackBrush = BorderBrush
            Else
                BackBrush = New SolidBrush(Color.White)

            End If
            Dim ButtonBrush2 As Drawing2D.LinearGradientBrush
            If Checked = True Then
                ' Checked draws a diagonal gradient from white to the border color over a 12x12
                ' box starting at x = 2; unchecked goes from white to white, which gives a plain
                ' white circle.
                ButtonBrush2 = New Drawing2D.LinearGradientBrush(New RectangleF(2.0F, Me.ClientRectangle.Height / 2 - 5, 12.0F, 12.0F), Color.White, _BorderColor, Drawing2D.LinearGradientMode.ForwardDiagonal)
            Else
                ButtonBrush2 = New Drawing2D.LinearGradientBrush(New RectangleF(2.0F, Me.ClientRectangle.Height / 2 - 5, 12.0F, 12.0F), Color.White, Color.White, Drawing2D.LinearGradientMode.Vertical)
            End If
            g.SmoothingMode = Drawing2D.SmoothingMode.HighQuality
            g.FillEllipse(ButtonBrush2, bordrect)
            ButtonBrush2.Dispose()
            ' The outline uses ForeColor when enabled and light grey when disabled.
            Using outlinePen As New Pen(outlineColor, 1)
                g.DrawEllipse(outlinePen, bordrect)
            End Using
            If Not Checked Then BackBrush.Dispose()
            End Using

        End If

    End Sub

    Public Sub add_texto_to_control(ByVal texto As String)

        Dim num_lineas As Integer = Me.num_lineas(Me, texto)
        ' Each wrapped line adds one font height plus 4 pixels overall: with a font height of 13
        ' and 2 lines the control becomes 30 pixels tall.
        Me.Height = (Me.Font.Height * num_lineas) + 4
        _text = texto
        Me.TextAlign = ContentAlignment.MiddleLeft
        ' The base draws the new text only when the control is painted again.
        Me.Invalidate()

    End Sub
    ''' <summary>
    ''' Counts lines with greedy word wrap. Words split on single spaces are appended to a buffer
    ''' one at a time, and each time the buffer is wider than the control width minus 15, one line
    ''' is added. The buffer then restarts with the overflowing word and a space. Example: width 115
    ''' leaves 100 pixels; if "aa bb" measures 60 and "aa bb cc" measures 110, the text counts as 2
    ''' lines.
    ''' </summary>
    Public Function num_lineas(ByVal ctrl As System.Windows.Forms.Control, _
                            ByVal texto As String) As Integer
        Dim buf_texto As String
        Dim parts As String()
        Dim lineas As Integer
        Dim i As Integer
        Dim ancho As Integer

        Dim g As System.Drawing.Graphics
        g = ctrl.CreateGraphics
        ancho = ctrl.Width - 15

        ' Runs of spaces give empty parts, and each one only adds a space to the buffer.
        parts = texto.Trim().Split(New Char() {" "c})
        ' Starts at 1, so empty text still reserves one line of height.
        lineas = 1
        For i = 0 To parts.Length - 1
            buf_texto = buf_texto & parts(i)
            If ancho < g.MeasureString(buf_texto, ctrl.Font).Width Then
                'Se credo una nueva linea
                lineas += 1
                buf_texto = "" & parts(i) & " "
            Else
                'Increentamos o buffer con espazos para que non nos perda a separacion das palabras pola dereita
                buf_texto = buf_texto & " "
            End If
        Next
        g.Dispose()
        Return lineas

    End Function

    ''' <summary>
    ''' Each mouse and focus handler rebuilds BorderBrush from the unchanged _BorderColor and
    ''' invalidates, so the visible result is a fresh repaint.
    ''' </summary>
    Protected Overrides Sub OnMouseEnter(ByVal e As System.EventArgs)
        MyBase.OnMouseEnter(e)
        BorderBrush.Dispose()
        BorderBrush = New SolidBrush(_BorderColor)
        Invalidate()
    End Sub

    Protected Overrides Sub OnMouseLeave(ByVal e As System.EventArgs)
        MyBase.OnMouseLeave(e)
        ' While the control has focus, leaving with the mouse keeps the current brush and skips
        ' the repaint.
        If Focused = True Then
        Else
            BorderBrush.Dispose()
            BorderBrush = New SolidBrush(_BorderColor)
            Invalidate()
        End If
    End Sub

    Protected Overrides Sub OnLostFocus(ByVal e As System.EventArgs)
        MyBase.OnLostFocus(e)
        BorderBrush.Dispose()
        BorderBrush = New SolidBrush(_BorderColor)
        Invalidate()
    End Sub

    Protected Overrides Sub OnGotFocus(ByVal e As System.EventArgs)
        MyBase.OnGotFocus(e)
        BorderBrush.Dispose()
        BorderBrush = New SolidBrush(_BorderColor)
        Invalidate()
    End Sub
    Protected Overrides Sub OnMouseHover(ByVal e As EventArgs)
        MyBase.OnMouseHover(e)
        BorderBrush.Dispose()
        BorderBrush = New SolidBrush(_BorderColor)
        Invalidate()
    End Sub

    Private Sub control_radio_flat_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.CheckedChanged
        RaiseEvent cambia_check(Me)

    End Sub

End Class
