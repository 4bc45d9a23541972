''' <summary>
''' A user control for one evacuation door: a name text box plus a warning child control, with
''' selection shown by background color. Focus arriving on the control, its text box or its warning
''' control sets Seleccionado to True. That recolors the control and the warning background and
''' raises the selection event. Deselecting is left to outside callers, and it raises no event. Text
''' edits and the text box losing focus are passed on as events that carry the control itself, so a
''' container can tell which entry fired.
''' </summary>
Public Class Control_porta_de_evacuacion_datos

    Public Event Evento_houbo_trocos_na_porta_de_evacuacion(ByVal c_r As Control_porta_de_evacuacion_datos)
    Public Event Perdeu_o_foco_o_nome_da_porta_de_evacuacion(ByVal c_r As Control_porta_de_evacuacion_datos)
    Public Event Porta_de_evacuacion_seleccionada(ByVal c_r As Control_porta_de_evacuacion_datos)
#Region "Propiedades"
    Public Property Nome_da_porta_de_evacuacion() As String
        Get
            Return Me.Txt_Nome_porta_de_evacuacion.Text


        End Get
        Set(ByVal value As String)
            Me.Txt_Nome_porta_de_evacuacion.Text = value

        End Set
    End Property

    Public Property Posicion() As Integer
        Get
            Return Me._posicion
        End Get
        Set(ByVal value As Integer)
            Me._posicion = value
        End Set
    End Property

    ''' <summary>
    ''' The setter only stores the color. While the control is already selected, the new color is
    ''' not shown until the next change from unselected to selected.
    ''' </summary>
    Public Property Color_Seleccionado() As Color
        Get
            Return Me._Color_seleccionado
        End Get
        Set(ByVal value As Color)
            Me._Color_seleccionado = value
        End Set
    End Property

    Public Property Color_No_Seleccionado() As Color
        Get
            Return Me._Color_no_seleccionado
        End Get
        Set(ByVal value As Color)
            Me._Color_no_seleccionado = value
        End Set
    End Property

    Public Property Seleccionado() As Boolean
        Get
            Return Me._Seleccionado
        End Get
        Set(ByVal value As Boolean)
            ' Only a real change of state does anything. A repeated True from several focus
            ' handlers is ignored, so the selection event fires once per change rather than on
            ' every focus. The warning control's background is copied from BackColor so both keep
            ' the same color.
            If value = True And Me._Seleccionado = False Then
                Me.BackColor = Me._Color_seleccionado
                Me._Seleccionado = value
                Me.Control_advertencia.CorDeFondo = Me.BackColor
                RaiseEvent Porta_de_evacuacion_seleccionada(Me)

            ElseIf value = False And Me._Seleccionado = True Then
                Me.BackColor = Me._Color_no_seleccionado
                Me._Seleccionado = value
                Me.Control_advertencia.CorDeFondo = Me.BackColor

            End If
        End Set
    End Property

    Public Property Mensaxe_de_advertencia() As String
        Get
            Return Me.Control_advertencia.mensaxe

        End Get
        Set(ByVal value As String)
            Me.Control_advertencia.mensaxe = value

        End Set
    End Property

    Public Property Mostrar_advertencia() As Boolean
        Get
            Return Me.Control_advertencia.Visible
        End Get
        Set(ByVal value As Boolean)
            Me.Control_advertencia.Visible = value
        End Set
    End Property

    Public Property Identificador_do_mensaxe() As String
        Get
            Return Me._identificador_do_mensaxe
        End Get
        Set(ByVal value As String)
            Me._identificador_do_mensaxe = value
        End Set
    End Property


#End Region


    Private _posicion As Integer
    Private _Color_seleccionado As Color = Color.FromArgb(92, 120, 143)
    Private _Color_no_seleccionado As Color = Color.White
    Private _Seleccionado As Boolean = False

    Private _identificador_do_mensaxe As String

    Public Sub New()

        MyBase.New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' Colocación del código de inicialización en la lista InitializeComponent .
        Me.BackColor = Me._Color_no_seleccionado

    End Sub


    Private Sub Txt_Nome_porta_de_evacuacion_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Nome_porta_de_evacuacion.GotFocus
        Me.Seleccionado = True

    End Sub

    Private Sub Control_datos_porta_de_evacuacion_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.GotFocus
        Me.Seleccionado = True

    End Sub

    Private Sub Control_advertencia_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Control_advertencia.GotFocus
        Me.Seleccionado = True

    End Sub

    Private Sub Txt_Nome_porta_de_evacuacion_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Nome_porta_de_evacuacion.LostFocus
        RaiseEvent Perdeu_o_foco_o_nome_da_porta_de_evacuacion(Me)



    End Sub

    Private Sub Txt_Nome_porta_de_evacuacion_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Nome_porta_de_evacuacion.TextChanged
        ' TextChanged also fires when Nome_da_porta_de_evacuacion is assigned in code, so setting
        ' the name from outside raises this event too.
        RaiseEvent Evento_houbo_trocos_na_porta_de_evacuacion(Me)
    End Sub

End Class
