<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Ctrl_seccion_item
    Inherits System.Windows.Forms.UserControl

    'UserControl1 overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Txt_sec_01 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_tip_01 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_den_01 As System.Windows.Forms.TextBox

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Txt_sec_01 = New System.Windows.Forms.TextBox
        Me.Txt_tip_01 = New System.Windows.Forms.TextBox
        Me.Txt_den_01 = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'Txt_sec_01
        '
        Me.Txt_sec_01.AutoSize = False
        Me.Txt_sec_01.BackColor = System.Drawing.Color.White
        Me.Txt_sec_01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_sec_01.Location = New System.Drawing.Point(537, 1)
        Me.Txt_sec_01.Name = "Txt_sec_01"
        Me.Txt_sec_01.Size = New System.Drawing.Size(230, 22)
        Me.Txt_sec_01.TabIndex = 5
        Me.Txt_sec_01.Text = ""
        '
        'Txt_tip_01
        '
        Me.Txt_tip_01.AutoSize = False
        Me.Txt_tip_01.BackColor = System.Drawing.Color.White
        Me.Txt_tip_01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_tip_01.Location = New System.Drawing.Point(241, 1)
        Me.Txt_tip_01.Name = "Txt_tip_01"
        Me.Txt_tip_01.Size = New System.Drawing.Size(294, 22)
        Me.Txt_tip_01.TabIndex = 4
        Me.Txt_tip_01.Text = ""
        '
        'Txt_den_01
        '
        Me.Txt_den_01.AutoSize = False
        Me.Txt_den_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Txt_den_01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_den_01.Location = New System.Drawing.Point(1, 1)
        Me.Txt_den_01.Name = "Txt_den_01"
        Me.Txt_den_01.ReadOnly = True
        Me.Txt_den_01.Size = New System.Drawing.Size(238, 22)
        Me.Txt_den_01.TabIndex = 3
        Me.Txt_den_01.Text = "Acometida"
        '
        'Ctrl_seccion_item
        '
        Me.Controls.Add(Me.Txt_sec_01)
        Me.Controls.Add(Me.Txt_tip_01)
        Me.Controls.Add(Me.Txt_den_01)
        Me.Name = "Ctrl_seccion_item"
        Me.Size = New System.Drawing.Size(768, 24)
        Me.ResumeLayout(False)

    End Sub

End Class
