Partial Class Form_Codigo_Tecnico_DB_HS_S4
    Inherits formulario_resx.form_resx

    Private Sub Definicion_panel_DB_HS4_89()
        Me.Panel_DB_HS4_89 = New System.Windows.Forms.Panel
        Me.Groupb472 = New controles.Groupb
        Me.Groupb473 = New controles.Groupb
        Me.Groupb474 = New controles.Groupb
        Me.Control_advertencia_P89_03 = New controles.control_advertencia
        Me.Radio_P89_03_Si = New controles.control_radio_flat
        Me.Radio_P89_03_No = New controles.control_radio_flat
        Me.Label366 = New System.Windows.Forms.Label
        Me.Groupb468 = New controles.Groupb
        Me.Control_advertencia_P89_04 = New controles.control_advertencia
        Me.Radio_P89_04_Si = New controles.control_radio_flat
        Me.Radio_P89_04_No = New controles.control_radio_flat
        Me.Label367 = New System.Windows.Forms.Label
        Me.Groupb467 = New controles.Groupb
        Me.Groupb471 = New controles.Groupb
        Me.Control_advertencia_P89_02 = New controles.control_advertencia
        Me.Radio_P89_02_Si = New controles.control_radio_flat
        Me.Radio_P89_02_No = New controles.control_radio_flat
        Me.Label364 = New System.Windows.Forms.Label
        Me.Label363 = New System.Windows.Forms.Label
        Me.Groupb466 = New controles.Groupb
        Me.Groupb470 = New controles.Groupb
        Me.Control_advertencia_P89_01 = New controles.control_advertencia
        Me.Radio_P89_01_Si = New controles.control_radio_flat
        Me.Radio_P89_01_No = New controles.control_radio_flat
        Me.Label365 = New System.Windows.Forms.Label
        Me.Control_informacion_P89_01 = New controles.Control_informacion
        Me.Control_informacion_P89_02 = New controles.Control_informacion
        Me.Control_informacion_P89_03 = New controles.Control_informacion
        Me.Control_informacion_P89_04 = New controles.Control_informacion
        Me.Panel_DB_HS4_89.SuspendLayout()
        Me.Groupb472.SuspendLayout()
        Me.Groupb473.SuspendLayout()
        Me.Groupb474.SuspendLayout()
        Me.Groupb468.SuspendLayout()
        Me.Groupb467.SuspendLayout()
        Me.Groupb471.SuspendLayout()
        Me.Groupb466.SuspendLayout()
        Me.Groupb470.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel_DB_HS4_89
        '
        Me.Panel_DB_HS4_89.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS4_89.Controls.Add(Me.Groupb472)
        Me.Panel_DB_HS4_89.Controls.Add(Me.Groupb467)
        Me.Panel_DB_HS4_89.Controls.Add(Me.Label363)
        Me.Panel_DB_HS4_89.Controls.Add(Me.Groupb466)
        Me.Panel_DB_HS4_89.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS4_89.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS4_89.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS4_89.Name = "Panel_DB_HS4_89"
        Me.Panel_DB_HS4_89.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS4_89.TabIndex = 594
        '
        'Groupb472
        '
        Me.Groupb472.BackColor = System.Drawing.Color.White
        Me.Groupb472.BorderColor = System.Drawing.Color.Black
        Me.Groupb472.Controls.Add(Me.Groupb473)
        Me.Groupb472.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb472.Location = New System.Drawing.Point(4, 300)
        Me.Groupb472.Name = "Groupb472"
        Me.Groupb472.Size = New System.Drawing.Size(809, 216)
        Me.Groupb472.TabIndex = 141
        Me.Groupb472.TabStop = False
        Me.Groupb472.Text = "Incompatibilidades (artículo 6.3)"
        '
        'Groupb473
        '
        Me.Groupb473.BackColor = System.Drawing.Color.White
        Me.Groupb473.BorderColor = System.Drawing.Color.Black
        Me.Groupb473.Controls.Add(Me.Groupb474)
        Me.Groupb473.Controls.Add(Me.Groupb468)
        Me.Groupb473.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb473.Location = New System.Drawing.Point(4, 22)
        Me.Groupb473.Name = "Groupb473"
        Me.Groupb473.Size = New System.Drawing.Size(801, 190)
        Me.Groupb473.TabIndex = 167
        Me.Groupb473.TabStop = False
        Me.Groupb473.Text = "Incompatibilidad de los materiales y el agua (artículo 6.3.1)"
        '
        'Groupb474
        '
        Me.Groupb474.BackColor = System.Drawing.Color.White
        Me.Groupb474.BorderColor = System.Drawing.Color.Black
        Me.Groupb474.Controls.Add(Me.Control_informacion_P89_03)
        Me.Groupb474.Controls.Add(Me.Control_advertencia_P89_03)
        Me.Groupb474.Controls.Add(Me.Radio_P89_03_Si)
        Me.Groupb474.Controls.Add(Me.Radio_P89_03_No)
        Me.Groupb474.Controls.Add(Me.Label366)
        Me.Groupb474.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb474.Location = New System.Drawing.Point(4, 20)
        Me.Groupb474.Name = "Groupb474"
        Me.Groupb474.Size = New System.Drawing.Size(793, 86)
        Me.Groupb474.TabIndex = 187
        Me.Groupb474.TabStop = False
        Me.Groupb474.Text = Nothing
        '
        'Control_advertencia_P89_03
        '
        Me.Control_advertencia_P89_03.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P89_03.BackColor = System.Drawing.Color.White
        Me.Control_advertencia_P89_03.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia_P89_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P89_03.Location = New System.Drawing.Point(762, 57)
        Me.Control_advertencia_P89_03.mensaxe = "ADVERTENCIA: ""Deben contemplarse las condiciones exigidas. (apartado 6.3.1  HS4)""" & _
            "."
        Me.Control_advertencia_P89_03.Name = "Control_advertencia_P89_03"
        Me.Control_advertencia_P89_03.Size = New System.Drawing.Size(25, 25)
        Me.Control_advertencia_P89_03.TabIndex = 88
        Me.Control_advertencia_P89_03.Visible = False
        '
        'Radio_P89_03_Si
        '
        Me.Radio_P89_03_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P89_03_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P89_03_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P89_03_Si.Checked = True
        Me.Radio_P89_03_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P89_03_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P89_03_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P89_03_Si.Name = "Radio_P89_03_Si"
        Me.Radio_P89_03_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P89_03_Si.TabIndex = 0
        Me.Radio_P89_03_Si.TabStop = True
        Me.Radio_P89_03_Si.Tag = "1"
        Me.Radio_P89_03_Si.Text = "Si"
        '
        'Radio_P89_03_No
        '
        Me.Radio_P89_03_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P89_03_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P89_03_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P89_03_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P89_03_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P89_03_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P89_03_No.Name = "Radio_P89_03_No"
        Me.Radio_P89_03_No.sAdvertencia = "Control_advertencia_P89_03"
        Me.Radio_P89_03_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P89_03_No.TabIndex = 1
        Me.Radio_P89_03_No.Tag = "2"
        Me.Radio_P89_03_No.Text = "No"
        '
        'Label366
        '
        Me.Label366.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label366.Location = New System.Drawing.Point(8, 12)
        Me.Label366.Name = "Label366"
        Me.Label366.Size = New System.Drawing.Size(736, 30)
        Me.Label366.TabIndex = 73
        Me.Label366.Text = "En cuanto a los productos de construcción: ¿Se contemplarán las condiciones para " & _
            "evitar incompatibilidad entre los materiales y el agua especificadas en el aparta" & _
            "do 6.3.1 del HS4? (apartado 6.3.1 HS4)"
        '
        'Groupb468
        '
        Me.Groupb468.BackColor = System.Drawing.Color.White
        Me.Groupb468.BorderColor = System.Drawing.Color.Black
        Me.Groupb468.Controls.Add(Me.Control_informacion_P89_04)
        Me.Groupb468.Controls.Add(Me.Control_advertencia_P89_04)
        Me.Groupb468.Controls.Add(Me.Radio_P89_04_Si)
        Me.Groupb468.Controls.Add(Me.Radio_P89_04_No)
        Me.Groupb468.Controls.Add(Me.Label367)
        Me.Groupb468.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb468.Location = New System.Drawing.Point(4, 101)
        Me.Groupb468.Name = "Groupb468"
        Me.Groupb468.Size = New System.Drawing.Size(793, 86)
        Me.Groupb468.TabIndex = 188
        Me.Groupb468.TabStop = False
        Me.Groupb468.Text = Nothing
        '
        'Control_advertencia_P89_04
        '
        Me.Control_advertencia_P89_04.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P89_04.BackColor = System.Drawing.Color.White
        Me.Control_advertencia_P89_04.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia_P89_04.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P89_04.Location = New System.Drawing.Point(762, 57)
        Me.Control_advertencia_P89_04.mensaxe = "ADVERTENCIA: ""Deben contemplarse las condiciones exigidas. (apartado 6.3.2  HS4)""" & _
            "."
        Me.Control_advertencia_P89_04.Name = "Control_advertencia_P89_04"
        Me.Control_advertencia_P89_04.Size = New System.Drawing.Size(25, 25)
        Me.Control_advertencia_P89_04.TabIndex = 88
        Me.Control_advertencia_P89_04.Visible = False
        '
        'Radio_P89_04_Si
        '
        Me.Radio_P89_04_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P89_04_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P89_04_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P89_04_Si.Checked = True
        Me.Radio_P89_04_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P89_04_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P89_04_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P89_04_Si.Name = "Radio_P89_04_Si"
        Me.Radio_P89_04_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P89_04_Si.TabIndex = 0
        Me.Radio_P89_04_Si.TabStop = True
        Me.Radio_P89_04_Si.Tag = "1"
        Me.Radio_P89_04_Si.Text = "Si"
        '
        'Radio_P89_04_No
        '
        Me.Radio_P89_04_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P89_04_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P89_04_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P89_04_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P89_04_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P89_04_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P89_04_No.Name = "Radio_P89_04_No"
        Me.Radio_P89_04_No.sAdvertencia = "Control_advertencia_P89_04"
        Me.Radio_P89_04_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P89_04_No.TabIndex = 1
        Me.Radio_P89_04_No.Tag = "2"
        Me.Radio_P89_04_No.Text = "No"
        '
        'Label367
        '
        Me.Label367.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label367.Location = New System.Drawing.Point(8, 12)
        Me.Label367.Name = "Label367"
        Me.Label367.Size = New System.Drawing.Size(736, 30)
        Me.Label367.TabIndex = 73
        Me.Label367.Text = "En cuanto a los productos de construcción: ¿Se contemplarán las condiciones para " & _
            "evitar incompatibilidad entre materiales especificadas en el apartado 6.3.2 del H" & _
            "S4? (apartado 6.3.2 HS4)"
        '
        'Groupb467
        '
        Me.Groupb467.BackColor = System.Drawing.Color.White
        Me.Groupb467.BorderColor = System.Drawing.Color.Black
        Me.Groupb467.Controls.Add(Me.Groupb471)
        Me.Groupb467.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb467.Location = New System.Drawing.Point(4, 180)
        Me.Groupb467.Name = "Groupb467"
        Me.Groupb467.Size = New System.Drawing.Size(809, 114)
        Me.Groupb467.TabIndex = 140
        Me.Groupb467.TabStop = False
        Me.Groupb467.Text = "Condiciones particulares de las conducciones (artículo 6.2)"
        '
        'Groupb471
        '
        Me.Groupb471.BackColor = System.Drawing.Color.White
        Me.Groupb471.BorderColor = System.Drawing.Color.Black
        Me.Groupb471.Controls.Add(Me.Control_informacion_P89_02)
        Me.Groupb471.Controls.Add(Me.Control_advertencia_P89_02)
        Me.Groupb471.Controls.Add(Me.Radio_P89_02_Si)
        Me.Groupb471.Controls.Add(Me.Radio_P89_02_No)
        Me.Groupb471.Controls.Add(Me.Label364)
        Me.Groupb471.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb471.Location = New System.Drawing.Point(8, 20)
        Me.Groupb471.Name = "Groupb471"
        Me.Groupb471.Size = New System.Drawing.Size(793, 86)
        Me.Groupb471.TabIndex = 187
        Me.Groupb471.TabStop = False
        Me.Groupb471.Text = Nothing
        '
        'Control_advertencia_P89_02
        '
        Me.Control_advertencia_P89_02.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P89_02.BackColor = System.Drawing.Color.White
        Me.Control_advertencia_P89_02.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia_P89_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P89_02.Location = New System.Drawing.Point(762, 57)
        Me.Control_advertencia_P89_02.mensaxe = "ADVERTENCIA: ""Deben contemplarse las condiciones exigidas. (apartado 6.2  HS4)""" & _
            "."
        Me.Control_advertencia_P89_02.Name = "Control_advertencia_P89_02"
        Me.Control_advertencia_P89_02.Size = New System.Drawing.Size(25, 25)
        Me.Control_advertencia_P89_02.TabIndex = 88
        Me.Control_advertencia_P89_02.Visible = False
        '
        'Radio_P89_02_Si
        '
        Me.Radio_P89_02_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P89_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P89_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P89_02_Si.Checked = True
        Me.Radio_P89_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P89_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P89_02_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P89_02_Si.Name = "Radio_P89_02_Si"
        Me.Radio_P89_02_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P89_02_Si.TabIndex = 0
        Me.Radio_P89_02_Si.TabStop = True
        Me.Radio_P89_02_Si.Tag = "1"
        Me.Radio_P89_02_Si.Text = "Si"
        '
        'Radio_P89_02_No
        '
        Me.Radio_P89_02_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P89_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P89_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P89_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P89_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P89_02_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P89_02_No.Name = "Radio_P89_02_No"
        Me.Radio_P89_02_No.sAdvertencia = "Control_advertencia_P89_02"
        Me.Radio_P89_02_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P89_02_No.TabIndex = 1
        Me.Radio_P89_02_No.Tag = "2"
        Me.Radio_P89_02_No.Text = "No"
        '
        'Label364
        '
        Me.Label364.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label364.Location = New System.Drawing.Point(8, 12)
        Me.Label364.Name = "Label364"
        Me.Label364.Size = New System.Drawing.Size(736, 30)
        Me.Label364.TabIndex = 73
        Me.Label364.Text = "En cuanto a los productos de construcción: ¿Se contemplarán las condiciones parti" & _
            "culares de las conducciones especificadas en el apartado 6.2 del HS4? (apartado " & _
            "6.2  HS4)"
        '
        'Label363
        '
        Me.Label363.BackColor = System.Drawing.Color.White
        Me.Label363.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label363.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label363.ForeColor = System.Drawing.Color.Black
        Me.Label363.Location = New System.Drawing.Point(5, 8)
        Me.Label363.Name = "Label363"
        Me.Label363.Size = New System.Drawing.Size(807, 40)
        Me.Label363.TabIndex = 128
        Me.Label363.Text = "Productos de construcción (artículo 6). Sección HS 4 Suministro de agua"
        Me.Label363.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb466
        '
        Me.Groupb466.BackColor = System.Drawing.Color.White
        Me.Groupb466.BorderColor = System.Drawing.Color.Black
        Me.Groupb466.Controls.Add(Me.Groupb470)
        Me.Groupb466.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb466.Location = New System.Drawing.Point(4, 60)
        Me.Groupb466.Name = "Groupb466"
        Me.Groupb466.Size = New System.Drawing.Size(809, 114)
        Me.Groupb466.TabIndex = 139
        Me.Groupb466.TabStop = False
        Me.Groupb466.Text = "Condiciones generales de los materiales (artículo 6.1)"
        '
        'Groupb470
        '
        Me.Groupb470.BackColor = System.Drawing.Color.White
        Me.Groupb470.BorderColor = System.Drawing.Color.Black
        Me.Groupb470.Controls.Add(Me.Control_informacion_P89_01)
        Me.Groupb470.Controls.Add(Me.Control_advertencia_P89_01)
        Me.Groupb470.Controls.Add(Me.Radio_P89_01_Si)
        Me.Groupb470.Controls.Add(Me.Radio_P89_01_No)
        Me.Groupb470.Controls.Add(Me.Label365)
        Me.Groupb470.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb470.Location = New System.Drawing.Point(8, 20)
        Me.Groupb470.Name = "Groupb470"
        Me.Groupb470.Size = New System.Drawing.Size(793, 86)
        Me.Groupb470.TabIndex = 187
        Me.Groupb470.TabStop = False
        Me.Groupb470.Text = Nothing
        '
        'Control_advertencia_P89_01
        '
        Me.Control_advertencia_P89_01.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P89_01.BackColor = System.Drawing.Color.White
        Me.Control_advertencia_P89_01.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia_P89_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P89_01.Location = New System.Drawing.Point(762, 57)
        Me.Control_advertencia_P89_01.mensaxe = "ADVERTENCIA: ""Deben contemplarse las condiciones exigidas. (apartado 6.1  HS4)""" & _
            "."
        Me.Control_advertencia_P89_01.Name = "Control_advertencia_P89_01"
        Me.Control_advertencia_P89_01.Size = New System.Drawing.Size(25, 25)
        Me.Control_advertencia_P89_01.TabIndex = 88
        Me.Control_advertencia_P89_01.Visible = False
        '
        'Radio_P89_01_Si
        '
        Me.Radio_P89_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P89_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P89_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P89_01_Si.Checked = True
        Me.Radio_P89_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P89_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P89_01_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P89_01_Si.Name = "Radio_P89_01_Si"
        Me.Radio_P89_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P89_01_Si.TabIndex = 0
        Me.Radio_P89_01_Si.TabStop = True
        Me.Radio_P89_01_Si.Tag = "1"
        Me.Radio_P89_01_Si.Text = "Si"
        '
        'Radio_P89_01_No
        '
        Me.Radio_P89_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P89_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P89_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P89_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P89_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P89_01_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P89_01_No.Name = "Radio_P89_01_No"
        Me.Radio_P89_01_No.sAdvertencia = "Control_advertencia_P89_01"
        Me.Radio_P89_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P89_01_No.TabIndex = 1
        Me.Radio_P89_01_No.Tag = "2"
        Me.Radio_P89_01_No.Text = "No"
        '
        'Label365
        '
        Me.Label365.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label365.Location = New System.Drawing.Point(8, 12)
        Me.Label365.Name = "Label365"
        Me.Label365.Size = New System.Drawing.Size(736, 30)
        Me.Label365.TabIndex = 73
        Me.Label365.Text = "En cuanto a los productos de construcción: ¿Se contemplarán las condiciones gener" & _
            "ales de los materiales especificadas en el apartado 6.1 del HS4? (apartado 6.1  " & _
            "HS4)"
        '
        'Control_informacion_P89_01
        '
        Me.Control_informacion_P89_01.BackColor = System.Drawing.Color.White
        Me.Control_informacion_P89_01.CorDeFondo = System.Drawing.Color.White
        Me.Control_informacion_P89_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P89_01.Location = New System.Drawing.Point(762, 12)
        Me.Control_informacion_P89_01.Name = "Control_informacion_P89_01"
        Me.Control_informacion_P89_01.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P89_01.TabIndex = 89
        '
        'Control_informacion_P89_02
        '
        Me.Control_informacion_P89_02.BackColor = System.Drawing.Color.White
        Me.Control_informacion_P89_02.CorDeFondo = System.Drawing.Color.White
        Me.Control_informacion_P89_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P89_02.Location = New System.Drawing.Point(762, 12)
        Me.Control_informacion_P89_02.Name = "Control_informacion_P89_02"
        Me.Control_informacion_P89_02.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P89_02.TabIndex = 89
        '
        'Control_informacion_P89_03
        '
        Me.Control_informacion_P89_03.BackColor = System.Drawing.Color.White
        Me.Control_informacion_P89_03.CorDeFondo = System.Drawing.Color.White
        Me.Control_informacion_P89_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P89_03.Location = New System.Drawing.Point(762, 12)
        Me.Control_informacion_P89_03.Name = "Control_informacion_P89_03"
        Me.Control_informacion_P89_03.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P89_03.TabIndex = 89
        '
        'Control_informacion_P89_04
        '
        Me.Control_informacion_P89_04.BackColor = System.Drawing.Color.White
        Me.Control_informacion_P89_04.CorDeFondo = System.Drawing.Color.White
        Me.Control_informacion_P89_04.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P89_04.Location = New System.Drawing.Point(762, 12)
        Me.Control_informacion_P89_04.Name = "Control_informacion_P89_04"
        Me.Control_informacion_P89_04.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P89_04.TabIndex = 89
        '
        'Form_Codigo_Tecnico_DB_HS_S4
        '
        Me.Controls.Add(Me.Panel_DB_HS4_89)

    End Sub


End Class
