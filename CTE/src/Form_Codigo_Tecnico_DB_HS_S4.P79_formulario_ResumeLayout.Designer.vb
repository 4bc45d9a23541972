Partial Public Class Form_Codigo_Tecnico_DB_HS_S4
    Inherits formulario_resx.form_resx

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart41()

        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_Codigo_Tecnico_DB_HS_S4))
        Me.Label313.ForeColor = System.Drawing.Color.Black
        Me.Label313.Location = New System.Drawing.Point(5, 8)
        Me.Label313.Name = "Label313"
        Me.Label313.Size = New System.Drawing.Size(807, 40)
        Me.Label313.TabIndex = 128
        Me.Label313.Text = "Construcción (artículo 5). Sección HS 4 Suministro de agua"
        Me.Label313.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb405
        '
        Me.Groupb405.BackColor = System.Drawing.Color.White
        Me.Groupb405.BorderColor = System.Drawing.Color.Black
        Me.Groupb405.Controls.Add(Me.Groupb406)
        Me.Groupb405.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb405.Location = New System.Drawing.Point(4, 60)
        Me.Groupb405.Name = "Groupb405"
        Me.Groupb405.Size = New System.Drawing.Size(809, 456)
        Me.Groupb405.TabIndex = 139
        Me.Groupb405.TabStop = False
        Me.Groupb405.Text = "Ejecución (artículo 5.1)"
        '
        'Groupb406
        '
        Me.Groupb406.BackColor = System.Drawing.Color.White
        Me.Groupb406.BorderColor = System.Drawing.Color.Black
        Me.Groupb406.Controls.Add(Me.TPanel_P79_02)
        Me.Groupb406.Controls.Add(Me.TPanel_P79_01)
        Me.Groupb406.Controls.Add(Me.TPanel_P79_01_01)
        Me.Groupb406.Controls.Add(Me.TPanel_P79_02_01)
        Me.Groupb406.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb406.Location = New System.Drawing.Point(4, 22)
        Me.Groupb406.Name = "Groupb406"
        Me.Groupb406.Size = New System.Drawing.Size(801, 430)
        Me.Groupb406.TabIndex = 167
        Me.Groupb406.TabStop = False
        Me.Groupb406.Text = "Ejecución de los sistemas de control de la presión (artículo 5.1.3) (5.1.3.1 Mont" & _
            "aje del grupo de sobreelevación)"
        '
        'TPanel_P79_02
        '
        Me.TPanel_P79_02.Alto_fijo = 65
        Me.TPanel_P79_02.Ancho_fijo = 378
        Me.TPanel_P79_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P79_02.Controls.Add(Me.Groupb409)
        Me.TPanel_P79_02.DATO10 = Nothing
        Me.TPanel_P79_02.DATO11 = Nothing
        Me.TPanel_P79_02.DATO11a = Nothing
        Me.TPanel_P79_02.DATO12 = Nothing
        Me.TPanel_P79_02.DATO3 = Nothing
        Me.TPanel_P79_02.DATO8 = Nothing
        Me.TPanel_P79_02.DATO9 = Nothing
        Me.TPanel_P79_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P79_02.Location = New System.Drawing.Point(4, 154)
        Me.TPanel_P79_02.Name = "TPanel_P79_02"
        Me.TPanel_P79_02.Size = New System.Drawing.Size(378, 65)
        Me.TPanel_P79_02.TabIndex = 192
        '
        'Groupb409
        '
        Me.Groupb409.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb409.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb409.Controls.Add(Me.Label316)
        Me.Groupb409.Controls.Add(Me.Radio_P79_02_Si)
        Me.Groupb409.Controls.Add(Me.Radio_P79_02_No)
        Me.Groupb409.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb409.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb409.Name = "Groupb409"
        Me.Groupb409.Size = New System.Drawing.Size(380, 74)
        Me.Groupb409.TabIndex = 166
        Me.Groupb409.TabStop = False
        Me.Groupb409.Text = Nothing
        '
        'Label316
        '
        Me.Label316.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label316.Location = New System.Drawing.Point(8, 12)
        Me.Label316.Name = "Label316"
        Me.Label316.Size = New System.Drawing.Size(342, 16)
        Me.Label316.TabIndex = 73
        Me.Label316.Text = "¿Se instalarán varios depósitos? (apartado 5.1.3.1.3.7  HS4)"
        '
        'Radio_P79_02_Si
        '
        Me.Radio_P79_02_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P79_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P79_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P79_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P79_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P79_02_Si.Location = New System.Drawing.Point(16, 34)
        Me.Radio_P79_02_Si.Name = "Radio_P79_02_Si"
        Me.Radio_P79_02_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P79_02_Si.sPanel = "TPanel_P79_02_01"
        Me.Radio_P79_02_Si.TabIndex = 0
        Me.Radio_P79_02_Si.Tag = "1"
        Me.Radio_P79_02_Si.Text = "Si"
        '
        'Radio_P79_02_No
        '
        Me.Radio_P79_02_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P79_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P79_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P79_02_No.Checked = True
        Me.Radio_P79_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P79_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P79_02_No.Location = New System.Drawing.Point(16, 50)
        Me.Radio_P79_02_No.Name = "Radio_P79_02_No"
        Me.Radio_P79_02_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P79_02_No.TabIndex = 1
        Me.Radio_P79_02_No.TabStop = True
        Me.Radio_P79_02_No.Tag = "2"
        Me.Radio_P79_02_No.Text = "No"
        '
        'TPanel_P79_01
        '
        Me.TPanel_P79_01.Alto_fijo = 121
        Me.TPanel_P79_01.Ancho_fijo = 378
        Me.TPanel_P79_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P79_01.Controls.Add(Me.Groupb407)
        Me.TPanel_P79_01.DATO10 = Nothing
        Me.TPanel_P79_01.DATO11 = Nothing
        Me.TPanel_P79_01.DATO11a = Nothing
        Me.TPanel_P79_01.DATO12 = Nothing
        Me.TPanel_P79_01.DATO3 = Nothing
        Me.TPanel_P79_01.DATO8 = Nothing
        Me.TPanel_P79_01.DATO9 = Nothing
        Me.TPanel_P79_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P79_01.Location = New System.Drawing.Point(5, 28)
        Me.TPanel_P79_01.Name = "TPanel_P79_01"
        Me.TPanel_P79_01.Size = New System.Drawing.Size(378, 121)
        Me.TPanel_P79_01.TabIndex = 190
        '
        'Groupb407
        '
        Me.Groupb407.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb407.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb407.Controls.Add(Me.Label314)
        Me.Groupb407.Controls.Add(Me.Radio_P79_01_Si)
        Me.Groupb407.Controls.Add(Me.Radio_P79_01_No)
        Me.Groupb407.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb407.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb407.Name = "Groupb407"
        Me.Groupb407.Size = New System.Drawing.Size(380, 130)
        Me.Groupb407.TabIndex = 166
        Me.Groupb407.TabStop = False
        Me.Groupb407.Text = Nothing
        '
        'Label314
        '
        Me.Label314.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label314.Location = New System.Drawing.Point(8, 12)
        Me.Label314.Name = "Label314"
        Me.Label314.Size = New System.Drawing.Size(342, 72)
        Me.Label314.TabIndex = 73
        Me.Label314.Text = "¿Existen equipos con varias bombas de funcionamiento en cascada? (apartado 5.1.3.1" & _
            ".2 HS4)"
        '
        'Radio_P79_01_Si
        '
        Me.Radio_P79_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P79_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P79_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P79_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P79_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P79_01_Si.Location = New System.Drawing.Point(16, 90)
        Me.Radio_P79_01_Si.Name = "Radio_P79_01_Si"
        Me.Radio_P79_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P79_01_Si.sPanel = "TPanel_P79_01_01"
        Me.Radio_P79_01_Si.TabIndex = 0
        Me.Radio_P79_01_Si.Tag = "1"
        Me.Radio_P79_01_Si.Text = "Si"
        '
        'Radio_P79_01_No
        '
        Me.Radio_P79_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P79_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P79_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P79_01_No.Checked = True
        Me.Radio_P79_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P79_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P79_01_No.Location = New System.Drawing.Point(16, 106)
        Me.Radio_P79_01_No.Name = "Radio_P79_01_No"
        Me.Radio_P79_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P79_01_No.TabIndex = 1
        Me.Radio_P79_01_No.TabStop = True
        Me.Radio_P79_01_No.Tag = "2"
        Me.Radio_P79_01_No.Text = "No"
        '
        'TPanel_P79_01_01
        '
        Me.TPanel_P79_01_01.Alto_fijo = 121
        Me.TPanel_P79_01_01.Ancho_fijo = 378
        Me.TPanel_P79_01_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P79_01_01.Controls.Add(Me.Groupb408)
        Me.TPanel_P79_01_01.DATO10 = Nothing
        Me.TPanel_P79_01_01.DATO11 = Nothing
        Me.TPanel_P79_01_01.DATO11a = Nothing
        Me.TPanel_P79_01_01.DATO12 = Nothing
        Me.TPanel_P79_01_01.DATO3 = Nothing
        Me.TPanel_P79_01_01.DATO8 = Nothing
        Me.TPanel_P79_01_01.DATO9 = Nothing
        Me.TPanel_P79_01_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P79_01_01.Location = New System.Drawing.Point(418, 28)
        Me.TPanel_P79_01_01.Name = "TPanel_P79_01_01"
        Me.TPanel_P79_01_01.Size = New System.Drawing.Size(378, 121)
        Me.TPanel_P79_01_01.TabIndex = 189
        Me.TPanel_P79_01_01.Visible = False
        '
        'Groupb408
        '
        Me.Groupb408.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb408.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb408.Controls.Add(Me.Label315)
        Me.Groupb408.Controls.Add(Me.Radio_P79_01_Si_01_Si)
        Me.Groupb408.Controls.Add(Me.Radio_P79_01_Si_01_No)
        Me.Groupb408.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb408.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb408.Name = "Groupb408"
        Me.Groupb408.Size = New System.Drawing.Size(380, 130)
        Me.Groupb408.TabIndex = 166
        Me.Groupb408.TabStop = False
        Me.Groupb408.Text = Nothing
        '
        'Label315
        '
        Me.Label315.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label315.Location = New System.Drawing.Point(8, 12)
        Me.Label315.Name = "Label315"
        Me.Label315.Size = New System.Drawing.Size(342, 74)
        Me.Label315.TabIndex = 73
        Me.Label315.Text = "¿Se instalarán tantos presostatos como bombas se desee hacer entrar en funcioname" & _
            "nto y dichos presostatos, se tararán mediante un valor de presión diferencial pa" & _
            "ra que las bombas entren en funcionamiento consecutivo para ahorrar energía?"
        '
        'Radio_P79_01_Si_01_Si
        '
        Me.Radio_P79_01_Si_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P79_01_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P79_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P79_01_Si_01_Si.Checked = True
        Me.Radio_P79_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P79_01_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P79_01_Si_01_Si.Location = New System.Drawing.Point(16, 90)
        Me.Radio_P79_01_Si_01_Si.Name = "Radio_P79_01_Si_01_Si"
        Me.Radio_P79_01_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P79_01_Si_01_Si.TabIndex = 0
        Me.Radio_P79_01_Si_01_Si.TabStop = True
        Me.Radio_P79_01_Si_01_Si.Tag = "1"
        Me.Radio_P79_01_Si_01_Si.Text = "Si"
        '
        'Radio_P79_01_Si_01_No
        '
        Me.Radio_P79_01_Si_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P79_01_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P79_01_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P79_01_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P79_01_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P79_01_Si_01_No.Location = New System.Drawing.Point(16, 106)
        Me.Radio_P79_01_Si_01_No.Name = "Radio_P79_01_Si_01_No"
        Me.Radio_P79_01_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P79_01_Si_01_No.TabIndex = 1
        Me.Radio_P79_01_Si_01_No.Tag = "2"
        Me.Radio_P79_01_Si_01_No.Text = "No"
        '
        'TPanel_P79_02_01
        '
        Me.TPanel_P79_02_01.Alto_fijo = 65
        Me.TPanel_P79_02_01.Ancho_fijo = 378
        Me.TPanel_P79_02_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P79_02_01.Controls.Add(Me.Groupb411)
        Me.TPanel_P79_02_01.DATO10 = Nothing
        Me.TPanel_P79_02_01.DATO11 = Nothing
        Me.TPanel_P79_02_01.DATO11a = Nothing
        Me.TPanel_P79_02_01.DATO12 = Nothing
        Me.TPanel_P79_02_01.DATO3 = Nothing
        Me.TPanel_P79_02_01.DATO8 = Nothing
        Me.TPanel_P79_02_01.DATO9 = Nothing
        Me.TPanel_P79_02_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P79_02_01.Location = New System.Drawing.Point(418, 154)
        Me.TPanel_P79_02_01.Name = "TPanel_P79_02_01"
        Me.TPanel_P79_02_01.Size = New System.Drawing.Size(378, 65)
        Me.TPanel_P79_02_01.TabIndex = 183
        Me.TPanel_P79_02_01.Visible = False
        '
        'Groupb411
        '
        Me.Groupb411.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb411.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb411.Controls.Add(Me.Ckb_P79_02)
        Me.Groupb411.Controls.Add(Me.Ckb_P79_01)
        Me.Groupb411.Controls.Add(Me.Label318)
        Me.Groupb411.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb411.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb411.Name = "Groupb411"
        Me.Groupb411.Size = New System.Drawing.Size(380, 74)
        Me.Groupb411.TabIndex = 166
        Me.Groupb411.TabStop = False
        Me.Groupb411.Text = Nothing
        '
        'Ckb_P79_02
        '
        Me.Ckb_P79_02.Location = New System.Drawing.Point(16, 52)
        Me.Ckb_P79_02.Name = "Ckb_P79_02"
        Me.Ckb_P79_02.Size = New System.Drawing.Size(330, 16)
        Me.Ckb_P79_02.TabIndex = 75
        Me.Ckb_P79_02.Tag = "1"
        Me.Ckb_P79_02.Text = "En derivacion"
        '
        'Ckb_P79_01
        '
        Me.Ckb_P79_01.Location = New System.Drawing.Point(16, 32)
        Me.Ckb_P79_01.Name = "Ckb_P79_01"
        Me.Ckb_P79_01.Size = New System.Drawing.Size(330, 16)
        Me.Ckb_P79_01.TabIndex = 74
        Me.Ckb_P79_01.Tag = "1"
        Me.Ckb_P79_01.Text = "En línea"
        '
        'Label318
        '
        Me.Label318.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label318.Location = New System.Drawing.Point(8, 12)
        Me.Label318.Name = "Label318"
        Me.Label318.Size = New System.Drawing.Size(342, 16)
        Me.Label318.TabIndex = 73
        Me.Label318.Text = "¿Cómo se dispondrán?"
        '
        'Lbl_info_sig_ant
        '
        Me.Lbl_info_sig_ant.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lbl_info_sig_ant.Location = New System.Drawing.Point(14, 614)
        Me.Lbl_info_sig_ant.Name = "Lbl_info_sig_ant"
        Me.Lbl_info_sig_ant.Size = New System.Drawing.Size(368, 16)
        Me.Lbl_info_sig_ant.TabIndex = 584
        Me.Lbl_info_sig_ant.Text = "Pulse ""Siguiente"" para pasar a la sección 2 del DB-HS"
        Me.Lbl_info_sig_ant.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lbl_info_sig_ant.Visible = False
        '
        'Form_Codigo_Tecnico_DB_HS_S4
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(833, 632)
        Me.Controls.Add(Me.Panel_DB_HS4_29)
        Me.Controls.Add(Me.Panel_DB_HS4_28)
        Me.Controls.Add(Me.Panel_DB_HS4_30)
        Me.Controls.Add(Me.Panel_DB_HS4_33)
        Me.Controls.Add(Me.Panel_DB_HS4_34)
        Me.Controls.Add(Me.Panel_DB_HS4_35)
        Me.Controls.Add(Me.Panel_DB_HS4_37)
        Me.Controls.Add(Me.Panel_DB_HS4_46)
        Me.Controls.Add(Me.Lbl_info_sig_ant)
        Me.Controls.Add(Me.Panel_DB_HS4_54)
        Me.Controls.Add(Me.Panel_DB_HS4_57)
        Me.Controls.Add(Me.Panel_DB_HS4_56)
        Me.Controls.Add(Me.Panel_DB_HS4_55)
        Me.Controls.Add(Me.Panel_DB_HS4_59)
        Me.Controls.Add(Me.Panel_DB_HS4_62)
        Me.Controls.Add(Me.Panel_DB_HS4_64)
        Me.Controls.Add(Me.Panel_DB_HS4_36)
        Me.Controls.Add(Me.Panel_DB_HS4_14_RED)
        Me.Controls.Add(Me.Panel_DB_HS4_06)
        Me.Controls.Add(Me.Panel_DB_HS4_71)
        Me.Controls.Add(Me.Panel_DB_HS4_72)
        Me.Controls.Add(Me.Panel_DB_HS4_73)
        Me.Controls.Add(Me.Panel_DB_HS4_74)
        Me.Controls.Add(Me.Panel_DB_HS4_75)
        Me.Controls.Add(Me.Panel_DB_HS4_76)
        Me.Controls.Add(Me.Panel_DB_HS4_77)
        Me.Controls.Add(Me.Panel_DB_HS4_78)
        Me.Controls.Add(Me.Panel_DB_HS4_79)
        Me.Controls.Add(Me.Panel_DB_HS4_63)
        Me.Controls.Add(Me.Panel_DB_HS4_38)
        Me.Controls.Add(Me.Panel_DB_HS4_70)
        Me.Controls.Add(Me.Panel_DB_HS4_69)
        Me.Controls.Add(Me.Panel_DB_HS4_68)
        Me.Controls.Add(Me.Panel_DB_HS4_67)
        Me.Controls.Add(Me.Panel_DB_HS4_66)
        Me.Controls.Add(Me.Panel_DB_HS4_48)
        Me.Controls.Add(Me.Panel_DB_HS4_49)
        Me.Controls.Add(Me.Panel_DB_HS4_50)
        Me.Controls.Add(Me.Panel_DB_HS4_51)
        Me.Controls.Add(Me.Panel_DB_HS4_52)
        Me.Controls.Add(Me.Panel_DB_HS4_53)
        Me.Controls.Add(Me.Panel_DB_HS4_58)
        Me.Controls.Add(Me.Panel_DB_HS4_60)
        Me.Controls.Add(Me.Panel_DB_HS4_61)
        Me.Controls.Add(Me.Panel_DB_HS4_65)
        Me.Controls.Add(Me.Panel_DB_HS4_43)
        Me.Controls.Add(Me.Panel_DB_HS4_32)
        Me.Controls.Add(Me.Lkl_seguinte)
        Me.Controls.Add(Me.Lkl_anterior)
        Me.Controls.Add(Me.progressCaracteristicas)
        Me.Controls.Add(Me.Lbl_cierra_form)
        Me.Controls.Add(Me.lbl_titulo)
        Me.Controls.Add(Me.WinRoundPanel1)
        Me.Controls.Add(Me.Panel_DB_HS4_31)
        Me.Controls.Add(Me.Panel_DB_HS4_19)
        Me.Controls.Add(Me.Panel_DB_HS4_27)
        Me.Controls.Add(Me.Panel_DB_HS4_26)
        Me.Controls.Add(Me.Panel_DB_HS4_25)
        Me.Controls.Add(Me.Panel_DB_HS4_08)
        Me.Controls.Add(Me.Panel_DB_HS4_24)
        Me.Controls.Add(Me.P_08_invisible)
        Me.Controls.Add(Me.Panel_DB_HS4_00_indice)
        Me.Controls.Add(Me.Panel_DB_HS4_23)
        Me.Controls.Add(Me.Panel_DB_HS4_22)
        Me.Controls.Add(Me.Panel_DB_HS4_21)
        Me.Controls.Add(Me.Panel_DB_HS4_20)
        Me.Controls.Add(Me.Panel_DB_HS4_18)
        Me.Controls.Add(Me.Panel_DB_HS4_17)
        Me.Controls.Add(Me.Panel_DB_HS4_16)
        Me.Controls.Add(Me.Panel_DB_HS4_15)
        Me.Controls.Add(Me.Panel_DB_HS4_13)
        Me.Controls.Add(Me.Panel_DB_HS4_12)
        Me.Controls.Add(Me.Panel_DB_HS4_11)
        Me.Controls.Add(Me.Panel_DB_HS4_10)
        Me.Controls.Add(Me.Panel_DB_HS4_09)
        Me.Controls.Add(Me.Panel_DB_HS4_07)
        Me.Controls.Add(Me.Panel_DB_HS4_05)
        Me.Controls.Add(Me.Panel_DB_HS4_04)
        Me.Controls.Add(Me.Panel_DB_HS4_03)
        Me.Controls.Add(Me.Panel_DB_HS4_02)
        Me.Controls.Add(Me.Panel_DB_HS4_01)
        Me.Controls.Add(Me.Panel_DB_HS4_45)
        Me.Controls.Add(Me.Panel_DB_HS4_47)
        Me.Controls.Add(Me.Panel_DB_HS4_44)
        Me.Controls.Add(Me.Panel_DB_HS4_42)
        Me.Controls.Add(Me.Panel_DB_HS4_41)
        Me.Controls.Add(Me.Panel_DB_HS4_40)
        Me.Controls.Add(Me.Panel_DB_HS4_39)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Id_Form = 103
        Me.Location = New System.Drawing.Point(100, 186)
        Me.Name = "Form_Codigo_Tecnico_DB_HS_S4"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.WinRoundPanel1.ResumeLayout(False)
        Me.P_08_invisible.ResumeLayout(False)
        Me.Panel_DB_HS4_01.ResumeLayout(False)
        Me.Groupb_P78_01.ResumeLayout(False)
        Me.Groupb_P78_01_01.ResumeLayout(False)
        Me.Panel_DB_HS4_00_indice.ResumeLayout(False)
        Me.Panel_indice_P77.ResumeLayout(False)
        Me.Panel_DB_HS4_02.ResumeLayout(False)
        Me.Gbx_tipo_justificacion.ResumeLayout(False)
        Me.TPanel_P01_01_01.ResumeLayout(False)
        Me.Panel_DB_HS4_03.ResumeLayout(False)
        Me.Groupb_P03_01.ResumeLayout(False)
        Me.Groupb_P03_02.ResumeLayout(False)
        Me.Groupb_P82_01_02.ResumeLayout(False)
        Me.Groupb_P82_02_02_01.ResumeLayout(False)
        Me.Groupb1.ResumeLayout(False)
        Me.Panel_DB_HS4_04.ResumeLayout(False)
        Me.Groupb2.ResumeLayout(False)
        Me.Groupb3.ResumeLayout(False)
        Me.Groupb4.ResumeLayout(False)
        Me.Panel_DB_HS4_05.ResumeLayout(False)
        Me.Groupb5.ResumeLayout(False)
        Me.Groupb6.ResumeLayout(False)
        Me.Groupb9.ResumeLayout(False)
        Me.Groupb8.ResumeLayout(False)
        Me.Panel_DB_HS4_06.ResumeLayout(False)
        Me.Groupb7.ResumeLayout(False)
        Me.Groupb10.ResumeLayout(False)
        Me.Groupb11.ResumeLayout(False)
        Me.Groupb12.ResumeLayout(False)
        Me.Panel_DB_HS4_07.ResumeLayout(False)
        Me.Groupb13.ResumeLayout(False)
        Me.Groupb14.ResumeLayout(False)
        Me.Groupb16.ResumeLayout(False)
        Me.Groupb15.ResumeLayout(False)
        Me.Panel_DB_HS4_08.ResumeLayout(False)
        Me.Groupb17.ResumeLayout(False)
        Me.Groupb18.ResumeLayout(False)
        Me.Groupb19.ResumeLayout(False)
        Me.Panel_DB_HS4_09.ResumeLayout(False)
        Me.Groupb20.ResumeLayout(False)
        Me.Groupb21.ResumeLayout(False)
        Me.Groupb22.ResumeLayout(False)
        Me.Groupb23.ResumeLayout(False)
        Me.Groupb24.ResumeLayout(False)
        Me.Panel_DB_HS4_10.ResumeLayout(False)
        Me.Groupb25.ResumeLayout(False)
        Me.Groupb26.ResumeLayout(False)
        Me.GBox_P10_02.ResumeLayout(False)
        Me.GBox_P10_01.ResumeLayout(False)
        Me.Panel_DB_HS4_11.ResumeLayout(False)
        Me.Groupb27.ResumeLayout(False)
        Me.TPanel_P11_01.ResumeLayout(False)
        Me.Groupb31.ResumeLayout(False)
        Me.Groupb32.ResumeLayout(False)
        Me.Panel_DB_HS4_12.ResumeLayout(False)
        Me.Groupb30.ResumeLayout(False)
        Me.Groupb34.ResumeLayout(False)
        Me.TPanel_P12_02.ResumeLayout(False)
        Me.Groupb37.ResumeLayout(False)
        Me.TPanel_P12_01.ResumeLayout(False)
        Me.Groupb35.ResumeLayout(False)
        Me.Groupb36.ResumeLayout(False)
        Me.Groupb38.ResumeLayout(False)
        Me.Panel_DB_HS4_13.ResumeLayout(False)
        Me.Groupb33.ResumeLayout(False)
        Me.Groupb39.ResumeLayout(False)
        Me.Groupb197.ResumeLayout(False)
        Me.Groupb43.ResumeLayout(False)
        Me.TPanel_P13_01_unica.ResumeLayout(False)
        Me.Groupb42.ResumeLayout(False)
        Me.TPanel_P13_01_multiple.ResumeLayout(False)
        Me.Groupb41.ResumeLayout(False)
        Me.Panel_DB_HS4_14_RED.ResumeLayout(False)
        Me.Groupb44.ResumeLayout(False)
        Me.Groupb40.ResumeLayout(False)
        Me.Groupb47.ResumeLayout(False)
        Me.Panel_DB_HS4_15.ResumeLayout(False)
        Me.Groupb45.ResumeLayout(False)
        Me.Groupb46.ResumeLayout(False)
        Me.TPanel_P15_02_01.ResumeLayout(False)
        Me.Groupb50.ResumeLayout(False)
        Me.TPanel_P15_02.ResumeLayout(False)
        Me.Groupb48.ResumeLayout(False)
        Me.TPanel_P15_01.ResumeLayout(False)
        Me.Groupb49.ResumeLayout(False)
        Me.Panel_DB_HS4_16.ResumeLayout(False)
        Me.Groupb51.ResumeLayout(False)
        Me.Groupb52.ResumeLayout(False)
        Me.Groupb201.ResumeLayout(False)
        Me.Panel_DB_HS4_17.ResumeLayout(False)
        Me.Groupb53.ResumeLayout(False)
        Me.Groupb54.ResumeLayout(False)
        Me.TPanel_P17_01.ResumeLayout(False)
        Me.Groupb57.ResumeLayout(False)
        Me.TPanel_P17_01_02.ResumeLayout(False)
        Me.Groupb58.ResumeLayout(False)
        Me.TPanel_P17_01_01.ResumeLayout(False)
        Me.Groupb55.ResumeLayout(False)
        Me.TPanel_P17_01_03.ResumeLayout(False)
        Me.Groupb59.ResumeLayout(False)
        Me.Panel_DB_HS4_18.ResumeLayout(False)
        Me.Groupb60.ResumeLayout(False)
        Me.Groupb61.ResumeLayout(False)
        Me.TPanel_P18_02.ResumeLayout(False)
        Me.Groupb62.ResumeLayout(False)
        Me.TPanel_P18_01.ResumeLayout(False)
        Me.Groupb66.ResumeLayout(False)
        Me.Panel_DB_HS4_19.ResumeLayout(False)
        Me.Groupb63.ResumeLayout(False)
        Me.Groupb64.ResumeLayout(False)
        Me.TPanel_P19_05.ResumeLayout(False)
        Me.Groupb70.ResumeLayout(False)
        Me.TPanel_P19_04.ResumeLayout(False)
        Me.Groupb69.ResumeLayout(False)
        Me.TPanel_P19_03.ResumeLayout(False)
        Me.Groupb68.ResumeLayout(False)
        Me.TPanel_P19_02.ResumeLayout(False)
        Me.Groupb65.ResumeLayout(False)
        Me.TPanel_P19_01.ResumeLayout(False)
        Me.Groupb67.ResumeLayout(False)
        Me.Panel_DB_HS4_20.ResumeLayout(False)
        Me.Groupb71.ResumeLayout(False)
        Me.Groupb72.ResumeLayout(False)
        Me.TPanel_P20_01_01.ResumeLayout(False)
        Me.Groupb75.ResumeLayout(False)
        Me.TPanel_P20_02.ResumeLayout(False)
        Me.Groupb73.ResumeLayout(False)
        Me.TPanel_P20_01.ResumeLayout(False)
        Me.Groupb74.ResumeLayout(False)
        Me.Panel_DB_HS4_21.ResumeLayout(False)
        Me.Groupb76.ResumeLayout(False)
        Me.Groupb77.ResumeLayout(False)
        Me.TPanel_P21_04.ResumeLayout(False)
        Me.Groupb83.ResumeLayout(False)
        Me.TPanel_P21_03_Si_01.ResumeLayout(False)
        Me.Groupb81.ResumeLayout(False)
        Me.TPanel_P21_03.ResumeLayout(False)
        Me.Groupb82.ResumeLayout(False)
        Me.TPanel_P21_02_Si_01.ResumeLayout(False)
        Me.Groupb78.ResumeLayout(False)
        Me.TPanel_P21_02.ResumeLayout(False)
        Me.Groupb79.ResumeLayout(False)
        Me.TPanel_P21_01.ResumeLayout(False)
        Me.Groupb80.ResumeLayout(False)
        Me.Panel_DB_HS4_22.ResumeLayout(False)
        Me.Groupb84.ResumeLayout(False)
        Me.Groupb85.ResumeLayout(False)
        Me.TPanel_P22_04.ResumeLayout(False)
        Me.Groupb86.ResumeLayout(False)
        Me.TPanel_P22_03.ResumeLayout(False)
        Me.Groupb88.ResumeLayout(False)
        Me.TPanel_P22_02.ResumeLayout(False)
        Me.Groupb90.ResumeLayout(False)
        Me.TPanel_P22_01.ResumeLayout(False)
        Me.Groupb91.ResumeLayout(False)
        Me.Panel_DB_HS4_23.ResumeLayout(False)
        Me.Groupb87.ResumeLayout(False)
        Me.Groupb89.ResumeLayout(False)
        Me.TPanel_P23_03.ResumeLayout(False)
        Me.Groupb94.ResumeLayout(False)
        Me.TPanel_P23_02.ResumeLayout(False)
        Me.Groupb92.ResumeLayout(False)
        Me.TPanel_P23_01.ResumeLayout(False)
        Me.Groupb93.ResumeLayout(False)
        Me.Panel_DB_HS4_24.ResumeLayout(False)
        Me.Groupb95.ResumeLayout(False)
        Me.Groupb96.ResumeLayout(False)
        Me.TPanel_P24_01.ResumeLayout(False)
        Me.Groupb99.ResumeLayout(False)
        Me.Panel_DB_HS4_25.ResumeLayout(False)
        Me.Groupb97.ResumeLayout(False)
        Me.Groupb103.ResumeLayout(False)
        Me.TPanel_P25_02_01.ResumeLayout(False)
        Me.Groupb104.ResumeLayout(False)
        Me.TPanel_P25_02.ResumeLayout(False)
        Me.Groupb105.ResumeLayout(False)
        Me.Groupb98.ResumeLayout(False)
        Me.TPanel_P25_01_01.ResumeLayout(False)
        Me.Groupb101.ResumeLayout(False)
        Me.TPanel_P25_01.ResumeLayout(False)
        Me.Groupb100.ResumeLayout(False)
        Me.Panel_DB_HS4_26.ResumeLayout(False)
        Me.Groupb28.ResumeLayout(False)
        Me.Groupb29.ResumeLayout(False)
        Me.TPanel_P26_01.ResumeLayout(False)
        Me.Groupb102.ResumeLayout(False)
        Me.Panel_DB_HS4_28.ResumeLayout(False)
        Me.Groupb106.ResumeLayout(False)
        Me.Groupb107.ResumeLayout(False)
        Me.TPanel_P28_01_02.ResumeLayout(False)
        Me.Groupb173.ResumeLayout(False)
        Me.TPanel_P28_01_02_02.ResumeLayout(False)
        Me.Groupb56.ResumeLayout(False)
        Me.TPanel_P28_01_01.ResumeLayout(False)
        Me.Groupb108.ResumeLayout(False)
        Me.TPanel_P28_01.ResumeLayout(False)
        Me.Groupb109.ResumeLayout(False)
        Me.Panel_DB_HS4_27.ResumeLayout(False)
        Me.Groupb112.ResumeLayout(False)
        Me.Groupb113.ResumeLayout(False)
        Me.TPanel_P27_01.ResumeLayout(False)
        Me.Groupb110.ResumeLayout(False)
        Me.TPanel_P27_01_01.ResumeLayout(False)
        Me.Groupb111.ResumeLayout(False)
        Me.Panel_DB_HS4_29.ResumeLayout(False)
        Me.Groupb114.ResumeLayout(False)
        Me.Groupb115.ResumeLayout(False)
        Me.TPanel_P29_01_03.ResumeLayout(False)
        Me.Groupb117.ResumeLayout(False)
        Me.TPanel_P29_01_02.ResumeLayout(False)
        Me.Groupb116.ResumeLayout(False)
        Me.TPanel_P29_01_01.ResumeLayout(False)
        Me.Groupb118.ResumeLayout(False)
        Me.TPanel_P29_01.ResumeLayout(False)
        Me.Groupb119.ResumeLayout(False)
        Me.Panel_DB_HS4_30.ResumeLayout(False)
        Me.Groupb120.ResumeLayout(False)
        Me.Groupb121.ResumeLayout(False)
        Me.TPanel_P30_04.ResumeLayout(False)
        Me.Groupb124.ResumeLayout(False)
        Me.TPanel_P30_03.ResumeLayout(False)
        Me.Groupb126.ResumeLayout(False)
        Me.TPanel_P30_02.ResumeLayout(False)
        Me.Groupb122.ResumeLayout(False)
        Me.TPanel_P30_01.ResumeLayout(False)
        Me.Groupb125.ResumeLayout(False)
        Me.Panel_DB_HS4_31.ResumeLayout(False)
        Me.Groupb130.ResumeLayout(False)
        Me.Groupb131.ResumeLayout(False)
        Me.TPanel_P31_04.ResumeLayout(False)
        Me.Groupb132.ResumeLayout(False)
        Me.TPanel_P31_03.ResumeLayout(False)
        Me.Groupb133.ResumeLayout(False)
        Me.TPanel_P31_02.ResumeLayout(False)
        Me.Groupb137.ResumeLayout(False)
        Me.TPanel_P31_01.ResumeLayout(False)
        Me.Groupb139.ResumeLayout(False)
        Me.Panel_DB_HS4_32.ResumeLayout(False)
        Me.Groupb123.ResumeLayout(False)
        Me.Groupb127.ResumeLayout(False)
        Me.TPanel_P32_02.ResumeLayout(False)
        Me.Groupb129.ResumeLayout(False)
        Me.TPanel_P32_02_01.ResumeLayout(False)
        Me.Groupb134.ResumeLayout(False)
        Me.TPanel_P32_01.ResumeLayout(False)
        Me.Groupb135.ResumeLayout(False)
        Me.Groupb128.ResumeLayout(False)
        Me.Panel_DB_HS4_33.ResumeLayout(False)
        Me.Groupb136.ResumeLayout(False)
        Me.Groupb138.ResumeLayout(False)
        Me.TPanel_P33_01_01.ResumeLayout(False)
        Me.Groupb140.ResumeLayout(False)
        Me.TPanel_P33_01_02.ResumeLayout(False)
        Me.Groupb142.ResumeLayout(False)
        Me.TPanel_P33_01.ResumeLayout(False)
        Me.Groupb143.ResumeLayout(False)
        Me.Panel_DB_HS4_34.ResumeLayout(False)
        Me.Groupb144.ResumeLayout(False)
        Me.Groupb145.ResumeLayout(False)
        Me.TPanel_P34_02.ResumeLayout(False)
        Me.Groupb146.ResumeLayout(False)
        Me.TPanel_P34_01.ResumeLayout(False)
        Me.Groupb149.ResumeLayout(False)
        Me.Panel_DB_HS4_35.ResumeLayout(False)
        Me.Groupb141.ResumeLayout(False)
        Me.Groupb147.ResumeLayout(False)
        Me.Tpanel_P35_01_01.ResumeLayout(False)
        Me.Groupb150.ResumeLayout(False)
        Me.Tpanel_P35_01.ResumeLayout(False)
        Me.Groupb148.ResumeLayout(False)
        Me.Tpanel_P35_01_02.ResumeLayout(False)
        Me.Groupb151.ResumeLayout(False)
        Me.Panel_DB_HS4_36.ResumeLayout(False)
        Me.Groupb152.ResumeLayout(False)
        Me.Groupb153.ResumeLayout(False)
        Me.TPanel_P36_02.ResumeLayout(False)
        Me.Groupb156.ResumeLayout(False)
        Me.TPanel_P36_01.ResumeLayout(False)
        Me.Groupb157.ResumeLayout(False)
        Me.Panel_DB_HS4_37.ResumeLayout(False)
        Me.Groupb154.ResumeLayout(False)
        Me.Groupb155.ResumeLayout(False)
        Me.TPanel_P37_03.ResumeLayout(False)
        Me.Groupb160.ResumeLayout(False)
        Me.TPanel_P37_02.ResumeLayout(False)
        Me.Groupb158.ResumeLayout(False)
        Me.TPanel_P37_01.ResumeLayout(False)
        Me.Groupb159.ResumeLayout(False)
        Me.Panel_DB_HS4_38.ResumeLayout(False)
        Me.Groupb161.ResumeLayout(False)
        Me.Groupb162.ResumeLayout(False)
        Me.TPanel_P38_01.ResumeLayout(False)
        Me.Groupb167.ResumeLayout(False)
        Me.Groupb166.ResumeLayout(False)
        Me.Groupb163.ResumeLayout(False)
        Me.Groupb164.ResumeLayout(False)
        Me.Groupb165.ResumeLayout(False)
        Me.Panel_DB_HS4_39.ResumeLayout(False)
        Me.Groupb168.ResumeLayout(False)
        Me.Groupb169.ResumeLayout(False)
        Me.Groupb170.ResumeLayout(False)
        Me.Groupb174.ResumeLayout(False)
        Me.TPanel_P39_01.ResumeLayout(False)
        Me.Groupb175.ResumeLayout(False)
        Me.Panel_DB_HS4_40.ResumeLayout(False)
        Me.Groupb171.ResumeLayout(False)
        Me.Groupb172.ResumeLayout(False)
        Me.Groupb176.ResumeLayout(False)
        Me.Panel_DB_HS4_41.ResumeLayout(False)
        Me.Groupb177.ResumeLayout(False)
        Me.Groupb178.ResumeLayout(False)
        Me.Groupb179.ResumeLayout(False)
        Me.Groupb180.ResumeLayout(False)
        Me.TPanel_P41_02.ResumeLayout(False)
        Me.Groupb182.ResumeLayout(False)
        Me.TPanel_P41_01.ResumeLayout(False)
        Me.Groupb181.ResumeLayout(False)
        Me.Panel_DB_HS4_42.ResumeLayout(False)
        Me.Groupb183.ResumeLayout(False)
        Me.Groupb184.ResumeLayout(False)
        Me.Groupb185.ResumeLayout(False)
        Me.Groupb186.ResumeLayout(False)
        Me.TPanel_P42_01.ResumeLayout(False)

    End Sub

End Class
