Partial Class Form_Codigo_Tecnico_DB_HS_S4
    Inherits formulario_resx.form_resx

#Region " definicion_panel_DB_HS4_85 "

    Private Sub Definicion_panel_DB_HS4_85()
        Me.Panel_DB_HS4_85 = New System.Windows.Forms.Panel()
        Me.Label343 = New System.Windows.Forms.Label()
        Me.Groupb441 = New controles.Groupb()
        Me.Groupb442 = New controles.Groupb()
        Me.TPanel_P85_02 = New controles.TransPanel(Me.components)
        Me.Groupb443 = New controles.Groupb()
        Me.TPanel_P85_02_02 = New controles.TransPanel(Me.components)
        Me.Groupb447 = New controles.Groupb()
        Me.Control_advertencia_P85_03 = New controles.control_advertencia()
        Me.Label348 = New System.Windows.Forms.Label()
        Me.Radio_P85_01_Si_02_C_01_Si = New controles.control_radio_flat()
        Me.Radio_P85_01_Si_02_C_01_No = New controles.control_radio_flat()
        Me.Radio_P85_01_Si_02_C = New controles.control_radio_flat()
        Me.Radio_P85_01_Si_02_A = New controles.control_radio_flat()
        Me.Radio_P85_01_Si_02_B = New controles.control_radio_flat()
        Me.TPanel_P85_02_01 = New controles.TransPanel(Me.components)
        Me.Groupb446 = New controles.Groupb()
        Me.Control_advertencia_P85_02 = New controles.control_advertencia()
        Me.Label344 = New System.Windows.Forms.Label()
        Me.Radio_P85_01_Si_02_B_01_Si = New controles.control_radio_flat()
        Me.Radio_P85_01_Si_02_B_01_No = New controles.control_radio_flat()
        Me.Label347 = New System.Windows.Forms.Label()
        Me.TPanel_P85_01 = New controles.TransPanel(Me.components)
        Me.Groupb444 = New controles.Groupb()
        Me.Label345 = New System.Windows.Forms.Label()
        Me.Radio_P85_01_Si_01_Si = New controles.control_radio_flat()
        Me.Radio_P85_01_Si_01_No = New controles.control_radio_flat()
        Me.Control_advertencia_P85_01 = New controles.control_advertencia()
        Me.Groupb445 = New controles.Groupb()
        Me.Radio_P85_01_Si = New controles.control_radio_flat()
        Me.Radio_P85_01_No = New controles.control_radio_flat()
        Me.Label346 = New System.Windows.Forms.Label()
        Me.Panel_DB_HS4_85.SuspendLayout()
        Me.Groupb441.SuspendLayout()
        Me.Groupb442.SuspendLayout()
        Me.TPanel_P85_02.SuspendLayout()
        Me.Groupb443.SuspendLayout()
        Me.TPanel_P85_02_02.SuspendLayout()
        Me.Groupb447.SuspendLayout()
        Me.TPanel_P85_02_01.SuspendLayout()
        Me.Groupb446.SuspendLayout()
        Me.TPanel_P85_01.SuspendLayout()
        Me.Groupb444.SuspendLayout()
        Me.Groupb445.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel_DB_HS4_85
        '
        Me.Panel_DB_HS4_85.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS4_85.Controls.Add(Me.Label343)
        Me.Panel_DB_HS4_85.Controls.Add(Me.Groupb441)
        Me.Panel_DB_HS4_85.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS4_85.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS4_85.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS4_85.Name = "Panel_DB_HS4_85"
        Me.Panel_DB_HS4_85.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS4_85.TabIndex = 590
        '
        'Label343
        '
        Me.Label343.BackColor = System.Drawing.Color.White
        Me.Label343.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label343.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label343.ForeColor = System.Drawing.Color.Black
        Me.Label343.Location = New System.Drawing.Point(5, 8)
        Me.Label343.Name = "Label343"
        Me.Label343.Size = New System.Drawing.Size(807, 40)
        Me.Label343.TabIndex = 128
        Me.Label343.Text = "Construcción (artículo 5). Sección HS 4 Suministro de agua"
        Me.Label343.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb441
        '
        Me.Groupb441.BackColor = System.Drawing.Color.White
        Me.Groupb441.BorderColor = System.Drawing.Color.Black
        Me.Groupb441.Controls.Add(Me.Groupb442)
        Me.Groupb441.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb441.Location = New System.Drawing.Point(4, 60)
        Me.Groupb441.Name = "Groupb441"
        Me.Groupb441.Size = New System.Drawing.Size(809, 456)
        Me.Groupb441.TabIndex = 139
        Me.Groupb441.TabStop = False
        Me.Groupb441.Text = "Ejecución (artículo 5.1)"
        '
        'Groupb442
        '
        Me.Groupb442.BackColor = System.Drawing.Color.White
        Me.Groupb442.BorderColor = System.Drawing.Color.Black
        Me.Groupb442.Controls.Add(Me.TPanel_P85_02)
        Me.Groupb442.Controls.Add(Me.TPanel_P85_01)
        Me.Groupb442.Controls.Add(Me.Groupb445)
        Me.Groupb442.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb442.Location = New System.Drawing.Point(4, 22)
        Me.Groupb442.Name = "Groupb442"
        Me.Groupb442.Size = New System.Drawing.Size(801, 430)
        Me.Groupb442.TabIndex = 167
        Me.Groupb442.TabStop = False
        Me.Groupb442.Text = "Montaje de los filtros (artículo 5.1.4) (5.1.4.1 Instalación de aparatos dosificad" & _
            "ores)"
        '
        'TPanel_P85_02
        '
        Me.TPanel_P85_02.Alto_fijo = 281
        Me.TPanel_P85_02.Ancho_fijo = 378
        Me.TPanel_P85_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P85_02.Controls.Add(Me.Groupb443)
        Me.TPanel_P85_02.DATO10 = Nothing
        Me.TPanel_P85_02.DATO11 = Nothing
        Me.TPanel_P85_02.DATO11a = Nothing
        Me.TPanel_P85_02.DATO12 = Nothing
        Me.TPanel_P85_02.DATO3 = Nothing
        Me.TPanel_P85_02.DATO8 = Nothing
        Me.TPanel_P85_02.DATO9 = Nothing
        Me.TPanel_P85_02.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P85_02.Location = New System.Drawing.Point(418, 110)
        Me.TPanel_P85_02.Name = "TPanel_P85_02"
        Me.TPanel_P85_02.Size = New System.Drawing.Size(378, 281)
        Me.TPanel_P85_02.TabIndex = 195
        Me.TPanel_P85_02.Visible = False
        '
        'Groupb443
        '
        Me.Groupb443.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb443.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb443.Controls.Add(Me.TPanel_P85_02_02)
        Me.Groupb443.Controls.Add(Me.Radio_P85_01_Si_02_C)
        Me.Groupb443.Controls.Add(Me.Radio_P85_01_Si_02_A)
        Me.Groupb443.Controls.Add(Me.Radio_P85_01_Si_02_B)
        Me.Groupb443.Controls.Add(Me.TPanel_P85_02_01)
        Me.Groupb443.Controls.Add(Me.Label347)
        Me.Groupb443.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb443.ForeColor = System.Drawing.Color.Black
        Me.Groupb443.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb443.Name = "Groupb443"
        Me.Groupb443.Size = New System.Drawing.Size(380, 290)
        Me.Groupb443.TabIndex = 187
        Me.Groupb443.TabStop = False
        Me.Groupb443.Text = Nothing
        '
        'TPanel_P85_02_02
        '
        Me.TPanel_P85_02_02.Alto_fijo = 91
        Me.TPanel_P85_02_02.Ancho_fijo = 355
        Me.TPanel_P85_02_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P85_02_02.Controls.Add(Me.Groupb447)
        Me.TPanel_P85_02_02.DATO10 = Nothing
        Me.TPanel_P85_02_02.DATO11 = Nothing
        Me.TPanel_P85_02_02.DATO11a = Nothing
        Me.TPanel_P85_02_02.DATO12 = Nothing
        Me.TPanel_P85_02_02.DATO3 = Nothing
        Me.TPanel_P85_02_02.DATO8 = Nothing
        Me.TPanel_P85_02_02.DATO9 = Nothing
        Me.TPanel_P85_02_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P85_02_02.Location = New System.Drawing.Point(18, 192)
        Me.TPanel_P85_02_02.Name = "TPanel_P85_02_02"
        Me.TPanel_P85_02_02.Size = New System.Drawing.Size(355, 91)
        Me.TPanel_P85_02_02.TabIndex = 180
        Me.TPanel_P85_02_02.Visible = False
        '
        'Groupb447
        '
        Me.Groupb447.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb447.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb447.Controls.Add(Me.Control_advertencia_P85_03)
        Me.Groupb447.Controls.Add(Me.Label348)
        Me.Groupb447.Controls.Add(Me.Radio_P85_01_Si_02_C_01_Si)
        Me.Groupb447.Controls.Add(Me.Radio_P85_01_Si_02_C_01_No)
        Me.Groupb447.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb447.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb447.Name = "Groupb447"
        Me.Groupb447.Size = New System.Drawing.Size(357, 100)
        Me.Groupb447.TabIndex = 166
        Me.Groupb447.TabStop = False
        Me.Groupb447.Text = Nothing
        '
        'Control_advertencia_P85_03
        '
        Me.Control_advertencia_P85_03.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P85_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P85_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P85_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P85_03.Location = New System.Drawing.Point(326, 70)
        Me.Control_advertencia_P85_03.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones. (apartado 5.1.4.1.3  HS4)""."
        Me.Control_advertencia_P85_03.Name = "Control_advertencia_P85_03"
        Me.Control_advertencia_P85_03.Size = New System.Drawing.Size(25, 25)
        Me.Control_advertencia_P85_03.TabIndex = 87
        Me.Control_advertencia_P85_03.Visible = False
        '
        'Label348
        '
        Me.Label348.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label348.Location = New System.Drawing.Point(8, 12)
        Me.Label348.Name = "Label348"
        Me.Label348.Size = New System.Drawing.Size(332, 44)
        Me.Label348.TabIndex = 73
        Me.Label348.Text = "¿Se instala el aparato de dosificación delante del grupo de válvulas en la alimen" & _
            "tación de agua fría al generador de ACS? (apartado 5.1.4.1.3  HS4)"
        '
        'Radio_P85_01_Si_02_C_01_Si
        '
        Me.Radio_P85_01_Si_02_C_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Radio_P85_01_Si_02_C_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P85_01_Si_02_C_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P85_01_Si_02_C_01_Si.Checked = True
        Me.Radio_P85_01_Si_02_C_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P85_01_Si_02_C_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P85_01_Si_02_C_01_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P85_01_Si_02_C_01_Si.Name = "Radio_P85_01_Si_02_C_01_Si"
        Me.Radio_P85_01_Si_02_C_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P85_01_Si_02_C_01_Si.TabIndex = 0
        Me.Radio_P85_01_Si_02_C_01_Si.TabStop = True
        Me.Radio_P85_01_Si_02_C_01_Si.Tag = "1"
        Me.Radio_P85_01_Si_02_C_01_Si.Text = "Si"
        '
        'Radio_P85_01_Si_02_C_01_No
        '
        Me.Radio_P85_01_Si_02_C_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Radio_P85_01_Si_02_C_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P85_01_Si_02_C_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P85_01_Si_02_C_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P85_01_Si_02_C_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P85_01_Si_02_C_01_No.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P85_01_Si_02_C_01_No.Name = "Radio_P85_01_Si_02_C_01_No"
        Me.Radio_P85_01_Si_02_C_01_No.sAdvertencia = "Control_advertencia_P85_03"
        Me.Radio_P85_01_Si_02_C_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P85_01_Si_02_C_01_No.TabIndex = 1
        Me.Radio_P85_01_Si_02_C_01_No.Tag = "2"
        Me.Radio_P85_01_Si_02_C_01_No.Text = "No"
        '
        'Radio_P85_01_Si_02_C
        '
        Me.Radio_P85_01_Si_02_C.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Radio_P85_01_Si_02_C.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P85_01_Si_02_C.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P85_01_Si_02_C.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P85_01_Si_02_C.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P85_01_Si_02_C.Location = New System.Drawing.Point(16, 170)
        Me.Radio_P85_01_Si_02_C.Name = "Radio_P85_01_Si_02_C"
        Me.Radio_P85_01_Si_02_C.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P85_01_Si_02_C.sPanel = "TPanel_P85_02_02"
        Me.Radio_P85_01_Si_02_C.TabIndex = 179
        Me.Radio_P85_01_Si_02_C.Tag = "2"
        Me.Radio_P85_01_Si_02_C.Text = "Sólo el agua potable para la producción de ACS"
        '
        'Radio_P85_01_Si_02_A
        '
        Me.Radio_P85_01_Si_02_A.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P85_01_Si_02_A.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P85_01_Si_02_A.Checked = True
        Me.Radio_P85_01_Si_02_A.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P85_01_Si_02_A.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P85_01_Si_02_A.Location = New System.Drawing.Point(16, 32)
        Me.Radio_P85_01_Si_02_A.Name = "Radio_P85_01_Si_02_A"
        Me.Radio_P85_01_Si_02_A.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P85_01_Si_02_A.TabIndex = 74
        Me.Radio_P85_01_Si_02_A.TabStop = True
        Me.Radio_P85_01_Si_02_A.Tag = "1"
        Me.Radio_P85_01_Si_02_A.Text = "No es necesario tratar el agua."
        '
        'Radio_P85_01_Si_02_B
        '
        Me.Radio_P85_01_Si_02_B.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Radio_P85_01_Si_02_B.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P85_01_Si_02_B.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P85_01_Si_02_B.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P85_01_Si_02_B.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P85_01_Si_02_B.Location = New System.Drawing.Point(16, 50)
        Me.Radio_P85_01_Si_02_B.Name = "Radio_P85_01_Si_02_B"
        Me.Radio_P85_01_Si_02_B.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P85_01_Si_02_B.sPanel = "TPanel_P85_02_01"
        Me.Radio_P85_01_Si_02_B.TabIndex = 75
        Me.Radio_P85_01_Si_02_B.Tag = "2"
        Me.Radio_P85_01_Si_02_B.Text = "Toda el agua potable dentro de la instalación"
        '
        'TPanel_P85_02_01
        '
        Me.TPanel_P85_02_01.Alto_fijo = 91
        Me.TPanel_P85_02_01.Ancho_fijo = 355
        Me.TPanel_P85_02_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P85_02_01.Controls.Add(Me.Groupb446)
        Me.TPanel_P85_02_01.DATO10 = Nothing
        Me.TPanel_P85_02_01.DATO11 = Nothing
        Me.TPanel_P85_02_01.DATO11a = Nothing
        Me.TPanel_P85_02_01.DATO12 = Nothing
        Me.TPanel_P85_02_01.DATO3 = Nothing
        Me.TPanel_P85_02_01.DATO8 = Nothing
        Me.TPanel_P85_02_01.DATO9 = Nothing
        Me.TPanel_P85_02_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P85_02_01.Location = New System.Drawing.Point(18, 74)
        Me.TPanel_P85_02_01.Name = "TPanel_P85_02_01"
        Me.TPanel_P85_02_01.Size = New System.Drawing.Size(355, 91)
        Me.TPanel_P85_02_01.TabIndex = 178
        Me.TPanel_P85_02_01.Visible = False
        '
        'Groupb446
        '
        Me.Groupb446.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb446.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb446.Controls.Add(Me.Control_advertencia_P85_02)
        Me.Groupb446.Controls.Add(Me.Label344)
        Me.Groupb446.Controls.Add(Me.Radio_P85_01_Si_02_B_01_Si)
        Me.Groupb446.Controls.Add(Me.Radio_P85_01_Si_02_B_01_No)
        Me.Groupb446.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb446.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb446.Name = "Groupb446"
        Me.Groupb446.Size = New System.Drawing.Size(357, 100)
        Me.Groupb446.TabIndex = 166
        Me.Groupb446.TabStop = False
        Me.Groupb446.Text = Nothing
        '
        'Control_advertencia_P85_02
        '
        Me.Control_advertencia_P85_02.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P85_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P85_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P85_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P85_02.Location = New System.Drawing.Point(326, 70)
        Me.Control_advertencia_P85_02.mensaxe = "ADVERTENCIA: ""Sólo deben instalarse aparatos de dosificación conformes con la re" & _
            "glamentación vigente. (apartado 5.1.4.1.2  HS4)""."
        Me.Control_advertencia_P85_02.Name = "Control_advertencia_P85_02"
        Me.Control_advertencia_P85_02.Size = New System.Drawing.Size(25, 25)
        Me.Control_advertencia_P85_02.TabIndex = 87
        Me.Control_advertencia_P85_02.Visible = False
        '
        'Label344
        '
        Me.Label344.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label344.Location = New System.Drawing.Point(8, 12)
        Me.Label344.Name = "Label344"
        Me.Label344.Size = New System.Drawing.Size(332, 44)
        Me.Label344.TabIndex = 73
        Me.Label344.Text = "¿Se instalará el aparato de dosificación detrás de la instalación de contador y, " & _
            "en caso de existir, detrás del filtro y del reductor de presión? (apartado 5.1.4" & _
            ".1.2  HS4)"
        '
        'Radio_P85_01_Si_02_B_01_Si
        '
        Me.Radio_P85_01_Si_02_B_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Radio_P85_01_Si_02_B_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P85_01_Si_02_B_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P85_01_Si_02_B_01_Si.Checked = True
        Me.Radio_P85_01_Si_02_B_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P85_01_Si_02_B_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P85_01_Si_02_B_01_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P85_01_Si_02_B_01_Si.Name = "Radio_P85_01_Si_02_B_01_Si"
        Me.Radio_P85_01_Si_02_B_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P85_01_Si_02_B_01_Si.TabIndex = 0
        Me.Radio_P85_01_Si_02_B_01_Si.TabStop = True
        Me.Radio_P85_01_Si_02_B_01_Si.Tag = "1"
        Me.Radio_P85_01_Si_02_B_01_Si.Text = "Si"
        '
        'Radio_P85_01_Si_02_B_01_No
        '
        Me.Radio_P85_01_Si_02_B_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Radio_P85_01_Si_02_B_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P85_01_Si_02_B_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P85_01_Si_02_B_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P85_01_Si_02_B_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P85_01_Si_02_B_01_No.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P85_01_Si_02_B_01_No.Name = "Radio_P85_01_Si_02_B_01_No"
        Me.Radio_P85_01_Si_02_B_01_No.sAdvertencia = "Control_advertencia_P85_02"
        Me.Radio_P85_01_Si_02_B_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P85_01_Si_02_B_01_No.TabIndex = 1
        Me.Radio_P85_01_Si_02_B_01_No.Tag = "2"
        Me.Radio_P85_01_Si_02_B_01_No.Text = "No"
        '
        'Label347
        '
        Me.Label347.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label347.Location = New System.Drawing.Point(8, 12)
        Me.Label347.Name = "Label347"
        Me.Label347.Size = New System.Drawing.Size(342, 16)
        Me.Label347.TabIndex = 73
        Me.Label347.Text = "¿Que agua potable se tratará?"
        '
        'TPanel_P85_01
        '
        Me.TPanel_P85_01.Alto_fijo = 77
        Me.TPanel_P85_01.Ancho_fijo = 378
        Me.TPanel_P85_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P85_01.Controls.Add(Me.Groupb444)
        Me.TPanel_P85_01.DATO10 = Nothing
        Me.TPanel_P85_01.DATO11 = Nothing
        Me.TPanel_P85_01.DATO11a = Nothing
        Me.TPanel_P85_01.DATO12 = Nothing
        Me.TPanel_P85_01.DATO3 = Nothing
        Me.TPanel_P85_01.DATO8 = Nothing
        Me.TPanel_P85_01.DATO9 = Nothing
        Me.TPanel_P85_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P85_01.Location = New System.Drawing.Point(418, 28)
        Me.TPanel_P85_01.Name = "TPanel_P85_01"
        Me.TPanel_P85_01.Size = New System.Drawing.Size(378, 77)
        Me.TPanel_P85_01.TabIndex = 192
        Me.TPanel_P85_01.Visible = False
        '
        'Groupb444
        '
        Me.Groupb444.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb444.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb444.Controls.Add(Me.Label345)
        Me.Groupb444.Controls.Add(Me.Radio_P85_01_Si_01_Si)
        Me.Groupb444.Controls.Add(Me.Radio_P85_01_Si_01_No)
        Me.Groupb444.Controls.Add(Me.Control_advertencia_P85_01)
        Me.Groupb444.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb444.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb444.Name = "Groupb444"
        Me.Groupb444.Size = New System.Drawing.Size(380, 86)
        Me.Groupb444.TabIndex = 166
        Me.Groupb444.TabStop = False
        Me.Groupb444.Text = Nothing
        '
        'Label345
        '
        Me.Label345.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label345.Location = New System.Drawing.Point(8, 12)
        Me.Label345.Name = "Label345"
        Me.Label345.Size = New System.Drawing.Size(348, 30)
        Me.Label345.TabIndex = 73
        Me.Label345.Text = "¿Se instalarán conformes con la reglamentación vigente? (apartado 5.1.4.1.1  HS4)" & _
            ""
        '
        'Radio_P85_01_Si_01_Si
        '
        Me.Radio_P85_01_Si_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P85_01_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P85_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P85_01_Si_01_Si.Checked = True
        Me.Radio_P85_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P85_01_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P85_01_Si_01_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P85_01_Si_01_Si.Name = "Radio_P85_01_Si_01_Si"
        Me.Radio_P85_01_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P85_01_Si_01_Si.TabIndex = 0
        Me.Radio_P85_01_Si_01_Si.TabStop = True
        Me.Radio_P85_01_Si_01_Si.Tag = "1"
        Me.Radio_P85_01_Si_01_Si.Text = "Si"
        '
        'Radio_P85_01_Si_01_No
        '
        Me.Radio_P85_01_Si_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P85_01_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P85_01_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P85_01_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P85_01_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P85_01_Si_01_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P85_01_Si_01_No.Name = "Radio_P85_01_Si_01_No"
        Me.Radio_P85_01_Si_01_No.sAdvertencia = "Control_advertencia_P85_01"
        Me.Radio_P85_01_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P85_01_Si_01_No.TabIndex = 1
        Me.Radio_P85_01_Si_01_No.Tag = "2"
        Me.Radio_P85_01_Si_01_No.Text = "No"
        '
        'Control_advertencia_P85_01
        '
        Me.Control_advertencia_P85_01.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P85_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P85_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P85_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P85_01.Location = New System.Drawing.Point(351, 58)
        Me.Control_advertencia_P85_01.mensaxe = "ADVERTENCIA: ""Sólo deben instalarse aparatos de dosificación conformes con la re" & _
            "glamentación vigente. (apartado 5.1.4.1.1  HS4)""."
        Me.Control_advertencia_P85_01.Name = "Control_advertencia_P85_01"
        Me.Control_advertencia_P85_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P85_01.TabIndex = 74
        Me.Control_advertencia_P85_01.Visible = False
        '
        'Groupb445
        '
        Me.Groupb445.BackColor = System.Drawing.Color.White
        Me.Groupb445.BorderColor = System.Drawing.Color.Black
        Me.Groupb445.Controls.Add(Me.Radio_P85_01_Si)
        Me.Groupb445.Controls.Add(Me.Radio_P85_01_No)
        Me.Groupb445.Controls.Add(Me.Label346)
        Me.Groupb445.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb445.Location = New System.Drawing.Point(4, 20)
        Me.Groupb445.Name = "Groupb445"
        Me.Groupb445.Size = New System.Drawing.Size(380, 86)
        Me.Groupb445.TabIndex = 187
        Me.Groupb445.TabStop = False
        Me.Groupb445.Text = Nothing
        '
        'Radio_P85_01_Si
        '
        Me.Radio_P85_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P85_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P85_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P85_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P85_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P85_01_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P85_01_Si.Name = "Radio_P85_01_Si"
        Me.Radio_P85_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P85_01_Si.TabIndex = 0
        Me.Radio_P85_01_Si.Tag = "1"
        Me.Radio_P85_01_Si.Text = "Si"
        '
        'Radio_P85_01_No
        '
        Me.Radio_P85_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P85_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P85_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P85_01_No.Checked = True
        Me.Radio_P85_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P85_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P85_01_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P85_01_No.Name = "Radio_P85_01_No"
        Me.Radio_P85_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P85_01_No.TabIndex = 1
        Me.Radio_P85_01_No.TabStop = True
        Me.Radio_P85_01_No.Tag = "2"
        Me.Radio_P85_01_No.Text = "No"
        '
        'Label346
        '
        Me.Label346.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label346.Location = New System.Drawing.Point(8, 12)
        Me.Label346.Name = "Label346"
        Me.Label346.Size = New System.Drawing.Size(336, 30)
        Me.Label346.TabIndex = 73
        Me.Label346.Text = "¿Se instalarán aparatos de dosificación? (apartado 5.1.4.1.1  HS4)"
        '
        'Form_Codigo_Tecnico_DB_HS_S4
        '
        Me.Controls.Add(Me.Panel_DB_HS4_85)

    End Sub

#End Region

End Class
