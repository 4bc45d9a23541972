Imports System.ComponentModel.Design

Public Class Control_utilidades
    Inherits System.Windows.Forms.UserControl


    Public Event Click_co_rato(ByVal sender As Object, ByVal e As System.EventArgs)

    ''' <summary>
    ''' One message form per control, created with the control; the text lives on that form, and
    ''' hovering shows and hides it rather than recreating it.
    ''' </summary>
    Private panel_mensaxe As New Form_informacion

    Public Property mensaxe() As String
        Get
            Return panel_mensaxe.mensaxe
        End Get
        Set(ByVal Value As String)
            panel_mensaxe.mensaxe = Value
        End Set
    End Property
    Public Property CorDeFondo() As Color
        Get
            Return Me.BackColor
        End Get
        Set(ByVal color As Color)
            Me.BackColor = color
            ' The picture box fills the whole control, so its colour must change too or the new
            ' colour would not be seen.
            PctBox_01.BackColor = color
        End Set
    End Property


#Region "constructores"
    Public Sub New()

        ' Llamada necesaria para el Diseñador de Windows Forms.
        InitializeComponent()

    End Sub
    ''' <summary>
    ''' Passing False turns off the hover panel; clicks are still raised.
    ''' </summary>
    Public Sub New(ByVal mostrar_panel As Boolean)

        InitializeComponent()
        Me.mostrar_panel = mostrar_panel
    End Sub

#End Region

#Region "Manexo_panel"
    Private mostrar_panel As Boolean = True
#End Region

#Region "Formato"
    ''' <summary>
    ''' Copied to the panel on every hover, so a change takes effect at the next hover.
    ''' </summary>
    Public Alineacion As System.Drawing.ContentAlignment = Drawing.ContentAlignment.MiddleCenter
#End Region


    Private Sub Lbl_axuda_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PctBox_01.MouseHover
        If mostrar_panel Then
            Dim pos_rato As Point = MousePosition
            ' Despite the names, pos_X is the top edge (5 px above the pointer) and pos_Y the left
            ' edge (panel centred on the pointer). For a pointer at (400,300) and a 200x60 panel,
            ' top = 235 and left = 300. They are passed in swapped order, so the function receives
            ' (left, top).
            Dim pos_X As Integer = pos_rato.Y - panel_mensaxe.Height - 5
            Dim pos_Y As Integer = CInt(pos_rato.X - panel_mensaxe.Width / 2)
            Tmr_01.Enabled = False
            panel_mensaxe.Location = Calcular_a_posicion_do_panel(pos_Y, pos_X, panel_mensaxe.Width, panel_mensaxe.Height, pos_rato)
            panel_mensaxe.Alineado_mensaxe = Alineacion
            panel_mensaxe.Visible = True
            panel_mensaxe.Show()

        End If

    End Sub

    ''' <summary>
    ''' Moves the panel back inside the primary screen only. If no case matches, the point is
    ''' returned unchanged.
    ''' </summary>
    Private Function Calcular_a_posicion_do_panel(ByVal pos_x As Integer, ByVal pos_y As Integer, ByVal ancho As Integer, ByVal alto As Integer, ByVal punto_rato As Point) As System.Drawing.Point

        Dim alto_pantalla As Integer = Screen.PrimaryScreen.Bounds.Height
        Dim ancho_pantalla As Integer = Screen.PrimaryScreen.Bounds.Width
        Dim ponto_pantalla As New Point(pos_x, pos_y)
        ' Se posición X menos que zero e posición y menos que zero
        If pos_x < 0 And pos_y < 0 Then
            ' Formulario visível no eixo x para 0.
            ponto_pantalla = New Point(punto_rato.X + 30, punto_rato.Y + 30)
            ' Se posición X menos que zero e posición y + alto do form menos que alto de la pantalla
        ElseIf pos_x < 0 And pos_y + alto < alto_pantalla Then
            ' Formulario visível no eixo x e no eixo y
            ponto_pantalla = New Point(0, pos_y)
            ' Se posición X + ancho do form maior que o ancho da pantalla e posición y menos que zero
        ElseIf pos_x + ancho > ancho_pantalla And pos_y < 0 Then
            ' Formulario visível no eixo y
            ponto_pantalla = New Point(punto_rato.X - ancho - 30, 0)

            ' Se posición X + ancho do form maior que o ancho da pantalla e posición y + alto do form menos que alto de la pantalla
        ElseIf pos_x + ancho > ancho_pantalla And pos_y < alto_pantalla Then
            ' Formulario visível no eixo x
            ponto_pantalla = New Point(ancho_pantalla - ancho - 30, pos_y)

        End If

        Return ponto_pantalla
    End Function


    Private Sub PctBox_01_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PctBox_01.Click
        ' Sender is the picture box, not this control.
        RaiseEvent Click_co_rato(sender, e)

    End Sub

    Private Sub PctBox_01_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PctBox_01.MouseLeave
        ' Hidden rather than closed, so the same form can be shown again.
        panel_mensaxe.Visible = False
    End Sub

    Private Sub Control_utilidades_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        panel_mensaxe.Close()
        panel_mensaxe.Dispose()
    End Sub
End Class
