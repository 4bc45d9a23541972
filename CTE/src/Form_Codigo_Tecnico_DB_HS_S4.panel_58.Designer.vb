Partial Public Class Form_Codigo_Tecnico_DB_HS_S4
    Inherits formulario_resx.form_resx

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart30()
        Me.Radio_P57_04_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P57_04_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P57_04_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P57_04_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P57_04_Si.Location = New System.Drawing.Point(16, 31)
        Me.Radio_P57_04_Si.Name = "Radio_P57_04_Si"
        Me.Radio_P57_04_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P57_04_Si.TabIndex = 0
        Me.Radio_P57_04_Si.Tag = "1"
        Me.Radio_P57_04_Si.Text = "Si"
        '
        'Radio_P57_04_No
        '
        Me.Radio_P57_04_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P57_04_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P57_04_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P57_04_No.Checked = True
        Me.Radio_P57_04_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P57_04_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P57_04_No.Location = New System.Drawing.Point(16, 47)
        Me.Radio_P57_04_No.Name = "Radio_P57_04_No"
        Me.Radio_P57_04_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P57_04_No.TabIndex = 1
        Me.Radio_P57_04_No.TabStop = True
        Me.Radio_P57_04_No.Tag = "2"
        Me.Radio_P57_04_No.Text = "No"
        '
        'TPanel_P57_03
        '
        Me.TPanel_P57_03.Alto_fijo = 107
        Me.TPanel_P57_03.Ancho_fijo = 378
        Me.TPanel_P57_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P57_03.Controls.Add(Me.Groupb282)
        Me.TPanel_P57_03.DATO10 = Nothing
        Me.TPanel_P57_03.DATO11 = Nothing
        Me.TPanel_P57_03.DATO11a = Nothing
        Me.TPanel_P57_03.DATO12 = CType(Nothing, controles.control_combo_flat)
        Me.TPanel_P57_03.DATO3 = Nothing
        Me.TPanel_P57_03.DATO8 = CType(Nothing, controles.control_combo_flat)
        Me.TPanel_P57_03.DATO9 = Nothing
        Me.TPanel_P57_03.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P57_03.Location = New System.Drawing.Point(5, 260)
        Me.TPanel_P57_03.Name = "TPanel_P57_03"
        Me.TPanel_P57_03.Size = New System.Drawing.Size(378, 107)
        Me.TPanel_P57_03.TabIndex = 186
        '
        'Groupb282
        '
        Me.Groupb282.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb282.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb282.Controls.Add(Me.Label199)
        Me.Groupb282.Controls.Add(Me.Radio_P57_03_Si)
        Me.Groupb282.Controls.Add(Me.Radio_P57_03_No)
        Me.Groupb282.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb282.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb282.Name = "Groupb282"
        Me.Groupb282.Size = New System.Drawing.Size(380, 116)
        Me.Groupb282.TabIndex = 166
        Me.Groupb282.TabStop = False
        Me.Groupb282.Text = Nothing
        '
        'Label199
        '
        Me.Label199.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label199.Location = New System.Drawing.Point(8, 12)
        Me.Label199.Name = "Label199"
        Me.Label199.Size = New System.Drawing.Size(342, 60)
        Me.Label199.TabIndex = 73
        Me.Label199.Text = "¿Existen tubos de fundición enterrados o empotrados?"
        '
        'Radio_P57_03_Si
        '
        Me.Radio_P57_03_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P57_03_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P57_03_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P57_03_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P57_03_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P57_03_Si.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P57_03_Si.Name = "Radio_P57_03_Si"
        Me.Radio_P57_03_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P57_03_Si.sPanel = "TPanel_P57_03_01"
        Me.Radio_P57_03_Si.TabIndex = 0
        Me.Radio_P57_03_Si.Tag = "1"
        Me.Radio_P57_03_Si.Text = "Si"
        '
        'Radio_P57_03_No
        '
        Me.Radio_P57_03_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P57_03_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P57_03_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P57_03_No.Checked = True
        Me.Radio_P57_03_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P57_03_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P57_03_No.Location = New System.Drawing.Point(16, 92)
        Me.Radio_P57_03_No.Name = "Radio_P57_03_No"
        Me.Radio_P57_03_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P57_03_No.TabIndex = 1
        Me.Radio_P57_03_No.TabStop = True
        Me.Radio_P57_03_No.Tag = "2"
        Me.Radio_P57_03_No.Text = "No"
        '
        'TPanel_P57_03_01
        '
        Me.TPanel_P57_03_01.Alto_fijo = 107
        Me.TPanel_P57_03_01.Ancho_fijo = 378
        Me.TPanel_P57_03_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P57_03_01.Controls.Add(Me.Groupb283)
        Me.TPanel_P57_03_01.DATO10 = Nothing
        Me.TPanel_P57_03_01.DATO11 = Nothing
        Me.TPanel_P57_03_01.DATO11a = Nothing
        Me.TPanel_P57_03_01.DATO12 = CType(Nothing, controles.control_combo_flat)
        Me.TPanel_P57_03_01.DATO3 = Nothing
        Me.TPanel_P57_03_01.DATO8 = CType(Nothing, controles.control_combo_flat)
        Me.TPanel_P57_03_01.DATO9 = Nothing
        Me.TPanel_P57_03_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P57_03_01.Location = New System.Drawing.Point(418, 260)
        Me.TPanel_P57_03_01.Name = "TPanel_P57_03_01"
        Me.TPanel_P57_03_01.Size = New System.Drawing.Size(378, 107)
        Me.TPanel_P57_03_01.TabIndex = 182
        Me.TPanel_P57_03_01.Visible = False
        '
        'Groupb283
        '
        Me.Groupb283.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb283.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb283.Controls.Add(Me.Label200)
        Me.Groupb283.Controls.Add(Me.Radio_P57_03_Si_01_Si)
        Me.Groupb283.Controls.Add(Me.Radio_P57_03_Si_01_No)
        Me.Groupb283.Controls.Add(Me.Control_advertencia_P57_03)
        Me.Groupb283.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb283.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb283.Name = "Groupb283"
        Me.Groupb283.Size = New System.Drawing.Size(380, 116)
        Me.Groupb283.TabIndex = 166
        Me.Groupb283.TabStop = False
        Me.Groupb283.Text = Nothing
        '
        'Label200
        '
        Me.Label200.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label200.Location = New System.Drawing.Point(8, 12)
        Me.Label200.Name = "Label200"
        Me.Label200.Size = New System.Drawing.Size(342, 60)
        Me.Label200.TabIndex = 73
        Me.Label200.Text = "¿Se protegerá la corrosión con revestimiento de película continua de polietileno" & _
            ", de resina epoxídica, con betún, con láminas de poliuretano o con zincado con r" & _
            "ecubrimiento de cobertura?  (apartado 5.1.1.3.1.2.c)"
        '
        'Radio_P57_03_Si_01_Si
        '
        Me.Radio_P57_03_Si_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P57_03_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P57_03_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P57_03_Si_01_Si.Checked = True
        Me.Radio_P57_03_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P57_03_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P57_03_Si_01_Si.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P57_03_Si_01_Si.Name = "Radio_P57_03_Si_01_Si"
        Me.Radio_P57_03_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P57_03_Si_01_Si.TabIndex = 0
        Me.Radio_P57_03_Si_01_Si.TabStop = True
        Me.Radio_P57_03_Si_01_Si.Tag = "1"
        Me.Radio_P57_03_Si_01_Si.Text = "Si"
        '
        'Radio_P57_03_Si_01_No
        '
        Me.Radio_P57_03_Si_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P57_03_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P57_03_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P57_03_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P57_03_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P57_03_Si_01_No.Location = New System.Drawing.Point(16, 92)
        Me.Radio_P57_03_Si_01_No.Name = "Radio_P57_03_Si_01_No"
        Me.Radio_P57_03_Si_01_No.sAdvertencia = "Control_advertencia_P57_03"
        Me.Radio_P57_03_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P57_03_Si_01_No.TabIndex = 1
        Me.Radio_P57_03_Si_01_No.Tag = "2"
        Me.Radio_P57_03_Si_01_No.Text = "No"
        '
        'Control_advertencia_P57_03
        '
        Me.Control_advertencia_P57_03.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P57_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P57_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P57_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P57_03.Location = New System.Drawing.Point(351, 88)
        Me.Control_advertencia_P57_03.mensaxe = "ADVERTENCIA: ""Debe protegerse con el revestimiento indicado. (apartado 5.1.1.3.1." & _
            "2.c HS4)""."
        Me.Control_advertencia_P57_03.Name = "Control_advertencia_P57_03"
        Me.Control_advertencia_P57_03.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P57_03.TabIndex = 74
        Me.Control_advertencia_P57_03.Visible = False
        '
        'TPanel_P57_02
        '
        Me.TPanel_P57_02.Alto_fijo = 77
        Me.TPanel_P57_02.Ancho_fijo = 378
        Me.TPanel_P57_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P57_02.Controls.Add(Me.Groupb284)
        Me.TPanel_P57_02.DATO10 = Nothing
        Me.TPanel_P57_02.DATO11 = Nothing
        Me.TPanel_P57_02.DATO11a = Nothing
        Me.TPanel_P57_02.DATO12 = CType(Nothing, controles.control_combo_flat)
        Me.TPanel_P57_02.DATO3 = Nothing
        Me.TPanel_P57_02.DATO8 = CType(Nothing, controles.control_combo_flat)
        Me.TPanel_P57_02.DATO9 = Nothing
        Me.TPanel_P57_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P57_02.Location = New System.Drawing.Point(5, 178)
        Me.TPanel_P57_02.Name = "TPanel_P57_02"
        Me.TPanel_P57_02.Size = New System.Drawing.Size(378, 77)
        Me.TPanel_P57_02.TabIndex = 188
        '
        'Groupb284
        '
        Me.Groupb284.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb284.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb284.Controls.Add(Me.Label201)
        Me.Groupb284.Controls.Add(Me.Radio_P57_02_Si)
        Me.Groupb284.Controls.Add(Me.Radio_P57_02_No)
        Me.Groupb284.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb284.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb284.Name = "Groupb284"
        Me.Groupb284.Size = New System.Drawing.Size(380, 86)
        Me.Groupb284.TabIndex = 166
        Me.Groupb284.TabStop = False
        Me.Groupb284.Text = Nothing
        '
        'Label201
        '
        Me.Label201.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label201.Location = New System.Drawing.Point(8, 12)
        Me.Label201.Name = "Label201"
        Me.Label201.Size = New System.Drawing.Size(342, 30)
        Me.Label201.TabIndex = 73
        Me.Label201.Text = "¿Existen tubos de cobre enterrados o empotrados?"
        '
        'Radio_P57_02_Si
        '
        Me.Radio_P57_02_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P57_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P57_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P57_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P57_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P57_02_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P57_02_Si.Name = "Radio_P57_02_Si"
        Me.Radio_P57_02_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P57_02_Si.sPanel = "TPanel_P57_02_01"
        Me.Radio_P57_02_Si.TabIndex = 0
        Me.Radio_P57_02_Si.Tag = "1"
        Me.Radio_P57_02_Si.Text = "Si"
        '
        'Radio_P57_02_No
        '
        Me.Radio_P57_02_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P57_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P57_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P57_02_No.Checked = True
        Me.Radio_P57_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P57_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P57_02_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P57_02_No.Name = "Radio_P57_02_No"
        Me.Radio_P57_02_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P57_02_No.TabIndex = 1
        Me.Radio_P57_02_No.TabStop = True
        Me.Radio_P57_02_No.Tag = "2"
        Me.Radio_P57_02_No.Text = "No"
        '
        'TPanel_P57_01
        '
        Me.TPanel_P57_01.Alto_fijo = 77
        Me.TPanel_P57_01.Ancho_fijo = 378
        Me.TPanel_P57_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P57_01.Controls.Add(Me.Groupb285)
        Me.TPanel_P57_01.DATO10 = Nothing
        Me.TPanel_P57_01.DATO11 = Nothing
        Me.TPanel_P57_01.DATO11a = Nothing
        Me.TPanel_P57_01.DATO12 = CType(Nothing, controles.control_combo_flat)
        Me.TPanel_P57_01.DATO3 = Nothing
        Me.TPanel_P57_01.DATO8 = CType(Nothing, controles.control_combo_flat)
        Me.TPanel_P57_01.DATO9 = Nothing
        Me.TPanel_P57_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P57_01.Location = New System.Drawing.Point(5, 96)
        Me.TPanel_P57_01.Name = "TPanel_P57_01"
        Me.TPanel_P57_01.Size = New System.Drawing.Size(378, 77)
        Me.TPanel_P57_01.TabIndex = 187
        '
        'Groupb285
        '
        Me.Groupb285.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb285.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb285.Controls.Add(Me.Label202)
        Me.Groupb285.Controls.Add(Me.Radio_P57_01_Si)
        Me.Groupb285.Controls.Add(Me.Radio_P57_01_No)
        Me.Groupb285.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb285.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb285.Name = "Groupb285"
        Me.Groupb285.Size = New System.Drawing.Size(380, 86)
        Me.Groupb285.TabIndex = 166
        Me.Groupb285.TabStop = False
        Me.Groupb285.Text = Nothing
        '
        'Label202
        '
        Me.Label202.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label202.Location = New System.Drawing.Point(8, 12)
        Me.Label202.Name = "Label202"
        Me.Label202.Size = New System.Drawing.Size(342, 30)
        Me.Label202.TabIndex = 73
        Me.Label202.Text = "¿Existen tubos de acero galvanizado empotrados para transporte de agua Fría?"
        '
        'Radio_P57_01_Si
        '
        Me.Radio_P57_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P57_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P57_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P57_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P57_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P57_01_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P57_01_Si.Name = "Radio_P57_01_Si"
        Me.Radio_P57_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P57_01_Si.sPanel = "TPanel_P57_01_01"
        Me.Radio_P57_01_Si.TabIndex = 0
        Me.Radio_P57_01_Si.Tag = "1"
        Me.Radio_P57_01_Si.Text = "Si"
        '
        'Radio_P57_01_No
        '
        Me.Radio_P57_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P57_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P57_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P57_01_No.Checked = True
        Me.Radio_P57_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P57_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P57_01_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P57_01_No.Name = "Radio_P57_01_No"
        Me.Radio_P57_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P57_01_No.TabIndex = 1
        Me.Radio_P57_01_No.TabStop = True
        Me.Radio_P57_01_No.Tag = "2"
        Me.Radio_P57_01_No.Text = "No"
        '
        'TPanel_P57_02_01
        '
        Me.TPanel_P57_02_01.Alto_fijo = 77
        Me.TPanel_P57_02_01.Ancho_fijo = 378
        Me.TPanel_P57_02_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P57_02_01.Controls.Add(Me.Groupb286)
        Me.TPanel_P57_02_01.DATO10 = Nothing
        Me.TPanel_P57_02_01.DATO11 = Nothing
        Me.TPanel_P57_02_01.DATO11a = Nothing
        Me.TPanel_P57_02_01.DATO12 = CType(Nothing, controles.control_combo_flat)
        Me.TPanel_P57_02_01.DATO3 = Nothing
        Me.TPanel_P57_02_01.DATO8 = CType(Nothing, controles.control_combo_flat)
        Me.TPanel_P57_02_01.DATO9 = Nothing
        Me.TPanel_P57_02_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P57_02_01.Location = New System.Drawing.Point(418, 178)
        Me.TPanel_P57_02_01.Name = "TPanel_P57_02_01"
        Me.TPanel_P57_02_01.Size = New System.Drawing.Size(378, 77)
        Me.TPanel_P57_02_01.TabIndex = 185
        Me.TPanel_P57_02_01.Visible = False
        '
        'Groupb286
        '
        Me.Groupb286.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb286.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb286.Controls.Add(Me.Control_advertencia_P57_02)
        Me.Groupb286.Controls.Add(Me.Label203)
        Me.Groupb286.Controls.Add(Me.Radio_P57_02_Si_01_Si)
        Me.Groupb286.Controls.Add(Me.Radio_P57_02_Si_01_No)
        Me.Groupb286.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb286.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb286.Name = "Groupb286"
        Me.Groupb286.Size = New System.Drawing.Size(380, 86)
        Me.Groupb286.TabIndex = 166
        Me.Groupb286.TabStop = False
        Me.Groupb286.Text = Nothing
        '
        'Control_advertencia_P57_02
        '
        Me.Control_advertencia_P57_02.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P57_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P57_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P57_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P57_02.Location = New System.Drawing.Point(351, 58)
        Me.Control_advertencia_P57_02.mensaxe = "ADVERTENCIA: ""Debe protegerse con el revestimiento indicado. (apartado 5.1.1.3.1." & _
            "2.b HS4)""."
        Me.Control_advertencia_P57_02.Name = "Control_advertencia_P57_02"
        Me.Control_advertencia_P57_02.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P57_02.TabIndex = 75
        Me.Control_advertencia_P57_02.Visible = False
        '
        'Label203
        '
        Me.Label203.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label203.Location = New System.Drawing.Point(8, 12)
        Me.Label203.Name = "Label203"
        Me.Label203.Size = New System.Drawing.Size(342, 30)
        Me.Label203.TabIndex = 73
        Me.Label203.Text = "¿Se protegerá la corrosión con revestimiento de plástico?  (apartado 5.1.1.3.1.2.b" & _
            ")"
        '
        'Radio_P57_02_Si_01_Si
        '
        Me.Radio_P57_02_Si_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P57_02_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P57_02_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P57_02_Si_01_Si.Checked = True
        Me.Radio_P57_02_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P57_02_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P57_02_Si_01_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P57_02_Si_01_Si.Name = "Radio_P57_02_Si_01_Si"
        Me.Radio_P57_02_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P57_02_Si_01_Si.TabIndex = 0
        Me.Radio_P57_02_Si_01_Si.TabStop = True
        Me.Radio_P57_02_Si_01_Si.Tag = "1"
        Me.Radio_P57_02_Si_01_Si.Text = "Si"
        '
        'Radio_P57_02_Si_01_No
        '
        Me.Radio_P57_02_Si_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P57_02_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P57_02_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P57_02_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P57_02_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P57_02_Si_01_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P57_02_Si_01_No.Name = "Radio_P57_02_Si_01_No"
        Me.Radio_P57_02_Si_01_No.sAdvertencia = "Control_advertencia_P57_02"
        Me.Radio_P57_02_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P57_02_Si_01_No.TabIndex = 1
        Me.Radio_P57_02_Si_01_No.Tag = "2"
        Me.Radio_P57_02_Si_01_No.Text = "No"
        '
        'TPanel_P57_01_01
        '
        Me.TPanel_P57_01_01.Alto_fijo = 77
        Me.TPanel_P57_01_01.Ancho_fijo = 378
        Me.TPanel_P57_01_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P57_01_01.Controls.Add(Me.Groupb287)
        Me.TPanel_P57_01_01.DATO10 = Nothing
        Me.TPanel_P57_01_01.DATO11 = Nothing
        Me.TPanel_P57_01_01.DATO11a = Nothing
        Me.TPanel_P57_01_01.DATO12 = CType(Nothing, controles.control_combo_flat)
        Me.TPanel_P57_01_01.DATO3 = Nothing
        Me.TPanel_P57_01_01.DATO8 = CType(Nothing, controles.control_combo_flat)
        Me.TPanel_P57_01_01.DATO9 = Nothing
        Me.TPanel_P57_01_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P57_01_01.Location = New System.Drawing.Point(418, 96)
        Me.TPanel_P57_01_01.Name = "TPanel_P57_01_01"
        Me.TPanel_P57_01_01.Size = New System.Drawing.Size(378, 77)
        Me.TPanel_P57_01_01.TabIndex = 184
        Me.TPanel_P57_01_01.Visible = False
        '
        'Groupb287
        '
        Me.Groupb287.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb287.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb287.Controls.Add(Me.Label204)
        Me.Groupb287.Controls.Add(Me.Radio_P57_01_Si_01_Si)
        Me.Groupb287.Controls.Add(Me.Radio_P57_01_Si_01_No)
        Me.Groupb287.Controls.Add(Me.Control_advertencia_P57_01)
        Me.Groupb287.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb287.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb287.Name = "Groupb287"
        Me.Groupb287.Size = New System.Drawing.Size(380, 86)
        Me.Groupb287.TabIndex = 166
        Me.Groupb287.TabStop = False
        Me.Groupb287.Text = Nothing
        '
        'Label204
        '
        Me.Label204.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label204.Location = New System.Drawing.Point(8, 12)
        Me.Label204.Name = "Label204"
        Me.Label204.Size = New System.Drawing.Size(342, 30)
        Me.Label204.TabIndex = 73
        Me.Label204.Text = "¿Se recubrirán con una lechada de cemento? (apartado 5.1.1.3.1.3 HS4)"
        '
        'Radio_P57_01_Si_01_Si
        '
        Me.Radio_P57_01_Si_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P57_01_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P57_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P57_01_Si_01_Si.Checked = True
        Me.Radio_P57_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P57_01_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P57_01_Si_01_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P57_01_Si_01_Si.Name = "Radio_P57_01_Si_01_Si"
        Me.Radio_P57_01_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P57_01_Si_01_Si.TabIndex = 0
        Me.Radio_P57_01_Si_01_Si.TabStop = True
        Me.Radio_P57_01_Si_01_Si.Tag = "1"
        Me.Radio_P57_01_Si_01_Si.Text = "Si"
        '
        'Radio_P57_01_Si_01_No
        '
        Me.Radio_P57_01_Si_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P57_01_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P57_01_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P57_01_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P57_01_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P57_01_Si_01_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P57_01_Si_01_No.Name = "Radio_P57_01_Si_01_No"
        Me.Radio_P57_01_Si_01_No.sAdvertencia = "Control_advertencia_P57_01"
        Me.Radio_P57_01_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P57_01_Si_01_No.TabIndex = 1
        Me.Radio_P57_01_Si_01_No.Tag = "2"
        Me.Radio_P57_01_Si_01_No.Text = "No"
        '
        'Control_advertencia_P57_01
        '
        Me.Control_advertencia_P57_01.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P57_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P57_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P57_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P57_01.Location = New System.Drawing.Point(351, 58)
        Me.Control_advertencia_P57_01.mensaxe = "ADVERTENCIA: ""Los tubos de acero galvanizado empotrados que se utilicen " & _
            "para transporte de agua caliente deben recubrirse preferentemente con una coquil" & _
            "la o envoltura aislante de un material que no absorba humedad y que permita las " & _
            "dilataciones y contracciones provocadas por las variaciones de temperatura. (apar" & _
            "tado 5.1.1.3.1.3 HS4)""."
        Me.Control_advertencia_P57_01.Name = "Control_advertencia_P57_01"
        Me.Control_advertencia_P57_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P57_01.TabIndex = 74
        Me.Control_advertencia_P57_01.Visible = False
        '
        'Label205
        '
        Me.Label205.BackColor = System.Drawing.Color.White
        Me.Label205.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label205.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label205.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label205.ForeColor = System.Drawing.Color.Black
        Me.Label205.Location = New System.Drawing.Point(5, 8)
        Me.Label205.Name = "Label205"
        Me.Label205.Size = New System.Drawing.Size(807, 40)
        Me.Label205.TabIndex = 128
        Me.Label205.Text = "Construcción (artículo 5). Sección HS 4 Suministro de agua"
        Me.Label205.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel_DB_HS4_58
        '
        Me.Panel_DB_HS4_58.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS4_58.Controls.Add(Me.Groupb281)
        Me.Panel_DB_HS4_58.Controls.Add(Me.Label212)
        Me.Panel_DB_HS4_58.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS4_58.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS4_58.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS4_58.Name = "Panel_DB_HS4_58"
        Me.Panel_DB_HS4_58.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS4_58.TabIndex = 562
        '
        'Groupb281
        '
        Me.Groupb281.BackColor = System.Drawing.Color.White
        Me.Groupb281.BorderColor = System.Drawing.Color.Black
        Me.Groupb281.Controls.Add(Me.Groupb288)
        Me.Groupb281.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb281.Location = New System.Drawing.Point(4, 60)
        Me.Groupb281.Name = "Groupb281"
        Me.Groupb281.Size = New System.Drawing.Size(809, 456)
        Me.Groupb281.TabIndex = 139
        Me.Groupb281.TabStop = False
        Me.Groupb281.Text = "Ejecución (artículo 5.1)"
        '
        'Groupb288
        '
        Me.Groupb288.BackColor = System.Drawing.Color.White
        Me.Groupb288.BorderColor = System.Drawing.Color.Black
        Me.Groupb288.Controls.Add(Me.TPanel_P58_01)
        Me.Groupb288.Controls.Add(Me.TPanel_P58_04)
        Me.Groupb288.Controls.Add(Me.TPanel_P58_04_01)
        Me.Groupb288.Controls.Add(Me.TPanel_P58_03)
        Me.Groupb288.Controls.Add(Me.TPanel_P58_02)
        Me.Groupb288.Controls.Add(Me.TPanel_P58_03_01)
        Me.Groupb288.Controls.Add(Me.TPanel_P58_02_01)
        Me.Groupb288.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb288.Location = New System.Drawing.Point(4, 22)
        Me.Groupb288.Name = "Groupb288"
        Me.Groupb288.Size = New System.Drawing.Size(801, 430)
        Me.Groupb288.TabIndex = 184
        Me.Groupb288.TabStop = False
        Me.Groupb288.Text = "Ejecución de las redes de tuberías (artículo 5.1.1) (5.1.1.3 Protecciones)"
        '
        'TPanel_P58_01
        '
        Me.TPanel_P58_01.Alto_fijo = 63
        Me.TPanel_P58_01.Ancho_fijo = 791
        Me.TPanel_P58_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P58_01.Controls.Add(Me.Groupb289)
        Me.TPanel_P58_01.DATO10 = Nothing
        Me.TPanel_P58_01.DATO11 = Nothing
        Me.TPanel_P58_01.DATO11a = Nothing
        Me.TPanel_P58_01.DATO12 = CType(Nothing, controles.control_combo_flat)
        Me.TPanel_P58_01.DATO3 = Nothing
        Me.TPanel_P58_01.DATO8 = CType(Nothing, controles.control_combo_flat)
        Me.TPanel_P58_01.DATO9 = Nothing
        Me.TPanel_P58_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P58_01.Location = New System.Drawing.Point(5, 28)
        Me.TPanel_P58_01.Name = "TPanel_P58_01"
        Me.TPanel_P58_01.Size = New System.Drawing.Size(791, 63)
        Me.TPanel_P58_01.TabIndex = 190
        '
        'Groupb289
        '
        Me.Groupb289.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb289.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb289.Controls.Add(Me.Label198)
        Me.Groupb289.Controls.Add(Me.Radio_P58_01_Si)
        Me.Groupb289.Controls.Add(Me.Radio_P58_01_No)
        Me.Groupb289.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb289.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb289.Name = "Groupb289"
        Me.Groupb289.Size = New System.Drawing.Size(793, 71)
        Me.Groupb289.TabIndex = 166
        Me.Groupb289.TabStop = False
        Me.Groupb289.Text = Nothing
        '
        'Label198
        '
        Me.Label198.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label198.Location = New System.Drawing.Point(8, 12)
        Me.Label198.Name = "Label198"
        Me.Label198.Size = New System.Drawing.Size(748, 16)
        Me.Label198.TabIndex = 73
        Me.Label198.Text = "¿Existen elementos contenidos en el agua de suministro? (apartado 5.1.1.3.1.6)"
        '
        'Radio_P58_01_Si
        '
        Me.Radio_P58_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P58_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P58_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P58_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P58_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P58_01_Si.Location = New System.Drawing.Point(16, 31)
        Me.Radio_P58_01_Si.Name = "Radio_P58_01_Si"
        Me.Radio_P58_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P58_01_Si.TabIndex = 0
        Me.Radio_P58_01_Si.Tag = "1"
        Me.Radio_P58_01_Si.Text = "Si"
        '
        'Radio_P58_01_No
        '
        Me.Radio_P58_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P58_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P58_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P58_01_No.Checked = True
        Me.Radio_P58_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P58_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P58_01_No.Location = New System.Drawing.Point(16, 47)
        Me.Radio_P58_01_No.Name = "Radio_P58_01_No"
        Me.Radio_P58_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P58_01_No.TabIndex = 1
        Me.Radio_P58_01_No.TabStop = True
        Me.Radio_P58_01_No.Tag = "2"
        Me.Radio_P58_01_No.Text = "No"
        '
        'TPanel_P58_04
        '
        Me.TPanel_P58_04.Alto_fijo = 77
        Me.TPanel_P58_04.Ancho_fijo = 378
        Me.TPanel_P58_04.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P58_04.Controls.Add(Me.Groupb290)
        Me.TPanel_P58_04.DATO10 = Nothing
        Me.TPanel_P58_04.DATO11 = Nothing
        Me.TPanel_P58_04.DATO11a = Nothing
        Me.TPanel_P58_04.DATO12 = CType(Nothing, controles.control_combo_flat)
        Me.TPanel_P58_04.DATO3 = Nothing
        Me.TPanel_P58_04.DATO8 = CType(Nothing, controles.control_combo_flat)
        Me.TPanel_P58_04.DATO9 = Nothing
        Me.TPanel_P58_04.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P58_04.Location = New System.Drawing.Point(5, 260)
        Me.TPanel_P58_04.Name = "TPanel_P58_04"
        Me.TPanel_P58_04.Size = New System.Drawing.Size(378, 77)
        Me.TPanel_P58_04.TabIndex = 186
        '
        'Groupb290
        '
        Me.Groupb290.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb290.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb290.Controls.Add(Me.Label206)
        Me.Groupb290.Controls.Add(Me.Radio_P58_04_Si)
        Me.Groupb290.Controls.Add(Me.Radio_P58_04_No)
        Me.Groupb290.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb290.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb290.Name = "Groupb290"
        Me.Groupb290.Size = New System.Drawing.Size(380, 86)
        Me.Groupb290.TabIndex = 166
        Me.Groupb290.TabStop = False
        Me.Groupb290.Text = Nothing
        '
        'Label206
        '
        Me.Label206.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label206.Location = New System.Drawing.Point(8, 12)
        Me.Label206.Name = "Label206"
        Me.Label206.Size = New System.Drawing.Size(342, 30)
        Me.Label206.TabIndex = 73
        Me.Label206.Text = "¿Existe conducción exterior y al aire libre? (apartado 5.1.1.3.1.4)"
        '
        'Radio_P58_04_Si
        '
        Me.Radio_P58_04_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P58_04_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P58_04_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P58_04_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P58_04_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P58_04_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P58_04_Si.Name = "Radio_P58_04_Si"
        Me.Radio_P58_04_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P58_04_Si.sPanel = "TPanel_P58_04_01"
        Me.Radio_P58_04_Si.TabIndex = 0
        Me.Radio_P58_04_Si.Tag = "1"
        Me.Radio_P58_04_Si.Text = "Si"
        '
        'Radio_P58_04_No
        '
        Me.Radio_P58_04_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P58_04_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P58_04_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P58_04_No.Checked = True
    End Sub
End Class
