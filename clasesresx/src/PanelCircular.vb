Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging

''' <summary>
''' Panel clipped to the ellipse that fills its bounds. Once parpadear is called it alternates
''' between two sizes on a timer.
''' </summary>
Public Class PanelCircular
    Inherits System.Windows.Forms.Panel

#Region "Variables globales y constructores"
    ''' <summary>
    ''' Each tick toggles once, so a full grow-and-shrink cycle is 1 second.
    ''' </summary>
    WithEvents timer_parpadeo As New Timer
    ''' <summary>
    ''' Setting this False stops the resizing, but the timer keeps ticking.
    ''' </summary>
    Public _parpadeo As Boolean = False
    Private aumento As Single
    Private size_inicial As Size
    Private size_final As Size
    Private localizacion_inicial As Point
    Private localizacion_final As Point

    Public Sub New()
        'Establecemos el parpadeo a false
        timer_parpadeo.Interval = 500 'Dentro de un rango de 1 segundo
    End Sub


#End Region

#Region "Propiedades"
#End Region


#Region "Métodos heredados y que sobrecargamos"
    Protected Overrides Sub OnPaint(ByVal e As System.Windows.Forms.PaintEventArgs)
        'Llamamos al rect_path para que nos cree el path
        Dim path As Drawing2D.GraphicsPath = rect_path(0, 0, Me.Width, Me.Height, 90)
        'Miramos si el control no tiene imagen de fondo
        If Me.BackgroundImage Is Nothing Then
            'Si no lo tiene, miramos si el form tiene alguna imagen de background
            If Not Me.Parent.BackgroundImage Is Nothing Then
                e.Graphics.DrawImage(Me.Parent.BackgroundImage, New Rectangle(0, 0, Me.Width, Me.Height), Me.Left, Me.Top, Me.Width, Me.Height, GraphicsUnit.Pixel)
            Else
                Using fondo As New SolidBrush(Me.Parent.BackColor)
                    e.Graphics.FillRectangle(fondo, New Rectangle(0, 0, Me.Width, Me.Height))
                    e.Graphics.FillPath(fondo, path)
                End Using
            End If
        End If
        'Creamos el imageAttributes
        Dim imageAttributes As New ImageAttributes
        'Creamos un bitmap
        Dim finalImage As New Bitmap(Me.Width, Me.Height, PixelFormat.Format24bppRgb)
        'Sobre el bitmap creamos un graphics
        Dim g As Graphics = Graphics.FromImage(finalImage)
        'Rellanamos un brush con el color de fondo del componente a crear
        Dim bgBrush As Brush = New SolidBrush(Me.BackColor)
        'Rellenamos el control con el método que he creado
        FillRoundRect(g, bgBrush, 0, 0, Me.Width, Me.Height, 90)
        'Rellenamos el graphics actual de la imagen
        e.Graphics.DrawImage(finalImage, New Rectangle(0, 0, Me.Width, Me.Height), 0, 0, Me.Width, Me.Height, GraphicsUnit.Pixel, imageAttributes)
        bgBrush.Dispose()
        g.Dispose()
        finalImage.Dispose()
        imageAttributes.Dispose()
        'Le pasamos el región al control para que solo se vea lo que lleva el path
        Me.Region = New System.Drawing.Region(path)
        path.Dispose()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            timer_parpadeo.Stop()
            timer_parpadeo.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Crearemos un método indicandole las coordenadas a dibujar
    Public Sub FillRoundRect(ByVal g As Graphics, ByVal p As Brush, ByVal x As Single, ByVal y As Single, ByVal width As Single, ByVal height As Single, ByVal radius As Single)
        'New Graphics Path
        Dim gr_path As New Drawing2D.GraphicsPath
        'Creamos la elipse o el circulo a partir del rectangulo,
        'Aunque lo dejaos como tal, ya que yo quería que fuera asi
        gr_path.AddEllipse(x, y, width, height)
        gr_path.CloseFigure()
        'Llenamos la figura con el path que hemos creado y con el brush
        'que nos han pasado como parámetro
        g.FillPath(p, gr_path)
        'Liberamos recursos
        gr_path.Dispose()
    End Sub

    'Ahora tendremos que crear el graphics path
    Public Function rect_path(ByVal x As Single, ByVal y As Single, ByVal width As Single, ByVal height As Single, ByVal radius As Single) As Drawing2D.GraphicsPath
        'Creamos el graphics path
        Dim gr_path As New Drawing2D.GraphicsPath
        'Creamos la elipse o el circulo a partir del rectangulo,
        'Aunque lo dejaos como tal, ya que yo quería que fuera asi
        gr_path.AddEllipse(x, y, width, height)
        'Cerramos el grafico
        gr_path.CloseFigure()
        Return gr_path
    End Function

#End Region

#Region "Métodos creados y/o accedidos por otras clases"

    'Crearemos un timer para provocar el parpadeo del control
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timer_parpadeo.Tick
        If _parpadeo Then
            'Si está asignado el parpadeo, comprobamos que el proceso se ejecute o no
            If CBool(size_inicial.Width = Me.Size.Width) And CBool(size_inicial.Height = Me.Size.Height) Then
                'Si pasamos al estado final, miramos que el alto/ancho no sea menor del estado original
                If CBool(Me.Location.X - Me.Size.Width / 2 >= 0) And CBool(Me.Location.Y - Me.Size.Height / 2 >= 0) Then
                    Me.Location = localizacion_final
                    ' Repaints on resize so the region is recomputed for the new size.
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
    'Haremos que el componente se pueda ensanchar a partir de un punto en concreto
    'y que ya me indique cuanto hay que ensanchar el componente.
    Public Sub parpadear(ByVal aumento As Single, ByVal tam_inicial As Size, ByVal posicion As Point, ByVal parpadear As Boolean)
        'asignamos la variable para que empiece a parpadear.
        Me._parpadeo = parpadear
        'Asignamos al aumento el pasado por parámetro
        Me.aumento = aumento
        'Asignamos al primer tamaño el pasado por parámetro
        Me.size_inicial = tam_inicial
        'Creamos el tamaño final
        Me.size_final = New Size(CInt(tam_inicial.Width + (tam_inicial.Width * aumento)), CInt(tam_inicial.Height + (tam_inicial.Height * Me.aumento)))
        'Asignamos la localización inicial
        Me.localizacion_inicial = posicion
        'Creamos la localizacion final
        Me.localizacion_final = New Point(CInt(posicion.X - (size_inicial.Width * Me.aumento) / 2), CInt(posicion.Y - (size_inicial.Height * Me.aumento) / 2))
        ' The first change comes one Interval later.
        If Me._parpadeo Then
            Me.timer_parpadeo.Enabled = True
        Else
            Me.timer_parpadeo.Enabled = False
        End If
        
    End Sub

#End Region

#Region "Métodos privados"


#End Region
End Class
