Partial Public Class Form_Codigo_Tecnico_DB_HS
    Inherits formulario_resx.form_resx

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart39()
        Me.TPanel_P46_01_02.Location = New System.Drawing.Point(409, 108)
        Me.TPanel_P46_01_02.Name = "TPanel_P46_01_02"
        Me.TPanel_P46_01_02.Size = New System.Drawing.Size(379, 105)
        Me.TPanel_P46_01_02.TabIndex = 152
        Me.TPanel_P46_01_02.Visible = False
        '
        'Groupb460
        '
        Me.Groupb460.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb460.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb460.Controls.Add(Me.Control_advertencia_P46_02)
        Me.Groupb460.Controls.Add(Me.Label438)
        Me.Groupb460.Controls.Add(Me.Radio_P46_01_Si_02_Si)
        Me.Groupb460.Controls.Add(Me.Radio_P46_01_Si_02_No)
        Me.Groupb460.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb460.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb460.Name = "Groupb460"
        Me.Groupb460.Size = New System.Drawing.Size(380, 114)
        Me.Groupb460.TabIndex = 136
        Me.Groupb460.TabStop = False
        Me.Groupb460.Text = Nothing
        '
        'Control_advertencia_P46_02
        '
        Me.Control_advertencia_P46_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P46_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P46_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P46_02.Location = New System.Drawing.Point(352, 86)
        Me.Control_advertencia_P46_02.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones""."
        Me.Control_advertencia_P46_02.Name = "Control_advertencia_P46_02"
        Me.Control_advertencia_P46_02.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P46_02.TabIndex = 5
        Me.Control_advertencia_P46_02.Visible = False
        '
        'Label438
        '
        Me.Label438.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label438.Location = New System.Drawing.Point(8, 12)
        Me.Label438.Name = "Label438"
        Me.Label438.Size = New System.Drawing.Size(342, 60)
        Me.Label438.TabIndex = 0
        Me.Label438.Text = "¿Se disponen elementos de protección prefabricados o realizados in situ, que cubr" & _
            "en una banda del elemento anclado de una altura de 20 cm como mínimo por encima" & _
            " del tejado?"
        '
        'Radio_P46_01_Si_02_Si
        '
        Me.Radio_P46_01_Si_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P46_01_Si_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P46_01_Si_02_Si.Checked = True
        Me.Radio_P46_01_Si_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P46_01_Si_02_Si.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P46_01_Si_02_Si.Name = "Radio_P46_01_Si_02_Si"
        Me.Radio_P46_01_Si_02_Si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P46_01_Si_02_Si.TabIndex = 3
        Me.Radio_P46_01_Si_02_Si.TabStop = True
        Me.Radio_P46_01_Si_02_Si.Tag = "1"
        Me.Radio_P46_01_Si_02_Si.Text = "Si"
        '
        'Radio_P46_01_Si_02_No
        '
        Me.Radio_P46_01_Si_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P46_01_Si_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P46_01_Si_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P46_01_Si_02_No.Location = New System.Drawing.Point(16, 92)
        Me.Radio_P46_01_Si_02_No.Name = "Radio_P46_01_Si_02_No"
        Me.Radio_P46_01_Si_02_No.sAdvertencia = "Control_advertencia_P46_02"
        Me.Radio_P46_01_Si_02_No.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P46_01_Si_02_No.TabIndex = 2
        Me.Radio_P46_01_Si_02_No.Tag = "2"
        Me.Radio_P46_01_Si_02_No.Text = "No"
        '
        'TPanel_P46_01_01
        '
        Me.TPanel_P46_01_01.Alto_fijo = 75
        Me.TPanel_P46_01_01.Ancho_fijo = 378
        Me.TPanel_P46_01_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P46_01_01.Controls.Add(Me.Groupb461)
        Me.TPanel_P46_01_01.DATO10 = Nothing
        Me.TPanel_P46_01_01.DATO11 = Nothing
        Me.TPanel_P46_01_01.DATO11a = Nothing
        Me.TPanel_P46_01_01.DATO12 = Nothing
        Me.TPanel_P46_01_01.DATO3 = Nothing
        Me.TPanel_P46_01_01.DATO8 = Nothing
        Me.TPanel_P46_01_01.DATO9 = Nothing
        Me.TPanel_P46_01_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P46_01_01.Location = New System.Drawing.Point(409, 28)
        Me.TPanel_P46_01_01.Name = "TPanel_P46_01_01"
        Me.TPanel_P46_01_01.Size = New System.Drawing.Size(379, 75)
        Me.TPanel_P46_01_01.TabIndex = 150
        Me.TPanel_P46_01_01.Visible = False
        '
        'Groupb461
        '
        Me.Groupb461.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb461.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb461.Controls.Add(Me.Control_advertencia_P46_01)
        Me.Groupb461.Controls.Add(Me.Label439)
        Me.Groupb461.Controls.Add(Me.Radio_P46_01_Si_01_Si)
        Me.Groupb461.Controls.Add(Me.Radio_P46_01_Si_01_No)
        Me.Groupb461.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb461.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb461.Name = "Groupb461"
        Me.Groupb461.Size = New System.Drawing.Size(380, 84)
        Me.Groupb461.TabIndex = 136
        Me.Groupb461.TabStop = False
        Me.Groupb461.Text = Nothing
        '
        'Control_advertencia_P46_01
        '
        Me.Control_advertencia_P46_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P46_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P46_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P46_01.Location = New System.Drawing.Point(352, 56)
        Me.Control_advertencia_P46_01.mensaxe = "ADVERTENCIA: ""Los anclajes no deben disponerse en las limahoyas""."
        Me.Control_advertencia_P46_01.Name = "Control_advertencia_P46_01"
        Me.Control_advertencia_P46_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P46_01.TabIndex = 5
        Me.Control_advertencia_P46_01.Visible = False
        '
        'Label439
        '
        Me.Label439.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label439.Location = New System.Drawing.Point(8, 12)
        Me.Label439.Name = "Label439"
        Me.Label439.Size = New System.Drawing.Size(338, 32)
        Me.Label439.TabIndex = 0
        Me.Label439.Text = "¿Algún anclaje se dispone en la limahoya?"
        '
        'Radio_P46_01_Si_01_Si
        '
        Me.Radio_P46_01_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P46_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P46_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P46_01_Si_01_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P46_01_Si_01_Si.Name = "Radio_P46_01_Si_01_Si"
        Me.Radio_P46_01_Si_01_Si.sAdvertencia = "Control_advertencia_P46_01"
        Me.Radio_P46_01_Si_01_Si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P46_01_Si_01_Si.TabIndex = 3
        Me.Radio_P46_01_Si_01_Si.Tag = "1"
        Me.Radio_P46_01_Si_01_Si.Text = "Si"
        '
        'Radio_P46_01_Si_01_No
        '
        Me.Radio_P46_01_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P46_01_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P46_01_Si_01_No.Checked = True
        Me.Radio_P46_01_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P46_01_Si_01_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P46_01_Si_01_No.Name = "Radio_P46_01_Si_01_No"
        Me.Radio_P46_01_Si_01_No.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P46_01_Si_01_No.TabIndex = 2
        Me.Radio_P46_01_Si_01_No.TabStop = True
        Me.Radio_P46_01_Si_01_No.Tag = "2"
        Me.Radio_P46_01_Si_01_No.Text = "No"
        '
        'TPanel_P46_01
        '
        Me.TPanel_P46_01.Alto_fijo = 89
        Me.TPanel_P46_01.Ancho_fijo = 378
        Me.TPanel_P46_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P46_01.Controls.Add(Me.Groupb462)
        Me.TPanel_P46_01.DATO10 = Nothing
        Me.TPanel_P46_01.DATO11 = Nothing
        Me.TPanel_P46_01.DATO11a = Nothing
        Me.TPanel_P46_01.DATO12 = Nothing
        Me.TPanel_P46_01.DATO3 = Nothing
        Me.TPanel_P46_01.DATO8 = Nothing
        Me.TPanel_P46_01.DATO9 = Nothing
        Me.TPanel_P46_01.Location = New System.Drawing.Point(5, 28)
        Me.TPanel_P46_01.Name = "TPanel_P46_01"
        Me.TPanel_P46_01.Size = New System.Drawing.Size(379, 76)
        Me.TPanel_P46_01.TabIndex = 151
        '
        'Groupb462
        '
        Me.Groupb462.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb462.Controls.Add(Me.Label440)
        Me.Groupb462.Controls.Add(Me.Radio_P46_01_Si)
        Me.Groupb462.Controls.Add(Me.Radio_P46_01_No)
        Me.Groupb462.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb462.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb462.Name = "Groupb462"
        Me.Groupb462.Size = New System.Drawing.Size(380, 84)
        Me.Groupb462.TabIndex = 136
        Me.Groupb462.TabStop = False
        Me.Groupb462.Text = Nothing
        '
        'Label440
        '
        Me.Label440.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label440.Location = New System.Drawing.Point(8, 12)
        Me.Label440.Name = "Label440"
        Me.Label440.Size = New System.Drawing.Size(340, 30)
        Me.Label440.TabIndex = 0
        Me.Label440.Text = "¿En el proyecto existen anclaje de elementos en cubiertas inclinadas? (apartado 2" & _
            ".4.4.2.8)"
        '
        'Radio_P46_01_Si
        '
        Me.Radio_P46_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P46_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P46_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P46_01_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P46_01_Si.Name = "Radio_P46_01_Si"
        Me.Radio_P46_01_Si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P46_01_Si.TabIndex = 3
        Me.Radio_P46_01_Si.Tag = "1"
        Me.Radio_P46_01_Si.Text = "Si"
        '
        'Radio_P46_01_No
        '
        Me.Radio_P46_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P46_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P46_01_No.Checked = True
        Me.Radio_P46_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P46_01_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P46_01_No.Name = "Radio_P46_01_No"
        Me.Radio_P46_01_No.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P46_01_No.TabIndex = 2
        Me.Radio_P46_01_No.TabStop = True
        Me.Radio_P46_01_No.Tag = "2"
        Me.Radio_P46_01_No.Text = "No"
        '
        'Panel_DB_HS_47
        '
        Me.Panel_DB_HS_47.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS_47.Controls.Add(Me.Label441)
        Me.Panel_DB_HS_47.Controls.Add(Me.Groupb463)
        Me.Panel_DB_HS_47.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS_47.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS_47.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS_47.Name = "Panel_DB_HS_47"
        Me.Panel_DB_HS_47.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS_47.TabIndex = 476
        '
        'Label441
        '
        Me.Label441.BackColor = System.Drawing.Color.White
        Me.Label441.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label441.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label441.ForeColor = System.Drawing.Color.Black
        Me.Label441.Location = New System.Drawing.Point(5, 8)
        Me.Label441.Name = "Label441"
        Me.Label441.Size = New System.Drawing.Size(807, 40)
        Me.Label441.TabIndex = 128
        Me.Label441.Text = "Diseño (artículo 2). Sección HS 1 Protección frente a la humedad"
        Me.Label441.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb463
        '
        Me.Groupb463.BackColor = System.Drawing.Color.White
        Me.Groupb463.BorderColor = System.Drawing.Color.Black
        Me.Groupb463.Controls.Add(Me.Groupb464)
        Me.Groupb463.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb463.Location = New System.Drawing.Point(4, 60)
        Me.Groupb463.Name = "Groupb463"
        Me.Groupb463.Size = New System.Drawing.Size(809, 456)
        Me.Groupb463.TabIndex = 139
        Me.Groupb463.TabStop = False
        Me.Groupb463.Text = "Cubiertas (artículo 2.4)"
        '
        'Groupb464
        '
        Me.Groupb464.BackColor = System.Drawing.Color.White
        Me.Groupb464.BorderColor = System.Drawing.Color.Black
        Me.Groupb464.Controls.Add(Me.Groupb465)
        Me.Groupb464.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb464.Location = New System.Drawing.Point(4, 22)
        Me.Groupb464.Name = "Groupb464"
        Me.Groupb464.Size = New System.Drawing.Size(801, 430)
        Me.Groupb464.TabIndex = 142
        Me.Groupb464.TabStop = False
        Me.Groupb464.Text = "Condiciones de los puntos singulares (artículo 2.4.4)"
        '
        'Groupb465
        '
        Me.Groupb465.BorderColor = System.Drawing.Color.Black
        Me.Groupb465.Controls.Add(Me.TPanel_P47_01_04)
        Me.Groupb465.Controls.Add(Me.TPanel_P47_01_03)
        Me.Groupb465.Controls.Add(Me.TPanel_P47_01_02)
        Me.Groupb465.Controls.Add(Me.TPanel_P47_01_01)
        Me.Groupb465.Controls.Add(Me.TPanel_P47_01)
        Me.Groupb465.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb465.Location = New System.Drawing.Point(4, 22)
        Me.Groupb465.Name = "Groupb465"
        Me.Groupb465.Size = New System.Drawing.Size(792, 404)
        Me.Groupb465.TabIndex = 143
        Me.Groupb465.TabStop = False
        Me.Groupb465.Text = "Cubiertas inclinadas (artículo 2.4.4.2)"
        '
        'TPanel_P47_01_04
        '
        Me.TPanel_P47_01_04.Alto_fijo = 145
        Me.TPanel_P47_01_04.Ancho_fijo = 378
        Me.TPanel_P47_01_04.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P47_01_04.Controls.Add(Me.Groupb470)
        Me.TPanel_P47_01_04.DATO10 = Nothing
        Me.TPanel_P47_01_04.DATO11 = Nothing
        Me.TPanel_P47_01_04.DATO11a = Nothing
        Me.TPanel_P47_01_04.DATO12 = Nothing
        Me.TPanel_P47_01_04.DATO3 = Nothing
        Me.TPanel_P47_01_04.DATO8 = Nothing
        Me.TPanel_P47_01_04.DATO9 = Nothing
        Me.TPanel_P47_01_04.Location = New System.Drawing.Point(409, 250)
        Me.TPanel_P47_01_04.Name = "TPanel_P47_01_04"
        Me.TPanel_P47_01_04.Size = New System.Drawing.Size(378, 145)
        Me.TPanel_P47_01_04.TabIndex = 179
        Me.TPanel_P47_01_04.Visible = False
        '
        'Groupb470
        '
        Me.Groupb470.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb470.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb470.Controls.Add(Me.TPanel_P47_01_04_01)
        Me.Groupb470.Controls.Add(Me.Radio_P47_01_Si_04_Si)
        Me.Groupb470.Controls.Add(Me.Radio_P47_01_Si_04_No)
        Me.Groupb470.Controls.Add(Me.Label447)
        Me.Groupb470.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb470.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb470.Name = "Groupb470"
        Me.Groupb470.Size = New System.Drawing.Size(380, 154)
        Me.Groupb470.TabIndex = 166
        Me.Groupb470.TabStop = False
        Me.Groupb470.Text = Nothing
        '
        'TPanel_P47_01_04_01
        '
        Me.TPanel_P47_01_04_01.Alto_fijo = 85
        Me.TPanel_P47_01_04_01.Ancho_fijo = 358
        Me.TPanel_P47_01_04_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P47_01_04_01.Controls.Add(Me.Groupb471)
        Me.TPanel_P47_01_04_01.DATO10 = Nothing
        Me.TPanel_P47_01_04_01.DATO11 = Nothing
        Me.TPanel_P47_01_04_01.DATO11a = Nothing
        Me.TPanel_P47_01_04_01.DATO12 = Nothing
        Me.TPanel_P47_01_04_01.DATO3 = Nothing
        Me.TPanel_P47_01_04_01.DATO8 = Nothing
        Me.TPanel_P47_01_04_01.DATO9 = Nothing
        Me.TPanel_P47_01_04_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P47_01_04_01.Location = New System.Drawing.Point(18, 46)
        Me.TPanel_P47_01_04_01.Name = "TPanel_P47_01_04_01"
        Me.TPanel_P47_01_04_01.Size = New System.Drawing.Size(358, 85)
        Me.TPanel_P47_01_04_01.TabIndex = 171
        Me.TPanel_P47_01_04_01.Visible = False
        '
        'Groupb471
        '
        Me.Groupb471.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb471.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb471.Controls.Add(Me.Control_advertencia_P47_04)
        Me.Groupb471.Controls.Add(Me.Label446)
        Me.Groupb471.Controls.Add(Me.Radio_P47_01_Si_04_Si_01_Si)
        Me.Groupb471.Controls.Add(Me.Radio_P47_01_Si_04_Si_01_No)
        Me.Groupb471.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb471.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb471.Name = "Groupb471"
        Me.Groupb471.Size = New System.Drawing.Size(360, 94)
        Me.Groupb471.TabIndex = 166
        Me.Groupb471.TabStop = False
        Me.Groupb471.Text = Nothing
        '
        'Control_advertencia_P47_04
        '
        Me.Control_advertencia_P47_04.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P47_04.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P47_04.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P47_04.Location = New System.Drawing.Point(332, 68)
        Me.Control_advertencia_P47_04.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones""."
        Me.Control_advertencia_P47_04.Name = "Control_advertencia_P47_04"
        Me.Control_advertencia_P47_04.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P47_04.TabIndex = 179
        Me.Control_advertencia_P47_04.Visible = False
        '
        'Label446
        '
        Me.Label446.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label446.Location = New System.Drawing.Point(8, 12)
        Me.Label446.Name = "Label446"
        Me.Label446.Size = New System.Drawing.Size(326, 44)
        Me.Label446.TabIndex = 73
        Me.Label446.Text = "¿Cuando el canalón es visto, se dispone el borde más cercano a la fachada de tal " & _
            "forma que quede por encima del borde exterior del mismo?"
        '
        'Radio_P47_01_Si_04_Si_01_Si
        '
        Me.Radio_P47_01_Si_04_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P47_01_Si_04_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P47_01_Si_04_Si_01_Si.Checked = True
        Me.Radio_P47_01_Si_04_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P47_01_Si_04_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P47_01_Si_04_Si_01_Si.Location = New System.Drawing.Point(16, 56)
        Me.Radio_P47_01_Si_04_Si_01_Si.Name = "Radio_P47_01_Si_04_Si_01_Si"
        Me.Radio_P47_01_Si_04_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P47_01_Si_04_Si_01_Si.TabIndex = 0
        Me.Radio_P47_01_Si_04_Si_01_Si.TabStop = True
        Me.Radio_P47_01_Si_04_Si_01_Si.Tag = "1"
        Me.Radio_P47_01_Si_04_Si_01_Si.Text = "Si"
        '
        'Radio_P47_01_Si_04_Si_01_No
        '
        Me.Radio_P47_01_Si_04_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P47_01_Si_04_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P47_01_Si_04_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P47_01_Si_04_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P47_01_Si_04_Si_01_No.Location = New System.Drawing.Point(16, 72)
        Me.Radio_P47_01_Si_04_Si_01_No.Name = "Radio_P47_01_Si_04_Si_01_No"
        Me.Radio_P47_01_Si_04_Si_01_No.sAdvertencia = "Control_advertencia_P47_04"
        Me.Radio_P47_01_Si_04_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P47_01_Si_04_Si_01_No.TabIndex = 1
        Me.Radio_P47_01_Si_04_Si_01_No.Tag = "2"
        Me.Radio_P47_01_Si_04_Si_01_No.Text = "No"
        '
        'Radio_P47_01_Si_04_Si
        '
        Me.Radio_P47_01_Si_04_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P47_01_Si_04_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P47_01_Si_04_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P47_01_Si_04_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P47_01_Si_04_Si.Location = New System.Drawing.Point(16, 28)
        Me.Radio_P47_01_Si_04_Si.Name = "Radio_P47_01_Si_04_Si"
        Me.Radio_P47_01_Si_04_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P47_01_Si_04_Si.TabIndex = 0
        Me.Radio_P47_01_Si_04_Si.Tag = "1"
        Me.Radio_P47_01_Si_04_Si.Text = "Si"
        '
        'Radio_P47_01_Si_04_No
        '
        Me.Radio_P47_01_Si_04_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P47_01_Si_04_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P47_01_Si_04_No.Checked = True
        Me.Radio_P47_01_Si_04_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P47_01_Si_04_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P47_01_Si_04_No.Location = New System.Drawing.Point(16, 132)
        Me.Radio_P47_01_Si_04_No.Name = "Radio_P47_01_Si_04_No"
        Me.Radio_P47_01_Si_04_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P47_01_Si_04_No.TabIndex = 1
        Me.Radio_P47_01_Si_04_No.TabStop = True
        Me.Radio_P47_01_Si_04_No.Tag = "2"
        Me.Radio_P47_01_Si_04_No.Text = "No"
        '
        'Label447
        '
        Me.Label447.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label447.Location = New System.Drawing.Point(8, 12)
        Me.Label447.Name = "Label447"
        Me.Label447.Size = New System.Drawing.Size(344, 16)
        Me.Label447.TabIndex = 73
        Me.Label447.Text = "¿Existen canalones vistos?"
        '
        'TPanel_P47_01_03
        '
        Me.TPanel_P47_01_03.Alto_fijo = 69
        Me.TPanel_P47_01_03.Ancho_fijo = 378
        Me.TPanel_P47_01_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P47_01_03.Controls.Add(Me.Groupb469)
        Me.TPanel_P47_01_03.DATO10 = Nothing
        Me.TPanel_P47_01_03.DATO11 = Nothing
        Me.TPanel_P47_01_03.DATO11a = Nothing
        Me.TPanel_P47_01_03.DATO12 = Nothing
        Me.TPanel_P47_01_03.DATO3 = Nothing
        Me.TPanel_P47_01_03.DATO8 = Nothing
        Me.TPanel_P47_01_03.DATO9 = Nothing
        Me.TPanel_P47_01_03.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P47_01_03.Location = New System.Drawing.Point(409, 176)
        Me.TPanel_P47_01_03.Name = "TPanel_P47_01_03"
        Me.TPanel_P47_01_03.Size = New System.Drawing.Size(378, 69)
        Me.TPanel_P47_01_03.TabIndex = 153
        Me.TPanel_P47_01_03.Visible = False
        '
        'Groupb469
        '
        Me.Groupb469.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb469.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb469.Controls.Add(Me.Control_advertencia_P47_03)
        Me.Groupb469.Controls.Add(Me.Label445)
        Me.Groupb469.Controls.Add(Me.Radio_P47_01_Si_03_Si)
        Me.Groupb469.Controls.Add(Me.Radio_P47_01_Si_03_No)
        Me.Groupb469.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb469.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb469.Name = "Groupb469"
        Me.Groupb469.Size = New System.Drawing.Size(380, 78)
        Me.Groupb469.TabIndex = 136
        Me.Groupb469.TabStop = False
        Me.Groupb469.Text = Nothing
        '
        'Control_advertencia_P47_03
        '
        Me.Control_advertencia_P47_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P47_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P47_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P47_03.Location = New System.Drawing.Point(352, 52)
        Me.Control_advertencia_P47_03.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones""."
        Me.Control_advertencia_P47_03.Name = "Control_advertencia_P47_03"
        Me.Control_advertencia_P47_03.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P47_03.TabIndex = 5
        Me.Control_advertencia_P47_03.Visible = False
        '
        'Label445
        '
        Me.Label445.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label445.Location = New System.Drawing.Point(8, 12)
        Me.Label445.Name = "Label445"
        Me.Label445.Size = New System.Drawing.Size(342, 30)
        Me.Label445.TabIndex = 0
        Me.Label445.Text = "¿Las piezas del tejado que vierten sobre el canalón sobresalen 5 cm como mínimo s" & _
            "obre el mismo?"
        '
        'Radio_P47_01_Si_03_Si
        '
        Me.Radio_P47_01_Si_03_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P47_01_Si_03_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P47_01_Si_03_Si.Checked = True
        Me.Radio_P47_01_Si_03_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P47_01_Si_03_Si.Location = New System.Drawing.Point(16, 40)
        Me.Radio_P47_01_Si_03_Si.Name = "Radio_P47_01_Si_03_Si"
        Me.Radio_P47_01_Si_03_Si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P47_01_Si_03_Si.TabIndex = 3
        Me.Radio_P47_01_Si_03_Si.TabStop = True
        Me.Radio_P47_01_Si_03_Si.Tag = "1"
        Me.Radio_P47_01_Si_03_Si.Text = "Si"
        '
        'Radio_P47_01_Si_03_No
        '
        Me.Radio_P47_01_Si_03_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P47_01_Si_03_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P47_01_Si_03_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P47_01_Si_03_No.Location = New System.Drawing.Point(16, 56)
        Me.Radio_P47_01_Si_03_No.Name = "Radio_P47_01_Si_03_No"
        Me.Radio_P47_01_Si_03_No.sAdvertencia = "Control_advertencia_P47_03"
        Me.Radio_P47_01_Si_03_No.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P47_01_Si_03_No.TabIndex = 2
        Me.Radio_P47_01_Si_03_No.Tag = "2"
        Me.Radio_P47_01_Si_03_No.Text = "No"
        '
        'TPanel_P47_01_02
        '
        Me.TPanel_P47_01_02.Alto_fijo = 69
        Me.TPanel_P47_01_02.Ancho_fijo = 378
        Me.TPanel_P47_01_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P47_01_02.Controls.Add(Me.Groupb466)
        Me.TPanel_P47_01_02.DATO10 = Nothing
        Me.TPanel_P47_01_02.DATO11 = Nothing
        Me.TPanel_P47_01_02.DATO11a = Nothing
        Me.TPanel_P47_01_02.DATO12 = Nothing
        Me.TPanel_P47_01_02.DATO3 = Nothing
        Me.TPanel_P47_01_02.DATO8 = Nothing
        Me.TPanel_P47_01_02.DATO9 = Nothing
        Me.TPanel_P47_01_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P47_01_02.Location = New System.Drawing.Point(409, 102)
        Me.TPanel_P47_01_02.Name = "TPanel_P47_01_02"
        Me.TPanel_P47_01_02.Size = New System.Drawing.Size(378, 69)
        Me.TPanel_P47_01_02.TabIndex = 152
        Me.TPanel_P47_01_02.Visible = False
        '
        'Groupb466
        '
        Me.Groupb466.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb466.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb466.Controls.Add(Me.Control_advertencia_P47_02)
        Me.Groupb466.Controls.Add(Me.Label442)
        Me.Groupb466.Controls.Add(Me.Radio_P47_01_Si_02_Si)
        Me.Groupb466.Controls.Add(Me.Radio_P47_01_Si_02_No)
        Me.Groupb466.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb466.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb466.Name = "Groupb466"
        Me.Groupb466.Size = New System.Drawing.Size(380, 78)
        Me.Groupb466.TabIndex = 136
        Me.Groupb466.TabStop = False
        Me.Groupb466.Text = Nothing
        '
        'Control_advertencia_P47_02
        '
        Me.Control_advertencia_P47_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P47_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P47_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P47_02.Location = New System.Drawing.Point(352, 52)
        Me.Control_advertencia_P47_02.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones""."
        Me.Control_advertencia_P47_02.Name = "Control_advertencia_P47_02"
        Me.Control_advertencia_P47_02.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P47_02.TabIndex = 5
        Me.Control_advertencia_P47_02.Visible = False
        '
        'Label442
        '
        Me.Label442.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label442.Location = New System.Drawing.Point(8, 12)
        Me.Label442.Name = "Label442"
        Me.Label442.Size = New System.Drawing.Size(342, 30)
        Me.Label442.TabIndex = 0
        Me.Label442.Text = "¿Los canalones se disponen con una pendiente hacia el desagüe del 1% como mínimo?" & _
            ""
        '
        'Radio_P47_01_Si_02_Si
        '
        Me.Radio_P47_01_Si_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P47_01_Si_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P47_01_Si_02_Si.Checked = True
        Me.Radio_P47_01_Si_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P47_01_Si_02_Si.Location = New System.Drawing.Point(16, 40)
        Me.Radio_P47_01_Si_02_Si.Name = "Radio_P47_01_Si_02_Si"
        Me.Radio_P47_01_Si_02_Si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P47_01_Si_02_Si.TabIndex = 3
        Me.Radio_P47_01_Si_02_Si.TabStop = True
        Me.Radio_P47_01_Si_02_Si.Tag = "1"
        Me.Radio_P47_01_Si_02_Si.Text = "Si"
        '
        'Radio_P47_01_Si_02_No
        '
        Me.Radio_P47_01_Si_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P47_01_Si_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P47_01_Si_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P47_01_Si_02_No.Location = New System.Drawing.Point(16, 56)
        Me.Radio_P47_01_Si_02_No.Name = "Radio_P47_01_Si_02_No"
        Me.Radio_P47_01_Si_02_No.sAdvertencia = "Control_advertencia_P47_02"
        Me.Radio_P47_01_Si_02_No.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P47_01_Si_02_No.TabIndex = 2
        Me.Radio_P47_01_Si_02_No.Tag = "2"
        Me.Radio_P47_01_Si_02_No.Text = "No"
        '
        'TPanel_P47_01_01
        '
        Me.TPanel_P47_01_01.Alto_fijo = 69
        Me.TPanel_P47_01_01.Ancho_fijo = 378
        Me.TPanel_P47_01_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P47_01_01.Controls.Add(Me.Groupb467)
        Me.TPanel_P47_01_01.DATO10 = Nothing
        Me.TPanel_P47_01_01.DATO11 = Nothing
        Me.TPanel_P47_01_01.DATO11a = Nothing
        Me.TPanel_P47_01_01.DATO12 = Nothing
        Me.TPanel_P47_01_01.DATO3 = Nothing
        Me.TPanel_P47_01_01.DATO8 = Nothing
        Me.TPanel_P47_01_01.DATO9 = Nothing
        Me.TPanel_P47_01_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P47_01_01.Location = New System.Drawing.Point(409, 28)
        Me.TPanel_P47_01_01.Name = "TPanel_P47_01_01"
        Me.TPanel_P47_01_01.Size = New System.Drawing.Size(378, 69)
        Me.TPanel_P47_01_01.TabIndex = 150
        Me.TPanel_P47_01_01.Visible = False
        '
        'Groupb467
        '
        Me.Groupb467.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb467.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb467.Controls.Add(Me.Control_advertencia_P47_01)
        Me.Groupb467.Controls.Add(Me.Label443)
        Me.Groupb467.Controls.Add(Me.Radio_P47_01_Si_01_Si)
        Me.Groupb467.Controls.Add(Me.Radio_P47_01_Si_01_No)
        Me.Groupb467.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb467.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb467.Name = "Groupb467"
        Me.Groupb467.Size = New System.Drawing.Size(380, 78)
        Me.Groupb467.TabIndex = 136
        Me.Groupb467.TabStop = False
        Me.Groupb467.Text = Nothing
        '
        'Control_advertencia_P47_01
        '
        Me.Control_advertencia_P47_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P47_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P47_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P47_01.Location = New System.Drawing.Point(352, 52)
        Me.Control_advertencia_P47_01.mensaxe = "ADVERTENCIA: ""Los anclajes no deben disponerse en las limahoyas""."
        Me.Control_advertencia_P47_01.Name = "Control_advertencia_P47_01"
        Me.Control_advertencia_P47_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P47_01.TabIndex = 5
        Me.Control_advertencia_P47_01.Visible = False
        '
        'Label443
        '
        Me.Label443.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label443.Location = New System.Drawing.Point(8, 12)
        Me.Label443.Name = "Label443"
        Me.Label443.Size = New System.Drawing.Size(338, 30)
        Me.Label443.TabIndex = 0
        Me.Label443.Text = "¿Para la formación del canalón se disponen elementos de protección prefabricados " & _
            "o realizados in situ?"
        '
        'Radio_P47_01_Si_01_Si
        '
        Me.Radio_P47_01_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P47_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P47_01_Si_01_Si.Checked = True
        Me.Radio_P47_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P47_01_Si_01_Si.Location = New System.Drawing.Point(16, 40)
        Me.Radio_P47_01_Si_01_Si.Name = "Radio_P47_01_Si_01_Si"
        Me.Radio_P47_01_Si_01_Si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P47_01_Si_01_Si.TabIndex = 3
        Me.Radio_P47_01_Si_01_Si.TabStop = True
        Me.Radio_P47_01_Si_01_Si.Tag = "1"
        Me.Radio_P47_01_Si_01_Si.Text = "Si"
        '
        'Radio_P47_01_Si_01_No
        '
        Me.Radio_P47_01_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P47_01_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P47_01_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P47_01_Si_01_No.Location = New System.Drawing.Point(16, 56)
        Me.Radio_P47_01_Si_01_No.Name = "Radio_P47_01_Si_01_No"
        Me.Radio_P47_01_Si_01_No.sAdvertencia = "Control_advertencia_P47_01"
        Me.Radio_P47_01_Si_01_No.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P47_01_Si_01_No.TabIndex = 2
        Me.Radio_P47_01_Si_01_No.Tag = "2"
        Me.Radio_P47_01_Si_01_No.Text = "No"
        '
        'TPanel_P47_01
        '
        Me.TPanel_P47_01.Alto_fijo = 69
        Me.TPanel_P47_01.Ancho_fijo = 378
        Me.TPanel_P47_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P47_01.Controls.Add(Me.Groupb468)
        Me.TPanel_P47_01.DATO10 = Nothing
        Me.TPanel_P47_01.DATO11 = Nothing
        Me.TPanel_P47_01.DATO11a = Nothing
        Me.TPanel_P47_01.DATO12 = Nothing
        Me.TPanel_P47_01.DATO3 = Nothing
        Me.TPanel_P47_01.DATO8 = Nothing
        Me.TPanel_P47_01.DATO9 = Nothing
        Me.TPanel_P47_01.Location = New System.Drawing.Point(5, 28)
        Me.TPanel_P47_01.Name = "TPanel_P47_01"
        Me.TPanel_P47_01.Size = New System.Drawing.Size(378, 69)
        Me.TPanel_P47_01.TabIndex = 151
        '
        'Groupb468
        '
        Me.Groupb468.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb468.Controls.Add(Me.Label444)
        Me.Groupb468.Controls.Add(Me.Radio_P47_01_Si)
        Me.Groupb468.Controls.Add(Me.Radio_P47_01_No)
        Me.Groupb468.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb468.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb468.Name = "Groupb468"
        Me.Groupb468.Size = New System.Drawing.Size(380, 78)
    End Sub

End Class
