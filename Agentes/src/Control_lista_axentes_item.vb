''' <summary>
''' A single list row that shows text in Txt_01, keeps its index in the owning list in Posicion and
''' paints itself in one of two colours according to its selection state. It becomes selected either
''' when Seleccionado is set or when the row or its text box gains focus. Becoming selected raises
''' Evento_seleccionado, so the owner can deselect the other rows.
''' </summary>
Public Class Control_lista_axentes_item

    Public Event Evento_seleccionado(ByVal e As Control_lista_axentes_item)

    Public Sub New()
        MyBase.New()

        Me.InitializeComponent()

    End Sub

    ''' <summary>
    ''' Stays -1 until the owner assigns the row's index; the owner renumbers it after deletions.
    ''' </summary>
    Private _posicion As Integer = -1
    Private _Color_seleccionado As Color = Drawing.Color.FromArgb(226, 236, 242)
    Private _Color_no_seleccionado As Color = Drawing.Color.White
    Private _Seleccionado As Boolean = False

    Public Cargando_datos As Boolean = False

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
            Return Me.Txt_01.Text
        End Get
        Set(ByVal Value As String)
            Me.Txt_01.Text = Value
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
            ' Only real changes act: the colours switch, and the event is raised after
            ' _Seleccionado is updated, so handlers see the row as selected; deselecting raises
            ' nothing.
            If Value = True And _Seleccionado = False Then
                Me.BackColor = _Color_seleccionado
                Me.Txt_01.BackColor = Me.Color_Seleccionado
                _Seleccionado = Value
                RaiseEvent Evento_seleccionado(Me)
            ElseIf Value = False And _Seleccionado = True Then
                Me.BackColor = _Color_no_seleccionado
                Me.Txt_01.BackColor = Me.Color_No_Seleccionado
                _Seleccionado = Value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Focusing a row that is already selected does nothing, since Seleccionado ignores a repeated
    ''' True.
    ''' </summary>
    Private Sub Ctrl_agentes_item_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.GotFocus, Txt_01.GotFocus
        Me.Seleccionado = True
    End Sub

End Class
