Partial Public Class Form_Codigo_Tecnico_DB_HS_S4
    Inherits formulario_resx.form_resx

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart31()
        '
        'Radio_P58_04_No
        '
        Me.Radio_P58_04_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P58_04_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P58_04_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P58_04_No.Name = "Radio_P58_04_No"
        Me.Radio_P58_04_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P58_04_No.TabIndex = 1
        Me.Radio_P58_04_No.TabStop = True
        Me.Radio_P58_04_No.Tag = "2"
        Me.Radio_P58_04_No.Text = "No"
        '
        'TPanel_P58_04_01
        '
        Me.TPanel_P58_04_01.Alto_fijo = 77
        Me.TPanel_P58_04_01.Ancho_fijo = 378
        Me.TPanel_P58_04_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P58_04_01.Controls.Add(Me.Groupb291)
        Me.TPanel_P58_04_01.DATO10 = Nothing
        Me.TPanel_P58_04_01.DATO11 = Nothing
        Me.TPanel_P58_04_01.DATO11a = Nothing
        Me.TPanel_P58_04_01.DATO12 = Nothing
        Me.TPanel_P58_04_01.DATO3 = Nothing
        Me.TPanel_P58_04_01.DATO8 = Nothing
        Me.TPanel_P58_04_01.DATO9 = Nothing
        Me.TPanel_P58_04_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P58_04_01.Location = New System.Drawing.Point(418, 260)
        Me.TPanel_P58_04_01.Name = "TPanel_P58_04_01"
        Me.TPanel_P58_04_01.Size = New System.Drawing.Size(378, 77)
        Me.TPanel_P58_04_01.TabIndex = 182
        Me.TPanel_P58_04_01.Visible = False
        '
        'Groupb291
        '
        Me.Groupb291.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb291.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb291.Controls.Add(Me.Label207)
        Me.Groupb291.Controls.Add(Me.Radio_P58_04_Si_01_Si)
        Me.Groupb291.Controls.Add(Me.Radio_P58_04_Si_01_No)
        Me.Groupb291.Controls.Add(Me.Control_advertencia_P58_03)
        Me.Groupb291.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb291.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb291.Name = "Groupb291"
        Me.Groupb291.Size = New System.Drawing.Size(380, 86)
        Me.Groupb291.TabIndex = 166
        Me.Groupb291.TabStop = False
        Me.Groupb291.Text = Nothing
        '
        'Label207
        '
        Me.Label207.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label207.Location = New System.Drawing.Point(8, 12)
        Me.Label207.Name = "Label207"
        Me.Label207.Size = New System.Drawing.Size(342, 30)
        Me.Label207.TabIndex = 73
        Me.Label207.Text = "¿Toda conducción exterior y al aire libre, se protegerá igualmente? (apartado 5.1." & _
            "1.3.1.4)"
        '
        'Radio_P58_04_Si_01_Si
        '
        Me.Radio_P58_04_Si_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P58_04_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P58_04_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P58_04_Si_01_Si.Checked = True
        Me.Radio_P58_04_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P58_04_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P58_04_Si_01_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P58_04_Si_01_Si.Name = "Radio_P58_04_Si_01_Si"
        Me.Radio_P58_04_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P58_04_Si_01_Si.TabIndex = 0
        Me.Radio_P58_04_Si_01_Si.TabStop = True
        Me.Radio_P58_04_Si_01_Si.Tag = "1"
        Me.Radio_P58_04_Si_01_Si.Text = "Si"
        '
        'Radio_P58_04_Si_01_No
        '
        Me.Radio_P58_04_Si_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P58_04_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P58_04_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P58_04_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P58_04_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P58_04_Si_01_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P58_04_Si_01_No.Name = "Radio_P58_04_Si_01_No"
        Me.Radio_P58_04_Si_01_No.sAdvertencia = "Control_advertencia_P58_03"
        Me.Radio_P58_04_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P58_04_Si_01_No.TabIndex = 1
        Me.Radio_P58_04_Si_01_No.Tag = "2"
        Me.Radio_P58_04_Si_01_No.Text = "No"
        '
        'Control_advertencia_P58_03
        '
        Me.Control_advertencia_P58_03.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P58_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P58_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P58_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P58_03.Location = New System.Drawing.Point(351, 58)
        Me.Control_advertencia_P58_03.mensaxe = "ADVERTENCIA: ""Toda conducción exterior y al aire libre, se protegerá igualmente. " & _
            "(apartado 5.1.1.3.1.4 HS4)""."
        Me.Control_advertencia_P58_03.Name = "Control_advertencia_P58_03"
        Me.Control_advertencia_P58_03.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P58_03.TabIndex = 74
        Me.Control_advertencia_P58_03.Visible = False
        '
        'TPanel_P58_03
        '
        Me.TPanel_P58_03.Alto_fijo = 77
        Me.TPanel_P58_03.Ancho_fijo = 378
        Me.TPanel_P58_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P58_03.Controls.Add(Me.Groupb292)
        Me.TPanel_P58_03.DATO10 = Nothing
        Me.TPanel_P58_03.DATO11 = Nothing
        Me.TPanel_P58_03.DATO11a = Nothing
        Me.TPanel_P58_03.DATO12 = Nothing
        Me.TPanel_P58_03.DATO3 = Nothing
        Me.TPanel_P58_03.DATO8 = Nothing
        Me.TPanel_P58_03.DATO9 = Nothing
        Me.TPanel_P58_03.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P58_03.Location = New System.Drawing.Point(5, 178)
        Me.TPanel_P58_03.Name = "TPanel_P58_03"
        Me.TPanel_P58_03.Size = New System.Drawing.Size(378, 77)
        Me.TPanel_P58_03.TabIndex = 188
        '
        'Groupb292
        '
        Me.Groupb292.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb292.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb292.Controls.Add(Me.Label208)
        Me.Groupb292.Controls.Add(Me.Radio_P58_03_Si)
        Me.Groupb292.Controls.Add(Me.Radio_P58_03_No)
        Me.Groupb292.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb292.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb292.Name = "Groupb292"
        Me.Groupb292.Size = New System.Drawing.Size(380, 86)
        Me.Groupb292.TabIndex = 166
        Me.Groupb292.TabStop = False
        Me.Groupb292.Text = Nothing
        '
        'Label208
        '
        Me.Label208.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label208.Location = New System.Drawing.Point(8, 12)
        Me.Label208.Name = "Label208"
        Me.Label208.Size = New System.Drawing.Size(342, 30)
        Me.Label208.TabIndex = 73
        Me.Label208.Text = "¿Existen redes metálicas enterradas? (apartado 5.1.1.3.1.4)"
        '
        'Radio_P58_03_Si
        '
        Me.Radio_P58_03_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P58_03_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P58_03_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P58_03_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P58_03_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P58_03_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P58_03_Si.Name = "Radio_P58_03_Si"
        Me.Radio_P58_03_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P58_03_Si.sPanel = "TPanel_P58_03_01"
        Me.Radio_P58_03_Si.TabIndex = 0
        Me.Radio_P58_03_Si.Tag = "1"
        Me.Radio_P58_03_Si.Text = "Si"
        '
        'Radio_P58_03_No
        '
        Me.Radio_P58_03_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P58_03_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P58_03_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P58_03_No.Checked = True
        Me.Radio_P58_03_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P58_03_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P58_03_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P58_03_No.Name = "Radio_P58_03_No"
        Me.Radio_P58_03_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P58_03_No.TabIndex = 1
        Me.Radio_P58_03_No.TabStop = True
        Me.Radio_P58_03_No.Tag = "2"
        Me.Radio_P58_03_No.Text = "No"
        '
        'TPanel_P58_02
        '
        Me.TPanel_P58_02.Alto_fijo = 77
        Me.TPanel_P58_02.Ancho_fijo = 378
        Me.TPanel_P58_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P58_02.Controls.Add(Me.Groupb293)
        Me.TPanel_P58_02.DATO10 = Nothing
        Me.TPanel_P58_02.DATO11 = Nothing
        Me.TPanel_P58_02.DATO11a = Nothing
        Me.TPanel_P58_02.DATO12 = Nothing
        Me.TPanel_P58_02.DATO3 = Nothing
        Me.TPanel_P58_02.DATO8 = Nothing
        Me.TPanel_P58_02.DATO9 = Nothing
        Me.TPanel_P58_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P58_02.Location = New System.Drawing.Point(5, 96)
        Me.TPanel_P58_02.Name = "TPanel_P58_02"
        Me.TPanel_P58_02.Size = New System.Drawing.Size(378, 77)
        Me.TPanel_P58_02.TabIndex = 187
        '
        'Groupb293
        '
        Me.Groupb293.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb293.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb293.Controls.Add(Me.Label209)
        Me.Groupb293.Controls.Add(Me.Radio_P58_02_Si)
        Me.Groupb293.Controls.Add(Me.Radio_P58_02_No)
        Me.Groupb293.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb293.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb293.Name = "Groupb293"
        Me.Groupb293.Size = New System.Drawing.Size(380, 86)
        Me.Groupb293.TabIndex = 166
        Me.Groupb293.TabStop = False
        Me.Groupb293.Text = Nothing
        '
        'Label209
        '
        Me.Label209.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label209.Location = New System.Drawing.Point(8, 12)
        Me.Label209.Name = "Label209"
        Me.Label209.Size = New System.Drawing.Size(342, 30)
        Me.Label209.TabIndex = 73
        Me.Label209.Text = "¿Existen tubos que discurren por canales de suelo? (apartado 5.1.1.3.1.4)"
        '
        'Radio_P58_02_Si
        '
        Me.Radio_P58_02_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P58_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P58_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P58_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P58_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P58_02_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P58_02_Si.Name = "Radio_P58_02_Si"
        Me.Radio_P58_02_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P58_02_Si.sPanel = "TPanel_P58_02_01"
        Me.Radio_P58_02_Si.TabIndex = 0
        Me.Radio_P58_02_Si.Tag = "1"
        Me.Radio_P58_02_Si.Text = "Si"
        '
        'Radio_P58_02_No
        '
        Me.Radio_P58_02_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P58_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P58_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P58_02_No.Checked = True
        Me.Radio_P58_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P58_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P58_02_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P58_02_No.Name = "Radio_P58_02_No"
        Me.Radio_P58_02_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P58_02_No.TabIndex = 1
        Me.Radio_P58_02_No.TabStop = True
        Me.Radio_P58_02_No.Tag = "2"
        Me.Radio_P58_02_No.Text = "No"
        '
        'TPanel_P58_03_01
        '
        Me.TPanel_P58_03_01.Alto_fijo = 77
        Me.TPanel_P58_03_01.Ancho_fijo = 378
        Me.TPanel_P58_03_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P58_03_01.Controls.Add(Me.Groupb294)
        Me.TPanel_P58_03_01.DATO10 = Nothing
        Me.TPanel_P58_03_01.DATO11 = Nothing
        Me.TPanel_P58_03_01.DATO11a = Nothing
        Me.TPanel_P58_03_01.DATO12 = Nothing
        Me.TPanel_P58_03_01.DATO3 = Nothing
        Me.TPanel_P58_03_01.DATO8 = Nothing
        Me.TPanel_P58_03_01.DATO9 = Nothing
        Me.TPanel_P58_03_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P58_03_01.Location = New System.Drawing.Point(418, 178)
        Me.TPanel_P58_03_01.Name = "TPanel_P58_03_01"
        Me.TPanel_P58_03_01.Size = New System.Drawing.Size(378, 77)
        Me.TPanel_P58_03_01.TabIndex = 185
        Me.TPanel_P58_03_01.Visible = False
        '
        'Groupb294
        '
        Me.Groupb294.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb294.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb294.Controls.Add(Me.Control_advertencia_P58_02)
        Me.Groupb294.Controls.Add(Me.Label210)
        Me.Groupb294.Controls.Add(Me.Radio_P58_03_Si_01_Si)
        Me.Groupb294.Controls.Add(Me.Radio_P58_03_Si_01_No)
        Me.Groupb294.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb294.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb294.Name = "Groupb294"
        Me.Groupb294.Size = New System.Drawing.Size(380, 86)
        Me.Groupb294.TabIndex = 166
        Me.Groupb294.TabStop = False
        Me.Groupb294.Text = Nothing
        '
        'Control_advertencia_P58_02
        '
        Me.Control_advertencia_P58_02.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P58_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P58_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P58_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P58_02.Location = New System.Drawing.Point(351, 58)
        Me.Control_advertencia_P58_02.mensaxe = "ADVERTENCIA: ""En las redes metálicas enterradas, se instalará una junta dieléctri" & _
            "ca después de la entrada al edificio y antes de la salida. (apartado 5.1.1.3.1.4 " & _
            "HS4)""."
        Me.Control_advertencia_P58_02.Name = "Control_advertencia_P58_02"
        Me.Control_advertencia_P58_02.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P58_02.TabIndex = 75
        Me.Control_advertencia_P58_02.Visible = False
        '
        'Label210
        '
        Me.Label210.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label210.Location = New System.Drawing.Point(8, 12)
        Me.Label210.Name = "Label210"
        Me.Label210.Size = New System.Drawing.Size(342, 30)
        Me.Label210.TabIndex = 73
        Me.Label210.Text = "¿Se instalará una junta dieléctrica después de la entrada al edificio y antes de l" & _
            "a salida? (apartado 5.1.1.3.1.4)"
        '
        'Radio_P58_03_Si_01_Si
        '
        Me.Radio_P58_03_Si_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P58_03_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P58_03_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P58_03_Si_01_Si.Checked = True
        Me.Radio_P58_03_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P58_03_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P58_03_Si_01_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P58_03_Si_01_Si.Name = "Radio_P58_03_Si_01_Si"
        Me.Radio_P58_03_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P58_03_Si_01_Si.TabIndex = 0
        Me.Radio_P58_03_Si_01_Si.TabStop = True
        Me.Radio_P58_03_Si_01_Si.Tag = "1"
        Me.Radio_P58_03_Si_01_Si.Text = "Si"
        '
        'Radio_P58_03_Si_01_No
        '
        Me.Radio_P58_03_Si_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P58_03_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P58_03_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P58_03_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P58_03_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P58_03_Si_01_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P58_03_Si_01_No.Name = "Radio_P58_03_Si_01_No"
        Me.Radio_P58_03_Si_01_No.sAdvertencia = "Control_advertencia_P58_02"
        Me.Radio_P58_03_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P58_03_Si_01_No.TabIndex = 1
        Me.Radio_P58_03_Si_01_No.Tag = "2"
        Me.Radio_P58_03_Si_01_No.Text = "No"
        '
        'TPanel_P58_02_01
        '
        Me.TPanel_P58_02_01.Alto_fijo = 77
        Me.TPanel_P58_02_01.Ancho_fijo = 378
        Me.TPanel_P58_02_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P58_02_01.Controls.Add(Me.Groupb295)
        Me.TPanel_P58_02_01.DATO10 = Nothing
        Me.TPanel_P58_02_01.DATO11 = Nothing
        Me.TPanel_P58_02_01.DATO11a = Nothing
        Me.TPanel_P58_02_01.DATO12 = Nothing
        Me.TPanel_P58_02_01.DATO3 = Nothing
        Me.TPanel_P58_02_01.DATO8 = Nothing
        Me.TPanel_P58_02_01.DATO9 = Nothing
        Me.TPanel_P58_02_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P58_02_01.Location = New System.Drawing.Point(418, 96)
        Me.TPanel_P58_02_01.Name = "TPanel_P58_02_01"
        Me.TPanel_P58_02_01.Size = New System.Drawing.Size(378, 77)
        Me.TPanel_P58_02_01.TabIndex = 184
        Me.TPanel_P58_02_01.Visible = False
        '
        'Groupb295
        '
        Me.Groupb295.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb295.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb295.Controls.Add(Me.Label211)
        Me.Groupb295.Controls.Add(Me.Radio_P58_02_Si_01_Si)
        Me.Groupb295.Controls.Add(Me.Radio_P58_02_Si_01_No)
        Me.Groupb295.Controls.Add(Me.Control_advertencia_P58_01)
        Me.Groupb295.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb295.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb295.Name = "Groupb295"
        Me.Groupb295.Size = New System.Drawing.Size(380, 86)
        Me.Groupb295.TabIndex = 166
        Me.Groupb295.TabStop = False
        Me.Groupb295.Text = Nothing
        '
        'Label211
        '
        Me.Label211.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label211.Location = New System.Drawing.Point(8, 12)
        Me.Label211.Name = "Label211"
        Me.Label211.Size = New System.Drawing.Size(342, 30)
        Me.Label211.TabIndex = 73
        Me.Label211.Text = "¿Estos son impermeables o bien que disponen de adecuada ventilación y drenaje?  (" & _
            "apartado 5.1.1.3.1.4)"
        '
        'Radio_P58_02_Si_01_Si
        '
        Me.Radio_P58_02_Si_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P58_02_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P58_02_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P58_02_Si_01_Si.Checked = True
        Me.Radio_P58_02_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P58_02_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P58_02_Si_01_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P58_02_Si_01_Si.Name = "Radio_P58_02_Si_01_Si"
        Me.Radio_P58_02_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P58_02_Si_01_Si.TabIndex = 0
        Me.Radio_P58_02_Si_01_Si.TabStop = True
        Me.Radio_P58_02_Si_01_Si.Tag = "1"
        Me.Radio_P58_02_Si_01_Si.Text = "Si"
        '
        'Radio_P58_02_Si_01_No
        '
        Me.Radio_P58_02_Si_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P58_02_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P58_02_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P58_02_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P58_02_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P58_02_Si_01_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P58_02_Si_01_No.Name = "Radio_P58_02_Si_01_No"
        Me.Radio_P58_02_Si_01_No.sAdvertencia = "Control_advertencia_P58_01"
        Me.Radio_P58_02_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P58_02_Si_01_No.TabIndex = 1
        Me.Radio_P58_02_Si_01_No.Tag = "2"
        Me.Radio_P58_02_Si_01_No.Text = "No"
        '
        'Control_advertencia_P58_01
        '
        Me.Control_advertencia_P58_01.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P58_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P58_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P58_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P58_01.Location = New System.Drawing.Point(351, 58)
        Me.Control_advertencia_P58_01.mensaxe = "ADVERTENCIA: ""Cuando los tubos discurran por canales de suelo, ha de garantizarse" & _
            " que estos son impermeables o bien que disponen de adecuada ventilación y drenaje" & _
            ". (apartado 5.1.1.3.1.4 HS4)""."
        Me.Control_advertencia_P58_01.Name = "Control_advertencia_P58_01"
        Me.Control_advertencia_P58_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P58_01.TabIndex = 74
        Me.Control_advertencia_P58_01.Visible = False
        '
        'Label212
        '
        Me.Label212.BackColor = System.Drawing.Color.White
        Me.Label212.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label212.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label212.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label212.ForeColor = System.Drawing.Color.Black
        Me.Label212.Location = New System.Drawing.Point(5, 8)
        Me.Label212.Name = "Label212"
        Me.Label212.Size = New System.Drawing.Size(807, 40)
        Me.Label212.TabIndex = 128
        Me.Label212.Text = "Construcción (artículo 5). Sección HS 4 Suministro de agua"
        Me.Label212.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel_DB_HS4_59
        '
        Me.Panel_DB_HS4_59.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS4_59.Controls.Add(Me.Groupb296)
        Me.Panel_DB_HS4_59.Controls.Add(Me.Label215)
        Me.Panel_DB_HS4_59.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS4_59.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS4_59.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS4_59.Name = "Panel_DB_HS4_59"
        Me.Panel_DB_HS4_59.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS4_59.TabIndex = 563
        '
        'Groupb296
        '
        Me.Groupb296.BackColor = System.Drawing.Color.White
        Me.Groupb296.BorderColor = System.Drawing.Color.Black
        Me.Groupb296.Controls.Add(Me.Groupb297)
        Me.Groupb296.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb296.Location = New System.Drawing.Point(4, 60)
        Me.Groupb296.Name = "Groupb296"
        Me.Groupb296.Size = New System.Drawing.Size(809, 456)
        Me.Groupb296.TabIndex = 139
        Me.Groupb296.TabStop = False
        Me.Groupb296.Text = "Ejecución (artículo 5.1)"
        '
        'Groupb297
        '
        Me.Groupb297.BackColor = System.Drawing.Color.White
        Me.Groupb297.BorderColor = System.Drawing.Color.Black
        Me.Groupb297.Controls.Add(Me.Groupb300)
        Me.Groupb297.Controls.Add(Me.Groupb298)
        Me.Groupb297.Controls.Add(Me.TPanel_P59_01)
        Me.Groupb297.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb297.Location = New System.Drawing.Point(4, 22)
        Me.Groupb297.Name = "Groupb297"
        Me.Groupb297.Size = New System.Drawing.Size(801, 430)
        Me.Groupb297.TabIndex = 184
        Me.Groupb297.TabStop = False
        Me.Groupb297.Text = "Ejecución de las redes de tuberías (artículo 5.1.1) (5.1.1.3 Protecciones)"
        '
        'Groupb300
        '
        Me.Groupb300.BackColor = System.Drawing.Color.White
        Me.Groupb300.BorderColor = System.Drawing.Color.Black
        Me.Groupb300.Controls.Add(Me.Control_advertencia_P59_03)
        Me.Groupb300.Controls.Add(Me.Radio_P59_02_Si)
        Me.Groupb300.Controls.Add(Me.Radio_P59_02_No)
        Me.Groupb300.Controls.Add(Me.Label216)
        Me.Groupb300.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb300.Location = New System.Drawing.Point(4, 20)
        Me.Groupb300.Name = "Groupb300"
        Me.Groupb300.Size = New System.Drawing.Size(793, 71)
        Me.Groupb300.TabIndex = 187
        Me.Groupb300.TabStop = False
        Me.Groupb300.Text = Nothing
        '
        'Control_advertencia_P59_03
        '
        Me.Control_advertencia_P59_03.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P59_03.BackColor = System.Drawing.Color.White
        Me.Control_advertencia_P59_03.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia_P59_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P59_03.Location = New System.Drawing.Point(764, 43)
        Me.Control_advertencia_P59_03.mensaxe = "ADVERTENCIA: ""Deben seguirse las indicaciones del apartado 5.1.1.3.2.3 HS4 (Se c" & _
            "onsiderarán válidos los materiales que cumplen lo dispuesto en la norma UNE 100 " & _
            "171:1989.)""."
        Me.Control_advertencia_P59_03.Name = "Control_advertencia_P59_03"
        Me.Control_advertencia_P59_03.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P59_03.TabIndex = 75
        Me.Control_advertencia_P59_03.Visible = False
        '
        'Radio_P59_02_Si
        '
        Me.Radio_P59_02_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P59_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P59_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P59_02_Si.Checked = True
        Me.Radio_P59_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P59_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P59_02_Si.Location = New System.Drawing.Point(16, 31)
        Me.Radio_P59_02_Si.Name = "Radio_P59_02_Si"
        Me.Radio_P59_02_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P59_02_Si.TabIndex = 0
        Me.Radio_P59_02_Si.TabStop = True
        Me.Radio_P59_02_Si.Tag = "1"
        Me.Radio_P59_02_Si.Text = "Si"
        '
        'Radio_P59_02_No
        '
        Me.Radio_P59_02_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P59_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P59_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P59_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P59_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P59_02_No.Location = New System.Drawing.Point(16, 47)
        Me.Radio_P59_02_No.Name = "Radio_P59_02_No"
        Me.Radio_P59_02_No.sAdvertencia = "Control_advertencia_P59_03"
        Me.Radio_P59_02_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P59_02_No.TabIndex = 1
        Me.Radio_P59_02_No.Tag = "2"
        Me.Radio_P59_02_No.Text = "No"
        '
        'Label216
        '
        Me.Label216.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label216.Location = New System.Drawing.Point(8, 12)
        Me.Label216.Name = "Label216"
        Me.Label216.Size = New System.Drawing.Size(748, 16)
        Me.Label216.TabIndex = 73
        Me.Label216.Text = "¿Se utilizan materiales que cumplen lo dispuesto en la norma UNE 100 171:1989?  (" & _
            "apartado 5.1.1.3.2.3 HS4)"
        '
        'Groupb298
        '
        Me.Groupb298.BackColor = System.Drawing.Color.White
        Me.Groupb298.BorderColor = System.Drawing.Color.Black
        Me.Groupb298.Controls.Add(Me.Control_advertencia_P59_01)
        Me.Groupb298.Controls.Add(Me.Radio_P59_01_Si)
        Me.Groupb298.Controls.Add(Me.Radio_P59_01_No)
        Me.Groupb298.Controls.Add(Me.Label213)
        Me.Groupb298.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb298.Location = New System.Drawing.Point(4, 88)
        Me.Groupb298.Name = "Groupb298"
        Me.Groupb298.Size = New System.Drawing.Size(380, 160)
        Me.Groupb298.TabIndex = 185
        Me.Groupb298.TabStop = False
        Me.Groupb298.Text = Nothing
        '
        'Control_advertencia_P59_01
        '
        Me.Control_advertencia_P59_01.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P59_01.BackColor = System.Drawing.Color.White
        Me.Control_advertencia_P59_01.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia_P59_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P59_01.Location = New System.Drawing.Point(351, 132)
        Me.Control_advertencia_P59_01.mensaxe = "ADVERTENCIA: ""Deben seguirse las indicaciones del apartado 5.1.1.3.2.1 HS4""."
        Me.Control_advertencia_P59_01.Name = "Control_advertencia_P59_01"
        Me.Control_advertencia_P59_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P59_01.TabIndex = 75
        Me.Control_advertencia_P59_01.Visible = False
        '
        'Radio_P59_01_Si
        '
        Me.Radio_P59_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P59_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P59_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P59_01_Si.Checked = True
        Me.Radio_P59_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P59_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P59_01_Si.Location = New System.Drawing.Point(16, 120)
        Me.Radio_P59_01_Si.Name = "Radio_P59_01_Si"
        Me.Radio_P59_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P59_01_Si.sPanel = "TPanel_P59_01"
        Me.Radio_P59_01_Si.TabIndex = 0
        Me.Radio_P59_01_Si.TabStop = True
        Me.Radio_P59_01_Si.Tag = "1"
        Me.Radio_P59_01_Si.Text = "Si"
        '
        'Radio_P59_01_No
        '
        Me.Radio_P59_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P59_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P59_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P59_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P59_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P59_01_No.Location = New System.Drawing.Point(16, 136)
        Me.Radio_P59_01_No.Name = "Radio_P59_01_No"
        Me.Radio_P59_01_No.sAdvertencia = "Control_advertencia_P59_01"
        Me.Radio_P59_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P59_01_No.TabIndex = 1
        Me.Radio_P59_01_No.Tag = "2"
        Me.Radio_P59_01_No.Text = "No"
        '
        'Label213
        '
        Me.Label213.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label213.Location = New System.Drawing.Point(8, 12)
        Me.Label213.Name = "Label213"
        Me.Label213.Size = New System.Drawing.Size(348, 104)
        Me.Label213.TabIndex = 73
        Me.Label213.Text = "¿Tanto en tuberías empotradas u ocultas como en tuberías vistas, se considerará l" & _
            "a posible formación de condensaciones en su superficie exterior y se dispondrá un" & _
            " elemento separador de protección, no necesariamente aislante pero si con capacid" & _
            "ad de actuación como barrera antivapor, que evite los daños que dichas condensaci" & _
            "ones pudieran causar al resto de la edificación?  (apartado 5.1.1.3.2.1 HS4)"
        '
        'TPanel_P59_01
        '
        Me.TPanel_P59_01.Alto_fijo = 151
        Me.TPanel_P59_01.Ancho_fijo = 378
        Me.TPanel_P59_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P59_01.Controls.Add(Me.Groupb299)
        Me.TPanel_P59_01.DATO10 = Nothing
        Me.TPanel_P59_01.DATO11 = Nothing
        Me.TPanel_P59_01.DATO11a = Nothing
        Me.TPanel_P59_01.DATO12 = Nothing
        Me.TPanel_P59_01.DATO3 = Nothing
        Me.TPanel_P59_01.DATO8 = Nothing
        Me.TPanel_P59_01.DATO9 = Nothing
        Me.TPanel_P59_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P59_01.Location = New System.Drawing.Point(418, 96)
        Me.TPanel_P59_01.Name = "TPanel_P59_01"
        Me.TPanel_P59_01.Size = New System.Drawing.Size(378, 151)
        Me.TPanel_P59_01.TabIndex = 186
        '
        'Groupb299
        '
        Me.Groupb299.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb299.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb299.Controls.Add(Me.Label214)
        Me.Groupb299.Controls.Add(Me.Radio_P59_01_Si_01_Si)
        Me.Groupb299.Controls.Add(Me.Radio_P59_01_Si_01_No)
        Me.Groupb299.Controls.Add(Me.Control_advertencia_P59_02)
        Me.Groupb299.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb299.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb299.Name = "Groupb299"
        Me.Groupb299.Size = New System.Drawing.Size(380, 160)
        Me.Groupb299.TabIndex = 166
        Me.Groupb299.TabStop = False
        Me.Groupb299.Text = Nothing
        '
        'Label214
        '
        Me.Label214.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label214.Location = New System.Drawing.Point(8, 12)
        Me.Label214.Name = "Label214"
        Me.Label214.Size = New System.Drawing.Size(348, 104)
        Me.Label214.TabIndex = 73
        Me.Label214.Text = "¿Dicho elemento se instalará de la misma forma que se ha descrito para el element" & _
            "o de protección contra los agentes externos, pudiendo en cualquier caso utilizars" & _
            "e el mismo para ambas protecciones?  (apartado 5.1.1.3.2.2 HS4)"
        '
        'Radio_P59_01_Si_01_Si
        '
        Me.Radio_P59_01_Si_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P59_01_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P59_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P59_01_Si_01_Si.Checked = True
        Me.Radio_P59_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P59_01_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P59_01_Si_01_Si.Location = New System.Drawing.Point(16, 120)
        Me.Radio_P59_01_Si_01_Si.Name = "Radio_P59_01_Si_01_Si"
        Me.Radio_P59_01_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P59_01_Si_01_Si.TabIndex = 0
        Me.Radio_P59_01_Si_01_Si.TabStop = True
        Me.Radio_P59_01_Si_01_Si.Tag = "1"
        Me.Radio_P59_01_Si_01_Si.Text = "Si"
        '
        'Radio_P59_01_Si_01_No
        '
        Me.Radio_P59_01_Si_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P59_01_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P59_01_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P59_01_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P59_01_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P59_01_Si_01_No.Location = New System.Drawing.Point(16, 136)
        Me.Radio_P59_01_Si_01_No.Name = "Radio_P59_01_Si_01_No"
        Me.Radio_P59_01_Si_01_No.sAdvertencia = "Control_advertencia_P59_02"
        Me.Radio_P59_01_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P59_01_Si_01_No.TabIndex = 1
        Me.Radio_P59_01_Si_01_No.Tag = "2"
        Me.Radio_P59_01_Si_01_No.Text = "No"
        '
        'Control_advertencia_P59_02
        '
        Me.Control_advertencia_P59_02.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P59_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
    End Sub

End Class
