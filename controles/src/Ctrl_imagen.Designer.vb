Partial Class Ctrl_imagen
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents Pnl As System.Windows.Forms.Panel

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Friend WithEvents Lbl_titulo As System.Windows.Forms.Label
    Friend WithEvents Pctbox As System.Windows.Forms.PictureBox
    Friend WithEvents TolTip As System.Windows.Forms.ToolTip

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.Pnl = New System.Windows.Forms.Panel
        Me.Pctbox = New System.Windows.Forms.PictureBox
        Me.Lbl_titulo = New System.Windows.Forms.Label
        Me.TolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.Pnl.SuspendLayout()
        Me.SuspendLayout()
        '
        'Pnl
        '
        Me.Pnl.Controls.Add(Me.Pctbox)
        Me.Pnl.Controls.Add(Me.Lbl_titulo)
        Me.Pnl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Pnl.Location = New System.Drawing.Point(0, 0)
        Me.Pnl.Name = "Pnl"
        Me.Pnl.Size = New System.Drawing.Size(376, 252)
        Me.Pnl.TabIndex = 0
        '
        'Pctbox
        '
        Me.Pctbox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Pctbox.Location = New System.Drawing.Point(0, 26)
        Me.Pctbox.Name = "Pctbox"
        Me.Pctbox.Size = New System.Drawing.Size(376, 226)
        Me.Pctbox.TabIndex = 1
        Me.Pctbox.TabStop = False
        '
        'Lbl_titulo
        '
        Me.Lbl_titulo.Dock = System.Windows.Forms.DockStyle.Top
        Me.Lbl_titulo.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_titulo.Location = New System.Drawing.Point(0, 0)
        Me.Lbl_titulo.Name = "Lbl_titulo"
        Me.Lbl_titulo.Size = New System.Drawing.Size(376, 26)
        Me.Lbl_titulo.TabIndex = 0
        Me.Lbl_titulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TolTip
        '
        Me.TolTip.AutoPopDelay = 5000
        Me.TolTip.InitialDelay = 1
        Me.TolTip.ReshowDelay = 100
        '
        'Ctrl_imagen
        '
        Me.Controls.Add(Me.Pnl)
        Me.Name = "Ctrl_imagen"
        Me.Size = New System.Drawing.Size(376, 252)
        Me.Pnl.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
