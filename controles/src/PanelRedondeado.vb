' Draws a panel whose four corners each have their own radius, filled with one colour and outlined
' with another. Every property setter stores its value and calls Refresh, and a resize also
' refreshes, so any change repaints at once. OnPaint builds the rounded outline with
' GetRoundedRectPath twice. The first path, on a rectangle one pixel smaller, is filled and
' stroked. The second, at full size, becomes the control's Region, which clips everything outside
' the rounded shape.
Imports System.Drawing
Imports System.Windows.Forms

Public Class PanelRedondeado
    Inherits Panel

#Region "Propiedades de la clase"

    ' Definimos las diferentes propiedades de la clase


    Private _corBorde As Color = Color.FromArgb(128, 128, 255)

    Public Property CorBorde() As Color
        Get
            Return _corBorde
        End Get
        Set(ByVal valor As Color)
            ' Refresh repaints synchronously, so setting several properties in a row redraws once
            ' per assignment.
            _corBorde = valor
            Refresh()
        End Set
    End Property

    Private _corFondo As Color = Color.FromArgb(162, 183, 201)

    Public Property CorFondo() As Color
        Get
            Return _corFondo
        End Get
        Set(ByVal valor As Color)
            _corFondo = valor
            Refresh()
        End Set
    End Property

    Private _anchoBorde As Integer = 1

    Public Property AnchoBorde() As Integer
        Get
            Return _anchoBorde
        End Get
        Set(ByVal valor As Integer)
            _anchoBorde = valor
            Refresh()
        End Set
    End Property

    ''' <summary>
    ''' _radioOO is the top-left radius, _radioOY top-right, _radioXY bottom-right and _radioXO
    ''' bottom-left, matching the argument order of GetRoundedRectPath.
    ''' </summary>
    Private _radioOO As Integer = 4

    Public Property RadioOO() As Integer
        Get
            Return _radioOO
        End Get
        Set(ByVal valor As Integer)
            _radioOO = valor
            Refresh()
        End Set
    End Property

    Private _radioOY As Integer = 4

    Public Property RadioOY() As Integer
        Get
            Return _radioOY
        End Get
        Set(ByVal valor As Integer)
            _radioOY = valor
            Refresh()
        End Set
    End Property

    Private _radioXY As Integer = 4

    Public Property RadioXY() As Integer
        Get
            Return _radioXY
        End Get
        Set(ByVal valor As Integer)
            _radioXY = valor
            Refresh()
        End Set
    End Property

    Private _radioXO As Integer = 4

    Public Property RadioXO() As Integer
        Get
            Return _radioXO
        End Get
        Set(ByVal valor As Integer)
            _radioXO = valor
            Refresh()
        End Set
    End Property

#End Region

    ' Método constructor de la clase
    Public Sub New()
        MyBase.New()
    End Sub

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)

        ' Función que ejecutaremos una y otra vez constantemente (según se repinte el control)

        Dim g As Graphics = e.Graphics
        ' The pen and brush are created on each paint and disposed right after use below.
        Dim pluma As New Pen(_corBorde, _anchoBorde)
        Dim ruta As Drawing2D.GraphicsPath
        ' Subtracting one keeps the right and bottom strokes inside the client area: a 100x50
        ' panel gives a rectangle whose Right is 99, the last visible pixel column.
        Dim rectPanel As New Rectangle(0, 0, Width - 1, Height - 1)
        ' The clipping region uses the full size because a region covers up to, but not including,
        ' Right and Bottom.
        Dim rectTexto As New Rectangle(0, 0, Width, Height)
        Dim brocha As New SolidBrush(_corFondo)
        Dim formatoString As New StringFormat

        ruta = GetRoundedRectPath(rectPanel, _radioOO, _radioOY, RadioXY, _radioXO)
        formatoString.Alignment = StringAlignment.Center
        formatoString.LineAlignment = StringAlignment.Center

        g.FillPath(brocha, ruta)
        g.DrawPath(pluma, ruta)
        ruta.Dispose()
        pluma.Dispose()
        brocha.Dispose()
        formatoString.Dispose()

        ruta = GetRoundedRectPath(rectTexto, _radioOO, _radioOY, RadioXY, _radioXO)
        ' The Region is rebuilt on every paint, so the window shape follows the current size and
        ' radii.
        Region = New Drawing.Region(ruta)
        ruta.Dispose()

        ' The base call raises the Paint event after the custom drawing, so handlers draw on top
        ' of it.
        MyBase.OnPaint(e)
    End Sub

    ''' <summary>
    ''' Walks clockwise from the top-left corner and adds a quarter arc in a square of side twice
    ''' the radius, anchored in each corner. GraphicsPath joins each new segment to the previous
    ''' point with a straight line, which produces the straight edges. For example, rect (0,0,99,49)
    ''' with radius 4 puts the top-right square at (91,0), 8x8, sweeping from 270 to 360 degrees.
    ''' </summary>
    Private Function GetRoundedRectPath(ByVal rect As Rectangle, _
                ByVal rOO As Integer, ByVal rOY As Integer, _
                ByVal rXY As Integer, ByVal rXO As Integer) As Drawing2D.GraphicsPath

        ' Para una ruta de gráficos dada, calcula el contorno de los bordes del panel

        Dim newRect As Rectangle
        Dim camino As New Drawing2D.GraphicsPath
        Dim diametro As Integer

        ' superior izquierdo
        diametro = 2 * rOO
        newRect = New Rectangle(rect.Location, New Size(diametro, diametro))
        ' A zero radius adds a single-point line at the corner instead of an arc, leaving a square
        ' corner for the next segment to connect to.
        If diametro = 0 Then camino.AddLine(newRect.Location, newRect.Location) Else camino.AddArc(newRect, 180, 90)

        ' superior derecho
        diametro = 2 * rOY
        newRect = New Rectangle(New Point(rect.Right - diametro, rect.Y), New Size(diametro, diametro))
        If diametro = 0 Then camino.AddLine(newRect.Location, newRect.Location) Else camino.AddArc(newRect, 270, 90)

        ' inferior derecho
        diametro = 2 * rXY
        newRect = New Rectangle(New Point(rect.Right - diametro, rect.Bottom - diametro), New Size(diametro, diametro))
        If diametro = 0 Then camino.AddLine(newRect.Location, newRect.Location) Else camino.AddArc(newRect, 0, 90)

        ' inferior izquierdo
        diametro = 2 * rXO
        newRect = New Rectangle(New Point(rect.X, rect.Bottom - diametro), New Size(diametro, diametro))
        If diametro = 0 Then camino.AddLine(newRect.Location, newRect.Location) Else camino.AddArc(newRect, 90, 90)

        ' Closing the figure adds the left edge, from the end of the bottom-left arc back to the
        ' start of the top-left one.
        camino.CloseFigure()

        Return camino

    End Function

    Private Sub PanelRedondeado_Resize(ByVal sender As System.Object, _
                         ByVal e As EventArgs) _
                 Handles MyBase.Resize
        ' Repainting on resize rebuilds both the outline and the Region for the new size.
        Refresh()
    End Sub

End Class
