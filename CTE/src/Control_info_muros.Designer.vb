<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Control_info_muros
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
    Friend WithEvents Lbl_nmuros As System.Windows.Forms.Label

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents pnl_datos As System.Windows.Forms.Panel
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents Lbl_muro As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Lbl_nmuros = New System.Windows.Forms.Label()
        Me.pnl_datos = New System.Windows.Forms.Panel()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.Lbl_muro = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Lbl_nmuros
        '
        Me.Lbl_nmuros.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_nmuros.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_nmuros.ForeColor = System.Drawing.Color.Black
        Me.Lbl_nmuros.Location = New System.Drawing.Point(0, 0)
        Me.Lbl_nmuros.Name = "Lbl_nmuros"
        Me.Lbl_nmuros.Size = New System.Drawing.Size(355, 26)
        Me.Lbl_nmuros.TabIndex = 0
        Me.Lbl_nmuros.Text = "Grados de impermeabilidad utilizados en los muros"
        Me.Lbl_nmuros.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnl_datos
        '
        Me.pnl_datos.AutoScroll = True
        Me.pnl_datos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnl_datos.Location = New System.Drawing.Point(0, 54)
        Me.pnl_datos.Name = "pnl_datos"
        Me.pnl_datos.Size = New System.Drawing.Size(378, 120)
        Me.pnl_datos.TabIndex = 2
        '
        'Lbl_muro
        '
        Me.Lbl_muro.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_muro.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_muro.ForeColor = System.Drawing.Color.Black
        Me.Lbl_muro.Location = New System.Drawing.Point(0, 25)
        Me.Lbl_muro.Name = "Lbl_muro"
        Me.Lbl_muro.Size = New System.Drawing.Size(236, 28)
        Me.Lbl_muro.TabIndex = 3
        Me.Lbl_muro.Text = "Muro"
        Me.Lbl_muro.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(235, 25)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(120, 28)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Grado de impermeabilidad"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Control_info_muros
        '
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Controls.Add(Me.Lbl_nmuros)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Lbl_muro)
        Me.Controls.Add(Me.pnl_datos)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "Control_info_muros"
        Me.Size = New System.Drawing.Size(378, 175)
        Me.ResumeLayout(False)

    End Sub

End Class
