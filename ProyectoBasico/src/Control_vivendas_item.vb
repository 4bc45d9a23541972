''' <summary>
''' A row control with four text boxes and a warning child that highlights itself while focus is
''' anywhere inside it and returns to its normal colour once focus has left every part. Each
''' focusable part owns one slot in _focos, set on GotFocus and cleared on LostFocus; a deferred
''' check clears the selection only when every slot is false. All colour changes go through the
''' Seleccionado setter, which also keeps the warning child's background in step. The control raises
''' one event when it becomes selected and another when the first text box's text changes.
''' </summary>
Public Class Control_vivendas_item
#Region " Eventos "
    ' Evento cambiou_o_valor_do_campo
    Public Event Evento_cambiou_o_valor_do_campo_01(ByVal c_r As Control_vivendas_item)
#End Region
#Region " Atributos "
    Private _posicion As Integer
    ''' <summary>
    ''' Applied as the control's BackColor when Seleccionado turns True; changing it later does not
    ''' repaint a row that is already selected.
    ''' </summary>
    Private _Color_seleccionado As Color = Color.FromArgb(92, 120, 143)
    Private _Color_no_seleccionado As Color = Color.White
    Private _Seleccionado As Boolean = False
    ''' <summary>
    ''' Only stored and returned by Identificador_do_mensaxe; nothing else in this class reads it.
    ''' </summary>
    Private _identificador_do_mensaxe As String
#End Region
#Region " Propiedades "
    ' Valor_Txt_01
    Public Property Valor_Txt_01() As String
        Get
            Return Txt_01.Text
        End Get
        Set(ByVal Value As String)
            Txt_01.Text = Value
        End Set
    End Property
    ' Valor_Txt_02
    Public Property Valor_Txt_02() As String
        Get
            Return Txt_02.Text
        End Get
        Set(ByVal Value As String)
            Txt_02.Text = Value
        End Set
    End Property
    ' Valor_Txt_03
    Public Property Valor_Txt_03() As String
        Get
            Return Txt_03.Text
        End Get
        Set(ByVal Value As String)
            Txt_03.Text = Value
        End Set
    End Property
    ' Valor_Txt_04
    Public Property Valor_Txt_04() As String
        Get
            Return Txt_04.Text
        End Get
        Set(ByVal Value As String)
            Txt_04.Text = Value
        End Set
    End Property
    ' Posicion
    Public Property Posicion() As Integer
        Get
            Return _posicion
        End Get
        Set(ByVal Value As Integer)
            _posicion = Value
        End Set
    End Property
    ' Color_Seleccionado
    Public Property Color_Seleccionado() As Color
        Get
            Return _Color_seleccionado
        End Get
        Set(ByVal Value As Color)
            _Color_seleccionado = Value
        End Set
    End Property
    ' Color_No_Seleccionado
    Public Property Color_No_Seleccionado() As Color
        Get
            Return _Color_no_seleccionado
        End Get
        Set(ByVal Value As Color)
            _Color_no_seleccionado = Value
        End Set
    End Property
    ' Seleccionado
    Event Evento_Control_seleccionado(ByVal c_r As Control_vivendas_item)
    Public Property Seleccionado() As Boolean
        Get
            Return _Seleccionado
        End Get
        Set(ByVal Value As Boolean)
            ' Acts only on a real change of state, so repeated GotFocus calls while already
            ' selected neither repaint nor raise the event again. For example, tabbing from Txt_01
            ' to Txt_02 keeps _Seleccionado True and raises nothing.
            If Value And Not Me._Seleccionado Then
                MyBase.BackColor = Me._Color_seleccionado
                Me._Seleccionado = Value
                ' The warning child has its own background, so it is repainted to match the row in
                ' both branches.
                Control_advertencia.CorDeFondo = MyBase.BackColor
                ' Raised after the flag and colours are updated, so handlers already see
                ' Seleccionado = True; deselecting raises no event.
                RaiseEvent Evento_Control_seleccionado(Me)
            ElseIf Not Value And Me._Seleccionado Then
                MyBase.BackColor = Me._Color_no_seleccionado
                Me._Seleccionado = Value
                Control_advertencia.CorDeFondo = MyBase.BackColor
            End If
        End Set
    End Property
    ' Mensaxe_de_advertencia
    Public Property Mensaxe_de_advertencia() As String
        Get
            Return Control_advertencia.mensaxe
        End Get
        Set(ByVal Value As String)
            Control_advertencia.mensaxe = Value
        End Set
    End Property
    ' Mostrar_advertencia
    Public Property Mostrar_advertencia() As Boolean
        Get
            Return Control_advertencia.Visible
        End Get
        Set(ByVal Value As Boolean)
            Control_advertencia.Visible = Value
        End Set
    End Property
    ' Identificador_do_mensaxe
    Public Property Identificador_do_mensaxe() As String
        Get
            Return Me._identificador_do_mensaxe
        End Get
        Set(ByVal Value As String)
            Me._identificador_do_mensaxe = Value
        End Set
    End Property
#End Region

    Public Sub New()
        ' Esta chamada é necesaria polo Windows Form Designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        Me.BackColor = Me._Color_no_seleccionado
    End Sub

    Private Sub Txt_01_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_01.TextChanged
        ' Only Txt_01 raises this event; edits in Txt_02 to Txt_04 raise nothing. It also fires
        ' when Valor_Txt_01 is assigned from code.
        RaiseEvent Evento_cambiou_o_valor_do_campo_01(Me)
    End Sub
#Region " Manexo do evento seleccionado "
    ''' <summary>
    ''' Six slots, indexes 0 to 5: 0 is the control itself, 1 the warning child, 2 to 5 are Txt_01
    ''' to Txt_04.
    ''' </summary>
    Dim _focos(5) As Boolean
    Dim _contador As Integer = 0
    ''' <summary>
    ''' Runs alongside the per-part GotFocus handlers for the same events; whichever runs second
    ''' finds the row already selected and changes nothing.
    ''' </summary>
    Private Sub Enfocado(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_01.GotFocus, MyBase.GotFocus, Control_advertencia.GotFocus, Txt_04.GotFocus, Txt_03.GotFocus, Txt_02.GotFocus
        Me.Seleccionado = True
    End Sub


    Private Sub MyBase_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.GotFocus
        _focos(0) = True
        Me.Seleccionado = True
    End Sub


    Private Sub Control_plantas_item_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.LostFocus
        _focos(0) = False
        ' The deselect check is only queued when no other slot is set. BeginInvoke posts it to run
        ' after the messages already waiting, not immediately.
        If Not _focos(1) And Not _focos(2) And Not _focos(3) And Not _focos(4) And Not _focos(5) Then
            Me.BeginInvoke(New System.Windows.Forms.MethodInvoker(AddressOf Deseleccionar_se_sen_foco))
        End If

    End Sub

    ' LostFocus runs before the next part's GotFocus, so the slots are checked again once
    ' pending messages have been handled.
    Private Sub Deseleccionar_se_sen_foco()
        ' Example: tabbing from Txt_01 to Txt_02 clears slot 2 and queues this check, then
        ' Txt_02's GotFocus sets slot 3 before the check runs, so the row stays selected. If focus
        ' moves outside the row, all slots stay false and the row is deselected.
        If Not (_focos(0) Or _focos(1) Or _focos(2) Or _focos(3) Or _focos(4) Or _focos(5)) Then
            Me.Seleccionado = False
        End If
    End Sub


    Private Sub Control_advertencia_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Control_advertencia.GotFocus
        _focos(1) = True
        Me.Seleccionado = True
    End Sub


    Private Sub Control_advertencia_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Control_advertencia.LostFocus
        ' Same pattern as the other LostFocus handlers: clear this part's slot, then queue the
        ' check only if no other slot is still set.
        _focos(1) = False
        If Not _focos(0) And Not _focos(2) And Not _focos(3) And Not _focos(4) And Not _focos(5) Then
            Me.BeginInvoke(New System.Windows.Forms.MethodInvoker(AddressOf Deseleccionar_se_sen_foco))
        End If

    End Sub


    Private Sub Txt_01_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_01.GotFocus
        _focos(2) = True
        Me.Seleccionado = True
    End Sub


    Private Sub Txt_01_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_01.LostFocus
        ' Slot 2 belongs to Txt_01; leaving it for another part of the row leaves that part's slot
        ' to keep the selection.
        _focos(2) = False
        If Not _focos(0) And Not _focos(1) And Not _focos(3) And Not _focos(4) And Not _focos(5) Then
            Me.BeginInvoke(New System.Windows.Forms.MethodInvoker(AddressOf Deseleccionar_se_sen_foco))
        End If

    End Sub


    Private Sub Txt_02_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_02.GotFocus
        _focos(3) = True
        Me.Seleccionado = True
    End Sub


    Private Sub Txt_02_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_02.LostFocus
        _focos(3) = False
        If Not _focos(0) And Not _focos(1) And Not _focos(2) And Not _focos(4) And Not _focos(5) Then
            Me.BeginInvoke(New System.Windows.Forms.MethodInvoker(AddressOf Deseleccionar_se_sen_foco))
        End If

    End Sub


    Private Sub Txt_03_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_03.GotFocus
        _focos(4) = True
        Me.Seleccionado = True
    End Sub


    Private Sub Txt_03_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_03.LostFocus
        _focos(4) = False
        If Not _focos(0) And Not _focos(1) And Not _focos(2) And Not _focos(3) And Not _focos(5) Then
            Me.BeginInvoke(New System.Windows.Forms.MethodInvoker(AddressOf Deseleccionar_se_sen_foco))
        End If

    End Sub


    Private Sub Txt_04_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_04.GotFocus
        _focos(5) = True
        Me.Seleccionado = True
    End Sub


    Private Sub Txt_04_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_04.LostFocus
        _focos(5) = False
        ' Tests the same five other slots as the other handlers, only listed in a different order,
        ' so the result is the same.
        If Not _focos(0) And Not _focos(1) And Not _focos(2) And Not _focos(4) And Not _focos(3) Then
            Me.BeginInvoke(New System.Windows.Forms.MethodInvoker(AddressOf Deseleccionar_se_sen_foco))
        End If

    End Sub
#End Region
End Class
