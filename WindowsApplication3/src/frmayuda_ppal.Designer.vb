Partial Class frmayuda_ppal

#Region " Código generado por el Diseñador de Windows Forms "

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents RadioButton11 As System.Windows.Forms.RadioButton

    Friend WithEvents RadioButton12 As System.Windows.Forms.RadioButton

    Friend WithEvents RadioButton13 As System.Windows.Forms.RadioButton

    Friend WithEvents RadioButton14 As System.Windows.Forms.RadioButton

    Friend WithEvents RadioButton15 As System.Windows.Forms.RadioButton

    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton

    Friend WithEvents RadioButton7 As System.Windows.Forms.RadioButton

    Friend WithEvents RadioButton8 As System.Windows.Forms.RadioButton

    Friend WithEvents RadioButton9 As System.Windows.Forms.RadioButton

    Friend WithEvents RadioButton10 As System.Windows.Forms.RadioButton
    Public WithEvents Label_titulo As System.Windows.Forms.Label
    Public WithEvents lb_descripcion As System.Windows.Forms.Label
    Public WithEvents Lb_aviso As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    'Puede modificarse en el Diseñador de Windows Forms.  
    'No lo modifique en el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmayuda_ppal))
        Me.RadioButton11 = New System.Windows.Forms.RadioButton
        Me.RadioButton12 = New System.Windows.Forms.RadioButton
        Me.RadioButton13 = New System.Windows.Forms.RadioButton
        Me.RadioButton14 = New System.Windows.Forms.RadioButton
        Me.RadioButton15 = New System.Windows.Forms.RadioButton
        Me.RadioButton6 = New System.Windows.Forms.RadioButton
        Me.RadioButton7 = New System.Windows.Forms.RadioButton
        Me.RadioButton8 = New System.Windows.Forms.RadioButton
        Me.RadioButton9 = New System.Windows.Forms.RadioButton
        Me.RadioButton10 = New System.Windows.Forms.RadioButton
        Me.Label_titulo = New System.Windows.Forms.Label
        Me.lb_descripcion = New System.Windows.Forms.Label
        Me.Lb_aviso = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.SuspendLayout()
        '
        'RadioButton11
        '
        Me.RadioButton11.Location = New System.Drawing.Point(8, 72)
        Me.RadioButton11.Name = "RadioButton11"
        Me.RadioButton11.TabIndex = 15
        Me.RadioButton11.Text = "RadioButton11"
        '
        'RadioButton12
        '
        Me.RadioButton12.Location = New System.Drawing.Point(8, 96)
        Me.RadioButton12.Name = "RadioButton12"
        Me.RadioButton12.TabIndex = 14
        Me.RadioButton12.Text = "RadioButton12"
        '
        'RadioButton13
        '
        Me.RadioButton13.Location = New System.Drawing.Point(8, 48)
        Me.RadioButton13.Name = "RadioButton13"
        Me.RadioButton13.TabIndex = 13
        Me.RadioButton13.Text = "RadioButton13"
        '
        'RadioButton14
        '
        Me.RadioButton14.Location = New System.Drawing.Point(8, 32)
        Me.RadioButton14.Name = "RadioButton14"
        Me.RadioButton14.TabIndex = 12
        Me.RadioButton14.Text = "RadioButton14"
        '
        'RadioButton15
        '
        Me.RadioButton15.Location = New System.Drawing.Point(8, 16)
        Me.RadioButton15.Name = "RadioButton15"
        Me.RadioButton15.Size = New System.Drawing.Size(176, 16)
        Me.RadioButton15.TabIndex = 11
        Me.RadioButton15.Text = "RadioButton15"
        '
        'RadioButton6
        '
        Me.RadioButton6.Location = New System.Drawing.Point(8, 80)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.TabIndex = 10
        Me.RadioButton6.Text = "RadioButton6"
        '
        'RadioButton7
        '
        Me.RadioButton7.Location = New System.Drawing.Point(8, 104)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.TabIndex = 9
        Me.RadioButton7.Text = "RadioButton7"
        '
        'RadioButton8
        '
        Me.RadioButton8.Location = New System.Drawing.Point(8, 56)
        Me.RadioButton8.Name = "RadioButton8"
        Me.RadioButton8.TabIndex = 8
        Me.RadioButton8.Text = "RadioButton8"
        '
        'RadioButton9
        '
        Me.RadioButton9.Location = New System.Drawing.Point(8, 40)
        Me.RadioButton9.Name = "RadioButton9"
        Me.RadioButton9.TabIndex = 7
        Me.RadioButton9.Text = "RadioButton9"
        '
        'RadioButton10
        '
        Me.RadioButton10.Location = New System.Drawing.Point(8, 24)
        Me.RadioButton10.Name = "RadioButton10"
        Me.RadioButton10.Size = New System.Drawing.Size(176, 16)
        Me.RadioButton10.TabIndex = 6
        Me.RadioButton10.Text = "RadioButton10"
        '
        'Label_titulo
        '
        Me.Label_titulo.Font = New System.Drawing.Font("Verdana", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_titulo.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Label_titulo.Location = New System.Drawing.Point(24, 8)
        Me.Label_titulo.Name = "Label_titulo"
        Me.Label_titulo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label_titulo.Size = New System.Drawing.Size(776, 110)
        Me.Label_titulo.TabIndex = 3
        Me.Label_titulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb_descripcion
        '
        Me.lb_descripcion.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_descripcion.Location = New System.Drawing.Point(68, 120)
        Me.lb_descripcion.Name = "lb_descripcion"
        Me.lb_descripcion.Size = New System.Drawing.Size(680, 338)
        Me.lb_descripcion.TabIndex = 6
        '
        'Lb_aviso
        '
        Me.Lb_aviso.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb_aviso.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Lb_aviso.Location = New System.Drawing.Point(148, 312)
        Me.Lb_aviso.Name = "Lb_aviso"
        Me.Lb_aviso.Size = New System.Drawing.Size(304, 128)
        Me.Lb_aviso.TabIndex = 7
        Me.Lb_aviso.Text = "Página en construcción"
        Me.Lb_aviso.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lb_aviso.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.Location = New System.Drawing.Point(448, 460)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(360, 144)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 8
        Me.PictureBox1.TabStop = False
        '
        'frmayuda_ppal
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(833, 632)
        Me.Controls.Add(Me.Label_titulo)
        Me.Controls.Add(Me.lb_descripcion)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Lb_aviso)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(100, 186)
        Me.Name = "frmayuda_ppal"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
