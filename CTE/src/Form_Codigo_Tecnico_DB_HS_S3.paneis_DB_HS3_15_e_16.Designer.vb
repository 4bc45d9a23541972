Partial Class Form_Codigo_Tecnico_DB_HS_S3
    Inherits formulario_resx.form_resx

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_Codigo_Tecnico_DB_HS_S3))
        Me.Groupb67.Size = New System.Drawing.Size(380, 86)
        Me.Groupb67.TabIndex = 166
        Me.Groupb67.TabStop = False
        Me.Groupb67.Text = Nothing
        Me.Radio_P13_01_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P13_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P13_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P13_01_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P13_01_Si_01_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P13_01_Si_01_Si.Name = "Radio_P13_01_Si_01_Si"
        Me.Radio_P13_01_Si_01_Si.sAdvertencia = "Control_advertencia_P13_01"
        Me.Radio_P13_01_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P13_01_Si_01_Si.TabIndex = 0
        Me.Radio_P13_01_Si_01_Si.Tag = "1"
        Me.Radio_P13_01_Si_01_Si.Text = "Si"
        Me.Radio_P13_01_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P13_01_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P13_01_Si_01_No.Checked = True
        Me.Radio_P13_01_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P13_01_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P13_01_Si_01_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P13_01_Si_01_No.Name = "Radio_P13_01_Si_01_No"
        Me.Radio_P13_01_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P13_01_Si_01_No.TabIndex = 1
        Me.Radio_P13_01_Si_01_No.TabStop = True
        Me.Radio_P13_01_Si_01_No.Tag = "2"
        Me.Radio_P13_01_Si_01_No.Text = "No"
        Me.Control_advertencia_P13_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P13_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P13_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P13_01.Location = New System.Drawing.Point(352, 58)
        Me.Control_advertencia_P13_01.mensaxe = "ADVERTENCIA: ""Los conductos de admisión no pueden superar esa longitud""."
        Me.Control_advertencia_P13_01.Name = "Control_advertencia_P13_01"
        Me.Control_advertencia_P13_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P13_01.TabIndex = 74
        Me.Control_advertencia_P13_01.Visible = False
        Me.Label60.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.Location = New System.Drawing.Point(8, 12)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(342, 30)
        Me.Label60.TabIndex = 73
        Me.Label60.Text = "¿Los conductos de admisión tendrán una longitud mayor que 10 m?"
        Me.TPanel_P13_02_01.Alto_fijo = 77
        Me.TPanel_P13_02_01.Ancho_fijo = 378
        Me.TPanel_P13_02_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P13_02_01.Controls.Add(Me.Groupb68)
        Me.TPanel_P13_02_01.DATO10 = Nothing
        Me.TPanel_P13_02_01.DATO11 = Nothing
        Me.TPanel_P13_02_01.DATO11a = Nothing
        Me.TPanel_P13_02_01.DATO12 = Nothing
        Me.TPanel_P13_02_01.DATO3 = Nothing
        Me.TPanel_P13_02_01.DATO8 = Nothing
        Me.TPanel_P13_02_01.DATO9 = Nothing
        Me.TPanel_P13_02_01.Location = New System.Drawing.Point(418, 110)
        Me.TPanel_P13_02_01.Name = "TPanel_P13_02_01"
        Me.TPanel_P13_02_01.Size = New System.Drawing.Size(378, 77)
        Me.TPanel_P13_02_01.TabIndex = 183
        Me.TPanel_P13_02_01.Visible = False
        Me.Groupb68.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb68.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb68.Controls.Add(Me.Control_informacion_P13_02)
        Me.Groupb68.Controls.Add(Me.Radio_P13_02_Si_01_Si)
        Me.Groupb68.Controls.Add(Me.Radio_P13_02_Si_01_No)
        Me.Groupb68.Controls.Add(Me.Control_advertencia_P13_02)
        Me.Groupb68.Controls.Add(Me.Label61)
        Me.Groupb68.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb68.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb68.Name = "Groupb68"
        Me.Groupb68.Size = New System.Drawing.Size(380, 86)
        Me.Groupb68.TabIndex = 166
        Me.Groupb68.TabStop = False
        Me.Groupb68.Text = Nothing
        Me.Control_informacion_P13_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P13_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P13_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P13_02.Location = New System.Drawing.Point(350, 12)
        Me.Control_informacion_P13_02.Name = "Control_informacion_P13_02"
        Me.Control_informacion_P13_02.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P13_02.TabIndex = 75
        Me.Radio_P13_02_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P13_02_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P13_02_Si_01_Si.Checked = True
        Me.Radio_P13_02_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P13_02_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P13_02_Si_01_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P13_02_Si_01_Si.Name = "Radio_P13_02_Si_01_Si"
        Me.Radio_P13_02_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P13_02_Si_01_Si.TabIndex = 0
        Me.Radio_P13_02_Si_01_Si.TabStop = True
        Me.Radio_P13_02_Si_01_Si.Tag = "1"
        Me.Radio_P13_02_Si_01_Si.Text = "Si"
        Me.Radio_P13_02_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P13_02_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P13_02_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P13_02_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P13_02_Si_01_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P13_02_Si_01_No.Name = "Radio_P13_02_Si_01_No"
        Me.Radio_P13_02_Si_01_No.sAdvertencia = "Control_advertencia_P13_02"
        Me.Radio_P13_02_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P13_02_Si_01_No.TabIndex = 1
        Me.Radio_P13_02_Si_01_No.Tag = "2"
        Me.Radio_P13_02_Si_01_No.Text = "No"
        Me.Control_advertencia_P13_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P13_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P13_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P13_02.Location = New System.Drawing.Point(352, 58)
        Me.Control_advertencia_P13_02.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones""."
        Me.Control_advertencia_P13_02.Name = "Control_advertencia_P13_02"
        Me.Control_advertencia_P13_02.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P13_02.TabIndex = 74
        Me.Control_advertencia_P13_02.Visible = False
        Me.Label61.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.Location = New System.Drawing.Point(8, 12)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(342, 30)
        Me.Label61.TabIndex = 73
        Me.Label61.Text = "¿Se dispondrá la abertura de extracción en el compartimento más contaminado? (apa" & _
            "rtado 3.1.2.2.2 del HS3)"
        Me.TPanel_P13_01.Alto_fijo = 77
        Me.TPanel_P13_01.Ancho_fijo = 378
        Me.TPanel_P13_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P13_01.Controls.Add(Me.Groupb69)
        Me.TPanel_P13_01.DATO10 = Nothing
        Me.TPanel_P13_01.DATO11 = Nothing
        Me.TPanel_P13_01.DATO11a = Nothing
        Me.TPanel_P13_01.DATO12 = Nothing
        Me.TPanel_P13_01.DATO3 = Nothing
        Me.TPanel_P13_01.DATO8 = Nothing
        Me.TPanel_P13_01.DATO9 = Nothing
        Me.TPanel_P13_01.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P13_01.Location = New System.Drawing.Point(5, 28)
        Me.TPanel_P13_01.Name = "TPanel_P13_01"
        Me.TPanel_P13_01.Size = New System.Drawing.Size(378, 77)
        Me.TPanel_P13_01.TabIndex = 182
        Me.Groupb69.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb69.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb69.Controls.Add(Me.Control_informacion_P13_01)
        Me.Groupb69.Controls.Add(Me.Radio_P13_01_Si)
        Me.Groupb69.Controls.Add(Me.Radio_P13_01_No)
        Me.Groupb69.Controls.Add(Me.Label62)
        Me.Groupb69.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb69.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb69.Name = "Groupb69"
        Me.Groupb69.Size = New System.Drawing.Size(380, 86)
        Me.Groupb69.TabIndex = 166
        Me.Groupb69.TabStop = False
        Me.Groupb69.Text = Nothing
        Me.Control_informacion_P13_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P13_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P13_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P13_01.Location = New System.Drawing.Point(350, 12)
        Me.Control_informacion_P13_01.Name = "Control_informacion_P13_01"
        Me.Control_informacion_P13_01.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P13_01.TabIndex = 74
        Me.Radio_P13_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P13_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P13_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P13_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P13_01_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P13_01_Si.Name = "Radio_P13_01_Si"
        Me.Radio_P13_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P13_01_Si.sPanel = "TPanel_P13_01_01"
        Me.Radio_P13_01_Si.TabIndex = 0
        Me.Radio_P13_01_Si.Tag = "1"
        Me.Radio_P13_01_Si.Text = "Si"
        Me.Radio_P13_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P13_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P13_01_No.Checked = True
        Me.Radio_P13_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P13_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P13_01_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P13_01_No.Name = "Radio_P13_01_No"
        Me.Radio_P13_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P13_01_No.TabIndex = 1
        Me.Radio_P13_01_No.TabStop = True
        Me.Radio_P13_01_No.Tag = "2"
        Me.Radio_P13_01_No.Text = "No"
        Me.Label62.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.Location = New System.Drawing.Point(8, 12)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(342, 30)
        Me.Label62.TabIndex = 73
        Me.Label62.Text = "¿Se disponen conductos de admisión? (apartado 3.1.2.2.1 del HS3)"
        Me.TPanel_P13_02.Alto_fijo = 77
        Me.TPanel_P13_02.Ancho_fijo = 378
        Me.TPanel_P13_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P13_02.Controls.Add(Me.Groupb70)
        Me.TPanel_P13_02.DATO10 = Nothing
        Me.TPanel_P13_02.DATO11 = Nothing
        Me.TPanel_P13_02.DATO11a = Nothing
        Me.TPanel_P13_02.DATO12 = Nothing
        Me.TPanel_P13_02.DATO3 = Nothing
        Me.TPanel_P13_02.DATO8 = Nothing
        Me.TPanel_P13_02.DATO9 = Nothing
        Me.TPanel_P13_02.Location = New System.Drawing.Point(5, 110)
        Me.TPanel_P13_02.Name = "TPanel_P13_02"
        Me.TPanel_P13_02.Size = New System.Drawing.Size(378, 77)
        Me.TPanel_P13_02.TabIndex = 179
        Me.Groupb70.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb70.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb70.Controls.Add(Me.Radio_P13_02_Si)
        Me.Groupb70.Controls.Add(Me.Radio_P13_02_No)
        Me.Groupb70.Controls.Add(Me.Label63)
        Me.Groupb70.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb70.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb70.Name = "Groupb70"
        Me.Groupb70.Size = New System.Drawing.Size(380, 86)
        Me.Groupb70.TabIndex = 166
        Me.Groupb70.TabStop = False
        Me.Groupb70.Text = Nothing
        Me.Radio_P13_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P13_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P13_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P13_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P13_02_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P13_02_Si.Name = "Radio_P13_02_Si"
        Me.Radio_P13_02_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P13_02_Si.TabIndex = 0
        Me.Radio_P13_02_Si.Tag = "1"
        Me.Radio_P13_02_Si.Text = "Si"
        Me.Radio_P13_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P13_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P13_02_No.Checked = True
        Me.Radio_P13_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P13_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P13_02_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P13_02_No.Name = "Radio_P13_02_No"
        Me.Radio_P13_02_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P13_02_No.TabIndex = 1
        Me.Radio_P13_02_No.TabStop = True
        Me.Radio_P13_02_No.Tag = "2"
        Me.Radio_P13_02_No.Text = "No"
        Me.Label63.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.Location = New System.Drawing.Point(8, 12)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(342, 30)
        Me.Label63.TabIndex = 73
        Me.Label63.Text = "¿Existe algún almacén compartimentado? "
        Me.Panel_DB_HS3_15.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS3_15.Controls.Add(Me.Label64)
        Me.Panel_DB_HS3_15.Controls.Add(Me.Groupb71)
        Me.Panel_DB_HS3_15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Panel_DB_HS3_15.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS3_15.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS3_15.Name = "Panel_DB_HS3_15"
        Me.Panel_DB_HS3_15.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS3_15.TabIndex = 524
        Me.Label64.BackColor = System.Drawing.Color.White
        Me.Label64.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label64.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.ForeColor = System.Drawing.Color.Black
        Me.Label64.Location = New System.Drawing.Point(5, 8)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(807, 40)
        Me.Label64.TabIndex = 128
        Me.Label64.Text = "Diseño (artículo 3). Sección HS 3 Calidad del aire interior"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Groupb71.BackColor = System.Drawing.Color.White
        Me.Groupb71.BorderColor = System.Drawing.Color.Black
        Me.Groupb71.Controls.Add(Me.Groupb72)
        Me.Groupb71.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb71.Location = New System.Drawing.Point(4, 60)
        Me.Groupb71.Name = "Groupb71"
        Me.Groupb71.Size = New System.Drawing.Size(809, 456)
        Me.Groupb71.TabIndex = 139
        Me.Groupb71.TabStop = False
        Me.Groupb71.Text = "Condiciones generales de los sistemas de ventilación (artículo 3.1)"
        Me.Groupb72.BackColor = System.Drawing.Color.White
        Me.Groupb72.BorderColor = System.Drawing.Color.Black
        Me.Groupb72.Controls.Add(Me.PctBox_P17_01)
        Me.Groupb72.Controls.Add(Me.Groupb73)
        Me.Groupb72.Controls.Add(Me.Tpanel_P15_01)
        Me.Groupb72.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb72.Location = New System.Drawing.Point(4, 22)
        Me.Groupb72.Name = "Groupb72"
        Me.Groupb72.Size = New System.Drawing.Size(801, 430)
        Me.Groupb72.TabIndex = 190
        Me.Groupb72.TabStop = False
        Me.Groupb72.Text = "Trasteros (artículo 3.1.3)"
        Me.PctBox_P17_01.BackColor = System.Drawing.Color.White
        Me.PctBox_P17_01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PctBox_P17_01.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PctBox_P17_01.Image = CType(resources.GetObject("PctBox_P17_01.Image"), System.Drawing.Image)
        Me.PctBox_P17_01.Location = New System.Drawing.Point(5, 146)
        Me.PctBox_P17_01.Name = "PctBox_P17_01"
        Me.PctBox_P17_01.Size = New System.Drawing.Size(791, 280)
        Me.PctBox_P17_01.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PctBox_P17_01.TabIndex = 189
        Me.PctBox_P17_01.TabStop = False
        Me.Groupb73.BackColor = System.Drawing.Color.White
        Me.Groupb73.BorderColor = System.Drawing.Color.Black
        Me.Groupb73.Controls.Add(Me.Radio_P15_01_Si)
        Me.Groupb73.Controls.Add(Me.Radio_P15_01_No)
        Me.Groupb73.Controls.Add(Me.Label65)
        Me.Groupb73.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb73.Location = New System.Drawing.Point(4, 20)
        Me.Groupb73.Name = "Groupb73"
        Me.Groupb73.Size = New System.Drawing.Size(379, 121)
        Me.Groupb73.TabIndex = 166
        Me.Groupb73.TabStop = False
        Me.Groupb73.Text = Nothing
        Me.Radio_P15_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P15_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P15_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P15_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P15_01_Si.Location = New System.Drawing.Point(16, 82)
        Me.Radio_P15_01_Si.Name = "Radio_P15_01_Si"
        Me.Radio_P15_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P15_01_Si.TabIndex = 0
        Me.Radio_P15_01_Si.Tag = "1"
        Me.Radio_P15_01_Si.Text = "Si"
        Me.Radio_P15_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P15_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P15_01_No.Checked = True
        Me.Radio_P15_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P15_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P15_01_No.Location = New System.Drawing.Point(16, 98)
        Me.Radio_P15_01_No.Name = "Radio_P15_01_No"
        Me.Radio_P15_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P15_01_No.TabIndex = 1
        Me.Radio_P15_01_No.TabStop = True
        Me.Radio_P15_01_No.Tag = "2"
        Me.Radio_P15_01_No.Text = "No"
        Me.Label65.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.Location = New System.Drawing.Point(8, 12)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(342, 44)
        Me.Label65.TabIndex = 73
        Me.Label65.Text = "¿En el proyecto existen trasteros?"
        Me.Tpanel_P15_01.Alto_fijo = 113
        Me.Tpanel_P15_01.Ancho_fijo = 378
        Me.Tpanel_P15_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Tpanel_P15_01.Controls.Add(Me.Groupb74)
        Me.Tpanel_P15_01.DATO10 = Nothing
        Me.Tpanel_P15_01.DATO11 = Nothing
        Me.Tpanel_P15_01.DATO11a = Nothing
        Me.Tpanel_P15_01.DATO12 = Nothing
        Me.Tpanel_P15_01.DATO3 = Nothing
        Me.Tpanel_P15_01.DATO8 = Nothing
        Me.Tpanel_P15_01.DATO9 = Nothing
        Me.Tpanel_P15_01.Location = New System.Drawing.Point(418, 28)
        Me.Tpanel_P15_01.Name = "Tpanel_P15_01"
        Me.Tpanel_P15_01.Size = New System.Drawing.Size(378, 113)
        Me.Tpanel_P15_01.TabIndex = 188
        Me.Tpanel_P15_01.Visible = False
        Me.Groupb74.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb74.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb74.Controls.Add(Me.Control_informacion_P15_01)
        Me.Groupb74.Controls.Add(Me.LinkLabel4)
        Me.Groupb74.Controls.Add(Me.Ckb_P15_03)
        Me.Groupb74.Controls.Add(Me.LinkLabel5)
        Me.Groupb74.Controls.Add(Me.Ckb_P15_02)
        Me.Groupb74.Controls.Add(Me.LinkLabel6)
        Me.Groupb74.Controls.Add(Me.Ckb_P15_01)
        Me.Groupb74.Controls.Add(Me.Label66)
        Me.Groupb74.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb74.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb74.Name = "Groupb74"
        Me.Groupb74.Size = New System.Drawing.Size(380, 122)
        Me.Groupb74.TabIndex = 166
        Me.Groupb74.TabStop = False
        Me.Groupb74.Text = Nothing
        Me.Control_informacion_P15_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P15_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P15_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P15_01.Location = New System.Drawing.Point(350, 12)
        Me.Control_informacion_P15_01.Name = "Control_informacion_P15_01"
        Me.Control_informacion_P15_01.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P15_01.TabIndex = 89
        Me.LinkLabel4.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(48, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.LinkLabel4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel4.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
        Me.LinkLabel4.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel4.Location = New System.Drawing.Point(32, 100)
        Me.LinkLabel4.Name = "LinkLabel4"
        Me.LinkLabel4.Size = New System.Drawing.Size(294, 16)
        Me.LinkLabel4.TabIndex = 88
        Me.LinkLabel4.Text = "Mecánico"
        Me.LinkLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Ckb_P15_03.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ckb_P15_03.Location = New System.Drawing.Point(16, 100)
        Me.Ckb_P15_03.Name = "Ckb_P15_03"
        Me.Ckb_P15_03.Size = New System.Drawing.Size(16, 18)
        Me.Ckb_P15_03.TabIndex = 87
        Me.Ckb_P15_03.Tag = "1"
        Me.LinkLabel5.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(48, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.LinkLabel5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel5.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
        Me.LinkLabel5.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel5.Location = New System.Drawing.Point(32, 80)
        Me.LinkLabel5.Name = "LinkLabel5"
        Me.LinkLabel5.Size = New System.Drawing.Size(294, 16)
        Me.LinkLabel5.TabIndex = 86
        Me.LinkLabel5.Text = "Híbrida"
        Me.LinkLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Ckb_P15_02.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ckb_P15_02.Location = New System.Drawing.Point(16, 80)
        Me.Ckb_P15_02.Name = "Ckb_P15_02"
        Me.Ckb_P15_02.Size = New System.Drawing.Size(16, 18)
        Me.Ckb_P15_02.TabIndex = 85
        Me.Ckb_P15_02.Tag = "1"
        Me.LinkLabel6.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(48, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.LinkLabel6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel6.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
        Me.LinkLabel6.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel6.Location = New System.Drawing.Point(32, 60)
        Me.LinkLabel6.Name = "LinkLabel6"
        Me.LinkLabel6.Size = New System.Drawing.Size(294, 16)
        Me.LinkLabel6.TabIndex = 84
        Me.LinkLabel6.Text = "Natural"
        Me.LinkLabel6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Ckb_P15_01.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ckb_P15_01.Location = New System.Drawing.Point(16, 60)
        Me.Ckb_P15_01.Name = "Ckb_P15_01"
        Me.Ckb_P15_01.Size = New System.Drawing.Size(16, 18)
        Me.Ckb_P15_01.TabIndex = 83
        Me.Ckb_P15_01.Tag = "1"
        Me.Label66.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.Location = New System.Drawing.Point(8, 12)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(342, 44)
        Me.Label66.TabIndex = 73
        Me.Label66.Text = "Véanse los ejemplos de la figura 3.2. ¿Cómo será el sistema de ventilación de los " & _
            "trasteros y de sus zonas comunes? (apartado 3.1.3.1 del HS3)"
        Me.TextControl_09_invisible.BackColor = System.Drawing.Color.White
        Me.TextControl_09_invisible.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.TextControl_09_invisible.Location = New System.Drawing.Point(40, 226)
        Me.TextControl_09_invisible.Name = "TextControl_09_invisible"
        Me.TextControl_09_invisible.Size = New System.Drawing.Size(725, 278)
        Me.TextControl_09_invisible.TabIndex = 318
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(5, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(807, 40)
        Me.Label2.TabIndex = 128
        Me.Label2.Text = "Sección HS 3 Calidad del aire interior"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TextControl_08_invisible.BackColor = System.Drawing.Color.White
        Me.TextControl_08_invisible.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.TextControl_08_invisible.Location = New System.Drawing.Point(40, 138)
        Me.TextControl_08_invisible.Name = "TextControl_08_invisible"
        Me.TextControl_08_invisible.Size = New System.Drawing.Size(725, 278)
        Me.TextControl_08_invisible.TabIndex = 317
        Me.Panel_DB_HS3_invisible.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS3_invisible.Controls.Add(Me.TextControl_09_invisible)
        Me.Panel_DB_HS3_invisible.Controls.Add(Me.Label2)
        Me.Panel_DB_HS3_invisible.Controls.Add(Me.TextControl_08_invisible)
        Me.Panel_DB_HS3_invisible.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS3_invisible.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS3_invisible.Name = "Panel_DB_HS3_invisible"
        Me.Panel_DB_HS3_invisible.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS3_invisible.TabIndex = 10
        Me.Panel_DB_HS3_16.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS3_16.Controls.Add(Me.Label67)
        Me.Panel_DB_HS3_16.Controls.Add(Me.Groupb75)
        Me.Panel_DB_HS3_16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Panel_DB_HS3_16.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS3_16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS3_16.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS3_16.Name = "Panel_DB_HS3_16"
        Me.Panel_DB_HS3_16.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS3_16.TabIndex = 525
        Me.Label67.BackColor = System.Drawing.Color.White
        Me.Label67.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label67.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.ForeColor = System.Drawing.Color.Black
        Me.Label67.Location = New System.Drawing.Point(5, 8)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(807, 40)
        Me.Label67.TabIndex = 128
        Me.Label67.Text = "Diseño (artículo 3). Sección HS 3 Calidad del aire interior"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Groupb75.BackColor = System.Drawing.Color.White
        Me.Groupb75.BorderColor = System.Drawing.Color.Black
        Me.Groupb75.Controls.Add(Me.Groupb76)
        Me.Groupb75.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb75.Location = New System.Drawing.Point(4, 60)
        Me.Groupb75.Name = "Groupb75"
        Me.Groupb75.Size = New System.Drawing.Size(809, 456)
        Me.Groupb75.TabIndex = 139
        Me.Groupb75.TabStop = False
        Me.Groupb75.Text = "Condiciones generales de los sistemas de ventilación (artículo 3.1)"
        Me.Groupb76.BackColor = System.Drawing.Color.White
        Me.Groupb76.BorderColor = System.Drawing.Color.Black
        Me.Groupb76.Controls.Add(Me.Ctrl_imagen_P16_01)
        Me.Groupb76.Controls.Add(Me.TPanel_P16_03_01)
        Me.Groupb76.Controls.Add(Me.TPanel_P16_03)
        Me.Groupb76.Controls.Add(Me.TPanel_P16_02_01)
        Me.Groupb76.Controls.Add(Me.TPanel_P16_01)
        Me.Groupb76.Controls.Add(Me.TPanel_P16_02)
        Me.Groupb76.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb76.Location = New System.Drawing.Point(4, 22)
        Me.Groupb76.Name = "Groupb76"
        Me.Groupb76.Size = New System.Drawing.Size(801, 430)
        Me.Groupb76.TabIndex = 167
        Me.Groupb76.TabStop = False
        Me.Groupb76.Text = "Trasteros (artículo 3.1.3) (3.1.3.1 Medios de ventilación natural)"
        Me.Ctrl_imagen_P16_01.BordeEstilo = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ctrl_imagen_P16_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ctrl_imagen_P16_01.Imagen = CType(resources.GetObject("Ctrl_imagen_P16_01.Imagen"), System.Drawing.Image)
        Me.Ctrl_imagen_P16_01.Location = New System.Drawing.Point(418, 28)
        Me.Ctrl_imagen_P16_01.Modo_de_visualizacion_de_la_imagen = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ctrl_imagen_P16_01.Name = "Ctrl_imagen_P16_01"
        Me.Ctrl_imagen_P16_01.Size = New System.Drawing.Size(378, 205)
        Me.Ctrl_imagen_P16_01.TabIndex = 189
        Me.Ctrl_imagen_P16_01.Titulo = "Figura 3.2 Ejemplos de tipos de ventilación en trasteros"
        Me.Ctrl_imagen_P16_01.ToolTip_mensaje = "Pulsa para ver la imagen"
        Me.TPanel_P16_03_01.Alto_fijo = 91
        Me.TPanel_P16_03_01.Ancho_fijo = 378
        Me.TPanel_P16_03_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P16_03_01.Controls.Add(Me.Groupb77)
        Me.TPanel_P16_03_01.DATO10 = Nothing
        Me.TPanel_P16_03_01.DATO11 = Nothing
        Me.TPanel_P16_03_01.DATO11a = Nothing
        Me.TPanel_P16_03_01.DATO12 = Nothing
        Me.TPanel_P16_03_01.DATO3 = Nothing
        Me.TPanel_P16_03_01.DATO8 = Nothing
        Me.TPanel_P16_03_01.DATO9 = Nothing
        Me.TPanel_P16_03_01.Location = New System.Drawing.Point(418, 334)
        Me.TPanel_P16_03_01.Name = "TPanel_P16_03_01"
        Me.TPanel_P16_03_01.Size = New System.Drawing.Size(378, 91)
        Me.TPanel_P16_03_01.TabIndex = 186
        Me.TPanel_P16_03_01.Visible = False
        Me.Groupb77.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb77.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb77.Controls.Add(Me.Radio_P16_03_Si_01_Si)
        Me.Groupb77.Controls.Add(Me.Radio_P16_03_Si_01_No)
        Me.Groupb77.Controls.Add(Me.Control_advertencia_P16_03)
        Me.Groupb77.Controls.Add(Me.Label68)
        Me.Groupb77.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb77.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb77.Name = "Groupb77"
        Me.Groupb77.Size = New System.Drawing.Size(380, 100)
        Me.Groupb77.TabIndex = 166
        Me.Groupb77.TabStop = False
        Me.Groupb77.Text = Nothing
        Me.Radio_P16_03_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P16_03_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P16_03_Si_01_Si.Checked = True
        Me.Radio_P16_03_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P16_03_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P16_03_Si_01_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P16_03_Si_01_Si.Name = "Radio_P16_03_Si_01_Si"
        Me.Radio_P16_03_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P16_03_Si_01_Si.TabIndex = 0
        Me.Radio_P16_03_Si_01_Si.TabStop = True
        Me.Radio_P16_03_Si_01_Si.Tag = "1"
        Me.Radio_P16_03_Si_01_Si.Text = "Si"
        Me.Radio_P16_03_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P16_03_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P16_03_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P16_03_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P16_03_Si_01_No.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P16_03_Si_01_No.Name = "Radio_P16_03_Si_01_No"
        Me.Radio_P16_03_Si_01_No.sAdvertencia = "Control_advertencia_P16_03"
        Me.Radio_P16_03_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P16_03_Si_01_No.TabIndex = 1
        Me.Radio_P16_03_Si_01_No.Tag = "2"
        Me.Radio_P16_03_Si_01_No.Text = "No"
        Me.Control_advertencia_P16_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P16_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P16_03.Cursor = System.Windows.Forms.Cursors.Hand

    End Sub

End Class
