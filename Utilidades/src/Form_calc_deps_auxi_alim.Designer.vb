Partial Public Class Form_calc_deps_auxi_alim
  Inherits formulario_resx.form_resx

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
  Friend WithEvents btn_aceptar As System.Windows.Forms.Button
  <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
    Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_calc_deps_auxi_alim))
    Me.btn_aceptar = New System.Windows.Forms.Button()
    Me.Btn_Salir = New System.Windows.Forms.Button()
    Me.PictureBox1 = New System.Windows.Forms.PictureBox()
    Me.Label1 = New System.Windows.Forms.Label()
    Me.Txt_Q = New System.Windows.Forms.TextBox()
    Me.Label4 = New System.Windows.Forms.Label()
    Me.Label5 = New System.Windows.Forms.Label()
    Me.Txt_t = New System.Windows.Forms.TextBox()
    Me.Label6 = New System.Windows.Forms.Label()
    Me.Label7 = New System.Windows.Forms.Label()
    Me.Txt_V = New System.Windows.Forms.TextBox()
    Me.Label8 = New System.Windows.Forms.Label()
    Me.SuspendLayout()
    '
    'btn_aceptar
    '
    Me.btn_aceptar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.btn_aceptar.Font = New System.Drawing.Font("Tahoma", 8.0!)
    Me.btn_aceptar.Location = New System.Drawing.Point(220, 202)
    Me.btn_aceptar.Name = "btn_aceptar"
    Me.btn_aceptar.Size = New System.Drawing.Size(100, 24)
    Me.btn_aceptar.TabIndex = 7
    Me.btn_aceptar.Text = "&Aceptar"
    '
    'Btn_Salir
    '
    Me.Btn_Salir.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.Btn_Salir.Font = New System.Drawing.Font("Tahoma", 8.0!)
    Me.Btn_Salir.Location = New System.Drawing.Point(334, 202)
    Me.Btn_Salir.Name = "Btn_Salir"
    Me.Btn_Salir.Size = New System.Drawing.Size(100, 24)
    Me.Btn_Salir.TabIndex = 8
    Me.Btn_Salir.Text = "&Salir"
    '
    'PictureBox1
    '
    Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
    Me.PictureBox1.Location = New System.Drawing.Point(6, 8)
    Me.PictureBox1.Name = "PictureBox1"
    Me.PictureBox1.Size = New System.Drawing.Size(430, 42)
    Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
    Me.PictureBox1.TabIndex = 9
    Me.PictureBox1.TabStop = False
    '
    'Label1
    '
    Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label1.Location = New System.Drawing.Point(8, 68)
    Me.Label1.Name = "Label1"
    Me.Label1.Size = New System.Drawing.Size(240, 22)
    Me.Label1.TabIndex = 10
    Me.Label1.Text = "Q es el caudal máximo simultáneo:"
    Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'Txt_Q
    '
    Me.Txt_Q.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Txt_Q.Location = New System.Drawing.Point(250, 68)
    Me.Txt_Q.Name = "Txt_Q"
    Me.Txt_Q.Size = New System.Drawing.Size(126, 22)
    Me.Txt_Q.TabIndex = 11
    Me.Txt_Q.Text = "0"
    Me.Txt_Q.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'Label4
    '
    Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label4.Location = New System.Drawing.Point(382, 68)
    Me.Label4.Name = "Label4"
    Me.Label4.Size = New System.Drawing.Size(51, 22)
    Me.Label4.TabIndex = 16
    Me.Label4.Text = "[dm³/s]"
    Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'Label5
    '
    Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label5.Location = New System.Drawing.Point(382, 102)
    Me.Label5.Name = "Label5"
    Me.Label5.Size = New System.Drawing.Size(51, 22)
    Me.Label5.TabIndex = 19
    Me.Label5.Text = "[min]"
    Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'Txt_t
    '
    Me.Txt_t.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Txt_t.Location = New System.Drawing.Point(250, 102)
    Me.Txt_t.Name = "Txt_t"
    Me.Txt_t.Size = New System.Drawing.Size(126, 22)
    Me.Txt_t.TabIndex = 18
    Me.Txt_t.Text = "0"
    Me.Txt_t.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'Label6
    '
    Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label6.Location = New System.Drawing.Point(8, 102)
    Me.Label6.Name = "Label6"
    Me.Label6.Size = New System.Drawing.Size(240, 22)
    Me.Label6.TabIndex = 17
    Me.Label6.Text = "t es el tiempo estimado (de 15 a 20):"
    Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'Label7
    '
    Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label7.Location = New System.Drawing.Point(382, 152)
    Me.Label7.Name = "Label7"
    Me.Label7.Size = New System.Drawing.Size(51, 22)
    Me.Label7.TabIndex = 22
    Me.Label7.Text = "[l]"
    Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'Txt_V
    '
    Me.Txt_V.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
    Me.Txt_V.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Txt_V.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Txt_V.Location = New System.Drawing.Point(250, 152)
    Me.Txt_V.Name = "Txt_V"
    Me.Txt_V.ReadOnly = True
    Me.Txt_V.Size = New System.Drawing.Size(126, 22)
    Me.Txt_V.TabIndex = 21
    Me.Txt_V.Text = "0"
    Me.Txt_V.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'Label8
    '
    Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label8.Location = New System.Drawing.Point(8, 152)
    Me.Label8.Name = "Label8"
    Me.Label8.Size = New System.Drawing.Size(240, 22)
    Me.Label8.TabIndex = 20
    Me.Label8.Text = "V es el volumen del depósito:"
    Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'Form_calc_deps_auxi_alim
    '
    Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
    Me.BackColor = System.Drawing.Color.White
    Me.ClientSize = New System.Drawing.Size(442, 236)
    Me.Controls.Add(Me.Label7)
    Me.Controls.Add(Me.Txt_V)
    Me.Controls.Add(Me.Label8)
    Me.Controls.Add(Me.Label5)
    Me.Controls.Add(Me.Txt_t)
    Me.Controls.Add(Me.Label6)
    Me.Controls.Add(Me.Label4)
    Me.Controls.Add(Me.Txt_Q)
    Me.Controls.Add(Me.Label1)
    Me.Controls.Add(Me.PictureBox1)
    Me.Controls.Add(Me.Btn_Salir)
    Me.Controls.Add(Me.btn_aceptar)
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
    Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
    Me.MaximizeBox = False
    Me.MaximumSize = New System.Drawing.Size(450, 270)
    Me.MinimizeBox = False
    Me.Name = "Form_calc_deps_auxi_alim"
    Me.ShowInTaskbar = False
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
    Me.Text = "Cálculo del depósito auxiliar de alimentación"
    Me.ResumeLayout(False)

  End Sub

  Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
  Friend WithEvents Label1 As System.Windows.Forms.Label
  Friend WithEvents Txt_Q As System.Windows.Forms.TextBox
  Friend WithEvents Label4 As System.Windows.Forms.Label
  Friend WithEvents Label5 As System.Windows.Forms.Label
  Friend WithEvents Txt_t As System.Windows.Forms.TextBox
  Friend WithEvents Label6 As System.Windows.Forms.Label
  Friend WithEvents Label7 As System.Windows.Forms.Label
  Friend WithEvents Txt_V As System.Windows.Forms.TextBox
  Friend WithEvents Label8 As System.Windows.Forms.Label
  Friend WithEvents Btn_Salir As System.Windows.Forms.Button

End Class
