Partial Public Class Form_Codigo_Tecnico_DB_HS_S4
    Inherits formulario_resx.form_resx

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart23()
        '
        'Label125
        '
        Me.Label125.Location = New System.Drawing.Point(8, 12)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(750, 16)
        Me.Label125.TabIndex = 73
        Me.Label125.Text = "¿El tendido de las tuberías de agua fría se hará de tal modo que no resulten afec" & _
            "tadas por los focos de calor? (apartado 3.4.1 HS4)"
        '
        'Groupb204
        '
        Me.Groupb204.BackColor = System.Drawing.Color.White
        Me.Groupb204.BorderColor = System.Drawing.Color.Black
        Me.Groupb204.Controls.Add(Me.Control_advertencia_P44_02)
        Me.Groupb204.Controls.Add(Me.Radio_P44_02_Si)
        Me.Groupb204.Controls.Add(Me.Radio_P44_02_No)
        Me.Groupb204.Controls.Add(Me.Label126)
        Me.Groupb204.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb204.Location = New System.Drawing.Point(8, 98)
        Me.Groupb204.Name = "Groupb204"
        Me.Groupb204.Size = New System.Drawing.Size(793, 86)
        Me.Groupb204.TabIndex = 167
        Me.Groupb204.TabStop = False
        Me.Groupb204.Text = Nothing
        '
        'Control_advertencia_P44_02
        '
        Me.Control_advertencia_P44_02.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P44_02.BackColor = System.Drawing.Color.White
        Me.Control_advertencia_P44_02.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia_P44_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P44_02.Location = New System.Drawing.Point(764, 58)
        Me.Control_advertencia_P44_02.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones (apartado 3.4.1 HS4)""."
        Me.Control_advertencia_P44_02.Name = "Control_advertencia_P44_02"
        Me.Control_advertencia_P44_02.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P44_02.TabIndex = 74
        Me.Control_advertencia_P44_02.Visible = False
        '
        'Radio_P44_02_Si
        '
        Me.Radio_P44_02_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Radio_P44_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P44_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P44_02_Si.Checked = True
        Me.Radio_P44_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P44_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P44_02_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P44_02_Si.Name = "Radio_P44_02_Si"
        Me.Radio_P44_02_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P44_02_Si.TabIndex = 0
        Me.Radio_P44_02_Si.TabStop = True
        Me.Radio_P44_02_Si.Tag = "1"
        Me.Radio_P44_02_Si.Text = "Si"
        '
        'Radio_P44_02_No
        '
        Me.Radio_P44_02_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Radio_P44_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P44_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P44_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P44_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P44_02_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P44_02_No.Name = "Radio_P44_02_No"
        Me.Radio_P44_02_No.sAdvertencia = "Control_advertencia_P44_02"
        Me.Radio_P44_02_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P44_02_No.TabIndex = 1
        Me.Radio_P44_02_No.Tag = "2"
        Me.Radio_P44_02_No.Text = "No"
        '
        'Label126
        '
        Me.Label126.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label126.Location = New System.Drawing.Point(8, 12)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(750, 30)
        Me.Label126.TabIndex = 73
        Me.Label126.Text = "¿El tendido de las tuberías de agua fría discurrirá siempre separada de las canal" & _
            "izaciones de agua caliente (ACS o calefacción) a una distancia de 4 cm, como mín" & _
            "imo? (apartado 3.4.1 HS4)"
        '
        'Groupb205
        '
        Me.Groupb205.BackColor = System.Drawing.Color.White
        Me.Groupb205.BorderColor = System.Drawing.Color.Black
        Me.Groupb205.Controls.Add(Me.Control_advertencia_P44_03)
        Me.Groupb205.Controls.Add(Me.Radio_P44_03_Si)
        Me.Groupb205.Controls.Add(Me.Radio_P44_03_No)
        Me.Groupb205.Controls.Add(Me.Label127)
        Me.Groupb205.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb205.Location = New System.Drawing.Point(8, 180)
        Me.Groupb205.Name = "Groupb205"
        Me.Groupb205.Size = New System.Drawing.Size(793, 86)
        Me.Groupb205.TabIndex = 168
        Me.Groupb205.TabStop = False
        Me.Groupb205.Text = Nothing
        '
        'Control_advertencia_P44_03
        '
        Me.Control_advertencia_P44_03.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P44_03.BackColor = System.Drawing.Color.White
        Me.Control_advertencia_P44_03.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia_P44_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P44_03.Location = New System.Drawing.Point(764, 58)
        Me.Control_advertencia_P44_03.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones (apartado 3.4.1 HS4)""."
        Me.Control_advertencia_P44_03.Name = "Control_advertencia_P44_03"
        Me.Control_advertencia_P44_03.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P44_03.TabIndex = 74
        Me.Control_advertencia_P44_03.Visible = False
        '
        'Radio_P44_03_Si
        '
        Me.Radio_P44_03_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Radio_P44_03_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P44_03_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P44_03_Si.Checked = True
        Me.Radio_P44_03_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P44_03_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P44_03_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P44_03_Si.Name = "Radio_P44_03_Si"
        Me.Radio_P44_03_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P44_03_Si.TabIndex = 0
        Me.Radio_P44_03_Si.TabStop = True
        Me.Radio_P44_03_Si.Tag = "1"
        Me.Radio_P44_03_Si.Text = "Si"
        '
        'Radio_P44_03_No
        '
        Me.Radio_P44_03_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Radio_P44_03_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P44_03_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P44_03_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P44_03_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P44_03_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P44_03_No.Name = "Radio_P44_03_No"
        Me.Radio_P44_03_No.sAdvertencia = "Control_advertencia_P44_03"
        Me.Radio_P44_03_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P44_03_No.TabIndex = 1
        Me.Radio_P44_03_No.Tag = "2"
        Me.Radio_P44_03_No.Text = "No"
        '
        'Label127
        '
        Me.Label127.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label127.Location = New System.Drawing.Point(8, 12)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(750, 30)
        Me.Label127.TabIndex = 73
        Me.Label127.Text = "¿Cuando las dos tuberías (Agua fría y ACS) estén en un mismo plano vertical, la d" & _
            "e agua fría irá siempre por debajo de la de agua caliente? (apartado 3.4.1 HS4)"
        '
        'Groupb200
        '
        Me.Groupb200.BackColor = System.Drawing.Color.White
        Me.Groupb200.BorderColor = System.Drawing.Color.Black
        Me.Groupb200.Controls.Add(Me.Control_advertencia_P44_04)
        Me.Groupb200.Controls.Add(Me.Radio_P44_04_Si)
        Me.Groupb200.Controls.Add(Me.Radio_P44_04_No)
        Me.Groupb200.Controls.Add(Me.Label130)
        Me.Groupb200.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb200.Location = New System.Drawing.Point(8, 262)
        Me.Groupb200.Name = "Groupb200"
        Me.Groupb200.Size = New System.Drawing.Size(793, 86)
        Me.Groupb200.TabIndex = 180
        Me.Groupb200.TabStop = False
        Me.Groupb200.Text = Nothing
        '
        'Control_advertencia_P44_04
        '
        Me.Control_advertencia_P44_04.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P44_04.BackColor = System.Drawing.Color.White
        Me.Control_advertencia_P44_04.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia_P44_04.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P44_04.Location = New System.Drawing.Point(764, 58)
        Me.Control_advertencia_P44_04.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones (apartado 3.4.2 HS4)""."
        Me.Control_advertencia_P44_04.Name = "Control_advertencia_P44_04"
        Me.Control_advertencia_P44_04.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P44_04.TabIndex = 74
        Me.Control_advertencia_P44_04.Visible = False
        '
        'Radio_P44_04_Si
        '
        Me.Radio_P44_04_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Radio_P44_04_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P44_04_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P44_04_Si.Checked = True
        Me.Radio_P44_04_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P44_04_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P44_04_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P44_04_Si.Name = "Radio_P44_04_Si"
        Me.Radio_P44_04_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P44_04_Si.TabIndex = 0
        Me.Radio_P44_04_Si.TabStop = True
        Me.Radio_P44_04_Si.Tag = "1"
        Me.Radio_P44_04_Si.Text = "Si"
        '
        'Radio_P44_04_No
        '
        Me.Radio_P44_04_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Radio_P44_04_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P44_04_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P44_04_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P44_04_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P44_04_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P44_04_No.Name = "Radio_P44_04_No"
        Me.Radio_P44_04_No.sAdvertencia = "Control_advertencia_P44_04"
        Me.Radio_P44_04_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P44_04_No.TabIndex = 1
        Me.Radio_P44_04_No.Tag = "2"
        Me.Radio_P44_04_No.Text = "No"
        '
        'Label130
        '
        Me.Label130.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label130.Location = New System.Drawing.Point(8, 12)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(750, 30)
        Me.Label130.TabIndex = 73
        Me.Label130.Text = "¿Las tuberías irán por debajo de cualquier canalización o elemento que contenga d" & _
            "ispositivos eléctricos o electrónicos, así como de cualquier red de telecomunica" & _
            "ciones, guardando una distancia en paralelo de al menos 30 cm? (apartado 3.4.2 H" & _
            "S4)"
        '
        'Groupb206
        '
        Me.Groupb206.BackColor = System.Drawing.Color.White
        Me.Groupb206.BorderColor = System.Drawing.Color.Black
        Me.Groupb206.Controls.Add(Me.Control_advertencia_P44_06)
        Me.Groupb206.Controls.Add(Me.Radio_P44_05_Si)
        Me.Groupb206.Controls.Add(Me.Radio_P44_05_No)
        Me.Groupb206.Controls.Add(Me.Label128)
        Me.Groupb206.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb206.Location = New System.Drawing.Point(8, 344)
        Me.Groupb206.Name = "Groupb206"
        Me.Groupb206.Size = New System.Drawing.Size(380, 86)
        Me.Groupb206.TabIndex = 169
        Me.Groupb206.TabStop = False
        Me.Groupb206.Text = Nothing
        '
        'Control_advertencia_P44_06
        '
        Me.Control_advertencia_P44_06.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P44_06.BackColor = System.Drawing.Color.White
        Me.Control_advertencia_P44_06.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia_P44_06.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P44_06.Location = New System.Drawing.Point(352, 58)
        Me.Control_advertencia_P44_06.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones (apartado 3.4.3 HS4)""."
        Me.Control_advertencia_P44_06.Name = "Control_advertencia_P44_06"
        Me.Control_advertencia_P44_06.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P44_06.TabIndex = 75
        Me.Control_advertencia_P44_06.Visible = False
        '
        'Radio_P44_05_Si
        '
        Me.Radio_P44_05_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P44_05_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P44_05_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P44_05_Si.Checked = True
        Me.Radio_P44_05_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P44_05_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P44_05_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P44_05_Si.Name = "Radio_P44_05_Si"
        Me.Radio_P44_05_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P44_05_Si.sPanel = "TPanel_P44_01"
        Me.Radio_P44_05_Si.TabIndex = 0
        Me.Radio_P44_05_Si.TabStop = True
        Me.Radio_P44_05_Si.Tag = "1"
        Me.Radio_P44_05_Si.Text = "Si"
        '
        'Radio_P44_05_No
        '
        Me.Radio_P44_05_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P44_05_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P44_05_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P44_05_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P44_05_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P44_05_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P44_05_No.Name = "Radio_P44_05_No"
        Me.Radio_P44_05_No.sAdvertencia = "Control_advertencia_P44_06"
        Me.Radio_P44_05_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P44_05_No.TabIndex = 1
        Me.Radio_P44_05_No.Tag = "2"
        Me.Radio_P44_05_No.Text = "No"
        '
        'Label128
        '
        Me.Label128.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label128.Location = New System.Drawing.Point(8, 12)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(342, 30)
        Me.Label128.TabIndex = 73
        Me.Label128.Text = "¿Existen conducciones de gas? (apartado 3.4.3 HS4)"
        '
        'TPanel_P44_01
        '
        Me.TPanel_P44_01.Alto_fijo = 77
        Me.TPanel_P44_01.Ancho_fijo = 378
        Me.TPanel_P44_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P44_01.Controls.Add(Me.Groupb202)
        Me.TPanel_P44_01.DATO10 = Nothing
        Me.TPanel_P44_01.DATO11 = Nothing
        Me.TPanel_P44_01.DATO11a = Nothing
        Me.TPanel_P44_01.DATO12 = Nothing
        Me.TPanel_P44_01.DATO3 = Nothing
        Me.TPanel_P44_01.DATO8 = Nothing
        Me.TPanel_P44_01.DATO9 = Nothing
        Me.TPanel_P44_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P44_01.Location = New System.Drawing.Point(422, 352)
        Me.TPanel_P44_01.Name = "TPanel_P44_01"
        Me.TPanel_P44_01.Size = New System.Drawing.Size(378, 77)
        Me.TPanel_P44_01.TabIndex = 179
        '
        'Groupb202
        '
        Me.Groupb202.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb202.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb202.Controls.Add(Me.Radio_P44_05_Si_01_Si)
        Me.Groupb202.Controls.Add(Me.Radio_P44_05_Si_01_No)
        Me.Groupb202.Controls.Add(Me.Control_advertencia_P44_05)
        Me.Groupb202.Controls.Add(Me.Label124)
        Me.Groupb202.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb202.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb202.Name = "Groupb202"
        Me.Groupb202.Size = New System.Drawing.Size(380, 86)
        Me.Groupb202.TabIndex = 166
        Me.Groupb202.TabStop = False
        Me.Groupb202.Text = Nothing
        '
        'Radio_P44_05_Si_01_Si
        '
        Me.Radio_P44_05_Si_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P44_05_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P44_05_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P44_05_Si_01_Si.Checked = True
        Me.Radio_P44_05_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P44_05_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P44_05_Si_01_Si.Location = New System.Drawing.Point(16, 47)
        Me.Radio_P44_05_Si_01_Si.Name = "Radio_P44_05_Si_01_Si"
        Me.Radio_P44_05_Si_01_Si.Size = New System.Drawing.Size(307, 19)
        Me.Radio_P44_05_Si_01_Si.TabIndex = 0
        Me.Radio_P44_05_Si_01_Si.TabStop = True
        Me.Radio_P44_05_Si_01_Si.Tag = "1"
        Me.Radio_P44_05_Si_01_Si.Text = "Si"
        '
        'Radio_P44_05_Si_01_No
        '
        Me.Radio_P44_05_Si_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P44_05_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P44_05_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P44_05_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P44_05_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P44_05_Si_01_No.Location = New System.Drawing.Point(16, 63)
        Me.Radio_P44_05_Si_01_No.Name = "Radio_P44_05_Si_01_No"
        Me.Radio_P44_05_Si_01_No.sAdvertencia = "Control_advertencia_P44_05"
        Me.Radio_P44_05_Si_01_No.Size = New System.Drawing.Size(307, 19)
        Me.Radio_P44_05_Si_01_No.TabIndex = 1
        Me.Radio_P44_05_Si_01_No.Tag = "2"
        Me.Radio_P44_05_Si_01_No.Text = "No"
        '
        'Control_advertencia_P44_05
        '
        Me.Control_advertencia_P44_05.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P44_05.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P44_05.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P44_05.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P44_05.Location = New System.Drawing.Point(352, 59)
        Me.Control_advertencia_P44_05.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones (apartado 3.4.3 HS4)""."
        Me.Control_advertencia_P44_05.Name = "Control_advertencia_P44_05"
        Me.Control_advertencia_P44_05.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P44_05.TabIndex = 74
        Me.Control_advertencia_P44_05.Visible = False
        '
        'Label124
        '
        Me.Label124.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label124.Location = New System.Drawing.Point(8, 12)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(342, 30)
        Me.Label124.TabIndex = 73
        Me.Label124.Text = "¿Se guardará al menos una distancia de 3 cm entre las conducciones de agua y las " & _
            "de gas? (apartado 3.4.3 HS4)"
        '
        'Label129
        '
        Me.Label129.BackColor = System.Drawing.Color.White
        Me.Label129.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label129.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label129.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label129.ForeColor = System.Drawing.Color.Black
        Me.Label129.Location = New System.Drawing.Point(5, 8)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(807, 40)
        Me.Label129.TabIndex = 128
        Me.Label129.Text = "Diseño (artículo 3). Sección HS 4 Suministro de agua"
        Me.Label129.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel_DB_HS4_45
        '
        Me.Panel_DB_HS4_45.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS4_45.Controls.Add(Me.Groupb207)
        Me.Panel_DB_HS4_45.Controls.Add(Me.Label137)
        Me.Panel_DB_HS4_45.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS4_45.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS4_45.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS4_45.Name = "Panel_DB_HS4_45"
        Me.Panel_DB_HS4_45.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS4_45.TabIndex = 549
        '
        'Groupb207
        '
        Me.Groupb207.BackColor = System.Drawing.Color.White
        Me.Groupb207.BorderColor = System.Drawing.Color.Black
        Me.Groupb207.Controls.Add(Me.Groupb208)
        Me.Groupb207.Controls.Add(Me.Groupb212)
        Me.Groupb207.Controls.Add(Me.TPanel_P45_01)
        Me.Groupb207.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb207.Location = New System.Drawing.Point(4, 60)
        Me.Groupb207.Name = "Groupb207"
        Me.Groupb207.Size = New System.Drawing.Size(809, 456)
        Me.Groupb207.TabIndex = 139
        Me.Groupb207.TabStop = False
        Me.Groupb207.Text = "Señalización (artículo 3.5)"
        '
        'Groupb208
        '
        Me.Groupb208.BackColor = System.Drawing.Color.White
        Me.Groupb208.BorderColor = System.Drawing.Color.Black
        Me.Groupb208.Controls.Add(Me.Control_advertencia_P45_01)
        Me.Groupb208.Controls.Add(Me.Radio_P45_01_Si)
        Me.Groupb208.Controls.Add(Me.Radio_P45_01_No)
        Me.Groupb208.Controls.Add(Me.Label131)
        Me.Groupb208.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb208.Location = New System.Drawing.Point(8, 30)
        Me.Groupb208.Name = "Groupb208"
        Me.Groupb208.Size = New System.Drawing.Size(793, 72)
        Me.Groupb208.TabIndex = 166
        Me.Groupb208.TabStop = False
        Me.Groupb208.Text = Nothing
        '
        'Control_advertencia_P45_01
        '
        Me.Control_advertencia_P45_01.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P45_01.BackColor = System.Drawing.Color.White
        Me.Control_advertencia_P45_01.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia_P45_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P45_01.Location = New System.Drawing.Point(764, 44)
        Me.Control_advertencia_P45_01.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones (apartado 3.5.1 HS4)""."
        Me.Control_advertencia_P45_01.Name = "Control_advertencia_P45_01"
        Me.Control_advertencia_P45_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P45_01.TabIndex = 74
        Me.Control_advertencia_P45_01.Visible = False
        '
        'Radio_P45_01_Si
        '
        Me.Radio_P45_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Radio_P45_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P45_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P45_01_Si.Checked = True
        Me.Radio_P45_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P45_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P45_01_Si.Location = New System.Drawing.Point(16, 32)
        Me.Radio_P45_01_Si.Name = "Radio_P45_01_Si"
        Me.Radio_P45_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P45_01_Si.TabIndex = 0
        Me.Radio_P45_01_Si.TabStop = True
        Me.Radio_P45_01_Si.Tag = "1"
        Me.Radio_P45_01_Si.Text = "Si"
        '
        'Radio_P45_01_No
        '
        Me.Radio_P45_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Radio_P45_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P45_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P45_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P45_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P45_01_No.Location = New System.Drawing.Point(16, 48)
        Me.Radio_P45_01_No.Name = "Radio_P45_01_No"
        Me.Radio_P45_01_No.sAdvertencia = "Control_advertencia_P45_01"
        Me.Radio_P45_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P45_01_No.TabIndex = 1
        Me.Radio_P45_01_No.Tag = "2"
        Me.Radio_P45_01_No.Text = "No"
        '
        'Label131
        '
        Me.Label131.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label131.Location = New System.Drawing.Point(8, 12)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(750, 16)
        Me.Label131.TabIndex = 73
        Me.Label131.Text = "¿Las tuberías de agua de consumo humano se señalarán con los colores verde oscuro " & _
            "o azul? (apartado 3.5.1 HS4)"
        '
        'Groupb212
        '
        Me.Groupb212.BackColor = System.Drawing.Color.White
        Me.Groupb212.BorderColor = System.Drawing.Color.Black
        Me.Groupb212.Controls.Add(Me.Control_advertencia_P45_02)
        Me.Groupb212.Controls.Add(Me.Radio_P45_02_Si)
        Me.Groupb212.Controls.Add(Me.Radio_P45_02_No)
        Me.Groupb212.Controls.Add(Me.Label135)
        Me.Groupb212.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb212.Location = New System.Drawing.Point(8, 98)
        Me.Groupb212.Name = "Groupb212"
        Me.Groupb212.Size = New System.Drawing.Size(380, 114)
        Me.Groupb212.TabIndex = 169
        Me.Groupb212.TabStop = False
        Me.Groupb212.Text = Nothing
        '
        'Control_advertencia_P45_02
        '
        Me.Control_advertencia_P45_02.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P45_02.BackColor = System.Drawing.Color.White
        Me.Control_advertencia_P45_02.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia_P45_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P45_02.Location = New System.Drawing.Point(352, 86)
        Me.Control_advertencia_P45_02.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones (apartado 3.5.2 HS4)""."
        Me.Control_advertencia_P45_02.Name = "Control_advertencia_P45_02"
        Me.Control_advertencia_P45_02.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P45_02.TabIndex = 75
        Me.Control_advertencia_P45_02.Visible = False
        '
        'Radio_P45_02_Si
        '
        Me.Radio_P45_02_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P45_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P45_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P45_02_Si.Checked = True
        Me.Radio_P45_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P45_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P45_02_Si.Location = New System.Drawing.Point(16, 74)
        Me.Radio_P45_02_Si.Name = "Radio_P45_02_Si"
        Me.Radio_P45_02_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P45_02_Si.sPanel = "TPanel_P45_01"
        Me.Radio_P45_02_Si.TabIndex = 0
        Me.Radio_P45_02_Si.TabStop = True
        Me.Radio_P45_02_Si.Tag = "1"
        Me.Radio_P45_02_Si.Text = "Si"
        '
        'Radio_P45_02_No
        '
        Me.Radio_P45_02_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P45_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P45_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P45_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P45_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P45_02_No.Location = New System.Drawing.Point(16, 90)
        Me.Radio_P45_02_No.Name = "Radio_P45_02_No"
        Me.Radio_P45_02_No.sAdvertencia = "Control_advertencia_P45_02"
        Me.Radio_P45_02_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P45_02_No.TabIndex = 1
        Me.Radio_P45_02_No.Tag = "2"
        Me.Radio_P45_02_No.Text = "No"
        '
        'Label135
        '
        Me.Label135.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label135.Location = New System.Drawing.Point(8, 12)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(342, 30)
        Me.Label135.TabIndex = 73
        Me.Label135.Text = "¿Existen conducciones de gas? (apartado 3.4.3 HS4)"
        '
        'TPanel_P45_01
        '
        Me.TPanel_P45_01.Alto_fijo = 105
        Me.TPanel_P45_01.Ancho_fijo = 378
        Me.TPanel_P45_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P45_01.Controls.Add(Me.Groupb213)
        Me.TPanel_P45_01.DATO10 = Nothing
        Me.TPanel_P45_01.DATO11 = Nothing
        Me.TPanel_P45_01.DATO11a = Nothing
        Me.TPanel_P45_01.DATO12 = Nothing
        Me.TPanel_P45_01.DATO3 = Nothing
        Me.TPanel_P45_01.DATO8 = Nothing
        Me.TPanel_P45_01.DATO9 = Nothing
        Me.TPanel_P45_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P45_01.Location = New System.Drawing.Point(422, 106)
        Me.TPanel_P45_01.Name = "TPanel_P45_01"
        Me.TPanel_P45_01.Size = New System.Drawing.Size(378, 105)
        Me.TPanel_P45_01.TabIndex = 179
        '
        'Groupb213
        '
        Me.Groupb213.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb213.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb213.Controls.Add(Me.Radio_P45_02_Si_01_Si)
        Me.Groupb213.Controls.Add(Me.Radio_P45_02_Si_01_No)
        Me.Groupb213.Controls.Add(Me.Control_advertencia_P45_03)
        Me.Groupb213.Controls.Add(Me.Label136)
        Me.Groupb213.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb213.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb213.Name = "Groupb213"
        Me.Groupb213.Size = New System.Drawing.Size(380, 114)
        Me.Groupb213.TabIndex = 166
        Me.Groupb213.TabStop = False
        Me.Groupb213.Text = Nothing
        '
        'Radio_P45_02_Si_01_Si
        '
        Me.Radio_P45_02_Si_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P45_02_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P45_02_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P45_02_Si_01_Si.Checked = True
        Me.Radio_P45_02_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P45_02_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P45_02_Si_01_Si.Location = New System.Drawing.Point(16, 75)
        Me.Radio_P45_02_Si_01_Si.Name = "Radio_P45_02_Si_01_Si"
        Me.Radio_P45_02_Si_01_Si.Size = New System.Drawing.Size(307, 19)
        Me.Radio_P45_02_Si_01_Si.TabIndex = 0
        Me.Radio_P45_02_Si_01_Si.TabStop = True
        Me.Radio_P45_02_Si_01_Si.Tag = "1"
        Me.Radio_P45_02_Si_01_Si.Text = "Si"
        '
        'Radio_P45_02_Si_01_No
        '
        Me.Radio_P45_02_Si_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P45_02_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P45_02_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P45_02_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P45_02_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P45_02_Si_01_No.Location = New System.Drawing.Point(16, 91)
        Me.Radio_P45_02_Si_01_No.Name = "Radio_P45_02_Si_01_No"
        Me.Radio_P45_02_Si_01_No.sAdvertencia = "Control_advertencia_P45_03"
        Me.Radio_P45_02_Si_01_No.Size = New System.Drawing.Size(307, 19)
        Me.Radio_P45_02_Si_01_No.TabIndex = 1
        Me.Radio_P45_02_Si_01_No.Tag = "2"
        Me.Radio_P45_02_Si_01_No.Text = "No"
        '
        'Control_advertencia_P45_03
        '
        Me.Control_advertencia_P45_03.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P45_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P45_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P45_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P45_03.Location = New System.Drawing.Point(352, 87)
        Me.Control_advertencia_P45_03.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones (apartado 3.5.2 HS4)""."
        Me.Control_advertencia_P45_03.Name = "Control_advertencia_P45_03"
        Me.Control_advertencia_P45_03.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P45_03.TabIndex = 74
        Me.Control_advertencia_P45_03.Visible = False
        '
        'Label136
        '
        Me.Label136.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label136.Location = New System.Drawing.Point(8, 12)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(342, 60)
        Me.Label136.TabIndex = 73
        Me.Label136.Text = "¿En esa instalación las tuberías, los grifos y los demás puntos terminales de est" & _
            "a instalación estarán adecuadamente señalados para que puedan ser identificados " & _
            "como tales de forma fácil e inequívoca? (apartado 3.5.2 HS4)"
        '
        'Label137
        '
        Me.Label137.BackColor = System.Drawing.Color.White
        Me.Label137.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label137.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label137.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label137.ForeColor = System.Drawing.Color.Black
        Me.Label137.Location = New System.Drawing.Point(5, 8)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(807, 40)
        Me.Label137.TabIndex = 128
        Me.Label137.Text = "Diseño (artículo 3). Sección HS 4 Suministro de agua"
        Me.Label137.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel_DB_HS4_46
        '
        Me.Panel_DB_HS4_46.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS4_46.Controls.Add(Me.Groupb209)
        Me.Panel_DB_HS4_46.Controls.Add(Me.Label138)
        Me.Panel_DB_HS4_46.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS4_46.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS4_46.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS4_46.Name = "Panel_DB_HS4_46"
        Me.Panel_DB_HS4_46.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS4_46.TabIndex = 550
        '
        'Groupb209
        '
        Me.Groupb209.BackColor = System.Drawing.Color.White
        Me.Groupb209.BorderColor = System.Drawing.Color.Black
        Me.Groupb209.Controls.Add(Me.Groupb211)
        Me.Groupb209.Controls.Add(Me.TPanel_P46_01)
        Me.Groupb209.Controls.Add(Me.Groupb210)
        Me.Groupb209.Controls.Add(Me.TPanel_P46_02)
        Me.Groupb209.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb209.Location = New System.Drawing.Point(4, 60)
        Me.Groupb209.Name = "Groupb209"
        Me.Groupb209.Size = New System.Drawing.Size(809, 456)
        Me.Groupb209.TabIndex = 139
        Me.Groupb209.TabStop = False
        Me.Groupb209.Text = "Ahorro de agua (artículo 3.6)"
        '
        'Groupb211
        '
        Me.Groupb211.BackColor = System.Drawing.Color.White
        Me.Groupb211.BorderColor = System.Drawing.Color.Black
        Me.Groupb211.Controls.Add(Me.Control_advertencia_P46_01)
        Me.Groupb211.Controls.Add(Me.Radio_P46_01_Si)
        Me.Groupb211.Controls.Add(Me.Radio_P46_01_No)
        Me.Groupb211.Controls.Add(Me.Label133)
        Me.Groupb211.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb211.Location = New System.Drawing.Point(8, 30)
        Me.Groupb211.Name = "Groupb211"
        Me.Groupb211.Size = New System.Drawing.Size(380, 128)
        Me.Groupb211.TabIndex = 169
    End Sub

End Class
