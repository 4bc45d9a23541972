Partial Public Class Form_Codigo_Tecnico_DB_SU
    Inherits formulario_resx.form_resx

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart14()
        '
        'Label125 
        '
        Me.Label125.TabIndex = 0
        Me.Label125.Text = "¿Existen elementos de apertura y cierre automáticos?"
        '
        'Radio_P22_02_Si 
        '
        Me.Radio_P22_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P22_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P22_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P22_02_Si.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P22_02_Si.Location = New System.Drawing.Point(16, 56)
        Me.Radio_P22_02_Si.Name = "Radio_P22_02_Si"
        Me.Radio_P22_02_Si.Size = New System.Drawing.Size(328, 20)
        Me.Radio_P22_02_Si.TabIndex = 3
        Me.Radio_P22_02_Si.Tag = "1"
        Me.Radio_P22_02_Si.Text = "Si"
        '
        'Radio_P22_02_No 
        '
        Me.Radio_P22_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P22_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P22_02_No.Checked = True
        Me.Radio_P22_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P22_02_No.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P22_02_No.Location = New System.Drawing.Point(16, 73)
        Me.Radio_P22_02_No.Name = "Radio_P22_02_No"
        Me.Radio_P22_02_No.Size = New System.Drawing.Size(328, 20)
        Me.Radio_P22_02_No.TabIndex = 2
        Me.Radio_P22_02_No.TabStop = True
        Me.Radio_P22_02_No.Tag = "2"
        Me.Radio_P22_02_No.Text = "No"
        '
        'Label128 
        '
        Me.Label128.BackColor = System.Drawing.Color.White
        Me.Label128.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label128.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label128.ForeColor = System.Drawing.Color.Black
        Me.Label128.Location = New System.Drawing.Point(5, 8)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(807, 40)
        Me.Label128.TabIndex = 128
        Me.Label128.Text = "Atrapamiento (artículo 2). Sección SU 2 Seguridad frente al riesgo de impacto o d" & _
            "e atrapamiento"
        Me.Label128.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel_DB_SU_23 
        '
        Me.Panel_DB_SU_23.Controls.Add(Me.Label129)
        Me.Panel_DB_SU_23.Controls.Add(Me.Groupb145)
        Me.Panel_DB_SU_23.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_SU_23.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_SU_23.Name = "Panel_DB_SU_23"
        Me.Panel_DB_SU_23.Size = New System.Drawing.Size(817, 532)
        Me.Panel_DB_SU_23.TabIndex = 367
        '
        'Label129 
        '
        Me.Label129.BackColor = System.Drawing.Color.White
        Me.Label129.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label129.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label129.ForeColor = System.Drawing.Color.Black
        Me.Label129.Location = New System.Drawing.Point(5, 8)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(807, 40)
        Me.Label129.TabIndex = 128
        Me.Label129.Text = "Aprisonamiento (artículo 1). Sección SU 3 Seguridad frente al riesgo de aprisonam" & _
            "iento en recintos"
        Me.Label129.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb145 
        '
        Me.Groupb145.BackColor = System.Drawing.Color.White
        Me.Groupb145.BorderColor = System.Drawing.Color.Black
        Me.Groupb145.Controls.Add(Me.TPanel_P23_01)
        Me.Groupb145.Controls.Add(Me.Groupb70)
        Me.Groupb145.Controls.Add(Me.Groupb68)
        Me.Groupb145.Controls.Add(Me.Groupb67)
        Me.Groupb145.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb145.Location = New System.Drawing.Point(4, 60)
        Me.Groupb145.Name = "Groupb145"
        Me.Groupb145.Size = New System.Drawing.Size(809, 456)
        Me.Groupb145.TabIndex = 166
        Me.Groupb145.TabStop = False
        Me.Groupb145.Text = Nothing
        '
        'TPanel_P23_01 
        '
        Me.TPanel_P23_01.Alto_fijo = 110
        Me.TPanel_P23_01.Ancho_fijo = 379
        Me.TPanel_P23_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P23_01.Controls.Add(Me.Groupb69)
        Me.TPanel_P23_01.DATO10 = Nothing
        Me.TPanel_P23_01.DATO11 = Nothing
        Me.TPanel_P23_01.DATO11a = Nothing
        Me.TPanel_P23_01.DATO12 = Nothing
        Me.TPanel_P23_01.DATO3 = Nothing
        Me.TPanel_P23_01.DATO8 = Nothing
        Me.TPanel_P23_01.DATO9 = Nothing
        Me.TPanel_P23_01.Location = New System.Drawing.Point(421, 33)
        Me.TPanel_P23_01.Name = "TPanel_P23_01"
        Me.TPanel_P23_01.Size = New System.Drawing.Size(379, 110)
        Me.TPanel_P23_01.TabIndex = 141
        Me.TPanel_P23_01.Visible = False
        '
        'Groupb69 
        '
        Me.Groupb69.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb69.Controls.Add(Me.CAdvertencia_P23_01)
        Me.Groupb69.Controls.Add(Me.Radio_P23_01_Si_01_Si)
        Me.Groupb69.Controls.Add(Me.Radio_P23_01_Si_01_No)
        Me.Groupb69.Controls.Add(Me.Label122)
        Me.Groupb69.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb69.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb69.Name = "Groupb69"
        Me.Groupb69.Size = New System.Drawing.Size(380, 118)
        Me.Groupb69.TabIndex = 136
        Me.Groupb69.TabStop = False
        Me.Groupb69.Text = Nothing
        '
        'CAdvertencia_P23_01 
        '
        Me.CAdvertencia_P23_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CAdvertencia_P23_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CAdvertencia_P23_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CAdvertencia_P23_01.Location = New System.Drawing.Point(350, 89)
        Me.CAdvertencia_P23_01.mensaxe = "ADVERTENCIA: ""Se deben cumplir las condiciones""."
        Me.CAdvertencia_P23_01.Name = "CAdvertencia_P23_01"
        Me.CAdvertencia_P23_01.Size = New System.Drawing.Size(24, 24)
        Me.CAdvertencia_P23_01.TabIndex = 126
        Me.CAdvertencia_P23_01.Visible = False
        '
        'Radio_P23_01_Si_01_Si 
        '
        Me.Radio_P23_01_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P23_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P23_01_Si_01_Si.Checked = True
        Me.Radio_P23_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P23_01_Si_01_Si.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P23_01_Si_01_Si.Name = "Radio_P23_01_Si_01_Si"
        Me.Radio_P23_01_Si_01_Si.Size = New System.Drawing.Size(328, 17)
        Me.Radio_P23_01_Si_01_Si.TabIndex = 3
        Me.Radio_P23_01_Si_01_Si.TabStop = True
        Me.Radio_P23_01_Si_01_Si.Tag = "1"
        Me.Radio_P23_01_Si_01_Si.Text = "Si"
        '
        'Radio_P23_01_Si_01_No 
        '
        Me.Radio_P23_01_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P23_01_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P23_01_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P23_01_Si_01_No.Location = New System.Drawing.Point(16, 93)
        Me.Radio_P23_01_Si_01_No.Name = "Radio_P23_01_Si_01_No"
        Me.Radio_P23_01_Si_01_No.Size = New System.Drawing.Size(328, 17)
        Me.Radio_P23_01_Si_01_No.TabIndex = 2
        Me.Radio_P23_01_Si_01_No.Tag = "2"
        Me.Radio_P23_01_Si_01_No.Text = "No"
        '
        'Label122 
        '
        Me.Label122.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label122.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label122.Location = New System.Drawing.Point(8, 12)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(352, 58)
        Me.Label122.TabIndex = 0
        Me.Label122.Text = "¿Existirá algún sistema de desbloqueo de las puertas desde el exterior del recint" & _
            "o y excepto en el caso de los baños o los aseos de viviendas, dichos recintos te" & _
            "ndrán iluminación controlada desde su interior?"
        '
        'Groupb70 
        '
        Me.Groupb70.BorderColor = System.Drawing.Color.Black
        Me.Groupb70.Controls.Add(Me.Radio_P23_01_Si)
        Me.Groupb70.Controls.Add(Me.Radio_P23_01_No)
        Me.Groupb70.Controls.Add(Me.Label123)
        Me.Groupb70.Location = New System.Drawing.Point(8, 25)
        Me.Groupb70.Name = "Groupb70"
        Me.Groupb70.Size = New System.Drawing.Size(380, 118)
        Me.Groupb70.TabIndex = 135
        Me.Groupb70.TabStop = False
        Me.Groupb70.Text = Nothing
        '
        'Radio_P23_01_Si 
        '
        Me.Radio_P23_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P23_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P23_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P23_01_Si.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P23_01_Si.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P23_01_Si.Name = "Radio_P23_01_Si"
        Me.Radio_P23_01_Si.Size = New System.Drawing.Size(328, 20)
        Me.Radio_P23_01_Si.TabIndex = 3
        Me.Radio_P23_01_Si.Tag = "1"
        Me.Radio_P23_01_Si.Text = "Si"
        '
        'Radio_P23_01_No 
        '
        Me.Radio_P23_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P23_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P23_01_No.Checked = True
        Me.Radio_P23_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P23_01_No.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P23_01_No.Location = New System.Drawing.Point(16, 93)
        Me.Radio_P23_01_No.Name = "Radio_P23_01_No"
        Me.Radio_P23_01_No.Size = New System.Drawing.Size(328, 20)
        Me.Radio_P23_01_No.TabIndex = 2
        Me.Radio_P23_01_No.TabStop = True
        Me.Radio_P23_01_No.Tag = "2"
        Me.Radio_P23_01_No.Text = "No"
        '
        'Label123 
        '
        Me.Label123.BackColor = System.Drawing.Color.White
        Me.Label123.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label123.Location = New System.Drawing.Point(8, 12)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(360, 64)
        Me.Label123.TabIndex = 0
        Me.Label123.Text = "¿Existen puertas de un recinto que tendrán dispositivo para su bloqueo desde el i" & _
            "nterior y en donde las personas pueden quedar accidentalmente atrapadas dentro " & _
            "del mismo?"
        '
        'Groupb68 
        '
        Me.Groupb68.BorderColor = System.Drawing.Color.Black
        Me.Groupb68.Controls.Add(Me.CAdvertencia_P23_02)
        Me.Groupb68.Controls.Add(Me.Radio_P23_02_Si)
        Me.Groupb68.Controls.Add(Me.Radio_P23_02_No)
        Me.Groupb68.Controls.Add(Me.Label121)
        Me.Groupb68.Location = New System.Drawing.Point(8, 143)
        Me.Groupb68.Name = "Groupb68"
        Me.Groupb68.Size = New System.Drawing.Size(380, 134)
        Me.Groupb68.TabIndex = 139
        Me.Groupb68.TabStop = False
        Me.Groupb68.Text = Nothing
        '
        'CAdvertencia_P23_02 
        '
        Me.CAdvertencia_P23_02.BackColor = System.Drawing.Color.White
        Me.CAdvertencia_P23_02.CorDeFondo = System.Drawing.Color.White
        Me.CAdvertencia_P23_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CAdvertencia_P23_02.Location = New System.Drawing.Point(350, 105)
        Me.CAdvertencia_P23_02.mensaxe = "ADVERTENCIA: ""Se deben cumplir las condiciones""."
        Me.CAdvertencia_P23_02.Name = "CAdvertencia_P23_02"
        Me.CAdvertencia_P23_02.Size = New System.Drawing.Size(24, 24)
        Me.CAdvertencia_P23_02.TabIndex = 127
        Me.CAdvertencia_P23_02.Visible = False
        '
        'Radio_P23_02_Si 
        '
        Me.Radio_P23_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P23_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P23_02_Si.Checked = True
        Me.Radio_P23_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P23_02_Si.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P23_02_Si.Location = New System.Drawing.Point(16, 92)
        Me.Radio_P23_02_Si.Name = "Radio_P23_02_Si"
        Me.Radio_P23_02_Si.Size = New System.Drawing.Size(328, 20)
        Me.Radio_P23_02_Si.TabIndex = 3
        Me.Radio_P23_02_Si.TabStop = True
        Me.Radio_P23_02_Si.Tag = "1"
        Me.Radio_P23_02_Si.Text = "Si"
        '
        'Radio_P23_02_No 
        '
        Me.Radio_P23_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P23_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P23_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P23_02_No.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P23_02_No.Location = New System.Drawing.Point(16, 109)
        Me.Radio_P23_02_No.Name = "Radio_P23_02_No"
        Me.Radio_P23_02_No.Size = New System.Drawing.Size(328, 20)
        Me.Radio_P23_02_No.TabIndex = 2
        Me.Radio_P23_02_No.Tag = "2"
        Me.Radio_P23_02_No.Text = "No"
        '
        'Label121 
        '
        Me.Label121.BackColor = System.Drawing.Color.White
        Me.Label121.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label121.Location = New System.Drawing.Point(8, 12)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(360, 84)
        Me.Label121.TabIndex = 0
        Me.Label121.Text = "¿Las dimensiones y la disposición de los pequeños recintos y espacios serán adecu" & _
            "adas para garantizar a los posibles usuarios en sillas de ruedas la utilización " & _
            "de los mecanismos de apertura y cierre de las puertas y el giro en su interior, " & _
            "libre del espacio barrido por las puertas?"
        '
        'Groupb67 
        '
        Me.Groupb67.BorderColor = System.Drawing.Color.Black
        Me.Groupb67.Controls.Add(Me.CAdvertencia_P23_03)
        Me.Groupb67.Controls.Add(Me.Radio_P23_03_Si)
        Me.Groupb67.Controls.Add(Me.Radio_P23_03_No)
        Me.Groupb67.Controls.Add(Me.Label120)
        Me.Groupb67.Location = New System.Drawing.Point(8, 277)
        Me.Groupb67.Name = "Groupb67"
        Me.Groupb67.Size = New System.Drawing.Size(380, 104)
        Me.Groupb67.TabIndex = 140
        Me.Groupb67.TabStop = False
        Me.Groupb67.Text = Nothing
        '
        'CAdvertencia_P23_03 
        '
        Me.CAdvertencia_P23_03.BackColor = System.Drawing.Color.White
        Me.CAdvertencia_P23_03.CorDeFondo = System.Drawing.Color.White
        Me.CAdvertencia_P23_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CAdvertencia_P23_03.Location = New System.Drawing.Point(350, 75)
        Me.CAdvertencia_P23_03.mensaxe = "ADVERTENCIA: ""Se deben cumplir las condiciones""."
        Me.CAdvertencia_P23_03.Name = "CAdvertencia_P23_03"
        Me.CAdvertencia_P23_03.Size = New System.Drawing.Size(24, 24)
        Me.CAdvertencia_P23_03.TabIndex = 127
        Me.CAdvertencia_P23_03.Visible = False
        '
        'Radio_P23_03_Si 
        '
        Me.Radio_P23_03_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P23_03_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P23_03_Si.Checked = True
        Me.Radio_P23_03_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P23_03_Si.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P23_03_Si.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P23_03_Si.Name = "Radio_P23_03_Si"
        Me.Radio_P23_03_Si.Size = New System.Drawing.Size(328, 20)
        Me.Radio_P23_03_Si.TabIndex = 3
        Me.Radio_P23_03_Si.TabStop = True
        Me.Radio_P23_03_Si.Tag = "1"
        Me.Radio_P23_03_Si.Text = "Si"
        '
        'Radio_P23_03_No 
        '
        Me.Radio_P23_03_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P23_03_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P23_03_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P23_03_No.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P23_03_No.Location = New System.Drawing.Point(16, 79)
        Me.Radio_P23_03_No.Name = "Radio_P23_03_No"
        Me.Radio_P23_03_No.Size = New System.Drawing.Size(328, 20)
        Me.Radio_P23_03_No.TabIndex = 2
        Me.Radio_P23_03_No.Tag = "2"
        Me.Radio_P23_03_No.Text = "No"
        '
        'Label120 
        '
        Me.Label120.BackColor = System.Drawing.Color.White
        Me.Label120.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label120.Location = New System.Drawing.Point(8, 12)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(360, 50)
        Me.Label120.TabIndex = 0
        Me.Label120.Text = "¿La fuerza de apertura de las puertas de salida será de 140 N , como máximo, exce" & _
            "pto en las de los pequeños recintos y espacios, en las que será de 25 N, como m" & _
            "áximo?"
        '
        'Panel_DB_SU_24 
        '
        Me.Panel_DB_SU_24.Controls.Add(Me.Groupb146)
        Me.Panel_DB_SU_24.Controls.Add(Me.Label134)
        Me.Panel_DB_SU_24.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_SU_24.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_SU_24.Name = "Panel_DB_SU_24"
        Me.Panel_DB_SU_24.Size = New System.Drawing.Size(817, 532)
        Me.Panel_DB_SU_24.TabIndex = 368
        '
        'Groupb146 
        '
        Me.Groupb146.BackColor = System.Drawing.Color.White
        Me.Groupb146.BorderColor = System.Drawing.Color.Black
        Me.Groupb146.Controls.Add(Me.Groupb75)
        Me.Groupb146.Controls.Add(Me.Groupb78)
        Me.Groupb146.Controls.Add(Me.GBox_P24_03)
        Me.Groupb146.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb146.Location = New System.Drawing.Point(4, 60)
        Me.Groupb146.Name = "Groupb146"
        Me.Groupb146.Size = New System.Drawing.Size(809, 456)
        Me.Groupb146.TabIndex = 167
        Me.Groupb146.TabStop = False
        Me.Groupb146.Text = Nothing
        '
        'Groupb75 
        '
        Me.Groupb75.BorderColor = System.Drawing.Color.Black
        Me.Groupb75.Controls.Add(Me.CAdvertencia_P24_02)
        Me.Groupb75.Controls.Add(Me.Radio_P24_02_Si)
        Me.Groupb75.Controls.Add(Me.Radio_P24_02_No)
        Me.Groupb75.Controls.Add(Me.Label130)
        Me.Groupb75.Location = New System.Drawing.Point(8, 113)
        Me.Groupb75.Name = "Groupb75"
        Me.Groupb75.Size = New System.Drawing.Size(380, 88)
        Me.Groupb75.TabIndex = 137
        Me.Groupb75.TabStop = False
        Me.Groupb75.Text = Nothing
        '
        'CAdvertencia_P24_02 
        '
        Me.CAdvertencia_P24_02.BackColor = System.Drawing.Color.White
        Me.CAdvertencia_P24_02.CorDeFondo = System.Drawing.Color.White
        Me.CAdvertencia_P24_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CAdvertencia_P24_02.Location = New System.Drawing.Point(350, 59)
        Me.CAdvertencia_P24_02.mensaxe = "ADVERTENCIA: ""El factor de uniformidad debe ser del 40% como mínimo""."
        Me.CAdvertencia_P24_02.Name = "CAdvertencia_P24_02"
        Me.CAdvertencia_P24_02.Size = New System.Drawing.Size(24, 24)
        Me.CAdvertencia_P24_02.TabIndex = 127
        Me.CAdvertencia_P24_02.Visible = False
        '
        'Radio_P24_02_Si 
        '
        Me.Radio_P24_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P24_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P24_02_Si.Checked = True
        Me.Radio_P24_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P24_02_Si.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P24_02_Si.Location = New System.Drawing.Point(16, 45)
        Me.Radio_P24_02_Si.Name = "Radio_P24_02_Si"
        Me.Radio_P24_02_Si.Size = New System.Drawing.Size(328, 20)
        Me.Radio_P24_02_Si.TabIndex = 3
        Me.Radio_P24_02_Si.TabStop = True
        Me.Radio_P24_02_Si.Tag = "1"
        Me.Radio_P24_02_Si.Text = "Si"
        '
        'Radio_P24_02_No 
        '
        Me.Radio_P24_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P24_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P24_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P24_02_No.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P24_02_No.Location = New System.Drawing.Point(16, 63)
        Me.Radio_P24_02_No.Name = "Radio_P24_02_No"
        Me.Radio_P24_02_No.Size = New System.Drawing.Size(328, 20)
        Me.Radio_P24_02_No.TabIndex = 2
        Me.Radio_P24_02_No.Tag = "2"
        Me.Radio_P24_02_No.Text = "No"
        '
        'Label130 
        '
        Me.Label130.BackColor = System.Drawing.Color.White
        Me.Label130.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label130.Location = New System.Drawing.Point(8, 12)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(360, 30)
        Me.Label130.TabIndex = 0
        Me.Label130.Text = "¿El factor de uniformidad media de la iluminación será del 40% como mínimo?"
        '
        'Groupb78 
        '
        Me.Groupb78.BorderColor = System.Drawing.Color.Black
        Me.Groupb78.Controls.Add(Me.CAdvertencia_P24_01)
        Me.Groupb78.Controls.Add(Me.CInformacion_P24_01)
        Me.Groupb78.Controls.Add(Me.Radio_P24_01_Si)
        Me.Groupb78.Controls.Add(Me.Radio_P24_01_No)
        Me.Groupb78.Controls.Add(Me.Label133)
        Me.Groupb78.Location = New System.Drawing.Point(8, 25)
        Me.Groupb78.Name = "Groupb78"
        Me.Groupb78.Size = New System.Drawing.Size(380, 88)
        Me.Groupb78.TabIndex = 135
        Me.Groupb78.TabStop = False
        Me.Groupb78.Text = Nothing
        '
        'CAdvertencia_P24_01 
        '
        Me.CAdvertencia_P24_01.BackColor = System.Drawing.Color.White
        Me.CAdvertencia_P24_01.CorDeFondo = System.Drawing.Color.White
        Me.CAdvertencia_P24_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CAdvertencia_P24_01.Location = New System.Drawing.Point(350, 59)
        Me.CAdvertencia_P24_01.mensaxe = "ADVERTENCIA: ""Se deben cumplir los niveles mínimos""."
        Me.CAdvertencia_P24_01.Name = "CAdvertencia_P24_01"
        Me.CAdvertencia_P24_01.Size = New System.Drawing.Size(24, 24)
        Me.CAdvertencia_P24_01.TabIndex = 127
        Me.CAdvertencia_P24_01.Visible = False
        '
        'CInformacion_P24_01 
        '
        Me.CInformacion_P24_01.BackColor = System.Drawing.Color.White
        Me.CInformacion_P24_01.CorDeFondo = System.Drawing.Color.White
        Me.CInformacion_P24_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CInformacion_P24_01.Location = New System.Drawing.Point(350, 12)
        Me.CInformacion_P24_01.Name = "CInformacion_P24_01"
        Me.CInformacion_P24_01.Size = New System.Drawing.Size(26, 26)
        Me.CInformacion_P24_01.TabIndex = 4
        '
        'Radio_P24_01_Si 
        '
        Me.Radio_P24_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P24_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P24_01_Si.Checked = True
        Me.Radio_P24_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P24_01_Si.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P24_01_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P24_01_Si.Name = "Radio_P24_01_Si"
        Me.Radio_P24_01_Si.Size = New System.Drawing.Size(328, 20)
        Me.Radio_P24_01_Si.TabIndex = 3
        Me.Radio_P24_01_Si.TabStop = True
        Me.Radio_P24_01_Si.Tag = "1"
        Me.Radio_P24_01_Si.Text = "Si"
        '
        'Radio_P24_01_No 
        '
        Me.Radio_P24_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P24_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P24_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P24_01_No.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P24_01_No.Location = New System.Drawing.Point(16, 63)
        Me.Radio_P24_01_No.Name = "Radio_P24_01_No"
        Me.Radio_P24_01_No.Size = New System.Drawing.Size(328, 20)
        Me.Radio_P24_01_No.TabIndex = 2
        Me.Radio_P24_01_No.Tag = "2"
        Me.Radio_P24_01_No.Text = "No"
        '
        'Label133 
        '
        Me.Label133.BackColor = System.Drawing.Color.White
        Me.Label133.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label133.Location = New System.Drawing.Point(8, 12)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(330, 30)
        Me.Label133.TabIndex = 0
        Me.Label133.Text = "¿Se cumplen los niveles mínimos de iluminación de la tabla? (Ver información)"
        '
        'GBox_P24_03 
        '
        Me.GBox_P24_03.BackColor = System.Drawing.Color.White
        Me.GBox_P24_03.BorderColor = System.Drawing.Color.Black
        Me.GBox_P24_03.Controls.Add(Me.CInformacion_P24_02)
        Me.GBox_P24_03.Controls.Add(Me.CAdvertencia_P24_03)
        Me.GBox_P24_03.Controls.Add(Me.Radio_P24_03_No)
        Me.GBox_P24_03.Controls.Add(Me.Label132)
        Me.GBox_P24_03.Controls.Add(Me.Radio_P24_03_Si)
        Me.GBox_P24_03.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GBox_P24_03.Location = New System.Drawing.Point(8, 201)
        Me.GBox_P24_03.Name = "GBox_P24_03"
        Me.GBox_P24_03.Size = New System.Drawing.Size(380, 173)
        Me.GBox_P24_03.TabIndex = 136
        Me.GBox_P24_03.TabStop = False
        Me.GBox_P24_03.Text = Nothing
        '
        'CInformacion_P24_02 
        '
        Me.CInformacion_P24_02.BackColor = System.Drawing.Color.White
        Me.CInformacion_P24_02.CorDeFondo = System.Drawing.Color.White
        Me.CInformacion_P24_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CInformacion_P24_02.Location = New System.Drawing.Point(348, 12)
        Me.CInformacion_P24_02.Name = "CInformacion_P24_02"
        Me.CInformacion_P24_02.Size = New System.Drawing.Size(26, 26)
        Me.CInformacion_P24_02.TabIndex = 127
        '
        'CAdvertencia_P24_03 
        '
        Me.CAdvertencia_P24_03.BackColor = System.Drawing.Color.White
        Me.CAdvertencia_P24_03.CorDeFondo = System.Drawing.Color.White
        Me.CAdvertencia_P24_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CAdvertencia_P24_03.Location = New System.Drawing.Point(350, 144)
        Me.CAdvertencia_P24_03.mensaxe = "ADVERTENCIA: ""Se debe disponer de la iluminación descrita""."
        Me.CAdvertencia_P24_03.Name = "CAdvertencia_P24_03"
        Me.CAdvertencia_P24_03.Size = New System.Drawing.Size(24, 24)
        Me.CAdvertencia_P24_03.TabIndex = 126
        Me.CAdvertencia_P24_03.Visible = False
        '
        'Radio_P24_03_No 
        '
        Me.Radio_P24_03_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P24_03_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P24_03_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P24_03_No.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P24_03_No.Location = New System.Drawing.Point(16, 148)
        Me.Radio_P24_03_No.Name = "Radio_P24_03_No"
        Me.Radio_P24_03_No.Size = New System.Drawing.Size(328, 20)
        Me.Radio_P24_03_No.TabIndex = 2
        Me.Radio_P24_03_No.Tag = "2"
        Me.Radio_P24_03_No.Text = "No"
        '
        'Label132 
        '
        Me.Label132.BackColor = System.Drawing.Color.White
        Me.Label132.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label132.Location = New System.Drawing.Point(8, 12)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(330, 112)
        Me.Label132.TabIndex = 0
        Me.Label132.Text = "¿En las zonas de los establecimientos de uso Pública Concurrencia en las que la a" & _
            "ctividad se desarrolle con un nivel bajo de iluminación, como es el caso de los " & _
            "cines, teatros, auditorios, discotecas, etc., se dispondrá una iluminación de b" & _
            "alizamiento en las rampas y en cada uno de los peldaños de las escaleras?"
        '
        'Radio_P24_03_Si 
        '
        Me.Radio_P24_03_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P24_03_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P24_03_Si.Checked = True
        Me.Radio_P24_03_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P24_03_Si.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P24_03_Si.Location = New System.Drawing.Point(16, 130)
        Me.Radio_P24_03_Si.Name = "Radio_P24_03_Si"
        Me.Radio_P24_03_Si.Size = New System.Drawing.Size(328, 20)
        Me.Radio_P24_03_Si.TabIndex = 3
        Me.Radio_P24_03_Si.TabStop = True
        Me.Radio_P24_03_Si.Tag = "1"
        Me.Radio_P24_03_Si.Text = "Si"
        '
        'Label134 
        '
        Me.Label134.BackColor = System.Drawing.Color.White
        Me.Label134.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label134.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label134.ForeColor = System.Drawing.Color.Black
        Me.Label134.Location = New System.Drawing.Point(5, 8)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(807, 40)
        Me.Label134.TabIndex = 128
        Me.Label134.Text = "Alumbrado normal en zonas de circulación (artículo 1). Sección SU 4 Seguridad fre" & _
            "nte al riesgo causado por iluminación inadecuada"
        Me.Label134.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel_DB_SU_25 
        '
        Me.Panel_DB_SU_25.Controls.Add(Me.Groupb147)
        Me.Panel_DB_SU_25.Controls.Add(Me.Label135)
        Me.Panel_DB_SU_25.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_SU_25.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_SU_25.Name = "Panel_DB_SU_25"
        Me.Panel_DB_SU_25.Size = New System.Drawing.Size(817, 532)
        Me.Panel_DB_SU_25.TabIndex = 369
        '
        'Groupb147 
        '
        Me.Groupb147.BackColor = System.Drawing.Color.White
        Me.Groupb147.BorderColor = System.Drawing.Color.Black
        Me.Groupb147.Controls.Add(Me.TPanel_P25_04)
        Me.Groupb147.Controls.Add(Me.TPanel_P25_03)
        Me.Groupb147.Controls.Add(Me.CInformacion_P25_01)
        Me.Groupb147.Controls.Add(Me.TPanel_P25_02)
        Me.Groupb147.Controls.Add(Me.Ckb_P25_01)
        Me.Groupb147.Controls.Add(Me.TPanel_P25_01)
        Me.Groupb147.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb147.Location = New System.Drawing.Point(4, 60)
        Me.Groupb147.Name = "Groupb147"
        Me.Groupb147.Size = New System.Drawing.Size(809, 456)
        Me.Groupb147.TabIndex = 168
        Me.Groupb147.TabStop = False
        Me.Groupb147.Tag = "1"
        Me.Groupb147.Text = "Dotación (artículo 2.1)"
        '
        'TPanel_P25_04 
        '
        Me.TPanel_P25_04.Alto_fijo = 90
        Me.TPanel_P25_04.Ancho_fijo = 379
        Me.TPanel_P25_04.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P25_04.Controls.Add(Me.Groupb79)
        Me.TPanel_P25_04.DATO10 = Nothing
        Me.TPanel_P25_04.DATO11 = Nothing
        Me.TPanel_P25_04.DATO11a = Nothing
        Me.TPanel_P25_04.DATO12 = Nothing
        Me.TPanel_P25_04.DATO3 = Nothing
        Me.TPanel_P25_04.DATO8 = Nothing
        Me.TPanel_P25_04.DATO9 = Nothing
        Me.TPanel_P25_04.Location = New System.Drawing.Point(423, 299)
        Me.TPanel_P25_04.Name = "TPanel_P25_04"
        Me.TPanel_P25_04.Size = New System.Drawing.Size(379, 90)
        Me.TPanel_P25_04.TabIndex = 58
        Me.TPanel_P25_04.Visible = False
        '
        'Groupb79 
        '
        Me.Groupb79.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb79.Controls.Add(Me.CAdvertencia_P25_04)
        Me.Groupb79.Controls.Add(Me.Radio_P25_01_Si_03_Si)
        Me.Groupb79.Controls.Add(Me.Radio_P25_01_Si_03_No)
        Me.Groupb79.Controls.Add(Me.Label137)
        Me.Groupb79.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb79.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb79.Name = "Groupb79"
        Me.Groupb79.Size = New System.Drawing.Size(380, 98)
        Me.Groupb79.TabIndex = 138
        Me.Groupb79.TabStop = False
        Me.Groupb79.Text = Nothing
        '
        'CAdvertencia_P25_04 
        '
        Me.CAdvertencia_P25_04.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CAdvertencia_P25_04.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CAdvertencia_P25_04.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CAdvertencia_P25_04.Location = New System.Drawing.Point(350, 69)
        Me.CAdvertencia_P25_04.mensaxe = "ADVERTENCIA: ""Se deben cumplir las características de la instalación""."
        Me.CAdvertencia_P25_04.Name = "CAdvertencia_P25_04"
        Me.CAdvertencia_P25_04.Size = New System.Drawing.Size(24, 24)
        Me.CAdvertencia_P25_04.TabIndex = 4
        Me.CAdvertencia_P25_04.Visible = False
        '
        'Radio_P25_01_Si_03_Si 
        '
        Me.Radio_P25_01_Si_03_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P25_01_Si_03_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P25_01_Si_03_Si.Checked = True
        Me.Radio_P25_01_Si_03_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P25_01_Si_03_Si.Location = New System.Drawing.Point(16, 56)
        Me.Radio_P25_01_Si_03_Si.Name = "Radio_P25_01_Si_03_Si"
        Me.Radio_P25_01_Si_03_Si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P25_01_Si_03_Si.TabIndex = 3
        Me.Radio_P25_01_Si_03_Si.TabStop = True
        Me.Radio_P25_01_Si_03_Si.Tag = "1"
        Me.Radio_P25_01_Si_03_Si.Text = "Si"
        '
        'Radio_P25_01_Si_03_No 
        '
        Me.Radio_P25_01_Si_03_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P25_01_Si_03_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P25_01_Si_03_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P25_01_Si_03_No.Location = New System.Drawing.Point(16, 73)
        Me.Radio_P25_01_Si_03_No.Name = "Radio_P25_01_Si_03_No"
        Me.Radio_P25_01_Si_03_No.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P25_01_Si_03_No.TabIndex = 2
        Me.Radio_P25_01_Si_03_No.Tag = "2"
        Me.Radio_P25_01_Si_03_No.Text = "No"
        '
        'Label137 
        '
        Me.Label137.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label137.Location = New System.Drawing.Point(8, 12)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(360, 44)
        Me.Label137.TabIndex = 0
        Me.Label137.Text = "¿El alumbrado de emergencia de las vías de evacuación alcanza al menos el 50% del" & _
            " nivel de iluminación requerido al cabo de los 5 s y el 100% a los 60 s?"
        '
        'TPanel_P25_03 
        '
        Me.TPanel_P25_03.Alto_fijo = 148
        Me.TPanel_P25_03.Ancho_fijo = 379
        Me.TPanel_P25_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P25_03.Controls.Add(Me.Groupb76)
        Me.TPanel_P25_03.DATO10 = Nothing
        Me.TPanel_P25_03.DATO11 = Nothing
        Me.TPanel_P25_03.DATO11a = Nothing
        Me.TPanel_P25_03.DATO12 = Nothing
        Me.TPanel_P25_03.DATO3 = Nothing
        Me.TPanel_P25_03.DATO8 = Nothing
        Me.TPanel_P25_03.DATO9 = Nothing
        Me.TPanel_P25_03.Location = New System.Drawing.Point(423, 143)
        Me.TPanel_P25_03.Name = "TPanel_P25_03"
        Me.TPanel_P25_03.Size = New System.Drawing.Size(379, 148)
        Me.TPanel_P25_03.TabIndex = 57
        Me.TPanel_P25_03.Tag = "1"
        Me.TPanel_P25_03.Visible = False
        '
        'Groupb76 
        '
        Me.Groupb76.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb76.Controls.Add(Me.CAdvertencia_P25_03)
        Me.Groupb76.Controls.Add(Me.Radio_P25_01_Si_02_Si)
        Me.Groupb76.Controls.Add(Me.Radio_P25_01_Si_02_No)
    End Sub

End Class
