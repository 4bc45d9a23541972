Partial Public Class Form_Codigo_Tecnico_DB_HS_S4

    Inherits formulario_resx.form_resx
    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart39()
        Me.Label298.Location = New System.Drawing.Point(8, 12)
        Me.Label298.Name = "Label298"
        Me.Label298.Size = New System.Drawing.Size(746, 30)
        Me.Label298.TabIndex = 73
        Me.Label298.Text = "¿Se montarán sobre bancada de hormigón u otro tipo de material que garantice la s" & _
            "uficiente masa e inercia al conjunto e impida la transmisión de ruidos y vibraci" & _
            "ones al edificio? (apartado 5.1.3.1.2.1 HS4)"
        '
        'Panel_DB_HS4_75
        '
        Me.Panel_DB_HS4_75.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS4_75.Controls.Add(Me.Label294)
        Me.Panel_DB_HS4_75.Controls.Add(Me.Groupb383)
        Me.Panel_DB_HS4_75.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS4_75.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS4_75.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS4_75.Name = "Panel_DB_HS4_75"
        Me.Panel_DB_HS4_75.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS4_75.TabIndex = 579
        '
        'Label294
        '
        Me.Label294.BackColor = System.Drawing.Color.White
        Me.Label294.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label294.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label294.ForeColor = System.Drawing.Color.Black
        Me.Label294.Location = New System.Drawing.Point(5, 8)
        Me.Label294.Name = "Label294"
        Me.Label294.Size = New System.Drawing.Size(807, 40)
        Me.Label294.TabIndex = 128
        Me.Label294.Text = "Construcción (artículo 5). Sección HS 4 Suministro de agua"
        Me.Label294.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb383
        '
        Me.Groupb383.BackColor = System.Drawing.Color.White
        Me.Groupb383.BorderColor = System.Drawing.Color.Black
        Me.Groupb383.Controls.Add(Me.Groupb384)
        Me.Groupb383.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb383.Location = New System.Drawing.Point(4, 60)
        Me.Groupb383.Name = "Groupb383"
        Me.Groupb383.Size = New System.Drawing.Size(809, 456)
        Me.Groupb383.TabIndex = 139
        Me.Groupb383.TabStop = False
        Me.Groupb383.Text = "Ejecución (artículo 5.1)"
        '
        'Groupb384
        '
        Me.Groupb384.BackColor = System.Drawing.Color.White
        Me.Groupb384.BorderColor = System.Drawing.Color.Black
        Me.Groupb384.Controls.Add(Me.TPanel_P75_04)
        Me.Groupb384.Controls.Add(Me.TPanel_P75_04_01)
        Me.Groupb384.Controls.Add(Me.TPanel_P75_03)
        Me.Groupb384.Controls.Add(Me.TPanel_P75_02)
        Me.Groupb384.Controls.Add(Me.TPanel_P75_01)
        Me.Groupb384.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb384.Location = New System.Drawing.Point(4, 22)
        Me.Groupb384.Name = "Groupb384"
        Me.Groupb384.Size = New System.Drawing.Size(801, 430)
        Me.Groupb384.TabIndex = 167
        Me.Groupb384.TabStop = False
        Me.Groupb384.Text = "Ejecución de los sistemas de control de la presión (artículo 5.1.3) (5.1.3.1 Mont" & _
            "aje del grupo de sobreelevación)"
        '
        'TPanel_P75_04
        '
        Me.TPanel_P75_04.Alto_fijo = 63
        Me.TPanel_P75_04.Ancho_fijo = 378
        Me.TPanel_P75_04.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P75_04.Controls.Add(Me.Groupb385)
        Me.TPanel_P75_04.DATO10 = Nothing
        Me.TPanel_P75_04.DATO11 = Nothing
        Me.TPanel_P75_04.DATO11a = Nothing
        Me.TPanel_P75_04.DATO12 = Nothing
        Me.TPanel_P75_04.DATO3 = Nothing
        Me.TPanel_P75_04.DATO8 = Nothing
        Me.TPanel_P75_04.DATO9 = Nothing
        Me.TPanel_P75_04.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P75_04.Location = New System.Drawing.Point(5, 260)
        Me.TPanel_P75_04.Name = "TPanel_P75_04"
        Me.TPanel_P75_04.Size = New System.Drawing.Size(378, 63)
        Me.TPanel_P75_04.TabIndex = 190
        '
        'Groupb385
        '
        Me.Groupb385.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb385.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb385.Controls.Add(Me.Label295)
        Me.Groupb385.Controls.Add(Me.Radio_P75_04_Si)
        Me.Groupb385.Controls.Add(Me.Radio_P75_04_No)
        Me.Groupb385.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb385.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb385.Name = "Groupb385"
        Me.Groupb385.Size = New System.Drawing.Size(380, 72)
        Me.Groupb385.TabIndex = 166
        Me.Groupb385.TabStop = False
        Me.Groupb385.Text = Nothing
        '
        'Label295
        '
        Me.Label295.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label295.Location = New System.Drawing.Point(8, 12)
        Me.Label295.Name = "Label295"
        Me.Label295.Size = New System.Drawing.Size(342, 16)
        Me.Label295.TabIndex = 73
        Me.Label295.Text = "¿Existen bombas de impulsión? (apartado 5.1.3.1.2.7 HS4)"
        '
        'Radio_P75_04_Si
        '
        Me.Radio_P75_04_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P75_04_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P75_04_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P75_04_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P75_04_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P75_04_Si.Location = New System.Drawing.Point(16, 32)
        Me.Radio_P75_04_Si.Name = "Radio_P75_04_Si"
        Me.Radio_P75_04_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P75_04_Si.sPanel = "TPanel_P75_04_01"
        Me.Radio_P75_04_Si.TabIndex = 0
        Me.Radio_P75_04_Si.Tag = "1"
        Me.Radio_P75_04_Si.Text = "Si"
        '
        'Radio_P75_04_No
        '
        Me.Radio_P75_04_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P75_04_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P75_04_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P75_04_No.Checked = True
        Me.Radio_P75_04_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P75_04_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P75_04_No.Location = New System.Drawing.Point(16, 48)
        Me.Radio_P75_04_No.Name = "Radio_P75_04_No"
        Me.Radio_P75_04_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P75_04_No.TabIndex = 1
        Me.Radio_P75_04_No.TabStop = True
        Me.Radio_P75_04_No.Tag = "2"
        Me.Radio_P75_04_No.Text = "No"
        '
        'TPanel_P75_04_01
        '
        Me.TPanel_P75_04_01.Alto_fijo = 63
        Me.TPanel_P75_04_01.Ancho_fijo = 378
        Me.TPanel_P75_04_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P75_04_01.Controls.Add(Me.Groupb386)
        Me.TPanel_P75_04_01.DATO10 = Nothing
        Me.TPanel_P75_04_01.DATO11 = Nothing
        Me.TPanel_P75_04_01.DATO11a = Nothing
        Me.TPanel_P75_04_01.DATO12 = Nothing
        Me.TPanel_P75_04_01.DATO3 = Nothing
        Me.TPanel_P75_04_01.DATO8 = Nothing
        Me.TPanel_P75_04_01.DATO9 = Nothing
        Me.TPanel_P75_04_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P75_04_01.Location = New System.Drawing.Point(418, 260)
        Me.TPanel_P75_04_01.Name = "TPanel_P75_04_01"
        Me.TPanel_P75_04_01.Size = New System.Drawing.Size(378, 63)
        Me.TPanel_P75_04_01.TabIndex = 189
        Me.TPanel_P75_04_01.Visible = False
        '
        'Groupb386
        '
        Me.Groupb386.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb386.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb386.Controls.Add(Me.Label296)
        Me.Groupb386.Controls.Add(Me.Radio_P75_04_Si_01_Si)
        Me.Groupb386.Controls.Add(Me.Radio_P75_04_Si_01_No)
        Me.Groupb386.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb386.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb386.Name = "Groupb386"
        Me.Groupb386.Size = New System.Drawing.Size(380, 72)
        Me.Groupb386.TabIndex = 166
        Me.Groupb386.TabStop = False
        Me.Groupb386.Text = Nothing
        '
        'Label296
        '
        Me.Label296.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label296.Location = New System.Drawing.Point(8, 12)
        Me.Label296.Name = "Label296"
        Me.Label296.Size = New System.Drawing.Size(342, 16)
        Me.Label296.TabIndex = 73
        Me.Label296.Text = "¿Se instalarán sumergidas? (aconsejable)"
        '
        'Radio_P75_04_Si_01_Si
        '
        Me.Radio_P75_04_Si_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P75_04_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P75_04_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P75_04_Si_01_Si.Checked = True
        Me.Radio_P75_04_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P75_04_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P75_04_Si_01_Si.Location = New System.Drawing.Point(16, 32)
        Me.Radio_P75_04_Si_01_Si.Name = "Radio_P75_04_Si_01_Si"
        Me.Radio_P75_04_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P75_04_Si_01_Si.TabIndex = 0
        Me.Radio_P75_04_Si_01_Si.TabStop = True
        Me.Radio_P75_04_Si_01_Si.Tag = "1"
        Me.Radio_P75_04_Si_01_Si.Text = "Si"
        '
        'Radio_P75_04_Si_01_No
        '
        Me.Radio_P75_04_Si_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P75_04_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P75_04_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P75_04_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P75_04_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P75_04_Si_01_No.Location = New System.Drawing.Point(16, 48)
        Me.Radio_P75_04_Si_01_No.Name = "Radio_P75_04_Si_01_No"
        Me.Radio_P75_04_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P75_04_Si_01_No.TabIndex = 1
        Me.Radio_P75_04_Si_01_No.Tag = "2"
        Me.Radio_P75_04_Si_01_No.Text = "No"
        '
        'TPanel_P75_03
        '
        Me.TPanel_P75_03.Alto_fijo = 63
        Me.TPanel_P75_03.Ancho_fijo = 791
        Me.TPanel_P75_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P75_03.Controls.Add(Me.Groupb387)
        Me.TPanel_P75_03.DATO10 = Nothing
        Me.TPanel_P75_03.DATO11 = Nothing
        Me.TPanel_P75_03.DATO11a = Nothing
        Me.TPanel_P75_03.DATO12 = Nothing
        Me.TPanel_P75_03.DATO3 = Nothing
        Me.TPanel_P75_03.DATO8 = Nothing
        Me.TPanel_P75_03.DATO9 = Nothing
        Me.TPanel_P75_03.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P75_03.Location = New System.Drawing.Point(5, 192)
        Me.TPanel_P75_03.Name = "TPanel_P75_03"
        Me.TPanel_P75_03.Size = New System.Drawing.Size(791, 63)
        Me.TPanel_P75_03.TabIndex = 188
        '
        'Groupb387
        '
        Me.Groupb387.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb387.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb387.Controls.Add(Me.Control_advertencia_P75_03)
        Me.Groupb387.Controls.Add(Me.Radio_P75_03_Si)
        Me.Groupb387.Controls.Add(Me.Radio_P75_03_No)
        Me.Groupb387.Controls.Add(Me.Label297)
        Me.Groupb387.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb387.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb387.Name = "Groupb387"
        Me.Groupb387.Size = New System.Drawing.Size(793, 72)
        Me.Groupb387.TabIndex = 166
        Me.Groupb387.TabStop = False
        Me.Groupb387.Text = Nothing
        '
        'Control_advertencia_P75_03
        '
        Me.Control_advertencia_P75_03.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P75_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P75_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P75_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P75_03.Location = New System.Drawing.Point(764, 44)
        Me.Control_advertencia_P75_03.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones  (apartado 5.1.3.1.2.6 HS4)""."
        Me.Control_advertencia_P75_03.Name = "Control_advertencia_P75_03"
        Me.Control_advertencia_P75_03.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P75_03.TabIndex = 75
        Me.Control_advertencia_P75_03.Visible = False
        '
        'Radio_P75_03_Si
        '
        Me.Radio_P75_03_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P75_03_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P75_03_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P75_03_Si.Checked = True
        Me.Radio_P75_03_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P75_03_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P75_03_Si.Location = New System.Drawing.Point(16, 32)
        Me.Radio_P75_03_Si.Name = "Radio_P75_03_Si"
        Me.Radio_P75_03_Si.Size = New System.Drawing.Size(324, 19)
        Me.Radio_P75_03_Si.TabIndex = 0
        Me.Radio_P75_03_Si.TabStop = True
        Me.Radio_P75_03_Si.Tag = "1"
        Me.Radio_P75_03_Si.Text = "Si"
        '
        'Radio_P75_03_No
        '
        Me.Radio_P75_03_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P75_03_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P75_03_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P75_03_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P75_03_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P75_03_No.Location = New System.Drawing.Point(16, 48)
        Me.Radio_P75_03_No.Name = "Radio_P75_03_No"
        Me.Radio_P75_03_No.sAdvertencia = "Control_advertencia_P75_03"
        Me.Radio_P75_03_No.Size = New System.Drawing.Size(324, 19)
        Me.Radio_P75_03_No.TabIndex = 1
        Me.Radio_P75_03_No.Tag = "2"
        Me.Radio_P75_03_No.Text = "No"
        '
        'Label297
        '
        Me.Label297.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label297.Location = New System.Drawing.Point(8, 12)
        Me.Label297.Name = "Label297"
        Me.Label297.Size = New System.Drawing.Size(746, 16)
        Me.Label297.TabIndex = 73
        Me.Label297.Text = "¿Se realizará una adecuada nivelación? (apartado 5.1.3.1.2.6 HS4)"
        '
        'TPanel_P75_02
        '
        Me.TPanel_P75_02.Alto_fijo = 77
        Me.TPanel_P75_02.Ancho_fijo = 791
        Me.TPanel_P75_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P75_02.Controls.Add(Me.Groupb388)
        Me.TPanel_P75_02.DATO10 = Nothing
        Me.TPanel_P75_02.DATO11 = Nothing
        Me.TPanel_P75_02.DATO11a = Nothing
        Me.TPanel_P75_02.DATO12 = Nothing
        Me.TPanel_P75_02.DATO3 = Nothing
        Me.TPanel_P75_02.DATO8 = Nothing
        Me.TPanel_P75_02.DATO9 = Nothing
        Me.TPanel_P75_02.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P75_02.Location = New System.Drawing.Point(5, 110)
        Me.TPanel_P75_02.Name = "TPanel_P75_02"
        Me.TPanel_P75_02.Size = New System.Drawing.Size(791, 77)
        Me.TPanel_P75_02.TabIndex = 187
        '
        'Groupb388
        '
        Me.Groupb388.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb388.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb388.Controls.Add(Me.Control_advertencia_P75_02)
        Me.Groupb388.Controls.Add(Me.Radio_P75_02_Si)
        Me.Groupb388.Controls.Add(Me.Radio_P75_02_No)
        Me.Groupb388.Controls.Add(Me.Label299)
        Me.Groupb388.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb388.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb388.Name = "Groupb388"
        Me.Groupb388.Size = New System.Drawing.Size(793, 86)
        Me.Groupb388.TabIndex = 166
        Me.Groupb388.TabStop = False
        Me.Groupb388.Text = Nothing
        '
        'Control_advertencia_P75_02
        '
        Me.Control_advertencia_P75_02.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P75_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P75_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P75_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P75_02.Location = New System.Drawing.Point(764, 58)
        Me.Control_advertencia_P75_02.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones  (apartado 5.1.3.1.2.5 HS4)""."
        Me.Control_advertencia_P75_02.Name = "Control_advertencia_P75_02"
        Me.Control_advertencia_P75_02.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P75_02.TabIndex = 75
        Me.Control_advertencia_P75_02.Visible = False
        '
        'Radio_P75_02_Si
        '
        Me.Radio_P75_02_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P75_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P75_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P75_02_Si.Checked = True
        Me.Radio_P75_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P75_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P75_02_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P75_02_Si.Name = "Radio_P75_02_Si"
        Me.Radio_P75_02_Si.Size = New System.Drawing.Size(324, 19)
        Me.Radio_P75_02_Si.TabIndex = 0
        Me.Radio_P75_02_Si.TabStop = True
        Me.Radio_P75_02_Si.Tag = "1"
        Me.Radio_P75_02_Si.Text = "Si"
        '
        'Radio_P75_02_No
        '
        Me.Radio_P75_02_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P75_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P75_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P75_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P75_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P75_02_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P75_02_No.Name = "Radio_P75_02_No"
        Me.Radio_P75_02_No.sAdvertencia = "Control_advertencia_P75_02"
        Me.Radio_P75_02_No.Size = New System.Drawing.Size(324, 19)
        Me.Radio_P75_02_No.TabIndex = 1
        Me.Radio_P75_02_No.Tag = "2"
        Me.Radio_P75_02_No.Text = "No"
        '
        'Label299
        '
        Me.Label299.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label299.Location = New System.Drawing.Point(8, 12)
        Me.Label299.Name = "Label299"
        Me.Label299.Size = New System.Drawing.Size(746, 30)
        Me.Label299.TabIndex = 73
        Me.Label299.Text = "¿Se utilizarán los soportes antivibratorios y los manguitos elásticos que cumpla" & _
            "n lo dispuesto en la norma UNE 100 153:1988? (apartado 5.1.3.1.2.5 HS4)"
        '
        'TPanel_P75_01
        '
        Me.TPanel_P75_01.Alto_fijo = 77
        Me.TPanel_P75_01.Ancho_fijo = 791
        Me.TPanel_P75_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P75_01.Controls.Add(Me.Groupb389)
        Me.TPanel_P75_01.DATO10 = Nothing
        Me.TPanel_P75_01.DATO11 = Nothing
        Me.TPanel_P75_01.DATO11a = Nothing
        Me.TPanel_P75_01.DATO12 = Nothing
        Me.TPanel_P75_01.DATO3 = Nothing
        Me.TPanel_P75_01.DATO8 = Nothing
        Me.TPanel_P75_01.DATO9 = Nothing
        Me.TPanel_P75_01.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P75_01.Location = New System.Drawing.Point(5, 28)
        Me.TPanel_P75_01.Name = "TPanel_P75_01"
        Me.TPanel_P75_01.Size = New System.Drawing.Size(791, 77)
        Me.TPanel_P75_01.TabIndex = 186
        '
        'Groupb389
        '
        Me.Groupb389.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb389.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb389.Controls.Add(Me.Control_advertencia_P75_01)
        Me.Groupb389.Controls.Add(Me.Radio_P75_01_Si)
        Me.Groupb389.Controls.Add(Me.Radio_P75_01_No)
        Me.Groupb389.Controls.Add(Me.Label300)
        Me.Groupb389.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb389.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb389.Name = "Groupb389"
        Me.Groupb389.Size = New System.Drawing.Size(793, 86)
        Me.Groupb389.TabIndex = 166
        Me.Groupb389.TabStop = False
        Me.Groupb389.Text = Nothing
        '
        'Control_advertencia_P75_01
        '
        Me.Control_advertencia_P75_01.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P75_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P75_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P75_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P75_01.Location = New System.Drawing.Point(764, 58)
        Me.Control_advertencia_P75_01.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones  (apartado 5.1.3.1.2.4 HS4)""."
        Me.Control_advertencia_P75_01.Name = "Control_advertencia_P75_01"
        Me.Control_advertencia_P75_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P75_01.TabIndex = 75
        Me.Control_advertencia_P75_01.Visible = False
        '
        'Radio_P75_01_Si
        '
        Me.Radio_P75_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P75_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P75_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P75_01_Si.Checked = True
        Me.Radio_P75_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P75_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P75_01_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P75_01_Si.Name = "Radio_P75_01_Si"
        Me.Radio_P75_01_Si.Size = New System.Drawing.Size(324, 19)
        Me.Radio_P75_01_Si.TabIndex = 0
        Me.Radio_P75_01_Si.TabStop = True
        Me.Radio_P75_01_Si.Tag = "1"
        Me.Radio_P75_01_Si.Text = "Si"
        '
        'Radio_P75_01_No
        '
        Me.Radio_P75_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P75_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P75_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P75_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P75_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P75_01_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P75_01_No.Name = "Radio_P75_01_No"
        Me.Radio_P75_01_No.sAdvertencia = "Control_advertencia_P75_01"
        Me.Radio_P75_01_No.Size = New System.Drawing.Size(324, 19)
        Me.Radio_P75_01_No.TabIndex = 1
        Me.Radio_P75_01_No.Tag = "2"
        Me.Radio_P75_01_No.Text = "No"
        '
        'Label300
        '
        Me.Label300.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label300.Location = New System.Drawing.Point(8, 12)
        Me.Label300.Name = "Label300"
        Me.Label300.Size = New System.Drawing.Size(746, 30)
        Me.Label300.TabIndex = 73
        Me.Label300.Text = "¿Los sistemas antivibratorios tendrán unos valores de transmisibilidad t inferior" & _
            "es a los establecidos en el apartado correspondiente del DB-HR? (apartado 5.1.3." & _
            "1.2.4 HS4)"
        '
        'Panel_DB_HS4_76
        '
        Me.Panel_DB_HS4_76.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS4_76.Controls.Add(Me.Label301)
        Me.Panel_DB_HS4_76.Controls.Add(Me.Groupb390)
        Me.Panel_DB_HS4_76.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS4_76.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS4_76.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS4_76.Name = "Panel_DB_HS4_76"
        Me.Panel_DB_HS4_76.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS4_76.TabIndex = 580
        '
        'Label301
        '
        Me.Label301.BackColor = System.Drawing.Color.White
        Me.Label301.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label301.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label301.ForeColor = System.Drawing.Color.Black
        Me.Label301.Location = New System.Drawing.Point(5, 8)
        Me.Label301.Name = "Label301"
        Me.Label301.Size = New System.Drawing.Size(807, 40)
        Me.Label301.TabIndex = 128
        Me.Label301.Text = "Construcción (artículo 5). Sección HS 4 Suministro de agua"
        Me.Label301.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb390
        '
        Me.Groupb390.BackColor = System.Drawing.Color.White
        Me.Groupb390.BorderColor = System.Drawing.Color.Black
        Me.Groupb390.Controls.Add(Me.Groupb391)
        Me.Groupb390.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb390.Location = New System.Drawing.Point(4, 60)
        Me.Groupb390.Name = "Groupb390"
        Me.Groupb390.Size = New System.Drawing.Size(809, 456)
        Me.Groupb390.TabIndex = 139
        Me.Groupb390.TabStop = False
        Me.Groupb390.Text = "Ejecución (artículo 5.1)"
        '
        'Groupb391
        '
        Me.Groupb391.BackColor = System.Drawing.Color.White
        Me.Groupb391.BorderColor = System.Drawing.Color.Black
        Me.Groupb391.Controls.Add(Me.Groupb392)
        Me.Groupb391.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb391.Location = New System.Drawing.Point(4, 22)
        Me.Groupb391.Name = "Groupb391"
        Me.Groupb391.Size = New System.Drawing.Size(801, 430)
        Me.Groupb391.TabIndex = 167
        Me.Groupb391.TabStop = False
        Me.Groupb391.Text = "Ejecución de los sistemas de control de la presión (artículo 5.1.3) (5.1.3.1 Mont" & _
            "aje del grupo de sobreelevación)"
        '
        'Groupb392
        '
        Me.Groupb392.BackColor = System.Drawing.Color.White
        Me.Groupb392.BorderColor = System.Drawing.Color.Black
        Me.Groupb392.Controls.Add(Me.Radio_P76_01_Si)
        Me.Groupb392.Controls.Add(Me.Radio_P76_01_No)
        Me.Groupb392.Controls.Add(Me.Label302)
        Me.Groupb392.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb392.Location = New System.Drawing.Point(4, 20)
        Me.Groupb392.Name = "Groupb392"
        Me.Groupb392.Size = New System.Drawing.Size(793, 72)
        Me.Groupb392.TabIndex = 187
        Me.Groupb392.TabStop = False
        Me.Groupb392.Text = Nothing
        '
        'Radio_P76_01_Si
        '
        Me.Radio_P76_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P76_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P76_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P76_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P76_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P76_01_Si.Location = New System.Drawing.Point(16, 32)
        Me.Radio_P76_01_Si.Name = "Radio_P76_01_Si"
        Me.Radio_P76_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P76_01_Si.TabIndex = 0
        Me.Radio_P76_01_Si.Tag = "1"
        Me.Radio_P76_01_Si.Text = "Si"
        '
        'Radio_P76_01_No
        '
        Me.Radio_P76_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P76_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P76_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P76_01_No.Checked = True
        Me.Radio_P76_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P76_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P76_01_No.Location = New System.Drawing.Point(16, 48)
        Me.Radio_P76_01_No.Name = "Radio_P76_01_No"
        Me.Radio_P76_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P76_01_No.TabIndex = 1
        Me.Radio_P76_01_No.TabStop = True
        Me.Radio_P76_01_No.Tag = "2"
        Me.Radio_P76_01_No.Text = "No"
        '
        'Label302
        '
        Me.Label302.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label302.Location = New System.Drawing.Point(8, 12)
        Me.Label302.Name = "Label302"
        Me.Label302.Size = New System.Drawing.Size(736, 16)
        Me.Label302.TabIndex = 73
        Me.Label302.Text = "¿Existen depósito de presión? (apartado 5.1.3.1.3 HS4)"
        '
        'Panel_DB_HS4_77
        '
        Me.Panel_DB_HS4_77.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS4_77.Controls.Add(Me.Label303)
        Me.Panel_DB_HS4_77.Controls.Add(Me.Groupb393)
        Me.Panel_DB_HS4_77.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS4_77.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS4_77.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS4_77.Name = "Panel_DB_HS4_77"
        Me.Panel_DB_HS4_77.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS4_77.TabIndex = 581
        '
        'Label303
        '
        Me.Label303.BackColor = System.Drawing.Color.White
        Me.Label303.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label303.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label303.ForeColor = System.Drawing.Color.Black
        Me.Label303.Location = New System.Drawing.Point(5, 8)
        Me.Label303.Name = "Label303"
        Me.Label303.Size = New System.Drawing.Size(807, 40)
        Me.Label303.TabIndex = 128
        Me.Label303.Text = "Construcción (artículo 5). Sección HS 4 Suministro de agua"
        Me.Label303.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb393
        '
        Me.Groupb393.BackColor = System.Drawing.Color.White
        Me.Groupb393.BorderColor = System.Drawing.Color.Black
        Me.Groupb393.Controls.Add(Me.Groupb394)
        Me.Groupb393.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb393.Location = New System.Drawing.Point(4, 60)
        Me.Groupb393.Name = "Groupb393"
        Me.Groupb393.Size = New System.Drawing.Size(809, 456)
        Me.Groupb393.TabIndex = 139
        Me.Groupb393.TabStop = False
        Me.Groupb393.Text = "Ejecución (artículo 5.1)"
        '
        'Groupb394
        '
        Me.Groupb394.BackColor = System.Drawing.Color.White
        Me.Groupb394.BorderColor = System.Drawing.Color.Black
        Me.Groupb394.Controls.Add(Me.TPanel_P77_04)
        Me.Groupb394.Controls.Add(Me.TPanel_P77_03)
        Me.Groupb394.Controls.Add(Me.TPanel_P77_02)
        Me.Groupb394.Controls.Add(Me.TPanel_P77_01)
        Me.Groupb394.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb394.Location = New System.Drawing.Point(4, 22)
        Me.Groupb394.Name = "Groupb394"
        Me.Groupb394.Size = New System.Drawing.Size(801, 430)
        Me.Groupb394.TabIndex = 167
        Me.Groupb394.TabStop = False
        Me.Groupb394.Text = "Ejecución de los sistemas de control de la presión (artículo 5.1.3) (5.1.3.1 Mont" & _
            "aje del grupo de sobreelevación)"
        '
        'TPanel_P77_04
        '
        Me.TPanel_P77_04.Alto_fijo = 77
        Me.TPanel_P77_04.Ancho_fijo = 791
        Me.TPanel_P77_04.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P77_04.Controls.Add(Me.Groupb395)
        Me.TPanel_P77_04.DATO10 = Nothing
        Me.TPanel_P77_04.DATO11 = Nothing
        Me.TPanel_P77_04.DATO11a = Nothing
        Me.TPanel_P77_04.DATO12 = Nothing
        Me.TPanel_P77_04.DATO3 = Nothing
        Me.TPanel_P77_04.DATO8 = Nothing
        Me.TPanel_P77_04.DATO9 = Nothing
        Me.TPanel_P77_04.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P77_04.Location = New System.Drawing.Point(5, 290)
        Me.TPanel_P77_04.Name = "TPanel_P77_04"
        Me.TPanel_P77_04.Size = New System.Drawing.Size(791, 77)
        Me.TPanel_P77_04.TabIndex = 188
        '
        'Groupb395
        '
        Me.Groupb395.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb395.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb395.Controls.Add(Me.Control_advertencia_P77_04)
        Me.Groupb395.Controls.Add(Me.Radio_P77_04_Si)
        Me.Groupb395.Controls.Add(Me.Radio_P77_04_No)
        Me.Groupb395.Controls.Add(Me.Label304)
        Me.Groupb395.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb395.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb395.Name = "Groupb395"
        Me.Groupb395.Size = New System.Drawing.Size(793, 86)
        Me.Groupb395.TabIndex = 166
        Me.Groupb395.TabStop = False
        Me.Groupb395.Text = Nothing
        '
        'Control_advertencia_P77_04
        '
        Me.Control_advertencia_P77_04.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P77_04.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P77_04.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P77_04.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P77_04.Location = New System.Drawing.Point(764, 58)
        Me.Control_advertencia_P77_04.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones  (apartado 5.1.3.1.3.3 HS4)""."
        Me.Control_advertencia_P77_04.Name = "Control_advertencia_P77_04"
        Me.Control_advertencia_P77_04.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P77_04.TabIndex = 75
        Me.Control_advertencia_P77_04.Visible = False
        '
        'Radio_P77_04_Si
        '
        Me.Radio_P77_04_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P77_04_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P77_04_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P77_04_Si.Checked = True
        Me.Radio_P77_04_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P77_04_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P77_04_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P77_04_Si.Name = "Radio_P77_04_Si"
        Me.Radio_P77_04_Si.Size = New System.Drawing.Size(324, 19)
        Me.Radio_P77_04_Si.TabIndex = 0
        Me.Radio_P77_04_Si.TabStop = True
        Me.Radio_P77_04_Si.Tag = "1"
        Me.Radio_P77_04_Si.Text = "Si"
        '
        'Radio_P77_04_No
        '
        Me.Radio_P77_04_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P77_04_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P77_04_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P77_04_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P77_04_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P77_04_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P77_04_No.Name = "Radio_P77_04_No"
        Me.Radio_P77_04_No.sAdvertencia = "Control_advertencia_P77_04"
        Me.Radio_P77_04_No.Size = New System.Drawing.Size(324, 19)
        Me.Radio_P77_04_No.TabIndex = 1
        Me.Radio_P77_04_No.Tag = "2"
    End Sub
End Class
