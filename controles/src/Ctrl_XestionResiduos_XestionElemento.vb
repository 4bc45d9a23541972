' Displays an element's code and name in two labels and works as a selectable item. Clicking any
' of its four labels sets Seleccionado, which switches the colour scheme and, when the control
' becomes selected, raises Evento_Control_seleccionado with the control itself. Deselection
' happens only when outside code sets Seleccionado to False, and it raises no event.
Imports System.Windows.Forms

Partial Public Class Ctrl_XestionResiduos_XestionElemento

    Public Sub New()
        MyBase.New()

        'El Diseñador de Windows Forms requiere esta llamada.
        InitializeComponent()

        'Agregar cualquier inicialización después de la llamada a InitializeComponent()

    End Sub

    Private _nombre_elemento As String
    ''' <summary>
    ''' Setting the name also copies it into lb_nombre, so the label always shows the last value
    ''' assigned.
    ''' </summary>
    Public Property NombreElemento() As String
        Get
            Return _nombre_elemento
        End Get
        Set(ByVal Value As String)
            _nombre_elemento = Value
            lb_nombre.Text = Value
        End Set
    End Property
    Public Event Evento_Control_seleccionado(ByVal c_r As Ctrl_XestionResiduos_XestionElemento)

    Private _codigo_elemento As String
    Public Property CodigoElemento() As String
        Get
            Return _codigo_elemento
        End Get
        Set(ByVal Value As String)
            _codigo_elemento = Value
            lb_codigo.Text = Value
        End Set
    End Property

    ''' <summary>
    ''' Background used while the control is selected. The next field is the unselected background,
    ''' and setColor also switches all label text between white and black to match.
    ''' </summary>
    Private _Color_seleccionado As Color = Color.FromArgb(92, 120, 143)
    Private _Color_no_seleccionado As Color = Color.FromArgb(226, 236, 242)
    ''' <summary>
    ''' Starts at -1 and is only stored here; nothing in this class reads it.
    ''' </summary>
    Private _posicion As Integer = -1
    Public Property Posicion() As Integer
        Get
            Return _posicion
        End Get
        Set(ByVal Value As Integer)
            _posicion = Value
        End Set
    End Property

    Private _Seleccionado As Boolean = False

    Public Property Seleccionado() As Boolean
        Get
            Return _Seleccionado
        End Get
        Set(ByVal Value As Boolean)
            ' The setter acts only on a change of state, so selecting an already selected control
            ' neither repaints it nor raises the event again. The flag is set before the event is
            ' raised, so handlers already see Seleccionado as True.
            If Value And Not _Seleccionado Then
                setColor(True)
                _Seleccionado = Value
                RaiseEvent Evento_Control_seleccionado(Me)
            ElseIf Not Value And _Seleccionado Then
                setColor(False)
                _Seleccionado = Value
            End If
        End Set
    End Property
    Private Sub setColor(ByVal valor As Boolean)
        If valor Then
            Me.BackColor = _Color_seleccionado
            Panel1.BackColor = _Color_seleccionado
            lb_codigo.ForeColor = Color.White
            lb_nombre.ForeColor = Color.White
            Label1.ForeColor = Color.White
            Label2.ForeColor = Color.White
        Else
            Me.BackColor = _Color_no_seleccionado
            Panel1.BackColor = _Color_no_seleccionado
            lb_codigo.ForeColor = Color.Black
            lb_nombre.ForeColor = Color.Black
            Label1.ForeColor = Color.Black
            Label2.ForeColor = Color.Black
        End If
    End Sub

    ''' <summary>
    ''' All four label click handlers do the same thing, so a click on any of the text selects the
    ''' control. A click while it is already selected has no effect.
    ''' </summary>
    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click
        Seleccionado = True
    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click
        Seleccionado = True
    End Sub

    Private Sub lb_codigo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb_codigo.Click
        Seleccionado = True
    End Sub

    Private Sub lb_nombre_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb_nombre.Click
        Seleccionado = True
    End Sub
End Class
