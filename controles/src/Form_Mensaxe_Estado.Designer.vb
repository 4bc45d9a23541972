Partial Class Form_Mensaxe_Estado
    Inherits formulario_resx.form_resx

    'Form reemplaza a Dispose para limpiar la lista de componentes.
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
    Friend WithEvents Btn_Cancelar As System.Windows.Forms.Button
    Friend WithEvents Lbl_mensaxe As System.Windows.Forms.Label

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_Mensaxe_Estado))
        Me.pnl_info_actualizacion = New System.Windows.Forms.Panel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Lbl_mensaxe = New System.Windows.Forms.Label()
        Me.Btn_Cancelar = New System.Windows.Forms.Button()
        Me.pnl_info_actualizacion.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnl_info_actualizacion
        '
        Me.pnl_info_actualizacion.BackColor = System.Drawing.Color.White
        Me.pnl_info_actualizacion.Controls.Add(Me.PictureBox1)
        Me.pnl_info_actualizacion.Controls.Add(Me.Lbl_mensaxe)
        Me.pnl_info_actualizacion.Controls.Add(Me.Btn_Cancelar)
        Me.pnl_info_actualizacion.Location = New System.Drawing.Point(8, 8)
        Me.pnl_info_actualizacion.Name = "pnl_info_actualizacion"
        Me.pnl_info_actualizacion.Size = New System.Drawing.Size(298, 72)
        Me.pnl_info_actualizacion.TabIndex = 1
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(250, 2)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(42, 70)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'Lbl_mensaxe
        '
        Me.Lbl_mensaxe.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_mensaxe.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lbl_mensaxe.Location = New System.Drawing.Point(6, 10)
        Me.Lbl_mensaxe.Name = "Lbl_mensaxe"
        Me.Lbl_mensaxe.Size = New System.Drawing.Size(244, 32)
        Me.Lbl_mensaxe.TabIndex = 1
        Me.Lbl_mensaxe.Text = "Visualizando documento"
        Me.Lbl_mensaxe.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Btn_Cancelar
        '
        Me.Btn_Cancelar.BackColor = System.Drawing.Color.White
        Me.Btn_Cancelar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Cancelar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Btn_Cancelar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_Cancelar.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Btn_Cancelar.Location = New System.Drawing.Point(90, 46)
        Me.Btn_Cancelar.Name = "Btn_Cancelar"
        Me.Btn_Cancelar.Size = New System.Drawing.Size(116, 22)
        Me.Btn_Cancelar.TabIndex = 2
        Me.Btn_Cancelar.Text = "&Cancelar"
        '
        'Form_Mensaxe_Estado
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(314, 88)
        Me.Controls.Add(Me.pnl_info_actualizacion)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form_Mensaxe_Estado"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Form_Mensaxe_Estado"
        Me.Controls.SetChildIndex(Me.pnl_info_actualizacion, 0)
        Me.pnl_info_actualizacion.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
