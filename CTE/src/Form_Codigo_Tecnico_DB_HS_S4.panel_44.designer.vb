Partial Public Class Form_Codigo_Tecnico_DB_HS_S4
    Inherits formulario_resx.form_resx

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart22()
        '
        'Groupb188
        '
        Me.Groupb188.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb188.Location = New System.Drawing.Point(4, 60)
        Me.Groupb188.Name = "Groupb188"
        Me.Groupb188.Size = New System.Drawing.Size(809, 456)
        Me.Groupb188.TabIndex = 139
        Me.Groupb188.TabStop = False
        Me.Groupb188.Text = "Protección contra retornos (artículo 3.3)"
        '
        'Groupb189
        '
        Me.Groupb189.BackColor = System.Drawing.Color.White
        Me.Groupb189.BorderColor = System.Drawing.Color.Black
        Me.Groupb189.Controls.Add(Me.TPanel_P43_01)
        Me.Groupb189.Controls.Add(Me.TPanel_P43_04)
        Me.Groupb189.Controls.Add(Me.TPanel_P43_05)
        Me.Groupb189.Controls.Add(Me.TPanel_P43_02)
        Me.Groupb189.Controls.Add(Me.Groupb191)
        Me.Groupb189.Controls.Add(Me.Groupb196)
        Me.Groupb189.Controls.Add(Me.TPanel_P43_03)
        Me.Groupb189.Controls.Add(Me.Groupb194)
        Me.Groupb189.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb189.Location = New System.Drawing.Point(4, 22)
        Me.Groupb189.Name = "Groupb189"
        Me.Groupb189.Size = New System.Drawing.Size(801, 430)
        Me.Groupb189.TabIndex = 184
        Me.Groupb189.TabStop = False
        Me.Groupb189.Text = "Grupos motobomba (artículo 3.3.6)"
        '
        'TPanel_P43_01
        '
        Me.TPanel_P43_01.Alto_fijo = 91
        Me.TPanel_P43_01.Ancho_fijo = 378
        Me.TPanel_P43_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P43_01.Controls.Add(Me.Groupb192)
        Me.TPanel_P43_01.DATO10 = Nothing
        Me.TPanel_P43_01.DATO11 = Nothing
        Me.TPanel_P43_01.DATO11a = Nothing
        Me.TPanel_P43_01.DATO12 = Nothing
        Me.TPanel_P43_01.DATO3 = Nothing
        Me.TPanel_P43_01.DATO8 = Nothing
        Me.TPanel_P43_01.DATO9 = Nothing
        Me.TPanel_P43_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P43_01.Location = New System.Drawing.Point(418, 28)
        Me.TPanel_P43_01.Name = "TPanel_P43_01"
        Me.TPanel_P43_01.Size = New System.Drawing.Size(378, 91)
        Me.TPanel_P43_01.TabIndex = 179
        '
        'Groupb192
        '
        Me.Groupb192.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb192.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb192.Controls.Add(Me.Ckb_P43_02)
        Me.Groupb192.Controls.Add(Me.Ckb_P43_01)
        Me.Groupb192.Controls.Add(Me.Label117)
        Me.Groupb192.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb192.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb192.Name = "Groupb192"
        Me.Groupb192.Size = New System.Drawing.Size(380, 100)
        Me.Groupb192.TabIndex = 166
        Me.Groupb192.TabStop = False
        Me.Groupb192.Text = Nothing
        '
        'Ckb_P43_02
        '
        Me.Ckb_P43_02.Location = New System.Drawing.Point(16, 76)
        Me.Ckb_P43_02.Name = "Ckb_P43_02"
        Me.Ckb_P43_02.Size = New System.Drawing.Size(330, 16)
        Me.Ckb_P43_02.TabIndex = 75
        Me.Ckb_P43_02.Tag = "1"
        Me.Ckb_P43_02.Text = "Se alimentan desde un depósito"
        '
        'Ckb_P43_01
        '
        Me.Ckb_P43_01.Location = New System.Drawing.Point(16, 38)
        Me.Ckb_P43_01.Name = "Ckb_P43_01"
        Me.Ckb_P43_01.Size = New System.Drawing.Size(330, 30)
        Me.Ckb_P43_01.TabIndex = 74
        Me.Ckb_P43_01.Tag = "1"
        Me.Ckb_P43_01.Text = "Directamente a las tuberías de llegada del agua de suministro"
        '
        'Label117
        '
        Me.Label117.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label117.Location = New System.Drawing.Point(8, 12)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(342, 16)
        Me.Label117.TabIndex = 73
        Me.Label117.Text = "¿Cómo se conectan las bombas? (apartado 3.3.6.1 HS4) "
        '
        'TPanel_P43_04
        '
        Me.TPanel_P43_04.Alto_fijo = 77
        Me.TPanel_P43_04.Ancho_fijo = 378
        Me.TPanel_P43_04.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P43_04.Controls.Add(Me.Groupb190)
        Me.TPanel_P43_04.DATO10 = Nothing
        Me.TPanel_P43_04.DATO11 = Nothing
        Me.TPanel_P43_04.DATO11a = Nothing
        Me.TPanel_P43_04.DATO12 = Nothing
        Me.TPanel_P43_04.DATO3 = Nothing
        Me.TPanel_P43_04.DATO8 = Nothing
        Me.TPanel_P43_04.DATO9 = Nothing
        Me.TPanel_P43_04.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P43_04.Location = New System.Drawing.Point(418, 220)
        Me.TPanel_P43_04.Name = "TPanel_P43_04"
        Me.TPanel_P43_04.Size = New System.Drawing.Size(378, 77)
        Me.TPanel_P43_04.TabIndex = 183
        Me.TPanel_P43_04.Visible = False
        '
        'Groupb190
        '
        Me.Groupb190.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb190.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb190.Controls.Add(Me.Control_advertencia_P43_03)
        Me.Groupb190.Controls.Add(Me.Label115)
        Me.Groupb190.Controls.Add(Me.Radio_P43_03_Si_01_Si)
        Me.Groupb190.Controls.Add(Me.Radio_P43_03_Si_01_No)
        Me.Groupb190.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb190.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb190.Name = "Groupb190"
        Me.Groupb190.Size = New System.Drawing.Size(380, 86)
        Me.Groupb190.TabIndex = 166
        Me.Groupb190.TabStop = False
        Me.Groupb190.Text = Nothing
        '
        'Control_advertencia_P43_03
        '
        Me.Control_advertencia_P43_03.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P43_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P43_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P43_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P43_03.Location = New System.Drawing.Point(351, 58)
        Me.Control_advertencia_P43_03.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones (apartado 3.3.6.2 HS4)""."
        Me.Control_advertencia_P43_03.Name = "Control_advertencia_P43_03"
        Me.Control_advertencia_P43_03.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P43_03.TabIndex = 75
        Me.Control_advertencia_P43_03.Visible = False
        '
        'Label115
        '
        Me.Label115.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label115.Location = New System.Drawing.Point(8, 12)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(350, 30)
        Me.Label115.TabIndex = 73
        Me.Label115.Text = "¿Esas bombas van equipadas con dispositivos de protección y aislamiento que impid" & _
            "en que se produzca depresión en la red? "
        '
        'Radio_P43_03_Si_01_Si
        '
        Me.Radio_P43_03_Si_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P43_03_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P43_03_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P43_03_Si_01_Si.Checked = True
        Me.Radio_P43_03_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P43_03_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P43_03_Si_01_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P43_03_Si_01_Si.Name = "Radio_P43_03_Si_01_Si"
        Me.Radio_P43_03_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P43_03_Si_01_Si.TabIndex = 0
        Me.Radio_P43_03_Si_01_Si.TabStop = True
        Me.Radio_P43_03_Si_01_Si.Tag = "1"
        Me.Radio_P43_03_Si_01_Si.Text = "Si"
        '
        'Radio_P43_03_Si_01_No
        '
        Me.Radio_P43_03_Si_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P43_03_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P43_03_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P43_03_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P43_03_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P43_03_Si_01_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P43_03_Si_01_No.Name = "Radio_P43_03_Si_01_No"
        Me.Radio_P43_03_Si_01_No.sAdvertencia = "Control_advertencia_P43_03"
        Me.Radio_P43_03_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P43_03_Si_01_No.TabIndex = 1
        Me.Radio_P43_03_Si_01_No.Tag = "2"
        Me.Radio_P43_03_Si_01_No.Text = "No"
        '
        'TPanel_P43_05
        '
        Me.TPanel_P43_05.Alto_fijo = 121
        Me.TPanel_P43_05.Ancho_fijo = 378
        Me.TPanel_P43_05.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P43_05.Controls.Add(Me.Groupb195)
        Me.TPanel_P43_05.DATO10 = Nothing
        Me.TPanel_P43_05.DATO11 = Nothing
        Me.TPanel_P43_05.DATO11a = Nothing
        Me.TPanel_P43_05.DATO12 = Nothing
        Me.TPanel_P43_05.DATO3 = Nothing
        Me.TPanel_P43_05.DATO8 = Nothing
        Me.TPanel_P43_05.DATO9 = Nothing
        Me.TPanel_P43_05.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P43_05.Location = New System.Drawing.Point(418, 303)
        Me.TPanel_P43_05.Name = "TPanel_P43_05"
        Me.TPanel_P43_05.Size = New System.Drawing.Size(378, 121)
        Me.TPanel_P43_05.TabIndex = 184
        Me.TPanel_P43_05.Visible = False
        '
        'Groupb195
        '
        Me.Groupb195.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb195.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb195.Controls.Add(Me.Label121)
        Me.Groupb195.Controls.Add(Me.Radio_P43_03_Si_02_Si)
        Me.Groupb195.Controls.Add(Me.Radio_P43_03_Si_02_No)
        Me.Groupb195.Controls.Add(Me.Control_advertencia_P43_04)
        Me.Groupb195.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb195.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb195.Name = "Groupb195"
        Me.Groupb195.Size = New System.Drawing.Size(380, 130)
        Me.Groupb195.TabIndex = 166
        Me.Groupb195.TabStop = False
        Me.Groupb195.Text = Nothing
        '
        'Label121
        '
        Me.Label121.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label121.Location = New System.Drawing.Point(8, 12)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(350, 74)
        Me.Label121.TabIndex = 73
        Me.Label121.Text = "¿Esas bombas incluirán un dispositivo de protección que provoque el cierre de la " & _
            "aspiración y la parada de la bomba en caso de depresión en la tubería de alimenta" & _
            "ción y un depósito de protección contra las sobrepresiones producidas por golpe " & _
            "de ariete? (apartado 3.3.6 HS4)"
        '
        'Radio_P43_03_Si_02_Si
        '
        Me.Radio_P43_03_Si_02_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P43_03_Si_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P43_03_Si_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P43_03_Si_02_Si.Checked = True
        Me.Radio_P43_03_Si_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P43_03_Si_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P43_03_Si_02_Si.Location = New System.Drawing.Point(16, 90)
        Me.Radio_P43_03_Si_02_Si.Name = "Radio_P43_03_Si_02_Si"
        Me.Radio_P43_03_Si_02_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P43_03_Si_02_Si.TabIndex = 0
        Me.Radio_P43_03_Si_02_Si.TabStop = True
        Me.Radio_P43_03_Si_02_Si.Tag = "1"
        Me.Radio_P43_03_Si_02_Si.Text = "Si"
        '
        'Radio_P43_03_Si_02_No
        '
        Me.Radio_P43_03_Si_02_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P43_03_Si_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P43_03_Si_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P43_03_Si_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P43_03_Si_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P43_03_Si_02_No.Location = New System.Drawing.Point(16, 106)
        Me.Radio_P43_03_Si_02_No.Name = "Radio_P43_03_Si_02_No"
        Me.Radio_P43_03_Si_02_No.sAdvertencia = "Control_advertencia_P43_04"
        Me.Radio_P43_03_Si_02_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P43_03_Si_02_No.TabIndex = 1
        Me.Radio_P43_03_Si_02_No.Tag = "2"
        Me.Radio_P43_03_Si_02_No.Text = "No"
        '
        'Control_advertencia_P43_04
        '
        Me.Control_advertencia_P43_04.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P43_04.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P43_04.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P43_04.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P43_04.Location = New System.Drawing.Point(351, 102)
        Me.Control_advertencia_P43_04.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones (apartado 3.3.6.2 HS4)""."
        Me.Control_advertencia_P43_04.Name = "Control_advertencia_P43_04"
        Me.Control_advertencia_P43_04.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P43_04.TabIndex = 74
        Me.Control_advertencia_P43_04.Visible = False
        '
        'TPanel_P43_02
        '
        Me.TPanel_P43_02.Alto_fijo = 91
        Me.TPanel_P43_02.Ancho_fijo = 378
        Me.TPanel_P43_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P43_02.Controls.Add(Me.Groupb193)
        Me.TPanel_P43_02.DATO10 = Nothing
        Me.TPanel_P43_02.DATO11 = Nothing
        Me.TPanel_P43_02.DATO11a = Nothing
        Me.TPanel_P43_02.DATO12 = Nothing
        Me.TPanel_P43_02.DATO3 = Nothing
        Me.TPanel_P43_02.DATO8 = Nothing
        Me.TPanel_P43_02.DATO9 = Nothing
        Me.TPanel_P43_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P43_02.Location = New System.Drawing.Point(418, 28)
        Me.TPanel_P43_02.Name = "TPanel_P43_02"
        Me.TPanel_P43_02.Size = New System.Drawing.Size(378, 91)
        Me.TPanel_P43_02.TabIndex = 181
        Me.TPanel_P43_02.Visible = False
        '
        'Groupb193
        '
        Me.Groupb193.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb193.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb193.Controls.Add(Me.Control_advertencia_P43_01)
        Me.Groupb193.Controls.Add(Me.Ckb_P43_04)
        Me.Groupb193.Controls.Add(Me.Ckb_P43_03)
        Me.Groupb193.Controls.Add(Me.Label119)
        Me.Groupb193.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb193.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb193.Name = "Groupb193"
        Me.Groupb193.Size = New System.Drawing.Size(380, 100)
        Me.Groupb193.TabIndex = 166
        Me.Groupb193.TabStop = False
        Me.Groupb193.Text = Nothing
        '
        'Control_advertencia_P43_01
        '
        Me.Control_advertencia_P43_01.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P43_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P43_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P43_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P43_01.Location = New System.Drawing.Point(352, 72)
        Me.Control_advertencia_P43_01.mensaxe = "ADVERTENCIA: ""Las bombas no deben conectarse directamente a las tuberías de llega" & _
            "da del agua de suministro, sino que deben alimentarse desde un depósito, excepto" & _
            " cuando vayan equipadas con los dispositivos de protección y aislamiento que impi" & _
            "dan que se produzca depresión en la red. (apartado 3.3.6.1 HS4)""."
        Me.Control_advertencia_P43_01.Name = "Control_advertencia_P43_01"
        Me.Control_advertencia_P43_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P43_01.TabIndex = 76
        Me.Control_advertencia_P43_01.Visible = False
        '
        'Ckb_P43_04
        '
        Me.Ckb_P43_04.Location = New System.Drawing.Point(16, 76)
        Me.Ckb_P43_04.Name = "Ckb_P43_04"
        Me.Ckb_P43_04.Size = New System.Drawing.Size(330, 16)
        Me.Ckb_P43_04.TabIndex = 75
        Me.Ckb_P43_04.Tag = "1"
        Me.Ckb_P43_04.Text = "Se alimentan desde un depósito"
        '
        'Ckb_P43_03
        '
        Me.Ckb_P43_03.Location = New System.Drawing.Point(16, 38)
        Me.Ckb_P43_03.Name = "Ckb_P43_03"
        Me.Ckb_P43_03.Size = New System.Drawing.Size(330, 30)
        Me.Ckb_P43_03.TabIndex = 74
        Me.Ckb_P43_03.Tag = "1"
        Me.Ckb_P43_03.Text = "Directamente a las tuberías de llegada del agua de suministro"
        '
        'Label119
        '
        Me.Label119.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label119.Location = New System.Drawing.Point(8, 12)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(342, 16)
        Me.Label119.TabIndex = 73
        Me.Label119.Text = "¿Cómo se conectan las bombas? (apartado 3.3.6.1 HS4) "
        '
        'Groupb191
        '
        Me.Groupb191.BackColor = System.Drawing.Color.White
        Me.Groupb191.BorderColor = System.Drawing.Color.Black
        Me.Groupb191.Controls.Add(Me.Radio_P43_01_Si)
        Me.Groupb191.Controls.Add(Me.Radio_P43_01_No)
        Me.Groupb191.Controls.Add(Me.Label116)
        Me.Groupb191.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb191.Location = New System.Drawing.Point(4, 20)
        Me.Groupb191.Name = "Groupb191"
        Me.Groupb191.Size = New System.Drawing.Size(380, 100)
        Me.Groupb191.TabIndex = 169
        Me.Groupb191.TabStop = False
        Me.Groupb191.Text = Nothing
        '
        'Radio_P43_01_Si
        '
        Me.Radio_P43_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P43_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P43_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P43_01_Si.Checked = True
        Me.Radio_P43_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P43_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P43_01_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P43_01_Si.Name = "Radio_P43_01_Si"
        Me.Radio_P43_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P43_01_Si.sPanel = "TPanel_P43_01"
        Me.Radio_P43_01_Si.TabIndex = 0
        Me.Radio_P43_01_Si.TabStop = True
        Me.Radio_P43_01_Si.Tag = "1"
        Me.Radio_P43_01_Si.Text = "Si"
        '
        'Radio_P43_01_No
        '
        Me.Radio_P43_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P43_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P43_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P43_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P43_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P43_01_No.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P43_01_No.Name = "Radio_P43_01_No"
        Me.Radio_P43_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P43_01_No.sPanel = "TPanel_P43_02"
        Me.Radio_P43_01_No.TabIndex = 1
        Me.Radio_P43_01_No.Tag = "2"
        Me.Radio_P43_01_No.Text = "No"
        '
        'Label116
        '
        Me.Label116.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label116.Location = New System.Drawing.Point(8, 12)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(342, 44)
        Me.Label116.TabIndex = 73
        Me.Label116.Text = "¿Las bombas van equipadas con dispositivos de protección y aislamiento que impide" & _
            "n que se produzca depresión en la red? (apartado 3.3.6 HS4)"
        '
        'Groupb196
        '
        Me.Groupb196.BackColor = System.Drawing.Color.White
        Me.Groupb196.BorderColor = System.Drawing.Color.Black
        Me.Groupb196.Controls.Add(Me.Radio_P43_02_Si)
        Me.Groupb196.Controls.Add(Me.Radio_P43_02_No)
        Me.Groupb196.Controls.Add(Me.Label122)
        Me.Groupb196.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb196.Location = New System.Drawing.Point(4, 116)
        Me.Groupb196.Name = "Groupb196"
        Me.Groupb196.Size = New System.Drawing.Size(380, 100)
        Me.Groupb196.TabIndex = 185
        Me.Groupb196.TabStop = False
        Me.Groupb196.Text = Nothing
        '
        'Radio_P43_02_Si
        '
        Me.Radio_P43_02_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P43_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P43_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P43_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P43_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P43_02_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P43_02_Si.Name = "Radio_P43_02_Si"
        Me.Radio_P43_02_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P43_02_Si.sPanel = "TPanel_P43_03"
        Me.Radio_P43_02_Si.TabIndex = 0
        Me.Radio_P43_02_Si.Tag = "1"
        Me.Radio_P43_02_Si.Text = "Si"
        '
        'Radio_P43_02_No
        '
        Me.Radio_P43_02_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P43_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P43_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P43_02_No.Checked = True
        Me.Radio_P43_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P43_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P43_02_No.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P43_02_No.Name = "Radio_P43_02_No"
        Me.Radio_P43_02_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P43_02_No.TabIndex = 1
        Me.Radio_P43_02_No.TabStop = True
        Me.Radio_P43_02_No.Tag = "2"
        Me.Radio_P43_02_No.Text = "No"
        '
        'Label122
        '
        Me.Label122.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label122.Location = New System.Drawing.Point(8, 12)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(348, 44)
        Me.Label122.TabIndex = 73
        Me.Label122.Text = "¿Existen grupos de sobreelevación de tipo convencional? (apartado 3.3.6 HS4)"
        '
        'TPanel_P43_03
        '
        Me.TPanel_P43_03.Alto_fijo = 91
        Me.TPanel_P43_03.Ancho_fijo = 378
        Me.TPanel_P43_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P43_03.Controls.Add(Me.Groupb198)
        Me.TPanel_P43_03.DATO10 = Nothing
        Me.TPanel_P43_03.DATO11 = Nothing
        Me.TPanel_P43_03.DATO11a = Nothing
        Me.TPanel_P43_03.DATO12 = Nothing
        Me.TPanel_P43_03.DATO3 = Nothing
        Me.TPanel_P43_03.DATO8 = Nothing
        Me.TPanel_P43_03.DATO9 = Nothing
        Me.TPanel_P43_03.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P43_03.Location = New System.Drawing.Point(418, 124)
        Me.TPanel_P43_03.Name = "TPanel_P43_03"
        Me.TPanel_P43_03.Size = New System.Drawing.Size(378, 91)
        Me.TPanel_P43_03.TabIndex = 186
        Me.TPanel_P43_03.Visible = False
        '
        'Groupb198
        '
        Me.Groupb198.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb198.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb198.Controls.Add(Me.Label123)
        Me.Groupb198.Controls.Add(Me.Radio_P43_02_Si_01_Si)
        Me.Groupb198.Controls.Add(Me.Radio_P43_02_Si_01_No)
        Me.Groupb198.Controls.Add(Me.Control_advertencia_P43_02)
        Me.Groupb198.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb198.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb198.Name = "Groupb198"
        Me.Groupb198.Size = New System.Drawing.Size(380, 100)
        Me.Groupb198.TabIndex = 166
        Me.Groupb198.TabStop = False
        Me.Groupb198.Text = Nothing
        '
        'Label123
        '
        Me.Label123.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label123.Location = New System.Drawing.Point(8, 12)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(348, 44)
        Me.Label123.TabIndex = 73
        Me.Label123.Text = "¿En esos grupos se instalará una válvula antirretorno, de tipo membrana, para amo" & _
            "rtiguar los posibles golpes de ariete? (apartado 3.3.6.3 HS4)"
        '
        'Radio_P43_02_Si_01_Si
        '
        Me.Radio_P43_02_Si_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P43_02_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P43_02_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P43_02_Si_01_Si.Checked = True
        Me.Radio_P43_02_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P43_02_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P43_02_Si_01_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P43_02_Si_01_Si.Name = "Radio_P43_02_Si_01_Si"
        Me.Radio_P43_02_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P43_02_Si_01_Si.TabIndex = 0
        Me.Radio_P43_02_Si_01_Si.TabStop = True
        Me.Radio_P43_02_Si_01_Si.Tag = "1"
        Me.Radio_P43_02_Si_01_Si.Text = "Si"
        '
        'Radio_P43_02_Si_01_No
        '
        Me.Radio_P43_02_Si_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P43_02_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P43_02_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P43_02_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P43_02_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P43_02_Si_01_No.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P43_02_Si_01_No.Name = "Radio_P43_02_Si_01_No"
        Me.Radio_P43_02_Si_01_No.sAdvertencia = "Control_advertencia_P43_02"
        Me.Radio_P43_02_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P43_02_Si_01_No.TabIndex = 1
        Me.Radio_P43_02_Si_01_No.Tag = "2"
        Me.Radio_P43_02_Si_01_No.Text = "No"
        '
        'Control_advertencia_P43_02
        '
        Me.Control_advertencia_P43_02.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P43_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P43_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P43_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P43_02.Location = New System.Drawing.Point(351, 72)
        Me.Control_advertencia_P43_02.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones (apartado 3.3.6.3 HS4)""."
        Me.Control_advertencia_P43_02.Name = "Control_advertencia_P43_02"
        Me.Control_advertencia_P43_02.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P43_02.TabIndex = 74
        Me.Control_advertencia_P43_02.Visible = False
        '
        'Groupb194
        '
        Me.Groupb194.BackColor = System.Drawing.Color.White
        Me.Groupb194.BorderColor = System.Drawing.Color.Black
        Me.Groupb194.Controls.Add(Me.Radio_P43_03_Si)
        Me.Groupb194.Controls.Add(Me.Radio_P43_03_No)
        Me.Groupb194.Controls.Add(Me.Label120)
        Me.Groupb194.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb194.Location = New System.Drawing.Point(4, 212)
        Me.Groupb194.Name = "Groupb194"
        Me.Groupb194.Size = New System.Drawing.Size(380, 86)
        Me.Groupb194.TabIndex = 182
        Me.Groupb194.TabStop = False
        Me.Groupb194.Text = Nothing
        '
        'Radio_P43_03_Si
        '
        Me.Radio_P43_03_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P43_03_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P43_03_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P43_03_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P43_03_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P43_03_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P43_03_Si.Name = "Radio_P43_03_Si"
        Me.Radio_P43_03_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P43_03_Si.TabIndex = 0
        Me.Radio_P43_03_Si.Tag = "1"
        Me.Radio_P43_03_Si.Text = "Si"
        '
        'Radio_P43_03_No
        '
        Me.Radio_P43_03_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P43_03_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P43_03_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P43_03_No.Checked = True
        Me.Radio_P43_03_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P43_03_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P43_03_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P43_03_No.Name = "Radio_P43_03_No"
        Me.Radio_P43_03_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P43_03_No.TabIndex = 1
        Me.Radio_P43_03_No.TabStop = True
        Me.Radio_P43_03_No.Tag = "2"
        Me.Radio_P43_03_No.Text = "No"
        '
        'Label120
        '
        Me.Label120.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label120.Location = New System.Drawing.Point(8, 12)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(350, 30)
        Me.Label120.TabIndex = 73
        Me.Label120.Text = "¿Existen bombas de caudal variable instaladas en los grupos de presión de acción " & _
            "regulable? (apartado 3.3.6 HS4)"
        '
        'Label118
        '
        Me.Label118.BackColor = System.Drawing.Color.White
        Me.Label118.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label118.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label118.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label118.ForeColor = System.Drawing.Color.Black
        Me.Label118.Location = New System.Drawing.Point(5, 8)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(807, 40)
        Me.Label118.TabIndex = 128
        Me.Label118.Text = "Diseño (artículo 3). Sección HS 4 Suministro de agua"
        Me.Label118.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel_DB_HS4_44
        '
        Me.Panel_DB_HS4_44.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS4_44.Controls.Add(Me.Groupb199)
        Me.Panel_DB_HS4_44.Controls.Add(Me.Label129)
        Me.Panel_DB_HS4_44.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS4_44.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS4_44.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS4_44.Name = "Panel_DB_HS4_44"
        Me.Panel_DB_HS4_44.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS4_44.TabIndex = 548
        '
        'Groupb199
        '
        Me.Groupb199.BackColor = System.Drawing.Color.White
        Me.Groupb199.BorderColor = System.Drawing.Color.Black
        Me.Groupb199.Controls.Add(Me.Groupb203)
        Me.Groupb199.Controls.Add(Me.Groupb204)
        Me.Groupb199.Controls.Add(Me.Groupb205)
        Me.Groupb199.Controls.Add(Me.Groupb200)
        Me.Groupb199.Controls.Add(Me.Groupb206)
        Me.Groupb199.Controls.Add(Me.TPanel_P44_01)
        Me.Groupb199.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb199.Location = New System.Drawing.Point(4, 60)
        Me.Groupb199.Name = "Groupb199"
        Me.Groupb199.Size = New System.Drawing.Size(809, 456)
        Me.Groupb199.TabIndex = 139
        Me.Groupb199.TabStop = False
        Me.Groupb199.Text = "Separaciones respecto de otras instalaciones (artículo 3.4)"
        '
        'Groupb203
        '
        Me.Groupb203.BackColor = System.Drawing.Color.White
        Me.Groupb203.BorderColor = System.Drawing.Color.Black
        Me.Groupb203.Controls.Add(Me.Control_advertencia_P44_01)
        Me.Groupb203.Controls.Add(Me.Radio_P44_01_Si)
        Me.Groupb203.Controls.Add(Me.Radio_P44_01_No)
        Me.Groupb203.Controls.Add(Me.Label125)
        Me.Groupb203.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb203.Location = New System.Drawing.Point(8, 30)
        Me.Groupb203.Name = "Groupb203"
        Me.Groupb203.Size = New System.Drawing.Size(793, 72)
        Me.Groupb203.TabIndex = 166
        Me.Groupb203.TabStop = False
        Me.Groupb203.Text = Nothing
        '
        'Control_advertencia_P44_01
        '
        Me.Control_advertencia_P44_01.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P44_01.BackColor = System.Drawing.Color.White
        Me.Control_advertencia_P44_01.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia_P44_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P44_01.Location = New System.Drawing.Point(764, 44)
        Me.Control_advertencia_P44_01.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones (apartado 3.4.1 HS4)""."
        Me.Control_advertencia_P44_01.Name = "Control_advertencia_P44_01"
        Me.Control_advertencia_P44_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P44_01.TabIndex = 74
        Me.Control_advertencia_P44_01.Visible = False
        '
        'Radio_P44_01_Si
        '
        Me.Radio_P44_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Radio_P44_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P44_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P44_01_Si.Checked = True
        Me.Radio_P44_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P44_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P44_01_Si.Location = New System.Drawing.Point(16, 32)
        Me.Radio_P44_01_Si.Name = "Radio_P44_01_Si"
        Me.Radio_P44_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P44_01_Si.TabIndex = 0
        Me.Radio_P44_01_Si.TabStop = True
        Me.Radio_P44_01_Si.Tag = "1"
        Me.Radio_P44_01_Si.Text = "Si"
        '
        'Radio_P44_01_No
        '
        Me.Radio_P44_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Radio_P44_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P44_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P44_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P44_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P44_01_No.Location = New System.Drawing.Point(16, 48)
        Me.Radio_P44_01_No.Name = "Radio_P44_01_No"
        Me.Radio_P44_01_No.sAdvertencia = "Control_advertencia_P44_01"
        Me.Radio_P44_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P44_01_No.TabIndex = 1
        Me.Radio_P44_01_No.Tag = "2"
        Me.Radio_P44_01_No.Text = "No"
        '
        'Label125
        '
        Me.Label125.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub

End Class
