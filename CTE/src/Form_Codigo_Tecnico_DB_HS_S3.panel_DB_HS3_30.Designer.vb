Partial Class Form_Codigo_Tecnico_DB_HS_S3
    Inherits formulario_resx.form_resx

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart18()

        Me.Control_advertencia_P29_04.Visible = False
        Me.Radio_P29_03_Si_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P29_03_Si_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P29_03_Si_02_Si.Checked = True
        Me.Radio_P29_03_Si_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P29_03_Si_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P29_03_Si_02_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P29_03_Si_02_Si.Name = "Radio_P29_03_Si_02_Si"
        Me.Radio_P29_03_Si_02_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P29_03_Si_02_Si.TabIndex = 74
        Me.Radio_P29_03_Si_02_Si.TabStop = True
        Me.Radio_P29_03_Si_02_Si.Tag = "1"
        Me.Radio_P29_03_Si_02_Si.Text = "Si"
        '
        'Radio_P29_03_Si_02_No
        '
        Me.Radio_P29_03_Si_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P29_03_Si_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P29_03_Si_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P29_03_Si_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P29_03_Si_02_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P29_03_Si_02_No.Name = "Radio_P29_03_Si_02_No"
        Me.Radio_P29_03_Si_02_No.sAdvertencia = "Control_advertencia_P29_04"
        Me.Radio_P29_03_Si_02_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P29_03_Si_02_No.TabIndex = 75
        Me.Radio_P29_03_Si_02_No.Tag = "2"
        Me.Radio_P29_03_Si_02_No.Text = "No"
        '
        'Label148
        '
        Me.Label148.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label148.Location = New System.Drawing.Point(8, 12)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(342, 30)
        Me.Label148.TabIndex = 73
        Me.Label148.Text = "¿Los conductos tendrán sección uniforme y carecerán de obstáculos en todo su rec" & _
            "orrido? (apartado 3.2.3.4 HS3)"
        '
        'TPanel_P29_03_03
        '
        Me.TPanel_P29_03_03.Alto_fijo = 77
        Me.TPanel_P29_03_03.Ancho_fijo = 378
        Me.TPanel_P29_03_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P29_03_03.Controls.Add(Me.Groupb153)
        Me.TPanel_P29_03_03.DATO10 = Nothing
        Me.TPanel_P29_03_03.DATO11 = Nothing
        Me.TPanel_P29_03_03.DATO11a = Nothing
        Me.TPanel_P29_03_03.DATO12 = Nothing
        Me.TPanel_P29_03_03.DATO3 = Nothing
        Me.TPanel_P29_03_03.DATO8 = Nothing
        Me.TPanel_P29_03_03.DATO9 = Nothing
        Me.TPanel_P29_03_03.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P29_03_03.Location = New System.Drawing.Point(418, 342)
        Me.TPanel_P29_03_03.Name = "TPanel_P29_03_03"
        Me.TPanel_P29_03_03.Size = New System.Drawing.Size(378, 77)
        Me.TPanel_P29_03_03.TabIndex = 195
        Me.TPanel_P29_03_03.Visible = False
        '
        'Groupb153
        '
        Me.Groupb153.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb153.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb153.Controls.Add(Me.Control_advertencia_P29_05)
        Me.Groupb153.Controls.Add(Me.Radio_P29_03_Si_03_Si)
        Me.Groupb153.Controls.Add(Me.Radio_P29_03_Si_03_No)
        Me.Groupb153.Controls.Add(Me.Label147)
        Me.Groupb153.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb153.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb153.Name = "Groupb153"
        Me.Groupb153.Size = New System.Drawing.Size(380, 86)
        Me.Groupb153.TabIndex = 186
        Me.Groupb153.TabStop = False
        Me.Groupb153.Text = Nothing
        '
        'Control_advertencia_P29_05
        '
        Me.Control_advertencia_P29_05.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P29_05.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P29_05.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P29_05.Location = New System.Drawing.Point(352, 58)
        Me.Control_advertencia_P29_05.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones""."
        Me.Control_advertencia_P29_05.Name = "Control_advertencia_P29_05"
        Me.Control_advertencia_P29_05.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P29_05.TabIndex = 77
        Me.Control_advertencia_P29_05.Visible = False
        '
        'Radio_P29_03_Si_03_Si
        '
        Me.Radio_P29_03_Si_03_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P29_03_Si_03_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P29_03_Si_03_Si.Checked = True
        Me.Radio_P29_03_Si_03_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P29_03_Si_03_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P29_03_Si_03_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P29_03_Si_03_Si.Name = "Radio_P29_03_Si_03_Si"
        Me.Radio_P29_03_Si_03_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P29_03_Si_03_Si.TabIndex = 74
        Me.Radio_P29_03_Si_03_Si.TabStop = True
        Me.Radio_P29_03_Si_03_Si.Tag = "1"
        Me.Radio_P29_03_Si_03_Si.Text = "Si"
        '
        'Radio_P29_03_Si_03_No
        '
        Me.Radio_P29_03_Si_03_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P29_03_Si_03_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P29_03_Si_03_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P29_03_Si_03_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P29_03_Si_03_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P29_03_Si_03_No.Name = "Radio_P29_03_Si_03_No"
        Me.Radio_P29_03_Si_03_No.sAdvertencia = "Control_advertencia_P29_05"
        Me.Radio_P29_03_Si_03_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P29_03_Si_03_No.TabIndex = 75
        Me.Radio_P29_03_Si_03_No.Tag = "2"
        Me.Radio_P29_03_Si_03_No.Text = "No"
        '
        'Label147
        '
        Me.Label147.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label147.Location = New System.Drawing.Point(8, 12)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(342, 30)
        Me.Label147.TabIndex = 73
        Me.Label147.Text = "¿Los conductos serán estancos al aire para su presión de dimensionado? (apartado " & _
            "3.2.3.7 HS3)"
        '
        'TPanel_P29_03_01
        '
        Me.TPanel_P29_03_01.Alto_fijo = 77
        Me.TPanel_P29_03_01.Ancho_fijo = 378
        Me.TPanel_P29_03_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P29_03_01.Controls.Add(Me.Groupb147)
        Me.TPanel_P29_03_01.DATO10 = Nothing
        Me.TPanel_P29_03_01.DATO11 = Nothing
        Me.TPanel_P29_03_01.DATO11a = Nothing
        Me.TPanel_P29_03_01.DATO12 = Nothing
        Me.TPanel_P29_03_01.DATO3 = Nothing
        Me.TPanel_P29_03_01.DATO8 = Nothing
        Me.TPanel_P29_03_01.DATO9 = Nothing
        Me.TPanel_P29_03_01.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P29_03_01.Location = New System.Drawing.Point(418, 178)
        Me.TPanel_P29_03_01.Name = "TPanel_P29_03_01"
        Me.TPanel_P29_03_01.Size = New System.Drawing.Size(378, 77)
        Me.TPanel_P29_03_01.TabIndex = 192
        Me.TPanel_P29_03_01.Visible = False
        '
        'Groupb147
        '
        Me.Groupb147.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb147.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb147.Controls.Add(Me.Control_advertencia_P29_03)
        Me.Groupb147.Controls.Add(Me.Radio_P29_03_Si_01_Si)
        Me.Groupb147.Controls.Add(Me.Radio_P29_03_Si_01_No)
        Me.Groupb147.Controls.Add(Me.Label142)
        Me.Groupb147.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb147.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb147.Name = "Groupb147"
        Me.Groupb147.Size = New System.Drawing.Size(380, 86)
        Me.Groupb147.TabIndex = 186
        Me.Groupb147.TabStop = False
        Me.Groupb147.Text = Nothing
        '
        'Control_advertencia_P29_03
        '
        Me.Control_advertencia_P29_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P29_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P29_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P29_03.Location = New System.Drawing.Point(352, 58)
        Me.Control_advertencia_P29_03.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones""."
        Me.Control_advertencia_P29_03.Name = "Control_advertencia_P29_03"
        Me.Control_advertencia_P29_03.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P29_03.TabIndex = 76
        Me.Control_advertencia_P29_03.Visible = False
        '
        'Radio_P29_03_Si_01_Si
        '
        Me.Radio_P29_03_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P29_03_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P29_03_Si_01_Si.Checked = True
        Me.Radio_P29_03_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P29_03_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P29_03_Si_01_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P29_03_Si_01_Si.Name = "Radio_P29_03_Si_01_Si"
        Me.Radio_P29_03_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P29_03_Si_01_Si.TabIndex = 74
        Me.Radio_P29_03_Si_01_Si.TabStop = True
        Me.Radio_P29_03_Si_01_Si.Tag = "1"
        Me.Radio_P29_03_Si_01_Si.Text = "Si"
        '
        'Radio_P29_03_Si_01_No
        '
        Me.Radio_P29_03_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P29_03_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P29_03_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P29_03_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P29_03_Si_01_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P29_03_Si_01_No.Name = "Radio_P29_03_Si_01_No"
        Me.Radio_P29_03_Si_01_No.sAdvertencia = "Control_advertencia_P29_03"
        Me.Radio_P29_03_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P29_03_Si_01_No.TabIndex = 75
        Me.Radio_P29_03_Si_01_No.Tag = "2"
        Me.Radio_P29_03_Si_01_No.Text = "No"
        '
        'Label142
        '
        Me.Label142.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label142.Location = New System.Drawing.Point(8, 12)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(342, 30)
        Me.Label142.TabIndex = 73
        Me.Label142.Text = "¿No servirán a más de 6 plantas y los conductos de las dos últimas plantas serán " & _
            "individuales?  (apartado 3.2.3.3 HS3)"
        '
        'Tpanel_P29_03
        '
        Me.Tpanel_P29_03.Alto_fijo = 77
        Me.Tpanel_P29_03.Ancho_fijo = 378
        Me.Tpanel_P29_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Tpanel_P29_03.Controls.Add(Me.Groupb146)
        Me.Tpanel_P29_03.DATO10 = Nothing
        Me.Tpanel_P29_03.DATO11 = Nothing
        Me.Tpanel_P29_03.DATO11a = Nothing
        Me.Tpanel_P29_03.DATO12 = Nothing
        Me.Tpanel_P29_03.DATO3 = Nothing
        Me.Tpanel_P29_03.DATO8 = Nothing
        Me.Tpanel_P29_03.DATO9 = Nothing
        Me.Tpanel_P29_03.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tpanel_P29_03.Location = New System.Drawing.Point(5, 178)
        Me.Tpanel_P29_03.Name = "Tpanel_P29_03"
        Me.Tpanel_P29_03.Size = New System.Drawing.Size(378, 77)
        Me.Tpanel_P29_03.TabIndex = 191
        '
        'Groupb146
        '
        Me.Groupb146.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb146.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb146.Controls.Add(Me.Control_informacion_P29_02)
        Me.Groupb146.Controls.Add(Me.Radio_P29_03_Si)
        Me.Groupb146.Controls.Add(Me.Radio_P29_03_No)
        Me.Groupb146.Controls.Add(Me.Label141)
        Me.Groupb146.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb146.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb146.Name = "Groupb146"
        Me.Groupb146.Size = New System.Drawing.Size(380, 86)
        Me.Groupb146.TabIndex = 186
        Me.Groupb146.TabStop = False
        Me.Groupb146.Text = Nothing
        '
        'Control_informacion_P29_02
        '
        Me.Control_informacion_P29_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P29_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P29_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P29_02.Location = New System.Drawing.Point(350, 12)
        Me.Control_informacion_P29_02.Name = "Control_informacion_P29_02"
        Me.Control_informacion_P29_02.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P29_02.TabIndex = 76
        '
        'Radio_P29_03_Si
        '
        Me.Radio_P29_03_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P29_03_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P29_03_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P29_03_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P29_03_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P29_03_Si.Name = "Radio_P29_03_Si"
        Me.Radio_P29_03_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P29_03_Si.TabIndex = 74
        Me.Radio_P29_03_Si.Tag = "1"
        Me.Radio_P29_03_Si.Text = "Si"
        '
        'Radio_P29_03_No
        '
        Me.Radio_P29_03_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P29_03_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P29_03_No.Checked = True
        Me.Radio_P29_03_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P29_03_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P29_03_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P29_03_No.Name = "Radio_P29_03_No"
        Me.Radio_P29_03_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P29_03_No.TabIndex = 75
        Me.Radio_P29_03_No.TabStop = True
        Me.Radio_P29_03_No.Tag = "2"
        Me.Radio_P29_03_No.Text = "No"
        '
        'Label141
        '
        Me.Label141.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label141.Location = New System.Drawing.Point(8, 12)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(342, 30)
        Me.Label141.TabIndex = 73
        Me.Label141.Text = "¿Existen conductos colectivos?"
        '
        'TPanel_P29_01
        '
        Me.TPanel_P29_01.Alto_fijo = 77
        Me.TPanel_P29_01.Ancho_fijo = 378
        Me.TPanel_P29_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P29_01.Controls.Add(Me.Groupb144)
        Me.TPanel_P29_01.DATO10 = Nothing
        Me.TPanel_P29_01.DATO11 = Nothing
        Me.TPanel_P29_01.DATO11a = Nothing
        Me.TPanel_P29_01.DATO12 = Nothing
        Me.TPanel_P29_01.DATO3 = Nothing
        Me.TPanel_P29_01.DATO8 = Nothing
        Me.TPanel_P29_01.DATO9 = Nothing
        Me.TPanel_P29_01.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P29_01.Location = New System.Drawing.Point(5, 28)
        Me.TPanel_P29_01.Name = "TPanel_P29_01"
        Me.TPanel_P29_01.Size = New System.Drawing.Size(378, 77)
        Me.TPanel_P29_01.TabIndex = 190
        '
        'Groupb144
        '
        Me.Groupb144.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb144.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb144.Controls.Add(Me.Control_informacion_P29_01)
        Me.Groupb144.Controls.Add(Me.Control_advertencia_P29_01)
        Me.Groupb144.Controls.Add(Me.Radio_P29_01_Si)
        Me.Groupb144.Controls.Add(Me.Radio_P29_01_No)
        Me.Groupb144.Controls.Add(Me.Label139)
        Me.Groupb144.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb144.ForeColor = System.Drawing.Color.Black
        Me.Groupb144.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb144.Name = "Groupb144"
        Me.Groupb144.Size = New System.Drawing.Size(380, 86)
        Me.Groupb144.TabIndex = 187
        Me.Groupb144.TabStop = False
        Me.Groupb144.Text = Nothing
        '
        'Control_informacion_P29_01
        '
        Me.Control_informacion_P29_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P29_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P29_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P29_01.Location = New System.Drawing.Point(350, 12)
        Me.Control_informacion_P29_01.Name = "Control_informacion_P29_01"
        Me.Control_informacion_P29_01.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P29_01.TabIndex = 77
        '
        'Control_advertencia_P29_01
        '
        Me.Control_advertencia_P29_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P29_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P29_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P29_01.Location = New System.Drawing.Point(352, 58)
        Me.Control_advertencia_P29_01.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones""."
        Me.Control_advertencia_P29_01.Name = "Control_advertencia_P29_01"
        Me.Control_advertencia_P29_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P29_01.TabIndex = 76
        Me.Control_advertencia_P29_01.Visible = False
        '
        'Radio_P29_01_Si
        '
        Me.Radio_P29_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P29_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P29_01_Si.Checked = True
        Me.Radio_P29_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P29_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P29_01_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P29_01_Si.Name = "Radio_P29_01_Si"
        Me.Radio_P29_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P29_01_Si.TabIndex = 74
        Me.Radio_P29_01_Si.TabStop = True
        Me.Radio_P29_01_Si.Tag = "1"
        Me.Radio_P29_01_Si.Text = "Si"
        '
        'Radio_P29_01_No
        '
        Me.Radio_P29_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P29_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P29_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P29_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P29_01_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P29_01_No.Name = "Radio_P29_01_No"
        Me.Radio_P29_01_No.sAdvertencia = "Control_advertencia_P29_01"
        Me.Radio_P29_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P29_01_No.TabIndex = 75
        Me.Radio_P29_01_No.Tag = "2"
        Me.Radio_P29_01_No.Text = "No"
        '
        'Label139
        '
        Me.Label139.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label139.Location = New System.Drawing.Point(8, 12)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(342, 30)
        Me.Label139.TabIndex = 73
        Me.Label139.Text = "¿Cada conducto de extracción dispondrá en la boca de expulsión de un aspirador hí" & _
            "brido?  (apartado 3.2.3.1 HS3)"
        '
        'TPanel_P29_02
        '
        Me.TPanel_P29_02.Alto_fijo = 63
        Me.TPanel_P29_02.Ancho_fijo = 378
        Me.TPanel_P29_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P29_02.Controls.Add(Me.Groupb145)
        Me.TPanel_P29_02.DATO10 = Nothing
        Me.TPanel_P29_02.DATO11 = Nothing
        Me.TPanel_P29_02.DATO11a = Nothing
        Me.TPanel_P29_02.DATO12 = Nothing
        Me.TPanel_P29_02.DATO3 = Nothing
        Me.TPanel_P29_02.DATO8 = Nothing
        Me.TPanel_P29_02.DATO9 = Nothing
        Me.TPanel_P29_02.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P29_02.Location = New System.Drawing.Point(5, 110)
        Me.TPanel_P29_02.Name = "TPanel_P29_02"
        Me.TPanel_P29_02.Size = New System.Drawing.Size(378, 63)
        Me.TPanel_P29_02.TabIndex = 188
        '
        'Groupb145
        '
        Me.Groupb145.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb145.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb145.Controls.Add(Me.Control_advertencia_P29_02)
        Me.Groupb145.Controls.Add(Me.Radio_P29_02_Si)
        Me.Groupb145.Controls.Add(Me.Radio_P29_02_No)
        Me.Groupb145.Controls.Add(Me.Label140)
        Me.Groupb145.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb145.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb145.Name = "Groupb145"
        Me.Groupb145.Size = New System.Drawing.Size(380, 72)
        Me.Groupb145.TabIndex = 186
        Me.Groupb145.TabStop = False
        Me.Groupb145.Text = Nothing
        '
        'Control_advertencia_P29_02
        '
        Me.Control_advertencia_P29_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P29_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P29_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P29_02.Location = New System.Drawing.Point(352, 44)
        Me.Control_advertencia_P29_02.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones""."
        Me.Control_advertencia_P29_02.Name = "Control_advertencia_P29_02"
        Me.Control_advertencia_P29_02.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P29_02.TabIndex = 76
        Me.Control_advertencia_P29_02.Visible = False
        '
        'Radio_P29_02_Si
        '
        Me.Radio_P29_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P29_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P29_02_Si.Checked = True
        Me.Radio_P29_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P29_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P29_02_Si.Location = New System.Drawing.Point(16, 32)
        Me.Radio_P29_02_Si.Name = "Radio_P29_02_Si"
        Me.Radio_P29_02_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P29_02_Si.TabIndex = 74
        Me.Radio_P29_02_Si.TabStop = True
        Me.Radio_P29_02_Si.Tag = "1"
        Me.Radio_P29_02_Si.Text = "Si"
        '
        'Radio_P29_02_No
        '
        Me.Radio_P29_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P29_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P29_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P29_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P29_02_No.Location = New System.Drawing.Point(16, 48)
        Me.Radio_P29_02_No.Name = "Radio_P29_02_No"
        Me.Radio_P29_02_No.sAdvertencia = "Control_advertencia_P29_02"
        Me.Radio_P29_02_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P29_02_No.TabIndex = 75
        Me.Radio_P29_02_No.Tag = "2"
        Me.Radio_P29_02_No.Text = "No"
        '
        'Label140
        '
        Me.Label140.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label140.Location = New System.Drawing.Point(8, 12)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(342, 16)
        Me.Label140.TabIndex = 73
        Me.Label140.Text = "¿Los conductos serán verticales?  (apartado 3.2.3.2 HS3)"
        '
        'Panel_DB_HS3_30
        '
        Me.Panel_DB_HS3_30.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS3_30.Controls.Add(Me.Label144)
        Me.Panel_DB_HS3_30.Controls.Add(Me.Groupb149)
        Me.Panel_DB_HS3_30.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS3_30.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS3_30.Name = "Panel_DB_HS3_30"
        Me.Panel_DB_HS3_30.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS3_30.TabIndex = 539
        '
        'Label144
        '
        Me.Label144.BackColor = System.Drawing.Color.White
        Me.Label144.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label144.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label144.ForeColor = System.Drawing.Color.Black
        Me.Label144.Location = New System.Drawing.Point(5, 8)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(807, 40)
        Me.Label144.TabIndex = 128
        Me.Label144.Text = "Diseño (artículo 3). Sección HS 3 Calidad del aire interior"
        Me.Label144.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb149
        '
        Me.Groupb149.BackColor = System.Drawing.Color.White
        Me.Groupb149.BorderColor = System.Drawing.Color.Black
        Me.Groupb149.Controls.Add(Me.Groupb150)
        Me.Groupb149.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb149.Location = New System.Drawing.Point(4, 60)
        Me.Groupb149.Name = "Groupb149"
        Me.Groupb149.Size = New System.Drawing.Size(809, 456)
        Me.Groupb149.TabIndex = 139
        Me.Groupb149.TabStop = False
        Me.Groupb149.Text = "Condiciones particulares de los elementos (artículo 3.2)"
        '
        'Groupb150
        '
        Me.Groupb150.BackColor = System.Drawing.Color.White
        Me.Groupb150.BorderColor = System.Drawing.Color.Black
        Me.Groupb150.Controls.Add(Me.TPanel_P30_03)
        Me.Groupb150.Controls.Add(Me.TPanel_P30_02)
        Me.Groupb150.Controls.Add(Me.TPanel_P30_01)
        Me.Groupb150.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb150.Location = New System.Drawing.Point(4, 22)
        Me.Groupb150.Name = "Groupb150"
        Me.Groupb150.Size = New System.Drawing.Size(801, 430)
        Me.Groupb150.TabIndex = 191
        Me.Groupb150.TabStop = False
        Me.Groupb150.Text = "Conductos de extracción para ventilación híbrida (3.2.3)"
        '
        'TPanel_P30_03
        '
        Me.TPanel_P30_03.Alto_fijo = 121
        Me.TPanel_P30_03.Ancho_fijo = 378
        Me.TPanel_P30_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P30_03.Controls.Add(Me.Groupb155)
        Me.TPanel_P30_03.DATO10 = Nothing
        Me.TPanel_P30_03.DATO11 = Nothing
        Me.TPanel_P30_03.DATO11a = Nothing
        Me.TPanel_P30_03.DATO12 = Nothing
        Me.TPanel_P30_03.DATO3 = Nothing
        Me.TPanel_P30_03.DATO8 = Nothing
        Me.TPanel_P30_03.DATO9 = Nothing
        Me.TPanel_P30_03.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P30_03.Location = New System.Drawing.Point(418, 282)
        Me.TPanel_P30_03.Name = "TPanel_P30_03"
        Me.TPanel_P30_03.Size = New System.Drawing.Size(378, 121)
        Me.TPanel_P30_03.TabIndex = 195
        '
        'Groupb155
        '
        Me.Groupb155.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb155.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb155.Controls.Add(Me.Control_advertencia_P30_03)
        Me.Groupb155.Controls.Add(Me.Radio_P30_03_Si)
        Me.Groupb155.Controls.Add(Me.Radio_P30_03_No)
        Me.Groupb155.Controls.Add(Me.Label149)
        Me.Groupb155.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb155.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb155.Name = "Groupb155"
        Me.Groupb155.Size = New System.Drawing.Size(380, 130)
        Me.Groupb155.TabIndex = 186
        Me.Groupb155.TabStop = False
        Me.Groupb155.Text = Nothing
        '
        'Control_advertencia_P30_03
        '
        Me.Control_advertencia_P30_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P30_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P30_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P30_03.Location = New System.Drawing.Point(352, 102)
        Me.Control_advertencia_P30_03.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones""."
        Me.Control_advertencia_P30_03.Name = "Control_advertencia_P30_03"
        Me.Control_advertencia_P30_03.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P30_03.TabIndex = 76
        Me.Control_advertencia_P30_03.Visible = False
        '
        'Radio_P30_03_Si
        '
        Me.Radio_P30_03_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P30_03_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P30_03_Si.Checked = True
        Me.Radio_P30_03_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P30_03_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P30_03_Si.Location = New System.Drawing.Point(16, 90)
        Me.Radio_P30_03_Si.Name = "Radio_P30_03_Si"
        Me.Radio_P30_03_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P30_03_Si.TabIndex = 74
        Me.Radio_P30_03_Si.TabStop = True
        Me.Radio_P30_03_Si.Tag = "1"
        Me.Radio_P30_03_Si.Text = "Si"
        '
        'Radio_P30_03_No
        '
        Me.Radio_P30_03_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P30_03_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P30_03_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P30_03_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P30_03_No.Location = New System.Drawing.Point(16, 106)
        Me.Radio_P30_03_No.Name = "Radio_P30_03_No"
        Me.Radio_P30_03_No.sAdvertencia = "Control_advertencia_P30_03"
        Me.Radio_P30_03_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P30_03_No.TabIndex = 75
        Me.Radio_P30_03_No.Tag = "2"
        Me.Radio_P30_03_No.Text = "No"
        '
        'Label149
        '
        Me.Label149.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label149.Location = New System.Drawing.Point(8, 12)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(342, 70)
        Me.Label149.TabIndex = 73
        Me.Label149.Text = "¿Los conductos tendrán un acabado que dificulte su ensuciamiento y serán practica" & _
            "bles para su registro y limpieza en la coronación y en el arranque? (apartado 3." & _
            "2.3.6 HS3)"
        '
        'TPanel_P30_02
        '
        Me.TPanel_P30_02.Alto_fijo = 121
        Me.TPanel_P30_02.Ancho_fijo = 378
        Me.TPanel_P30_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P30_02.Controls.Add(Me.Groupb148)
        Me.TPanel_P30_02.DATO10 = Nothing
        Me.TPanel_P30_02.DATO11 = Nothing
        Me.TPanel_P30_02.DATO11a = Nothing
        Me.TPanel_P30_02.DATO12 = Nothing
        Me.TPanel_P30_02.DATO3 = Nothing
        Me.TPanel_P30_02.DATO8 = Nothing
        Me.TPanel_P30_02.DATO9 = Nothing
        Me.TPanel_P30_02.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P30_02.Location = New System.Drawing.Point(5, 282)
        Me.TPanel_P30_02.Name = "TPanel_P30_02"
        Me.TPanel_P30_02.Size = New System.Drawing.Size(378, 121)
        Me.TPanel_P30_02.TabIndex = 194
        '
        'Groupb148
        '
        Me.Groupb148.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb148.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb148.Controls.Add(Me.Control_advertencia_P30_02)
        Me.Groupb148.Controls.Add(Me.Radio_P30_02_Si)
        Me.Groupb148.Controls.Add(Me.Radio_P30_02_No)
        Me.Groupb148.Controls.Add(Me.Label143)
        Me.Groupb148.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb148.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb148.Name = "Groupb148"
        Me.Groupb148.Size = New System.Drawing.Size(380, 130)
        Me.Groupb148.TabIndex = 186
        Me.Groupb148.TabStop = False
        Me.Groupb148.Text = Nothing
        '
        'Control_advertencia_P30_02
        '
        Me.Control_advertencia_P30_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P30_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P30_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P30_02.Location = New System.Drawing.Point(352, 102)
        Me.Control_advertencia_P30_02.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones""."
        Me.Control_advertencia_P30_02.Name = "Control_advertencia_P30_02"
        Me.Control_advertencia_P30_02.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P30_02.TabIndex = 76
        Me.Control_advertencia_P30_02.Visible = False
        '
        'Radio_P30_02_Si
        '
        Me.Radio_P30_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P30_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P30_02_Si.Checked = True
        Me.Radio_P30_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P30_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P30_02_Si.Location = New System.Drawing.Point(16, 90)
        Me.Radio_P30_02_Si.Name = "Radio_P30_02_Si"
        Me.Radio_P30_02_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P30_02_Si.TabIndex = 74
        Me.Radio_P30_02_Si.TabStop = True
        Me.Radio_P30_02_Si.Tag = "1"
        Me.Radio_P30_02_Si.Text = "Si"
        '
        'Radio_P30_02_No
        '
        Me.Radio_P30_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P30_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P30_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P30_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P30_02_No.Location = New System.Drawing.Point(16, 106)
        Me.Radio_P30_02_No.Name = "Radio_P30_02_No"
        Me.Radio_P30_02_No.sAdvertencia = "Control_advertencia_P30_02"
        Me.Radio_P30_02_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P30_02_No.TabIndex = 75
        Me.Radio_P30_02_No.Tag = "2"
        Me.Radio_P30_02_No.Text = "No"
        '
        'Label143
        '
        Me.Label143.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label143.Location = New System.Drawing.Point(8, 12)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(342, 74)
        Me.Label143.TabIndex = 73
        Me.Label143.Text = "¿La conexión de las aberturas de extracción con los conductos colectivos se hará " & _
            "a través de ramales verticales cada uno de los cuales desembocará en el conducto" & _
            " inmediatamente por debajo del ramal siguiente? (apartado 3.2.3.3 HS3)"
        '
        'TPanel_P30_01
        '
        Me.TPanel_P30_01.Alto_fijo = 249
        Me.TPanel_P30_01.Ancho_fijo = 791
        Me.TPanel_P30_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P30_01.Controls.Add(Me.Groupb151)
        Me.TPanel_P30_01.DATO10 = Nothing
        Me.TPanel_P30_01.DATO11 = Nothing
        Me.TPanel_P30_01.DATO11a = Nothing
        Me.TPanel_P30_01.DATO12 = Nothing
        Me.TPanel_P30_01.DATO3 = Nothing
        Me.TPanel_P30_01.DATO8 = Nothing
        Me.TPanel_P30_01.DATO9 = Nothing
        Me.TPanel_P30_01.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P30_01.Location = New System.Drawing.Point(5, 28)
        Me.TPanel_P30_01.Name = "TPanel_P30_01"
        Me.TPanel_P30_01.Size = New System.Drawing.Size(791, 249)
        Me.TPanel_P30_01.TabIndex = 192
        '
        'Groupb151
        '
        Me.Groupb151.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb151.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
    End Sub


End Class
