Partial Class control_DB_HE_ficha_paramentos_peches
    Inherits System.Windows.Forms.Panel

    Friend WithEvents Control_combo_flat1 As controles.control_combo_flat
    Public WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Private components As System.ComponentModel.IContainer
    'dispone de los comonentes del control'
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Control_combo_flat1 = New controles.control_combo_flat()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.SuspendLayout()
        '
        'TextBox1
        '
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1.Location = New System.Drawing.Point(2, 1)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(128, 20)
        Me.TextBox1.TabIndex = 152
        Me.TextBox1.Text = ""
        '
        'Control_combo_flat1
        '
        Me.Control_combo_flat1.BorderColor = System.Drawing.Color.FromArgb(CType(226, Byte), CType(236, Byte), CType(242, Byte))
        Me.Control_combo_flat1.ButtonColor = System.Drawing.SystemColors.Control
        Me.Control_combo_flat1.Location = New System.Drawing.Point(140, 2)
        Me.Control_combo_flat1.Name = "Control_combo_flat1"
        Me.Control_combo_flat1.Size = New System.Drawing.Size(298, 21)
        Me.Control_combo_flat1.TabIndex = 151
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(140, 2)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(298, 21)
        Me.Label1.TabIndex = 153
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'control_DB_HE_ficha_paramentos_peches
        '
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Control_combo_flat1)
        Me.Controls.Add(Me.Label1)
        Me.Size = New System.Drawing.Size(442, 28)
        Me.ResumeLayout(False)

    End Sub
End Class
