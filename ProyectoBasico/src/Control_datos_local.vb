' A two-field data row control: the first text box holds free text, and the second holds a number
' whose last valid value is kept in _superficie. Focus on the control or on either box marks it
' selected. Selection switches the background colour and raises Evento_Control_seleccionado. Only
' a caller can set Seleccionado back to False. Text changes and key releases in either box are
' passed on to the owner as events that carry this control.
Imports Acceso_Datos
Imports controles
Public Class Control_datos_local

    Public Sub New()
        MyBase.New()

        'El Diseñador de Windows Forms requiere esta llamada.
        InitializeComponent()

        'Agregar cualquier inicialización después de la llamada a InitializeComponent()
        Me.BackColor = _Color_no_seleccionado

    End Sub

#Region "Propiedades"

    ' dados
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


    Private _posicion As Integer
    Public Property Posicion() As Integer
        Get
            Return _posicion
        End Get
        Set(ByVal Value As Integer)
            _posicion = Value
        End Set
    End Property


    Private _Color_seleccionado As System.Drawing.Color = Color.FromArgb(92, 120, 143)
    Private _Color_no_seleccionado As System.Drawing.Color = Color.White
    ' color seleccionado
    Public Property Color_Seleccionado() As System.Drawing.Color
        Get
            Return _Color_seleccionado
        End Get
        Set(ByVal seleccionado_1 As System.Drawing.Color)
            _Color_seleccionado = seleccionado_1
            ' The background is repainted at once, so a new colour shows even while the control
            ' keeps its current selection state.
            Actualizar_color_de_fondo()
        End Set
    End Property


    ' Color no seleccionado
    Public Property Color_No_Seleccionado() As System.Drawing.Color
        Get
            Return _Color_no_seleccionado
        End Get
        Set(ByVal seleccionado_1 As System.Drawing.Color)
            _Color_no_seleccionado = seleccionado_1
            Actualizar_color_de_fondo()
        End Set
    End Property


    Private _Seleccionado As Boolean = False
    Public Property Seleccionado() As Boolean
        Get
            Return _Seleccionado
        End Get
        Set(ByVal seleccionado_1 As Boolean)
            ' Only a change of state does anything. Setting True again while already selected
            ' raises no second event, so repeated focus stays quiet. Deselecting repaints but
            ' raises no event.
            If seleccionado_1 And Not _Seleccionado Then
                _Seleccionado = seleccionado_1
                Actualizar_color_de_fondo()
                RaiseEvent Evento_Control_seleccionado(Me)
                Exit Property
            ElseIf Not seleccionado_1 And _Seleccionado Then
                _Seleccionado = seleccionado_1
                Actualizar_color_de_fondo()
            End If
        End Set
    End Property
#End Region


#Region " Tabs "

    Private _identificador_do_mensaxe As String
    Private _contador As Integer = 0
    ''' <summary>
    ''' Holds the last value of Txt_02 that parsed. It starts at 0, so an invalid first entry puts
    ''' "0" back in the box.
    ''' </summary>
    Private _superficie As Double = 0

    Private Sub Txt_01_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_01.TextChanged
        RaiseEvent Evento_cambiou_o_valor_do_campo_01(Me)
    End Sub

    Private Sub Txt_02_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_02.TextChanged
        Dim temp As Double = 0
        Try
            ' Dots become commas before parsing with the current culture. Under a comma-decimal
            ' culture, "2.5" and "2,5" both give 2.5.
            temp = Double.Parse(Txt_02.Text.Replace(".", ","))
            If _superficie <> temp Then
                _superficie = temp
            End If
        Catch ex As Exception
            ' An empty or unparsable text is replaced with the last good value. For example,
            ' typing "1a" after "1" puts "1" back. This assignment fires TextChanged again, so the
            ' handler runs twice and the field-02 event is raised twice.
            Txt_02.Text = _superficie
        End Try
        RaiseEvent Evento_cambiou_o_valor_do_campo_02(Me)
    End Sub

    ' seleccionado pola ollada
    Private Sub Evento_Seleccionado_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.GotFocus, Txt_01.GotFocus, Txt_02.GotFocus
        ' This handles focus on the control and on both boxes, so entering either field selects
        ' the whole row.
        Me.Seleccionado = True
    End Sub
    ' Actualiza o color de fondo
    Private Sub Actualizar_color_de_fondo()
        If _Seleccionado Then
            Me.BackColor = _Color_seleccionado
        Else
            Me.BackColor = _Color_no_seleccionado
        End If
    End Sub

    Public Event Evento_tecla_arriba_txt_02(ByVal c As Control_datos_local)
    Public Event Evento_tecla_abajo_txt_02(ByVal c As Control_datos_local)
    Public Event Evento_tecla_arriba_txt_01(ByVal c As Control_datos_local)
    Public Event Evento_tecla_abajo_txt_01(ByVal c As Control_datos_local)
    ' cambiou o valor
    Public Event Evento_cambiou_o_valor_do_campo_02(ByVal c_r As Control_datos_local)
    Public Event Evento_cambiou_o_valor_do_campo_01(ByVal c_r As Control_datos_local)

    Public Event Evento_Control_seleccionado(ByVal c_r As Control_datos_local)

    Private Sub Txt_01_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Txt_01.KeyUp
        ' Every key release raises this event, whatever the key was. Handlers must read the key
        ' themselves if it matters.
        RaiseEvent Evento_tecla_abajo_txt_01(Me)
    End Sub
    Private Sub Txt_02_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Txt_02.KeyUp
        RaiseEvent Evento_tecla_abajo_txt_02(Me)
    End Sub

#End Region

End Class
