''' <summary>
''' A control showing a small picture that, while the mouse hovers over it, pops up a separate
''' Form_informacion window holding a message. The mensaxe and alineamento_texto properties keep no
''' state of their own and read and write the popup directly. On hover, the popup is first placed
''' centred above the cursor, then Calcular_a_posicion_do_panel moves it back inside the primary
''' screen. Leaving the picture hides the popup again.
''' </summary>
Public Class control_advertencia_azul


    ''' <summary>
    ''' One popup is created with the control and reused for every hover, so text set through
    ''' mensaxe stays between showings.
    ''' </summary>
    Private panel_mensaxe As New Form_informacion

    Dim _alineamento As ContentAlignment = System.Drawing.ContentAlignment.MiddleCenter


    Property mensaxe() As String

        Set(ByVal value As String)
            panel_mensaxe.mensaxe = value
        End Set

        Get
            Return panel_mensaxe.mensaxe
        End Get


    End Property

    Property alineamento_texto() As ContentAlignment

        Set(ByVal value As ContentAlignment)

            panel_mensaxe.Alineado_mensaxe = value
        End Set

        Get
            Return panel_mensaxe.Alineado_mensaxe
        End Get


    End Property

    ''' <summary>
    ''' The picture box gets the same colour so it blends with the control's background.
    ''' </summary>
    Public Property CorDeFondo() As Color
        Get
            Return Me.BackColor
        End Get
        Set(ByVal value As Color)
            Me.BackColor = value
            Me.Pictb_Vertical5.BackColor = value
        End Set
    End Property

    Private Sub Pictb_Vertical5_MouseOver(ByVal sender As Object, ByVal e As System.EventArgs) Handles Pictb_Vertical5.MouseHover
        Dim punto_rato As Point = MousePosition

        ' The starting position centres the popup on the cursor and puts its bottom edge 5 px
        ' above it; with the cursor at (100, 300) and a 200x80 popup this gives (0, 215).
        Dim punto As System.Drawing.Point = Calcular_a_posicion_do_panel((punto_rato.X - panel_mensaxe.Width / 2), punto_rato.Y - panel_mensaxe.Height - 5, panel_mensaxe.Width, panel_mensaxe.Height, punto_rato)

        panel_mensaxe.Location = punto

        panel_mensaxe.Visible = True
        panel_mensaxe.Show()

    End Sub
    Private Sub Pictb_Vertical5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Pictb_Vertical5.MouseLeave
        panel_mensaxe.Visible = False
    End Sub

    ''' <summary>
    ''' The branches are tested in order and the first match wins; a point needing no correction is
    ''' returned unchanged. Only the primary screen's bounds are used. Example: cursor (20, 40) with
    ''' a 200x80 popup gives pos_x -80 and pos_y -45, both negative, so the popup goes to (50, 70),
    ''' below and to the right of the cursor.
    ''' </summary>
    Private Function Calcular_a_posicion_do_panel(ByVal pos_x As Integer, ByVal pos_y As Integer, ByVal ancho As Integer, ByVal alto As Integer, ByVal punto_rato As Point) As Point
        Dim altura_pantalla As Integer = Screen.PrimaryScreen.Bounds.Height '####ALTURA DA PANTALLA
        Dim lonxitude_pantalla As Integer = Screen.PrimaryScreen.Bounds.Width '####largura DA PANTALLA

        Dim punto As System.Drawing.Point = New System.Drawing.Point(pos_x, pos_y)

        If pos_x < 0 And pos_y < 0 Then
            punto = New System.Drawing.Point((punto_rato.X + 30), (punto_rato.Y + 30))
        ElseIf pos_x < 0 And (pos_y + alto) < altura_pantalla Then
            punto = New System.Drawing.Point(0, pos_y)
        ElseIf (pos_x + ancho) > lonxitude_pantalla And pos_y < 0 Then
            punto = New System.Drawing.Point(punto_rato.X - ancho - 30, 0)
        ElseIf (pos_x + ancho) > lonxitude_pantalla And pos_y < altura_pantalla Then
            ' When the popup runs past the right edge, it is pinned so its right side ends 30 px
            ' inside the screen.
            punto = New System.Drawing.Point(lonxitude_pantalla - ancho - 30, pos_y)
        ElseIf pos_y < 0 Then
            ' When only the top is off screen, the popup is moved to 30 px below the cursor.
            punto = New System.Drawing.Point(pos_x, punto_rato.Y + 30)
        End If

        Return punto


    End Function
End Class
