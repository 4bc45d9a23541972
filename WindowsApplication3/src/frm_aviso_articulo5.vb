''' <summary>
''' Shows a notice whose six labels are filled by cambia_valores, and closes itself on the first
''' timer tick after loading, or sooner when the close label is clicked.
''' </summary>
Public Class frm_aviso_articulo5

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub frm_aviso_articulo5_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Timer1.Enabled = True
        Timer1.Start()
    End Sub
    ''' <summary>
    ''' valor must hold at least six elements, or indexing throws IndexOutOfRangeException; any
    ''' elements past the sixth are ignored.
    ''' </summary>
    Public Sub cambia_valores(ByVal valor() As String)
        lb_limite1.Text = valor(0)
        lb_limite2.Text = valor(1)
        lb_limite3.Text = valor(2)
        lb_limite4.Text = valor(3)
        lb_limite5.Text = valor(4)
        lb_limite6.Text = valor(5)

    End Sub

    Private Sub lb_cierra_form_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb_cierra_form.Click
        Me.Close()
    End Sub
End Class
