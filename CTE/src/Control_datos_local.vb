''' <summary>
''' A user control that shows an editable place name beside a warning control and keeps a selected
''' state that it shows through its background colour. Focus on the control, its name text box or
''' its warning control marks it selected. Selecting repaints the background, copies that colour to
''' the warning control and raises Evento_elemento_seleccionado. Deselecting only repaints. Text
''' changes and focus loss in the name box are passed on as events that carry the control itself, so
''' a container can tell which instance sent them.
''' </summary>
Public Class Control_datos_local

    ''' <summary>
    ''' Raised when Txt_Nome_do_local loses focus, whatever the event name says.
    ''' </summary>
    Public Event Perdeu_o_foco_o_nome_da_porta_de_evacuacion(ByVal c_r As Control_datos_local)
    Public Event Evento_elemento_seleccionado(ByVal c_r As Control_datos_local)

    Public Event Evento_cambiou_o_nome_da_porta_de_evacuacion(ByVal c_r As Control_datos_local)

    Public Property Nome_do_local() As String
        Get
            Return Me.Txt_Nome_do_local.Text
        End Get
        Set(ByVal value As String)
            Me.Txt_Nome_do_local.Text = value
        End Set
    End Property

    Private _posicion As Integer
    Public Property Posicion() As Integer
        Get
            Return Me._posicion
        End Get
        Set(ByVal value As Integer)
            Me._posicion = value
        End Set
    End Property

    ''' <summary>
    ''' Read only at the moment the control becomes selected, so changing it while already selected
    ''' does not repaint until the next transition.
    ''' </summary>
    Private _Color_seleccionado As Color = Color.FromArgb(92, 120, 143)
    Public Property Color_Seleccionado() As Color
        Get
            Return Me._Color_seleccionado
        End Get
        Set(ByVal value As Color)
            Me._Color_seleccionado = value
        End Set
    End Property

    Private _Color_no_seleccionado As Color = Color.White
    Public Property Color_No_Seleccionado() As Color
        Get
            Return Me._Color_no_seleccionado
        End Get
        Set(ByVal value As Color)
            Me._Color_no_seleccionado = value
        End Set
    End Property

    Private _Seleccionado As Boolean = False
    Public Property Seleccionado() As Boolean
        Get
            Return Me._Seleccionado
        End Get
        Set(ByVal value As Boolean)
            ' Only state changes act, so repeated focus while selected raises the selection event
            ' just once. Deselection raises no event, and clearing other instances is left to the
            ' caller.
            If value = True And Me._Seleccionado = False Then
                Me.BackColor = Me._Color_seleccionado
                Me._Seleccionado = value
                ' Keeps the warning control's background matching the new colour.
                Me.Control_advertencia.CorDeFondo = Me.BackColor
                RaiseEvent Evento_elemento_seleccionado(Me)
            ElseIf value = False And Me._Seleccionado = True Then
                Me.BackColor = Me._Color_no_seleccionado
                Me._Seleccionado = value
                Me.Control_advertencia.CorDeFondo = Me.BackColor
            End If
        End Set
    End Property

    Public Property Mensaxe_de_advertencia() As String
        Get
            Return Me.Control_advertencia.mensaxe
        End Get
        Set(ByVal value As String)
            Me.Control_advertencia.mensaxe = value
        End Set
    End Property

    Public Property Mostrar_advertencia() As Boolean
        Get
            Return Me.Control_advertencia.Visible
        End Get
        Set(ByVal value As Boolean)
            Me.Control_advertencia.Visible = value
        End Set
    End Property

    Private _identificador_do_mensaxe As String
    Public Property Identificador_do_mensaxe() As String
        Get
            Return Me._identificador_do_mensaxe
        End Get
        Set(ByVal value As String)
            Me._identificador_do_mensaxe = value
        End Set
    End Property

    Public Sub New()
        InitializeComponent()
        ' Runs after InitializeComponent so the unselected colour overrides any designer colour
        ' and matches the initial False state.
        Me.BackColor = Me._Color_no_seleccionado
    End Sub

    Private Sub Txt_Nome_local_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Nome_do_local.GotFocus

        Seleccionado = True

    End Sub

    Private Sub Control_datos_porta_de_evacuacion_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.GotFocus

        Seleccionado = True

    End Sub

    Private Sub Control_advertencia_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Control_advertencia.GotFocus
        Seleccionado = True
    End Sub

    ''' <summary>
    ''' Handles the place-name box despite the handler's name.
    ''' </summary>
    Private Sub Txt_Nome_porta_de_evacuacion_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Nome_do_local.LostFocus

        RaiseEvent Perdeu_o_foco_o_nome_da_porta_de_evacuacion(Me)

    End Sub

    ''' <summary>
    ''' Fires on each edit and also when Nome_do_local is assigned from code.
    ''' </summary>
    Private Sub Txt_Nome_do_local_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Nome_do_local.TextChanged

        RaiseEvent Evento_cambiou_o_nome_da_porta_de_evacuacion(Me)

    End Sub

End Class
