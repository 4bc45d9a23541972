''' <summary>
''' Draws a step progress bar inside a rounded, bordered panel: first a background and border shaped
''' by GetRoundedRectPath, then one coloured segment for each step up to the current position, with
''' colours blended channel by channel from the first-step colour to the last-step colour. Every
''' property setter stores its value and calls Refresh, and a resize does the same, so OnPaint works
''' out segment widths and the control's clipping Region from the current size each time.
''' PasosTotales and PosicionActual check each other, so the position stays between 1 and the total:
''' to shrink, lower the position first; to grow, raise the total first.
''' </summary>
Public Class BarraProgreso

#Region "Varios"

#Region "Variables"
    Private _corFondo As Color = Color.White
    Private _corBorde As Color = Color.Black
    Private _anchoBorde As Byte = 1
    Private _radioBorde As Byte = 4
    ''' <summary>
    ''' Step count and current position are held as Byte, so both stay within 1 to 255, and the
    ''' setters keep 1 &lt;= position &lt;= total.
    ''' </summary>
    Private _pasos_totales As Byte = 1
    Private _posicion_actual As Byte = 1
    Private _cor_primer_paso As Color = Color.Blue
    Private _cor_ultimo_paso As Color = Color.DarkBlue
#End Region

#Region "Propiedades"
    Public Property ColorDeFondo() As Color
        Get
            Return _corFondo
        End Get
        Set(ByVal value As Color)
            _corFondo = value
            Me.Refresh()
        End Set
    End Property

    Public Property ColorDelBorde() As Color
        Get
            Return _corBorde
        End Get
        Set(ByVal value As Color)
            _corBorde = value
            Me.Refresh()
        End Set
    End Property

    Public Property AnchoDelBorde() As Byte
        Get
            Return _anchoBorde
        End Get
        Set(ByVal value As Byte)
            ' Zero is ignored, so the border pen never has zero width and the old value stays.
            If value > 0 Then
                _anchoBorde = value
                Me.Refresh()
            End If
        End Set
    End Property

    Public Property RadioDeLaEsquina() As Byte
        Get
            Return _radioBorde
        End Get
        Set(ByVal value As Byte)
            ' Zero is rejected and the previous radius kept; GetRoundedRectPath turns this radius
            ' into arcs of twice its size.
            If value > 0 Then
                _radioBorde = value
                Me.Refresh()
            End If
        End Set
    End Property

    Public Property PasosTotales() As Integer
        Get
            Return _pasos_totales
        End Get
        Set(ByVal value As Integer)
            ' A value is accepted only if it is 1 to 255 and not below the current position;
            ' anything else is dropped silently with no repaint. Example: with position 4, setting
            ' 3 leaves the total unchanged, so PosicionActual must be lowered first.
            If value > 0 And value <= Byte.MaxValue And _posicion_actual <= value Then
                _pasos_totales = value
                Me.Refresh()
            End If
        End Set
    End Property

    Public Property PosicionActual() As Integer
        Get
            Return _posicion_actual
        End Get
        Set(ByVal value As Integer)
            ' Accepted only from 1 up to the current total; an out-of-range value is ignored, so
            ' PasosTotales must be raised before the position can go past it.
            If value > 0 And value <= _pasos_totales Then
                _posicion_actual = value
                Me.Refresh()
            End If
        End Set
    End Property

    Public Property ColorPrimerPaso() As Color
        Get
            Return _cor_primer_paso
        End Get
        Set(ByVal value As Color)
            _cor_primer_paso = value
            Me.Refresh()
        End Set
    End Property

    Public Property ColorUltimoPaso() As Color
        Get
            Return _cor_ultimo_paso
        End Get
        Set(ByVal value As Color)
            _cor_ultimo_paso = value
            Me.Refresh()
        End Set
    End Property
#End Region

#Region "Constructores"
    Public Sub New()

        ' Llamada necesaria al diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().

    End Sub
#End Region

#End Region

#Region "Pintar o repintar"

    Protected Overrides Sub OnPaint(ByVal e As System.Windows.Forms.PaintEventArgs)
        Dim g As Graphics = e.Graphics

        Dim rectBorde As Rectangle
        Dim rectFondo As Rectangle

        ' The border rectangle is one pixel smaller than the control so the pen's right and bottom
        ' edges stay inside the client area; the full-size rectangle is used below for the
        ' clipping Region.
        rectBorde = New Rectangle(0, 0, Me.Width - 1, Me.Height - 1)
        rectFondo = New Rectangle(0, 0, Me.Width, Me.Height)

        Dim brushFondo As Brush = New SolidBrush(_corFondo)
        Dim penBorde As Pen = New Pen(Me._corBorde, _anchoBorde)
        Dim myPath As Drawing2D.GraphicsPath = Me.GetRoundedRectPath(rectBorde, _radioBorde, True, True, True, True)

        g.FillPath(brushFondo, myPath)
        g.DrawPath(penBorde, myPath)
        brushFondo.Dispose()
        penBorde.Dispose()
        myPath.Dispose()

        ' Clipping the control to the rounded path hides the square corners outside it; it is
        ' rebuilt on every paint, so it follows the current size.
        myPath = Me.GetRoundedRectPath(rectFondo, _radioBorde, True, True, True, True)
        Me.Region = New Region(myPath)
        myPath.Dispose()

        'VARIABLES QUE SON USADAS PARA LA PROGRESION
        Dim x0 As Integer = 2 'Margen x0
        Dim y0 As Integer = 2 'Margen y0
        ' Segments start 2 pixels in from the left and top; w1 is the width shared among all steps
        ' and h the segment height, which leaves 2 pixels below. Example: a 103 x 20 control gives
        ' w1 = 100 and h = 16.
        Dim w1 As Integer = Me.Width - 3 'Ancho final
        Dim h As Integer = Me.Height - 4 'Alto final

        ' The setters keep the position at or below the total, so this test holds for any values
        ' they accepted.
        If (_posicion_actual <= _pasos_totales) Then
            ' With a single step, one segment fills the whole inner area with all four corners
            ' rounded, and painting ends here.
            If (_pasos_totales = 1) Then
                ' If the inner area is 2 pixels or less in either direction, only the background
                ' and border are shown.
                If w1 > 2 And h > 2 Then
                    'Fijar tamaño total
                    Dim ancho As Integer
                    ancho = w1

                    If (ancho > 0) Then
                        'Pintar tramo
                        rectBorde = New Rectangle(x0, y0, ancho, h)
                        brushFondo = New SolidBrush(_cor_primer_paso)
                        myPath = Me.GetRoundedRectPath(rectBorde, 4, True, True, True, True)
                        g.FillPath(brushFondo, myPath)
                        brushFondo.Dispose()
                        myPath.Dispose()
                    Else
                        Me.Refresh()
                    End If
                Else
                    ' Too small for any step: only the background is shown.
                End If
                Return
            End If
            ' From two steps up the width is split into equal segments with 2-pixel gaps between
            ' them; with exactly two steps only the first segment exists, plus the last one when
            ' the bar is full.
            If (_pasos_totales > 1) Then
                If w1 > 2 And h > 2 Then
                    ' Each step gets an equal share of w1 minus a 2-pixel gap, rounded down, and
                    ' resto holds the pixels left over. Example: w1 = 100 and 3 steps give 100/3 -
                    ' 2 = 31.33, so paso_inc = 31 and resto = 100 - 33*3 = 1.
                    Dim paso_inc As Integer = Int(Math.Floor((w1 / _pasos_totales) - 2)) 'Fijamos el tamaño de un incremento
                    Dim resto As Integer = w1 - ((paso_inc + 2) * PasosTotales) 'Calculamos el resto
                    Dim pixelpercent As Integer = 1
                    ' If the share is not positive, for example w1 = 10 with 5 steps gives 0, no
                    ' segment is drawn.
                    If (paso_inc > 0) Then
                        'Pintar el primer paso
                        If (resto > 0) Then
                            pixelpercent = 1
                            resto -= 1 'Restamos 1 al resto
                        Else
                            pixelpercent = 0
                        End If

                        ' The first step is always painted, since the position is at least 1, and
                        ' only its left corners (top-left and bottom-left) are rounded.
                        rectBorde = New Rectangle(x0, y0, (paso_inc + pixelpercent), h)
                        brushFondo = New SolidBrush(_cor_primer_paso)
                        myPath = Me.GetRoundedRectPath(rectBorde, 4, True, False, False, True)
                        g.FillPath(brushFondo, myPath)
                        brushFondo.Dispose()

                        'Pintar segun los apsos totales
                        If (_pasos_totales > 2) Then
                            'Calculamos los incrementos R G B
                            Dim Ro As Double = 0
                            Dim Rf As Double = 0
                            Dim Go As Double = 0
                            Dim Gf As Double = 0
                            Dim Bo As Double = 0
                            Dim Bf As Double = 0
                            Dim Ro_inc As Double = 0
                            Dim Go_inc As Double = 0
                            Dim Bo_inc As Double = 0
                            Dim Ro_acum As Double = 0
                            Dim Go_acum As Double = 0
                            Dim Bo_acum As Double = 0
                            Dim Ro_act As Double = 0
                            Dim Go_act As Double = 0
                            Dim Bo_act As Double = 0
                            Dim vuelta As Int16 = _posicion_actual
                            Ro = _cor_primer_paso.R
                            Rf = _cor_ultimo_paso.R
                            ' Each channel moves in a straight line from the first colour to the
                            ' last over pasos - 1 intervals. Example: Blue (0,0,255) to DarkBlue
                            ' (0,0,139) over 3 steps gives a blue increment of -58, so step 2 is
                            ' (0,0,197).
                            Ro_inc = (Rf - Ro) / (_pasos_totales - 1)
                            Go = _cor_primer_paso.G
                            Gf = _cor_ultimo_paso.G
                            Go_inc = (Gf - Go) / (_pasos_totales - 1)
                            Bo = _cor_primer_paso.B
                            Bf = _cor_ultimo_paso.B
                            Bo_inc = (Bf - Bo) / (_pasos_totales - 1)
                            Ro_act = Ro
                            Go_act = Go
                            Bo_act = Bo

                            ' The last step is painted separately below with rounded right
                            ' corners, so the loop stops one step short when the bar is full.
                            If (_posicion_actual = _pasos_totales) Then
                                'Cuando sea el ultimo paso restamos 1 a la vuelta
                                vuelta -= 1
                            End If

                            ' Steps 2 to vuelta are drawn here; x0 first moves past the previous
                            ' segment's width plus the 2-pixel gap, then the accumulated
                            ' increments give this step's colour.
                            For i As Int16 = 2 To vuelta Step 1
                                'Comprobamos si debemos incrementar la x
                                x0 += (paso_inc + 2 + pixelpercent)

                                'Obtenemos los valores R G B actuales
                                Ro_acum += Ro_inc
                                Go_acum += Go_inc
                                Bo_acum += Bo_inc
                                Ro_act = Ro + Ro_acum
                                ' Clamping keeps each channel inside the 0 to 255 range that
                                ' Color.FromArgb accepts.
                                If (Ro_act > 255) Then
                                    Ro_act = 255
                                ElseIf (Ro_act < 0) Then
                                    Ro_act = 0
                                Else : End If
                                Go_act = Go + Go_acum
                                If (Go_act > 255) Then
                                    Go_act = 255
                                ElseIf (Go_act < 0) Then
                                    Go_act = 0
                                Else : End If
                                Bo_act = Bo + Bo_acum
                                If (Bo_act > 255) Then
                                    Bo_act = 255
                                ElseIf (Bo_act < 0) Then
                                    Bo_act = 0
                                Else : End If

                                If (resto > 0) Then
                                    pixelpercent = 1
                                    resto -= 1 'Restamos 1 al resto
                                Else
                                    pixelpercent = 0
                                End If

                                'Pintar el cuadrado
                                rectBorde = New Rectangle(x0, y0, (paso_inc + pixelpercent), h)
                                brushFondo = New SolidBrush(Color.FromArgb(Int(Ro_act), Int(Go_act), Int(Bo_act)))
                                myPath.AddRectangle(rectBorde)
                                ' Middle segments are filled as plain square-cornered rectangles.
                                g.FillRectangle(brushFondo, rectBorde)
                                brushFondo.Dispose()
                            Next
                        End If
                        myPath.Dispose()

                        ' The final segment is drawn only when the position equals the total; its
                        ' right corners are rounded and its width is paso_inc with no leftover
                        ' pixel. Trace: a 103-wide control with 3 steps at position 3 gets
                        ' segments at x = 2 (32 wide), 36 (31 wide) and 69 (31 wide).
                        If (_posicion_actual = _pasos_totales) Then
                            'Si estamos en el ultimo paso, hacemos avanzar un paso antes de pintar el ultimo
                            x0 += (paso_inc + 2 + pixelpercent)

                            'Pintar el ultimo tramo
                            rectBorde = New Rectangle(x0, y0, paso_inc, h)
                            brushFondo = New SolidBrush(_cor_ultimo_paso)
                            myPath = Me.GetRoundedRectPath(rectBorde, 4, False, True, True, False)
                            g.FillPath(brushFondo, myPath)
                            brushFondo.Dispose()
                            myPath.Dispose()
                        End If
                    End If
                Else
                    ' Too small for any step: only the background is shown.
                End If
            End If
        Else
            Me.Refresh()
        End If
    End Sub

#End Region

#Region "Auxiliares"

    ''' <summary>
    ''' Builds a closed path from four corner arcs, clockwise from the top-left: OO is top-left, XO
    ''' top-right, XY bottom-right, OY bottom-left. A true flag uses an arc of diameter 2 * radio,
    ''' and a false one a 1-pixel arc that leaves the corner almost square. CloseFigure joins the
    ''' arcs with straight edges. The caller owns the returned path and disposes it.
    ''' </summary>
    Private Function GetRoundedRectPath(ByVal rect As Rectangle, ByVal radio As Integer, ByVal OO As Boolean, _
            ByVal XO As Boolean, ByVal XY As Boolean, ByVal OY As Boolean) As System.Drawing.Drawing2D.GraphicsPath
        Dim diam As Int32 = 2 * radio
        Dim gp As New System.Drawing.Drawing2D.GraphicsPath

        If OO = True Then
            gp.AddArc(New Rectangle(rect.Location, New Size(diam, diam)), 180, 90)
        Else
            gp.AddArc(New Rectangle(rect.Location, New Size(1, 1)), 180, 90)
        End If

        If (XO = True) Then
            gp.AddArc(New Rectangle(New Point(rect.Right - diam, rect.Y), New Size(diam, diam)), 270, 90)
        Else
            gp.AddArc(New Rectangle(New Point(rect.Right - 1, rect.Y), New Size(1, 1)), 270, 90)
        End If

        If (XY = True) Then
            gp.AddArc(New Rectangle(New Point(rect.Right - diam, rect.Bottom - diam), New Size(diam, diam)), 0, 90)
        Else
            gp.AddArc(New Rectangle(New Point(rect.Right - 1, rect.Bottom - 1), New Size(1, 1)), 0, 90)
        End If

        If (OY = True) Then
            gp.AddArc(New Rectangle(New Point(rect.X, rect.Bottom - diam), New Size(diam, diam)), 90, 90)
        Else
            gp.AddArc(New Rectangle(New Point(rect.X, rect.Bottom - 1), New Size(1, 1)), 90, 90)
        End If

        gp.CloseFigure()

        Return gp
    End Function

#End Region

#Region "Eventos"

    ''' <summary>
    ''' Resizing repaints at once, so the Region and segment widths are worked out again for the new
    ''' size.
    ''' </summary>
    Private Sub BarraProgreso_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        Me.Refresh()
    End Sub

#End Region

End Class
