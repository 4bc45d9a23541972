Partial Public Class Form_Barra_de_Progreso
    Inherits formulario_resx.form_resx

#Region " Windows Form Designer generated code "

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents btn_Cancelar As System.Windows.Forms.Button
    Friend WithEvents WinRoundPanel1 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_arquivo As System.Windows.Forms.Label
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_Barra_de_Progreso))
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.btn_Cancelar = New System.Windows.Forms.Button()
        Me.WinRoundPanel1 = New System.Windows.Forms.Panel()
        Me.lbl_arquivo = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.WinRoundPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(16, 128)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(496, 16)
        Me.ProgressBar1.TabIndex = 1
        '
        'btn_Cancelar
        '
        Me.btn_Cancelar.BackColor = System.Drawing.Color.White
        Me.btn_Cancelar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_Cancelar.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.btn_Cancelar.Location = New System.Drawing.Point(384, 156)
        Me.btn_Cancelar.Name = "btn_Cancelar"
        Me.btn_Cancelar.Size = New System.Drawing.Size(128, 24)
        Me.btn_Cancelar.TabIndex = 3
        Me.btn_Cancelar.Text = "Cancelar"
        '
        'WinRoundPanel1
        '
        Me.WinRoundPanel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.WinRoundPanel1.BackColor = System.Drawing.Color.White
        Me.WinRoundPanel1.Controls.Add(Me.lbl_arquivo)
        Me.WinRoundPanel1.Controls.Add(Me.PictureBox1)
        Me.WinRoundPanel1.Controls.Add(Me.btn_Cancelar)
        Me.WinRoundPanel1.Controls.Add(Me.ProgressBar1)
        Me.WinRoundPanel1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WinRoundPanel1.Location = New System.Drawing.Point(0, 0)
        Me.WinRoundPanel1.Name = "WinRoundPanel1"
        Me.WinRoundPanel1.Size = New System.Drawing.Size(528, 242)
        Me.WinRoundPanel1.TabIndex = 4
        '
        'lbl_arquivo
        '
        Me.lbl_arquivo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.lbl_arquivo.Location = New System.Drawing.Point(22, 72)
        Me.lbl_arquivo.Name = "lbl_arquivo"
        Me.lbl_arquivo.Size = New System.Drawing.Size(488, 48)
        Me.lbl_arquivo.TabIndex = 4
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(22, 8)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(490, 64)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'Form_Barra_de_Progreso
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(538, 192)
        Me.Controls.Add(Me.WinRoundPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(544, 224)
        Me.MinimumSize = New System.Drawing.Size(544, 224)
        Me.Name = "Form_Barra_de_Progreso"
        Me.Text = "Exportando proxecto..."
        Me.Controls.SetChildIndex(Me.WinRoundPanel1, 0)
        Me.WinRoundPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
