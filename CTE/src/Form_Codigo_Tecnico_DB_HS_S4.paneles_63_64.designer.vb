Partial Public Class Form_Codigo_Tecnico_DB_HS_S4
Inherits formulario_resx.form_resx

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart33()
        '
        'Groupb316
        '
        Me.Groupb316.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb316.Name = "Groupb316"
        Me.Groupb316.Size = New System.Drawing.Size(380, 100)
        Me.Groupb316.TabIndex = 166
        Me.Groupb316.TabStop = False
        Me.Groupb316.Text = Nothing
        '
        'Control_advertencia_P62_03
        '
        Me.Control_advertencia_P62_03.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P62_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P62_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P62_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P62_03.Location = New System.Drawing.Point(351, 72)
        Me.Control_advertencia_P62_03.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones. (apartado 5.1.1.3.4.1 HS4)""."
        Me.Control_advertencia_P62_03.Name = "Control_advertencia_P62_03"
        Me.Control_advertencia_P62_03.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P62_03.TabIndex = 75
        Me.Control_advertencia_P62_03.Visible = False
        '
        'Label228
        '
        Me.Label228.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label228.Location = New System.Drawing.Point(8, 12)
        Me.Label228.Name = "Label228"
        Me.Label228.Size = New System.Drawing.Size(342, 44)
        Me.Label228.TabIndex = 73
        Me.Label228.Text = "¿El cambio de sentido sobresaldrá como mínimo una longitud igual al diámetro de l" & _
            "a tubería más1centímetro? (apartado 5.1.1.3.4.1 HS4)"
        '
        'Radio_P62_03_Si_01_Si
        '
        Me.Radio_P62_03_Si_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P62_03_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P62_03_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P62_03_Si_01_Si.Checked = True
        Me.Radio_P62_03_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P62_03_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P62_03_Si_01_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P62_03_Si_01_Si.Name = "Radio_P62_03_Si_01_Si"
        Me.Radio_P62_03_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P62_03_Si_01_Si.TabIndex = 0
        Me.Radio_P62_03_Si_01_Si.TabStop = True
        Me.Radio_P62_03_Si_01_Si.Tag = "1"
        Me.Radio_P62_03_Si_01_Si.Text = "Si"
        '
        'Radio_P62_03_Si_01_No
        '
        Me.Radio_P62_03_Si_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P62_03_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P62_03_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P62_03_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P62_03_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P62_03_Si_01_No.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P62_03_Si_01_No.Name = "Radio_P62_03_Si_01_No"
        Me.Radio_P62_03_Si_01_No.sAdvertencia = "Control_advertencia_P62_03"
        Me.Radio_P62_03_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P62_03_Si_01_No.TabIndex = 1
        Me.Radio_P62_03_Si_01_No.Tag = "2"
        Me.Radio_P62_03_Si_01_No.Text = "No"
        '
        'TPanel_P62_02_01
        '
        Me.TPanel_P62_02_01.Alto_fijo = 91
        Me.TPanel_P62_02_01.Ancho_fijo = 378
        Me.TPanel_P62_02_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P62_02_01.Controls.Add(Me.Groupb317)
        Me.TPanel_P62_02_01.DATO10 = Nothing
        Me.TPanel_P62_02_01.DATO11 = Nothing
        Me.TPanel_P62_02_01.DATO11a = Nothing
        Me.TPanel_P62_02_01.DATO12 = Nothing
        Me.TPanel_P62_02_01.DATO3 = Nothing
        Me.TPanel_P62_02_01.DATO8 = Nothing
        Me.TPanel_P62_02_01.DATO9 = Nothing
        Me.TPanel_P62_02_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P62_02_01.Location = New System.Drawing.Point(418, 96)
        Me.TPanel_P62_02_01.Name = "TPanel_P62_02_01"
        Me.TPanel_P62_02_01.Size = New System.Drawing.Size(378, 91)
        Me.TPanel_P62_02_01.TabIndex = 184
        Me.TPanel_P62_02_01.Visible = False
        '
        'Groupb317
        '
        Me.Groupb317.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb317.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb317.Controls.Add(Me.Label229)
        Me.Groupb317.Controls.Add(Me.Radio_P62_02_Si_01_Si)
        Me.Groupb317.Controls.Add(Me.Radio_P62_02_Si_01_No)
        Me.Groupb317.Controls.Add(Me.Control_advertencia_P62_02)
        Me.Groupb317.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb317.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb317.Name = "Groupb317"
        Me.Groupb317.Size = New System.Drawing.Size(380, 100)
        Me.Groupb317.TabIndex = 166
        Me.Groupb317.TabStop = False
        Me.Groupb317.Text = Nothing
        '
        'Label229
        '
        Me.Label229.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label229.Location = New System.Drawing.Point(8, 12)
        Me.Label229.Name = "Label229"
        Me.Label229.Size = New System.Drawing.Size(342, 44)
        Me.Label229.TabIndex = 73
        Me.Label229.Text = "¿El pasatubos sobresaldrá al menos 3 centímetros por el lado en que pudieran prod" & _
            "ucirse golpes ocasionales, con el fin de proteger al tubo? (apartado 5.1.1.3.4.1" & _
            " HS4)"
        '
        'Radio_P62_02_Si_01_Si
        '
        Me.Radio_P62_02_Si_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P62_02_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P62_02_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P62_02_Si_01_Si.Checked = True
        Me.Radio_P62_02_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P62_02_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P62_02_Si_01_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P62_02_Si_01_Si.Name = "Radio_P62_02_Si_01_Si"
        Me.Radio_P62_02_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P62_02_Si_01_Si.TabIndex = 0
        Me.Radio_P62_02_Si_01_Si.TabStop = True
        Me.Radio_P62_02_Si_01_Si.Tag = "1"
        Me.Radio_P62_02_Si_01_Si.Text = "Si"
        '
        'Radio_P62_02_Si_01_No
        '
        Me.Radio_P62_02_Si_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P62_02_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P62_02_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P62_02_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P62_02_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P62_02_Si_01_No.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P62_02_Si_01_No.Name = "Radio_P62_02_Si_01_No"
        Me.Radio_P62_02_Si_01_No.sAdvertencia = "Control_advertencia_P62_02"
        Me.Radio_P62_02_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P62_02_Si_01_No.TabIndex = 1
        Me.Radio_P62_02_Si_01_No.Tag = "2"
        Me.Radio_P62_02_Si_01_No.Text = "No"
        '
        'Control_advertencia_P62_02
        '
        Me.Control_advertencia_P62_02.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P62_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P62_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P62_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P62_02.Location = New System.Drawing.Point(351, 72)
        Me.Control_advertencia_P62_02.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones. (apartado 5.1.1.3.4.1 HS4)""."
        Me.Control_advertencia_P62_02.Name = "Control_advertencia_P62_02"
        Me.Control_advertencia_P62_02.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P62_02.TabIndex = 74
        Me.Control_advertencia_P62_02.Visible = False
        '
        'Label230
        '
        Me.Label230.BackColor = System.Drawing.Color.White
        Me.Label230.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label230.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label230.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label230.ForeColor = System.Drawing.Color.Black
        Me.Label230.Location = New System.Drawing.Point(5, 8)
        Me.Label230.Name = "Label230"
        Me.Label230.Size = New System.Drawing.Size(807, 40)
        Me.Label230.TabIndex = 128
        Me.Label230.Text = "Construcción (artículo 5). Sección HS 4 Suministro de agua"
        Me.Label230.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel_DB_HS4_63
        '
        Me.Panel_DB_HS4_63.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS4_63.Controls.Add(Me.Groupb312)
        Me.Panel_DB_HS4_63.Controls.Add(Me.Label232)
        Me.Panel_DB_HS4_63.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS4_63.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS4_63.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS4_63.Name = "Panel_DB_HS4_63"
        Me.Panel_DB_HS4_63.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS4_63.TabIndex = 567
        '
        'Groupb312
        '
        Me.Groupb312.BackColor = System.Drawing.Color.White
        Me.Groupb312.BorderColor = System.Drawing.Color.Black
        Me.Groupb312.Controls.Add(Me.Groupb313)
        Me.Groupb312.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb312.Location = New System.Drawing.Point(4, 60)
        Me.Groupb312.Name = "Groupb312"
        Me.Groupb312.Size = New System.Drawing.Size(809, 456)
        Me.Groupb312.TabIndex = 139
        Me.Groupb312.TabStop = False
        Me.Groupb312.Text = "Ejecución (artículo 5.1)"
        '
        'Groupb313
        '
        Me.Groupb313.BackColor = System.Drawing.Color.White
        Me.Groupb313.BorderColor = System.Drawing.Color.Black
        Me.Groupb313.Controls.Add(Me.Groupb318)
        Me.Groupb313.Controls.Add(Me.Groupb321)
        Me.Groupb313.Controls.Add(Me.Groupb322)
        Me.Groupb313.Controls.Add(Me.Groupb319)
        Me.Groupb313.Controls.Add(Me.TPanel_P63_01)
        Me.Groupb313.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb313.Location = New System.Drawing.Point(4, 22)
        Me.Groupb313.Name = "Groupb313"
        Me.Groupb313.Size = New System.Drawing.Size(801, 430)
        Me.Groupb313.TabIndex = 184
        Me.Groupb313.TabStop = False
        Me.Groupb313.Text = "Ejecución de las redes de tuberías (artículo 5.1.1) (5.1.1.3 Protecciones)"
        '
        'Groupb318
        '
        Me.Groupb318.BackColor = System.Drawing.Color.White
        Me.Groupb318.BorderColor = System.Drawing.Color.Black
        Me.Groupb318.Controls.Add(Me.Control_advertencia_P63_01)
        Me.Groupb318.Controls.Add(Me.Radio_P63_02_Si)
        Me.Groupb318.Controls.Add(Me.Radio_P63_02_No)
        Me.Groupb318.Controls.Add(Me.Label223)
        Me.Groupb318.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb318.Location = New System.Drawing.Point(4, 20)
        Me.Groupb318.Name = "Groupb318"
        Me.Groupb318.Size = New System.Drawing.Size(793, 72)
        Me.Groupb318.TabIndex = 187
        Me.Groupb318.TabStop = False
        Me.Groupb318.Text = Nothing
        '
        'Control_advertencia_P63_01
        '
        Me.Control_advertencia_P63_01.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P63_01.BackColor = System.Drawing.Color.White
        Me.Control_advertencia_P63_01.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia_P63_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P63_01.Location = New System.Drawing.Point(764, 44)
        Me.Control_advertencia_P63_01.mensaxe = "ADVERTENCIA: ""La suma de golpe de ariete y de presión de reposo no debe sobrepasa" & _
            "r la sobrepresión de servicio admisible""."
        Me.Control_advertencia_P63_01.Name = "Control_advertencia_P63_01"
        Me.Control_advertencia_P63_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P63_01.TabIndex = 75
        Me.Control_advertencia_P63_01.Visible = False
        '
        'Radio_P63_02_Si
        '
        Me.Radio_P63_02_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P63_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P63_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P63_02_Si.Checked = True
        Me.Radio_P63_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P63_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P63_02_Si.Location = New System.Drawing.Point(16, 32)
        Me.Radio_P63_02_Si.Name = "Radio_P63_02_Si"
        Me.Radio_P63_02_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P63_02_Si.TabIndex = 0
        Me.Radio_P63_02_Si.TabStop = True
        Me.Radio_P63_02_Si.Tag = "1"
        Me.Radio_P63_02_Si.Text = "Si"
        '
        'Radio_P63_02_No
        '
        Me.Radio_P63_02_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P63_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P63_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P63_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P63_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P63_02_No.Location = New System.Drawing.Point(16, 48)
        Me.Radio_P63_02_No.Name = "Radio_P63_02_No"
        Me.Radio_P63_02_No.sAdvertencia = "Control_advertencia_P63_01"
        Me.Radio_P63_02_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P63_02_No.TabIndex = 1
        Me.Radio_P63_02_No.Tag = "2"
        Me.Radio_P63_02_No.Text = "No"
        '
        'Label223
        '
        Me.Label223.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label223.Location = New System.Drawing.Point(8, 12)
        Me.Label223.Name = "Label223"
        Me.Label223.Size = New System.Drawing.Size(748, 16)
        Me.Label223.TabIndex = 73
        Me.Label223.Text = "¿La suma de golpe de ariete y de presión de reposo no sobrepasará la sobrepresión" & _
            " de servicio admisible? (apartado 5.1.1.3.4.2 HS4)"
        '
        'Groupb321
        '
        Me.Groupb321.BackColor = System.Drawing.Color.White
        Me.Groupb321.BorderColor = System.Drawing.Color.Black
        Me.Groupb321.Controls.Add(Me.Control_advertencia_P63_02)
        Me.Groupb321.Controls.Add(Me.Radio_P63_03_Si)
        Me.Groupb321.Controls.Add(Me.Radio_P63_03_No)
        Me.Groupb321.Controls.Add(Me.Label233)
        Me.Groupb321.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb321.Location = New System.Drawing.Point(4, 88)
        Me.Groupb321.Name = "Groupb321"
        Me.Groupb321.Size = New System.Drawing.Size(793, 85)
        Me.Groupb321.TabIndex = 188
        Me.Groupb321.TabStop = False
        Me.Groupb321.Text = Nothing
        '
        'Control_advertencia_P63_02
        '
        Me.Control_advertencia_P63_02.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P63_02.BackColor = System.Drawing.Color.White
        Me.Control_advertencia_P63_02.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia_P63_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P63_02.Location = New System.Drawing.Point(764, 57)
        Me.Control_advertencia_P63_02.mensaxe = "ADVERTENCIA: ""La magnitud del golpe de ariete positivo en el funcionamiento de la" & _
            "s válvulas y aparatos medido inmediatamente antes de estos, no debe sobrepasar 2" & _
            " bar;  (apartado 5.1.1.3.4.3 HS4)""."
        Me.Control_advertencia_P63_02.Name = "Control_advertencia_P63_02"
        Me.Control_advertencia_P63_02.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P63_02.TabIndex = 75
        Me.Control_advertencia_P63_02.Visible = False
        '
        'Radio_P63_03_Si
        '
        Me.Radio_P63_03_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P63_03_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P63_03_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P63_03_Si.Checked = True
        Me.Radio_P63_03_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P63_03_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P63_03_Si.Location = New System.Drawing.Point(16, 45)
        Me.Radio_P63_03_Si.Name = "Radio_P63_03_Si"
        Me.Radio_P63_03_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P63_03_Si.TabIndex = 0
        Me.Radio_P63_03_Si.TabStop = True
        Me.Radio_P63_03_Si.Tag = "1"
        Me.Radio_P63_03_Si.Text = "Si"
        '
        'Radio_P63_03_No
        '
        Me.Radio_P63_03_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P63_03_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P63_03_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P63_03_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P63_03_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P63_03_No.Location = New System.Drawing.Point(16, 61)
        Me.Radio_P63_03_No.Name = "Radio_P63_03_No"
        Me.Radio_P63_03_No.sAdvertencia = "Control_advertencia_P63_02"
        Me.Radio_P63_03_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P63_03_No.TabIndex = 1
        Me.Radio_P63_03_No.Tag = "2"
        Me.Radio_P63_03_No.Text = "No"
        '
        'Label233
        '
        Me.Label233.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label233.Location = New System.Drawing.Point(8, 12)
        Me.Label233.Name = "Label233"
        Me.Label233.Size = New System.Drawing.Size(748, 30)
        Me.Label233.TabIndex = 73
        Me.Label233.Text = "¿La magnitud del golpe de ariete positivo en el funcionamiento de las válvulas y " & _
            "aparatos medido inmediatamente antes de estos, no sobrepasará 2 bar? (apartado 5" & _
            ".1.1.3.4.2 HS4)"
        '
        'Groupb322
        '
        Me.Groupb322.BackColor = System.Drawing.Color.White
        Me.Groupb322.BorderColor = System.Drawing.Color.Black
        Me.Groupb322.Controls.Add(Me.Control_advertencia_P63_03)
        Me.Groupb322.Controls.Add(Me.Radio_P63_04_Si)
        Me.Groupb322.Controls.Add(Me.Radio_P63_04_No)
        Me.Groupb322.Controls.Add(Me.Label234)
        Me.Groupb322.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb322.Location = New System.Drawing.Point(4, 170)
        Me.Groupb322.Name = "Groupb322"
        Me.Groupb322.Size = New System.Drawing.Size(793, 71)
        Me.Groupb322.TabIndex = 189
        Me.Groupb322.TabStop = False
        Me.Groupb322.Text = Nothing
        '
        'Control_advertencia_P63_03
        '
        Me.Control_advertencia_P63_03.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P63_03.BackColor = System.Drawing.Color.White
        Me.Control_advertencia_P63_03.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia_P63_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P63_03.Location = New System.Drawing.Point(764, 43)
        Me.Control_advertencia_P63_03.mensaxe = "ADVERTENCIA: ""El golpe de ariete negativo no debe descender por debajo del 50 % d" & _
            "e la presión de servicio.""."
        Me.Control_advertencia_P63_03.Name = "Control_advertencia_P63_03"
        Me.Control_advertencia_P63_03.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P63_03.TabIndex = 75
        Me.Control_advertencia_P63_03.Visible = False
        '
        'Radio_P63_04_Si
        '
        Me.Radio_P63_04_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P63_04_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P63_04_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P63_04_Si.Checked = True
        Me.Radio_P63_04_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P63_04_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P63_04_Si.Location = New System.Drawing.Point(16, 31)
        Me.Radio_P63_04_Si.Name = "Radio_P63_04_Si"
        Me.Radio_P63_04_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P63_04_Si.TabIndex = 0
        Me.Radio_P63_04_Si.TabStop = True
        Me.Radio_P63_04_Si.Tag = "1"
        Me.Radio_P63_04_Si.Text = "Si"
        '
        'Radio_P63_04_No
        '
        Me.Radio_P63_04_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P63_04_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P63_04_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P63_04_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P63_04_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P63_04_No.Location = New System.Drawing.Point(16, 47)
        Me.Radio_P63_04_No.Name = "Radio_P63_04_No"
        Me.Radio_P63_04_No.sAdvertencia = "Control_advertencia_P63_03"
        Me.Radio_P63_04_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P63_04_No.TabIndex = 1
        Me.Radio_P63_04_No.Tag = "2"
        Me.Radio_P63_04_No.Text = "No"
        '
        'Label234
        '
        Me.Label234.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label234.Location = New System.Drawing.Point(8, 12)
        Me.Label234.Name = "Label234"
        Me.Label234.Size = New System.Drawing.Size(748, 16)
        Me.Label234.TabIndex = 73
        Me.Label234.Text = "¿El golpe de ariete negativo no descenderá por debajo del 50% de la presión de se" & _
            "rvicio? (apartado 5.1.1.3.4.2 HS4)"
        '
        'Groupb319
        '
        Me.Groupb319.BackColor = System.Drawing.Color.White
        Me.Groupb319.BorderColor = System.Drawing.Color.Black
        Me.Groupb319.Controls.Add(Me.Radio_P63_01_Si)
        Me.Groupb319.Controls.Add(Me.Radio_P63_01_No)
        Me.Groupb319.Controls.Add(Me.Label225)
        Me.Groupb319.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb319.Location = New System.Drawing.Point(4, 238)
        Me.Groupb319.Name = "Groupb319"
        Me.Groupb319.Size = New System.Drawing.Size(380, 100)
        Me.Groupb319.TabIndex = 185
        Me.Groupb319.TabStop = False
        Me.Groupb319.Text = Nothing
        '
        'Radio_P63_01_Si
        '
        Me.Radio_P63_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P63_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P63_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P63_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P63_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P63_01_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P63_01_Si.Name = "Radio_P63_01_Si"
        Me.Radio_P63_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P63_01_Si.sPanel = "TPanel_P63_01"
        Me.Radio_P63_01_Si.TabIndex = 0
        Me.Radio_P63_01_Si.Tag = "1"
        Me.Radio_P63_01_Si.Text = "Si"
        '
        'Radio_P63_01_No
        '
        Me.Radio_P63_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P63_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P63_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P63_01_No.Checked = True
        Me.Radio_P63_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P63_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P63_01_No.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P63_01_No.Name = "Radio_P63_01_No"
        Me.Radio_P63_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P63_01_No.TabIndex = 1
        Me.Radio_P63_01_No.TabStop = True
        Me.Radio_P63_01_No.Tag = "2"
        Me.Radio_P63_01_No.Text = "No"
        '
        'Label225
        '
        Me.Label225.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label225.Location = New System.Drawing.Point(8, 12)
        Me.Label225.Name = "Label225"
        Me.Label225.Size = New System.Drawing.Size(348, 44)
        Me.Label225.TabIndex = 73
        Me.Label225.Text = "¿La red de tuberías atraviesa, en superficie o de forma empotrada, una junta de d" & _
            "ilatación constructiva del edificio? (apartado 5.1.1.3.4.2 HS4)"
        '
        'TPanel_P63_01
        '
        Me.TPanel_P63_01.Alto_fijo = 91
        Me.TPanel_P63_01.Ancho_fijo = 378
        Me.TPanel_P63_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P63_01.Controls.Add(Me.Groupb320)
        Me.TPanel_P63_01.DATO10 = Nothing
        Me.TPanel_P63_01.DATO11 = Nothing
        Me.TPanel_P63_01.DATO11a = Nothing
        Me.TPanel_P63_01.DATO12 = Nothing
        Me.TPanel_P63_01.DATO3 = Nothing
        Me.TPanel_P63_01.DATO8 = Nothing
        Me.TPanel_P63_01.DATO9 = Nothing
        Me.TPanel_P63_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P63_01.Location = New System.Drawing.Point(418, 246)
        Me.TPanel_P63_01.Name = "TPanel_P63_01"
        Me.TPanel_P63_01.Size = New System.Drawing.Size(378, 91)
        Me.TPanel_P63_01.TabIndex = 186
        Me.TPanel_P63_01.Visible = False
        '
        'Groupb320
        '
        Me.Groupb320.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb320.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb320.Controls.Add(Me.Label231)
        Me.Groupb320.Controls.Add(Me.Radio_P63_01_Si_01_Si)
        Me.Groupb320.Controls.Add(Me.Radio_P63_01_Si_01_No)
        Me.Groupb320.Controls.Add(Me.Control_advertencia_P63_04)
        Me.Groupb320.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb320.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb320.Name = "Groupb320"
        Me.Groupb320.Size = New System.Drawing.Size(380, 100)
        Me.Groupb320.TabIndex = 166
        Me.Groupb320.TabStop = False
        Me.Groupb320.Text = Nothing
        '
        'Label231
        '
        Me.Label231.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label231.Location = New System.Drawing.Point(8, 12)
        Me.Label231.Name = "Label231"
        Me.Label231.Size = New System.Drawing.Size(348, 44)
        Me.Label231.TabIndex = 73
        Me.Label231.Text = "¿Se instalará un elemento o dispositivo dilatador, de forma que los posibles movi" & _
            "mientos estructurales no le transmitan esfuerzos de tipo mecánico? (apartado 5.1" & _
            ".1.3.4.2 HS4)"
        '
        'Radio_P63_01_Si_01_Si
        '
        Me.Radio_P63_01_Si_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P63_01_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P63_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P63_01_Si_01_Si.Checked = True
        Me.Radio_P63_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P63_01_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P63_01_Si_01_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P63_01_Si_01_Si.Name = "Radio_P63_01_Si_01_Si"
        Me.Radio_P63_01_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P63_01_Si_01_Si.TabIndex = 0
        Me.Radio_P63_01_Si_01_Si.TabStop = True
        Me.Radio_P63_01_Si_01_Si.Tag = "1"
        Me.Radio_P63_01_Si_01_Si.Text = "Si"
        '
        'Radio_P63_01_Si_01_No
        '
        Me.Radio_P63_01_Si_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P63_01_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P63_01_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P63_01_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P63_01_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P63_01_Si_01_No.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P63_01_Si_01_No.Name = "Radio_P63_01_Si_01_No"
        Me.Radio_P63_01_Si_01_No.sAdvertencia = "Control_advertencia_P63_04"
        Me.Radio_P63_01_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P63_01_Si_01_No.TabIndex = 1
        Me.Radio_P63_01_Si_01_No.Tag = "2"
        Me.Radio_P63_01_Si_01_No.Text = "No"
        '
        'Control_advertencia_P63_04
        '
        Me.Control_advertencia_P63_04.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P63_04.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P63_04.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P63_04.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P63_04.Location = New System.Drawing.Point(351, 72)
        Me.Control_advertencia_P63_04.mensaxe = "ADVERTENCIA: ""Cuando la red de tuberías atraviese, en superficie o de forma empot" & _
            "rada, una junta de dilatación constructiva del edificio, se instalará un element" & _
            "o o dispositivo dilatador, de forma que los posibles movimientos estructurales n" & _
            "o le transmitan esfuerzos de tipo mecánico. (apartado 5.1.1.3.4.2 HS4)""."
        Me.Control_advertencia_P63_04.Name = "Control_advertencia_P63_04"
        Me.Control_advertencia_P63_04.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P63_04.TabIndex = 74
        Me.Control_advertencia_P63_04.Visible = False
        '
        'Label232
        '
        Me.Label232.BackColor = System.Drawing.Color.White
        Me.Label232.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label232.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label232.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label232.ForeColor = System.Drawing.Color.Black
        Me.Label232.Location = New System.Drawing.Point(5, 8)
        Me.Label232.Name = "Label232"
        Me.Label232.Size = New System.Drawing.Size(807, 40)
        Me.Label232.TabIndex = 128
        Me.Label232.Text = "Construcción (artículo 5). Sección HS 4 Suministro de agua"
        Me.Label232.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel_DB_HS4_64
        '
        Me.Panel_DB_HS4_64.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS4_64.Controls.Add(Me.Label236)
        Me.Panel_DB_HS4_64.Controls.Add(Me.Groupb323)
        Me.Panel_DB_HS4_64.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS4_64.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS4_64.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS4_64.Name = "Panel_DB_HS4_64"
        Me.Panel_DB_HS4_64.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS4_64.TabIndex = 568
        '
        'Label236
        '
        Me.Label236.BackColor = System.Drawing.Color.White
        Me.Label236.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label236.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label236.ForeColor = System.Drawing.Color.Black
        Me.Label236.Location = New System.Drawing.Point(5, 8)
        Me.Label236.Name = "Label236"
        Me.Label236.Size = New System.Drawing.Size(807, 40)
        Me.Label236.TabIndex = 128
        Me.Label236.Text = "Construcción (artículo 5). Sección HS 4 Suministro de agua"
        Me.Label236.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb323
        '
        Me.Groupb323.BackColor = System.Drawing.Color.White
        Me.Groupb323.BorderColor = System.Drawing.Color.Black
        Me.Groupb323.Controls.Add(Me.Groupb324)
        Me.Groupb323.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb323.Location = New System.Drawing.Point(4, 60)
        Me.Groupb323.Name = "Groupb323"
        Me.Groupb323.Size = New System.Drawing.Size(809, 456)
        Me.Groupb323.TabIndex = 139
        Me.Groupb323.TabStop = False
        Me.Groupb323.Text = "Ejecución (artículo 5.1)"
        '
        'Groupb324
        '
        Me.Groupb324.BackColor = System.Drawing.Color.White
        Me.Groupb324.BorderColor = System.Drawing.Color.Black
        Me.Groupb324.Controls.Add(Me.TPanel_P64_01)
        Me.Groupb324.Controls.Add(Me.Groupb326)
        Me.Groupb324.Controls.Add(Me.Groupb325)
        Me.Groupb324.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb324.Location = New System.Drawing.Point(4, 22)
        Me.Groupb324.Name = "Groupb324"
        Me.Groupb324.Size = New System.Drawing.Size(801, 430)
        Me.Groupb324.TabIndex = 167
        Me.Groupb324.TabStop = False
        Me.Groupb324.Text = "Ejecución de las redes de tuberías (artículo 5.1.1) (5.1.1.3 Protecciones)"
        '
        'TPanel_P64_01
        '
        Me.TPanel_P64_01.Alto_fijo = 91
        Me.TPanel_P64_01.Ancho_fijo = 378
        Me.TPanel_P64_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P64_01.Controls.Add(Me.Groupb327)
        Me.TPanel_P64_01.DATO10 = Nothing
        Me.TPanel_P64_01.DATO11 = Nothing
        Me.TPanel_P64_01.DATO11a = Nothing
        Me.TPanel_P64_01.DATO12 = Nothing
        Me.TPanel_P64_01.DATO3 = Nothing
        Me.TPanel_P64_01.DATO8 = Nothing
        Me.TPanel_P64_01.DATO9 = Nothing
        Me.TPanel_P64_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P64_01.Location = New System.Drawing.Point(418, 176)
        Me.TPanel_P64_01.Name = "TPanel_P64_01"
        Me.TPanel_P64_01.Size = New System.Drawing.Size(378, 91)
        Me.TPanel_P64_01.TabIndex = 188
        Me.TPanel_P64_01.Visible = False
        '
        'Groupb327
        '
        Me.Groupb327.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb327.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb327.Controls.Add(Me.Label243)
        Me.Groupb327.Controls.Add(Me.Radio_P64_02_Si_01_Si)
        Me.Groupb327.Controls.Add(Me.Radio_P64_02_Si_01_No)
        Me.Groupb327.Controls.Add(Me.Control_advertencia_P64_02)
        Me.Groupb327.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb327.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb327.Name = "Groupb327"
        Me.Groupb327.Size = New System.Drawing.Size(380, 100)
        Me.Groupb327.TabIndex = 166
        Me.Groupb327.TabStop = False
        Me.Groupb327.Text = Nothing
        '
        'Label243
        '
        Me.Label243.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label243.Location = New System.Drawing.Point(8, 12)
        Me.Label243.Name = "Label243"
        Me.Label243.Size = New System.Drawing.Size(348, 44)
        Me.Label243.TabIndex = 73
        Me.Label243.Text = "¿Serán antivibratorios e igualmente, se utilizarán anclajes y guías flexibles que" & _
            " vayan a estar rígidamente unidos a la estructura del edificio? (apartado 5.1.1." & _
            "3.5.2 HS4)"
        '
        'Radio_P64_02_Si_01_Si
        '
        Me.Radio_P64_02_Si_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P64_02_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P64_02_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P64_02_Si_01_Si.Checked = True
        Me.Radio_P64_02_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P64_02_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P64_02_Si_01_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P64_02_Si_01_Si.Name = "Radio_P64_02_Si_01_Si"
        Me.Radio_P64_02_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P64_02_Si_01_Si.TabIndex = 0
        Me.Radio_P64_02_Si_01_Si.TabStop = True
        Me.Radio_P64_02_Si_01_Si.Tag = "1"
        Me.Radio_P64_02_Si_01_Si.Text = "Si"
        '
        'Radio_P64_02_Si_01_No
        '
        Me.Radio_P64_02_Si_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P64_02_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P64_02_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P64_02_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P64_02_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub

End Class
