Partial Class Form_Codigo_Tecnico_DB_HS_S4
    Inherits formulario_resx.form_resx

#Region " Código generado por el Diseñador de Windows Forms "


    Private Sub Definicion_panel_DB_HS4_86()
        Me.Panel_DB_HS4_86 = New System.Windows.Forms.Panel
        Me.Label349 = New System.Windows.Forms.Label
        Me.Groupb448 = New controles.Groupb
        Me.Groupb449 = New controles.Groupb
        Me.TPanel_P86_02 = New controles.TransPanel(Me.components)
        Me.Groupb450 = New controles.Groupb
        Me.TPanel_P86_02_02 = New controles.TransPanel(Me.components)
        Me.Groupb451 = New controles.Groupb
        Me.Control_advertencia_P86_03 = New controles.control_advertencia
        Me.Label350 = New System.Windows.Forms.Label
        Me.Radio_P86_01_Si_02_C_01_Si = New controles.control_radio_flat
        Me.Radio_P86_01_Si_02_C_01_No = New controles.control_radio_flat
        Me.Radio_P86_01_Si_02_C = New controles.control_radio_flat
        Me.Radio_P86_01_Si_02_A = New controles.control_radio_flat
        Me.Radio_P86_01_Si_02_B = New controles.control_radio_flat
        Me.TPanel_P86_02_01 = New controles.TransPanel(Me.components)
        Me.Groupb452 = New controles.Groupb
        Me.Control_advertencia_P86_02 = New controles.control_advertencia
        Me.Label351 = New System.Windows.Forms.Label
        Me.Radio_P86_01_Si_02_B_01_Si = New controles.control_radio_flat
        Me.Radio_P86_01_Si_02_B_01_No = New controles.control_radio_flat
        Me.Label352 = New System.Windows.Forms.Label
        Me.TPanel_P86_01 = New controles.TransPanel(Me.components)
        Me.Groupb453 = New controles.Groupb
        Me.Label353 = New System.Windows.Forms.Label
        Me.Radio_P86_01_Si_01_Si = New controles.control_radio_flat
        Me.Radio_P86_01_Si_01_No = New controles.control_radio_flat
        Me.Control_advertencia_P86_01 = New controles.control_advertencia
        Me.Groupb454 = New controles.Groupb
        Me.Radio_P86_01_Si = New controles.control_radio_flat
        Me.Radio_P86_01_No = New controles.control_radio_flat
        Me.Label354 = New System.Windows.Forms.Label
        Me.Panel_DB_HS4_86.SuspendLayout()
        Me.Groupb448.SuspendLayout()
        Me.Groupb449.SuspendLayout()
        Me.TPanel_P86_02.SuspendLayout()
        Me.Groupb450.SuspendLayout()
        Me.TPanel_P86_02_02.SuspendLayout()
        Me.Groupb451.SuspendLayout()
        Me.TPanel_P86_02_01.SuspendLayout()
        Me.Groupb452.SuspendLayout()
        Me.TPanel_P86_01.SuspendLayout()
        Me.Groupb453.SuspendLayout()
        Me.Groupb454.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel_DB_HS4_86
        '
        Me.Panel_DB_HS4_86.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS4_86.Controls.Add(Me.Label349)
        Me.Panel_DB_HS4_86.Controls.Add(Me.Groupb448)
        Me.Panel_DB_HS4_86.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS4_86.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS4_86.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS4_86.Name = "Panel_DB_HS4_86"
        Me.Panel_DB_HS4_86.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS4_86.TabIndex = 591
        '
        'Label349
        '
        Me.Label349.BackColor = System.Drawing.Color.White
        Me.Label349.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label349.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label349.ForeColor = System.Drawing.Color.Black
        Me.Label349.Location = New System.Drawing.Point(5, 8)
        Me.Label349.Name = "Label349"
        Me.Label349.Size = New System.Drawing.Size(807, 40)
        Me.Label349.TabIndex = 128
        Me.Label349.Text = "Construcción (artículo 5). Sección HS 4 Suministro de agua"
        Me.Label349.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb448
        '
        Me.Groupb448.BackColor = System.Drawing.Color.White
        Me.Groupb448.BorderColor = System.Drawing.Color.Black
        Me.Groupb448.Controls.Add(Me.Groupb449)
        Me.Groupb448.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb448.Location = New System.Drawing.Point(4, 60)
        Me.Groupb448.Name = "Groupb448"
        Me.Groupb448.Size = New System.Drawing.Size(809, 456)
        Me.Groupb448.TabIndex = 139
        Me.Groupb448.TabStop = False
        Me.Groupb448.Text = "Ejecución (artículo 5.1)"
        '
        'Groupb449
        '
        Me.Groupb449.BackColor = System.Drawing.Color.White
        Me.Groupb449.BorderColor = System.Drawing.Color.Black
        Me.Groupb449.Controls.Add(Me.TPanel_P86_02)
        Me.Groupb449.Controls.Add(Me.TPanel_P86_01)
        Me.Groupb449.Controls.Add(Me.Groupb454)
        Me.Groupb449.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb449.Location = New System.Drawing.Point(4, 22)
        Me.Groupb449.Name = "Groupb449"
        Me.Groupb449.Size = New System.Drawing.Size(801, 430)
        Me.Groupb449.TabIndex = 167
        Me.Groupb449.TabStop = False
        Me.Groupb449.Text = "Montaje de los filtros (artículo 5.1.4) (5.1.4.1 Instalación de aparatos dosificad" & _
        "ores)"
        '
        'TPanel_P86_02
        '
        Me.TPanel_P86_02.Alto_fijo = 281
        Me.TPanel_P86_02.Ancho_fijo = 378
        Me.TPanel_P86_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P86_02.Controls.Add(Me.Groupb450)
        Me.TPanel_P86_02.DATO10 = Nothing
        Me.TPanel_P86_02.DATO11 = Nothing
        Me.TPanel_P86_02.DATO11a = Nothing
        Me.TPanel_P86_02.DATO12 = Nothing
        Me.TPanel_P86_02.DATO3 = Nothing
        Me.TPanel_P86_02.DATO8 = Nothing
        Me.TPanel_P86_02.DATO9 = Nothing
        Me.TPanel_P86_02.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P86_02.Location = New System.Drawing.Point(418, 126)
        Me.TPanel_P86_02.Name = "TPanel_P86_02"
        Me.TPanel_P86_02.Size = New System.Drawing.Size(378, 281)
        Me.TPanel_P86_02.TabIndex = 195
        Me.TPanel_P86_02.Visible = False
        '
        'Groupb450
        '
        Me.Groupb450.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb450.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb450.Controls.Add(Me.TPanel_P86_02_02)
        Me.Groupb450.Controls.Add(Me.Radio_P86_01_Si_02_C)
        Me.Groupb450.Controls.Add(Me.Radio_P86_01_Si_02_A)
        Me.Groupb450.Controls.Add(Me.Radio_P86_01_Si_02_B)
        Me.Groupb450.Controls.Add(Me.TPanel_P86_02_01)
        Me.Groupb450.Controls.Add(Me.Label352)
        Me.Groupb450.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb450.ForeColor = System.Drawing.Color.Black
        Me.Groupb450.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb450.Name = "Groupb450"
        Me.Groupb450.Size = New System.Drawing.Size(380, 290)
        Me.Groupb450.TabIndex = 187
        Me.Groupb450.TabStop = False
        Me.Groupb450.Text = Nothing
        '
        'TPanel_P86_02_02
        '
        Me.TPanel_P86_02_02.Alto_fijo = 91
        Me.TPanel_P86_02_02.Ancho_fijo = 355
        Me.TPanel_P86_02_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P86_02_02.Controls.Add(Me.Groupb451)
        Me.TPanel_P86_02_02.DATO10 = Nothing
        Me.TPanel_P86_02_02.DATO11 = Nothing
        Me.TPanel_P86_02_02.DATO11a = Nothing
        Me.TPanel_P86_02_02.DATO12 = Nothing
        Me.TPanel_P86_02_02.DATO3 = Nothing
        Me.TPanel_P86_02_02.DATO8 = Nothing
        Me.TPanel_P86_02_02.DATO9 = Nothing
        Me.TPanel_P86_02_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P86_02_02.Location = New System.Drawing.Point(18, 192)
        Me.TPanel_P86_02_02.Name = "TPanel_P86_02_02"
        Me.TPanel_P86_02_02.Size = New System.Drawing.Size(355, 91)
        Me.TPanel_P86_02_02.TabIndex = 180
        Me.TPanel_P86_02_02.Visible = False
        '
        'Groupb451
        '
        Me.Groupb451.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb451.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb451.Controls.Add(Me.Control_advertencia_P86_03)
        Me.Groupb451.Controls.Add(Me.Label350)
        Me.Groupb451.Controls.Add(Me.Radio_P86_01_Si_02_C_01_Si)
        Me.Groupb451.Controls.Add(Me.Radio_P86_01_Si_02_C_01_No)
        Me.Groupb451.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb451.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb451.Name = "Groupb451"
        Me.Groupb451.Size = New System.Drawing.Size(357, 100)
        Me.Groupb451.TabIndex = 166
        Me.Groupb451.TabStop = False
        Me.Groupb451.Text = Nothing
        '
        'Control_advertencia_P86_03
        '
        Me.Control_advertencia_P86_03.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P86_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P86_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P86_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P86_03.Location = New System.Drawing.Point(326, 70)
        Me.Control_advertencia_P86_03.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones. (apartado 5.1.4.2.3  HS4)""."
        Me.Control_advertencia_P86_03.Name = "Control_advertencia_P86_03"
        Me.Control_advertencia_P86_03.Size = New System.Drawing.Size(25, 25)
        Me.Control_advertencia_P86_03.TabIndex = 87
        Me.Control_advertencia_P86_03.Visible = False
        '
        'Label350
        '
        Me.Label350.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label350.Location = New System.Drawing.Point(8, 12)
        Me.Label350.Name = "Label350"
        Me.Label350.Size = New System.Drawing.Size(332, 44)
        Me.Label350.TabIndex = 73
        Me.Label350.Text = "¿Se instala el aparato de dosificación delante del grupo de válvulas en la alimen" & _
        "tación de agua fría al generador de ACS? (apartado 5.1.4.1.3  HS4)"
        '
        'Radio_P86_01_Si_02_C_01_Si
        '
        Me.Radio_P86_01_Si_02_C_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Radio_P86_01_Si_02_C_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P86_01_Si_02_C_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P86_01_Si_02_C_01_Si.Checked = True
        Me.Radio_P86_01_Si_02_C_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P86_01_Si_02_C_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P86_01_Si_02_C_01_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P86_01_Si_02_C_01_Si.Name = "Radio_P86_01_Si_02_C_01_Si"
        Me.Radio_P86_01_Si_02_C_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P86_01_Si_02_C_01_Si.TabIndex = 0
        Me.Radio_P86_01_Si_02_C_01_Si.TabStop = True
        Me.Radio_P86_01_Si_02_C_01_Si.Tag = "1"
        Me.Radio_P86_01_Si_02_C_01_Si.Text = "Si"
        '
        'Radio_P86_01_Si_02_C_01_No
        '
        Me.Radio_P86_01_Si_02_C_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Radio_P86_01_Si_02_C_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P86_01_Si_02_C_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P86_01_Si_02_C_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P86_01_Si_02_C_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P86_01_Si_02_C_01_No.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P86_01_Si_02_C_01_No.Name = "Radio_P86_01_Si_02_C_01_No"
        Me.Radio_P86_01_Si_02_C_01_No.sAdvertencia = "Control_advertencia_P86_03"
        Me.Radio_P86_01_Si_02_C_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P86_01_Si_02_C_01_No.TabIndex = 1
        Me.Radio_P86_01_Si_02_C_01_No.Tag = "2"
        Me.Radio_P86_01_Si_02_C_01_No.Text = "No"
        '
        'Radio_P86_01_Si_02_C
        '
        Me.Radio_P86_01_Si_02_C.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Radio_P86_01_Si_02_C.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P86_01_Si_02_C.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P86_01_Si_02_C.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P86_01_Si_02_C.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P86_01_Si_02_C.Location = New System.Drawing.Point(16, 170)
        Me.Radio_P86_01_Si_02_C.Name = "Radio_P86_01_Si_02_C"
        Me.Radio_P86_01_Si_02_C.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P86_01_Si_02_C.sPanel = "TPanel_P86_02_02"
        Me.Radio_P86_01_Si_02_C.TabIndex = 179
        Me.Radio_P86_01_Si_02_C.Tag = "2"
        Me.Radio_P86_01_Si_02_C.Text = "Sólo el agua para la producción de ACS"
        '
        'Radio_P86_01_Si_02_A
        '
        Me.Radio_P86_01_Si_02_A.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P86_01_Si_02_A.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P86_01_Si_02_A.Checked = True
        Me.Radio_P86_01_Si_02_A.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P86_01_Si_02_A.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P86_01_Si_02_A.Location = New System.Drawing.Point(16, 32)
        Me.Radio_P86_01_Si_02_A.Name = "Radio_P86_01_Si_02_A"
        Me.Radio_P86_01_Si_02_A.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P86_01_Si_02_A.TabIndex = 74
        Me.Radio_P86_01_Si_02_A.TabStop = True
        Me.Radio_P86_01_Si_02_A.Tag = "1"
        Me.Radio_P86_01_Si_02_A.Text = "No es necesario tratar el agua."
        '
        'Radio_P86_01_Si_02_B
        '
        Me.Radio_P86_01_Si_02_B.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Radio_P86_01_Si_02_B.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P86_01_Si_02_B.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P86_01_Si_02_B.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P86_01_Si_02_B.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P86_01_Si_02_B.Location = New System.Drawing.Point(16, 50)
        Me.Radio_P86_01_Si_02_B.Name = "Radio_P86_01_Si_02_B"
        Me.Radio_P86_01_Si_02_B.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P86_01_Si_02_B.sPanel = "TPanel_P86_02_01"
        Me.Radio_P86_01_Si_02_B.TabIndex = 75
        Me.Radio_P86_01_Si_02_B.Tag = "2"
        Me.Radio_P86_01_Si_02_B.Text = "Toda el agua potable dentro de la instalación"
        '
        'TPanel_P86_02_01
        '
        Me.TPanel_P86_02_01.Alto_fijo = 91
        Me.TPanel_P86_02_01.Ancho_fijo = 355
        Me.TPanel_P86_02_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P86_02_01.Controls.Add(Me.Groupb452)
        Me.TPanel_P86_02_01.DATO10 = Nothing
        Me.TPanel_P86_02_01.DATO11 = Nothing
        Me.TPanel_P86_02_01.DATO11a = Nothing
        Me.TPanel_P86_02_01.DATO12 = Nothing
        Me.TPanel_P86_02_01.DATO3 = Nothing
        Me.TPanel_P86_02_01.DATO8 = Nothing
        Me.TPanel_P86_02_01.DATO9 = Nothing
        Me.TPanel_P86_02_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P86_02_01.Location = New System.Drawing.Point(18, 74)
        Me.TPanel_P86_02_01.Name = "TPanel_P86_02_01"
        Me.TPanel_P86_02_01.Size = New System.Drawing.Size(355, 91)
        Me.TPanel_P86_02_01.TabIndex = 178
        Me.TPanel_P86_02_01.Visible = False
        '
        'Groupb452
        '
        Me.Groupb452.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb452.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb452.Controls.Add(Me.Control_advertencia_P86_02)
        Me.Groupb452.Controls.Add(Me.Label351)
        Me.Groupb452.Controls.Add(Me.Radio_P86_01_Si_02_B_01_Si)
        Me.Groupb452.Controls.Add(Me.Radio_P86_01_Si_02_B_01_No)
        Me.Groupb452.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb452.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb452.Name = "Groupb452"
        Me.Groupb452.Size = New System.Drawing.Size(357, 100)
        Me.Groupb452.TabIndex = 166
        Me.Groupb452.TabStop = False
        Me.Groupb452.Text = Nothing
        '
        'Control_advertencia_P86_02
        '
        Me.Control_advertencia_P86_02.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P86_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P86_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P86_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P86_02.Location = New System.Drawing.Point(326, 70)
        Me.Control_advertencia_P86_02.mensaxe = "ADVERTENCIA: ""Sólo deben instalarse aparatos de dosificación conformes con la reg" & _
        "lamentación vigente. (apartado 5.1.4.2.2  HS4)""."
        Me.Control_advertencia_P86_02.Name = "Control_advertencia_P86_02"
        Me.Control_advertencia_P86_02.Size = New System.Drawing.Size(25, 25)
        Me.Control_advertencia_P86_02.TabIndex = 87
        Me.Control_advertencia_P86_02.Visible = False
        '
        'Label351
        '
        Me.Label351.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label351.Location = New System.Drawing.Point(8, 12)
        Me.Label351.Name = "Label351"
        Me.Label351.Size = New System.Drawing.Size(332, 44)
        Me.Label351.TabIndex = 73
        Me.Label351.Text = "¿Se instalará el aparato de dosificación detrás de la instalación de contador y, " & _
        "en caso de existir, detrás del filtro y del reductor de presión? (apartado 5.1.4" & _
        ".1.2  HS4)"
        '
        'Radio_P86_01_Si_02_B_01_Si
        '
        Me.Radio_P86_01_Si_02_B_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Radio_P86_01_Si_02_B_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P86_01_Si_02_B_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P86_01_Si_02_B_01_Si.Checked = True
        Me.Radio_P86_01_Si_02_B_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P86_01_Si_02_B_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P86_01_Si_02_B_01_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P86_01_Si_02_B_01_Si.Name = "Radio_P86_01_Si_02_B_01_Si"
        Me.Radio_P86_01_Si_02_B_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P86_01_Si_02_B_01_Si.TabIndex = 0
        Me.Radio_P86_01_Si_02_B_01_Si.TabStop = True
        Me.Radio_P86_01_Si_02_B_01_Si.Tag = "1"
        Me.Radio_P86_01_Si_02_B_01_Si.Text = "Si"
        '
        'Radio_P86_01_Si_02_B_01_No
        '
        Me.Radio_P86_01_Si_02_B_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Radio_P86_01_Si_02_B_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P86_01_Si_02_B_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P86_01_Si_02_B_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P86_01_Si_02_B_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P86_01_Si_02_B_01_No.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P86_01_Si_02_B_01_No.Name = "Radio_P86_01_Si_02_B_01_No"
        Me.Radio_P86_01_Si_02_B_01_No.sAdvertencia = "Control_advertencia_P86_02"
        Me.Radio_P86_01_Si_02_B_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P86_01_Si_02_B_01_No.TabIndex = 1
        Me.Radio_P86_01_Si_02_B_01_No.Tag = "2"
        Me.Radio_P86_01_Si_02_B_01_No.Text = "No"
        '
        'Label352
        '
        Me.Label352.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label352.Location = New System.Drawing.Point(8, 12)
        Me.Label352.Name = "Label352"
        Me.Label352.Size = New System.Drawing.Size(342, 16)
        Me.Label352.TabIndex = 73
        Me.Label352.Text = "¿Que agua potable se tratará?"
        '
        'TPanel_P86_01
        '
        Me.TPanel_P86_01.Alto_fijo = 91
        Me.TPanel_P86_01.Ancho_fijo = 378
        Me.TPanel_P86_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P86_01.Controls.Add(Me.Groupb453)
        Me.TPanel_P86_01.DATO10 = Nothing
        Me.TPanel_P86_01.DATO11 = Nothing
        Me.TPanel_P86_01.DATO11a = Nothing
        Me.TPanel_P86_01.DATO12 = Nothing
        Me.TPanel_P86_01.DATO3 = Nothing
        Me.TPanel_P86_01.DATO8 = Nothing
        Me.TPanel_P86_01.DATO9 = Nothing
        Me.TPanel_P86_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P86_01.Location = New System.Drawing.Point(418, 28)
        Me.TPanel_P86_01.Name = "TPanel_P86_01"
        Me.TPanel_P86_01.Size = New System.Drawing.Size(378, 91)
        Me.TPanel_P86_01.TabIndex = 192
        Me.TPanel_P86_01.Visible = False
        '
        'Groupb453
        '
        Me.Groupb453.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb453.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb453.Controls.Add(Me.Label353)
        Me.Groupb453.Controls.Add(Me.Radio_P86_01_Si_01_Si)
        Me.Groupb453.Controls.Add(Me.Radio_P86_01_Si_01_No)
        Me.Groupb453.Controls.Add(Me.Control_advertencia_P86_01)
        Me.Groupb453.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb453.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb453.Name = "Groupb453"
        Me.Groupb453.Size = New System.Drawing.Size(380, 100)
        Me.Groupb453.TabIndex = 166
        Me.Groupb453.TabStop = False
        Me.Groupb453.Text = Nothing
        '
        'Label353
        '
        Me.Label353.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label353.Location = New System.Drawing.Point(8, 12)
        Me.Label353.Name = "Label353"
        Me.Label353.Size = New System.Drawing.Size(348, 44)
        Me.Label353.TabIndex = 73
        Me.Label353.Text = "¿La tubería para la evacuación del agua de enjuagado y regeneración se conectará " & _
        "con salida libre? (apartado 5.1.4.2.1  HS4)"
        '
        'Radio_P86_01_Si_01_Si
        '
        Me.Radio_P86_01_Si_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P86_01_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P86_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P86_01_Si_01_Si.Checked = True
        Me.Radio_P86_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P86_01_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P86_01_Si_01_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P86_01_Si_01_Si.Name = "Radio_P86_01_Si_01_Si"
        Me.Radio_P86_01_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P86_01_Si_01_Si.TabIndex = 0
        Me.Radio_P86_01_Si_01_Si.TabStop = True
        Me.Radio_P86_01_Si_01_Si.Tag = "1"
        Me.Radio_P86_01_Si_01_Si.Text = "Si"
        '
        'Radio_P86_01_Si_01_No
        '
        Me.Radio_P86_01_Si_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P86_01_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P86_01_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P86_01_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P86_01_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P86_01_Si_01_No.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P86_01_Si_01_No.Name = "Radio_P86_01_Si_01_No"
        Me.Radio_P86_01_Si_01_No.sAdvertencia = "Control_advertencia_P86_01"
        Me.Radio_P86_01_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P86_01_Si_01_No.TabIndex = 1
        Me.Radio_P86_01_Si_01_No.Tag = "2"
        Me.Radio_P86_01_Si_01_No.Text = "No"
        '
        'Control_advertencia_P86_01
        '
        Me.Control_advertencia_P86_01.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P86_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P86_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P86_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P86_01.Location = New System.Drawing.Point(351, 72)
        Me.Control_advertencia_P86_01.mensaxe = "ADVERTENCIA: ""La tubería para la evacuación del agua de enjuagado y regeneración " & _
        "debe conectarse con salida libre. (apartado 5.1.4.2.1  HS4)""."
        Me.Control_advertencia_P86_01.Name = "Control_advertencia_P86_01"
        Me.Control_advertencia_P86_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P86_01.TabIndex = 74
        Me.Control_advertencia_P86_01.Visible = False
        '
        'Groupb454
        '
        Me.Groupb454.BackColor = System.Drawing.Color.White
        Me.Groupb454.BorderColor = System.Drawing.Color.Black
        Me.Groupb454.Controls.Add(Me.Radio_P86_01_Si)
        Me.Groupb454.Controls.Add(Me.Radio_P86_01_No)
        Me.Groupb454.Controls.Add(Me.Label354)
        Me.Groupb454.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb454.Location = New System.Drawing.Point(4, 20)
        Me.Groupb454.Name = "Groupb454"
        Me.Groupb454.Size = New System.Drawing.Size(380, 100)
        Me.Groupb454.TabIndex = 187
        Me.Groupb454.TabStop = False
        Me.Groupb454.Text = Nothing
        '
        'Radio_P86_01_Si
        '
        Me.Radio_P86_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P86_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P86_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P86_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P86_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P86_01_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P86_01_Si.Name = "Radio_P86_01_Si"
        Me.Radio_P86_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P86_01_Si.TabIndex = 0
        Me.Radio_P86_01_Si.Tag = "1"
        Me.Radio_P86_01_Si.Text = "Si"
        '
        'Radio_P86_01_No
        '
        Me.Radio_P86_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P86_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P86_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P86_01_No.Checked = True
        Me.Radio_P86_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P86_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P86_01_No.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P86_01_No.Name = "Radio_P86_01_No"
        Me.Radio_P86_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P86_01_No.TabIndex = 1
        Me.Radio_P86_01_No.TabStop = True
        Me.Radio_P86_01_No.Tag = "2"
        Me.Radio_P86_01_No.Text = "No"
        '
        'Label354
        '
        Me.Label354.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label354.Location = New System.Drawing.Point(8, 12)
        Me.Label354.Name = "Label354"
        Me.Label354.Size = New System.Drawing.Size(336, 44)
        Me.Label354.TabIndex = 73
        Me.Label354.Text = "¿Se instalarán equipos de descalcificación? (apartado 5.1.4.2 HS4)"
        '
        'Form_Codigo_Tecnico_DB_HS_S4
        '
        Me.Controls.Add(Me.Panel_DB_HS4_86)

    End Sub

#End Region

End Class
