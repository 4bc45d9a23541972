Partial Class Form_Codigo_Tecnico_DB_HS_S4
    Inherits formulario_resx.form_resx

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart38()
        '
        'Radio_P72_04_Si
        '
        Me.Radio_P72_04_Si.TabStop = True
        Me.Radio_P72_04_Si.Tag = "1"
        Me.Radio_P72_04_Si.Text = "Si"
        '
        'Radio_P72_04_No
        '
        Me.Radio_P72_04_No.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Me.Radio_P72_04_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P72_04_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P72_04_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P72_04_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P72_04_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P72_04_No.Name = "Radio_P72_04_No"
        Me.Radio_P72_04_No.sAdvertencia = "Control_advertencia_P72_04"
        Me.Radio_P72_04_No.Size = New System.Drawing.Size(324, 19)
        Me.Radio_P72_04_No.TabIndex = 1
        Me.Radio_P72_04_No.Tag = "2"
        Me.Radio_P72_04_No.Text = "No"
        '
        'Label286
        '
        Me.Label286.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label286.Location = New System.Drawing.Point(8, 12)
        Me.Label286.Name = "Label286"
        Me.Label286.Size = New System.Drawing.Size(746, 30)
        Me.Label286.TabIndex = 73
        Me.Label286.Text = "¿Se construirán y conectarán de manera que el agua se renueve por su propio modo " & _
            "de funcionamiento evitando siempre la existencia de agua estancada? (apartado 5.1" & _
            ".3.1.1.6 HS4)"
        '
        'TPanel_P72_03
        '
        Me.TPanel_P72_03.Alto_fijo = 77
        Me.TPanel_P72_03.Ancho_fijo = 791
        Me.TPanel_P72_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P72_03.Controls.Add(Me.Groupb373)
        Me.TPanel_P72_03.DATO10 = Nothing
        Me.TPanel_P72_03.DATO11 = Nothing
        Me.TPanel_P72_03.DATO11a = Nothing
        Me.TPanel_P72_03.DATO12 = Nothing
        Me.TPanel_P72_03.DATO3 = Nothing
        Me.TPanel_P72_03.DATO8 = Nothing
        Me.TPanel_P72_03.DATO9 = Nothing
        Me.TPanel_P72_03.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P72_03.Location = New System.Drawing.Point(5, 110)
        Me.TPanel_P72_03.Name = "TPanel_P72_03"
        Me.TPanel_P72_03.Size = New System.Drawing.Size(791, 77)
        Me.TPanel_P72_03.TabIndex = 187
        '
        'Groupb373
        '
        Me.Groupb373.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb373.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb373.Controls.Add(Me.Control_advertencia_P72_03)
        Me.Groupb373.Controls.Add(Me.Radio_P72_03_Si)
        Me.Groupb373.Controls.Add(Me.Radio_P72_03_No)
        Me.Groupb373.Controls.Add(Me.Label287)
        Me.Groupb373.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb373.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb373.Name = "Groupb373"
        Me.Groupb373.Size = New System.Drawing.Size(793, 86)
        Me.Groupb373.TabIndex = 166
        Me.Groupb373.TabStop = False
        Me.Groupb373.Text = Nothing
        '
        'Control_advertencia_P72_03
        '
        Me.Control_advertencia_P72_03.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Me.Control_advertencia_P72_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P72_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P72_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P72_03.Location = New System.Drawing.Point(764, 58)
        Me.Control_advertencia_P72_03.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones  (apartado 5.1.3.1.1.6 HS4)""."
        Me.Control_advertencia_P72_03.Name = "Control_advertencia_P72_03"
        Me.Control_advertencia_P72_03.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P72_03.TabIndex = 75
        Me.Control_advertencia_P72_03.Visible = False
        '
        'Radio_P72_03_Si
        '
        Me.Radio_P72_03_Si.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Me.Radio_P72_03_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P72_03_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P72_03_Si.Checked = True
        Me.Radio_P72_03_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P72_03_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P72_03_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P72_03_Si.Name = "Radio_P72_03_Si"
        Me.Radio_P72_03_Si.Size = New System.Drawing.Size(324, 19)
        Me.Radio_P72_03_Si.TabIndex = 0
        Me.Radio_P72_03_Si.TabStop = True
        Me.Radio_P72_03_Si.Tag = "1"
        Me.Radio_P72_03_Si.Text = "Si"
        '
        'Radio_P72_03_No
        '
        Me.Radio_P72_03_No.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Me.Radio_P72_03_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P72_03_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P72_03_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P72_03_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P72_03_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P72_03_No.Name = "Radio_P72_03_No"
        Me.Radio_P72_03_No.sAdvertencia = "Control_advertencia_P72_03"
        Me.Radio_P72_03_No.Size = New System.Drawing.Size(324, 19)
        Me.Radio_P72_03_No.TabIndex = 1
        Me.Radio_P72_03_No.Tag = "2"
        Me.Radio_P72_03_No.Text = "No"
        '
        'Label287
        '
        Me.Label287.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label287.Location = New System.Drawing.Point(8, 12)
        Me.Label287.Name = "Label287"
        Me.Label287.Size = New System.Drawing.Size(746, 30)
        Me.Label287.TabIndex = 73
        Me.Label287.Text = "¿Se dispondrá de los mecanismos necesarios que permitan la fácil evacuación del a" & _
            "gua contenida en el depósito, para facilitar su mantenimiento y limpieza? (apartad" & _
            "o 5.1.3.1.1.6 HS4)"
        '
        'TPanel_P72_02
        '
        Me.TPanel_P72_02.Alto_fijo = 77
        Me.TPanel_P72_02.Ancho_fijo = 791
        Me.TPanel_P72_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P72_02.Controls.Add(Me.Groupb374)
        Me.TPanel_P72_02.DATO10 = Nothing
        Me.TPanel_P72_02.DATO11 = Nothing
        Me.TPanel_P72_02.DATO11a = Nothing
        Me.TPanel_P72_02.DATO12 = Nothing
        Me.TPanel_P72_02.DATO3 = Nothing
        Me.TPanel_P72_02.DATO8 = Nothing
        Me.TPanel_P72_02.DATO9 = Nothing
        Me.TPanel_P72_02.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P72_02.Location = New System.Drawing.Point(5, 28)
        Me.TPanel_P72_02.Name = "TPanel_P72_02"
        Me.TPanel_P72_02.Size = New System.Drawing.Size(791, 77)
        Me.TPanel_P72_02.TabIndex = 186
        '
        'Groupb374
        '
        Me.Groupb374.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb374.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb374.Controls.Add(Me.Control_advertencia_P72_02)
        Me.Groupb374.Controls.Add(Me.Radio_P72_02_Si)
        Me.Groupb374.Controls.Add(Me.Radio_P72_02_No)
        Me.Groupb374.Controls.Add(Me.Label288)
        Me.Groupb374.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb374.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb374.Name = "Groupb374"
        Me.Groupb374.Size = New System.Drawing.Size(793, 86)
        Me.Groupb374.TabIndex = 166
        Me.Groupb374.TabStop = False
        Me.Groupb374.Text = Nothing
        '
        'Control_advertencia_P72_02
        '
        Me.Control_advertencia_P72_02.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Me.Control_advertencia_P72_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P72_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P72_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P72_02.Location = New System.Drawing.Point(764, 58)
        Me.Control_advertencia_P72_02.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones  (apartado 5.1.3.1.1.5 HS4)""."
        Me.Control_advertencia_P72_02.Name = "Control_advertencia_P72_02"
        Me.Control_advertencia_P72_02.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P72_02.TabIndex = 75
        Me.Control_advertencia_P72_02.Visible = False
        '
        'Radio_P72_02_Si
        '
        Me.Radio_P72_02_Si.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Me.Radio_P72_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P72_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P72_02_Si.Checked = True
        Me.Radio_P72_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P72_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P72_02_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P72_02_Si.Name = "Radio_P72_02_Si"
        Me.Radio_P72_02_Si.Size = New System.Drawing.Size(324, 19)
        Me.Radio_P72_02_Si.TabIndex = 0
        Me.Radio_P72_02_Si.TabStop = True
        Me.Radio_P72_02_Si.Tag = "1"
        Me.Radio_P72_02_Si.Text = "Si"
        '
        'Radio_P72_02_No
        '
        Me.Radio_P72_02_No.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Me.Radio_P72_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P72_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P72_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P72_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P72_02_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P72_02_No.Name = "Radio_P72_02_No"
        Me.Radio_P72_02_No.sAdvertencia = "Control_advertencia_P72_02"
        Me.Radio_P72_02_No.Size = New System.Drawing.Size(324, 19)
        Me.Radio_P72_02_No.TabIndex = 1
        Me.Radio_P72_02_No.Tag = "2"
        Me.Radio_P72_02_No.Text = "No"
        '
        'Label288
        '
        Me.Label288.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label288.Location = New System.Drawing.Point(8, 12)
        Me.Label288.Name = "Label288"
        Me.Label288.Size = New System.Drawing.Size(746, 30)
        Me.Label288.TabIndex = 73
        Me.Label288.Text = "¿La centralita de maniobra y control del equipo dispondrá de un hidronivel de pro" & _
            "tección para impedir el funcionamiento de las bombas con bajo nivel de agua? (apa" & _
            "rtado 5.1.3.1.1.5 HS4)"
        '
        'Panel_DB_HS4_73
        '
        Me.Panel_DB_HS4_73.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS4_73.Controls.Add(Me.Label276)
        Me.Panel_DB_HS4_73.Controls.Add(Me.Groupb364)
        Me.Panel_DB_HS4_73.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS4_73.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS4_73.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS4_73.Name = "Panel_DB_HS4_73"
        Me.Panel_DB_HS4_73.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS4_73.TabIndex = 577
        '
        'Label276
        '
        Me.Label276.BackColor = System.Drawing.Color.White
        Me.Label276.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label276.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label276.ForeColor = System.Drawing.Color.Black
        Me.Label276.Location = New System.Drawing.Point(5, 8)
        Me.Label276.Name = "Label276"
        Me.Label276.Size = New System.Drawing.Size(807, 40)
        Me.Label276.TabIndex = 128
        Me.Label276.Text = "Construcción (artículo 5). Sección HS 4 Suministro de agua"
        Me.Label276.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb364
        '
        Me.Groupb364.BackColor = System.Drawing.Color.White
        Me.Groupb364.BorderColor = System.Drawing.Color.Black
        Me.Groupb364.Controls.Add(Me.Groupb375)
        Me.Groupb364.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb364.Location = New System.Drawing.Point(4, 60)
        Me.Groupb364.Name = "Groupb364"
        Me.Groupb364.Size = New System.Drawing.Size(809, 456)
        Me.Groupb364.TabIndex = 139
        Me.Groupb364.TabStop = False
        Me.Groupb364.Text = "Ejecución (artículo 5.1)"
        '
        'Groupb375
        '
        Me.Groupb375.BackColor = System.Drawing.Color.White
        Me.Groupb375.BorderColor = System.Drawing.Color.Black
        Me.Groupb375.Controls.Add(Me.Groupb376)
        Me.Groupb375.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb375.Location = New System.Drawing.Point(4, 22)
        Me.Groupb375.Name = "Groupb375"
        Me.Groupb375.Size = New System.Drawing.Size(801, 430)
        Me.Groupb375.TabIndex = 167
        Me.Groupb375.TabStop = False
        Me.Groupb375.Text = "Ejecución de los sistemas de control de la presión (artículo 5.1.3) (5.1.3.1 Mont" & _
            "aje del grupo de sobreelevación)"
        '
        'Groupb376
        '
        Me.Groupb376.BackColor = System.Drawing.Color.White
        Me.Groupb376.BorderColor = System.Drawing.Color.Black
        Me.Groupb376.Controls.Add(Me.Radio_P73_01_Si)
        Me.Groupb376.Controls.Add(Me.Radio_P73_01_No)
        Me.Groupb376.Controls.Add(Me.Label289)
        Me.Groupb376.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb376.Location = New System.Drawing.Point(4, 20)
        Me.Groupb376.Name = "Groupb376"
        Me.Groupb376.Size = New System.Drawing.Size(793, 72)
        Me.Groupb376.TabIndex = 187
        Me.Groupb376.TabStop = False
        Me.Groupb376.Text = Nothing
        '
        'Radio_P73_01_Si
        '
        Me.Radio_P73_01_Si.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Me.Radio_P73_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P73_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P73_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P73_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P73_01_Si.Location = New System.Drawing.Point(16, 32)
        Me.Radio_P73_01_Si.Name = "Radio_P73_01_Si"
        Me.Radio_P73_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P73_01_Si.TabIndex = 0
        Me.Radio_P73_01_Si.Tag = "1"
        Me.Radio_P73_01_Si.Text = "Si"
        '
        'Radio_P73_01_No
        '
        Me.Radio_P73_01_No.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Me.Radio_P73_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P73_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P73_01_No.Checked = True
        Me.Radio_P73_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P73_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P73_01_No.Location = New System.Drawing.Point(16, 48)
        Me.Radio_P73_01_No.Name = "Radio_P73_01_No"
        Me.Radio_P73_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P73_01_No.TabIndex = 1
        Me.Radio_P73_01_No.TabStop = True
        Me.Radio_P73_01_No.Tag = "2"
        Me.Radio_P73_01_No.Text = "No"
        '
        'Label289
        '
        Me.Label289.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label289.Location = New System.Drawing.Point(8, 12)
        Me.Label289.Name = "Label289"
        Me.Label289.Size = New System.Drawing.Size(736, 16)
        Me.Label289.TabIndex = 73
        Me.Label289.Text = "¿Existen bombas? (apartado 5.1.3.1.2 HS4)"
        '
        'Panel_DB_HS4_74
        '
        Me.Panel_DB_HS4_74.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS4_74.Controls.Add(Me.Label290)
        Me.Panel_DB_HS4_74.Controls.Add(Me.Groupb377)
        Me.Panel_DB_HS4_74.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS4_74.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS4_74.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS4_74.Name = "Panel_DB_HS4_74"
        Me.Panel_DB_HS4_74.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS4_74.TabIndex = 578
        '
        'Label290
        '
        Me.Label290.BackColor = System.Drawing.Color.White
        Me.Label290.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label290.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label290.ForeColor = System.Drawing.Color.Black
        Me.Label290.Location = New System.Drawing.Point(5, 8)
        Me.Label290.Name = "Label290"
        Me.Label290.Size = New System.Drawing.Size(807, 40)
        Me.Label290.TabIndex = 128
        Me.Label290.Text = "Construcción (artículo 5). Sección HS 4 Suministro de agua"
        Me.Label290.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb377
        '
        Me.Groupb377.BackColor = System.Drawing.Color.White
        Me.Groupb377.BorderColor = System.Drawing.Color.Black
        Me.Groupb377.Controls.Add(Me.Groupb378)
        Me.Groupb377.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb377.Location = New System.Drawing.Point(4, 60)
        Me.Groupb377.Name = "Groupb377"
        Me.Groupb377.Size = New System.Drawing.Size(809, 456)
        Me.Groupb377.TabIndex = 139
        Me.Groupb377.TabStop = False
        Me.Groupb377.Text = "Ejecución (artículo 5.1)"
        '
        'Groupb378
        '
        Me.Groupb378.BackColor = System.Drawing.Color.White
        Me.Groupb378.BorderColor = System.Drawing.Color.Black
        Me.Groupb378.Controls.Add(Me.TPanel_P74_04)
        Me.Groupb378.Controls.Add(Me.TPanel_P74_03)
        Me.Groupb378.Controls.Add(Me.TPanel_P74_02)
        Me.Groupb378.Controls.Add(Me.TPanel_P74_01)
        Me.Groupb378.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb378.Location = New System.Drawing.Point(4, 22)
        Me.Groupb378.Name = "Groupb378"
        Me.Groupb378.Size = New System.Drawing.Size(801, 430)
        Me.Groupb378.TabIndex = 167
        Me.Groupb378.TabStop = False
        Me.Groupb378.Text = "Ejecución de los sistemas de control de la presión (artículo 5.1.3) (5.1.3.1 Mont" & _
            "aje del grupo de sobreelevación)"
        '
        'TPanel_P74_04
        '
        Me.TPanel_P74_04.Alto_fijo = 77
        Me.TPanel_P74_04.Ancho_fijo = 791
        Me.TPanel_P74_04.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P74_04.Controls.Add(Me.Groupb379)
        Me.TPanel_P74_04.DATO10 = Nothing
        Me.TPanel_P74_04.DATO11 = Nothing
        Me.TPanel_P74_04.DATO11a = Nothing
        Me.TPanel_P74_04.DATO12 = Nothing
        Me.TPanel_P74_04.DATO3 = Nothing
        Me.TPanel_P74_04.DATO8 = Nothing
        Me.TPanel_P74_04.DATO9 = Nothing
        Me.TPanel_P74_04.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P74_04.Location = New System.Drawing.Point(5, 274)
        Me.TPanel_P74_04.Name = "TPanel_P74_04"
        Me.TPanel_P74_04.Size = New System.Drawing.Size(791, 77)
        Me.TPanel_P74_04.TabIndex = 188
        '
        'Groupb379
        '
        Me.Groupb379.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb379.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb379.Controls.Add(Me.Control_advertencia_P74_04)
        Me.Groupb379.Controls.Add(Me.Radio_P74_04_Si)
        Me.Groupb379.Controls.Add(Me.Radio_P74_04_No)
        Me.Groupb379.Controls.Add(Me.Label291)
        Me.Groupb379.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb379.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb379.Name = "Groupb379"
        Me.Groupb379.Size = New System.Drawing.Size(793, 86)
        Me.Groupb379.TabIndex = 166
        Me.Groupb379.TabStop = False
        Me.Groupb379.Text = Nothing
        '
        'Control_advertencia_P74_04
        '
        Me.Control_advertencia_P74_04.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Me.Control_advertencia_P74_04.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P74_04.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P74_04.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P74_04.Location = New System.Drawing.Point(764, 58)
        Me.Control_advertencia_P74_04.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones  (apartado 5.1.3.1.2.3 HS4)""."
        Me.Control_advertencia_P74_04.Name = "Control_advertencia_P74_04"
        Me.Control_advertencia_P74_04.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P74_04.TabIndex = 75
        Me.Control_advertencia_P74_04.Visible = False
        '
        'Radio_P74_04_Si
        '
        Me.Radio_P74_04_Si.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Me.Radio_P74_04_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P74_04_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P74_04_Si.Checked = True
        Me.Radio_P74_04_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P74_04_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P74_04_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P74_04_Si.Name = "Radio_P74_04_Si"
        Me.Radio_P74_04_Si.Size = New System.Drawing.Size(324, 19)
        Me.Radio_P74_04_Si.TabIndex = 0
        Me.Radio_P74_04_Si.TabStop = True
        Me.Radio_P74_04_Si.Tag = "1"
        Me.Radio_P74_04_Si.Text = "Si"
        '
        'Radio_P74_04_No
        '
        Me.Radio_P74_04_No.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Me.Radio_P74_04_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P74_04_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P74_04_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P74_04_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P74_04_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P74_04_No.Name = "Radio_P74_04_No"
        Me.Radio_P74_04_No.sAdvertencia = "Control_advertencia_P74_04"
        Me.Radio_P74_04_No.Size = New System.Drawing.Size(324, 19)
        Me.Radio_P74_04_No.TabIndex = 1
        Me.Radio_P74_04_No.Tag = "2"
        Me.Radio_P74_04_No.Text = "No"
        '
        'Label291
        '
        Me.Label291.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label291.Location = New System.Drawing.Point(8, 12)
        Me.Label291.Name = "Label291"
        Me.Label291.Size = New System.Drawing.Size(746, 30)
        Me.Label291.TabIndex = 73
        Me.Label291.Text = "¿Se dispondrán llaves de cierre, antes y después de cada bomba, de manera que se " & _
            "puedan desmontar sin interrupción del abastecimiento de agua? (apartado 5.1.3.1." & _
            "2.3 HS4)"
        '
        'TPanel_P74_03
        '
        Me.TPanel_P74_03.Alto_fijo = 77
        Me.TPanel_P74_03.Ancho_fijo = 791
        Me.TPanel_P74_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P74_03.Controls.Add(Me.Groupb380)
        Me.TPanel_P74_03.DATO10 = Nothing
        Me.TPanel_P74_03.DATO11 = Nothing
        Me.TPanel_P74_03.DATO11a = Nothing
        Me.TPanel_P74_03.DATO12 = Nothing
        Me.TPanel_P74_03.DATO3 = Nothing
        Me.TPanel_P74_03.DATO8 = Nothing
        Me.TPanel_P74_03.DATO9 = Nothing
        Me.TPanel_P74_03.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P74_03.Location = New System.Drawing.Point(5, 192)
        Me.TPanel_P74_03.Name = "TPanel_P74_03"
        Me.TPanel_P74_03.Size = New System.Drawing.Size(791, 77)
        Me.TPanel_P74_03.TabIndex = 187
        '
        'Groupb380
        '
        Me.Groupb380.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb380.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb380.Controls.Add(Me.Control_advertencia_P74_03)
        Me.Groupb380.Controls.Add(Me.Radio_P74_03_Si)
        Me.Groupb380.Controls.Add(Me.Radio_P74_03_No)
        Me.Groupb380.Controls.Add(Me.Label292)
        Me.Groupb380.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb380.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb380.Name = "Groupb380"
        Me.Groupb380.Size = New System.Drawing.Size(793, 86)
        Me.Groupb380.TabIndex = 166
        Me.Groupb380.TabStop = False
        Me.Groupb380.Text = Nothing
        '
        'Control_advertencia_P74_03
        '
        Me.Control_advertencia_P74_03.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Me.Control_advertencia_P74_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P74_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P74_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P74_03.Location = New System.Drawing.Point(764, 58)
        Me.Control_advertencia_P74_03.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones  (apartado 5.1.3.1.2.2 HS4)""."
        Me.Control_advertencia_P74_03.Name = "Control_advertencia_P74_03"
        Me.Control_advertencia_P74_03.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P74_03.TabIndex = 75
        Me.Control_advertencia_P74_03.Visible = False
        '
        'Radio_P74_03_Si
        '
        Me.Radio_P74_03_Si.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Me.Radio_P74_03_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P74_03_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P74_03_Si.Checked = True
        Me.Radio_P74_03_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P74_03_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P74_03_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P74_03_Si.Name = "Radio_P74_03_Si"
        Me.Radio_P74_03_Si.Size = New System.Drawing.Size(324, 19)
        Me.Radio_P74_03_Si.TabIndex = 0
        Me.Radio_P74_03_Si.TabStop = True
        Me.Radio_P74_03_Si.Tag = "1"
        Me.Radio_P74_03_Si.Text = "Si"
        '
        'Radio_P74_03_No
        '
        Me.Radio_P74_03_No.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Me.Radio_P74_03_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P74_03_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P74_03_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P74_03_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P74_03_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P74_03_No.Name = "Radio_P74_03_No"
        Me.Radio_P74_03_No.sAdvertencia = "Control_advertencia_P74_03"
        Me.Radio_P74_03_No.Size = New System.Drawing.Size(324, 19)
        Me.Radio_P74_03_No.TabIndex = 1
        Me.Radio_P74_03_No.Tag = "2"
        Me.Radio_P74_03_No.Text = "No"
        '
        'Label292
        '
        Me.Label292.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label292.Location = New System.Drawing.Point(8, 12)
        Me.Label292.Name = "Label292"
        Me.Label292.Size = New System.Drawing.Size(746, 30)
        Me.Label292.TabIndex = 73
        Me.Label292.Text = "¿La salida de cada bomba se instalará un manguito elástico, con el fin de impedir" & _
            " la transmisión de vibraciones a la red de tuberías? (apartado 5.1.3.1.2.2 HS4)"
        '
        'TPanel_P74_02
        '
        Me.TPanel_P74_02.Alto_fijo = 77
        Me.TPanel_P74_02.Ancho_fijo = 791
        Me.TPanel_P74_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P74_02.Controls.Add(Me.Groupb381)
        Me.TPanel_P74_02.DATO10 = Nothing
        Me.TPanel_P74_02.DATO11 = Nothing
        Me.TPanel_P74_02.DATO11a = Nothing
        Me.TPanel_P74_02.DATO12 = Nothing
        Me.TPanel_P74_02.DATO3 = Nothing
        Me.TPanel_P74_02.DATO8 = Nothing
        Me.TPanel_P74_02.DATO9 = Nothing
        Me.TPanel_P74_02.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P74_02.Location = New System.Drawing.Point(5, 110)
        Me.TPanel_P74_02.Name = "TPanel_P74_02"
        Me.TPanel_P74_02.Size = New System.Drawing.Size(791, 77)
        Me.TPanel_P74_02.TabIndex = 186
        '
        'Groupb381
        '
        Me.Groupb381.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb381.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb381.Controls.Add(Me.Control_advertencia_P74_02)
        Me.Groupb381.Controls.Add(Me.Radio_P74_02_Si)
        Me.Groupb381.Controls.Add(Me.Radio_P74_02_No)
        Me.Groupb381.Controls.Add(Me.Label293)
        Me.Groupb381.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb381.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb381.Name = "Groupb381"
        Me.Groupb381.Size = New System.Drawing.Size(793, 86)
        Me.Groupb381.TabIndex = 166
        Me.Groupb381.TabStop = False
        Me.Groupb381.Text = Nothing
        '
        'Control_advertencia_P74_02
        '
        Me.Control_advertencia_P74_02.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Me.Control_advertencia_P74_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P74_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P74_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P74_02.Location = New System.Drawing.Point(764, 58)
        Me.Control_advertencia_P74_02.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones  (apartado 5.1.3.1.2.1 HS4)""."
        Me.Control_advertencia_P74_02.Name = "Control_advertencia_P74_02"
        Me.Control_advertencia_P74_02.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P74_02.TabIndex = 75
        Me.Control_advertencia_P74_02.Visible = False
        '
        'Radio_P74_02_Si
        '
        Me.Radio_P74_02_Si.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Me.Radio_P74_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P74_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P74_02_Si.Checked = True
        Me.Radio_P74_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P74_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P74_02_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P74_02_Si.Name = "Radio_P74_02_Si"
        Me.Radio_P74_02_Si.Size = New System.Drawing.Size(324, 19)
        Me.Radio_P74_02_Si.TabIndex = 0
        Me.Radio_P74_02_Si.TabStop = True
        Me.Radio_P74_02_Si.Tag = "1"
        Me.Radio_P74_02_Si.Text = "Si"
        '
        'Radio_P74_02_No
        '
        Me.Radio_P74_02_No.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Me.Radio_P74_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P74_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P74_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P74_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P74_02_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P74_02_No.Name = "Radio_P74_02_No"
        Me.Radio_P74_02_No.sAdvertencia = "Control_advertencia_P74_02"
        Me.Radio_P74_02_No.Size = New System.Drawing.Size(324, 19)
        Me.Radio_P74_02_No.TabIndex = 1
        Me.Radio_P74_02_No.Tag = "2"
        Me.Radio_P74_02_No.Text = "No"
        '
        'Label293
        '
        Me.Label293.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label293.Location = New System.Drawing.Point(8, 12)
        Me.Label293.Name = "Label293"
        Me.Label293.Size = New System.Drawing.Size(746, 30)
        Me.Label293.TabIndex = 73
        Me.Label293.Text = "¿Entre la bomba y la bancada irán, además interpuestos elementos antivibratorios " & _
            "adecuados al equipo a instalar, sirviendo estos de anclaje del mismo a la citada " & _
            "bancada? (apartado 5.1.3.1.2.1 HS4)"
        '
        'TPanel_P74_01
        '
        Me.TPanel_P74_01.Alto_fijo = 77
        Me.TPanel_P74_01.Ancho_fijo = 791
        Me.TPanel_P74_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P74_01.Controls.Add(Me.Groupb382)
        Me.TPanel_P74_01.DATO10 = Nothing
        Me.TPanel_P74_01.DATO11 = Nothing
        Me.TPanel_P74_01.DATO11a = Nothing
        Me.TPanel_P74_01.DATO12 = Nothing
        Me.TPanel_P74_01.DATO3 = Nothing
        Me.TPanel_P74_01.DATO8 = Nothing
        Me.TPanel_P74_01.DATO9 = Nothing
        Me.TPanel_P74_01.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P74_01.Location = New System.Drawing.Point(5, 28)
        Me.TPanel_P74_01.Name = "TPanel_P74_01"
        Me.TPanel_P74_01.Size = New System.Drawing.Size(791, 77)
        Me.TPanel_P74_01.TabIndex = 179
        '
        'Groupb382
        '
        Me.Groupb382.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb382.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb382.Controls.Add(Me.Radio_P74_01_Si)
        Me.Groupb382.Controls.Add(Me.Radio_P74_01_No)
        Me.Groupb382.Controls.Add(Me.Control_advertencia_P74_01)
        Me.Groupb382.Controls.Add(Me.Label298)
        Me.Groupb382.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb382.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb382.Name = "Groupb382"
        Me.Groupb382.Size = New System.Drawing.Size(793, 86)
        Me.Groupb382.TabIndex = 166
        Me.Groupb382.TabStop = False
        Me.Groupb382.Text = Nothing
        '
        'Radio_P74_01_Si
        '
        Me.Radio_P74_01_Si.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Me.Radio_P74_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P74_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P74_01_Si.Checked = True
        Me.Radio_P74_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P74_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P74_01_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P74_01_Si.Name = "Radio_P74_01_Si"
        Me.Radio_P74_01_Si.Size = New System.Drawing.Size(324, 19)
        Me.Radio_P74_01_Si.TabIndex = 0
        Me.Radio_P74_01_Si.TabStop = True
        Me.Radio_P74_01_Si.Tag = "1"
        Me.Radio_P74_01_Si.Text = "Si"
        '
        'Radio_P74_01_No
        '
        Me.Radio_P74_01_No.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Me.Radio_P74_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P74_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P74_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P74_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P74_01_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P74_01_No.Name = "Radio_P74_01_No"
        Me.Radio_P74_01_No.sAdvertencia = "Control_advertencia_P74_01"
        Me.Radio_P74_01_No.Size = New System.Drawing.Size(324, 19)
        Me.Radio_P74_01_No.TabIndex = 1
        Me.Radio_P74_01_No.Tag = "2"
        Me.Radio_P74_01_No.Text = "No"
        '
        'Control_advertencia_P74_01
        '
        Me.Control_advertencia_P74_01.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Me.Control_advertencia_P74_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P74_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P74_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P74_01.Location = New System.Drawing.Point(764, 58)
        Me.Control_advertencia_P74_01.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones  (apartado 5.1.3.1.2.1 HS4)""."
        Me.Control_advertencia_P74_01.Name = "Control_advertencia_P74_01"
        Me.Control_advertencia_P74_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P74_01.TabIndex = 75
        Me.Control_advertencia_P74_01.Visible = False
        '
        'Label298
        '
        Me.Label298.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub
End Class
