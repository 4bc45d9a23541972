' A selectable row control that shows an editable element name and a warning child,
' Control_advertencia. When focus reaches the control, its name box or the warning, Seleccionado
' is set. Seleccionado swaps the background between two colours, copies that colour to the
' warning's CorDeFondo and raises Evento_elemento_seleccionado. Only the host can clear the
' selection. Edits to the name box and focus leaving it are passed on as events that carry the row
' itself, so one handler can serve many rows.
Imports System.Windows.Forms
Imports System.drawing

Public Class Control_item_fachada
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Raised from the name box's TextChanged, so it also fires when Nome_do_elemento is given a
    ''' different value in code, not only when the user types.
    ''' </summary>
    Public Event Evento_cambiou_o_nome_da_porta_de_evacuacion(ByVal c_r As Control_item_fachada)
    Public Event Perdeu_o_foco_o_nome_da_porta_de_evacuacion(ByVal c_r As Control_item_fachada)

    ''' <summary>
    ''' Handlers receive the row itself rather than sender and EventArgs, so a host holding many
    ''' rows knows which one became selected.
    ''' </summary>
    Delegate Sub Evento_elemento_seleccionadoEventHandler(ByVal c_r As Control_item_fachada)
    Public Event Evento_elemento_seleccionado As Evento_elemento_seleccionadoEventHandler

    ''' <summary>
    ''' Stored for the host only; nothing in this class reads it.
    ''' </summary>
    Private _posicion As Integer

    Private _Color_seleccionado As Color = Color.FromArgb(92, 120, 143)
    Private _Color_no_seleccionado As Color = Color.White
    Private _Seleccionado As Boolean = False
    Private _identificador_do_mensaxe As String

    Public Property Nome_do_elemento() As String
        Get
            Return Txt_Nome_elemento.Text
        End Get
        Set(ByVal Value As String)
            Txt_Nome_elemento.Text = Value
        End Set
    End Property

    Public Property Posicion() As Integer
        Get
            Return _posicion
        End Get
        Set(ByVal Value As Integer)
            _posicion = Value
        End Set

    End Property


    ''' <summary>
    ''' Changing either colour does not repaint: the new value is applied only at the next change of
    ''' Seleccionado.
    ''' </summary>
    Public Property Color_Seleccionado() As Color
        Get
            Return _Color_seleccionado
        End Get
        Set(ByVal Value As Color)
            _Color_seleccionado = Value
        End Set
    End Property

    Public Property Color_No_Seleccionado() As Color
        Get
            Return _Color_no_seleccionado
        End Get
        Set(ByVal Value As Color)
            _Color_no_seleccionado = Value
        End Set
    End Property


    Public Property Seleccionado() As Boolean
        Get
            Return _Seleccionado
        End Get
        Set(ByVal Value As Boolean)
            ' Acts only on a real transition, so repeated focus events on a row that is already
            ' selected neither repaint nor raise the event again. For example, if focus moves from
            ' the name box to Control_advertencia in the same row, both handlers pass True but
            ' only the first reaches this branch.
            If Value = True And _Seleccionado = False Then
                Me.BackColor = _Color_seleccionado
                _Seleccionado = Value
                ' Keeps the warning's background in step with the row's.
                Me.Control_advertencia.CorDeFondo = Me.BackColor
                ' Raised after the state and colours are updated, so a handler that reads
                ' Seleccionado or BackColor sees the new values.
                RaiseEvent Evento_elemento_seleccionado(Me)

            ElseIf Value = False And _Seleccionado = True Then
                Me.BackColor = _Color_no_seleccionado
                _Seleccionado = Value
                Me.Control_advertencia.CorDeFondo = Me.BackColor
            End If

        End Set

    End Property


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
            ' WinForms reports Visible as False while any parent is hidden, so this can read False
            ' right after being set to True.
            Return Me.Control_advertencia.Visible
        End Get
        Set(ByVal Value As Boolean)
            Me.Control_advertencia.Visible = Value

        End Set
    End Property


    ''' <summary>
    ''' Kept for the host next to the warning text; not used inside the class.
    ''' </summary>
    Property Identificador_do_mensaxe() As String
        Get
            Return _identificador_do_mensaxe
        End Get
        Set(ByVal Value As String)
            _identificador_do_mensaxe = Value
        End Set
    End Property

    ''' <summary>
    ''' Starts unselected, which matches the initial False of _Seleccionado; Control_advertencia's
    ''' CorDeFondo stays as designed until the first selection change.
    ''' </summary>
    Sub New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' Añadir cualquier inicialización después de la llamada a InitializeComponent().
        Me.BackColor = _Color_no_seleccionado


    End Sub


    ''' <summary>
    ''' Each of the three focus handlers only selects; none deselects, because losing focus is
    ''' reported separately.
    ''' </summary>
    Private Sub Txt_Nome_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Nome_elemento.GotFocus
        Seleccionado = True

    End Sub

    Private Sub Control_datos_porta_de_evacuacion_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.GotFocus
        Seleccionado = True
    End Sub

    Private Sub Control_advertencia_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Control_advertencia.GotFocus
        Seleccionado = True
    End Sub

    ''' <summary>
    ''' Lets the host act once editing leaves the name box, as distinct from the per-change event
    ''' below.
    ''' </summary>
    Private Sub Txt_Nome_porta_de_evacuacion_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Nome_elemento.LostFocus
        RaiseEvent Perdeu_o_foco_o_nome_da_porta_de_evacuacion(Me)
    End Sub
    ''' <summary>
    ''' Fires on every text change, including each typed character.
    ''' </summary>
    Private Sub Txt_Nome_do_local_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Nome_elemento.TextChanged
        RaiseEvent Evento_cambiou_o_nome_da_porta_de_evacuacion(Me)
    End Sub

End Class
