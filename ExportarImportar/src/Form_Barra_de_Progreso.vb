Imports formulario_resx.form_resx

Partial Public Class Form_Barra_de_Progreso

    Public mensaxe As String
    ' The window that opened this one, set before it is shown.
    Public formulario_padre As Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Public cancelar As Boolean = False

    Private Sub btn_Cancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Cancelar.Click
        cancelar = True
    End Sub

    Public Sub setPorcentaxe(ByVal porcentaxe As Integer)
        ' Must be 0 to 100, the bar's default range; other values throw
        ' ArgumentOutOfRangeException.
        ProgressBar1.Value = porcentaxe
    End Sub

    Public Sub setNomeArquivo(ByVal nome As String)

        ' Set mensaxe first; if it is Nothing, only the name shows.
        lbl_arquivo.Text = mensaxe + nome
    End Sub
End Class
