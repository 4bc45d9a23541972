''' <summary>
''' Value pickers of the CTE DB-HE appendix E tables that form_tipo_cerr_huecos opens: E.10
''' (absorptivity of the frame, alfa) and E.11 to E.15 (shading factor). The tables' figures are not
''' shipped with the program, so the value read from the table is typed in; valor holds it after OK.
''' </summary>
Public Class Form_Tabla_E10
    Inherits System.Windows.Forms.Form

    Public valor As Double
    Private WithEvents tb_valor As New System.Windows.Forms.TextBox
    Private WithEvents btn_aceptar As New System.Windows.Forms.Button
    Private btn_cancelar As New System.Windows.Forms.Button

    Public Sub New()
        Me.New("Tabla E.10")
    End Sub

    Protected Sub New(ByVal titulo As String)
        Me.Text = titulo
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        Me.StartPosition = FormStartPosition.CenterParent
        Me.ClientSize = New Size(240, 80)
        tb_valor.SetBounds(12, 12, 216, 20)
        btn_aceptar.SetBounds(72, 44, 75, 24)
        btn_aceptar.Text = "Aceptar"
        btn_cancelar.SetBounds(153, 44, 75, 24)
        btn_cancelar.Text = "Cancelar"
        btn_cancelar.DialogResult = DialogResult.Cancel
        Me.Controls.AddRange(New Control() {tb_valor, btn_aceptar, btn_cancelar})
        Me.AcceptButton = btn_aceptar
        Me.CancelButton = btn_cancelar
    End Sub

    Private Sub btn_aceptar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_aceptar.Click
        If tb_valor.Text.Trim = "" Then Exit Sub
        valor = funciones.funciones.obten_doble(tb_valor.Text)
        Me.DialogResult = DialogResult.OK
    End Sub
End Class

Public Class Form_Tabla_E11_E15
    Inherits Form_Tabla_E10

    Public Sub New()
        MyBase.New("Tablas E.11 - E.15")
    End Sub
End Class
