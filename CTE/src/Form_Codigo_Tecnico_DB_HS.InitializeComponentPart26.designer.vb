Partial Class Form_Codigo_Tecnico_DB_HS
     Inherits formulario_resx.form_resx


    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart26()
        '
        'Groupb276
        '
        Me.Groupb276.Size = New System.Drawing.Size(809, 456)
        Me.Groupb276.TabIndex = 139
        Me.Groupb276.TabStop = False
        Me.Groupb276.Text = "Cubiertas (artículo 2.4)"
        '
        'Groupb277
        '
        Me.Groupb277.BorderColor = System.Drawing.Color.Black
        Me.Groupb277.Controls.Add(Me.Groupb281)
        Me.Groupb277.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb277.Location = New System.Drawing.Point(4, 22)
        Me.Groupb277.Name = "Groupb277"
        Me.Groupb277.Size = New System.Drawing.Size(801, 430)
        Me.Groupb277.TabIndex = 147
        Me.Groupb277.TabStop = False
        Me.Groupb277.Text = "Condiciones de los componentes (artículo 2.4.3)"
        '
        'Groupb281
        '
        Me.Groupb281.BorderColor = System.Drawing.Color.Black
        Me.Groupb281.Controls.Add(Me.TPanel_P22_01)
        Me.Groupb281.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb281.Location = New System.Drawing.Point(4, 22)
        Me.Groupb281.Name = "Groupb281"
        Me.Groupb281.Size = New System.Drawing.Size(792, 404)
        Me.Groupb281.TabIndex = 145
        Me.Groupb281.TabStop = False
        Me.Groupb281.Text = "Capa de protección (artículo 2.4.3.5)"
        '
        'TPanel_P22_01
        '
        Me.TPanel_P22_01.Alto_fijo = 171
        Me.TPanel_P22_01.Ancho_fijo = 379
        Me.TPanel_P22_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P22_01.Controls.Add(Me.Groupb282)
        Me.TPanel_P22_01.DATO10 = Nothing
        Me.TPanel_P22_01.DATO11 = Nothing
        Me.TPanel_P22_01.DATO11a = Nothing
        Me.TPanel_P22_01.DATO12 = Nothing
        Me.TPanel_P22_01.DATO3 = Nothing
        Me.TPanel_P22_01.DATO8 = Nothing
        Me.TPanel_P22_01.DATO9 = Nothing
        Me.TPanel_P22_01.Location = New System.Drawing.Point(5, 28)
        Me.TPanel_P22_01.Name = "TPanel_P22_01"
        Me.TPanel_P22_01.Size = New System.Drawing.Size(379, 171)
        Me.TPanel_P22_01.TabIndex = 182
        '
        'Groupb282
        '
        Me.Groupb282.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb282.BorderColor = System.Drawing.Color.Black
        Me.Groupb282.Controls.Add(Me.TPanel_P22_01_01)
        Me.Groupb282.Controls.Add(Me.Label276)
        Me.Groupb282.Controls.Add(Me.Radio_P22_01_Si)
        Me.Groupb282.Controls.Add(Me.Radio_P22_01_No)
        Me.Groupb282.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb282.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb282.Name = "Groupb282"
        Me.Groupb282.Size = New System.Drawing.Size(380, 180)
        Me.Groupb282.TabIndex = 166
        Me.Groupb282.TabStop = False
        Me.Groupb282.Text = Nothing
        '
        'TPanel_P22_01_01
        '
        Me.TPanel_P22_01_01.Alto_fijo = 95
        Me.TPanel_P22_01_01.Ancho_fijo = 358
        Me.TPanel_P22_01_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P22_01_01.Controls.Add(Me.Groupb283)
        Me.TPanel_P22_01_01.DATO10 = Nothing
        Me.TPanel_P22_01_01.DATO11 = Nothing
        Me.TPanel_P22_01_01.DATO11a = Nothing
        Me.TPanel_P22_01_01.DATO12 = Nothing
        Me.TPanel_P22_01_01.DATO3 = Nothing
        Me.TPanel_P22_01_01.DATO8 = Nothing
        Me.TPanel_P22_01_01.DATO9 = Nothing
        Me.TPanel_P22_01_01.Location = New System.Drawing.Point(18, 56)
        Me.TPanel_P22_01_01.Name = "TPanel_P22_01_01"
        Me.TPanel_P22_01_01.Size = New System.Drawing.Size(358, 95)
        Me.TPanel_P22_01_01.TabIndex = 181
        Me.TPanel_P22_01_01.Visible = False
        '
        'Groupb283
        '
        Me.Groupb283.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb283.BorderColor = System.Drawing.Color.Black
        Me.Groupb283.Controls.Add(Me.Ckb_P22_02)
        Me.Groupb283.Controls.Add(Me.Ckb_P22_03)
        Me.Groupb283.Controls.Add(Me.Ckb_P22_01)
        Me.Groupb283.Controls.Add(Me.Label275)
        Me.Groupb283.Controls.Add(Me.Control_advertencia_P22_01)
        Me.Groupb283.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb283.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb283.Name = "Groupb283"
        Me.Groupb283.Size = New System.Drawing.Size(360, 104)
        Me.Groupb283.TabIndex = 166
        Me.Groupb283.TabStop = False
        Me.Groupb283.Text = Nothing
        '
        'Ckb_P22_02
        '
        Me.Ckb_P22_02.Location = New System.Drawing.Point(16, 56)
        Me.Ckb_P22_02.Name = "Ckb_P22_02"
        Me.Ckb_P22_02.Size = New System.Drawing.Size(308, 20)
        Me.Ckb_P22_02.TabIndex = 177
        Me.Ckb_P22_02.Tag = "2"
        Me.Ckb_P22_02.Text = "Baldosas sueltas con aislante térmico incorporado"
        '
        'Ckb_P22_03
        '
        Me.Ckb_P22_03.Location = New System.Drawing.Point(16, 80)
        Me.Ckb_P22_03.Name = "Ckb_P22_03"
        Me.Ckb_P22_03.Size = New System.Drawing.Size(308, 20)
        Me.Ckb_P22_03.TabIndex = 176
        Me.Ckb_P22_03.Tag = "3"
        Me.Ckb_P22_03.Text = "Otros materiales de características análogas"
        '
        'Ckb_P22_01
        '
        Me.Ckb_P22_01.Location = New System.Drawing.Point(16, 32)
        Me.Ckb_P22_01.Name = "Ckb_P22_01"
        Me.Ckb_P22_01.Size = New System.Drawing.Size(308, 20)
        Me.Ckb_P22_01.TabIndex = 175
        Me.Ckb_P22_01.Tag = "1"
        Me.Ckb_P22_01.Text = "Piezas apoyadas sobre soportes"
        '
        'Label275
        '
        Me.Label275.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label275.Location = New System.Drawing.Point(8, 12)
        Me.Label275.Name = "Label275"
        Me.Label275.Size = New System.Drawing.Size(316, 16)
        Me.Label275.TabIndex = 73
        Me.Label275.Text = "¿De que es el solado flotante?"
        '
        'Control_advertencia_P22_01
        '
        Me.Control_advertencia_P22_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P22_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P22_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P22_01.Location = New System.Drawing.Point(330, 12)
        Me.Control_advertencia_P22_01.mensaxe = "ADVERTENCIA: ""Debes escoger al menos una opción""."
        Me.Control_advertencia_P22_01.Name = "Control_advertencia_P22_01"
        Me.Control_advertencia_P22_01.Size = New System.Drawing.Size(25, 25)
        Me.Control_advertencia_P22_01.TabIndex = 182
        '
        'Label276
        '
        Me.Label276.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label276.Location = New System.Drawing.Point(8, 12)
        Me.Label276.Name = "Label276"
        Me.Label276.Size = New System.Drawing.Size(336, 20)
        Me.Label276.TabIndex = 73
        Me.Label276.Text = "¿Existen solados flotantes? (apartado 2.4.3.5.3)"
        '
        'Radio_P22_01_Si
        '
        Me.Radio_P22_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P22_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P22_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P22_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P22_01_Si.Location = New System.Drawing.Point(16, 36)
        Me.Radio_P22_01_Si.Name = "Radio_P22_01_Si"
        Me.Radio_P22_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P22_01_Si.TabIndex = 0
        Me.Radio_P22_01_Si.Tag = "1"
        Me.Radio_P22_01_Si.Text = "Si"
        '
        'Radio_P22_01_No
        '
        Me.Radio_P22_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P22_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P22_01_No.Checked = True
        Me.Radio_P22_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P22_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P22_01_No.Location = New System.Drawing.Point(16, 156)
        Me.Radio_P22_01_No.Name = "Radio_P22_01_No"
        Me.Radio_P22_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P22_01_No.TabIndex = 1
        Me.Radio_P22_01_No.TabStop = True
        Me.Radio_P22_01_No.Tag = "2"
        Me.Radio_P22_01_No.Text = "No"
        '
        'Panel_DB_HS_22_01
        '
        Me.Panel_DB_HS_22_01.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS_22_01.Controls.Add(Me.Label270)
        Me.Panel_DB_HS_22_01.Controls.Add(Me.Groupb287)
        Me.Panel_DB_HS_22_01.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS_22_01.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS_22_01.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS_22_01.Name = "Panel_DB_HS_22_01"
        Me.Panel_DB_HS_22_01.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS_22_01.TabIndex = 449
        '
        'Label270
        '
        Me.Label270.BackColor = System.Drawing.Color.White
        Me.Label270.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label270.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label270.ForeColor = System.Drawing.Color.Black
        Me.Label270.Location = New System.Drawing.Point(5, 8)
        Me.Label270.Name = "Label270"
        Me.Label270.Size = New System.Drawing.Size(807, 40)
        Me.Label270.TabIndex = 128
        Me.Label270.Text = "Diseño (artículo 2). Sección HS 1 Protección frente a la humedad"
        Me.Label270.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb287
        '
        Me.Groupb287.BackColor = System.Drawing.Color.White
        Me.Groupb287.BorderColor = System.Drawing.Color.Black
        Me.Groupb287.Controls.Add(Me.Groupb288)
        Me.Groupb287.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb287.Location = New System.Drawing.Point(4, 60)
        Me.Groupb287.Name = "Groupb287"
        Me.Groupb287.Size = New System.Drawing.Size(809, 456)
        Me.Groupb287.TabIndex = 139
        Me.Groupb287.TabStop = False
        Me.Groupb287.Text = "Cubiertas (artículo 2.4)"
        '
        'Groupb288
        '
        Me.Groupb288.BorderColor = System.Drawing.Color.Black
        Me.Groupb288.Controls.Add(Me.Groupb289)
        Me.Groupb288.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb288.Location = New System.Drawing.Point(4, 22)
        Me.Groupb288.Name = "Groupb288"
        Me.Groupb288.Size = New System.Drawing.Size(801, 430)
        Me.Groupb288.TabIndex = 147
        Me.Groupb288.TabStop = False
        Me.Groupb288.Text = "Condiciones de los componentes (artículo 2.4.3)"
        '
        'Groupb289
        '
        Me.Groupb289.BorderColor = System.Drawing.Color.Black
        Me.Groupb289.Controls.Add(Me.TPanel_P2201_03)
        Me.Groupb289.Controls.Add(Me.TPanel_P2201_04)
        Me.Groupb289.Controls.Add(Me.TPanel_P2201_02)
        Me.Groupb289.Controls.Add(Me.TPanel_P2201_01)
        Me.Groupb289.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb289.Location = New System.Drawing.Point(4, 22)
        Me.Groupb289.Name = "Groupb289"
        Me.Groupb289.Size = New System.Drawing.Size(792, 404)
        Me.Groupb289.TabIndex = 144
        Me.Groupb289.TabStop = False
        Me.Groupb289.Text = "Capa de protección (artículo 2.4.3.5)"
        '
        'TPanel_P2201_03
        '
        Me.TPanel_P2201_03.Alto_fijo = 107
        Me.TPanel_P2201_03.Ancho_fijo = 378
        Me.TPanel_P2201_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P2201_03.Controls.Add(Me.Groupb293)
        Me.TPanel_P2201_03.DATO10 = Nothing
        Me.TPanel_P2201_03.DATO11 = Nothing
        Me.TPanel_P2201_03.DATO11a = Nothing
        Me.TPanel_P2201_03.DATO12 = Nothing
        Me.TPanel_P2201_03.DATO3 = Nothing
        Me.TPanel_P2201_03.DATO8 = Nothing
        Me.TPanel_P2201_03.DATO9 = Nothing
        Me.TPanel_P2201_03.Location = New System.Drawing.Point(6, 110)
        Me.TPanel_P2201_03.Name = "TPanel_P2201_03"
        Me.TPanel_P2201_03.Size = New System.Drawing.Size(379, 107)
        Me.TPanel_P2201_03.TabIndex = 157
        '
        'Groupb293
        '
        Me.Groupb293.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb293.BorderColor = System.Drawing.Color.Black
        Me.Groupb293.Controls.Add(Me.Control_informacion_P2201_01)
        Me.Groupb293.Controls.Add(Me.Control_advertencia_P2201_03)
        Me.Groupb293.Controls.Add(Me.Label278)
        Me.Groupb293.Controls.Add(Me.Radio_P2201_03_Si)
        Me.Groupb293.Controls.Add(Me.Radio_P2201_03_No)
        Me.Groupb293.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb293.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb293.Name = "Groupb293"
        Me.Groupb293.Size = New System.Drawing.Size(380, 116)
        Me.Groupb293.TabIndex = 166
        Me.Groupb293.TabStop = False
        Me.Groupb293.Text = Nothing
        '
        'Control_informacion_P2201_01
        '
        Me.Control_informacion_P2201_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P2201_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P2201_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P2201_01.Location = New System.Drawing.Point(350, 12)
        Me.Control_informacion_P2201_01.Name = "Control_informacion_P2201_01"
        Me.Control_informacion_P2201_01.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P2201_01.TabIndex = 175
        '
        'Control_advertencia_P2201_03
        '
        Me.Control_advertencia_P2201_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P2201_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P2201_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P2201_03.Location = New System.Drawing.Point(350, 86)
        Me.Control_advertencia_P2201_03.mensaxe = "ADVERTENCIA: ""Las piezas deben cumplir las condiciones""."
        Me.Control_advertencia_P2201_03.Name = "Control_advertencia_P2201_03"
        Me.Control_advertencia_P2201_03.Size = New System.Drawing.Size(25, 25)
        Me.Control_advertencia_P2201_03.TabIndex = 87
        Me.Control_advertencia_P2201_03.Visible = False
        '
        'Label278
        '
        Me.Label278.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label278.Location = New System.Drawing.Point(8, 12)
        Me.Label278.Name = "Label278"
        Me.Label278.Size = New System.Drawing.Size(344, 60)
        Me.Label278.TabIndex = 73
        Me.Label278.Text = "¿Los soportes estarán diseñados y fabricados expresamente para este fin, tendrán " & _
        "una plataforma de apoyo para repartir las cargas y se dispondrán sobre la capa s" & _
        "eparadora en el plano inclinado de escorrentía?"
        '
        'Radio_P2201_03_Si
        '
        Me.Radio_P2201_03_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P2201_03_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P2201_03_Si.Checked = True
        Me.Radio_P2201_03_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P2201_03_Si.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P2201_03_Si.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P2201_03_Si.Name = "Radio_P2201_03_Si"
        Me.Radio_P2201_03_Si.Size = New System.Drawing.Size(305, 20)
        Me.Radio_P2201_03_Si.TabIndex = 0
        Me.Radio_P2201_03_Si.TabStop = True
        Me.Radio_P2201_03_Si.Tag = "1"
        Me.Radio_P2201_03_Si.Text = "Si"
        '
        'Radio_P2201_03_No
        '
        Me.Radio_P2201_03_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P2201_03_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P2201_03_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P2201_03_No.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P2201_03_No.Location = New System.Drawing.Point(16, 92)
        Me.Radio_P2201_03_No.Name = "Radio_P2201_03_No"
        Me.Radio_P2201_03_No.sAdvertencia = "Control_advertencia_P2201_03"
        Me.Radio_P2201_03_No.Size = New System.Drawing.Size(305, 20)
        Me.Radio_P2201_03_No.TabIndex = 1
        Me.Radio_P2201_03_No.Tag = "2"
        Me.Radio_P2201_03_No.Text = "No"
        '
        'TPanel_P2201_04
        '
        Me.TPanel_P2201_04.Alto_fijo = 107
        Me.TPanel_P2201_04.Ancho_fijo = 378
        Me.TPanel_P2201_04.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P2201_04.Controls.Add(Me.Groupb292)
        Me.TPanel_P2201_04.DATO10 = Nothing
        Me.TPanel_P2201_04.DATO11 = Nothing
        Me.TPanel_P2201_04.DATO11a = Nothing
        Me.TPanel_P2201_04.DATO12 = Nothing
        Me.TPanel_P2201_04.DATO3 = Nothing
        Me.TPanel_P2201_04.DATO8 = Nothing
        Me.TPanel_P2201_04.DATO9 = Nothing
        Me.TPanel_P2201_04.Location = New System.Drawing.Point(409, 110)
        Me.TPanel_P2201_04.Name = "TPanel_P2201_04"
        Me.TPanel_P2201_04.Size = New System.Drawing.Size(379, 107)
        Me.TPanel_P2201_04.TabIndex = 156
        '
        'Groupb292
        '
        Me.Groupb292.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb292.BorderColor = System.Drawing.Color.Black
        Me.Groupb292.Controls.Add(Me.Control_advertencia_P2201_04)
        Me.Groupb292.Controls.Add(Me.Label273)
        Me.Groupb292.Controls.Add(Me.Radio_P2201_04_Si)
        Me.Groupb292.Controls.Add(Me.Radio_P2201_04_No)
        Me.Groupb292.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb292.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb292.Name = "Groupb292"
        Me.Groupb292.Size = New System.Drawing.Size(380, 116)
        Me.Groupb292.TabIndex = 166
        Me.Groupb292.TabStop = False
        Me.Groupb292.Text = Nothing
        '
        'Control_advertencia_P2201_04
        '
        Me.Control_advertencia_P2201_04.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P2201_04.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P2201_04.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P2201_04.Location = New System.Drawing.Point(350, 86)
        Me.Control_advertencia_P2201_04.mensaxe = "ADVERTENCIA: ""Las piezas deben cumplir las condiciones""."
        Me.Control_advertencia_P2201_04.Name = "Control_advertencia_P2201_04"
        Me.Control_advertencia_P2201_04.Size = New System.Drawing.Size(25, 25)
        Me.Control_advertencia_P2201_04.TabIndex = 87
        Me.Control_advertencia_P2201_04.Visible = False
        '
        'Label273
        '
        Me.Label273.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label273.Location = New System.Drawing.Point(8, 12)
        Me.Label273.Name = "Label273"
        Me.Label273.Size = New System.Drawing.Size(360, 60)
        Me.Label273.TabIndex = 73
        Me.Label273.Text = "¿Las piezas serán resistentes a los esfuerzos de flexión a los que vayan a estar " & _
        "sometidos?"
        '
        'Radio_P2201_04_Si
        '
        Me.Radio_P2201_04_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P2201_04_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P2201_04_Si.Checked = True
        Me.Radio_P2201_04_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P2201_04_Si.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P2201_04_Si.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P2201_04_Si.Name = "Radio_P2201_04_Si"
        Me.Radio_P2201_04_Si.Size = New System.Drawing.Size(305, 20)
        Me.Radio_P2201_04_Si.TabIndex = 0
        Me.Radio_P2201_04_Si.TabStop = True
        Me.Radio_P2201_04_Si.Tag = "1"
        Me.Radio_P2201_04_Si.Text = "Si"
        '
        'Radio_P2201_04_No
        '
        Me.Radio_P2201_04_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P2201_04_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P2201_04_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P2201_04_No.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P2201_04_No.Location = New System.Drawing.Point(16, 92)
        Me.Radio_P2201_04_No.Name = "Radio_P2201_04_No"
        Me.Radio_P2201_04_No.sAdvertencia = "Control_advertencia_P2201_04"
        Me.Radio_P2201_04_No.Size = New System.Drawing.Size(305, 20)
        Me.Radio_P2201_04_No.TabIndex = 1
        Me.Radio_P2201_04_No.Tag = "2"
        Me.Radio_P2201_04_No.Text = "No"
        '
        'TPanel_P2201_02
        '
        Me.TPanel_P2201_02.Alto_fijo = 77
        Me.TPanel_P2201_02.Ancho_fijo = 378
        Me.TPanel_P2201_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P2201_02.Controls.Add(Me.Groupb291)
        Me.TPanel_P2201_02.DATO10 = Nothing
        Me.TPanel_P2201_02.DATO11 = Nothing
        Me.TPanel_P2201_02.DATO11a = Nothing
        Me.TPanel_P2201_02.DATO12 = Nothing
        Me.TPanel_P2201_02.DATO3 = Nothing
        Me.TPanel_P2201_02.DATO8 = Nothing
        Me.TPanel_P2201_02.DATO9 = Nothing
        Me.TPanel_P2201_02.Location = New System.Drawing.Point(409, 28)
        Me.TPanel_P2201_02.Name = "TPanel_P2201_02"
        Me.TPanel_P2201_02.Size = New System.Drawing.Size(379, 77)
        Me.TPanel_P2201_02.TabIndex = 155
        '
        'Groupb291
        '
        Me.Groupb291.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb291.BorderColor = System.Drawing.Color.Black
        Me.Groupb291.Controls.Add(Me.Control_advertencia_P2201_02)
        Me.Groupb291.Controls.Add(Me.Label272)
        Me.Groupb291.Controls.Add(Me.Radio_P2201_02_Si)
        Me.Groupb291.Controls.Add(Me.Radio_P2201_02_No)
        Me.Groupb291.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb291.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb291.Name = "Groupb291"
        Me.Groupb291.Size = New System.Drawing.Size(380, 86)
        Me.Groupb291.TabIndex = 166
        Me.Groupb291.TabStop = False
        Me.Groupb291.Text = Nothing
        '
        'Control_advertencia_P2201_02
        '
        Me.Control_advertencia_P2201_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P2201_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P2201_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P2201_02.Location = New System.Drawing.Point(350, 56)
        Me.Control_advertencia_P2201_02.mensaxe = "ADVERTENCIA: ""Las piezas deben cumplir las condiciones""."
        Me.Control_advertencia_P2201_02.Name = "Control_advertencia_P2201_02"
        Me.Control_advertencia_P2201_02.Size = New System.Drawing.Size(25, 25)
        Me.Control_advertencia_P2201_02.TabIndex = 87
        Me.Control_advertencia_P2201_02.Visible = False
        '
        'Label272
        '
        Me.Label272.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label272.Location = New System.Drawing.Point(8, 12)
        Me.Label272.Name = "Label272"
        Me.Label272.Size = New System.Drawing.Size(338, 30)
        Me.Label272.TabIndex = 73
        Me.Label272.Text = "¿Las piezas apoyadas sobre soportes se disponen horizontalmente?"
        '
        'Radio_P2201_02_Si
        '
        Me.Radio_P2201_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P2201_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P2201_02_Si.Checked = True
        Me.Radio_P2201_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P2201_02_Si.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P2201_02_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P2201_02_Si.Name = "Radio_P2201_02_Si"
        Me.Radio_P2201_02_Si.Size = New System.Drawing.Size(305, 20)
        Me.Radio_P2201_02_Si.TabIndex = 0
        Me.Radio_P2201_02_Si.TabStop = True
        Me.Radio_P2201_02_Si.Tag = "1"
        Me.Radio_P2201_02_Si.Text = "Si"
        '
        'Radio_P2201_02_No
        '
        Me.Radio_P2201_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P2201_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P2201_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P2201_02_No.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P2201_02_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P2201_02_No.Name = "Radio_P2201_02_No"
        Me.Radio_P2201_02_No.sAdvertencia = "Control_advertencia_P2201_02"
        Me.Radio_P2201_02_No.Size = New System.Drawing.Size(305, 20)
        Me.Radio_P2201_02_No.TabIndex = 1
        Me.Radio_P2201_02_No.Tag = "2"
        Me.Radio_P2201_02_No.Text = "No"
        '
        'TPanel_P2201_01
        '
        Me.TPanel_P2201_01.Alto_fijo = 77
        Me.TPanel_P2201_01.Ancho_fijo = 378
        Me.TPanel_P2201_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P2201_01.Controls.Add(Me.Groupb290)
        Me.TPanel_P2201_01.DATO10 = Nothing
        Me.TPanel_P2201_01.DATO11 = Nothing
        Me.TPanel_P2201_01.DATO11a = Nothing
        Me.TPanel_P2201_01.DATO12 = Nothing
        Me.TPanel_P2201_01.DATO3 = Nothing
        Me.TPanel_P2201_01.DATO8 = Nothing
        Me.TPanel_P2201_01.DATO9 = Nothing
        Me.TPanel_P2201_01.Location = New System.Drawing.Point(5, 28)
        Me.TPanel_P2201_01.Name = "TPanel_P2201_01"
        Me.TPanel_P2201_01.Size = New System.Drawing.Size(379, 77)
        Me.TPanel_P2201_01.TabIndex = 153
        '
        'Groupb290
        '
        Me.Groupb290.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb290.BorderColor = System.Drawing.Color.Black
        Me.Groupb290.Controls.Add(Me.Control_advertencia_P2201_01)
        Me.Groupb290.Controls.Add(Me.Label305)
        Me.Groupb290.Controls.Add(Me.Radio_P2201_01_Si)
        Me.Groupb290.Controls.Add(Me.Radio_P2201_01_No)
        Me.Groupb290.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb290.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb290.Name = "Groupb290"
        Me.Groupb290.Size = New System.Drawing.Size(380, 86)
        Me.Groupb290.TabIndex = 166
        Me.Groupb290.TabStop = False
        Me.Groupb290.Text = Nothing
        '
        'Control_advertencia_P2201_01
        '
        Me.Control_advertencia_P2201_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P2201_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P2201_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P2201_01.Location = New System.Drawing.Point(350, 56)
        Me.Control_advertencia_P2201_01.mensaxe = "ADVERTENCIA: ""Las baldosas deben colocarse con junta abierta""."
        Me.Control_advertencia_P2201_01.Name = "Control_advertencia_P2201_01"
        Me.Control_advertencia_P2201_01.Size = New System.Drawing.Size(25, 25)
        Me.Control_advertencia_P2201_01.TabIndex = 87
        Me.Control_advertencia_P2201_01.Visible = False
        '
        'Label305
        '
        Me.Label305.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label305.Location = New System.Drawing.Point(8, 12)
        Me.Label305.Name = "Label305"
        Me.Label305.Size = New System.Drawing.Size(360, 16)
        Me.Label305.TabIndex = 73
        Me.Label305.Text = "¿Las piezas sueltas se colocarán con junta abierta?"
        '
        'Radio_P2201_01_Si
        '
        Me.Radio_P2201_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P2201_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P2201_01_Si.Checked = True
        Me.Radio_P2201_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P2201_01_Si.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P2201_01_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P2201_01_Si.Name = "Radio_P2201_01_Si"
        Me.Radio_P2201_01_Si.Size = New System.Drawing.Size(305, 20)
        Me.Radio_P2201_01_Si.TabIndex = 0
        Me.Radio_P2201_01_Si.TabStop = True
        Me.Radio_P2201_01_Si.Tag = "1"
        Me.Radio_P2201_01_Si.Text = "Si"
        '
        'Radio_P2201_01_No
        '
        Me.Radio_P2201_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P2201_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P2201_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P2201_01_No.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P2201_01_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P2201_01_No.Name = "Radio_P2201_01_No"
        Me.Radio_P2201_01_No.sAdvertencia = "Control_advertencia_P2201_01"
        Me.Radio_P2201_01_No.Size = New System.Drawing.Size(305, 20)
        Me.Radio_P2201_01_No.TabIndex = 1
        Me.Radio_P2201_01_No.Tag = "2"
        Me.Radio_P2201_01_No.Text = "No"
        '
        'Panel_DB_HS_22_02
        '
        Me.Panel_DB_HS_22_02.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS_22_02.Controls.Add(Me.Label279)
        Me.Panel_DB_HS_22_02.Controls.Add(Me.Groupb294)
        Me.Panel_DB_HS_22_02.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS_22_02.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS_22_02.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS_22_02.Name = "Panel_DB_HS_22_02"
        Me.Panel_DB_HS_22_02.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS_22_02.TabIndex = 450
        '
        'Label279
        '
        Me.Label279.BackColor = System.Drawing.Color.White
        Me.Label279.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label279.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label279.ForeColor = System.Drawing.Color.Black
        Me.Label279.Location = New System.Drawing.Point(5, 8)
        Me.Label279.Name = "Label279"
        Me.Label279.Size = New System.Drawing.Size(807, 40)
        Me.Label279.TabIndex = 128
        Me.Label279.Text = "Diseño (artículo 2). Sección HS 1 Protección frente a la humedad"
        Me.Label279.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb294
        '
        Me.Groupb294.BackColor = System.Drawing.Color.White
        Me.Groupb294.BorderColor = System.Drawing.Color.Black
        Me.Groupb294.Controls.Add(Me.Groupb295)
        Me.Groupb294.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb294.Location = New System.Drawing.Point(4, 60)
        Me.Groupb294.Name = "Groupb294"
        Me.Groupb294.Size = New System.Drawing.Size(809, 456)
        Me.Groupb294.TabIndex = 139
        Me.Groupb294.TabStop = False
        Me.Groupb294.Text = "Cubiertas (artículo 2.4)"
        '
        'Groupb295
        '
        Me.Groupb295.BorderColor = System.Drawing.Color.Black
        Me.Groupb295.Controls.Add(Me.Groupb296)
        Me.Groupb295.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb295.Location = New System.Drawing.Point(4, 22)
        Me.Groupb295.Name = "Groupb295"
        Me.Groupb295.Size = New System.Drawing.Size(801, 430)
        Me.Groupb295.TabIndex = 147
        Me.Groupb295.TabStop = False
        Me.Groupb295.Text = "Condiciones de los componentes (artículo 2.4.3)"
        '
        'Groupb296
        '
        Me.Groupb296.BorderColor = System.Drawing.Color.Black
        Me.Groupb296.Controls.Add(Me.TPanel_P2202_01)
        Me.Groupb296.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb296.Location = New System.Drawing.Point(4, 22)
        Me.Groupb296.Name = "Groupb296"
        Me.Groupb296.Size = New System.Drawing.Size(792, 404)
        Me.Groupb296.TabIndex = 144
        Me.Groupb296.TabStop = False
        Me.Groupb296.Text = "Capa de protección (artículo 2.4.3.5)"
        '
        'TPanel_P2202_01
        '
        Me.TPanel_P2202_01.Alto_fijo = 63
        Me.TPanel_P2202_01.Ancho_fijo = 378
        Me.TPanel_P2202_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P2202_01.Controls.Add(Me.Groupb300)
        Me.TPanel_P2202_01.DATO10 = Nothing
        Me.TPanel_P2202_01.DATO11 = Nothing
        Me.TPanel_P2202_01.DATO11a = Nothing
        Me.TPanel_P2202_01.DATO12 = Nothing
        Me.TPanel_P2202_01.DATO3 = Nothing
        Me.TPanel_P2202_01.DATO8 = Nothing
        Me.TPanel_P2202_01.DATO9 = Nothing
        Me.TPanel_P2202_01.Location = New System.Drawing.Point(5, 28)
        Me.TPanel_P2202_01.Name = "TPanel_P2202_01"
        Me.TPanel_P2202_01.Size = New System.Drawing.Size(378, 63)
        Me.TPanel_P2202_01.TabIndex = 153
        '
        'Groupb300
        '
        Me.Groupb300.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb300.BorderColor = System.Drawing.Color.Black
        Me.Groupb300.Controls.Add(Me.Control_advertencia_P2202_01)
        Me.Groupb300.Controls.Add(Me.Label302)
        Me.Groupb300.Controls.Add(Me.Radio_P2202_01_Si)
        Me.Groupb300.Controls.Add(Me.Radio_P2202_01_No)
        Me.Groupb300.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb300.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb300.Name = "Groupb300"
        Me.Groupb300.Size = New System.Drawing.Size(380, 72)
        Me.Groupb300.TabIndex = 166
        Me.Groupb300.TabStop = False
        Me.Groupb300.Text = Nothing
        '
        'Control_advertencia_P2202_01
        '
        Me.Control_advertencia_P2202_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P2202_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P2202_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P2202_01.Location = New System.Drawing.Point(350, 42)
        Me.Control_advertencia_P2202_01.mensaxe = "ADVERTENCIA: ""Las baldosas deben colocarse con junta abierta""."
        Me.Control_advertencia_P2202_01.Name = "Control_advertencia_P2202_01"
        Me.Control_advertencia_P2202_01.Size = New System.Drawing.Size(25, 25)
        Me.Control_advertencia_P2202_01.TabIndex = 87
        Me.Control_advertencia_P2202_01.Visible = False
        '
        'Label302
        '
        Me.Label302.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label302.Location = New System.Drawing.Point(8, 12)
        Me.Label302.Name = "Label302"
        Me.Label302.Size = New System.Drawing.Size(340, 16)
        Me.Label302.TabIndex = 73
        Me.Label302.Text = "¿Las baldosas sueltas se colocarán con junta abierta?"
        '
        'Radio_P2202_01_Si
        '
        Me.Radio_P2202_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P2202_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P2202_01_Si.Checked = True
        Me.Radio_P2202_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P2202_01_Si.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P2202_01_Si.Location = New System.Drawing.Point(16, 32)
        Me.Radio_P2202_01_Si.Name = "Radio_P2202_01_Si"
        Me.Radio_P2202_01_Si.Size = New System.Drawing.Size(305, 20)
        Me.Radio_P2202_01_Si.TabIndex = 0
        Me.Radio_P2202_01_Si.TabStop = True
        Me.Radio_P2202_01_Si.Tag = "1"
        Me.Radio_P2202_01_Si.Text = "Si"
        '
        'Radio_P2202_01_No
        '
        Me.Radio_P2202_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P2202_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P2202_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P2202_01_No.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P2202_01_No.Location = New System.Drawing.Point(16, 48)
    End Sub

End Class
