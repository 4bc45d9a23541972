Partial Class Form_DB_HE
    Inherits formulario_resx.form_resx

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart38()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_DB_HE))
        Me.TransPanel5.BackColor = System.Drawing.Color.White
        Me.TransPanel5.Controls.Add(Me.Groupb4)
        Me.TransPanel5.Controls.Add(Me.Groupb5)
        Me.TransPanel5.Controls.Add(Me.Groupb6)
        Me.TransPanel5.Controls.Add(Me.Groupb7)
        Me.TransPanel5.Controls.Add(Me.Groupb8)
        Me.TransPanel5.Controls.Add(Me.Groupb9)
        Me.TransPanel5.Controls.Add(Me.Groupb10)
        Me.TransPanel5.Controls.Add(Me.Groupb11)
        Me.TransPanel5.Controls.Add(Me.Groupb12)
        Me.TransPanel5.DATO10 = Nothing
        Me.TransPanel5.DATO11 = Nothing
        Me.TransPanel5.DATO11a = Nothing
        Me.TransPanel5.DATO12 = Nothing
        Me.TransPanel5.DATO3 = Nothing
        Me.TransPanel5.DATO8 = Nothing
        Me.TransPanel5.DATO9 = Nothing
        Me.TransPanel5.Location = New System.Drawing.Point(12, 132)
        Me.TransPanel5.Name = "TransPanel5"
        Me.TransPanel5.Size = New System.Drawing.Size(724, 376)
        Me.TransPanel5.TabIndex = 176
        '
        'Groupb4
        '
        Me.Groupb4.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb4.Controls.Add(Me.PictureBox1)
        Me.Groupb4.Controls.Add(Me.Label120)
        Me.Groupb4.Controls.Add(Me.lb_ficha2_max_baixa1)
        Me.Groupb4.Controls.Add(Me.lb_ficha2_proy_baixa1)
        Me.Groupb4.Location = New System.Drawing.Point(4, -4)
        Me.Groupb4.Name = "Groupb4"
        Me.Groupb4.Size = New System.Drawing.Size(712, 40)
        Me.Groupb4.TabIndex = 185
        Me.Groupb4.TabStop = False
        Me.Groupb4.Text = Nothing
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(592, 16)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 217
        Me.PictureBox1.TabStop = False
        '
        'Label120
        '
        Me.Label120.Location = New System.Drawing.Point(128, 12)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(344, 23)
        Me.Label120.TabIndex = 6
        Me.Label120.Text = "Muros de fachada"
        Me.Label120.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb_ficha2_max_baixa1
        '
        Me.lb_ficha2_max_baixa1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_ficha2_max_baixa1.Location = New System.Drawing.Point(620, 12)
        Me.lb_ficha2_max_baixa1.Name = "lb_ficha2_max_baixa1"
        Me.lb_ficha2_max_baixa1.Size = New System.Drawing.Size(84, 24)
        Me.lb_ficha2_max_baixa1.TabIndex = 16
        Me.lb_ficha2_max_baixa1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lb_ficha2_proy_baixa1
        '
        Me.lb_ficha2_proy_baixa1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_ficha2_proy_baixa1.Location = New System.Drawing.Point(500, 12)
        Me.lb_ficha2_proy_baixa1.Name = "lb_ficha2_proy_baixa1"
        Me.lb_ficha2_proy_baixa1.Size = New System.Drawing.Size(84, 24)
        Me.lb_ficha2_proy_baixa1.TabIndex = 15
        Me.lb_ficha2_proy_baixa1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Groupb5
        '
        Me.Groupb5.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb5.Controls.Add(Me.PictureBox3)
        Me.Groupb5.Controls.Add(Me.tb_ficha2_baixa1)
        Me.Groupb5.Controls.Add(Me.Label121)
        Me.Groupb5.Controls.Add(Me.lb_ficha2_max_baixa2)
        Me.Groupb5.Controls.Add(Me.ck_ficha2_baixa1)
        Me.Groupb5.Location = New System.Drawing.Point(4, 28)
        Me.Groupb5.Name = "Groupb5"
        Me.Groupb5.Size = New System.Drawing.Size(712, 60)
        Me.Groupb5.TabIndex = 186
        Me.Groupb5.TabStop = False
        Me.Groupb5.Text = Nothing
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(592, 24)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 217
        Me.PictureBox3.TabStop = False
        '
        'tb_ficha2_baixa1
        '
        Me.tb_ficha2_baixa1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_ficha2_baixa1.Location = New System.Drawing.Point(500, 20)
        Me.tb_ficha2_baixa1.Name = "tb_ficha2_baixa1"
        Me.tb_ficha2_baixa1.Size = New System.Drawing.Size(84, 24)
        Me.tb_ficha2_baixa1.TabIndex = 185
        Me.tb_ficha2_baixa1.Text = ""
        Me.tb_ficha2_baixa1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label121
        '
        Me.Label121.Location = New System.Drawing.Point(128, 12)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(344, 44)
        Me.Label121.TabIndex = 7
        Me.Label121.Text = "Primer metro  del perímetro de suelos apoyados y muros en contacto con el terreno"
        Me.Label121.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb_ficha2_max_baixa2
        '
        Me.lb_ficha2_max_baixa2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_ficha2_max_baixa2.Location = New System.Drawing.Point(620, 20)
        Me.lb_ficha2_max_baixa2.Name = "lb_ficha2_max_baixa2"
        Me.lb_ficha2_max_baixa2.Size = New System.Drawing.Size(84, 24)
        Me.lb_ficha2_max_baixa2.TabIndex = 18
        Me.lb_ficha2_max_baixa2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ck_ficha2_baixa1
        '
        Me.ck_ficha2_baixa1.Checked = True
        Me.ck_ficha2_baixa1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ck_ficha2_baixa1.Location = New System.Drawing.Point(20, 24)
        Me.ck_ficha2_baixa1.Name = "ck_ficha2_baixa1"
        Me.ck_ficha2_baixa1.Size = New System.Drawing.Size(20, 20)
        Me.ck_ficha2_baixa1.TabIndex = 0
        '
        'Groupb6
        '
        Me.Groupb6.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb6.Controls.Add(Me.PictureBox4)
        Me.Groupb6.Controls.Add(Me.link_calcular_particiones_interiores)
        Me.Groupb6.Controls.Add(Me.ck_ficha2_baixa2)
        Me.Groupb6.Controls.Add(Me.tb_ficha2_baixa2)
        Me.Groupb6.Controls.Add(Me.Label122)
        Me.Groupb6.Controls.Add(Me.lb_ficha2_max_baixa3)
        Me.Groupb6.Location = New System.Drawing.Point(4, 80)
        Me.Groupb6.Name = "Groupb6"
        Me.Groupb6.Size = New System.Drawing.Size(712, 48)
        Me.Groupb6.TabIndex = 187
        Me.Groupb6.TabStop = False
        Me.Groupb6.Text = Nothing
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(592, 20)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 224
        Me.PictureBox4.TabStop = False
        '
        'link_calcular_particiones_interiores
        '
        Me.link_calcular_particiones_interiores.Location = New System.Drawing.Point(376, 16)
        Me.link_calcular_particiones_interiores.Name = "link_calcular_particiones_interiores"
        Me.link_calcular_particiones_interiores.Size = New System.Drawing.Size(108, 20)
        Me.link_calcular_particiones_interiores.TabIndex = 223
        Me.link_calcular_particiones_interiores.TabStop = True
        Me.link_calcular_particiones_interiores.Text = "Calcular máximo"
        '
        'ck_ficha2_baixa2
        '
        Me.ck_ficha2_baixa2.Checked = True
        Me.ck_ficha2_baixa2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ck_ficha2_baixa2.Location = New System.Drawing.Point(20, 20)
        Me.ck_ficha2_baixa2.Name = "ck_ficha2_baixa2"
        Me.ck_ficha2_baixa2.Size = New System.Drawing.Size(20, 20)
        Me.ck_ficha2_baixa2.TabIndex = 222
        '
        'tb_ficha2_baixa2
        '
        Me.tb_ficha2_baixa2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_ficha2_baixa2.Location = New System.Drawing.Point(500, 16)
        Me.tb_ficha2_baixa2.Name = "tb_ficha2_baixa2"
        Me.tb_ficha2_baixa2.Size = New System.Drawing.Size(84, 24)
        Me.tb_ficha2_baixa2.TabIndex = 186
        Me.tb_ficha2_baixa2.Text = ""
        Me.tb_ficha2_baixa2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label122
        '
        Me.Label122.Location = New System.Drawing.Point(128, 12)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(240, 32)
        Me.Label122.TabIndex = 8
        Me.Label122.Text = "Particiones interiores en contacto con espacios no habitables"
        Me.Label122.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb_ficha2_max_baixa3
        '
        Me.lb_ficha2_max_baixa3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_ficha2_max_baixa3.Location = New System.Drawing.Point(620, 16)
        Me.lb_ficha2_max_baixa3.Name = "lb_ficha2_max_baixa3"
        Me.lb_ficha2_max_baixa3.Size = New System.Drawing.Size(84, 24)
        Me.lb_ficha2_max_baixa3.TabIndex = 20
        Me.lb_ficha2_max_baixa3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Groupb7
        '
        Me.Groupb7.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb7.Controls.Add(Me.PictureBox12)
        Me.Groupb7.Controls.Add(Me.Label123)
        Me.Groupb7.Controls.Add(Me.lb_ficha2_max_baixa4)
        Me.Groupb7.Controls.Add(Me.lb_ficha2_proy_baixa4)
        Me.Groupb7.Location = New System.Drawing.Point(4, 120)
        Me.Groupb7.Name = "Groupb7"
        Me.Groupb7.Size = New System.Drawing.Size(712, 40)
        Me.Groupb7.TabIndex = 188
        Me.Groupb7.TabStop = False
        Me.Groupb7.Text = Nothing
        '
        'PictureBox12
        '
        Me.PictureBox12.Image = CType(resources.GetObject("PictureBox12.Image"), System.Drawing.Image)
        Me.PictureBox12.Location = New System.Drawing.Point(592, 16)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox12.TabIndex = 217
        Me.PictureBox12.TabStop = False
        '
        'Label123
        '
        Me.Label123.Location = New System.Drawing.Point(128, 12)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(344, 23)
        Me.Label123.TabIndex = 9
        Me.Label123.Text = "Suelos"
        Me.Label123.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb_ficha2_max_baixa4
        '
        Me.lb_ficha2_max_baixa4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_ficha2_max_baixa4.Location = New System.Drawing.Point(620, 12)
        Me.lb_ficha2_max_baixa4.Name = "lb_ficha2_max_baixa4"
        Me.lb_ficha2_max_baixa4.Size = New System.Drawing.Size(84, 24)
        Me.lb_ficha2_max_baixa4.TabIndex = 22
        Me.lb_ficha2_max_baixa4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lb_ficha2_proy_baixa4
        '
        Me.lb_ficha2_proy_baixa4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_ficha2_proy_baixa4.Location = New System.Drawing.Point(500, 12)
        Me.lb_ficha2_proy_baixa4.Name = "lb_ficha2_proy_baixa4"
        Me.lb_ficha2_proy_baixa4.Size = New System.Drawing.Size(84, 24)
        Me.lb_ficha2_proy_baixa4.TabIndex = 21
        Me.lb_ficha2_proy_baixa4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Groupb8
        '
        Me.Groupb8.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb8.Controls.Add(Me.PictureBox41)
        Me.Groupb8.Controls.Add(Me.lb_ficha2_max_baixa5)
        Me.Groupb8.Controls.Add(Me.lb_ficha2_proy_baixa5)
        Me.Groupb8.Controls.Add(Me.Label128)
        Me.Groupb8.Location = New System.Drawing.Point(4, 152)
        Me.Groupb8.Name = "Groupb8"
        Me.Groupb8.Size = New System.Drawing.Size(712, 40)
        Me.Groupb8.TabIndex = 189
        Me.Groupb8.TabStop = False
        Me.Groupb8.Text = Nothing
        '
        'PictureBox41
        '
        Me.PictureBox41.Image = CType(resources.GetObject("PictureBox41.Image"), System.Drawing.Image)
        Me.PictureBox41.Location = New System.Drawing.Point(592, 16)
        Me.PictureBox41.Name = "PictureBox41"
        Me.PictureBox41.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox41.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox41.TabIndex = 217
        Me.PictureBox41.TabStop = False
        '
        'lb_ficha2_max_baixa5
        '
        Me.lb_ficha2_max_baixa5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_ficha2_max_baixa5.Location = New System.Drawing.Point(620, 12)
        Me.lb_ficha2_max_baixa5.Name = "lb_ficha2_max_baixa5"
        Me.lb_ficha2_max_baixa5.Size = New System.Drawing.Size(84, 24)
        Me.lb_ficha2_max_baixa5.TabIndex = 24
        Me.lb_ficha2_max_baixa5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lb_ficha2_proy_baixa5
        '
        Me.lb_ficha2_proy_baixa5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_ficha2_proy_baixa5.Location = New System.Drawing.Point(500, 12)
        Me.lb_ficha2_proy_baixa5.Name = "lb_ficha2_proy_baixa5"
        Me.lb_ficha2_proy_baixa5.Size = New System.Drawing.Size(84, 24)
        Me.lb_ficha2_proy_baixa5.TabIndex = 23
        Me.lb_ficha2_proy_baixa5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label128
        '
        Me.Label128.Location = New System.Drawing.Point(128, 12)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(344, 23)
        Me.Label128.TabIndex = 14
        Me.Label128.Text = "Cubiertas"
        Me.Label128.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Groupb9
        '
        Me.Groupb9.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb9.Controls.Add(Me.PictureBox51)
        Me.Groupb9.Controls.Add(Me.ck_ficha2_baixa6)
        Me.Groupb9.Controls.Add(Me.tb_ficha2_baixa6)
        Me.Groupb9.Controls.Add(Me.Label124)
        Me.Groupb9.Controls.Add(Me.lb_ficha2_max_baixa6)
        Me.Groupb9.Location = New System.Drawing.Point(4, 184)
        Me.Groupb9.Name = "Groupb9"
        Me.Groupb9.Size = New System.Drawing.Size(712, 40)
        Me.Groupb9.TabIndex = 190
        Me.Groupb9.TabStop = False
        Me.Groupb9.Text = Nothing
        '
        'PictureBox51
        '
        Me.PictureBox51.Image = CType(resources.GetObject("PictureBox51.Image"), System.Drawing.Image)
        Me.PictureBox51.Location = New System.Drawing.Point(592, 16)
        Me.PictureBox51.Name = "PictureBox51"
        Me.PictureBox51.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox51.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox51.TabIndex = 224
        Me.PictureBox51.TabStop = False
        '
        'ck_ficha2_baixa6
        '
        Me.ck_ficha2_baixa6.Checked = True
        Me.ck_ficha2_baixa6.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ck_ficha2_baixa6.Location = New System.Drawing.Point(20, 12)
        Me.ck_ficha2_baixa6.Name = "ck_ficha2_baixa6"
        Me.ck_ficha2_baixa6.Size = New System.Drawing.Size(28, 24)
        Me.ck_ficha2_baixa6.TabIndex = 223
        '
        'tb_ficha2_baixa6
        '
        Me.tb_ficha2_baixa6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_ficha2_baixa6.Location = New System.Drawing.Point(500, 12)
        Me.tb_ficha2_baixa6.Name = "tb_ficha2_baixa6"
        Me.tb_ficha2_baixa6.Size = New System.Drawing.Size(84, 24)
        Me.tb_ficha2_baixa6.TabIndex = 222
        Me.tb_ficha2_baixa6.Text = ""
        Me.tb_ficha2_baixa6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label124
        '
        Me.Label124.Location = New System.Drawing.Point(128, 12)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(344, 23)
        Me.Label124.TabIndex = 10
        Me.Label124.Text = "Vidrios de huecos y lucernarios"
        Me.Label124.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb_ficha2_max_baixa6
        '
        Me.lb_ficha2_max_baixa6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_ficha2_max_baixa6.Location = New System.Drawing.Point(620, 12)
        Me.lb_ficha2_max_baixa6.Name = "lb_ficha2_max_baixa6"
        Me.lb_ficha2_max_baixa6.Size = New System.Drawing.Size(84, 24)
        Me.lb_ficha2_max_baixa6.TabIndex = 26
        Me.lb_ficha2_max_baixa6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Groupb10
        '
        Me.Groupb10.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb10.Controls.Add(Me.PictureBox52)
        Me.Groupb10.Controls.Add(Me.tb_ficha2_baixa3)
        Me.Groupb10.Controls.Add(Me.Label125)
        Me.Groupb10.Controls.Add(Me.ck_ficha2_baixa3)
        Me.Groupb10.Controls.Add(Me.lb_ficha2_max_baixa7)
        Me.Groupb10.Location = New System.Drawing.Point(4, 216)
        Me.Groupb10.Name = "Groupb10"
        Me.Groupb10.Size = New System.Drawing.Size(712, 40)
        Me.Groupb10.TabIndex = 191
        Me.Groupb10.TabStop = False
        Me.Groupb10.Text = Nothing
        '
        'PictureBox52
        '
        Me.PictureBox52.Image = CType(resources.GetObject("PictureBox52.Image"), System.Drawing.Image)
        Me.PictureBox52.Location = New System.Drawing.Point(592, 16)
        Me.PictureBox52.Name = "PictureBox52"
        Me.PictureBox52.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox52.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox52.TabIndex = 217
        Me.PictureBox52.TabStop = False
        '
        'tb_ficha2_baixa3
        '
        Me.tb_ficha2_baixa3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_ficha2_baixa3.Location = New System.Drawing.Point(500, 12)
        Me.tb_ficha2_baixa3.Name = "tb_ficha2_baixa3"
        Me.tb_ficha2_baixa3.Size = New System.Drawing.Size(84, 24)
        Me.tb_ficha2_baixa3.TabIndex = 186
        Me.tb_ficha2_baixa3.Text = ""
        Me.tb_ficha2_baixa3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label125
        '
        Me.Label125.Location = New System.Drawing.Point(128, 12)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(344, 23)
        Me.Label125.TabIndex = 11
        Me.Label125.Text = "Marcos de huecos y lucernarios"
        Me.Label125.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ck_ficha2_baixa3
        '
        Me.ck_ficha2_baixa3.Checked = True
        Me.ck_ficha2_baixa3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ck_ficha2_baixa3.Location = New System.Drawing.Point(20, 12)
        Me.ck_ficha2_baixa3.Name = "ck_ficha2_baixa3"
        Me.ck_ficha2_baixa3.Size = New System.Drawing.Size(28, 24)
        Me.ck_ficha2_baixa3.TabIndex = 2
        '
        'lb_ficha2_max_baixa7
        '
        Me.lb_ficha2_max_baixa7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_ficha2_max_baixa7.Location = New System.Drawing.Point(620, 12)
        Me.lb_ficha2_max_baixa7.Name = "lb_ficha2_max_baixa7"
        Me.lb_ficha2_max_baixa7.Size = New System.Drawing.Size(84, 24)
        Me.lb_ficha2_max_baixa7.TabIndex = 28
        Me.lb_ficha2_max_baixa7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Groupb11
        '
        Me.Groupb11.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb11.Controls.Add(Me.PictureBox53)
        Me.Groupb11.Controls.Add(Me.tb_ficha2_baixa4)
        Me.Groupb11.Controls.Add(Me.ck_ficha2_baixa4)
        Me.Groupb11.Controls.Add(Me.lb_ficha2_max_baixa8)
        Me.Groupb11.Controls.Add(Me.Label126)
        Me.Groupb11.Location = New System.Drawing.Point(4, 248)
        Me.Groupb11.Name = "Groupb11"
        Me.Groupb11.Size = New System.Drawing.Size(712, 40)
        Me.Groupb11.TabIndex = 192
        Me.Groupb11.TabStop = False
        Me.Groupb11.Text = Nothing
        '
        'PictureBox53
        '
        Me.PictureBox53.Image = CType(resources.GetObject("PictureBox53.Image"), System.Drawing.Image)
        Me.PictureBox53.Location = New System.Drawing.Point(592, 16)
        Me.PictureBox53.Name = "PictureBox53"
        Me.PictureBox53.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox53.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox53.TabIndex = 217
        Me.PictureBox53.TabStop = False
        '
        'tb_ficha2_baixa4
        '
        Me.tb_ficha2_baixa4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_ficha2_baixa4.Location = New System.Drawing.Point(500, 12)
        Me.tb_ficha2_baixa4.Name = "tb_ficha2_baixa4"
        Me.tb_ficha2_baixa4.Size = New System.Drawing.Size(84, 24)
        Me.tb_ficha2_baixa4.TabIndex = 186
        Me.tb_ficha2_baixa4.Text = ""
        Me.tb_ficha2_baixa4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ck_ficha2_baixa4
        '
        Me.ck_ficha2_baixa4.Checked = True
        Me.ck_ficha2_baixa4.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ck_ficha2_baixa4.Location = New System.Drawing.Point(20, 12)
        Me.ck_ficha2_baixa4.Name = "ck_ficha2_baixa4"
        Me.ck_ficha2_baixa4.Size = New System.Drawing.Size(20, 24)
        Me.ck_ficha2_baixa4.TabIndex = 3
        '
        'lb_ficha2_max_baixa8
        '
        Me.lb_ficha2_max_baixa8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_ficha2_max_baixa8.Location = New System.Drawing.Point(620, 12)
        Me.lb_ficha2_max_baixa8.Name = "lb_ficha2_max_baixa8"
        Me.lb_ficha2_max_baixa8.Size = New System.Drawing.Size(84, 24)
        Me.lb_ficha2_max_baixa8.TabIndex = 30
        Me.lb_ficha2_max_baixa8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label126
        '
        Me.Label126.Location = New System.Drawing.Point(128, 12)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(344, 23)
        Me.Label126.TabIndex = 12
        Me.Label126.Text = "Medianerías"
        Me.Label126.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Groupb12
        '
        Me.Groupb12.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb12.Controls.Add(Me.PictureBox54)
        Me.Groupb12.Controls.Add(Me.tb_ficha2_baixa5)
        Me.Groupb12.Controls.Add(Me.lb_ficha2_max_baixa9)
        Me.Groupb12.Controls.Add(Me.Label127)
        Me.Groupb12.Location = New System.Drawing.Point(4, 280)
        Me.Groupb12.Name = "Groupb12"
        Me.Groupb12.Size = New System.Drawing.Size(712, 88)
        Me.Groupb12.TabIndex = 193
        Me.Groupb12.TabStop = False
        Me.Groupb12.Text = Nothing
        '
        'PictureBox54
        '
        Me.PictureBox54.Image = CType(resources.GetObject("PictureBox54.Image"), System.Drawing.Image)
        Me.PictureBox54.Location = New System.Drawing.Point(592, 40)
        Me.PictureBox54.Name = "PictureBox54"
        Me.PictureBox54.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox54.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox54.TabIndex = 223
        Me.PictureBox54.TabStop = False
        '
        'tb_ficha2_baixa5
        '
        Me.tb_ficha2_baixa5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_ficha2_baixa5.Location = New System.Drawing.Point(500, 36)
        Me.tb_ficha2_baixa5.Name = "tb_ficha2_baixa5"
        Me.tb_ficha2_baixa5.Size = New System.Drawing.Size(84, 24)
        Me.tb_ficha2_baixa5.TabIndex = 222
        Me.tb_ficha2_baixa5.Text = ""
        Me.tb_ficha2_baixa5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lb_ficha2_max_baixa9
        '
        Me.lb_ficha2_max_baixa9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_ficha2_max_baixa9.Location = New System.Drawing.Point(620, 36)
        Me.lb_ficha2_max_baixa9.Name = "lb_ficha2_max_baixa9"
        Me.lb_ficha2_max_baixa9.Size = New System.Drawing.Size(84, 24)
        Me.lb_ficha2_max_baixa9.TabIndex = 32
        Me.lb_ficha2_max_baixa9.Text = "1,2"
        Me.lb_ficha2_max_baixa9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label127
        '
        Me.Label127.Location = New System.Drawing.Point(128, 12)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(344, 72)
        Me.Label127.TabIndex = 13
        Me.Label127.Text = "Particiones interiores en edificios de viviendas que limiten unidades de uso con " & _
        "un sistema de calefacción previsto desde proyecto con las zonas comunes no calef" & _
        "actadas"
        Me.Label127.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label118
        '
        Me.Label118.BackColor = System.Drawing.Color.White
        Me.Label118.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label118.Location = New System.Drawing.Point(492, 80)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(132, 44)
        Me.Label118.TabIndex = 178
        Me.Label118.Text = "Umax (proyecto) ( W/m²ºK)"
        Me.Label118.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label119
        '
        Me.Label119.BackColor = System.Drawing.Color.White
        Me.Label119.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label119.Location = New System.Drawing.Point(620, 80)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(116, 44)
        Me.Label119.TabIndex = 177
        Me.Label119.Text = "Umax ( W/m²ºK)"
        Me.Label119.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label143
        '
        Me.Label143.BackColor = System.Drawing.Color.White
        Me.Label143.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label143.Location = New System.Drawing.Point(16, 60)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(148, 72)
        Me.Label143.TabIndex = 149
        Me.Label143.Text = "Marcar si existe el cerramiento o partición interior"
        Me.Label143.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label145
        '
        Me.Label145.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label145.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label145.Location = New System.Drawing.Point(12, 8)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(780, 28)
        Me.Label145.TabIndex = 120
        Me.Label145.Text = "Sección HE 1. Limitación de demanda energética"
        Me.Label145.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label146
        '
        Me.Label146.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label146.Location = New System.Drawing.Point(16, 40)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(608, 24)
        Me.Label146.TabIndex = 51
        Me.Label146.Text = "CONFORMIDAD- Demanda energética. Zonas de baja carga térmica"
        '
        'Label148
        '
        Me.Label148.BackColor = System.Drawing.Color.White
        Me.Label148.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label148.Location = New System.Drawing.Point(144, 80)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(340, 44)
        Me.Label148.TabIndex = 122
        Me.Label148.Text = "Cerramientos y particiones interiores de la envolvente térmica"
        Me.Label148.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnl_HE_Seccion1_9
        '
        Me.pnl_HE_Seccion1_9.Controls.Add(Me.Label354)
        Me.pnl_HE_Seccion1_9.Controls.Add(Me.Groupb243)
        Me.pnl_HE_Seccion1_9.Controls.Add(Me.Label376)
        Me.pnl_HE_Seccion1_9.Controls.Add(Me.Groupb242)
        Me.pnl_HE_Seccion1_9.Controls.Add(Me.Label408)
        Me.pnl_HE_Seccion1_9.Controls.Add(Me.TPanel_Caracteristicas5)
        Me.pnl_HE_Seccion1_9.Controls.Add(Me.Label377)
        Me.pnl_HE_Seccion1_9.Controls.Add(Me.Label378)
        Me.pnl_HE_Seccion1_9.Controls.Add(Me.Label379)
        Me.pnl_HE_Seccion1_9.Controls.Add(Me.Label381)
        Me.pnl_HE_Seccion1_9.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.pnl_HE_Seccion1_9.Location = New System.Drawing.Point(20, 32)
        Me.pnl_HE_Seccion1_9.Name = "pnl_HE_Seccion1_9"
        Me.pnl_HE_Seccion1_9.Size = New System.Drawing.Size(808, 524)
        Me.pnl_HE_Seccion1_9.TabIndex = 458
        Me.pnl_HE_Seccion1_9.Visible = False
        '
        'Label354
        '
        Me.Label354.BackColor = System.Drawing.Color.White
        Me.Label354.Font = New System.Drawing.Font("Tahoma", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label354.Location = New System.Drawing.Point(12, 312)
        Me.Label354.Name = "Label354"
        Me.Label354.Size = New System.Drawing.Size(140, 16)
        Me.Label354.TabIndex = 178
        Me.Label354.Text = "Orientación SE"
        Me.Label354.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Groupb243
        '
        Me.Groupb243.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb243.Controls.Add(Me.Control_DB_HE_ficha_peches_tipos_envolvente_5elem_baja_carga4)
        Me.Groupb243.Controls.Add(Me.PictureBox39)
        Me.Groupb243.Controls.Add(Me.lb_Umedia_OcosSE_baja_carga)
        Me.Groupb243.Controls.Add(Me.Panel37)
        Me.Groupb243.Controls.Add(Me.Panel18)
        Me.Groupb243.Controls.Add(Me.ctr_advertencia_baja_huecosSE)
        Me.Groupb243.Controls.Add(Me.lb_Ulimite_OcosSE_baja_carga)
        Me.Groupb243.Location = New System.Drawing.Point(4, 312)
        Me.Groupb243.Name = "Groupb243"
        Me.Groupb243.Size = New System.Drawing.Size(564, 172)
        Me.Groupb243.TabIndex = 224
        Me.Groupb243.TabStop = False
        Me.Groupb243.Text = Nothing
        '
        'Control_DB_HE_ficha_peches_tipos_envolvente_5elem_baja_carga4
        '
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_5elem_baja_carga4.arrayTiposPeches = New String() {"Huecos"}
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_5elem_baja_carga4.BackColor = System.Drawing.Color.White
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_5elem_baja_carga4.label_izda = True
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_5elem_baja_carga4.Location = New System.Drawing.Point(4, 16)
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_5elem_baja_carga4.Name = "Control_DB_HE_ficha_peches_tipos_envolvente_5elem_baja_carga4"
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_5elem_baja_carga4.PorcentaxeOcos = Nothing
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_5elem_baja_carga4.Size = New System.Drawing.Size(220, 142)
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_5elem_baja_carga4.TabIndex = 189
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_5elem_baja_carga4.TipoEnvolvente = Tipos_de_datos.Enumerados.Tipo_Paramento_Peche.peche_exterior_envolventes
        '
        'PictureBox39
        '
        Me.PictureBox39.Image = CType(resources.GetObject("PictureBox39.Image"), System.Drawing.Image)
        Me.PictureBox39.Location = New System.Drawing.Point(492, 68)
        Me.PictureBox39.Name = "PictureBox39"
        Me.PictureBox39.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox39.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox39.TabIndex = 217
        Me.PictureBox39.TabStop = False
        '
        'lb_Umedia_OcosSE_baja_carga
        '
        Me.lb_Umedia_OcosSE_baja_carga.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lb_Umedia_OcosSE_baja_carga.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Umedia_OcosSE_baja_carga.Location = New System.Drawing.Point(444, 64)
        Me.lb_Umedia_OcosSE_baja_carga.Name = "lb_Umedia_OcosSE_baja_carga"
        Me.lb_Umedia_OcosSE_baja_carga.Size = New System.Drawing.Size(44, 24)
        Me.lb_Umedia_OcosSE_baja_carga.TabIndex = 179
        '
        'Panel37
        '
        Me.Panel37.Controls.Add(Me.Label245)
        Me.Panel37.Controls.Add(Me.Label256)
        Me.Panel37.Controls.Add(Me.Label258)
        Me.Panel37.Controls.Add(Me.Label259)
        Me.Panel37.Location = New System.Drawing.Point(444, 36)
        Me.Panel37.Name = "Panel37"
        Me.Panel37.Size = New System.Drawing.Size(116, 28)
        Me.Panel37.TabIndex = 211
        '
        'Label245
        '
        Me.Label245.Font = New System.Drawing.Font("Tahoma", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label245.Location = New System.Drawing.Point(72, 4)
        Me.Label245.Name = "Label245"
        Me.Label245.Size = New System.Drawing.Size(16, 23)
        Me.Label245.TabIndex = 204
        Me.Label245.Tag = "U_media_limite"
        Me.Label245.Text = "U"
        '
        'Label256
        '
        Me.Label256.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label256.Location = New System.Drawing.Point(88, 8)
        Me.Label256.Name = "Label256"
        Me.Label256.Size = New System.Drawing.Size(32, 20)
        Me.Label256.TabIndex = 205
        Me.Label256.Tag = "U_media_limite"
        Me.Label256.Text = "Hlim"
        '
        'Label258
        '
        Me.Label258.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label258.Location = New System.Drawing.Point(24, 8)
        Me.Label258.Name = "Label258"
        Me.Label258.Size = New System.Drawing.Size(24, 20)
        Me.Label258.TabIndex = 203
        Me.Label258.Tag = "U_media_huecos_sureste"
        Me.Label258.Text = "Hm"
        '
        'Label259
        '
        Me.Label259.Font = New System.Drawing.Font("Tahoma", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label259.Location = New System.Drawing.Point(8, 4)
        Me.Label259.Name = "Label259"
        Me.Label259.Size = New System.Drawing.Size(14, 23)
        Me.Label259.TabIndex = 202
        Me.Label259.Tag = "U_media_huecos_sureste"
        Me.Label259.Text = "U"
        '
        'Panel18
        '
        Me.Panel18.Controls.Add(Me.ccf_PorcentaxeOcos_baixa_SE)
        Me.Panel18.Controls.Add(Me.Label65)
        Me.Panel18.Location = New System.Drawing.Point(224, 12)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(216, 152)
        Me.Panel18.TabIndex = 202
        '
        'ccf_PorcentaxeOcos_baixa_SE
        '
        Me.ccf_PorcentaxeOcos_baixa_SE.BorderColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ccf_PorcentaxeOcos_baixa_SE.ButtonColor = System.Drawing.SystemColors.Control
        Me.ccf_PorcentaxeOcos_baixa_SE.Items.AddRange(New Object() {"de 0% a  10%", "de 10% a  20%", "de 20% a  30%", "de 30% a  40%", "de 40% a  50%", "de 50% a  60%"})
        Me.ccf_PorcentaxeOcos_baixa_SE.Location = New System.Drawing.Point(52, 120)
        Me.ccf_PorcentaxeOcos_baixa_SE.Name = "ccf_PorcentaxeOcos_baixa_SE"
        Me.ccf_PorcentaxeOcos_baixa_SE.Size = New System.Drawing.Size(140, 24)
        Me.ccf_PorcentaxeOcos_baixa_SE.TabIndex = 196
        '
        'Label65
        '
        Me.Label65.Location = New System.Drawing.Point(40, 100)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(156, 20)
        Me.Label65.TabIndex = 194
        Me.Label65.Text = "Porcentaje de huecos:"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ctr_advertencia_baja_huecosSE
        '
        Me.ctr_advertencia_baja_huecosSE.BackColor = System.Drawing.Color.White
        Me.ctr_advertencia_baja_huecosSE.CorDeFondo = System.Drawing.Color.White
        Me.ctr_advertencia_baja_huecosSE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ctr_advertencia_baja_huecosSE.Location = New System.Drawing.Point(448, 92)
        Me.ctr_advertencia_baja_huecosSE.mensaxe = "La transmitancia límite deberá ser mayor o igual a la transmitancia media"
        Me.ctr_advertencia_baja_huecosSE.Name = "ctr_advertencia_baja_huecosSE"
        Me.ctr_advertencia_baja_huecosSE.Size = New System.Drawing.Size(24, 24)
        Me.ctr_advertencia_baja_huecosSE.TabIndex = 222
        Me.ctr_advertencia_baja_huecosSE.Visible = False
        '
        'lb_Ulimite_OcosSE_baja_carga
        '
        Me.lb_Ulimite_OcosSE_baja_carga.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lb_Ulimite_OcosSE_baja_carga.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Ulimite_OcosSE_baja_carga.Location = New System.Drawing.Point(512, 64)
        Me.lb_Ulimite_OcosSE_baja_carga.Name = "lb_Ulimite_OcosSE_baja_carga"
        Me.lb_Ulimite_OcosSE_baja_carga.Size = New System.Drawing.Size(44, 24)
        Me.lb_Ulimite_OcosSE_baja_carga.TabIndex = 181
        '
        'Label376
        '
        Me.Label376.BackColor = System.Drawing.Color.White
        Me.Label376.Font = New System.Drawing.Font("Tahoma", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub
End Class
