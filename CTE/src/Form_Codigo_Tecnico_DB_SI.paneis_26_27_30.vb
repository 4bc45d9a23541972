Partial Public Class Form_Codigo_Tecnico_DB_SI
    Inherits formulario_resx.form_resx
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        '
        'Radio_P25_04_No
        '
        Me.Radio_P25_04_No.Tag = "2"
        Me.Radio_P25_04_No.Text = "No"
        '
        'Control_advertencia_P25_02
        '
        Me.Control_advertencia_P25_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P25_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P25_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P25_02.Location = New System.Drawing.Point(Me.VALOR_INTERROGACION_1, 61)
        Me.Control_advertencia_P25_02.mensaxe = "Debe existir y cumplirse las condiciones."
        Me.Control_advertencia_P25_02.Name = "Control_advertencia_P25_02"
        Me.Control_advertencia_P25_02.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P25_02.TabIndex = 127
        '
        'Control_informacion_P25_01
        '
        Me.Control_informacion_P25_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P25_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P25_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P25_01.Location = New System.Drawing.Point(349, 12)
        Me.Control_informacion_P25_01.Name = "Control_informacion_P25_01"
        Me.Control_informacion_P25_01.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Control_informacion_P25_01.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P25_01.TabIndex = 136
        '
        'Pnl_Jus_Inc_Int_Con_Ent_Via_P25
        '
        Me.Pnl_Jus_Inc_Int_Con_Ent_Via_P25.BackColor = System.Drawing.Color.White
        Me.Pnl_Jus_Inc_Int_Con_Ent_Via_P25.BorderColor = System.Drawing.Color.Black
        Me.Pnl_Jus_Inc_Int_Con_Ent_Via_P25.Controls.Add(Me.Lbl_P25_02)
        Me.Pnl_Jus_Inc_Int_Con_Ent_Via_P25.Controls.Add(Me.Radio_P25_01_Si)
        Me.Pnl_Jus_Inc_Int_Con_Ent_Via_P25.Controls.Add(Me.Radio_P25_01_No)
        Me.Pnl_Jus_Inc_Int_Con_Ent_Via_P25.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pnl_Jus_Inc_Int_Con_Ent_Via_P25.Location = New System.Drawing.Point(8, 20)
        Me.Pnl_Jus_Inc_Int_Con_Ent_Via_P25.Name = "Pnl_Jus_Inc_Int_Con_Ent_Via_P25"
        Me.Pnl_Jus_Inc_Int_Con_Ent_Via_P25.Size = New System.Drawing.Size(380, 90)
        Me.Pnl_Jus_Inc_Int_Con_Ent_Via_P25.TabIndex = 165
        Me.Pnl_Jus_Inc_Int_Con_Ent_Via_P25.TabStop = False
        Me.Pnl_Jus_Inc_Int_Con_Ent_Via_P25.Text = Nothing
        '
        'Lbl_P25_02
        '
        Me.Lbl_P25_02.Location = New System.Drawing.Point(8, 12)
        Me.Lbl_P25_02.Name = "Lbl_P25_02"
        Me.Lbl_P25_02.Size = New System.Drawing.Size(352, 32)
        Me.Lbl_P25_02.TabIndex = 73
        Me.Lbl_P25_02.Text = "¿Existen vías de acceso sin salida de más de 20 m de largo?"
        '
        'Radio_P25_01_Si
        '
        Me.Radio_P25_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P25_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P25_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P25_01_Si.Location = New System.Drawing.Point(16, 48)
        Me.Radio_P25_01_Si.Name = "Radio_P25_01_Si"
        Me.Radio_P25_01_Si.Size = New System.Drawing.Size(305, 17)
        Me.Radio_P25_01_Si.TabIndex = 0
        Me.Radio_P25_01_Si.Tag = "1"
        Me.Radio_P25_01_Si.Text = "Si"
        '
        'Radio_P25_01_No
        '
        Me.Radio_P25_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P25_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P25_01_No.Checked = True
        Me.Radio_P25_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P25_01_No.Location = New System.Drawing.Point(16, 65)
        Me.Radio_P25_01_No.Name = "Radio_P25_01_No"
        Me.Radio_P25_01_No.Size = New System.Drawing.Size(305, 17)
        Me.Radio_P25_01_No.TabIndex = 1
        Me.Radio_P25_01_No.TabStop = True
        Me.Radio_P25_01_No.Tag = "2"
        Me.Radio_P25_01_No.Text = "No"
        '
        'Pnl_Jus_Inc_Int_Con_Ent_Via_Si_P25
        '
        Me.Pnl_Jus_Inc_Int_Con_Ent_Via_Si_P25.Alto_fijo = 82
        Me.Pnl_Jus_Inc_Int_Con_Ent_Via_Si_P25.Ancho_fijo = 379
        Me.Pnl_Jus_Inc_Int_Con_Ent_Via_Si_P25.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Pnl_Jus_Inc_Int_Con_Ent_Via_Si_P25.Controls.Add(Me.Groupb94)
        Me.Pnl_Jus_Inc_Int_Con_Ent_Via_Si_P25.DATO10 = Nothing
        Me.Pnl_Jus_Inc_Int_Con_Ent_Via_Si_P25.DATO11 = Nothing
        Me.Pnl_Jus_Inc_Int_Con_Ent_Via_Si_P25.DATO11a = Nothing
        Me.Pnl_Jus_Inc_Int_Con_Ent_Via_Si_P25.DATO12 = Nothing
        Me.Pnl_Jus_Inc_Int_Con_Ent_Via_Si_P25.DATO3 = Nothing
        Me.Pnl_Jus_Inc_Int_Con_Ent_Via_Si_P25.DATO8 = Nothing
        Me.Pnl_Jus_Inc_Int_Con_Ent_Via_Si_P25.DATO9 = Nothing
        Me.Pnl_Jus_Inc_Int_Con_Ent_Via_Si_P25.Location = New System.Drawing.Point(424, 28)
        Me.Pnl_Jus_Inc_Int_Con_Ent_Via_Si_P25.Name = "Pnl_Jus_Inc_Int_Con_Ent_Via_Si_P25"
        Me.Pnl_Jus_Inc_Int_Con_Ent_Via_Si_P25.Size = New System.Drawing.Size(379, 82)
        Me.Pnl_Jus_Inc_Int_Con_Ent_Via_Si_P25.TabIndex = 131
        '
        'Groupb94
        '
        Me.Groupb94.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb94.BorderColor = System.Drawing.Color.Black
        Me.Groupb94.Controls.Add(Me.Control_radio_flat52)
        Me.Groupb94.Controls.Add(Me.Control_radio_flat53)
        Me.Groupb94.Controls.Add(Me.Control_advertencia27)
        Me.Groupb94.Controls.Add(Me.Lbl_P25_04)
        Me.Groupb94.Controls.Add(Me.Radio_P25_03_Si)
        Me.Groupb94.Controls.Add(Me.Radio_P25_03_No)
        Me.Groupb94.Controls.Add(Me.Control_advertencia_P25_01)
        Me.Groupb94.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb94.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb94.Name = "Groupb94"
        Me.Groupb94.Size = New System.Drawing.Size(380, 90)
        Me.Groupb94.TabIndex = 166
        Me.Groupb94.TabStop = False
        Me.Groupb94.Text = Nothing
        '
        'Control_radio_flat52
        '
        Me.Control_radio_flat52.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Control_radio_flat52.ButtonColor = System.Drawing.SystemColors.Control
        Me.Control_radio_flat52.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Control_radio_flat52.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_radio_flat52.Location = New System.Drawing.Point(16, Me.FIN_VALORES_RESISTENCIA_PORTA)
        Me.Control_radio_flat52.Name = "Control_radio_flat52"
        Me.Control_radio_flat52.Size = New System.Drawing.Size(305, 20)
        Me.Control_radio_flat52.TabIndex = 0
        Me.Control_radio_flat52.Tag = "1"
        Me.Control_radio_flat52.Text = "Si"
        '
        'Control_radio_flat53
        '
        Me.Control_radio_flat53.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Control_radio_flat53.ButtonColor = System.Drawing.SystemColors.Control
        Me.Control_radio_flat53.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Control_radio_flat53.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_radio_flat53.Location = New System.Drawing.Point(16, 217)
        Me.Control_radio_flat53.Name = "Control_radio_flat53"
        Me.Control_radio_flat53.Size = New System.Drawing.Size(305, 20)
        Me.Control_radio_flat53.TabIndex = 1
        Me.Control_radio_flat53.Tag = "2"
        Me.Control_radio_flat53.Text = "No"
        '
        'Control_advertencia27
        '
        Me.Control_advertencia27.BackColor = System.Drawing.Color.White
        Me.Control_advertencia27.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia27.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia27.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_advertencia27.Location = New System.Drawing.Point(Me.VALOR_INTERROGACION_1, 213)
        Me.Control_advertencia27.mensaxe = "Se deben cumplir las condiciones anteriores."
        Me.Control_advertencia27.Name = "Control_advertencia27"
        Me.Control_advertencia27.Size = New System.Drawing.Size(25, 25)
        Me.Control_advertencia27.TabIndex = 85
        Me.Control_advertencia27.Visible = False
        '
        'Lbl_P25_04
        '
        Me.Lbl_P25_04.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Lbl_P25_04.Location = New System.Drawing.Point(8, 12)
        Me.Lbl_P25_04.Name = "Lbl_P25_04"
        Me.Lbl_P25_04.Size = New System.Drawing.Size(352, 32)
        Me.Lbl_P25_04.TabIndex = 132
        Me.Lbl_P25_04.Text = "¿Se dispondrá de un espacio suficiente para la maniobra de los vehículos del serv" & _
            "icio de extinción de incendios?"
        '
        'Radio_P25_03_Si
        '
        Me.Radio_P25_03_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P25_03_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P25_03_Si.Checked = True
        Me.Radio_P25_03_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P25_03_Si.Location = New System.Drawing.Point(16, 48)
        Me.Radio_P25_03_Si.Name = "Radio_P25_03_Si"
        Me.Radio_P25_03_Si.Size = New System.Drawing.Size(305, 17)
        Me.Radio_P25_03_Si.TabIndex = 80
        Me.Radio_P25_03_Si.TabStop = True
        Me.Radio_P25_03_Si.Tag = "1"
        Me.Radio_P25_03_Si.Text = "Si"
        '
        'Radio_P25_03_No
        '
        Me.Radio_P25_03_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P25_03_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P25_03_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P25_03_No.Location = New System.Drawing.Point(16, 65)
        Me.Radio_P25_03_No.Name = "Radio_P25_03_No"
        Me.Radio_P25_03_No.Size = New System.Drawing.Size(305, 17)
        Me.Radio_P25_03_No.TabIndex = 81
        Me.Radio_P25_03_No.Tag = "2"
        Me.Radio_P25_03_No.Text = "No"
        '
        'Control_advertencia_P25_01
        '
        Me.Control_advertencia_P25_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P25_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P25_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P25_01.Location = New System.Drawing.Point(Me.VALOR_INTERROGACION_1, 61)
        Me.Control_advertencia_P25_01.mensaxe = "Debe existir y cumplirse las condiciones del acceso para las vías de acceso sin s" & _
            "alida de más de 20 m de largo."
        Me.Control_advertencia_P25_01.Name = "Control_advertencia_P25_01"
        Me.Control_advertencia_P25_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P25_01.TabIndex = 127
        '
        'Label84
        '
        Me.Label84.BackColor = System.Drawing.Color.White
        Me.Label84.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label84.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.ForeColor = System.Drawing.Color.Black
        Me.Label84.Location = New System.Drawing.Point(5, 8)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(807, 40)
        Me.Label84.TabIndex = 28
        Me.Label84.Text = "Condiciones de aproximación y entorno (artículo 1). Sección SI 5 Intervención de " & _
            "los bomberos"
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel26
        '
        Me.Panel26.BackColor = System.Drawing.Color.White
        Me.Panel26.Controls.Add(Me.Groupb92)
        Me.Panel26.Controls.Add(Me.Label85)
        Me.Panel26.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel26.ForeColor = System.Drawing.Color.Black
        Me.Panel26.Location = New System.Drawing.Point(8, 32)
        Me.Panel26.Name = "Panel26"
        Me.Panel26.Size = New System.Drawing.Size(817, 520)
        Me.Panel26.TabIndex = 366
        '
        'Groupb92
        '
        Me.Groupb92.BackColor = System.Drawing.Color.White
        Me.Groupb92.BorderColor = System.Drawing.Color.Black
        Me.Groupb92.Controls.Add(Me.Pnl_Jus_Inc_Int_Con_Ent_Exi_P26)
        Me.Groupb92.Controls.Add(Me.Pnl_Jus_Inc_Int_Con_Ent_Edi_P26)
        Me.Groupb92.Controls.Add(Me.Pnl_Jus_Inc_Int_Con_Ent_Con_P26)
        Me.Groupb92.Controls.Add(Me.Pnl_Jus_Inc_Int_Con_Ent_Esp_P26)
        Me.Groupb92.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb92.Location = New System.Drawing.Point(4, 60)
        Me.Groupb92.Name = "Groupb92"
        Me.Groupb92.Size = New System.Drawing.Size(809, 456)
        Me.Groupb92.TabIndex = 167
        Me.Groupb92.TabStop = False
        Me.Groupb92.Text = "Entorno de los edificios"
        '
        'Pnl_Jus_Inc_Int_Con_Ent_Exi_P26
        '
        Me.Pnl_Jus_Inc_Int_Con_Ent_Exi_P26.BackColor = System.Drawing.Color.White
        Me.Pnl_Jus_Inc_Int_Con_Ent_Exi_P26.BorderColor = System.Drawing.Color.Black
        Me.Pnl_Jus_Inc_Int_Con_Ent_Exi_P26.Controls.Add(Me.Lbl_P26_05)
        Me.Pnl_Jus_Inc_Int_Con_Ent_Exi_P26.Controls.Add(Me.Radio_P26_04_Si)
        Me.Pnl_Jus_Inc_Int_Con_Ent_Exi_P26.Controls.Add(Me.Radio_P26_04_No)
        Me.Pnl_Jus_Inc_Int_Con_Ent_Exi_P26.Controls.Add(Me.Control_advertencia_P26_04)
        Me.Pnl_Jus_Inc_Int_Con_Ent_Exi_P26.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pnl_Jus_Inc_Int_Con_Ent_Exi_P26.Location = New System.Drawing.Point(421, 172)
        Me.Pnl_Jus_Inc_Int_Con_Ent_Exi_P26.Name = "Pnl_Jus_Inc_Int_Con_Ent_Exi_P26"
        Me.Pnl_Jus_Inc_Int_Con_Ent_Exi_P26.Size = New System.Drawing.Size(380, 122)
        Me.Pnl_Jus_Inc_Int_Con_Ent_Exi_P26.TabIndex = 168
        Me.Pnl_Jus_Inc_Int_Con_Ent_Exi_P26.TabStop = False
        Me.Pnl_Jus_Inc_Int_Con_Ent_Exi_P26.Text = Nothing
        '
        'Lbl_P26_05
        '
        Me.Lbl_P26_05.Location = New System.Drawing.Point(8, 12)
        Me.Lbl_P26_05.Name = "Lbl_P26_05"
        Me.Lbl_P26_05.Size = New System.Drawing.Size(352, 48)
        Me.Lbl_P26_05.TabIndex = 140
        Me.Lbl_P26_05.Text = "¿Existirá acceso para un equipo de bombeo a menos de 18 m de cada punto de conexi" & _
            "ón a ella y el punto de conexión será visible desde el camión de bombeo?"
        '
        'Radio_P26_04_Si
        '
        Me.Radio_P26_04_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P26_04_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P26_04_Si.Checked = True
        Me.Radio_P26_04_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P26_04_Si.Location = New System.Drawing.Point(16, 80)
        Me.Radio_P26_04_Si.Name = "Radio_P26_04_Si"
        Me.Radio_P26_04_Si.Size = New System.Drawing.Size(305, 17)
        Me.Radio_P26_04_Si.TabIndex = 0
        Me.Radio_P26_04_Si.TabStop = True
        Me.Radio_P26_04_Si.Tag = "1"
        Me.Radio_P26_04_Si.Text = "Si"
        '
        'Radio_P26_04_No
        '
        Me.Radio_P26_04_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P26_04_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P26_04_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P26_04_No.Location = New System.Drawing.Point(16, 97)
        Me.Radio_P26_04_No.Name = "Radio_P26_04_No"
        Me.Radio_P26_04_No.Size = New System.Drawing.Size(305, 17)
        Me.Radio_P26_04_No.TabIndex = 1
        Me.Radio_P26_04_No.Tag = "2"
        Me.Radio_P26_04_No.Text = "No"
        '
        'Control_advertencia_P26_04
        '
        Me.Control_advertencia_P26_04.BackColor = System.Drawing.Color.White
        Me.Control_advertencia_P26_04.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia_P26_04.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P26_04.Location = New System.Drawing.Point(Me.VALOR_INTERROGACION_1, 93)
        Me.Control_advertencia_P26_04.mensaxe = "Debe existir y cumplirse las condiciones del acceso para equipo de bombeo."
        Me.Control_advertencia_P26_04.Name = "Control_advertencia_P26_04"
        Me.Control_advertencia_P26_04.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P26_04.TabIndex = 127
        '
        'Pnl_Jus_Inc_Int_Con_Ent_Edi_P26
        '
        Me.Pnl_Jus_Inc_Int_Con_Ent_Edi_P26.BackColor = System.Drawing.Color.White
        Me.Pnl_Jus_Inc_Int_Con_Ent_Edi_P26.BorderColor = System.Drawing.Color.Black
        Me.Pnl_Jus_Inc_Int_Con_Ent_Edi_P26.Controls.Add(Me.Lbl_P26_03)
        Me.Pnl_Jus_Inc_Int_Con_Ent_Edi_P26.Controls.Add(Me.Radio_P26_02_Si)
        Me.Pnl_Jus_Inc_Int_Con_Ent_Edi_P26.Controls.Add(Me.Radio_P26_02_No)
        Me.Pnl_Jus_Inc_Int_Con_Ent_Edi_P26.Controls.Add(Me.Control_informacion_P26_01)
        Me.Pnl_Jus_Inc_Int_Con_Ent_Edi_P26.Controls.Add(Me.Control_advertencia_P26_02)
        Me.Pnl_Jus_Inc_Int_Con_Ent_Edi_P26.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pnl_Jus_Inc_Int_Con_Ent_Edi_P26.Location = New System.Drawing.Point(8, 172)
        Me.Pnl_Jus_Inc_Int_Con_Ent_Edi_P26.Name = "Pnl_Jus_Inc_Int_Con_Ent_Edi_P26"
        Me.Pnl_Jus_Inc_Int_Con_Ent_Edi_P26.Size = New System.Drawing.Size(380, 122)
        Me.Pnl_Jus_Inc_Int_Con_Ent_Edi_P26.TabIndex = 167
        Me.Pnl_Jus_Inc_Int_Con_Ent_Edi_P26.TabStop = False
        Me.Pnl_Jus_Inc_Int_Con_Ent_Edi_P26.Text = Nothing
        '
        'Lbl_P26_03
        '
        Me.Lbl_P26_03.Location = New System.Drawing.Point(8, 12)
        Me.Lbl_P26_03.Name = "Lbl_P26_03"
        Me.Lbl_P26_03.Size = New System.Drawing.Size(330, 65)
        Me.Lbl_P26_03.TabIndex = 73
        Me.Lbl_P26_03.Text = "¿El edificio dispone de un espacio de maniobra que cumple las siguientes condicion" & _
            "es a lo largo de las fachadas en las que estén situados los accesos principales?" & _
            " (Ver información)"
        '
        'Radio_P26_02_Si
        '
        Me.Radio_P26_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P26_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P26_02_Si.Checked = True
        Me.Radio_P26_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P26_02_Si.Location = New System.Drawing.Point(16, 80)
        Me.Radio_P26_02_Si.Name = "Radio_P26_02_Si"
        Me.Radio_P26_02_Si.Size = New System.Drawing.Size(305, 17)
        Me.Radio_P26_02_Si.TabIndex = 0
        Me.Radio_P26_02_Si.TabStop = True
        Me.Radio_P26_02_Si.Tag = "1"
        Me.Radio_P26_02_Si.Text = "Si"
        '
        'Radio_P26_02_No
        '
        Me.Radio_P26_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P26_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P26_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P26_02_No.Location = New System.Drawing.Point(16, 97)
        Me.Radio_P26_02_No.Name = "Radio_P26_02_No"
        Me.Radio_P26_02_No.Size = New System.Drawing.Size(305, 17)
        Me.Radio_P26_02_No.TabIndex = 1
        Me.Radio_P26_02_No.Tag = "2"
        Me.Radio_P26_02_No.Text = "No"
        '
        'Control_informacion_P26_01
        '
        Me.Control_informacion_P26_01.BackColor = System.Drawing.Color.White
        Me.Control_informacion_P26_01.CorDeFondo = System.Drawing.Color.White
        Me.Control_informacion_P26_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P26_01.Location = New System.Drawing.Point(349, 12)
        Me.Control_informacion_P26_01.Name = "Control_informacion_P26_01"
        Me.Control_informacion_P26_01.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Control_informacion_P26_01.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P26_01.TabIndex = 136
        '
        'Control_advertencia_P26_02
        '
        Me.Control_advertencia_P26_02.BackColor = System.Drawing.Color.White
        Me.Control_advertencia_P26_02.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia_P26_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P26_02.Location = New System.Drawing.Point(Me.VALOR_INTERROGACION_1, 93)
        Me.Control_advertencia_P26_02.mensaxe = "Debe existir y cumplirse las condiciones del espacio de maniobra."
        Me.Control_advertencia_P26_02.Name = "Control_advertencia_P26_02"
        Me.Control_advertencia_P26_02.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P26_02.TabIndex = 127
        '
        'Pnl_Jus_Inc_Int_Con_Ent_Con_P26
        '
        Me.Pnl_Jus_Inc_Int_Con_Ent_Con_P26.BackColor = System.Drawing.Color.White
        Me.Pnl_Jus_Inc_Int_Con_Ent_Con_P26.BorderColor = System.Drawing.Color.Black
        Me.Pnl_Jus_Inc_Int_Con_Ent_Con_P26.Controls.Add(Me.Lbl_P26_04)
        Me.Pnl_Jus_Inc_Int_Con_Ent_Con_P26.Controls.Add(Me.Radio_P26_03_Si)
        Me.Pnl_Jus_Inc_Int_Con_Ent_Con_P26.Controls.Add(Me.Radio_P26_03_No)
        Me.Pnl_Jus_Inc_Int_Con_Ent_Con_P26.Controls.Add(Me.Control_advertencia_P26_03)
        Me.Pnl_Jus_Inc_Int_Con_Ent_Con_P26.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pnl_Jus_Inc_Int_Con_Ent_Con_P26.Location = New System.Drawing.Point(421, 20)
        Me.Pnl_Jus_Inc_Int_Con_Ent_Con_P26.Name = "Pnl_Jus_Inc_Int_Con_Ent_Con_P26"
        Me.Pnl_Jus_Inc_Int_Con_Ent_Con_P26.Size = New System.Drawing.Size(380, 152)
        Me.Pnl_Jus_Inc_Int_Con_Ent_Con_P26.TabIndex = 166
        Me.Pnl_Jus_Inc_Int_Con_Ent_Con_P26.TabStop = False
        Me.Pnl_Jus_Inc_Int_Con_Ent_Con_P26.Text = Nothing
        '
        'Lbl_P26_04
        '
        Me.Lbl_P26_04.Location = New System.Drawing.Point(8, 12)
        Me.Lbl_P26_04.Name = "Lbl_P26_04"
        Me.Lbl_P26_04.Size = New System.Drawing.Size(352, 96)
        Me.Lbl_P26_04.TabIndex = 135
        Me.Lbl_P26_04.Text = "¿La condición referida al punzonamiento se cumple en las tapas de registro de las " & _
            "canalizaciones de servicios públicos situadas en los espacios de maniobra, cuando" & _
            " sus dimensiones son mayores que 0,15m x 0,15m, debiendo ceñirse a las especifica" & _
            "ciones de la norma UNE-EN 124:1995?"
        '
        'Radio_P26_03_Si
        '
        Me.Radio_P26_03_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P26_03_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P26_03_Si.Checked = True
        Me.Radio_P26_03_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P26_03_Si.Location = New System.Drawing.Point(16, 110)
        Me.Radio_P26_03_Si.Name = "Radio_P26_03_Si"
        Me.Radio_P26_03_Si.Size = New System.Drawing.Size(305, 17)
        Me.Radio_P26_03_Si.TabIndex = 0
        Me.Radio_P26_03_Si.TabStop = True
        Me.Radio_P26_03_Si.Tag = "1"
        Me.Radio_P26_03_Si.Text = "Si"
        '
        'Radio_P26_03_No
        '
        Me.Radio_P26_03_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P26_03_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P26_03_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P26_03_No.Location = New System.Drawing.Point(16, 127)
        Me.Radio_P26_03_No.Name = "Radio_P26_03_No"
        Me.Radio_P26_03_No.Size = New System.Drawing.Size(305, 17)
        Me.Radio_P26_03_No.TabIndex = 1
        Me.Radio_P26_03_No.Tag = "2"
        Me.Radio_P26_03_No.Text = "No"
        '
        'Control_advertencia_P26_03
        '
        Me.Control_advertencia_P26_03.BackColor = System.Drawing.Color.White
        Me.Control_advertencia_P26_03.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia_P26_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P26_03.Location = New System.Drawing.Point(Me.VALOR_INTERROGACION_1, 123)
        Me.Control_advertencia_P26_03.mensaxe = "Debe existir y cumplirse las condiciones del espacio de maniobra."
        Me.Control_advertencia_P26_03.Name = "Control_advertencia_P26_03"
        Me.Control_advertencia_P26_03.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P26_03.TabIndex = 127
        '
        'Pnl_Jus_Inc_Int_Con_Ent_Esp_P26
        '
        Me.Pnl_Jus_Inc_Int_Con_Ent_Esp_P26.BackColor = System.Drawing.Color.White
        Me.Pnl_Jus_Inc_Int_Con_Ent_Esp_P26.BorderColor = System.Drawing.Color.Black
        Me.Pnl_Jus_Inc_Int_Con_Ent_Esp_P26.Controls.Add(Me.Lbl_P26_02)
        Me.Pnl_Jus_Inc_Int_Con_Ent_Esp_P26.Controls.Add(Me.Radio_P26_01_Si)
        Me.Pnl_Jus_Inc_Int_Con_Ent_Esp_P26.Controls.Add(Me.Radio_P26_01_No)
        Me.Pnl_Jus_Inc_Int_Con_Ent_Esp_P26.Controls.Add(Me.Control_advertencia_P26_01)
        Me.Pnl_Jus_Inc_Int_Con_Ent_Esp_P26.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pnl_Jus_Inc_Int_Con_Ent_Esp_P26.Location = New System.Drawing.Point(8, 20)
        Me.Pnl_Jus_Inc_Int_Con_Ent_Esp_P26.Name = "Pnl_Jus_Inc_Int_Con_Ent_Esp_P26"
        Me.Pnl_Jus_Inc_Int_Con_Ent_Esp_P26.Size = New System.Drawing.Size(380, 152)
        Me.Pnl_Jus_Inc_Int_Con_Ent_Esp_P26.TabIndex = 165
        Me.Pnl_Jus_Inc_Int_Con_Ent_Esp_P26.TabStop = False
        Me.Pnl_Jus_Inc_Int_Con_Ent_Esp_P26.Text = Nothing
        '
        'Lbl_P26_02
        '
        Me.Lbl_P26_02.Location = New System.Drawing.Point(8, 12)
        Me.Lbl_P26_02.Name = "Lbl_P26_02"
        Me.Lbl_P26_02.Size = New System.Drawing.Size(352, 96)
        Me.Lbl_P26_02.TabIndex = 138
        Me.Lbl_P26_02.Text = "¿El espacio de maniobra se mantendrá libre de mobiliario urbano, arbolado, jardine" & _
            "s, mojones u otros obstáculos. De igual forma, donde se prevea el acceso a una fa" & _
            "chada con escaleras o plataformas hidráulicas, se evitarán elementos tales como " & _
            "cables eléctricos aéreos o ramas de árboles que puedan interferir con las escaler" & _
            "as, etc.?"
        '
        'Radio_P26_01_Si
        '
        Me.Radio_P26_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P26_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P26_01_Si.Checked = True
        Me.Radio_P26_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P26_01_Si.Location = New System.Drawing.Point(16, 110)
        Me.Radio_P26_01_Si.Name = "Radio_P26_01_Si"
        Me.Radio_P26_01_Si.Size = New System.Drawing.Size(305, 17)
        Me.Radio_P26_01_Si.TabIndex = 0
        Me.Radio_P26_01_Si.TabStop = True
        Me.Radio_P26_01_Si.Tag = "1"
        Me.Radio_P26_01_Si.Text = "Si"
        '
        'Radio_P26_01_No
        '
        Me.Radio_P26_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P26_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P26_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P26_01_No.Location = New System.Drawing.Point(16, 127)
        Me.Radio_P26_01_No.Name = "Radio_P26_01_No"
        Me.Radio_P26_01_No.Size = New System.Drawing.Size(305, 17)
        Me.Radio_P26_01_No.TabIndex = 1
        Me.Radio_P26_01_No.Tag = "2"
        Me.Radio_P26_01_No.Text = "No"
        '
        'Control_advertencia_P26_01
        '
        Me.Control_advertencia_P26_01.BackColor = System.Drawing.Color.White
        Me.Control_advertencia_P26_01.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia_P26_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P26_01.Location = New System.Drawing.Point(Me.VALOR_INTERROGACION_1, 123)
        Me.Control_advertencia_P26_01.mensaxe = "Debe existir y cumplirse las condiciones del espacio de maniobra."
        Me.Control_advertencia_P26_01.Name = "Control_advertencia_P26_01"
        Me.Control_advertencia_P26_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P26_01.TabIndex = 127
        '
        'Label85
        '
        Me.Label85.BackColor = System.Drawing.Color.White
        Me.Label85.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label85.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.ForeColor = System.Drawing.Color.Black
        Me.Label85.Location = New System.Drawing.Point(5, 8)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(807, 40)
        Me.Label85.TabIndex = 28
        Me.Label85.Text = "Condiciones de aproximación y entorno (artículo 1). Sección SI 5 Intervención de " & _
            "los bomberos"
        Me.Label85.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel27
        '
        Me.Panel27.BackColor = System.Drawing.Color.White
        Me.Panel27.Controls.Add(Me.Groupb95)
        Me.Panel27.Controls.Add(Me.Lbl_P27_titulo)
        Me.Panel27.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel27.ForeColor = System.Drawing.Color.Black
        Me.Panel27.Location = New System.Drawing.Point(8, 32)
        Me.Panel27.Name = "Panel27"
        Me.Panel27.Size = New System.Drawing.Size(817, 520)
        Me.Panel27.TabIndex = 367
        '
        'Groupb95
        '
        Me.Groupb95.BackColor = System.Drawing.Color.White
        Me.Groupb95.BorderColor = System.Drawing.Color.Black
        Me.Groupb95.Controls.Add(Me.Pnl_Jus_Inc_Int_Con_Acc_Apa_P27)
        Me.Groupb95.Controls.Add(Me.Pnl_Jus_Inc_Int_Con_Acc_Fac_P27)
        Me.Groupb95.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb95.Location = New System.Drawing.Point(4, 60)
        Me.Groupb95.Name = "Groupb95"
        Me.Groupb95.Size = New System.Drawing.Size(809, 456)
        Me.Groupb95.TabIndex = 168
        Me.Groupb95.TabStop = False
        Me.Groupb95.Text = "Accesibilidad por fachada"
        '
        'Pnl_Jus_Inc_Int_Con_Acc_Apa_P27
        '
        Me.Pnl_Jus_Inc_Int_Con_Acc_Apa_P27.BackColor = System.Drawing.Color.White
        Me.Pnl_Jus_Inc_Int_Con_Acc_Apa_P27.BorderColor = System.Drawing.Color.Black
        Me.Pnl_Jus_Inc_Int_Con_Acc_Apa_P27.Controls.Add(Me.Lbl_P27_03)
        Me.Pnl_Jus_Inc_Int_Con_Acc_Apa_P27.Controls.Add(Me.Radio_P27_02_Si)
        Me.Pnl_Jus_Inc_Int_Con_Acc_Apa_P27.Controls.Add(Me.Radio_P27_02_No)
        Me.Pnl_Jus_Inc_Int_Con_Acc_Apa_P27.Controls.Add(Me.Control_advertencia_P27_02)
        Me.Pnl_Jus_Inc_Int_Con_Acc_Apa_P27.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pnl_Jus_Inc_Int_Con_Acc_Apa_P27.Location = New System.Drawing.Point(8, 196)
        Me.Pnl_Jus_Inc_Int_Con_Acc_Apa_P27.Name = "Pnl_Jus_Inc_Int_Con_Acc_Apa_P27"
        Me.Pnl_Jus_Inc_Int_Con_Acc_Apa_P27.Size = New System.Drawing.Size(380, 160)
        Me.Pnl_Jus_Inc_Int_Con_Acc_Apa_P27.TabIndex = 167
        Me.Pnl_Jus_Inc_Int_Con_Acc_Apa_P27.TabStop = False
        Me.Pnl_Jus_Inc_Int_Con_Acc_Apa_P27.Text = Nothing
        '
        'Lbl_P27_03
        '
        Me.Lbl_P27_03.Location = New System.Drawing.Point(8, 12)
        Me.Lbl_P27_03.Name = "Lbl_P27_03"
        Me.Lbl_P27_03.Size = New System.Drawing.Size(352, 100)
        Me.Lbl_P27_03.TabIndex = 73
        Me.Lbl_P27_03.Text = "¿Los aparcamientos robotizados disponen, en cada sector de incendios en que estén " & _
            "compartimentados, de una vía compartimentada con elementos EI 120 y puertas EI2 " & _
            "60-C5 que permite el acceso de los bomberos hasta cada nivel existente, así como " & _
            "de un sistema mecánico de extracción de humo capaz realizar 3 renovaciones/hora?"
        '
        'Radio_P27_02_Si
        '
        Me.Radio_P27_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P27_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P27_02_Si.Checked = True
        Me.Radio_P27_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P27_02_Si.Location = New System.Drawing.Point(16, 114)
        Me.Radio_P27_02_Si.Name = "Radio_P27_02_Si"
        Me.Radio_P27_02_Si.Size = New System.Drawing.Size(305, 17)
        Me.Radio_P27_02_Si.TabIndex = 0
        Me.Radio_P27_02_Si.TabStop = True
        Me.Radio_P27_02_Si.Tag = "1"
        Me.Radio_P27_02_Si.Text = "Si"
        '
        'Radio_P27_02_No
        '
        Me.Radio_P27_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P27_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P27_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P27_02_No.Location = New System.Drawing.Point(16, 131)
        Me.Radio_P27_02_No.Name = "Radio_P27_02_No"
        Me.Radio_P27_02_No.Size = New System.Drawing.Size(305, 17)
        Me.Radio_P27_02_No.TabIndex = 1
        Me.Radio_P27_02_No.Tag = "2"
        Me.Radio_P27_02_No.Text = "No"
        '
        'Control_advertencia_P27_02
        '
        Me.Control_advertencia_P27_02.BackColor = System.Drawing.Color.White
        Me.Control_advertencia_P27_02.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia_P27_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P27_02.Location = New System.Drawing.Point(Me.VALOR_INTERROGACION_1, 127)
        Me.Control_advertencia_P27_02.mensaxe = "Debe cumplirse las condiciones."
        Me.Control_advertencia_P27_02.Name = "Control_advertencia_P27_02"
        Me.Control_advertencia_P27_02.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P27_02.TabIndex = 127
        '
        'Pnl_Jus_Inc_Int_Con_Acc_Fac_P27
        '
        Me.Pnl_Jus_Inc_Int_Con_Acc_Fac_P27.BackColor = System.Drawing.Color.White
        Me.Pnl_Jus_Inc_Int_Con_Acc_Fac_P27.BorderColor = System.Drawing.Color.Black
        Me.Pnl_Jus_Inc_Int_Con_Acc_Fac_P27.Controls.Add(Me.Lbl_P27_02)
        Me.Pnl_Jus_Inc_Int_Con_Acc_Fac_P27.Controls.Add(Me.Radio_P27_01_Si)
        Me.Pnl_Jus_Inc_Int_Con_Acc_Fac_P27.Controls.Add(Me.Radio_P27_01_No)
        Me.Pnl_Jus_Inc_Int_Con_Acc_Fac_P27.Controls.Add(Me.Control_advertencia_P27_01)
        Me.Pnl_Jus_Inc_Int_Con_Acc_Fac_P27.Controls.Add(Me.Control_informacion_P27_01)
        Me.Pnl_Jus_Inc_Int_Con_Acc_Fac_P27.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pnl_Jus_Inc_Int_Con_Acc_Fac_P27.Location = New System.Drawing.Point(8, 20)
        Me.Pnl_Jus_Inc_Int_Con_Acc_Fac_P27.Name = "Pnl_Jus_Inc_Int_Con_Acc_Fac_P27"
        Me.Pnl_Jus_Inc_Int_Con_Acc_Fac_P27.Size = New System.Drawing.Size(380, 172)
        Me.Pnl_Jus_Inc_Int_Con_Acc_Fac_P27.TabIndex = 165
        Me.Pnl_Jus_Inc_Int_Con_Acc_Fac_P27.TabStop = False
        Me.Pnl_Jus_Inc_Int_Con_Acc_Fac_P27.Text = Nothing
        '
        'Lbl_P27_02
        '
        Me.Lbl_P27_02.Location = New System.Drawing.Point(8, 12)
        Me.Lbl_P27_02.Name = "Lbl_P27_02"
        Me.Lbl_P27_02.Size = New System.Drawing.Size(330, 116)
        Me.Lbl_P27_02.TabIndex = 138
        Me.Lbl_P27_02.Text = "¿Las fachadas en las que estén situados los accesos principales y  aquellas donde " & _
            "se prevea el acceso (a las que se hace referencia en el apartado 1.2 de la secció" & _
            "n SI5 del DB-SI) disponen de huecos que permiten el acceso desde el exterior al " & _
            "personal del servicio de extinción de incendios y que cumplen las siguientes cond" & _
            "iciones? (Ver información)"
        '
        'Radio_P27_01_Si
        '
        Me.Radio_P27_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P27_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P27_01_Si.Checked = True
        Me.Radio_P27_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P27_01_Si.Location = New System.Drawing.Point(16, 130)
        Me.Radio_P27_01_Si.Name = "Radio_P27_01_Si"
        Me.Radio_P27_01_Si.Size = New System.Drawing.Size(305, 17)
        Me.Radio_P27_01_Si.TabIndex = 0
        Me.Radio_P27_01_Si.TabStop = True
        Me.Radio_P27_01_Si.Tag = "1"
        Me.Radio_P27_01_Si.Text = "Si"
        '
        'Radio_P27_01_No
        '
        Me.Radio_P27_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P27_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P27_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P27_01_No.Location = New System.Drawing.Point(16, 147)
        Me.Radio_P27_01_No.Name = "Radio_P27_01_No"
        Me.Radio_P27_01_No.Size = New System.Drawing.Size(305, 17)
        Me.Radio_P27_01_No.TabIndex = 1
        Me.Radio_P27_01_No.Tag = "2"
        Me.Radio_P27_01_No.Text = "No"
        '
        'Control_advertencia_P27_01
        '
        Me.Control_advertencia_P27_01.BackColor = System.Drawing.Color.White
        Me.Control_advertencia_P27_01.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia_P27_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P27_01.Location = New System.Drawing.Point(Me.VALOR_INTERROGACION_1, 143)
        Me.Control_advertencia_P27_01.mensaxe = "Deben cumplirse las condiciones de accesibilidad por fachada."
        Me.Control_advertencia_P27_01.Name = "Control_advertencia_P27_01"
        Me.Control_advertencia_P27_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P27_01.TabIndex = 127
        '
        'Control_informacion_P27_01
        '
        Me.Control_informacion_P27_01.BackColor = System.Drawing.Color.White
        Me.Control_informacion_P27_01.CorDeFondo = System.Drawing.Color.White
        Me.Control_informacion_P27_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P27_01.Location = New System.Drawing.Point(349, 12)
        Me.Control_informacion_P27_01.Name = "Control_informacion_P27_01"
        Me.Control_informacion_P27_01.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P27_01.TabIndex = 139
        '
        'Lbl_P27_titulo
        '
        Me.Lbl_P27_titulo.BackColor = System.Drawing.Color.White
        Me.Lbl_P27_titulo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_P27_titulo.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P27_titulo.ForeColor = System.Drawing.Color.Black
        Me.Lbl_P27_titulo.Location = New System.Drawing.Point(5, 8)
        Me.Lbl_P27_titulo.Name = "Lbl_P27_titulo"
        Me.Lbl_P27_titulo.Size = New System.Drawing.Size(807, 40)
        Me.Lbl_P27_titulo.TabIndex = 28
        Me.Lbl_P27_titulo.Text = "Condiciones de aproximación y entorno (artículo 1). Sección SI 5 Intervención de " & _
            "los bomberos"
        Me.Lbl_P27_titulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel30
        '
        Me.Panel30.BackColor = System.Drawing.Color.White
        Me.Panel30.Controls.Add(Me.Groupb98)
        Me.Panel30.Controls.Add(Me.Groupb97)
        Me.Panel30.Controls.Add(Me.Control_informacion_P30_02)
        Me.Panel30.Controls.Add(Me.Lbl_P30_titulo)
        Me.Panel30.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel30.ForeColor = System.Drawing.Color.Black
        Me.Panel30.Location = New System.Drawing.Point(8, 32)
        Me.Panel30.Name = "Panel30"
    End Sub
End Class
