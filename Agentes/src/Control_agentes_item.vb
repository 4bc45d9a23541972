' A selectable list row with one text value and a warning control whose message and visibility are
' exposed as properties. Focus landing on the row, its text box or the warning control goes
' through the Seleccionado setter. That setter recolours the row and the warning background
' together and raises Evento_seleccionado when the row becomes selected.
Imports controles
Public Class Control_agentes_item

    ''' <summary>
    ''' Stays -1 until the container assigns a position; nothing in this class reads it.
    ''' </summary>
    Private _posicion As Integer = -1
    Private _Color_seleccionado As Color = Color.FromArgb(92, 120, 143)
    Private _Color_no_seleccionado As Color = Drawing.Color.White
    Private _Seleccionado As Boolean = False

    'EVENTO PARA CLICK
    Public Event Evento_seleccionado(ByVal e As Control_agentes_item)

    ' PARA CARGAR OS DATOS NO OBX
    Public Cargando_datos As Boolean = False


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
            ' Acts only on a change of state, so refocusing a row that is already selected raises
            ' nothing, and colours changed through the colour properties show only at the next
            ' transition.
            If (Value = True And _Seleccionado = False) Then
                Me.BackColor = _Color_seleccionado
                _Seleccionado = Value
                ' The warning control's background follows the row colour so it blends in whether
                ' the row is selected or not.
                Control_advertencia_01.CorDeFondo = _Color_seleccionado
                ' Raised after the flag is stored, so handlers see Seleccionado as True; the
                ' deselect branch below raises no event.
                RaiseEvent Evento_seleccionado(Me)
            ElseIf (Value = False And _Seleccionado = True) Then
                Me.BackColor = _Color_no_seleccionado
                Control_advertencia_01.CorDeFondo = _Color_no_seleccionado
                _Seleccionado = Value

            End If
        End Set
    End Property


    Public Property Mensaxe_de_advertencia() As String
        Get
            Return Control_advertencia_01.mensaxe
        End Get
        Set(ByVal Value As String)
            ' The message is passed straight through; whether it shows depends separately on
            ' Mostrar_advertencia.
            Control_advertencia_01.mensaxe = Value
        End Set
    End Property

    Public Property Mostrar_advertencia() As Boolean
        Get
            Return Control_advertencia_01.Visible
        End Get
        Set(ByVal Value As Boolean)
            Control_advertencia_01.Visible = Value

        End Set
    End Property

#End Region

    'PARA CONTROLAR O CLICK NOS CONTROLES FILLOS
    Private Sub Ctrl_agentes_item_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.GotFocus, Control_advertencia_01.GotFocus, Txt_01.GotFocus
        Seleccionado = True
    End Sub

End Class
