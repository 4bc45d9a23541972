Public Class ctrl_Elem_estructura_menu


    Public Event evento_link(ByVal sender As Object, ByVal e As System.EventArgs)
    Private iIndiceArray As Integer
    Private _texto As String


    'Inicializa.
    Public Sub New()


        'Hace la llamada requerida por el diseñador.
        InitializeComponent()

        'Añade cualquier inicialización después de la llamada a InitializeComponent().

    End Sub

    'INICIO PROPIEDADES

    Public Property Texto() As String
        Get
            Return _texto
        End Get
        Set(ByVal Value As String)
            _texto = Value
            Me.LinkLabel1.Text = Value
            Call redimensionar()
        End Set
    End Property

    Public Property indiceArray() As String
        Get
            Return iIndiceArray
        End Get
        Set(ByVal Value As String)
            ' The value is converted to Integer, so a non-numeric string throws.
            iIndiceArray = Value
        End Set
    End Property

    'FIN DE PROPIEDADES

    'INICIO DE PROCEDIMIENTOS

    Private Sub redimensionar()
        Dim longitud As Integer

        Dim backgrap As Graphics = Me.CreateGraphics
        longitud = backgrap.MeasureString(Me.LinkLabel1.Text, Me.LinkLabel1.Font).Width
        backgrap.Dispose()
        ' Width is the measured text width plus a 12-pixel margin, so text measuring 100 pixels
        ' gives a width of 112.
        Me.Width = longitud + 12

    End Sub

    'FIN DE PROCEDIMIENTOS

    'INICIO EVENTOS

    Private Sub LinkLabel1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel1.Click
        ' Passes Me as sender, so handlers receive the entry itself rather than the inner link.
        RaiseEvent evento_link(Me, e)
    End Sub

    'FIN EVENTOS

End Class
