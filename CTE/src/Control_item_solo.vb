''' <summary>
''' A list-item control that shows one editable name in a text box, together with a warning child,
''' and tracks whether it is selected. Focus reaching the control itself, its text box or its
''' warning child sets Seleccionado. Selecting swaps the background between two colours, copies that
''' colour to the warning child, and raises the selection event. Text edits and loss of text-box
''' focus are forwarded as events that pass the control itself, so a host can read the name,
''' position and message identifier from the sender. Posicion and Identificador_do_mensaxe are only
''' stored here for the host.
''' </summary>
Public Class Control_item_solo
    Inherits System.Windows.Forms.UserControl

    Public Event Evento_cambiou_o_nome_da_porta_de_evacuacion(ByVal c_r As Control_item_solo)
    Public Event Perdeu_o_foco_o_nome_da_porta_de_evacuacion(ByVal c_r As Control_item_solo)
    Public Event Evento_elemento_seleccionado(ByVal c_r As Control_item_solo)
    Public Property Nome_do_elemento() As String
        Get
            Return Me.Txt_Nome_elemento.Text
        End Get
        Set(ByVal Value As String)
            Me.Txt_Nome_elemento.Text = Value
        End Set
    End Property
    Public Property Posicion() As Integer
        Get
            Return Me._posicion
        End Get
        Set(ByVal Value As Integer)
            Me._posicion = Value
        End Set
    End Property
    Private _posicion As Integer
    ''' <summary>
    ''' Changing either colour while already in that state does not repaint; the new colour is
    ''' applied only at the next selection change.
    ''' </summary>
    Public Property Color_Seleccionado() As System.Drawing.Color
        Get
            Return Me._Color_seleccionado
        End Get
        Set(ByVal Value As System.Drawing.Color)
            Me._Color_seleccionado = Value
        End Set
    End Property
    Public Property Color_No_Seleccionado() As System.Drawing.Color
        Get
            Return Me._Color_no_seleccionado
        End Get
        Set(ByVal Value As System.Drawing.Color)
            Me._Color_no_seleccionado = Value
        End Set
    End Property
    Public Property Seleccionado() As Boolean
        Get
            Return Me._Seleccionado
        End Get
        Set(ByVal Value As Boolean)
            ' Only a real change does anything, so repeated focus events neither repaint nor raise
            ' the selection event again; the event fires after the state and colours are updated,
            ' so handlers see the new values.
            If Value = True And Me._Seleccionado = False Then
                Me.BackColor = Me._Color_seleccionado
                Me._Seleccionado = Value
                Me.Control_advertencia.CorDeFondo = Me.BackColor
                RaiseEvent Evento_elemento_seleccionado(Me)
            ElseIf Value = False And Me._Seleccionado = True Then
                Me.BackColor = Me._Color_no_seleccionado
                Me._Seleccionado = Value
                Me.Control_advertencia.CorDeFondo = Me.BackColor
            End If
        End Set
    End Property
    Private _Color_seleccionado As Drawing.Color = Drawing.Color.FromArgb(92, 120, 143)
    Private _Color_no_seleccionado As Drawing.Color = Drawing.Color.White
    Private _Seleccionado As Boolean = False
    ''' <summary>
    ''' Message and visibility are passed straight through to the warning child, which holds them;
    ''' nothing is copied here.
    ''' </summary>
    Public Property Mensaxe_de_advertencia() As String
        Get
            Return Me.Control_advertencia.mensaxe
        End Get
        Set(ByVal Value As String)
            Me.Control_advertencia.mensaxe = Value
        End Set
    End Property
    Public Property Mostrar_advertencia() As Boolean
        Get
            Return Me.Control_advertencia.Visible
        End Get
        Set(ByVal Value As Boolean)
            Me.Control_advertencia.Visible = Value
        End Set
    End Property
    Public Property Identificador_do_mensaxe() As String
        Get
            Return Me._identificador_do_mensaxe
        End Get
        Set(ByVal Value As String)
            Me._identificador_do_mensaxe = Value
        End Set
    End Property
    Private _identificador_do_mensaxe As String
    Public Sub New()
        Me.InitializeComponent()
        ' Matches the initial unselected state; the warning child's background is first
        ' synchronised at the first selection change.
        Me.BackColor = Me._Color_no_seleccionado
    End Sub

    Private Sub Txt_Nome_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Nome_elemento.GotFocus
        Me.Seleccionado = True
    End Sub

    Private Sub Control_datos_porta_de_evacuacion_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.GotFocus
        Me.Seleccionado = True
    End Sub

    Private Sub Control_advertencia_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Control_advertencia.GotFocus
        Me.Seleccionado = True
    End Sub

    ''' <summary>
    ''' Raised on every focus loss, even when the text did not change.
    ''' </summary>
    Private Sub Txt_Nome_porta_de_evacuacion_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_Nome_elemento.LostFocus
        RaiseEvent Perdeu_o_foco_o_nome_da_porta_de_evacuacion(Me)
    End Sub

    ''' <summary>
    ''' Also fires when the name is set through Nome_do_elemento, not only on typing.
    ''' </summary>
    Private Sub Txt_Nome_do_local_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_Nome_elemento.TextChanged
        RaiseEvent Evento_cambiou_o_nome_da_porta_de_evacuacion(Me)
    End Sub
End Class
