<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_Mensaxe_Actualizando
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents pnl_info_actualizacion As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_mensaxe As System.Windows.Forms.Label

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_Mensaxe_Actualizando))
        Me.pnl_info_actualizacion = New System.Windows.Forms.Panel
        Me.lbl_mensaxe = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.pnl_info_actualizacion.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnl_info_actualizacion
        '
        Me.pnl_info_actualizacion.BackColor = System.Drawing.Color.White
        Me.pnl_info_actualizacion.Controls.Add(Me.lbl_mensaxe)
        Me.pnl_info_actualizacion.Controls.Add(Me.PictureBox1)
        Me.pnl_info_actualizacion.Location = New System.Drawing.Point(8, 8)
        Me.pnl_info_actualizacion.Name = "pnl_info_actualizacion"
        Me.pnl_info_actualizacion.Size = New System.Drawing.Size(416, 152)
        Me.pnl_info_actualizacion.TabIndex = 1
        '
        'lbl_mensaxe
        '
        Me.lbl_mensaxe.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.lbl_mensaxe.Location = New System.Drawing.Point(24, 88)
        Me.lbl_mensaxe.Name = "lbl_mensaxe"
        Me.lbl_mensaxe.Size = New System.Drawing.Size(360, 40)
        Me.lbl_mensaxe.TabIndex = 1
        Me.lbl_mensaxe.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(32, 24)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(352, 54)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'Form_Mensaxe_Actualizando
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(432, 168)
        Me.Controls.Add(Me.pnl_info_actualizacion)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form_Mensaxe_Actualizando"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form_Mensaxe_Actualizando"
        Me.pnl_info_actualizacion.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
