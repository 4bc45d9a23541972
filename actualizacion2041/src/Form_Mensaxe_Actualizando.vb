Public Class Form_Mensaxe_Actualizando

    ''' <summary>
    ''' Passes straight through to the label; the form keeps no copy of the text.
    ''' </summary>
    Public Property mensaxe() As String
        Set(ByVal value As String)
            lbl_mensaxe.Text = value
        End Set
        Get
            Return lbl_mensaxe.Text
        End Get
    End Property

    Public Sub New()
        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().

    End Sub
End Class
