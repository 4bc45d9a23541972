''' <summary>
''' A user control that pairs two text fields with a warning control and tracks whether it is
''' selected, showing that through its background colour. Focus landing on the control itself,
''' either text field or the warning control marks it selected, which recolours it and raises
''' Evento_Control_seleccionado. Nothing inside clears the selection, so the owner must set
''' Seleccionado to False. Text changes and focus loss in each field are passed on as events
''' carrying this control, so one handler can serve many instances.
''' </summary>
Public Class Control_sector_datos

    Public Event Evento_cambiou_o_valor_do_campo_02(ByVal c_r As Control_sector_datos)
    Public Event Evento_cambiou_o_valor_do_campo_01(ByVal c_r As Control_sector_datos)

    Public Event Evento_Control_seleccionado(ByVal c_r As Control_sector_datos)

    Public Event Evento_perdeu_o_foco_o_campo_02(ByVal c_r As Control_sector_datos)
    Public Event Evento_perdeu_o_foco_o_campo_01(ByVal c_r As Control_sector_datos)

    Private _posicion As Integer
    Private _Color_seleccionado As Drawing.Color = Color.FromArgb(92, 120, 143)
    Private _Color_no_seleccionado As Drawing.Color = Color.White
    Private _Seleccionado As Boolean = False


    Private _contador As Integer = 0
#Region "Propiedades"
    Public Property Valor_Txt_01() As String
        Get
            Return Txt_01.Text
        End Get
        Set(ByVal v As String)
            Txt_01.Text = v
        End Set
    End Property

    Public Property Valor_Txt_02() As String
        Get
            Return Txt_02.Text
        End Get
        Set(ByVal v As String)
            Txt_02.Text = v
        End Set
    End Property

    ''' <summary>
    ''' Only stored and returned here; no code in this class reads it.
    ''' </summary>
    Public Property Posicion() As Integer
        Get
            Return _posicion
        End Get
        Set(ByVal v As Integer)
            _posicion = v
        End Set
    End Property

    ''' <summary>
    ''' Changing either colour does not repaint the control; the new value is applied on the next
    ''' selection change.
    ''' </summary>
    Public Property Color_Seleccionado() As Drawing.Color
        Get
            Return _Color_seleccionado
        End Get
        Set(ByVal v As Drawing.Color)
            _Color_seleccionado = v
        End Set
    End Property

    Public Property Color_No_Seleccionado() As Drawing.Color
        Get
            Return _Color_no_seleccionado
        End Get
        Set(ByVal v As Drawing.Color)
            _Color_no_seleccionado = v
        End Set
    End Property

    Public Property Seleccionado() As Boolean
        Get
            Return _Seleccionado
        End Get
        Set(ByVal v As Boolean)
            ' Only a real change of state does anything, so repeated focus while selected raises
            ' Evento_Control_seleccionado once, not on every GotFocus.
            If v = True And _Seleccionado = False Then
                Me.BackColor = _Color_seleccionado
                _Seleccionado = v
                ' Keeps the warning control's background matched to the control's current colour
                ' in both branches.
                Control_advertencia.CorDeFondo = Me.BackColor
                ' Raised after the flag and colours are updated, so handlers already see
                ' Seleccionado as True.
                RaiseEvent Evento_Control_seleccionado(Me)
            ElseIf v = False And _Seleccionado = True Then
                Me.BackColor = _Color_no_seleccionado
                _Seleccionado = v
                Control_advertencia.CorDeFondo = Me.BackColor
            End If


        End Set
    End Property

    Public Property Mensaxe_de_advertencia() As String
        Get
            Return Control_advertencia.mensaxe
        End Get
        Set(ByVal v As String)
            Control_advertencia.mensaxe = v
        End Set
    End Property

    ''' <summary>
    ''' Shows or hides the warning control directly; the message text is kept even while it is
    ''' hidden.
    ''' </summary>
    Public Property Mostrar_advertencia() As Boolean
        Get
            Return Control_advertencia.Visible
        End Get
        Set(ByVal v As Boolean)
            Control_advertencia.Visible = v
        End Set
    End Property

    Private _identificador_do_mensaxe As String

    Public Property Identificador_do_mensaxe() As String
        Get
            Return _identificador_do_mensaxe
        End Get
        Set(ByVal v As String)
            _identificador_do_mensaxe = v
        End Set
    End Property

#End Region
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.BackColor = _Color_no_seleccionado


    End Sub 'New

    ''' <summary>
    ''' Setting Valor_Txt_01 from code to a different value also raises this event, not only typing.
    ''' </summary>
    Private Sub Txt_01_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_01.TextChanged
        RaiseEvent Evento_cambiou_o_valor_do_campo_01(Me)
    End Sub

    Private Sub Txt_02_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_02.TextChanged
        RaiseEvent Evento_cambiou_o_valor_do_campo_02(Me)
    End Sub

    Private Sub Txt_01_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_01.GotFocus
        ' Selecting on focus is what lets the owner know which instance is active.
        Me.Seleccionado = True
    End Sub

    Private Sub Control_sector_datos_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.GotFocus
        Me.Seleccionado = True
    End Sub
    Private Sub Control_advertencia_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Control_advertencia.GotFocus
        Me.Seleccionado = True
    End Sub

    Private Sub Txt_02_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_02.GotFocus
        Me.Seleccionado = True
    End Sub

    ''' <summary>
    ''' Losing focus does not clear Seleccionado; it only reports the event.
    ''' </summary>
    Private Sub Txt_01_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_01.LostFocus
        RaiseEvent Evento_perdeu_o_foco_o_campo_01(Me)
    End Sub
    Private Sub Txt_02_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_02.LostFocus
        RaiseEvent Evento_perdeu_o_foco_o_campo_02(Me)
    End Sub

End Class
