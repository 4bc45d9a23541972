''' <summary>
''' Displays one image in a window sized to fit it, with an optional caption label. Setting Imaxe
''' stores the image, hands it to the picture box, then sizes the picture box and the form to the
''' image's pixel size; the form's Resize handler repeats that sizing, so while an image is set the
''' window returns to that size. The height adds the picture box's top offset plus 30 when the
''' caption shows and 10 otherwise; an empty or Nothing caption hides the label, so setting
''' TituloImaxe before Imaxe keeps the height right.
''' </summary>
Public Class Form_mostrar_imaxe

    Public Sub New()
        MyBase.New()

        'Chamada necesaria para o deseñador.
        InitializeComponent()

        'Engadir calquera inicialización despois da chamada a 
        'InitializeComponent
    End Sub

    Private _imaxe As System.Drawing.Image
    Public Property TituloImaxe() As String
        Get
            Return Lbl_Titulo_Imaxe.Text
        End Get
        Set(ByVal Value As String)
            If Value = "" Then
                Lbl_Titulo_Imaxe.Visible = False
            ElseIf Value Is Nothing Then
                Lbl_Titulo_Imaxe.Visible = False
            Else
                Lbl_Titulo_Imaxe.Visible = True
            End If

            Lbl_Titulo_Imaxe.Text = Value
        End Set
    End Property

    Public Property Imaxe() As System.Drawing.Image
        Get
            Return Pbx_imaxe.Image
        End Get
        Set(ByVal Value As System.Drawing.Image)
            _imaxe = Value
            Pbx_imaxe.Image = Value
            ponher_dimensions_imaxe()
        End Set
    End Property

    Private Sub ponher_dimensions_imaxe()
        If Not _imaxe Is Nothing Then
            Pbx_imaxe.Width = _imaxe.Width
            Pbx_imaxe.Height = _imaxe.Height
            Width = _imaxe.Width
            If Me.Lbl_Titulo_Imaxe.Visible Then
                Height = _imaxe.Height + Pbx_imaxe.Top + 30
            Else
                Height = _imaxe.Height + Pbx_imaxe.Top + 10
            End If

        End If
    End Sub

    Private Sub Form_mostrar_imaxe_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        ponher_dimensions_imaxe()
    End Sub

    Public Property TituloFormulario() As String
        Get
            Return Text
        End Get
        Set(ByVal Value As String)
            Text = Value
        End Set
    End Property

End Class
