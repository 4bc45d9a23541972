<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Control_item_plano
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents Txt_cod_plano As System.Windows.Forms.TextBox
    Friend WithEvents Txt_desc_plano As System.Windows.Forms.TextBox
    Friend WithEvents Txt_enlace_plano As System.Windows.Forms.TextBox
    Friend WithEvents btn_examinar As System.Windows.Forms.Button

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Txt_cod_plano = New System.Windows.Forms.TextBox()
        Me.Txt_desc_plano = New System.Windows.Forms.TextBox()
        Me.Txt_enlace_plano = New System.Windows.Forms.TextBox()
        Me.btn_examinar = New System.Windows.Forms.Button()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.SuspendLayout()
        '
        'Txt_cod_plano
        '
        Me.Txt_cod_plano.AutoSize = False
        Me.Txt_cod_plano.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_cod_plano.Location = New System.Drawing.Point(1, 1)
        Me.Txt_cod_plano.Name = "Txt_cod_plano"
        Me.Txt_cod_plano.Size = New System.Drawing.Size(148, 23)
        Me.Txt_cod_plano.TabIndex = 0
        Me.Txt_cod_plano.Text = ""
        '
        'Txt_desc_plano
        '
        Me.Txt_desc_plano.AutoSize = False
        Me.Txt_desc_plano.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_desc_plano.Location = New System.Drawing.Point(151, 1)
        Me.Txt_desc_plano.Name = "Txt_desc_plano"
        Me.Txt_desc_plano.Size = New System.Drawing.Size(318, 23)
        Me.Txt_desc_plano.TabIndex = 1
        Me.Txt_desc_plano.Text = ""
        '
        'Txt_enlace_plano
        '
        Me.Txt_enlace_plano.AutoSize = False
        Me.Txt_enlace_plano.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_enlace_plano.Location = New System.Drawing.Point(471, 1)
        Me.Txt_enlace_plano.Name = "Txt_enlace_plano"
        Me.Txt_enlace_plano.Size = New System.Drawing.Size(233, 23)
        Me.Txt_enlace_plano.TabIndex = 2
        Me.Txt_enlace_plano.Text = ""
        '
        'btn_examinar
        '
        Me.btn_examinar.BackColor = System.Drawing.Color.White
        Me.btn_examinar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_examinar.Location = New System.Drawing.Point(706, 1)
        Me.btn_examinar.Name = "btn_examinar"
        Me.btn_examinar.Size = New System.Drawing.Size(63, 23)
        Me.btn_examinar.TabIndex = 3
        Me.btn_examinar.Text = "Buscar..."
        '
        'Control_item_plano
        '
        Me.Controls.Add(Me.btn_examinar)
        Me.Controls.Add(Me.Txt_enlace_plano)
        Me.Controls.Add(Me.Txt_desc_plano)
        Me.Controls.Add(Me.Txt_cod_plano)
        Me.Name = "Control_item_plano"
        Me.Size = New System.Drawing.Size(770, 25)
        Me.ResumeLayout(False)

    End Sub

End Class
