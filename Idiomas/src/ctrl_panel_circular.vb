Imports System.Drawing.Drawing2D

''' <summary>
''' Round coloured panel whose Region is clipped to an ellipse on every paint, with an optional
''' pulse that switches between two sizes on a timer.
''' </summary>
Public Class ctrl_panel_circular

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

        timer_parpadeo.Interval = 500
    End Sub

    ''' <summary>
    ''' Painting needs a Parent; the parent's background image or colour is drawn first so the area
    ''' outside the ellipse blends with it.
    ''' </summary>
    Protected Overrides Sub OnPaint(ByVal e As System.Windows.Forms.PaintEventArgs)
        'CREAMOS UN GRAPHICS PATH DE UNA TIPICA SHAPE DE TIPO ROUND RECTANGLE PERO CON +
        'UNA GRAN CURVATURA
        Dim gpath As GraphicsPath = rect_path(0, 0, Me.Width, Me.Height, 90)

        'CAMBIAMOS LA REGION DEL CONTROL
        'DEBERIAMOS ASEGURARNOS DE QUE EN POSICIONES LIMITADORAS COMO BACKGROUND TRANSPARENTE, +
        'FRENTE A OTROS CONTROLES, FORMA O FONDO DE FORMULARIOS ETC SE COMPONEN
        'LAS ZONAS NO REMARCADAS DE FORMA TRANSPARENTE
        If Me.BackgroundImage Is Nothing Then
            If Not Parent.BackgroundImage Is Nothing Then
                ' Copies the part of the parent's image that lies behind this control, using Left
                ' and Top as the source offset.
                e.Graphics.DrawImage(Me.Parent.BackgroundImage, New Rectangle(0, 0, Me.Width, Me.Height), Me.Left, _
                Me.Top, Me.Width, Me.Height, GraphicsUnit.Pixel)
            Else
                Using fondo_padre As New SolidBrush(Me.Parent.BackColor)
                    e.Graphics.FillRectangle(fondo_padre, New Rectangle(0, 0, Me.Width, Me.Height))
                    e.Graphics.FillPath(fondo_padre, gpath)
                End Using

            End If
        End If
        Dim imageAtt As New System.Drawing.Imaging.ImageAttributes()

        'CREAMOS UNA NUEVA IMAGEN DEL TAMAÑO DEL CONTROL
        Dim tempImage As New Bitmap(Me.Width, Me.Height, System.Drawing.Imaging.PixelFormat.Format24bppRgb)

        Dim graf As Graphics = Graphics.FromImage(tempImage)
        'CREAMOS UNA IMAGEN DE FONDO SÓLIDO CON EL FONDO DEL UC
        'EL FONDO SERÓ UN COLOR SÓLIDO IGUAL AL DEL CONTROL
        Dim colorfondo As New SolidBrush(Me.BackColor)
        'PINTAMOS EL FONDO
        FillRoundRect(graf, colorfondo, 0, 0, Me.Width, Me.Height, 90)

        'YA ESTA LA BMP CON NUESTRA REGION, CARGAMOS LA BMP EN LA IMAGE
        e.Graphics.DrawImage(tempImage, New Rectangle(0, 0, Me.Width, Me.Height), 0, 0, Me.Width, Me.Height, GraphicsUnit.Pixel, imageAtt)
        graf.Dispose()
        colorfondo.Dispose()
        tempImage.Dispose()
        imageAtt.Dispose()


        ' Setting the Region on each paint keeps the clip matched to the current size, so the
        ' shape follows every resize.
        Me.Region = New System.Drawing.Region(gpath)
        gpath.Dispose()
    End Sub

    'NUESTRO SUPER UTIL PROCEDIMIENTO PARA REGION (NOTA: LE INICIALIZAMOS EL RADIO POR SI SE REUTILIZA)
    Public Sub FillRoundRect(ByVal g As Graphics, ByVal p As Brush, ByVal x As Single, ByVal y As Single, _
    ByVal width As Single, ByVal height As Single, ByVal radius As Single)
        Dim aux_region As New GraphicsPath
        aux_region.AddEllipse(x, y, width, height)
        aux_region.CloseFigure()
        g.FillPath(p, aux_region)
        aux_region.Dispose()
    End Sub

    ''' <summary>
    ''' Returns an ellipse inscribed in the given bounds, so a 40x40 control gives a circle. The
    ''' caller owns the returned path.
    ''' </summary>
    Public Function rect_path(ByVal x As Single, ByVal y As Single, ByVal width As Single, _
    ByVal height As Single, ByVal radius As Single) As Drawing2D.GraphicsPath
        Dim aux_region As New GraphicsPath
        aux_region.AddEllipse(x, y, width, height)
        aux_region.CloseFigure()
        Return aux_region
    End Function


    '''''''''''''''''''''''''''''''''''''''''''''''''
    ''''' Propieidades para el parpadeo
    '''''''''''''''''''''''''''''''''''''''''''''''''
    '''''''''''''''''''''''''''''''''''''''''''''''''


    Private WithEvents timer_parpadeo As System.Windows.Forms.Timer = New System.Windows.Forms.Timer
    Public _parpadeo As Boolean = False
    Dim aumento As Single
    Dim size_inicial As Size
    Dim size_final As Size
    Dim localizacion_inicial As Point
    Dim localizacion_final As Point
    ''' <summary>
    ''' Alternates on each tick: at size_inicial the control grows, otherwise it snaps back to the
    ''' initial size and location.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timer_parpadeo.Tick
        If _parpadeo = True Then
            If size_inicial.Width = Me.Size.Width And size_inicial.Height = Me.Size.Height Then
                ' Growth is skipped unless Location minus half the current size is non-negative on
                ' both axes.
                If Me.Location.X - Me.Size.Width / 2 >= 0 And Me.Location.Y - Me.Size.Height / 2 >= 0 Then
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
        size_inicial = tam_inicial
        Me.size_final = New Size(CInt(tam_inicial.Width + tam_inicial.Width * aumento), CInt(tam_inicial.Height + tam_inicial.Height * Me.aumento))
        Me.localizacion_inicial = posicion
        ' Shifts left and up by half the growth so the centre stays put: 40x40 at (50,50) with
        ' aumento 0.5 becomes 60x60 at (40,40), centre (70,70).
        Me.localizacion_final = New Point(CInt(posicion.X - size_inicial.Width * Me.aumento / 2), CInt(posicion.Y - size_inicial.Height * Me.aumento / 2))
        If _parpadeo = True Then
            timer_parpadeo.Enabled = True
        Else
            timer_parpadeo.Enabled = False

        End If
    End Sub

    Private Sub ctrl_panel_circular_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        timer_parpadeo.Stop()
        timer_parpadeo.Dispose()
    End Sub

End Class
