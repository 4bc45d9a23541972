Public Class Control_interrogacion
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' One information form per control, created with it; hover shows it and leaving hides it,
    ''' without creating a new one.
    ''' </summary>
    Private panel_mensaxe As New Form_informacion
    Private mostrar_panel As Boolean = True  'pode desactivarse para o caso de situar no forms un formulario sen borde.
    Public Alineacion As System.Drawing.ContentAlignment = System.Drawing.ContentAlignment.MiddleCenter

    Public Event Click_co_rato(ByVal sender As Object, ByVal e As EventArgs)


    ''' <summary>
    ''' The text lives only in the information form, not in this control.
    ''' </summary>
    Public Property mensaxe() As String
        Get
            Return panel_mensaxe.mensaxe
        End Get
        Set(ByVal valor As String)
            panel_mensaxe.mensaxe = valor
        End Set

    End Property

    Public Property CorDeFondo() As Color
        'define a cor de fondo do control.
        Get
            Return Me.BackColor
        End Get
        Set(ByVal Value As Color)
            Me.BackColor = Value
            Me.Lbl_axuda.BackColor = Value
        End Set
    End Property

    Public Sub New()

        ' Esta chamada é exixida polo Diseñador de Windows Form.
        InitializeComponent()

        ' Engade calquera inicialización despois da chamada a InitializeComponent().

    End Sub

    Public Sub New(ByVal mostrar_panel As Boolean)
        '**
        ' Se se desexa usar o control dentro dun formulario sen bordes que pide confirmación
        ' tense que desabilitar as fichas de información para evitar que apareza por riba
        ' do formulario.
        ' Iso faise cando se crea o obxecto de control co seguinte constructor.
        ' ex.: Dim control_sin As New Control_interrogacion(False)

        ' Esta chamada é exixida polo Diseñador de Windows Form.
        InitializeComponent()

        ' Engade calquera inicialización despois da chamada a InitializeComponent().
        Me.mostrar_panel = mostrar_panel

    End Sub

    ''' <summary>
    ''' With mostrar_panel False nothing is shown on hover, but a click still raises Click_co_rato.
    ''' </summary>
    Private Sub Lbl_axuda_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Lbl_axuda.MouseHover
        If mostrar_panel = True Then
            Dim punto As Point
            punto = Control.MousePosition
            ' The panel goes 5 px above the cursor and centred on it. Example: cursor (400,300),
            ' panel 200x80 gives x=300, y=215. Width / 2 yields a Double that is rounded to even
            ' on assignment, so a width of 201 gives 100.
            Dim y As Integer = punto.Y - panel_mensaxe.Height - 5
            Dim x As Integer = punto.X - Me.panel_mensaxe.Width / 2

            'Calculo a posicion do panel para que non sobresalga da pantalla
            Me.panel_mensaxe.Location = Calcular_a_posicion_do_panel(x, y, Me.panel_mensaxe.Width, Me.panel_mensaxe.Height, punto)

            ' Alineacion is copied on each hover, so later changes apply the next time the panel
            ' is shown.
            panel_mensaxe.Alineado_mensaxe = Me.Alineacion
            Me.panel_mensaxe.Visible = True
            Me.panel_mensaxe.Show()
        End If

    End Sub

    ''' <summary>
    ''' Only hidden, so the same form can be shown again on the next hover.
    ''' </summary>
    Private Sub Lbl_axuda_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Lbl_axuda.MouseLeave
        Me.panel_mensaxe.Visible = False
    End Sub
    ''' <summary>
    ''' Only the primary screen bounds are used. The branches are tried in order and the first match
    ''' wins; if none matches, the proposed point is returned unchanged.
    ''' </summary>
    Private Function Calcular_a_posicion_do_panel(ByVal pos_x As Integer, ByVal pos_y As Integer, ByVal ancho As Integer, ByVal alto As Integer, ByVal punto_rato As Point) As Point
        Dim alto_pantalla As Integer = Screen.PrimaryScreen.Bounds.Height
        Dim ancho_pantalla As Integer = Screen.PrimaryScreen.Bounds.Width
        Dim punto_devolver As New Point(pos_x, pos_y)

        If pos_x < 0 And pos_y < 0 Then
            ' Off both the left and top edges, the panel moves 30 px below and right of the
            ' cursor.
            punto_devolver = New Point(punto_rato.X + 30, punto_rato.Y + 30)
        ElseIf pos_x < 0 And pos_y + alto < alto_pantalla Then
            punto_devolver = New Point(0, pos_y)
        ElseIf pos_x + ancho > ancho_pantalla And pos_y < 0 Then
            punto_devolver = New Point(punto_rato.X - ancho - 30, 0)
        ElseIf pos_x + ancho > ancho_pantalla And pos_y < alto_pantalla Then
            ' Off the right edge, the panel is pulled back so its right side sits 30 px inside the
            ' screen.
            punto_devolver = New Point(ancho_pantalla - ancho - 30, pos_y)
        ElseIf pos_y < 0 Then
            punto_devolver = New Point(pos_x, punto_rato.Y + 30)
        End If
        Return punto_devolver
    End Function
    Private Sub Lbl_axuda_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Lbl_axuda.Click
        RaiseEvent Click_co_rato(sender, e)
    End Sub

    Private Sub Control_interrogacion_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        Me.panel_mensaxe.Dispose()
    End Sub
End Class
