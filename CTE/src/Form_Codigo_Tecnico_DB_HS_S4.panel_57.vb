Partial Public Class Form_Codigo_Tecnico_DB_HS_S4
    Inherits formulario_resx.form_resx

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart29()
        '
        'Label185
        '
        Me.Label185.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label185.Location = New System.Drawing.Point(8, 12)
        Me.Label185.Name = "Label185"
        Me.Label185.Size = New System.Drawing.Size(342, 60)
        Me.Label185.TabIndex = 73
        Me.Label185.Text = "¿Existen tubos de acero galvanizado empotrados para transporte de agua Caliente?"
        '
        'Radio_P56_04_Si
        '
        Me.Radio_P56_04_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P56_04_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P56_04_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P56_04_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P56_04_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P56_04_Si.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P56_04_Si.Name = "Radio_P56_04_Si"
        Me.Radio_P56_04_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P56_04_Si.sPanel = "TPanel_P56_04_01"
        Me.Radio_P56_04_Si.TabIndex = 0
        Me.Radio_P56_04_Si.Tag = "1"
        Me.Radio_P56_04_Si.Text = "Si"
        '
        'Radio_P56_04_No
        '
        Me.Radio_P56_04_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P56_04_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P56_04_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P56_04_No.Checked = True
        Me.Radio_P56_04_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P56_04_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P56_04_No.Location = New System.Drawing.Point(16, 92)
        Me.Radio_P56_04_No.Name = "Radio_P56_04_No"
        Me.Radio_P56_04_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P56_04_No.TabIndex = 1
        Me.Radio_P56_04_No.TabStop = True
        Me.Radio_P56_04_No.Tag = "2"
        Me.Radio_P56_04_No.Text = "No"
        '
        'TPanel_P56_04_01
        '
        Me.TPanel_P56_04_01.Alto_fijo = 107
        Me.TPanel_P56_04_01.Ancho_fijo = 378
        Me.TPanel_P56_04_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P56_04_01.Controls.Add(Me.Groupb271)
        Me.TPanel_P56_04_01.DATO10 = Nothing
        Me.TPanel_P56_04_01.DATO11 = Nothing
        Me.TPanel_P56_04_01.DATO11a = Nothing
        Me.TPanel_P56_04_01.DATO12 = Nothing
        Me.TPanel_P56_04_01.DATO3 = Nothing
        Me.TPanel_P56_04_01.DATO8 = Nothing
        Me.TPanel_P56_04_01.DATO9 = Nothing
        Me.TPanel_P56_04_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P56_04_01.Location = New System.Drawing.Point(418, 304)
        Me.TPanel_P56_04_01.Name = "TPanel_P56_04_01"
        Me.TPanel_P56_04_01.Size = New System.Drawing.Size(378, 107)
        Me.TPanel_P56_04_01.TabIndex = 189
        Me.TPanel_P56_04_01.Visible = False
        '
        'Groupb271
        '
        Me.Groupb271.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb271.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb271.Controls.Add(Me.Label186)
        Me.Groupb271.Controls.Add(Me.Radio_P56_04_Si_01_Si)
        Me.Groupb271.Controls.Add(Me.Radio_P56_04_Si_01_No)
        Me.Groupb271.Controls.Add(Me.Control_advertencia_P56_03)
        Me.Groupb271.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb271.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb271.Name = "Groupb271"
        Me.Groupb271.Size = New System.Drawing.Size(380, 116)
        Me.Groupb271.TabIndex = 166
        Me.Groupb271.TabStop = False
        Me.Groupb271.Text = Nothing
        '
        'Label186
        '
        Me.Label186.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label186.Location = New System.Drawing.Point(8, 12)
        Me.Label186.Name = "Label186"
        Me.Label186.Size = New System.Drawing.Size(342, 60)
        Me.Label186.TabIndex = 73
        Me.Label186.Text = "¿Se protegerá la corrosión preferentemente con una coquilla o envoltura aislante " & _
            "de un material que no absorba humedad y que permita las dilataciones y contraccio" & _
            "nes provocadas por las variaciones de temperatura?  (apartado 5.1.1.3.1.3)   "
        '
        'Radio_P56_04_Si_01_Si
        '
        Me.Radio_P56_04_Si_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P56_04_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P56_04_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P56_04_Si_01_Si.Checked = True
        Me.Radio_P56_04_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P56_04_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P56_04_Si_01_Si.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P56_04_Si_01_Si.Name = "Radio_P56_04_Si_01_Si"
        Me.Radio_P56_04_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P56_04_Si_01_Si.TabIndex = 0
        Me.Radio_P56_04_Si_01_Si.TabStop = True
        Me.Radio_P56_04_Si_01_Si.Tag = "1"
        Me.Radio_P56_04_Si_01_Si.Text = "Si"
        '
        'Radio_P56_04_Si_01_No
        '
        Me.Radio_P56_04_Si_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P56_04_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P56_04_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P56_04_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P56_04_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P56_04_Si_01_No.Location = New System.Drawing.Point(16, 92)
        Me.Radio_P56_04_Si_01_No.Name = "Radio_P56_04_Si_01_No"
        Me.Radio_P56_04_Si_01_No.sAdvertencia = "Control_advertencia_P56_03"
        Me.Radio_P56_04_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P56_04_Si_01_No.TabIndex = 1
        Me.Radio_P56_04_Si_01_No.Tag = "2"
        Me.Radio_P56_04_Si_01_No.Text = "No"
        '
        'Control_advertencia_P56_03
        '
        Me.Control_advertencia_P56_03.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P56_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P56_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P56_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P56_03.Location = New System.Drawing.Point(351, 88)
        Me.Control_advertencia_P56_03.mensaxe = "ADVERTENCIA: ""Los tubos de acero galvanizado empotrados para transporte de agua f" & _
            "ría se recubrirán con una lechada de cemento (apartado 5.1.1.3.1.3 HS4)""."
        Me.Control_advertencia_P56_03.Name = "Control_advertencia_P56_03"
        Me.Control_advertencia_P56_03.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P56_03.TabIndex = 74
        Me.Control_advertencia_P56_03.Visible = False
        '
        'TPanel_P56_03
        '
        Me.TPanel_P56_03.Alto_fijo = 91
        Me.TPanel_P56_03.Ancho_fijo = 378
        Me.TPanel_P56_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P56_03.Controls.Add(Me.Groupb272)
        Me.TPanel_P56_03.DATO10 = Nothing
        Me.TPanel_P56_03.DATO11 = Nothing
        Me.TPanel_P56_03.DATO11a = Nothing
        Me.TPanel_P56_03.DATO12 = Nothing
        Me.TPanel_P56_03.DATO3 = Nothing
        Me.TPanel_P56_03.DATO8 = Nothing
        Me.TPanel_P56_03.DATO9 = Nothing
        Me.TPanel_P56_03.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P56_03.Location = New System.Drawing.Point(5, 206)
        Me.TPanel_P56_03.Name = "TPanel_P56_03"
        Me.TPanel_P56_03.Size = New System.Drawing.Size(378, 91)
        Me.TPanel_P56_03.TabIndex = 186
        '
        'Groupb272
        '
        Me.Groupb272.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb272.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb272.Controls.Add(Me.Label187)
        Me.Groupb272.Controls.Add(Me.Radio_P56_03_Si)
        Me.Groupb272.Controls.Add(Me.Radio_P56_03_No)
        Me.Groupb272.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb272.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb272.Name = "Groupb272"
        Me.Groupb272.Size = New System.Drawing.Size(380, 100)
        Me.Groupb272.TabIndex = 166
        Me.Groupb272.TabStop = False
        Me.Groupb272.Text = Nothing
        '
        'Label187
        '
        Me.Label187.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label187.Location = New System.Drawing.Point(8, 12)
        Me.Label187.Name = "Label187"
        Me.Label187.Size = New System.Drawing.Size(342, 44)
        Me.Label187.TabIndex = 73
        Me.Label187.Text = "¿Existen tubos de acero enterrados o empotrado que discurran por cubiertas de horm" & _
            "igón?"
        '
        'Radio_P56_03_Si
        '
        Me.Radio_P56_03_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P56_03_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P56_03_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P56_03_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P56_03_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P56_03_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P56_03_Si.Name = "Radio_P56_03_Si"
        Me.Radio_P56_03_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P56_03_Si.sPanel = "TPanel_P56_03_01"
        Me.Radio_P56_03_Si.TabIndex = 0
        Me.Radio_P56_03_Si.Tag = "1"
        Me.Radio_P56_03_Si.Text = "Si"
        '
        'Radio_P56_03_No
        '
        Me.Radio_P56_03_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P56_03_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P56_03_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P56_03_No.Checked = True
        Me.Radio_P56_03_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P56_03_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P56_03_No.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P56_03_No.Name = "Radio_P56_03_No"
        Me.Radio_P56_03_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P56_03_No.TabIndex = 1
        Me.Radio_P56_03_No.TabStop = True
        Me.Radio_P56_03_No.Tag = "2"
        Me.Radio_P56_03_No.Text = "No"
        '
        'TPanel_P56_03_01
        '
        Me.TPanel_P56_03_01.Alto_fijo = 91
        Me.TPanel_P56_03_01.Ancho_fijo = 378
        Me.TPanel_P56_03_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P56_03_01.Controls.Add(Me.Groupb273)
        Me.TPanel_P56_03_01.DATO10 = Nothing
        Me.TPanel_P56_03_01.DATO11 = Nothing
        Me.TPanel_P56_03_01.DATO11a = Nothing
        Me.TPanel_P56_03_01.DATO12 = Nothing
        Me.TPanel_P56_03_01.DATO3 = Nothing
        Me.TPanel_P56_03_01.DATO8 = Nothing
        Me.TPanel_P56_03_01.DATO9 = Nothing
        Me.TPanel_P56_03_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P56_03_01.Location = New System.Drawing.Point(418, 206)
        Me.TPanel_P56_03_01.Name = "TPanel_P56_03_01"
        Me.TPanel_P56_03_01.Size = New System.Drawing.Size(378, 91)
        Me.TPanel_P56_03_01.TabIndex = 182
        Me.TPanel_P56_03_01.Visible = False
        '
        'Groupb273
        '
        Me.Groupb273.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb273.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb273.Controls.Add(Me.Label188)
        Me.Groupb273.Controls.Add(Me.Radio_P56_03_Si_01_Si)
        Me.Groupb273.Controls.Add(Me.Radio_P56_03_Si_01_No)
        Me.Groupb273.Controls.Add(Me.Control_advertencia_P56_02)
        Me.Groupb273.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb273.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb273.Name = "Groupb273"
        Me.Groupb273.Size = New System.Drawing.Size(380, 100)
        Me.Groupb273.TabIndex = 166
        Me.Groupb273.TabStop = False
        Me.Groupb273.Text = Nothing
        '
        'Label188
        '
        Me.Label188.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label188.Location = New System.Drawing.Point(8, 12)
        Me.Label188.Name = "Label188"
        Me.Label188.Size = New System.Drawing.Size(342, 44)
        Me.Label188.TabIndex = 73
        Me.Label188.Text = "¿Se protegerá la corrosión disponiendo de manera adicional a la envuelta del tubo" & _
            " de una lámina de retención de 1 m de ancho entre éstos y el hormigón? (apartado" & _
            " 5.1.1.3.1.2.a)"
        '
        'Radio_P56_03_Si_01_Si
        '
        Me.Radio_P56_03_Si_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P56_03_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P56_03_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P56_03_Si_01_Si.Checked = True
        Me.Radio_P56_03_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P56_03_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P56_03_Si_01_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P56_03_Si_01_Si.Name = "Radio_P56_03_Si_01_Si"
        Me.Radio_P56_03_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P56_03_Si_01_Si.TabIndex = 0
        Me.Radio_P56_03_Si_01_Si.TabStop = True
        Me.Radio_P56_03_Si_01_Si.Tag = "1"
        Me.Radio_P56_03_Si_01_Si.Text = "Si"
        '
        'Radio_P56_03_Si_01_No
        '
        Me.Radio_P56_03_Si_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P56_03_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P56_03_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P56_03_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P56_03_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P56_03_Si_01_No.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P56_03_Si_01_No.Name = "Radio_P56_03_Si_01_No"
        Me.Radio_P56_03_Si_01_No.sAdvertencia = "Control_advertencia_P56_02"
        Me.Radio_P56_03_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P56_03_Si_01_No.TabIndex = 1
        Me.Radio_P56_03_Si_01_No.Tag = "2"
        Me.Radio_P56_03_Si_01_No.Text = "No"
        '
        'Control_advertencia_P56_02
        '
        Me.Control_advertencia_P56_02.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P56_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P56_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P56_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P56_02.Location = New System.Drawing.Point(351, 72)
        Me.Control_advertencia_P56_02.mensaxe = "ADVERTENCIA: ""Para los tubos de acero que discurran por cubiertas de hormigón se " & _
            "dispondrá de manera adicional a la envuelta del tubo de una lámina de retenció" & _
            "n de 1 m de ancho entre éstos y el hormigón. (apartado 5.1.1.3.1.4 HS4)""."
        Me.Control_advertencia_P56_02.Name = "Control_advertencia_P56_02"
        Me.Control_advertencia_P56_02.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P56_02.TabIndex = 74
        Me.Control_advertencia_P56_02.Visible = False
        '
        'TPanel_P56_02
        '
        Me.TPanel_P56_02.Alto_fijo = 77
        Me.TPanel_P56_02.Ancho_fijo = 378
        Me.TPanel_P56_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P56_02.Controls.Add(Me.Groupb274)
        Me.TPanel_P56_02.DATO10 = Nothing
        Me.TPanel_P56_02.DATO11 = Nothing
        Me.TPanel_P56_02.DATO11a = Nothing
        Me.TPanel_P56_02.DATO12 = Nothing
        Me.TPanel_P56_02.DATO3 = Nothing
        Me.TPanel_P56_02.DATO8 = Nothing
        Me.TPanel_P56_02.DATO9 = Nothing
        Me.TPanel_P56_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P56_02.Location = New System.Drawing.Point(5, 124)
        Me.TPanel_P56_02.Name = "TPanel_P56_02"
        Me.TPanel_P56_02.Size = New System.Drawing.Size(378, 77)
        Me.TPanel_P56_02.TabIndex = 188
        '
        'Groupb274
        '
        Me.Groupb274.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb274.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb274.Controls.Add(Me.Label189)
        Me.Groupb274.Controls.Add(Me.Radio_P56_02_Si)
        Me.Groupb274.Controls.Add(Me.Radio_P56_02_No)
        Me.Groupb274.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb274.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb274.Name = "Groupb274"
        Me.Groupb274.Size = New System.Drawing.Size(380, 86)
        Me.Groupb274.TabIndex = 166
        Me.Groupb274.TabStop = False
        Me.Groupb274.Text = Nothing
        '
        'Label189
        '
        Me.Label189.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label189.Location = New System.Drawing.Point(8, 12)
        Me.Label189.Name = "Label189"
        Me.Label189.Size = New System.Drawing.Size(342, 30)
        Me.Label189.TabIndex = 73
        Me.Label189.Text = "¿Existen tubos de acero al exterior y al aire libre?"
        '
        'Radio_P56_02_Si
        '
        Me.Radio_P56_02_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P56_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P56_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P56_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P56_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P56_02_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P56_02_Si.Name = "Radio_P56_02_Si"
        Me.Radio_P56_02_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P56_02_Si.sPanel = "TPanel_P56_02_01"
        Me.Radio_P56_02_Si.TabIndex = 0
        Me.Radio_P56_02_Si.Tag = "1"
        Me.Radio_P56_02_Si.Text = "Si"
        '
        'Radio_P56_02_No
        '
        Me.Radio_P56_02_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P56_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P56_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P56_02_No.Checked = True
        Me.Radio_P56_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P56_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P56_02_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P56_02_No.Name = "Radio_P56_02_No"
        Me.Radio_P56_02_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P56_02_No.TabIndex = 1
        Me.Radio_P56_02_No.TabStop = True
        Me.Radio_P56_02_No.Tag = "2"
        Me.Radio_P56_02_No.Text = "No"
        '
        'TPanel_P56_01
        '
        Me.TPanel_P56_01.Alto_fijo = 91
        Me.TPanel_P56_01.Ancho_fijo = 378
        Me.TPanel_P56_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P56_01.Controls.Add(Me.Groupb275)
        Me.TPanel_P56_01.DATO10 = Nothing
        Me.TPanel_P56_01.DATO11 = Nothing
        Me.TPanel_P56_01.DATO11a = Nothing
        Me.TPanel_P56_01.DATO12 = Nothing
        Me.TPanel_P56_01.DATO3 = Nothing
        Me.TPanel_P56_01.DATO8 = Nothing
        Me.TPanel_P56_01.DATO9 = Nothing
        Me.TPanel_P56_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P56_01.Location = New System.Drawing.Point(5, 28)
        Me.TPanel_P56_01.Name = "TPanel_P56_01"
        Me.TPanel_P56_01.Size = New System.Drawing.Size(378, 91)
        Me.TPanel_P56_01.TabIndex = 187
        '
        'Groupb275
        '
        Me.Groupb275.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb275.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb275.Controls.Add(Me.Label190)
        Me.Groupb275.Controls.Add(Me.Radio_P56_01_Si)
        Me.Groupb275.Controls.Add(Me.Radio_P56_01_No)
        Me.Groupb275.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb275.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb275.Name = "Groupb275"
        Me.Groupb275.Size = New System.Drawing.Size(380, 100)
        Me.Groupb275.TabIndex = 166
        Me.Groupb275.TabStop = False
        Me.Groupb275.Text = Nothing
        '
        'Label190
        '
        Me.Label190.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label190.Location = New System.Drawing.Point(8, 12)
        Me.Label190.Name = "Label190"
        Me.Label190.Size = New System.Drawing.Size(342, 44)
        Me.Label190.TabIndex = 73
        Me.Label190.Text = "¿Existen tubos de acero enterrados o empotrados?"
        '
        'Radio_P56_01_Si
        '
        Me.Radio_P56_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P56_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P56_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P56_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P56_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P56_01_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P56_01_Si.Name = "Radio_P56_01_Si"
        Me.Radio_P56_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P56_01_Si.sPanel = "TPanel_P56_01_01"
        Me.Radio_P56_01_Si.TabIndex = 0
        Me.Radio_P56_01_Si.Tag = "1"
        Me.Radio_P56_01_Si.Text = "Si"
        '
        'Radio_P56_01_No
        '
        Me.Radio_P56_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P56_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P56_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P56_01_No.Checked = True
        Me.Radio_P56_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P56_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P56_01_No.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P56_01_No.Name = "Radio_P56_01_No"
        Me.Radio_P56_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P56_01_No.TabIndex = 1
        Me.Radio_P56_01_No.TabStop = True
        Me.Radio_P56_01_No.Tag = "2"
        Me.Radio_P56_01_No.Text = "No"
        '
        'TPanel_P56_02_01
        '
        Me.TPanel_P56_02_01.Alto_fijo = 77
        Me.TPanel_P56_02_01.Ancho_fijo = 378
        Me.TPanel_P56_02_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P56_02_01.Controls.Add(Me.Groupb276)
        Me.TPanel_P56_02_01.DATO10 = Nothing
        Me.TPanel_P56_02_01.DATO11 = Nothing
        Me.TPanel_P56_02_01.DATO11a = Nothing
        Me.TPanel_P56_02_01.DATO12 = Nothing
        Me.TPanel_P56_02_01.DATO3 = Nothing
        Me.TPanel_P56_02_01.DATO8 = Nothing
        Me.TPanel_P56_02_01.DATO9 = Nothing
        Me.TPanel_P56_02_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P56_02_01.Location = New System.Drawing.Point(418, 124)
        Me.TPanel_P56_02_01.Name = "TPanel_P56_02_01"
        Me.TPanel_P56_02_01.Size = New System.Drawing.Size(378, 77)
        Me.TPanel_P56_02_01.TabIndex = 185
        Me.TPanel_P56_02_01.Visible = False
        '
        'Groupb276
        '
        Me.Groupb276.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb276.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb276.Controls.Add(Me.Label194)
        Me.Groupb276.Controls.Add(Me.Radio_P56_02_Si_01_Si)
        Me.Groupb276.Controls.Add(Me.Radio_P56_02_Si_01_No)
        Me.Groupb276.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb276.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb276.Name = "Groupb276"
        Me.Groupb276.Size = New System.Drawing.Size(380, 86)
        Me.Groupb276.TabIndex = 166
        Me.Groupb276.TabStop = False
        Me.Groupb276.Text = Nothing
        '
        'Label194
        '
        Me.Label194.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label194.Location = New System.Drawing.Point(8, 12)
        Me.Label194.Name = "Label194"
        Me.Label194.Size = New System.Drawing.Size(342, 30)
        Me.Label194.TabIndex = 73
        Me.Label194.Text = "¿Los tubos de acero al exterior y al aire libre irán protegidos, además, con recu" & _
            "brimientos de cinc? (apartado 5.1.1.3.1.4)"
        '
        'Radio_P56_02_Si_01_Si
        '
        Me.Radio_P56_02_Si_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P56_02_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P56_02_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P56_02_Si_01_Si.Checked = True
        Me.Radio_P56_02_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P56_02_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P56_02_Si_01_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P56_02_Si_01_Si.Name = "Radio_P56_02_Si_01_Si"
        Me.Radio_P56_02_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P56_02_Si_01_Si.TabIndex = 0
        Me.Radio_P56_02_Si_01_Si.TabStop = True
        Me.Radio_P56_02_Si_01_Si.Tag = "1"
        Me.Radio_P56_02_Si_01_Si.Text = "Si"
        '
        'Radio_P56_02_Si_01_No
        '
        Me.Radio_P56_02_Si_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P56_02_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P56_02_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P56_02_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P56_02_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P56_02_Si_01_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P56_02_Si_01_No.Name = "Radio_P56_02_Si_01_No"
        Me.Radio_P56_02_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P56_02_Si_01_No.TabIndex = 1
        Me.Radio_P56_02_Si_01_No.Tag = "2"
        Me.Radio_P56_02_Si_01_No.Text = "No"
        '
        'TPanel_P56_01_01
        '
        Me.TPanel_P56_01_01.Alto_fijo = 91
        Me.TPanel_P56_01_01.Ancho_fijo = 378
        Me.TPanel_P56_01_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P56_01_01.Controls.Add(Me.Groupb277)
        Me.TPanel_P56_01_01.DATO10 = Nothing
        Me.TPanel_P56_01_01.DATO11 = Nothing
        Me.TPanel_P56_01_01.DATO11a = Nothing
        Me.TPanel_P56_01_01.DATO12 = Nothing
        Me.TPanel_P56_01_01.DATO3 = Nothing
        Me.TPanel_P56_01_01.DATO8 = Nothing
        Me.TPanel_P56_01_01.DATO9 = Nothing
        Me.TPanel_P56_01_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P56_01_01.Location = New System.Drawing.Point(418, 28)
        Me.TPanel_P56_01_01.Name = "TPanel_P56_01_01"
        Me.TPanel_P56_01_01.Size = New System.Drawing.Size(378, 91)
        Me.TPanel_P56_01_01.TabIndex = 184
        Me.TPanel_P56_01_01.Visible = False
        '
        'Groupb277
        '
        Me.Groupb277.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb277.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb277.Controls.Add(Me.Label195)
        Me.Groupb277.Controls.Add(Me.Radio_P56_01_Si_01_Si)
        Me.Groupb277.Controls.Add(Me.Radio_P56_01_Si_01_No)
        Me.Groupb277.Controls.Add(Me.Control_advertencia_P56_01)
        Me.Groupb277.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb277.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb277.Name = "Groupb277"
        Me.Groupb277.Size = New System.Drawing.Size(380, 100)
        Me.Groupb277.TabIndex = 166
        Me.Groupb277.TabStop = False
        Me.Groupb277.Text = Nothing
        '
        'Label195
        '
        Me.Label195.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label195.Location = New System.Drawing.Point(8, 12)
        Me.Label195.Name = "Label195"
        Me.Label195.Size = New System.Drawing.Size(342, 44)
        Me.Label195.TabIndex = 73
        Me.Label195.Text = "¿Se protegerá la corrosión con revestimiento de polietileno, bituminoso, de resina" & _
            " epoxídica o con alquitrán de poliuretano?  (apartado 5.1.1.3.1.2.a)"
        '
        'Radio_P56_01_Si_01_Si
        '
        Me.Radio_P56_01_Si_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P56_01_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P56_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P56_01_Si_01_Si.Checked = True
        Me.Radio_P56_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P56_01_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P56_01_Si_01_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P56_01_Si_01_Si.Name = "Radio_P56_01_Si_01_Si"
        Me.Radio_P56_01_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P56_01_Si_01_Si.TabIndex = 0
        Me.Radio_P56_01_Si_01_Si.TabStop = True
        Me.Radio_P56_01_Si_01_Si.Tag = "1"
        Me.Radio_P56_01_Si_01_Si.Text = "Si"
        '
        'Radio_P56_01_Si_01_No
        '
        Me.Radio_P56_01_Si_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P56_01_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P56_01_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P56_01_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P56_01_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P56_01_Si_01_No.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P56_01_Si_01_No.Name = "Radio_P56_01_Si_01_No"
        Me.Radio_P56_01_Si_01_No.sAdvertencia = "Control_advertencia_P56_01"
        Me.Radio_P56_01_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P56_01_Si_01_No.TabIndex = 1
        Me.Radio_P56_01_Si_01_No.Tag = "2"
        Me.Radio_P56_01_Si_01_No.Text = "No"
        '
        'Control_advertencia_P56_01
        '
        Me.Control_advertencia_P56_01.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P56_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P56_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P56_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P56_01.Location = New System.Drawing.Point(351, 72)
        Me.Control_advertencia_P56_01.mensaxe = "ADVERTENCIA: ""Debe protegerse con el revestimiento indicado. (apartado 5.1.1.3.1" & _
            ".2.a HS4)""."
        Me.Control_advertencia_P56_01.Name = "Control_advertencia_P56_01"
        Me.Control_advertencia_P56_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P56_01.TabIndex = 74
        Me.Control_advertencia_P56_01.Visible = False
        '
        'Label196
        '
        Me.Label196.BackColor = System.Drawing.Color.White
        Me.Label196.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label196.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label196.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label196.ForeColor = System.Drawing.Color.Black
        Me.Label196.Location = New System.Drawing.Point(5, 8)
        Me.Label196.Name = "Label196"
        Me.Label196.Size = New System.Drawing.Size(807, 40)
        Me.Label196.TabIndex = 128
        Me.Label196.Text = "Construcción (artículo 5). Sección HS 4 Suministro de agua"
        Me.Label196.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel_DB_HS4_57
        '
        Me.Panel_DB_HS4_57.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS4_57.Controls.Add(Me.Groupb278)
        Me.Panel_DB_HS4_57.Controls.Add(Me.Label205)
        Me.Panel_DB_HS4_57.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS4_57.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS4_57.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS4_57.Name = "Panel_DB_HS4_57"
        Me.Panel_DB_HS4_57.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS4_57.TabIndex = 561
        '
        'Groupb278
        '
        Me.Groupb278.BackColor = System.Drawing.Color.White
        Me.Groupb278.BorderColor = System.Drawing.Color.Black
        Me.Groupb278.Controls.Add(Me.Groupb279)
        Me.Groupb278.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb278.Location = New System.Drawing.Point(4, 60)
        Me.Groupb278.Name = "Groupb278"
        Me.Groupb278.Size = New System.Drawing.Size(809, 456)
        Me.Groupb278.TabIndex = 139
        Me.Groupb278.TabStop = False
        Me.Groupb278.Text = "Ejecución (artículo 5.1)"
        '
        'Groupb279
        '
        Me.Groupb279.BackColor = System.Drawing.Color.White
        Me.Groupb279.BorderColor = System.Drawing.Color.Black
        Me.Groupb279.Controls.Add(Me.TPanel_P57_04)
        Me.Groupb279.Controls.Add(Me.TPanel_P57_03)
        Me.Groupb279.Controls.Add(Me.TPanel_P57_03_01)
        Me.Groupb279.Controls.Add(Me.TPanel_P57_02)
        Me.Groupb279.Controls.Add(Me.TPanel_P57_01)
        Me.Groupb279.Controls.Add(Me.TPanel_P57_02_01)
        Me.Groupb279.Controls.Add(Me.TPanel_P57_01_01)
        Me.Groupb279.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb279.Location = New System.Drawing.Point(4, 22)
        Me.Groupb279.Name = "Groupb279"
        Me.Groupb279.Size = New System.Drawing.Size(801, 430)
        Me.Groupb279.TabIndex = 184
        Me.Groupb279.TabStop = False
        Me.Groupb279.Text = "Ejecución de las redes de tuberías (artículo 5.1.1) (5.1.1.3 Protecciones)"
        '
        'TPanel_P57_04
        '
        Me.TPanel_P57_04.Alto_fijo = 63
        Me.TPanel_P57_04.Ancho_fijo = 791
        Me.TPanel_P57_04.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P57_04.Controls.Add(Me.Groupb280)
        Me.TPanel_P57_04.DATO10 = Nothing
        Me.TPanel_P57_04.DATO11 = Nothing
        Me.TPanel_P57_04.DATO11a = Nothing
        Me.TPanel_P57_04.DATO12 = Nothing
        Me.TPanel_P57_04.DATO3 = Nothing
        Me.TPanel_P57_04.DATO8 = Nothing
        Me.TPanel_P57_04.DATO9 = Nothing
        Me.TPanel_P57_04.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P57_04.Location = New System.Drawing.Point(5, 28)
        Me.TPanel_P57_04.Name = "TPanel_P57_04"
        Me.TPanel_P57_04.Size = New System.Drawing.Size(791, 63)
        Me.TPanel_P57_04.TabIndex = 190
        '
        'Groupb280
        '
        Me.Groupb280.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb280.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb280.Controls.Add(Me.Label197)
        Me.Groupb280.Controls.Add(Me.Radio_P57_04_Si)
        Me.Groupb280.Controls.Add(Me.Radio_P57_04_No)
        Me.Groupb280.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb280.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb280.Name = "Groupb280"
        Me.Groupb280.Size = New System.Drawing.Size(793, 71)
        Me.Groupb280.TabIndex = 166
        Me.Groupb280.TabStop = False
        Me.Groupb280.Text = Nothing
        '
        'Label197
        '
        Me.Label197.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label197.Location = New System.Drawing.Point(8, 12)
        Me.Label197.Name = "Label197"
        Me.Label197.Size = New System.Drawing.Size(748, 16)
        Me.Label197.TabIndex = 73
        Me.Label197.Text = "¿Existen tubos con otros materiales metálicos? (apartado 5.1.1.3.1.5)"
        '
        'Radio_P57_04_Si
        '
        Me.Radio_P57_04_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
    End Sub
End Class
