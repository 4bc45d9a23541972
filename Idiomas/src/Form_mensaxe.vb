''' <summary>
''' A message dialog. The constructor fills the label and button captions, then lays the form out by
''' calling seleccionar_tipo_mensaxe with a MsgBoxStyle. That choice shows either the information or
''' the warning panel, with a single OK button or with OK and Cancel side by side.
''' </summary>
Public Class Form_mensaxe

    Sub New(ByVal mensaxe As String, Optional ByVal Text_Aceptar As String = "&Aceptar", Optional ByVal Text_Cancelar As String = "&Cancelar", Optional ByVal titulo As String = "Mensaxe", Optional ByVal tipo_msx As MsgBoxStyle = MsgBoxStyle.Information)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        Me.lbl_mensaxe.Text = mensaxe
        Me.btn_aceptar.Text = Text_Aceptar
        Me.btn_cancelar.Text = Text_Cancelar
        ' This must run after InitializeComponent, because it moves and hides controls the
        ' designer creates.
        Me.seleccionar_tipo_mensaxe(tipo_msx)

        ' Add any initialization after the InitializeComponent() call.
    End Sub
    Private Sub btn_aceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_aceptar.Click
        ' On a modally shown form, setting DialogResult already closes the form, so no Close call
        ' is needed here.
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
    Private Sub btn_cancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_cancelar.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub mensaxe_informacion()

        Me.btn_cancelar.Enabled = False
        Me.btn_cancelar.Visible = False
        Me.btn_aceptar.Location = New Point(142, 104)
        Me.pnl_advertencia.Visible = False
        Me.pnl_informacion.Location = New Point(8, 25)
        Me.pnl_informacion.Visible = True
    End Sub
    Private Sub mensaxe_advertencia()
        Me.btn_cancelar.Enabled = False
        Me.btn_cancelar.Visible = False
        Me.btn_aceptar.Location = New Point(142, 104)
        Me.pnl_informacion.Visible = False
        Me.pnl_advertencia.Location = New Point(8, 25)
        Me.pnl_advertencia.Visible = True
    End Sub
    Private Sub mensaxe_defaultbutton2()
        Me.btn_cancelar.Enabled = True
        Me.btn_cancelar.Visible = True
        Me.btn_cancelar.Location = New Point(216, 104)
        Me.btn_aceptar.Location = New Point(74, 104)
        Me.pnl_advertencia.Visible = False
        Me.pnl_informacion.Location = New Point(8, 25)
        Me.pnl_informacion.Visible = True

    End Sub
    Public Sub seleccionar_tipo_mensaxe(ByVal tipo_mensaxe As MsgBoxStyle)
        ' Matching compares the whole value, so combined flags fall to Case Else: Exclamation (48)
        ' Or DefaultButton2 (256) gives 304 and shows the information layout.
        Select Case tipo_mensaxe
            Case MsgBoxStyle.Exclamation
                mensaxe_advertencia()
            ' This is the only layout that shows Cancel.
            Case MsgBoxStyle.DefaultButton2
                mensaxe_defaultbutton2()
            Case Else
                mensaxe_informacion()
        End Select
    End Sub


End Class
