''' <summary>
''' A user control that holds one text box and a warning control and keeps a selected state for
''' itself. When the control, its text box or the warning control gets focus, Seleccionado becomes
''' True. That repaints both the control and the warning control with the selected colour and raises
''' Evento_elemento_seleccionado. Nothing here clears the selection, so a container must set
''' Seleccionado to False, which restores the unselected colour without raising an event. Edits to
''' the text raise Evento_cambiou_Txt_01 unless Cargando_datos is True, so code that fills the box
''' should set that flag first and clear it afterwards.
''' </summary>
Public Class Control_cond_extraccion_hib_HS3_datos

    Public Event Perdeu_o_foco_o_nome_da_porta_de_evacuacion(ByVal c_r As Control_cond_extraccion_hib_HS3_datos)

    Private _posicion As Integer
    ''' <summary>
    ''' These colours are read only when Seleccionado changes state, so changing one later leaves
    ''' the current background as it is until the next change.
    ''' </summary>
    Private _Color_seleccionado As Color = Color.FromArgb(92, 120, 143)
    Private _Color_no_seleccionado As Color = Color.White
    Private _Seleccionado As Boolean = False
    Private _identificador_do_mensaxe As String

    ''' <summary>
    ''' While True, TextChanged does not raise Evento_cambiou_Txt_01; callers that fill Txt_01 in
    ''' code must set it back to False themselves.
    ''' </summary>
    Public Cargando_datos As Boolean = False

    Public Property Texto_01() As String
        Get
            Texto_01 = Txt_01.Text
        End Get
        Set(ByVal Value As String)
            Txt_01.Text = Value
        End Set
    End Property

    Public Property Posicion() As Integer
        Get
            Posicion = _posicion
        End Get
        Set(ByVal Value As Integer)
            _posicion = Value
        End Set
    End Property

    Public Property Color_Seleccionado() As System.Drawing.Color
        Get
            Color_Seleccionado = _Color_seleccionado
        End Get
        Set(ByVal Value As System.Drawing.Color)
            _Color_seleccionado = Value
        End Set
    End Property

    Public Property Color_No_Seleccionado() As System.Drawing.Color
        Get
            Color_No_Seleccionado = _Color_no_seleccionado
        End Get
        Set(ByVal Value As System.Drawing.Color)
            _Color_no_seleccionado = Value
        End Set
    End Property

    Public Event Evento_elemento_seleccionado(ByVal c_r As Control_cond_extraccion_hib_HS3_datos)

    Public Property Seleccionado() As Boolean
        Get
            Seleccionado = _Seleccionado
        End Get
        Set(ByVal Value As Boolean)
            ' Only a change of state repaints. Setting True when the control is already selected
            ' neither repaints nor raises the event again, so handlers run once per selection.
            If Value = True And Not _Seleccionado Then
                BackColor = _Color_seleccionado
                _Seleccionado = Value
                ' Keeps the warning control's background the same as the control's new background.
                Control_advertencia.CorDeFondo = Me.BackColor
                RaiseEvent Evento_elemento_seleccionado(Me)
            ElseIf Value = False And _Seleccionado Then
                BackColor = _Color_no_seleccionado
                _Seleccionado = Value
                Control_advertencia.CorDeFondo = Me.BackColor
            End If
            _Seleccionado = Value
        End Set
    End Property


    Public Property Mensaxe_de_advertencia() As String
        Get
            Mensaxe_de_advertencia = Control_advertencia.mensaxe
        End Get
        Set(ByVal Value As String)
            Control_advertencia.mensaxe = Value
        End Set
    End Property

    Public Property Mostrar_advertencia() As Boolean
        Get
            Mostrar_advertencia = Control_advertencia.Visible
        End Get
        Set(ByVal Value As Boolean)
            Control_advertencia.Visible = Value
        End Set
    End Property

    Public Property Identificador_do_mensaxe() As String
        Get
            Identificador_do_mensaxe = _identificador_do_mensaxe
        End Get
        Set(ByVal Value As String)
            _identificador_do_mensaxe = Value
        End Set
    End Property

    Public Sub New()

        ' Esta llamada es exigida por Windows Forms Designer.
        InitializeComponent()

        ' Paints the starting colour here because _Seleccionado starts False, and setting False
        ' then would not count as a change.
        BackColor = _Color_no_seleccionado
    End Sub
    Public Event Evento_cambiou_Txt_01(ByVal c_r As Control_cond_extraccion_hib_HS3_datos)

    ''' <summary>
    ''' Any of the three focus handlers selects the whole control; repeated focus while it is
    ''' selected changes nothing.
    ''' </summary>
    Private Sub Txt_01_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_01.GotFocus
        Seleccionado = True
    End Sub

    Private Sub Control_datos_porta_de_evacuacion_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.GotFocus
        Seleccionado = True
    End Sub
    Private Sub Control_advertencia_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Control_advertencia.GotFocus
        Seleccionado = True
    End Sub

    Private Sub Txt_01_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_01.TextChanged
        If Cargando_datos = False Then
            RaiseEvent Evento_cambiou_Txt_01(Me)
        End If
    End Sub
End Class
