''' <summary>
''' A user control that wraps one text box and a warning control, tracks whether it is selected, and
''' reports selection and edits to its container through events. Focus arriving on the control
''' itself, its text box or its warning control sets Seleccionado to True. That recolours the
''' background, copies the colour to the warning control and raises Evento_elemento_seleccionado.
''' Callers deselect by setting Seleccionado to False. Text edits raise Evento_cambiou_Txt_01 unless
''' Cargando_datos is True, so set that flag while filling Texto_01 from code and clear it
''' afterwards.
''' </summary>
Public Class Control_cond_extraccion_mec_HS3_datos

#Region " -- Definicion de Eventos --- "
    Public Delegate Sub Perdeu_o_foco_o_nome_da_porta_de_evacuacionEventHandler(ByVal c_r As Control_cond_extraccion_mec_HS3_datos)
    Public Event Perdeu_o_foco_o_nome_da_porta_de_evacuacion As Perdeu_o_foco_o_nome_da_porta_de_evacuacionEventHandler
    Public Delegate Sub Evento_elemento_seleccionadoEventHandler(ByVal c_r As Control_cond_extraccion_mec_HS3_datos)
    Public Event Evento_elemento_seleccionado As Evento_elemento_seleccionadoEventHandler
    Public Delegate Sub Evento_cambiou_Txt_01EventHandler(ByVal c_r As Control_cond_extraccion_mec_HS3_datos)
    Public Event Evento_cambiou_Txt_01 As Evento_cambiou_Txt_01EventHandler
#End Region

#Region " --- Propiedades y atributos por definir --- "
    ''' <summary>
    ''' While True, edits to Txt_01 do not raise Evento_cambiou_Txt_01.
    ''' </summary>
    Public Cargando_datos As Boolean = False
    Public Property Texto_01() As String
        Get
            Return Txt_01.Text
        End Get
        Set(ByVal value As String)
            Txt_01.Text = value
        End Set
    End Property

    Private _posicion As Integer
    Public Property Posicion() As Integer
        Get
            Return _posicion
        End Get
        Set(ByVal value As Integer)
            _posicion = value
        End Set
    End Property

    ''' <summary>
    ''' Read only when Seleccionado switches to True, so changing it while already selected does not
    ''' repaint until the next switch.
    ''' </summary>
    Private _Color_seleccionado As Color = Color.FromArgb(92, 120, 143)
    Public Property Color_Seleccionado() As Color
        Get
            Return _Color_seleccionado
        End Get
        Set(ByVal value As Color)
            _Color_seleccionado = value
        End Set
    End Property

    Private _Color_no_seleccionado As Color = Color.White
    Public Property Color_No_Seleccionado() As Color
        Get
            Return _Color_no_seleccionado
        End Get
        Set(ByVal value As Color)
            _Color_no_seleccionado = value
        End Set
    End Property

    Private _Seleccionado As Boolean = False
    Public Property Seleccionado() As Boolean
        Get
            Return _Seleccionado
        End Get
        Set(ByVal value As Boolean)
            ' Acts only on a real change of state. Repeated focus on an already selected control
            ' neither repaints nor raises the event again, so it is raised once per selection.
            If value = True And _Seleccionado = False Then
                Me.BackColor = _Color_seleccionado
                _Seleccionado = value
                ' Keeps the warning control's background matching the control's new colour.
                Control_advertencia.CorDeFondo = Me.BackColor
                RaiseEvent Evento_elemento_seleccionado(Me)
            ElseIf value = False And _Seleccionado = True Then
                Me.BackColor = _Color_no_seleccionado
                _Seleccionado = value
                Control_advertencia.CorDeFondo = Me.BackColor
            End If
        End Set
    End Property

    Public Property Mensaxe_de_advertencia() As String
        Get
            Return Control_advertencia.mensaxe
        End Get
        Set(ByVal value As String)
            Control_advertencia.mensaxe = value
        End Set
    End Property

    Public Property Mostrar_advertencia() As Boolean
        Get
            Return Control_advertencia.Visible
        End Get
        Set(ByVal value As Boolean)
            Control_advertencia.Visible = value
        End Set
    End Property

    Private _identificador_do_mensaxe As String
    Public Property Identificador_do_mensaxe() As String
        Get
            Return _identificador_do_mensaxe
        End Get
        Set(ByVal value As String)
            _identificador_do_mensaxe = value
        End Set
    End Property

#End Region

#Region " --- Metodos --- "
    Sub New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        Me.BackColor = _Color_no_seleccionado
    End Sub

#End Region

#Region " --- Manejadores de eventos --- "
    Private Sub Txt_01_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_01.GotFocus
        Seleccionado = True
    End Sub

    Private Sub Control_datos_porta_de_evacuacion_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.GotFocus
        Seleccionado = True
    End Sub

    ''' <summary>
    ''' The three focus handlers all go through the Seleccionado setter, so each entry point gets
    ''' the same repaint and event.
    ''' </summary>
    Private Sub Control_advertencia_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Control_advertencia.GotFocus
        Seleccionado = True
    End Sub


    Private Sub Txt_01_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_01.TextChanged
        ' Suppresses the event for text set while loading data, so listeners see only user edits.
        If Cargando_datos = False Then
            RaiseEvent Evento_cambiou_Txt_01(Me)
        End If
    End Sub



#End Region


End Class
