' A selectable list row with one text value and a check box, coloured as selected or not, raising
' events so a container can track the selected row and the checked rows. Focus landing on the row
' or either child goes through the Seleccionado setter, which recolours the row and announces
' selection. Check box changes are forwarded as Evento_checkeado.
Imports controles
Public Class Control_agentes_importar_item

 
    Public Cargando_datos As Boolean = False
    ''' <summary>
    ''' Stays -1 until the container assigns a position; nothing in this class reads it.
    ''' </summary>
    Private _posicion As Integer = -1
    Private _Color_seleccionado As Color = Color.FromArgb(92, 120, 143)
    Private _Color_no_seleccionado As Color = Drawing.Color.White
    Private _Seleccionado As Boolean = False

    'EVENTO PARA CLICK
    Public Event Evento_seleccionado(ByVal e As Control_agentes_importar_item)


    Public Event Evento_checkeado(ByVal e As Control_agentes_importar_item)



#Region "PROPIEDADES"
    '
    'PROPIEDADES
    '
    Public Property Posicion() As Integer
        Get
            Return _posicion
        End Get
        Set(ByVal Value As Integer)
            _posicion = Value
        End Set
    End Property
    Public Property Texto_01() As String
        Get
            Return Txt_01.Text
        End Get
        Set(ByVal Value As String)
            Txt_01.Text = Value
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
    Public Property Seleccionado() As Boolean
        Get
            Return _Seleccionado
        End Get
        Set(ByVal Value As Boolean)
            ' Only a real change of state does anything, so refocusing a row that is already
            ' selected neither repaints nor raises the event again, and a colour changed while
            ' selected shows only at the next transition.
            If (Value = True And _Seleccionado = False) Then
                Me.BackColor = _Color_seleccionado
                Ckb_01.BackColor = _Color_seleccionado
                ' The flag is stored before the event is raised, so handlers that read
                ' Seleccionado see True.
                _Seleccionado = Value
                RaiseEvent Evento_seleccionado(Me)
            ElseIf (Value = False And _Seleccionado = True) Then
                ' Deselection repaints but raises no event, so only the change from false to true
                ' is announced.
                Me.BackColor = _Color_no_seleccionado
                Ckb_01.BackColor = _Color_no_seleccionado
                _Seleccionado = Value
            End If
        End Set
    End Property
    Public Property Checkeado() As Boolean
        Get
            Return Ckb_01.Checked
        End Get
        Set(ByVal Value As Boolean)
            ' A change here fires CheckedChanged, so Evento_checkeado is raised for changes made
            ' in code as well as for clicks.
            Ckb_01.Checked = Value
        End Set
    End Property


#End Region

    'PARA CONTROLAR O CLICK NOS CONTROLES FILLOS
    Private Sub Ctrl_agentes_item_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.GotFocus, Txt_01.GotFocus, Ckb_01.GotFocus
        Seleccionado = True
    End Sub

    'EVENTO NO PULSAR O CHECK BOX EXTERNO
    Private Sub Ckb_01_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ckb_01.CheckedChanged
        RaiseEvent Evento_checkeado(Me)
    End Sub
End Class
