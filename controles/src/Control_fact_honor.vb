''' <summary>
''' A user-control row with a description box and a value box. It highlights itself while any of its
''' parts has focus, and it reports selection and arrow keys to its container through events. Focus
''' handlers on the control and on both text boxes set Seleccionado, whose setter repaints the
''' background and raises Evento_foi_seleccionado only when the value changes from false to true.
''' The value box accepts only numeric keystrokes and turns Enter into a move to the next control.
''' Up and Down in either box are forwarded so the owner can move between rows, for example by
''' Posicion.
''' </summary>
Public Class Control_fact_honor

    Public Event Evento_foi_seleccionado(ByVal e As Control_fact_honor)
    Public Event Evento_pulsou_tecla_desc(ByVal e As Control_fact_honor, ByVal tecla As Integer)
    Public Event Evento_pulsou_tecla_valor(ByVal e As Control_fact_honor, ByVal tecla As Integer)

    Private _seleccionado As Boolean = False
    ''' <summary>
    ''' Highlight colour applied while selected; _color_no_seleccionado (white) is restored on
    ''' deselection.
    ''' </summary>
    Private _color_seleccionado As Color = Color.FromArgb(92, 120, 143)
    Private _color_no_seleccionado As Color = Color.White
    ''' <summary>
    ''' Stays -1 until the owner assigns a position; this class only stores it.
    ''' </summary>
    Private _posicion As Integer = -1
    ''' <summary>
    ''' One flag per focus source: index 0 is the control itself, 1 is tb_desc and 2 is tb_valor.
    ''' </summary>
    Private _focos_controis(2) As Boolean
    Public Property Seleccionado() As Boolean
        Get
            Return _seleccionado
        End Get
        Set(ByVal value As Boolean)
            ' Setting True while already selected changes nothing, so the event fires once per
            ' selection; setting False repaints every time, even when already unselected.
            If value And Not _seleccionado Then
                Me.BackColor = _color_seleccionado
                _seleccionado = value
                RaiseEvent Evento_foi_seleccionado(Me)
            ElseIf Not value Then
                Me.BackColor = _color_no_seleccionado
                _seleccionado = value
            End If

        End Set
    End Property
    Public Property Posicion() As Integer
        Get
            Return _posicion
        End Get
        Set(ByVal value As Integer)
            _posicion = value
        End Set
    End Property

    Private Sub control_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tb_valor.KeyPress
        If Not Char.IsDigit(e.KeyChar) Then

            ' Besides digits, only Backspace, comma and period reach the box, so typing "a" is
            ' dropped while "3" or "," goes in; Enter is also swallowed but moves focus on.
            If e.KeyChar <> Convert.ToChar(Keys.Back) And Not e.KeyChar = "," And Not e.KeyChar = "." And e.KeyChar <> Convert.ToChar(Keys.Enter) Then
                e.Handled = True
            ElseIf e.KeyChar = Convert.ToChar(Keys.Enter) Then
                e.Handled = True
                ' Moves forward from the value box, counting controls that are not tab stops,
                ' entering nested containers and wrapping after the last one.
                Me.SelectNextControl(sender, True, False, True, True)
            End If
        End If
    End Sub

    Private Sub Control_fact_honor_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.GotFocus
        _focos_controis(0) = True
        Me.Seleccionado = True

    End Sub
    Private Sub tb_desc_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_desc.GotFocus
        _focos_controis(1) = True
        Me.Seleccionado = True

    End Sub
    Private Sub tb_valor_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_valor.GotFocus
        _focos_controis(2) = True
        Me.Seleccionado = True

    End Sub

    ''' <summary>
    ''' Any of the three losing focus clears the selection, even if focus only moves to another part
    ''' of this control; the GotFocus handlers then select it again.
    ''' </summary>
    Private Sub Control_fact_honor_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.LostFocus
        _focos_controis(0) = False
        Me.Seleccionado = False
    End Sub

    Private Sub tb_desc_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_desc.LostFocus
        _focos_controis(1) = False
        Me.Seleccionado = False
    End Sub

    Private Sub tb_valor_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb_valor.LostFocus
        _focos_controis(2) = False
        Me.Seleccionado = False
    End Sub

    Private Sub tb_desc_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tb_desc.KeyDown
        Select Case e.KeyCode
            Case Keys.Up, Keys.Down
                ' Reported on key down, so holding the key repeats the event, whereas tb_valor
                ' reports only on release.
                RaiseEvent Evento_pulsou_tecla_desc(Me, e.KeyCode)
        End Select
    End Sub
    Private Sub tb_valor_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tb_valor.KeyUp
        Select Case e.KeyCode
            Case Keys.Up, Keys.Down
                RaiseEvent Evento_pulsou_tecla_valor(Me, e.KeyCode)
        End Select
    End Sub

End Class
