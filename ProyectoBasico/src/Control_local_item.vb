' A list item with two text boxes that highlights itself while focus is anywhere inside it. Three
' focus flags record whether the control itself, Txt_01 or Txt_02 holds focus. Gaining focus on
' any part sets Seleccionado to True, and losing it clears Seleccionado only when the other two
' flags are also false. The Seleccionado setter swaps the background colour and raises the
' selection event, while text edits in either box are passed on as events carrying the item
' itself.
Imports System.Drawing.Color
Partial Public Class Control_local_item


#Region " Declaraciones "

    Private _posicion As Integer

    ''' <summary>
    ''' Both colours are read only when Seleccionado changes state, so assigning a new colour does
    ''' not repaint the control until the next transition.
    ''' </summary>
    Private _Color_seleccionado As Color = FromArgb(92, 120, 143)
    Private _Color_no_seleccionado As Color = White
    Private _identificador_do_mensaxe As String
    Private _contador As Integer = 0
    ''' <summary>
    ''' _foco1 tracks the control itself, _foco2 tracks Txt_01 and _foco3 tracks Txt_02.
    ''' </summary>
    Private _foco1 As Boolean = False
    Private _foco2 As Boolean = False
    Private _foco3 As Boolean = False
    ''' <summary>
    ''' This starts False to match the unselected colour painted in the constructor, so the first
    ''' focus counts as a real change.
    ''' </summary>
    Private _seleccionado As Boolean = False

#End Region


#Region " Eventos Rexistrados "

    Public Event Evento_Control_seleccionado(ByVal c_r As Control_local_item)

    Public Event Evento_cambiou_o_valor_do_campo_02(ByVal c_r As Control_local_item)

    Public Event Evento_cambiou_o_valor_do_campo_01(ByVal c_r As Control_local_item)

#End Region

#Region " Propiedades "

    Public Property Valor_Txt_01() As String
        Get
            Return Txt_01.Text
        End Get
        Set(ByVal Value As String)
            Txt_01.Text = Value
        End Set
    End Property

    Public Property Valor_Txt_02() As String
        Get
            Return Txt_02.Text
        End Get
        Set(ByVal Value As String)
            Txt_02.Text = Value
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

    Public Property Identificador_do_mensaxe() As String
        Get
            Return _identificador_do_mensaxe
        End Get
        Set(ByVal Value As String)
            _identificador_do_mensaxe = Value
        End Set
    End Property

    Public Property Seleccionado() As Boolean
        Get
            Return _seleccionado
        End Get
        Set(ByVal Value As Boolean)

            ' Only real transitions act here: setting True twice paints and raises the event once,
            ' and deselecting raises no event. The colour and flag are updated before RaiseEvent,
            ' so handlers already read Seleccionado as True.
            If Value = True And _seleccionado = False Then
                Me.BackColor = _Color_seleccionado
                _seleccionado = Value
                RaiseEvent Evento_Control_seleccionado(Me)
            ElseIf Value = False And _seleccionado = True Then
                Me.BackColor = _Color_no_seleccionado
                _seleccionado = Value
            End If


        End Set
    End Property


#End Region

    Public Sub New()
        MyBase.New()

        InitializeComponent()
        ' The unselected colour is applied after InitializeComponent, so any designer BackColor is
        ' overridden.
        Me.BackColor = _Color_no_seleccionado

    End Sub

#Region " Alteracion no represente de control local item "

#Region " Eventos txt_01  y txtvalor "

    ''' <summary>
    ''' Handlers receive the item rather than the new text and must read Valor_Txt_01 themselves.
    ''' </summary>
    Private Sub Txt_01_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_01.TextChanged
        RaiseEvent Evento_cambiou_o_valor_do_campo_01(Me)
    End Sub

    Private Sub Txt_02_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_02.TextChanged
        RaiseEvent Evento_cambiou_o_valor_do_campo_02(Me)
    End Sub


    ''' <summary>
    ''' Any focus inside the item selects it.
    ''' </summary>
    Private Sub Enfocado(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.GotFocus
        _foco1 = True
        Me.Seleccionado = True
    End Sub

    Private Sub Control_local_item_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.LostFocus

        _foco1 = False
        ' Selection is kept while either text box still holds focus, so the item is not deselected
        ' when focus moves into one of its own boxes.
        If _foco2 = False And _foco3 = False Then
            Me.Seleccionado = False
        End If

    End Sub

    Private Sub Txt_01_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_01.GotFocus
        _foco2 = True
        Me.Seleccionado = True
    End Sub

    Private Sub Txt_01_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_01.LostFocus
        _foco2 = False
        If _foco1 = False And _foco3 = False Then
            Me.Seleccionado = False
        End If
    End Sub

    Private Sub Txt_02_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_02.GotFocus
        _foco3 = True
        Me.Seleccionado = True
    End Sub

    Private Sub Txt_02_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_02.LostFocus
        _foco3 = False
        If _foco1 = False And _foco2 = False Then
            Me.Seleccionado = False
        End If
    End Sub


#End Region
#End Region

End Class
