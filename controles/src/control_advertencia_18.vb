''' <summary>
''' Shows a message in a separate Form_informacion window while the mouse hovers over
''' Pictb_Vertical5, and hides it when the mouse leaves. The popup is created together with the
''' control, its text goes through mensaxe, and it is disposed in the Disposed handler. On each
''' hover the popup is first centred above the cursor, and Calcular_a_posicion_do_panel then shifts
''' it so it stays within the primary screen.
''' </summary>
Public Class control_advertencia_18

#Region "Variables Propiedades"

    Private panel_mensaxe As New Form_informacion

#End Region

#Region "Propiedadades"

    Public Property mensaxe() As String
        Get
            mensaxe = panel_mensaxe.mensaxe
        End Get
        Set(ByVal Value As String)
            panel_mensaxe.mensaxe = Value
        End Set
    End Property

    Public Property CorDeFondo() As Color
        Get
            CorDeFondo = Me.BackColor
        End Get
        Set(ByVal Value As Color)
            Me.BackColor = Value
            ' The picture box takes the same colour as the control's own background.
            Pictb_Vertical5.BackColor = Value
        End Set
    End Property

#End Region

#Region "Constructor"
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub
#End Region

#Region "Eventos"

    Private Sub Pictb_Vertical5_MouseOver(ByVal sender As Object, ByVal e As System.EventArgs) Handles Pictb_Vertical5.MouseHover
        Dim punto_rato As New Point
        punto_rato = Control.MousePosition
        ' Starting point: centred horizontally on the cursor, 5 pixels above it. Example: cursor
        ' at (500, 300) with a 200 x 80 popup gives (400, 215).
        panel_mensaxe.Location = Calcular_a_posicion_do_panel(punto_rato.X - panel_mensaxe.Width / 2, punto_rato.Y - panel_mensaxe.Height - 5, panel_mensaxe.Width, panel_mensaxe.Height, punto_rato)
        panel_mensaxe.Visible = True
        panel_mensaxe.Show()
    End Sub

    Private Sub Pictb_Vertical5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Pictb_Vertical5.MouseLeave
        panel_mensaxe.Visible = False
    End Sub

    Private Sub control_advertencia_18_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        panel_mensaxe.Dispose()
    End Sub

#End Region

#Region "Auxiliares"

    ''' <summary>
    ''' Tests the cases in order and returns the first match. Off both left and top: 30 pixels right
    ''' of and below the cursor. Off the left only: x = 0. Off right and top: y = 0. Off the right
    ''' only: ends 30 pixels before the screen's right edge. Off the top only: below the cursor.
    ''' Otherwise the point is kept. Only the primary screen's bounds are used. Example: a 1920-wide
    ''' screen, a 200-wide popup and x = 1800 give x = 1690.
    ''' </summary>
    Private Function Calcular_a_posicion_do_panel(ByVal pos_x As Integer, ByVal pos_y As Integer, ByVal ancho As Integer, ByVal alto As Integer, ByVal punto_rato As Point) As Point
        Dim alto_monitor As Integer
        alto_monitor = Screen.PrimaryScreen.Bounds.Height

        Dim ancho_monitor As Integer
        ancho_monitor = Screen.PrimaryScreen.Bounds.Width

        Dim punto As New Point(pos_x, pos_y)

        If pos_x < 0 And pos_y < 0 Then
            'Si esta por enriba e por riba, ó da dereita, ó da esquerda.   
            punto = New Point(punto_rato.X + 30, punto_rato.Y + 30)
            Return punto
        ElseIf (pos_x < 0) And (pos_y + alto < alto_monitor) Then
            'Si queda pola esquerda e pasa polo enriba.
            punto = New Point(0, pos_y)
            Return punto
        ElseIf (pos_x + ancho > ancho_monitor) And (pos_y < 0) Then
            'Si queda pola dereita e pasa por arriba.
            punto = New Point(pos_x - (ancho / 2) - 30, 0)
            Return punto
        ElseIf (pos_x + ancho > ancho_monitor) And (pos_y < alto_monitor) Then
            'Si queda pola dereita e pasa debajo.
            punto = New Point(ancho_monitor - ancho - 30, pos_y)
            Return punto
        ElseIf pos_y < 0 Then
            'Si queda polo enriba.
            punto = New Point(pos_x, punto_rato.Y + 30)
            Return punto
        End If
        Return punto
    End Function

#End Region

End Class
