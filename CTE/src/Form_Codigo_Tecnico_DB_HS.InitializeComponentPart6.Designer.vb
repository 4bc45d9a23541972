Partial Public Class Form_Codigo_Tecnico_DB_HS
    Inherits formulario_resx.form_resx

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        '
        'Control_advertencia_P04_04_02
        '
        Me.Control_advertencia_P04_04_02.TabIndex = 127
        Me.Control_advertencia_P04_04_02.Visible = False
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(8, 12)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(328, 60)
        Me.Label19.TabIndex = 0
        Me.Label19.Text = "¿Se respetarán las condiciones de disposición de bandas de refuerzo y de terminac" & _
            "ión así como las de continuidad o discontinuidad, correspondientes al sistema de" & _
            " impermeabilización que se emplee?"
        '
        'Radio_P04_04_02_Si
        '
        Me.Radio_P04_04_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P04_04_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P04_04_02_Si.Checked = True
        Me.Radio_P04_04_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P04_04_02_Si.Location = New System.Drawing.Point(16, 124)
        Me.Radio_P04_04_02_Si.Name = "Radio_P04_04_02_Si"
        Me.Radio_P04_04_02_Si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P04_04_02_Si.TabIndex = 3
        Me.Radio_P04_04_02_Si.TabStop = True
        Me.Radio_P04_04_02_Si.Tag = "1"
        Me.Radio_P04_04_02_Si.Text = "Si"
        '
        'Radio_P04_04_02_No
        '
        Me.Radio_P04_04_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P04_04_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P04_04_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P04_04_02_No.Location = New System.Drawing.Point(16, 140)
        Me.Radio_P04_04_02_No.Name = "Radio_P04_04_02_No"
        Me.Radio_P04_04_02_No.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P04_04_02_No.TabIndex = 2
        Me.Radio_P04_04_02_No.Tag = "2"
        Me.Radio_P04_04_02_No.Text = "No"
        '
        'Groupb24
        '
        Me.Groupb24.BorderColor = System.Drawing.Color.Black
        Me.Groupb24.Controls.Add(Me.Control_informacion_P04_04_01)
        Me.Groupb24.Controls.Add(Me.Control_advertencia_P04_04_01)
        Me.Groupb24.Controls.Add(Me.Label18)
        Me.Groupb24.Controls.Add(Me.Radio_P04_04_01_Si)
        Me.Groupb24.Controls.Add(Me.Radio_P04_04_01_No)
        Me.Groupb24.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb24.Location = New System.Drawing.Point(4, 20)
        Me.Groupb24.Name = "Groupb24"
        Me.Groupb24.Size = New System.Drawing.Size(380, 162)
        Me.Groupb24.TabIndex = 136
        Me.Groupb24.TabStop = False
        Me.Groupb24.Text = Nothing
        '
        'Control_informacion_P04_04_01
        '
        Me.Control_informacion_P04_04_01.BackColor = System.Drawing.Color.White
        Me.Control_informacion_P04_04_01.CorDeFondo = System.Drawing.Color.White
        Me.Control_informacion_P04_04_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P04_04_01.Location = New System.Drawing.Point(350, 12)
        Me.Control_informacion_P04_04_01.Name = "Control_informacion_P04_04_01"
        Me.Control_informacion_P04_04_01.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P04_04_01.TabIndex = 128
        '
        'Control_advertencia_P04_04_01
        '
        Me.Control_advertencia_P04_04_01.BackColor = System.Drawing.Color.White
        Me.Control_advertencia_P04_04_01.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia_P04_04_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P04_04_01.Location = New System.Drawing.Point(352, 134)
        Me.Control_advertencia_P04_04_01.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones de la pregunta""."
        Me.Control_advertencia_P04_04_01.Name = "Control_advertencia_P04_04_01"
        Me.Control_advertencia_P04_04_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P04_04_01.TabIndex = 127
        Me.Control_advertencia_P04_04_01.Visible = False
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(8, 12)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(328, 110)
        Me.Label18.TabIndex = 0
        Me.Label18.Text = "¿En los muros impermeabilizados por el exterior en los arranques de las fachadas " & _
            "sobre el mismo, el impermeabilizante se prolongará más de 15 cm por encima del n" & _
            "ivel del suelo exterior y el remate superior del impermeabilizante se realizará " & _
            "según lo descrito en el apartado 2.4.4.1.2 o disponiendo un zócalo según lo desc" & _
            "rito en el apartado 2.3.3.2?"
        '
        'Radio_P04_04_01_Si
        '
        Me.Radio_P04_04_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P04_04_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P04_04_01_Si.Checked = True
        Me.Radio_P04_04_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P04_04_01_Si.Location = New System.Drawing.Point(16, 124)
        Me.Radio_P04_04_01_Si.Name = "Radio_P04_04_01_Si"
        Me.Radio_P04_04_01_Si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P04_04_01_Si.TabIndex = 3
        Me.Radio_P04_04_01_Si.TabStop = True
        Me.Radio_P04_04_01_Si.Tag = "1"
        Me.Radio_P04_04_01_Si.Text = "Si"
        '
        'Radio_P04_04_01_No
        '
        Me.Radio_P04_04_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P04_04_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P04_04_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P04_04_01_No.Location = New System.Drawing.Point(16, 140)
        Me.Radio_P04_04_01_No.Name = "Radio_P04_04_01_No"
        Me.Radio_P04_04_01_No.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P04_04_01_No.TabIndex = 2
        Me.Radio_P04_04_01_No.Tag = "2"
        Me.Radio_P04_04_01_No.Text = "No"
        '
        'Panel_DB_HS_04_05
        '
        Me.Panel_DB_HS_04_05.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS_04_05.Controls.Add(Me.Label21)
        Me.Panel_DB_HS_04_05.Controls.Add(Me.Groupb28)
        Me.Panel_DB_HS_04_05.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS_04_05.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS_04_05.Name = "Panel_DB_HS_04_05"
        Me.Panel_DB_HS_04_05.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS_04_05.TabIndex = 403
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.White
        Me.Label21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label21.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(5, 8)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(807, 40)
        Me.Label21.TabIndex = 128
        Me.Label21.Text = "Diseño (artículo 2). Sección HS 1 Protección frente a la humedad"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb28
        '
        Me.Groupb28.BackColor = System.Drawing.Color.White
        Me.Groupb28.BorderColor = System.Drawing.Color.Black
        Me.Groupb28.Controls.Add(Me.Groupb29)
        Me.Groupb28.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb28.Location = New System.Drawing.Point(4, 60)
        Me.Groupb28.Name = "Groupb28"
        Me.Groupb28.Size = New System.Drawing.Size(809, 456)
        Me.Groupb28.TabIndex = 139
        Me.Groupb28.TabStop = False
        Me.Groupb28.Text = "Muros (artículo 2.1)"
        '
        'Groupb29
        '
        Me.Groupb29.BackColor = System.Drawing.Color.White
        Me.Groupb29.BorderColor = System.Drawing.Color.Black
        Me.Groupb29.Controls.Add(Me.Groupb30)
        Me.Groupb29.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb29.Location = New System.Drawing.Point(4, 22)
        Me.Groupb29.Name = "Groupb29"
        Me.Groupb29.Size = New System.Drawing.Size(801, 430)
        Me.Groupb29.TabIndex = 142
        Me.Groupb29.TabStop = False
        Me.Groupb29.Text = "Condiciones de los puntos singulares (artículo 2.1.3)"
        '
        'Groupb30
        '
        Me.Groupb30.BorderColor = System.Drawing.Color.Black
        Me.Groupb30.Controls.Add(Me.Groupb32)
        Me.Groupb30.Controls.Add(Me.Groupb33)
        Me.Groupb30.Controls.Add(Me.Groupb34)
        Me.Groupb30.Controls.Add(Me.TPanel_P04_05_01)
        Me.Groupb30.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb30.Location = New System.Drawing.Point(4, 22)
        Me.Groupb30.Name = "Groupb30"
        Me.Groupb30.Size = New System.Drawing.Size(792, 404)
        Me.Groupb30.TabIndex = 143
        Me.Groupb30.TabStop = False
        Me.Groupb30.Text = "Paso de conductos (artículo 2.1.3.4)"
        '
        'Groupb32
        '
        Me.Groupb32.BorderColor = System.Drawing.Color.Black
        Me.Groupb32.Controls.Add(Me.Label23)
        Me.Groupb32.Controls.Add(Me.Radio_P04_05_01_Si)
        Me.Groupb32.Controls.Add(Me.Radio_P04_05_01_No)
        Me.Groupb32.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb32.Location = New System.Drawing.Point(4, 20)
        Me.Groupb32.Name = "Groupb32"
        Me.Groupb32.Size = New System.Drawing.Size(380, 114)
        Me.Groupb32.TabIndex = 136
        Me.Groupb32.TabStop = False
        Me.Groupb32.Text = Nothing
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(8, 12)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(328, 52)
        Me.Label23.TabIndex = 0
        Me.Label23.Text = "¿Existe paso de conductos?"
        '
        'Radio_P04_05_01_Si
        '
        Me.Radio_P04_05_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P04_05_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P04_05_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P04_05_01_Si.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P04_05_01_Si.Name = "Radio_P04_05_01_Si"
        Me.Radio_P04_05_01_Si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P04_05_01_Si.TabIndex = 3
        Me.Radio_P04_05_01_Si.Tag = "1"
        Me.Radio_P04_05_01_Si.Text = "Si"
        '
        'Radio_P04_05_01_No
        '
        Me.Radio_P04_05_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P04_05_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P04_05_01_No.Checked = True
        Me.Radio_P04_05_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P04_05_01_No.Location = New System.Drawing.Point(16, 92)
        Me.Radio_P04_05_01_No.Name = "Radio_P04_05_01_No"
        Me.Radio_P04_05_01_No.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P04_05_01_No.TabIndex = 2
        Me.Radio_P04_05_01_No.TabStop = True
        Me.Radio_P04_05_01_No.Tag = "2"
        Me.Radio_P04_05_01_No.Text = "No"
        '
        'Groupb33
        '
        Me.Groupb33.BorderColor = System.Drawing.Color.Black
        Me.Groupb33.Controls.Add(Me.Control_advertencia_P04_05_02)
        Me.Groupb33.Controls.Add(Me.Label24)
        Me.Groupb33.Controls.Add(Me.Radio_P04_05_02_Si)
        Me.Groupb33.Controls.Add(Me.Radio_P04_05_02_No)
        Me.Groupb33.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb33.Location = New System.Drawing.Point(4, 130)
        Me.Groupb33.Name = "Groupb33"
        Me.Groupb33.Size = New System.Drawing.Size(380, 72)
        Me.Groupb33.TabIndex = 146
        Me.Groupb33.TabStop = False
        Me.Groupb33.Text = Nothing
        '
        'Control_advertencia_P04_05_02
        '
        Me.Control_advertencia_P04_05_02.BackColor = System.Drawing.Color.White
        Me.Control_advertencia_P04_05_02.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia_P04_05_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P04_05_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_advertencia_P04_05_02.Location = New System.Drawing.Point(352, 44)
        Me.Control_advertencia_P04_05_02.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones de la pregunta""."
        Me.Control_advertencia_P04_05_02.Name = "Control_advertencia_P04_05_02"
        Me.Control_advertencia_P04_05_02.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P04_05_02.TabIndex = 127
        Me.Control_advertencia_P04_05_02.Visible = False
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(8, 12)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(352, 20)
        Me.Label24.TabIndex = 0
        Me.Label24.Text = "¿Se fijará el conducto al muro con elementos flexibles?"
        '
        'Radio_P04_05_02_Si
        '
        Me.Radio_P04_05_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P04_05_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P04_05_02_Si.Checked = True
        Me.Radio_P04_05_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P04_05_02_Si.Location = New System.Drawing.Point(16, 34)
        Me.Radio_P04_05_02_Si.Name = "Radio_P04_05_02_Si"
        Me.Radio_P04_05_02_Si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P04_05_02_Si.TabIndex = 3
        Me.Radio_P04_05_02_Si.TabStop = True
        Me.Radio_P04_05_02_Si.Tag = "1"
        Me.Radio_P04_05_02_Si.Text = "Si"
        '
        'Radio_P04_05_02_No
        '
        Me.Radio_P04_05_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P04_05_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P04_05_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P04_05_02_No.Location = New System.Drawing.Point(16, 50)
        Me.Radio_P04_05_02_No.Name = "Radio_P04_05_02_No"
        Me.Radio_P04_05_02_No.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P04_05_02_No.TabIndex = 2
        Me.Radio_P04_05_02_No.Tag = "2"
        Me.Radio_P04_05_02_No.Text = "No"
        '
        'Groupb34
        '
        Me.Groupb34.BorderColor = System.Drawing.Color.Black
        Me.Groupb34.Controls.Add(Me.Control_advertencia_P04_05_03)
        Me.Groupb34.Controls.Add(Me.Label25)
        Me.Groupb34.Controls.Add(Me.Radio_P04_05_03_Si)
        Me.Groupb34.Controls.Add(Me.Radio_P04_05_03_No)
        Me.Groupb34.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb34.Location = New System.Drawing.Point(4, 198)
        Me.Groupb34.Name = "Groupb34"
        Me.Groupb34.Size = New System.Drawing.Size(380, 114)
        Me.Groupb34.TabIndex = 147
        Me.Groupb34.TabStop = False
        Me.Groupb34.Text = Nothing
        '
        'Control_advertencia_P04_05_03
        '
        Me.Control_advertencia_P04_05_03.BackColor = System.Drawing.Color.White
        Me.Control_advertencia_P04_05_03.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia_P04_05_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P04_05_03.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_advertencia_P04_05_03.Location = New System.Drawing.Point(352, 86)
        Me.Control_advertencia_P04_05_03.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones de la pregunta""."
        Me.Control_advertencia_P04_05_03.Name = "Control_advertencia_P04_05_03"
        Me.Control_advertencia_P04_05_03.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P04_05_03.TabIndex = 127
        Me.Control_advertencia_P04_05_03.Visible = False
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(8, 12)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(352, 62)
        Me.Label25.TabIndex = 0
        Me.Label25.Text = "¿Se dispondrá un impermeabilizante entre el muro y el pasatubos y se sellará la h" & _
            "olgura entre el pasatubos y el conducto con un perfil expansivo o un mástico elá" & _
            "stico resistente a la compresión?"
        '
        'Radio_P04_05_03_Si
        '
        Me.Radio_P04_05_03_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P04_05_03_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P04_05_03_Si.Checked = True
        Me.Radio_P04_05_03_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P04_05_03_Si.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P04_05_03_Si.Name = "Radio_P04_05_03_Si"
        Me.Radio_P04_05_03_Si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P04_05_03_Si.TabIndex = 3
        Me.Radio_P04_05_03_Si.TabStop = True
        Me.Radio_P04_05_03_Si.Tag = "1"
        Me.Radio_P04_05_03_Si.Text = "Si"
        '
        'Radio_P04_05_03_No
        '
        Me.Radio_P04_05_03_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P04_05_03_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P04_05_03_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P04_05_03_No.Location = New System.Drawing.Point(16, 92)
        Me.Radio_P04_05_03_No.Name = "Radio_P04_05_03_No"
        Me.Radio_P04_05_03_No.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P04_05_03_No.TabIndex = 2
        Me.Radio_P04_05_03_No.Tag = "2"
        Me.Radio_P04_05_03_No.Text = "No"
        '
        'TPanel_P04_05_01
        '
        Me.TPanel_P04_05_01.Alto_fijo = 105
        Me.TPanel_P04_05_01.Ancho_fijo = 378
        Me.TPanel_P04_05_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P04_05_01.Controls.Add(Me.Groupb31)
        Me.TPanel_P04_05_01.DATO10 = Nothing
        Me.TPanel_P04_05_01.DATO11 = Nothing
        Me.TPanel_P04_05_01.DATO11a = Nothing
        Me.TPanel_P04_05_01.DATO12 = Nothing
        Me.TPanel_P04_05_01.DATO3 = Nothing
        Me.TPanel_P04_05_01.DATO8 = Nothing
        Me.TPanel_P04_05_01.DATO9 = Nothing
        Me.TPanel_P04_05_01.Location = New System.Drawing.Point(409, 28)
        Me.TPanel_P04_05_01.Name = "TPanel_P04_05_01"
        Me.TPanel_P04_05_01.Size = New System.Drawing.Size(378, 105)
        Me.TPanel_P04_05_01.TabIndex = 145
        Me.TPanel_P04_05_01.Visible = False
        '
        'Groupb31
        '
        Me.Groupb31.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb31.Controls.Add(Me.Control_advertencia_P04_05_01)
        Me.Groupb31.Controls.Add(Me.Label22)
        Me.Groupb31.Controls.Add(Me.Radio_P04_05_01_Si_01_Si)
        Me.Groupb31.Controls.Add(Me.Radio_P04_05_01_Si_01_No)
        Me.Groupb31.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb31.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb31.Name = "Groupb31"
        Me.Groupb31.Size = New System.Drawing.Size(380, 114)
        Me.Groupb31.TabIndex = 136
        Me.Groupb31.TabStop = False
        Me.Groupb31.Text = Nothing
        '
        'Control_advertencia_P04_05_01
        '
        Me.Control_advertencia_P04_05_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P04_05_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P04_05_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P04_05_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_advertencia_P04_05_01.Location = New System.Drawing.Point(352, 86)
        Me.Control_advertencia_P04_05_01.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones de la pregunta""."
        Me.Control_advertencia_P04_05_01.Name = "Control_advertencia_P04_05_01"
        Me.Control_advertencia_P04_05_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P04_05_01.TabIndex = 126
        Me.Control_advertencia_P04_05_01.Visible = False
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(8, 12)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(360, 62)
        Me.Label22.TabIndex = 0
        Me.Label22.Text = "¿Los pasatubos se dispondrán de tal forma que entre ellos y los conductos exista " & _
            "una holgura que permita las tolerancias de ejecución y los posibles movimientos " & _
            "diferenciales entre el muro y el conducto?"
        '
        'Radio_P04_05_01_Si_01_Si
        '
        Me.Radio_P04_05_01_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P04_05_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P04_05_01_Si_01_Si.Checked = True
        Me.Radio_P04_05_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P04_05_01_Si_01_Si.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P04_05_01_Si_01_Si.Name = "Radio_P04_05_01_Si_01_Si"
        Me.Radio_P04_05_01_Si_01_Si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P04_05_01_Si_01_Si.TabIndex = 3
        Me.Radio_P04_05_01_Si_01_Si.TabStop = True
        Me.Radio_P04_05_01_Si_01_Si.Tag = "1"
        Me.Radio_P04_05_01_Si_01_Si.Text = "Si"
        '
        'Radio_P04_05_01_Si_01_No
        '
        Me.Radio_P04_05_01_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P04_05_01_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P04_05_01_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P04_05_01_Si_01_No.Location = New System.Drawing.Point(16, 92)
        Me.Radio_P04_05_01_Si_01_No.Name = "Radio_P04_05_01_Si_01_No"
        Me.Radio_P04_05_01_Si_01_No.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P04_05_01_Si_01_No.TabIndex = 2
        Me.Radio_P04_05_01_Si_01_No.Tag = "2"
        Me.Radio_P04_05_01_Si_01_No.Text = "No"
        '
        'Panel_DB_HS_04_06
        '
        Me.Panel_DB_HS_04_06.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS_04_06.Controls.Add(Me.Label26)
        Me.Panel_DB_HS_04_06.Controls.Add(Me.Groupb35)
        Me.Panel_DB_HS_04_06.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS_04_06.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS_04_06.Name = "Panel_DB_HS_04_06"
        Me.Panel_DB_HS_04_06.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS_04_06.TabIndex = 404
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.White
        Me.Label26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label26.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Black
        Me.Label26.Location = New System.Drawing.Point(5, 8)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(807, 40)
        Me.Label26.TabIndex = 128
        Me.Label26.Text = "Diseño (artículo 2). Sección HS 1 Protección frente a la humedad"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb35
        '
        Me.Groupb35.BackColor = System.Drawing.Color.White
        Me.Groupb35.BorderColor = System.Drawing.Color.Black
        Me.Groupb35.Controls.Add(Me.Groupb36)
        Me.Groupb35.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb35.Location = New System.Drawing.Point(4, 60)
        Me.Groupb35.Name = "Groupb35"
        Me.Groupb35.Size = New System.Drawing.Size(809, 456)
        Me.Groupb35.TabIndex = 139
        Me.Groupb35.TabStop = False
        Me.Groupb35.Text = "Muros (artículo 2.1)"
        '
        'Groupb36
        '
        Me.Groupb36.BackColor = System.Drawing.Color.White
        Me.Groupb36.BorderColor = System.Drawing.Color.Black
        Me.Groupb36.Controls.Add(Me.Groupb37)
        Me.Groupb36.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb36.Location = New System.Drawing.Point(4, 22)
        Me.Groupb36.Name = "Groupb36"
        Me.Groupb36.Size = New System.Drawing.Size(801, 430)
        Me.Groupb36.TabIndex = 142
        Me.Groupb36.TabStop = False
        Me.Groupb36.Text = "Condiciones de los puntos singulares (artículo 2.1.3)"
        '
        'Groupb37
        '
        Me.Groupb37.BorderColor = System.Drawing.Color.Black
        Me.Groupb37.Controls.Add(Me.Groupb41)
        Me.Groupb37.Controls.Add(Me.TPanel_P04_06_01)
        Me.Groupb37.Controls.Add(Me.Groupb39)
        Me.Groupb37.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb37.Location = New System.Drawing.Point(4, 22)
        Me.Groupb37.Name = "Groupb37"
        Me.Groupb37.Size = New System.Drawing.Size(792, 404)
        Me.Groupb37.TabIndex = 143
        Me.Groupb37.TabStop = False
        Me.Groupb37.Text = "Esquinas y rincones (artículo 2.1.3.5)"
        '
        'Groupb41
        '
        Me.Groupb41.BorderColor = System.Drawing.Color.Black
        Me.Groupb41.Controls.Add(Me.Label31)
        Me.Groupb41.Controls.Add(Me.Radio_P04_06_01_Si)
        Me.Groupb41.Controls.Add(Me.Radio_P04_06_01_No)
        Me.Groupb41.Controls.Add(Me.Control_advertencia_P04_06_01)
        Me.Groupb41.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb41.Location = New System.Drawing.Point(4, 20)
        Me.Groupb41.Name = "Groupb41"
        Me.Groupb41.Size = New System.Drawing.Size(380, 114)
        Me.Groupb41.TabIndex = 136
        Me.Groupb41.TabStop = False
        Me.Groupb41.Text = Nothing
        '
        'Label31
        '
        Me.Label31.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(8, 12)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(356, 60)
        Me.Label31.TabIndex = 0
        Me.Label31.Text = "¿Se colocará en los encuentros entre dos planos impermeabilizados una banda o ca" & _
            "pa de refuerzo del mismo material que el impermeabilizante utilizado de una anch" & _
            "ura de 15 cm como mínimo y centrada en la arista?"
        '
        'Radio_P04_06_01_Si
        '
        Me.Radio_P04_06_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P04_06_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P04_06_01_Si.Checked = True
        Me.Radio_P04_06_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P04_06_01_Si.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P04_06_01_Si.Name = "Radio_P04_06_01_Si"
        Me.Radio_P04_06_01_Si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P04_06_01_Si.TabIndex = 3
        Me.Radio_P04_06_01_Si.TabStop = True
        Me.Radio_P04_06_01_Si.Tag = "1"
        Me.Radio_P04_06_01_Si.Text = "Si"
        '
        'Radio_P04_06_01_No
        '
        Me.Radio_P04_06_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P04_06_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P04_06_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P04_06_01_No.Location = New System.Drawing.Point(16, 92)
        Me.Radio_P04_06_01_No.Name = "Radio_P04_06_01_No"
        Me.Radio_P04_06_01_No.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P04_06_01_No.TabIndex = 2
        Me.Radio_P04_06_01_No.Tag = "2"
        Me.Radio_P04_06_01_No.Text = "No"
        '
        'Control_advertencia_P04_06_01
        '
        Me.Control_advertencia_P04_06_01.BackColor = System.Drawing.Color.White
        Me.Control_advertencia_P04_06_01.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia_P04_06_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P04_06_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_advertencia_P04_06_01.Location = New System.Drawing.Point(352, 86)
        Me.Control_advertencia_P04_06_01.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones de la pregunta""."
        Me.Control_advertencia_P04_06_01.Name = "Control_advertencia_P04_06_01"
        Me.Control_advertencia_P04_06_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P04_06_01.TabIndex = 126
        Me.Control_advertencia_P04_06_01.Visible = False
        '
        'TPanel_P04_06_01
        '
        Me.TPanel_P04_06_01.Alto_fijo = 89
        Me.TPanel_P04_06_01.Ancho_fijo = 378
        Me.TPanel_P04_06_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P04_06_01.Controls.Add(Me.Groupb40)
        Me.TPanel_P04_06_01.DATO10 = Nothing
        Me.TPanel_P04_06_01.DATO11 = Nothing
        Me.TPanel_P04_06_01.DATO11a = Nothing
        Me.TPanel_P04_06_01.DATO12 = Nothing
        Me.TPanel_P04_06_01.DATO3 = Nothing
        Me.TPanel_P04_06_01.DATO8 = Nothing
        Me.TPanel_P04_06_01.DATO9 = Nothing
        Me.TPanel_P04_06_01.Location = New System.Drawing.Point(408, 138)
        Me.TPanel_P04_06_01.Name = "TPanel_P04_06_01"
        Me.TPanel_P04_06_01.Size = New System.Drawing.Size(378, 89)
        Me.TPanel_P04_06_01.TabIndex = 148
        Me.TPanel_P04_06_01.Visible = False
        '
        'Groupb40
        '
        Me.Groupb40.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb40.Controls.Add(Me.Control_advertencia_P04_06_03)
        Me.Groupb40.Controls.Add(Me.Label29)
        Me.Groupb40.Controls.Add(Me.Radio_P04_06_03_Si_01_Si)
        Me.Groupb40.Controls.Add(Me.Radio_P04_06_03_Si_01_No)
        Me.Groupb40.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb40.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb40.Name = "Groupb40"
        Me.Groupb40.Size = New System.Drawing.Size(380, 98)
        Me.Groupb40.TabIndex = 136
        Me.Groupb40.TabStop = False
        Me.Groupb40.Text = Nothing
        '
        'Control_advertencia_P04_06_03
        '
        Me.Control_advertencia_P04_06_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P04_06_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P04_06_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P04_06_03.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_advertencia_P04_06_03.Location = New System.Drawing.Point(352, 70)
        Me.Control_advertencia_P04_06_03.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones de la pregunta""."
        Me.Control_advertencia_P04_06_03.Name = "Control_advertencia_P04_06_03"
        Me.Control_advertencia_P04_06_03.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P04_06_03.TabIndex = 126
        Me.Control_advertencia_P04_06_03.Visible = False
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(8, 12)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(360, 46)
        Me.Label29.TabIndex = 0
        Me.Label29.Text = "¿Las bandas de refuerzo aplicadas antes que el impermeabilizante irán adheridas a" & _
            "l soporte previa aplicación de una imprimación?"
        '
        'Radio_P04_06_03_Si_01_Si
        '
        Me.Radio_P04_06_03_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P04_06_03_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P04_06_03_Si_01_Si.Checked = True
        Me.Radio_P04_06_03_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P04_06_03_Si_01_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P04_06_03_Si_01_Si.Name = "Radio_P04_06_03_Si_01_Si"
        Me.Radio_P04_06_03_Si_01_Si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P04_06_03_Si_01_Si.TabIndex = 3
        Me.Radio_P04_06_03_Si_01_Si.TabStop = True
        Me.Radio_P04_06_03_Si_01_Si.Tag = "1"
        Me.Radio_P04_06_03_Si_01_Si.Text = "Si"
        '
        'Radio_P04_06_03_Si_01_No
        '
        Me.Radio_P04_06_03_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P04_06_03_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P04_06_03_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P04_06_03_Si_01_No.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P04_06_03_Si_01_No.Name = "Radio_P04_06_03_Si_01_No"
        Me.Radio_P04_06_03_Si_01_No.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P04_06_03_Si_01_No.TabIndex = 2
        Me.Radio_P04_06_03_Si_01_No.Tag = "2"
        Me.Radio_P04_06_03_Si_01_No.Text = "No"
        '
        'Groupb39
        '
        Me.Groupb39.BorderColor = System.Drawing.Color.Black
        Me.Groupb39.Controls.Add(Me.Label28)
        Me.Groupb39.Controls.Add(Me.Radio_P04_06_03_Si)
        Me.Groupb39.Controls.Add(Me.Radio_P04_06_03_No)
        Me.Groupb39.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb39.Location = New System.Drawing.Point(4, 130)
        Me.Groupb39.Name = "Groupb39"
        Me.Groupb39.Size = New System.Drawing.Size(380, 98)
        Me.Groupb39.TabIndex = 146
        Me.Groupb39.TabStop = False
        Me.Groupb39.Text = Nothing
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(8, 12)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(352, 40)
        Me.Label28.TabIndex = 0
        Me.Label28.Text = "¿Existen bandas de refuerzo aplicadas antes que el impermeabilizante?"
        '
        'Radio_P04_06_03_Si
        '
        Me.Radio_P04_06_03_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P04_06_03_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P04_06_03_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P04_06_03_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P04_06_03_Si.Name = "Radio_P04_06_03_Si"
        Me.Radio_P04_06_03_Si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P04_06_03_Si.TabIndex = 3
        Me.Radio_P04_06_03_Si.Tag = "1"
        Me.Radio_P04_06_03_Si.Text = "Si"
        '
        'Radio_P04_06_03_No
        '
        Me.Radio_P04_06_03_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P04_06_03_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P04_06_03_No.Checked = True
        Me.Radio_P04_06_03_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P04_06_03_No.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P04_06_03_No.Name = "Radio_P04_06_03_No"
        Me.Radio_P04_06_03_No.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P04_06_03_No.TabIndex = 2
        Me.Radio_P04_06_03_No.TabStop = True
        Me.Radio_P04_06_03_No.Tag = "2"
        Me.Radio_P04_06_03_No.Text = "No"
        '
        'Panel_DB_HS_04_07
        '
        Me.Panel_DB_HS_04_07.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS_04_07.Controls.Add(Me.Label32)
        Me.Panel_DB_HS_04_07.Controls.Add(Me.Groupb42)
        Me.Panel_DB_HS_04_07.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS_04_07.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS_04_07.Name = "Panel_DB_HS_04_07"
        Me.Panel_DB_HS_04_07.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS_04_07.TabIndex = 405
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.Color.White
        Me.Label32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label32.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.Black
        Me.Label32.Location = New System.Drawing.Point(5, 8)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(807, 40)
        Me.Label32.TabIndex = 128
        Me.Label32.Text = "Diseño (artículo 2). Sección HS 1 Protección frente a la humedad"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb42
        '
        Me.Groupb42.BackColor = System.Drawing.Color.White
        Me.Groupb42.BorderColor = System.Drawing.Color.Black
        Me.Groupb42.Controls.Add(Me.Groupb43)
        Me.Groupb42.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb42.Location = New System.Drawing.Point(4, 60)
        Me.Groupb42.Name = "Groupb42"
        Me.Groupb42.Size = New System.Drawing.Size(809, 456)
        Me.Groupb42.TabIndex = 139
        Me.Groupb42.TabStop = False
    End Sub


End Class
