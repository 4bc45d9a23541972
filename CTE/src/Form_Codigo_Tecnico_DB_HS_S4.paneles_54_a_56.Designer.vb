Partial Public Class Form_Codigo_Tecnico_DB_HS_S4
    Inherits formulario_resx.form_resx

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart28()
        '
        'Label170
        '
        Me.Label170.TabIndex = 73
        Me.Label170.Text = "¿En ese curvado se verificarán los criterios de la norma UNE EN 10 240:1998?  "
        '
        'Radio_P53_02_Si_01_Si
        '
        Me.Radio_P53_02_Si_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left),System.Windows.Forms.AnchorStyles)
        Me.Radio_P53_02_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46,Byte),Integer), CType(CType(94,Byte),Integer), CType(CType(124,Byte),Integer))
        Me.Radio_P53_02_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P53_02_Si_01_Si.Checked = true
        Me.Radio_P53_02_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P53_02_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Radio_P53_02_Si_01_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P53_02_Si_01_Si.Name = "Radio_P53_02_Si_01_Si"
        Me.Radio_P53_02_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P53_02_Si_01_Si.TabIndex = 0
        Me.Radio_P53_02_Si_01_Si.TabStop = true
        Me.Radio_P53_02_Si_01_Si.Tag = "1"
        Me.Radio_P53_02_Si_01_Si.Text = "Si"
        '
        'Radio_P53_02_Si_01_No
        '
        Me.Radio_P53_02_Si_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left),System.Windows.Forms.AnchorStyles)
        Me.Radio_P53_02_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46,Byte),Integer), CType(CType(94,Byte),Integer), CType(CType(124,Byte),Integer))
        Me.Radio_P53_02_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P53_02_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P53_02_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Radio_P53_02_Si_01_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P53_02_Si_01_No.Name = "Radio_P53_02_Si_01_No"
        Me.Radio_P53_02_Si_01_No.sAdvertencia = "Control_advertencia_P53_03"
        Me.Radio_P53_02_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P53_02_Si_01_No.TabIndex = 1
        Me.Radio_P53_02_Si_01_No.Tag = "2"
        Me.Radio_P53_02_Si_01_No.Text = "No"
        '
        'Control_advertencia_P53_03
        '
        Me.Control_advertencia_P53_03.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P53_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226,Byte),Integer), CType(CType(236,Byte),Integer), CType(CType(242,Byte),Integer))
        Me.Control_advertencia_P53_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226,Byte),Integer), CType(CType(236,Byte),Integer), CType(CType(242,Byte),Integer))
        Me.Control_advertencia_P53_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P53_03.Location = New System.Drawing.Point(351, 58)
        Me.Control_advertencia_P53_03.mensaxe = "ADVERTENCIA: "&Global.Microsoft.VisualBasic.ChrW(34)&"Los tubos no se podrán curvar salvo cuando se verifiquen los criterios de la norma UNE EN 1"& _ 
    "0 240:1998. (apartado 5.1.1.2.3 HS4)"&Global.Microsoft.VisualBasic.ChrW(34)&"."
        Me.Control_advertencia_P53_03.Name = "Control_advertencia_P53_03"
        Me.Control_advertencia_P53_03.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P53_03.TabIndex = 74
        Me.Control_advertencia_P53_03.Visible = false
        '
        'Label171
        '
        Me.Label171.BackColor = System.Drawing.Color.White
        Me.Label171.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label171.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label171.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label171.ForeColor = System.Drawing.Color.Black
        Me.Label171.Location = New System.Drawing.Point(5, 8)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(807, 40)
        Me.Label171.TabIndex = 128
        Me.Label171.Text = "Construcción (artículo 5). Sección HS 4 Suministro de agua"
        Me.Label171.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel_DB_HS4_54
        '
        Me.Panel_DB_HS4_54.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS4_54.Controls.Add(Me.Groupb258)
        Me.Panel_DB_HS4_54.Controls.Add(Me.Label184)
        Me.Panel_DB_HS4_54.Font = New System.Drawing.Font("Tahoma", 10!)
        Me.Panel_DB_HS4_54.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS4_54.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS4_54.Name = "Panel_DB_HS4_54"
        Me.Panel_DB_HS4_54.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS4_54.TabIndex = 558
        '
        'Groupb258
        '
        Me.Groupb258.BackColor = System.Drawing.Color.White
        Me.Groupb258.BorderColor = System.Drawing.Color.Black
        Me.Groupb258.Controls.Add(Me.Groupb259)
        Me.Groupb258.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Groupb258.Location = New System.Drawing.Point(4, 60)
        Me.Groupb258.Name = "Groupb258"
        Me.Groupb258.Size = New System.Drawing.Size(809, 456)
        Me.Groupb258.TabIndex = 139
        Me.Groupb258.TabStop = false
        Me.Groupb258.Text = "Ejecución (artículo 5.1)"
        '
        'Groupb259
        '
        Me.Groupb259.BackColor = System.Drawing.Color.White
        Me.Groupb259.BorderColor = System.Drawing.Color.Black
        Me.Groupb259.Controls.Add(Me.TPanel_P54_01)
        Me.Groupb259.Controls.Add(Me.Groupb264)
        Me.Groupb259.Controls.Add(Me.Groupb265)
        Me.Groupb259.Controls.Add(Me.TPanel_P54_02)
        Me.Groupb259.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Groupb259.Location = New System.Drawing.Point(4, 22)
        Me.Groupb259.Name = "Groupb259"
        Me.Groupb259.Size = New System.Drawing.Size(801, 430)
        Me.Groupb259.TabIndex = 184
        Me.Groupb259.TabStop = false
        Me.Groupb259.Text = "Ejecución de las redes de tuberías (artículo 5.1.1) (5.1.1.2 Uniones y juntas)"
        '
        'TPanel_P54_01
        '
        Me.TPanel_P54_01.Alto_fijo = 147
        Me.TPanel_P54_01.Ancho_fijo = 378
        Me.TPanel_P54_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226,Byte),Integer), CType(CType(236,Byte),Integer), CType(CType(242,Byte),Integer))
        Me.TPanel_P54_01.Controls.Add(Me.Groupb260)
        Me.TPanel_P54_01.DATO10 = Nothing
        Me.TPanel_P54_01.DATO11 = Nothing
        Me.TPanel_P54_01.DATO11a = Nothing
        Me.TPanel_P54_01.DATO12 = Nothing
        Me.TPanel_P54_01.DATO3 = Nothing
        Me.TPanel_P54_01.DATO8 = Nothing
        Me.TPanel_P54_01.DATO9 = Nothing
        Me.TPanel_P54_01.Font = New System.Drawing.Font("Tahoma", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.TPanel_P54_01.Location = New System.Drawing.Point(418, 28)
        Me.TPanel_P54_01.Name = "TPanel_P54_01"
        Me.TPanel_P54_01.Size = New System.Drawing.Size(378, 147)
        Me.TPanel_P54_01.TabIndex = 179
        Me.TPanel_P54_01.Visible = false
        '
        'Groupb260
        '
        Me.Groupb260.BackColor = System.Drawing.Color.FromArgb(CType(CType(226,Byte),Integer), CType(CType(236,Byte),Integer), CType(CType(242,Byte),Integer))
        Me.Groupb260.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92,Byte),Integer), CType(CType(120,Byte),Integer), CType(CType(143,Byte),Integer))
        Me.Groupb260.Controls.Add(Me.Label177)
        Me.Groupb260.Controls.Add(Me.Label182)
        Me.Groupb260.Controls.Add(Me.Label176)
        Me.Groupb260.Controls.Add(Me.Label178)
        Me.Groupb260.Controls.Add(Me.Control_advertencia_P54_01)
        Me.Groupb260.Controls.Add(Me.Ckb_P54_02)
        Me.Groupb260.Controls.Add(Me.Ckb_P54_01)
        Me.Groupb260.Controls.Add(Me.Label175)
        Me.Groupb260.Font = New System.Drawing.Font("Tahoma", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Groupb260.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb260.Name = "Groupb260"
        Me.Groupb260.Size = New System.Drawing.Size(380, 156)
        Me.Groupb260.TabIndex = 166
        Me.Groupb260.TabStop = false
        Me.Groupb260.Text = Nothing
        '
        'Label177
        '
        Me.Label177.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label177.Location = New System.Drawing.Point(42, 120)
        Me.Label177.Name = "Label177"
        Me.Label177.Size = New System.Drawing.Size(326, 30)
        Me.Label177.TabIndex = 77
        Me.Label177.Text = "Los manguitos mecánicos serán de compresión, de ajuste cónico o de pestañas."
        '
        'Label182
        '
        Me.Label182.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label182.Location = New System.Drawing.Point(34, 120)
        Me.Label182.Name = "Label182"
        Me.Label182.Size = New System.Drawing.Size(10, 16)
        Me.Label182.TabIndex = 80
        Me.Label182.Text = "-"
        '
        'Label176
        '
        Me.Label176.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label176.Location = New System.Drawing.Point(42, 56)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(326, 42)
        Me.Label176.TabIndex = 76
        Me.Label176.Text = "La soldadura, por capilaridad, blanda o fuerte, se realizará mediante manguitos pa"& _ 
    "ra soldar por capilaridad o por enchufe soldado."
        '
        'Label178
        '
        Me.Label178.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label178.Location = New System.Drawing.Point(34, 56)
        Me.Label178.Name = "Label178"
        Me.Label178.Size = New System.Drawing.Size(10, 16)
        Me.Label178.TabIndex = 79
        Me.Label178.Text = "-"
        '
        'Control_advertencia_P54_01
        '
        Me.Control_advertencia_P54_01.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P54_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226,Byte),Integer), CType(CType(236,Byte),Integer), CType(CType(242,Byte),Integer))
        Me.Control_advertencia_P54_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226,Byte),Integer), CType(CType(236,Byte),Integer), CType(CType(242,Byte),Integer))
        Me.Control_advertencia_P54_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P54_01.Location = New System.Drawing.Point(352, 12)
        Me.Control_advertencia_P54_01.mensaxe = "ADVERTENCIA: "&Global.Microsoft.VisualBasic.ChrW(34)&"Deben cumplirse las condiciones. (apartado 5.1.1.2.4 HS4)"&Global.Microsoft.VisualBasic.ChrW(34)&"."
        Me.Control_advertencia_P54_01.Name = "Control_advertencia_P54_01"
        Me.Control_advertencia_P54_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P54_01.TabIndex = 78
        '
        'Ckb_P54_02
        '
        Me.Ckb_P54_02.Location = New System.Drawing.Point(16, 102)
        Me.Ckb_P54_02.Name = "Ckb_P54_02"
        Me.Ckb_P54_02.Size = New System.Drawing.Size(330, 16)
        Me.Ckb_P54_02.TabIndex = 75
        Me.Ckb_P54_02.Tag = "1"
        Me.Ckb_P54_02.Text = "Manguitos mecánicos"
        '
        'Ckb_P54_01
        '
        Me.Ckb_P54_01.Location = New System.Drawing.Point(16, 38)
        Me.Ckb_P54_01.Name = "Ckb_P54_01"
        Me.Ckb_P54_01.Size = New System.Drawing.Size(352, 16)
        Me.Ckb_P54_01.TabIndex = 74
        Me.Ckb_P54_01.Tag = "1"
        Me.Ckb_P54_01.Text = "Soldadura"
        '
        'Label175
        '
        Me.Label175.Font = New System.Drawing.Font("Tahoma", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label175.Location = New System.Drawing.Point(8, 12)
        Me.Label175.Name = "Label175"
        Me.Label175.Size = New System.Drawing.Size(342, 16)
        Me.Label175.TabIndex = 73
        Me.Label175.Text = "¿Cómo se realizan las uniones?  "
        '
        'Groupb264
        '
        Me.Groupb264.BackColor = System.Drawing.Color.White
        Me.Groupb264.BorderColor = System.Drawing.Color.Black
        Me.Groupb264.Controls.Add(Me.Radio_P54_01_Si)
        Me.Groupb264.Controls.Add(Me.Radio_P54_01_No)
        Me.Groupb264.Controls.Add(Me.Label179)
        Me.Groupb264.Font = New System.Drawing.Font("Tahoma", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Groupb264.Location = New System.Drawing.Point(4, 20)
        Me.Groupb264.Name = "Groupb264"
        Me.Groupb264.Size = New System.Drawing.Size(380, 156)
        Me.Groupb264.TabIndex = 169
        Me.Groupb264.TabStop = false
        Me.Groupb264.Text = Nothing
        '
        'Radio_P54_01_Si
        '
        Me.Radio_P54_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left),System.Windows.Forms.AnchorStyles)
        Me.Radio_P54_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46,Byte),Integer), CType(CType(94,Byte),Integer), CType(CType(124,Byte),Integer))
        Me.Radio_P54_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P54_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P54_01_Si.Font = New System.Drawing.Font("Tahoma", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Radio_P54_01_Si.Location = New System.Drawing.Point(16, 116)
        Me.Radio_P54_01_Si.Name = "Radio_P54_01_Si"
        Me.Radio_P54_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P54_01_Si.sPanel = "TPanel_P54_01"
        Me.Radio_P54_01_Si.TabIndex = 0
        Me.Radio_P54_01_Si.Tag = "1"
        Me.Radio_P54_01_Si.Text = "Si"
        '
        'Radio_P54_01_No
        '
        Me.Radio_P54_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left),System.Windows.Forms.AnchorStyles)
        Me.Radio_P54_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46,Byte),Integer), CType(CType(94,Byte),Integer), CType(CType(124,Byte),Integer))
        Me.Radio_P54_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P54_01_No.Checked = true
        Me.Radio_P54_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P54_01_No.Font = New System.Drawing.Font("Tahoma", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Radio_P54_01_No.Location = New System.Drawing.Point(16, 132)
        Me.Radio_P54_01_No.Name = "Radio_P54_01_No"
        Me.Radio_P54_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P54_01_No.TabIndex = 1
        Me.Radio_P54_01_No.TabStop = true
        Me.Radio_P54_01_No.Tag = "2"
        Me.Radio_P54_01_No.Text = "No"
        '
        'Label179
        '
        Me.Label179.Font = New System.Drawing.Font("Tahoma", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label179.Location = New System.Drawing.Point(8, 12)
        Me.Label179.Name = "Label179"
        Me.Label179.Size = New System.Drawing.Size(342, 44)
        Me.Label179.TabIndex = 73
        Me.Label179.Text = "¿Existen tubos de cobre?"
        '
        'Groupb265
        '
        Me.Groupb265.BackColor = System.Drawing.Color.White
        Me.Groupb265.BorderColor = System.Drawing.Color.Black
        Me.Groupb265.Controls.Add(Me.Radio_P54_02_Si)
        Me.Groupb265.Controls.Add(Me.Radio_P54_02_No)
        Me.Groupb265.Controls.Add(Me.Label180)
        Me.Groupb265.Font = New System.Drawing.Font("Tahoma", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Groupb265.Location = New System.Drawing.Point(4, 172)
        Me.Groupb265.Name = "Groupb265"
        Me.Groupb265.Size = New System.Drawing.Size(380, 86)
        Me.Groupb265.TabIndex = 185
        Me.Groupb265.TabStop = false
        Me.Groupb265.Text = Nothing
        '
        'Radio_P54_02_Si
        '
        Me.Radio_P54_02_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left),System.Windows.Forms.AnchorStyles)
        Me.Radio_P54_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46,Byte),Integer), CType(CType(94,Byte),Integer), CType(CType(124,Byte),Integer))
        Me.Radio_P54_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P54_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P54_02_Si.Font = New System.Drawing.Font("Tahoma", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Radio_P54_02_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P54_02_Si.Name = "Radio_P54_02_Si"
        Me.Radio_P54_02_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P54_02_Si.sPanel = "TPanel_P54_02"
        Me.Radio_P54_02_Si.TabIndex = 0
        Me.Radio_P54_02_Si.Tag = "1"
        Me.Radio_P54_02_Si.Text = "Si"
        '
        'Radio_P54_02_No
        '
        Me.Radio_P54_02_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left),System.Windows.Forms.AnchorStyles)
        Me.Radio_P54_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46,Byte),Integer), CType(CType(94,Byte),Integer), CType(CType(124,Byte),Integer))
        Me.Radio_P54_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P54_02_No.Checked = true
        Me.Radio_P54_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P54_02_No.Font = New System.Drawing.Font("Tahoma", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Radio_P54_02_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P54_02_No.Name = "Radio_P54_02_No"
        Me.Radio_P54_02_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P54_02_No.TabIndex = 1
        Me.Radio_P54_02_No.TabStop = true
        Me.Radio_P54_02_No.Tag = "2"
        Me.Radio_P54_02_No.Text = "No"
        '
        'Label180
        '
        Me.Label180.Font = New System.Drawing.Font("Tahoma", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label180.Location = New System.Drawing.Point(8, 12)
        Me.Label180.Name = "Label180"
        Me.Label180.Size = New System.Drawing.Size(348, 30)
        Me.Label180.TabIndex = 73
        Me.Label180.Text = "¿Existen tubos de plástico?"
        '
        'TPanel_P54_02
        '
        Me.TPanel_P54_02.Alto_fijo = 77
        Me.TPanel_P54_02.Ancho_fijo = 378
        Me.TPanel_P54_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226,Byte),Integer), CType(CType(236,Byte),Integer), CType(CType(242,Byte),Integer))
        Me.TPanel_P54_02.Controls.Add(Me.Groupb266)
        Me.TPanel_P54_02.DATO10 = Nothing
        Me.TPanel_P54_02.DATO11 = Nothing
        Me.TPanel_P54_02.DATO11a = Nothing
        Me.TPanel_P54_02.DATO12 = Nothing
        Me.TPanel_P54_02.DATO3 = Nothing
        Me.TPanel_P54_02.DATO8 = Nothing
        Me.TPanel_P54_02.DATO9 = Nothing
        Me.TPanel_P54_02.Font = New System.Drawing.Font("Tahoma", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.TPanel_P54_02.Location = New System.Drawing.Point(418, 180)
        Me.TPanel_P54_02.Name = "TPanel_P54_02"
        Me.TPanel_P54_02.Size = New System.Drawing.Size(378, 77)
        Me.TPanel_P54_02.TabIndex = 186
        Me.TPanel_P54_02.Visible = false
        '
        'Groupb266
        '
        Me.Groupb266.BackColor = System.Drawing.Color.FromArgb(CType(CType(226,Byte),Integer), CType(CType(236,Byte),Integer), CType(CType(242,Byte),Integer))
        Me.Groupb266.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92,Byte),Integer), CType(CType(120,Byte),Integer), CType(CType(143,Byte),Integer))
        Me.Groupb266.Controls.Add(Me.Label181)
        Me.Groupb266.Controls.Add(Me.Radio_P54_02_Si_01_Si)
        Me.Groupb266.Controls.Add(Me.Radio_P54_02_Si_01_No)
        Me.Groupb266.Controls.Add(Me.Control_advertencia_P54_02)
        Me.Groupb266.Font = New System.Drawing.Font("Tahoma", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Groupb266.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb266.Name = "Groupb266"
        Me.Groupb266.Size = New System.Drawing.Size(380, 86)
        Me.Groupb266.TabIndex = 166
        Me.Groupb266.TabStop = false
        Me.Groupb266.Text = Nothing
        '
        'Label181
        '
        Me.Label181.Font = New System.Drawing.Font("Tahoma", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label181.Location = New System.Drawing.Point(8, 12)
        Me.Label181.Name = "Label181"
        Me.Label181.Size = New System.Drawing.Size(348, 30)
        Me.Label181.TabIndex = 73
        Me.Label181.Text = "¿En las uniones de tubos de plástico se observarán las indicaciones del fabricante"& _ 
    "?"
        '
        'Radio_P54_02_Si_01_Si
        '
        Me.Radio_P54_02_Si_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left),System.Windows.Forms.AnchorStyles)
        Me.Radio_P54_02_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46,Byte),Integer), CType(CType(94,Byte),Integer), CType(CType(124,Byte),Integer))
        Me.Radio_P54_02_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P54_02_Si_01_Si.Checked = true
        Me.Radio_P54_02_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P54_02_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Radio_P54_02_Si_01_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P54_02_Si_01_Si.Name = "Radio_P54_02_Si_01_Si"
        Me.Radio_P54_02_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P54_02_Si_01_Si.TabIndex = 0
        Me.Radio_P54_02_Si_01_Si.TabStop = true
        Me.Radio_P54_02_Si_01_Si.Tag = "1"
        Me.Radio_P54_02_Si_01_Si.Text = "Si"
        '
        'Radio_P54_02_Si_01_No
        '
        Me.Radio_P54_02_Si_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left),System.Windows.Forms.AnchorStyles)
        Me.Radio_P54_02_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46,Byte),Integer), CType(CType(94,Byte),Integer), CType(CType(124,Byte),Integer))
        Me.Radio_P54_02_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P54_02_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P54_02_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Radio_P54_02_Si_01_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P54_02_Si_01_No.Name = "Radio_P54_02_Si_01_No"
        Me.Radio_P54_02_Si_01_No.sAdvertencia = "Control_advertencia_P54_02"
        Me.Radio_P54_02_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P54_02_Si_01_No.TabIndex = 1
        Me.Radio_P54_02_Si_01_No.Tag = "2"
        Me.Radio_P54_02_Si_01_No.Text = "No"
        '
        'Control_advertencia_P54_02
        '
        Me.Control_advertencia_P54_02.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P54_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226,Byte),Integer), CType(CType(236,Byte),Integer), CType(CType(242,Byte),Integer))
        Me.Control_advertencia_P54_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226,Byte),Integer), CType(CType(236,Byte),Integer), CType(CType(242,Byte),Integer))
        Me.Control_advertencia_P54_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P54_02.Location = New System.Drawing.Point(351, 58)
        Me.Control_advertencia_P54_02.mensaxe = "ADVERTENCIA: "&Global.Microsoft.VisualBasic.ChrW(34)&"En las uniones de tubos de plástico se observarán las indicaciones del fabricante."& _ 
    " (apartado 5.1.1.2.5 HS4)"&Global.Microsoft.VisualBasic.ChrW(34)&"."
        Me.Control_advertencia_P54_02.Name = "Control_advertencia_P54_02"
        Me.Control_advertencia_P54_02.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P54_02.TabIndex = 74
        Me.Control_advertencia_P54_02.Visible = false
        '
        'Label184
        '
        Me.Label184.BackColor = System.Drawing.Color.White
        Me.Label184.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label184.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label184.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label184.ForeColor = System.Drawing.Color.Black
        Me.Label184.Location = New System.Drawing.Point(5, 8)
        Me.Label184.Name = "Label184"
        Me.Label184.Size = New System.Drawing.Size(807, 40)
        Me.Label184.TabIndex = 128
        Me.Label184.Text = "Construcción (artículo 5). Sección HS 4 Suministro de agua"
        Me.Label184.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel_DB_HS4_55
        '
        Me.Panel_DB_HS4_55.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS4_55.Controls.Add(Me.Groupb261)
        Me.Panel_DB_HS4_55.Controls.Add(Me.Label193)
        Me.Panel_DB_HS4_55.Font = New System.Drawing.Font("Tahoma", 10!)
        Me.Panel_DB_HS4_55.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS4_55.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS4_55.Name = "Panel_DB_HS4_55"
        Me.Panel_DB_HS4_55.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS4_55.TabIndex = 559
        '
        'Groupb261
        '
        Me.Groupb261.BackColor = System.Drawing.Color.White
        Me.Groupb261.BorderColor = System.Drawing.Color.Black
        Me.Groupb261.Controls.Add(Me.Groupb262)
        Me.Groupb261.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Groupb261.Location = New System.Drawing.Point(4, 60)
        Me.Groupb261.Name = "Groupb261"
        Me.Groupb261.Size = New System.Drawing.Size(809, 456)
        Me.Groupb261.TabIndex = 139
        Me.Groupb261.TabStop = false
        Me.Groupb261.Text = "Ejecución (artículo 5.1)"
        '
        'Groupb262
        '
        Me.Groupb262.BackColor = System.Drawing.Color.White
        Me.Groupb262.BorderColor = System.Drawing.Color.Black
        Me.Groupb262.Controls.Add(Me.Groupb268)
        Me.Groupb262.Controls.Add(Me.TPanel_P55_01)
        Me.Groupb262.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Groupb262.Location = New System.Drawing.Point(4, 22)
        Me.Groupb262.Name = "Groupb262"
        Me.Groupb262.Size = New System.Drawing.Size(801, 430)
        Me.Groupb262.TabIndex = 184
        Me.Groupb262.TabStop = false
        Me.Groupb262.Text = "Ejecución de las redes de tuberías (artículo 5.1.1) (5.1.1.3 Protecciones)"
        '
        'Groupb268
        '
        Me.Groupb268.BackColor = System.Drawing.Color.White
        Me.Groupb268.BorderColor = System.Drawing.Color.Black
        Me.Groupb268.Controls.Add(Me.Radio_P55_01_Si)
        Me.Groupb268.Controls.Add(Me.Radio_P55_01_No)
        Me.Groupb268.Controls.Add(Me.Label191)
        Me.Groupb268.Font = New System.Drawing.Font("Tahoma", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Groupb268.Location = New System.Drawing.Point(4, 20)
        Me.Groupb268.Name = "Groupb268"
        Me.Groupb268.Size = New System.Drawing.Size(380, 188)
        Me.Groupb268.TabIndex = 185
        Me.Groupb268.TabStop = false
        Me.Groupb268.Text = Nothing
        '
        'Radio_P55_01_Si
        '
        Me.Radio_P55_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left),System.Windows.Forms.AnchorStyles)
        Me.Radio_P55_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46,Byte),Integer), CType(CType(94,Byte),Integer), CType(CType(124,Byte),Integer))
        Me.Radio_P55_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P55_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P55_01_Si.Font = New System.Drawing.Font("Tahoma", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Radio_P55_01_Si.Location = New System.Drawing.Point(16, 148)
        Me.Radio_P55_01_Si.Name = "Radio_P55_01_Si"
        Me.Radio_P55_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P55_01_Si.sPanel = "TPanel_P55_01"
        Me.Radio_P55_01_Si.TabIndex = 0
        Me.Radio_P55_01_Si.Tag = "1"
        Me.Radio_P55_01_Si.Text = "Si"
        '
        'Radio_P55_01_No
        '
        Me.Radio_P55_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left),System.Windows.Forms.AnchorStyles)
        Me.Radio_P55_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46,Byte),Integer), CType(CType(94,Byte),Integer), CType(CType(124,Byte),Integer))
        Me.Radio_P55_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P55_01_No.Checked = true
        Me.Radio_P55_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P55_01_No.Font = New System.Drawing.Font("Tahoma", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Radio_P55_01_No.Location = New System.Drawing.Point(16, 164)
        Me.Radio_P55_01_No.Name = "Radio_P55_01_No"
        Me.Radio_P55_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P55_01_No.TabIndex = 1
        Me.Radio_P55_01_No.TabStop = true
        Me.Radio_P55_01_No.Tag = "2"
        Me.Radio_P55_01_No.Text = "No"
        '
        'Label191
        '
        Me.Label191.Font = New System.Drawing.Font("Tahoma", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label191.Location = New System.Drawing.Point(8, 12)
        Me.Label191.Name = "Label191"
        Me.Label191.Size = New System.Drawing.Size(348, 30)
        Me.Label191.TabIndex = 73
        Me.Label191.Text = "¿Existen tuberías metálicas? (apartado 5.1.1.3.1)  "
        '
        'TPanel_P55_01
        '
        Me.TPanel_P55_01.Alto_fijo = 179
        Me.TPanel_P55_01.Ancho_fijo = 378
        Me.TPanel_P55_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226,Byte),Integer), CType(CType(236,Byte),Integer), CType(CType(242,Byte),Integer))
        Me.TPanel_P55_01.Controls.Add(Me.Groupb269)
        Me.TPanel_P55_01.DATO10 = Nothing
        Me.TPanel_P55_01.DATO11 = Nothing
        Me.TPanel_P55_01.DATO11a = Nothing
        Me.TPanel_P55_01.DATO12 = Nothing
        Me.TPanel_P55_01.DATO3 = Nothing
        Me.TPanel_P55_01.DATO8 = Nothing
        Me.TPanel_P55_01.DATO9 = Nothing
        Me.TPanel_P55_01.Font = New System.Drawing.Font("Tahoma", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.TPanel_P55_01.Location = New System.Drawing.Point(418, 28)
        Me.TPanel_P55_01.Name = "TPanel_P55_01"
        Me.TPanel_P55_01.Size = New System.Drawing.Size(378, 179)
        Me.TPanel_P55_01.TabIndex = 186
        Me.TPanel_P55_01.Visible = false
        '
        'Groupb269
        '
        Me.Groupb269.BackColor = System.Drawing.Color.FromArgb(CType(CType(226,Byte),Integer), CType(CType(236,Byte),Integer), CType(CType(242,Byte),Integer))
        Me.Groupb269.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92,Byte),Integer), CType(CType(120,Byte),Integer), CType(CType(143,Byte),Integer))
        Me.Groupb269.Controls.Add(Me.Label192)
        Me.Groupb269.Controls.Add(Me.Radio_P55_01_Si_01_Si)
        Me.Groupb269.Controls.Add(Me.Radio_P55_01_Si_01_No)
        Me.Groupb269.Controls.Add(Me.Control_advertencia_P55_01)
        Me.Groupb269.Font = New System.Drawing.Font("Tahoma", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Groupb269.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb269.Name = "Groupb269"
        Me.Groupb269.Size = New System.Drawing.Size(380, 188)
        Me.Groupb269.TabIndex = 166
        Me.Groupb269.TabStop = false
        Me.Groupb269.Text = Nothing
        '
        'Label192
        '
        Me.Label192.Font = New System.Drawing.Font("Tahoma", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label192.Location = New System.Drawing.Point(8, 12)
        Me.Label192.Name = "Label192"
        Me.Label192.Size = New System.Drawing.Size(348, 132)
        Me.Label192.TabIndex = 73
        Me.Label192.Text = "¿Las tuberías metálicas se protegerán contra la agresión de todo tipo de mortero"& _ 
    "s, del contacto con el agua en su superficie exterior y de la agresión del terren"& _ 
    "o mediante la interposición de un elemento separador de material adecuado e insta"& _ 
    "lado de forma continua en todo el perímetro de los tubos y en toda su longitud, n"& _ 
    "o dejando juntas de unión de dicho elemento que interrumpan la protección e insta"& _ 
    "lándolo igualmente en todas las piezas especiales de la red, tales como codos, cu"& _ 
    "rvas?  "
        '
        'Radio_P55_01_Si_01_Si
        '
        Me.Radio_P55_01_Si_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left),System.Windows.Forms.AnchorStyles)
        Me.Radio_P55_01_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46,Byte),Integer), CType(CType(94,Byte),Integer), CType(CType(124,Byte),Integer))
        Me.Radio_P55_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P55_01_Si_01_Si.Checked = true
        Me.Radio_P55_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P55_01_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Radio_P55_01_Si_01_Si.Location = New System.Drawing.Point(16, 148)
        Me.Radio_P55_01_Si_01_Si.Name = "Radio_P55_01_Si_01_Si"
        Me.Radio_P55_01_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P55_01_Si_01_Si.TabIndex = 0
        Me.Radio_P55_01_Si_01_Si.TabStop = true
        Me.Radio_P55_01_Si_01_Si.Tag = "1"
        Me.Radio_P55_01_Si_01_Si.Text = "Si"
        '
        'Radio_P55_01_Si_01_No
        '
        Me.Radio_P55_01_Si_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left),System.Windows.Forms.AnchorStyles)
        Me.Radio_P55_01_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46,Byte),Integer), CType(CType(94,Byte),Integer), CType(CType(124,Byte),Integer))
        Me.Radio_P55_01_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P55_01_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P55_01_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Radio_P55_01_Si_01_No.Location = New System.Drawing.Point(16, 164)
        Me.Radio_P55_01_Si_01_No.Name = "Radio_P55_01_Si_01_No"
        Me.Radio_P55_01_Si_01_No.sAdvertencia = "Control_advertencia_P55_01"
        Me.Radio_P55_01_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P55_01_Si_01_No.TabIndex = 1
        Me.Radio_P55_01_Si_01_No.Tag = "2"
        Me.Radio_P55_01_Si_01_No.Text = "No"
        '
        'Control_advertencia_P55_01
        '
        Me.Control_advertencia_P55_01.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P55_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226,Byte),Integer), CType(CType(236,Byte),Integer), CType(CType(242,Byte),Integer))
        Me.Control_advertencia_P55_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226,Byte),Integer), CType(CType(236,Byte),Integer), CType(CType(242,Byte),Integer))
        Me.Control_advertencia_P55_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P55_01.Location = New System.Drawing.Point(351, 160)
        Me.Control_advertencia_P55_01.mensaxe = "ADVERTENCIA: "&Global.Microsoft.VisualBasic.ChrW(34)&"En las uniones de tubos de plástico se observarán las indicaciones del fabricante."& _ 
    " (apartado 5.1.1.3.1.1 HS4)"&Global.Microsoft.VisualBasic.ChrW(34)&"."
        Me.Control_advertencia_P55_01.Name = "Control_advertencia_P55_01"
        Me.Control_advertencia_P55_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P55_01.TabIndex = 74
        Me.Control_advertencia_P55_01.Visible = false
        '
        'Label193
        '
        Me.Label193.BackColor = System.Drawing.Color.White
        Me.Label193.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label193.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label193.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label193.ForeColor = System.Drawing.Color.Black
        Me.Label193.Location = New System.Drawing.Point(5, 8)
        Me.Label193.Name = "Label193"
        Me.Label193.Size = New System.Drawing.Size(807, 40)
        Me.Label193.TabIndex = 128
        Me.Label193.Text = "Construcción (artículo 5). Sección HS 4 Suministro de agua"
        Me.Label193.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel_DB_HS4_56
        '
        Me.Panel_DB_HS4_56.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS4_56.Controls.Add(Me.Groupb263)
        Me.Panel_DB_HS4_56.Controls.Add(Me.Label196)
        Me.Panel_DB_HS4_56.Font = New System.Drawing.Font("Tahoma", 10!)
        Me.Panel_DB_HS4_56.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS4_56.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS4_56.Name = "Panel_DB_HS4_56"
        Me.Panel_DB_HS4_56.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS4_56.TabIndex = 560
        '
        'Groupb263
        '
        Me.Groupb263.BackColor = System.Drawing.Color.White
        Me.Groupb263.BorderColor = System.Drawing.Color.Black
        Me.Groupb263.Controls.Add(Me.Groupb267)
        Me.Groupb263.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Groupb263.Location = New System.Drawing.Point(4, 60)
        Me.Groupb263.Name = "Groupb263"
        Me.Groupb263.Size = New System.Drawing.Size(809, 456)
        Me.Groupb263.TabIndex = 139
        Me.Groupb263.TabStop = false
        Me.Groupb263.Text = "Ejecución (artículo 5.1)"
        '
        'Groupb267
        '
        Me.Groupb267.BackColor = System.Drawing.Color.White
        Me.Groupb267.BorderColor = System.Drawing.Color.Black
        Me.Groupb267.Controls.Add(Me.TPanel_P56_04)
        Me.Groupb267.Controls.Add(Me.TPanel_P56_04_01)
        Me.Groupb267.Controls.Add(Me.TPanel_P56_03)
        Me.Groupb267.Controls.Add(Me.TPanel_P56_03_01)
        Me.Groupb267.Controls.Add(Me.TPanel_P56_02)
        Me.Groupb267.Controls.Add(Me.TPanel_P56_01)
        Me.Groupb267.Controls.Add(Me.TPanel_P56_02_01)
        Me.Groupb267.Controls.Add(Me.TPanel_P56_01_01)
        Me.Groupb267.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Groupb267.Location = New System.Drawing.Point(4, 22)
        Me.Groupb267.Name = "Groupb267"
        Me.Groupb267.Size = New System.Drawing.Size(801, 430)
        Me.Groupb267.TabIndex = 184
        Me.Groupb267.TabStop = false
        Me.Groupb267.Text = "Ejecución de las redes de tuberías (artículo 5.1.1) (5.1.1.3 Protecciones)"
        '
        'TPanel_P56_04
        '
        Me.TPanel_P56_04.Alto_fijo = 107
        Me.TPanel_P56_04.Ancho_fijo = 378
        Me.TPanel_P56_04.BackColor = System.Drawing.Color.FromArgb(CType(CType(226,Byte),Integer), CType(CType(236,Byte),Integer), CType(CType(242,Byte),Integer))
        Me.TPanel_P56_04.Controls.Add(Me.Groupb270)
        Me.TPanel_P56_04.DATO10 = Nothing
        Me.TPanel_P56_04.DATO11 = Nothing
        Me.TPanel_P56_04.DATO11a = Nothing
        Me.TPanel_P56_04.DATO12 = Nothing
        Me.TPanel_P56_04.DATO3 = Nothing
        Me.TPanel_P56_04.DATO8 = Nothing
        Me.TPanel_P56_04.DATO9 = Nothing
        Me.TPanel_P56_04.Font = New System.Drawing.Font("Tahoma", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.TPanel_P56_04.Location = New System.Drawing.Point(5, 304)
        Me.TPanel_P56_04.Name = "TPanel_P56_04"
        Me.TPanel_P56_04.Size = New System.Drawing.Size(378, 107)
        Me.TPanel_P56_04.TabIndex = 190
        '
        'Groupb270
        '
        Me.Groupb270.BackColor = System.Drawing.Color.FromArgb(CType(CType(226,Byte),Integer), CType(CType(236,Byte),Integer), CType(CType(242,Byte),Integer))
        Me.Groupb270.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92,Byte),Integer), CType(CType(120,Byte),Integer), CType(CType(143,Byte),Integer))
        Me.Groupb270.Controls.Add(Me.Label185)
        Me.Groupb270.Controls.Add(Me.Radio_P56_04_Si)
        Me.Groupb270.Controls.Add(Me.Radio_P56_04_No)
        Me.Groupb270.Font = New System.Drawing.Font("Tahoma", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Groupb270.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb270.Name = "Groupb270"
        Me.Groupb270.Size = New System.Drawing.Size(380, 116)
        Me.Groupb270.TabIndex = 166
        Me.Groupb270.TabStop = false
        Me.Groupb270.Text = Nothing
    End Sub

End Class
