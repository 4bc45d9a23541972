Partial Class Form_Codigo_Tecnico_DB_HS_S4
    Inherits formulario_resx.form_resx

    'IMPORTANTE, a ser posible conservar el código generado por el diseñador.
    'Modificando este código podemos hacer que el diseñador de windows
    'se vuelva incapaz de interpretar el formulario.

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart15()
        Me.TPanel_P28_01_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P28_01_01.Controls.Add(Me.Groupb108)
        Me.TPanel_P28_01_01.DATO10 = Nothing
        Me.TPanel_P28_01_01.DATO11 = Nothing
        Me.TPanel_P28_01_01.DATO11a = Nothing
        Me.TPanel_P28_01_01.DATO12 = Nothing
        Me.TPanel_P28_01_01.DATO3 = Nothing
        Me.TPanel_P28_01_01.DATO8 = Nothing
        Me.TPanel_P28_01_01.DATO9 = Nothing
        Me.TPanel_P28_01_01.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P28_01_01.Location = New System.Drawing.Point(418, 28)
        Me.TPanel_P28_01_01.Name = "TPanel_P28_01_01"
        Me.TPanel_P28_01_01.Size = New System.Drawing.Size(378, 107)
        Me.TPanel_P28_01_01.TabIndex = 180
        Me.TPanel_P28_01_01.Visible = False
        '
        'Groupb108
        '
        Me.Groupb108.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb108.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb108.Controls.Add(Me.Radio_P28_01_Si_01_Si)
        Me.Groupb108.Controls.Add(Me.Radio_P28_01_Si_01_No)
        Me.Groupb108.Controls.Add(Me.Control_advertencia_P28_01)
        Me.Groupb108.Controls.Add(Me.Label33)
        Me.Groupb108.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb108.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb108.Name = "Groupb108"
        Me.Groupb108.Size = New System.Drawing.Size(380, 116)
        Me.Groupb108.TabIndex = 166
        Me.Groupb108.TabStop = False
        Me.Groupb108.Text = Nothing
        '
        'Radio_P28_01_Si_01_Si
        '
        Me.Radio_P28_01_Si_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P28_01_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P28_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P28_01_Si_01_Si.Checked = True
        Me.Radio_P28_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P28_01_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P28_01_Si_01_Si.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P28_01_Si_01_Si.Name = "Radio_P28_01_Si_01_Si"
        Me.Radio_P28_01_Si_01_Si.Size = New System.Drawing.Size(302, 19)
        Me.Radio_P28_01_Si_01_Si.TabIndex = 0
        Me.Radio_P28_01_Si_01_Si.TabStop = True
        Me.Radio_P28_01_Si_01_Si.Tag = "1"
        Me.Radio_P28_01_Si_01_Si.Text = "Si"
        '
        'Radio_P28_01_Si_01_No
        '
        Me.Radio_P28_01_Si_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P28_01_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P28_01_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P28_01_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P28_01_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P28_01_Si_01_No.Location = New System.Drawing.Point(16, 92)
        Me.Radio_P28_01_Si_01_No.Name = "Radio_P28_01_Si_01_No"
        Me.Radio_P28_01_Si_01_No.sAdvertencia = "Control_advertencia_P28_01"
        Me.Radio_P28_01_Si_01_No.Size = New System.Drawing.Size(302, 19)
        Me.Radio_P28_01_Si_01_No.TabIndex = 1
        Me.Radio_P28_01_Si_01_No.Tag = "2"
        Me.Radio_P28_01_Si_01_No.Text = "No"
        '
        'Control_advertencia_P28_01
        '
        Me.Control_advertencia_P28_01.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P28_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P28_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P28_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P28_01.Location = New System.Drawing.Point(352, 88)
        Me.Control_advertencia_P28_01.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones (apartado 3.2.1.4 HS4)""."
        Me.Control_advertencia_P28_01.Name = "Control_advertencia_P28_01"
        Me.Control_advertencia_P28_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P28_01.TabIndex = 74
        Me.Control_advertencia_P28_01.Visible = False
        '
        'Label33
        '
        Me.Label33.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(8, 12)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(342, 60)
        Me.Label33.TabIndex = 73
        Me.Label33.Text = "¿Se instalarán válvulas limitadoras de presión en el ramal o derivación pertinent" & _
            "e para que no se supere la presión de servicio máxima establecida en 2.1.3 (500 " & _
            "kPa.)? (apartado 3.2.1.5.2.1 HS4)"
        '
        'TPanel_P28_01
        '
        Me.TPanel_P28_01.Alto_fijo = 107
        Me.TPanel_P28_01.Ancho_fijo = 378
        Me.TPanel_P28_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P28_01.Controls.Add(Me.Groupb109)
        Me.TPanel_P28_01.DATO10 = Nothing
        Me.TPanel_P28_01.DATO11 = Nothing
        Me.TPanel_P28_01.DATO11a = Nothing
        Me.TPanel_P28_01.DATO12 = Nothing
        Me.TPanel_P28_01.DATO3 = Nothing
        Me.TPanel_P28_01.DATO8 = Nothing
        Me.TPanel_P28_01.DATO9 = Nothing
        Me.TPanel_P28_01.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P28_01.Location = New System.Drawing.Point(5, 28)
        Me.TPanel_P28_01.Name = "TPanel_P28_01"
        Me.TPanel_P28_01.Size = New System.Drawing.Size(378, 107)
        Me.TPanel_P28_01.TabIndex = 179
        '
        'Groupb109
        '
        Me.Groupb109.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb109.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb109.Controls.Add(Me.Radio_P28_01_Si)
        Me.Groupb109.Controls.Add(Me.Radio_P28_01_No)
        Me.Groupb109.Controls.Add(Me.Label35)
        Me.Groupb109.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb109.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb109.Name = "Groupb109"
        Me.Groupb109.Size = New System.Drawing.Size(380, 116)
        Me.Groupb109.TabIndex = 166
        Me.Groupb109.TabStop = False
        Me.Groupb109.Text = Nothing
        '
        'Radio_P28_01_Si
        '
        Me.Radio_P28_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P28_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P28_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P28_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P28_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P28_01_Si.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P28_01_Si.Name = "Radio_P28_01_Si"
        Me.Radio_P28_01_Si.Size = New System.Drawing.Size(324, 19)
        Me.Radio_P28_01_Si.TabIndex = 0
        Me.Radio_P28_01_Si.Tag = "1"
        Me.Radio_P28_01_Si.Text = "Si"
        '
        'Radio_P28_01_No
        '
        Me.Radio_P28_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P28_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P28_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P28_01_No.Checked = True
        Me.Radio_P28_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P28_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P28_01_No.Location = New System.Drawing.Point(16, 92)
        Me.Radio_P28_01_No.Name = "Radio_P28_01_No"
        Me.Radio_P28_01_No.Size = New System.Drawing.Size(324, 19)
        Me.Radio_P28_01_No.TabIndex = 1
        Me.Radio_P28_01_No.TabStop = True
        Me.Radio_P28_01_No.Tag = "2"
        Me.Radio_P28_01_No.Text = "No"
        '
        'Label35
        '
        Me.Label35.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(8, 12)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(342, 60)
        Me.Label35.TabIndex = 73
        Me.Label35.Text = "¿Existirá algún sistema de reducción de la presión?  (apartado 3.2.1.5.2 HS4)"
        '
        'Label235
        '
        Me.Label235.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label235.Location = New System.Drawing.Point(8, 12)
        Me.Label235.Name = "Label235"
        Me.Label235.Size = New System.Drawing.Size(332, 44)
        Me.Label235.TabIndex = 73
        '
        'Label183
        '
        Me.Label183.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label183.Location = New System.Drawing.Point(8, 12)
        Me.Label183.Name = "Label183"
        Me.Label183.Size = New System.Drawing.Size(342, 30)
        Me.Label183.TabIndex = 73
        '
        'Panel_DB_HS4_27
        '
        Me.Panel_DB_HS4_27.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS4_27.Controls.Add(Me.Label45)
        Me.Panel_DB_HS4_27.Controls.Add(Me.Groupb112)
        Me.Panel_DB_HS4_27.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS4_27.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS4_27.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS4_27.Name = "Panel_DB_HS4_27"
        Me.Panel_DB_HS4_27.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS4_27.TabIndex = 532
        '
        'Label45
        '
        Me.Label45.BackColor = System.Drawing.Color.White
        Me.Label45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label45.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.Black
        Me.Label45.Location = New System.Drawing.Point(5, 8)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(807, 40)
        Me.Label45.TabIndex = 128
        Me.Label45.Text = "Diseño (artículo 3). Sección HS 4 Suministro de agua"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb112
        '
        Me.Groupb112.BackColor = System.Drawing.Color.White
        Me.Groupb112.BorderColor = System.Drawing.Color.Black
        Me.Groupb112.Controls.Add(Me.Groupb113)
        Me.Groupb112.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb112.Location = New System.Drawing.Point(4, 60)
        Me.Groupb112.Name = "Groupb112"
        Me.Groupb112.Size = New System.Drawing.Size(809, 456)
        Me.Groupb112.TabIndex = 139
        Me.Groupb112.TabStop = False
        Me.Groupb112.Text = "Elementos que componen la instalación (artículo 3.2)"
        '
        'Groupb113
        '
        Me.Groupb113.BackColor = System.Drawing.Color.White
        Me.Groupb113.BorderColor = System.Drawing.Color.Black
        Me.Groupb113.Controls.Add(Me.TPanel_P27_01)
        Me.Groupb113.Controls.Add(Me.TPanel_P27_01_01)
        Me.Groupb113.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb113.Location = New System.Drawing.Point(4, 22)
        Me.Groupb113.Name = "Groupb113"
        Me.Groupb113.Size = New System.Drawing.Size(801, 430)
        Me.Groupb113.TabIndex = 167
        Me.Groupb113.TabStop = False
        Me.Groupb113.Text = "Red de agua fría (artículo 3.2.1)  (3.2.1.5 Sistemas de control y regulación de la" & _
            " presión)"
        '
        'TPanel_P27_01
        '
        Me.TPanel_P27_01.Alto_fijo = 91
        Me.TPanel_P27_01.Ancho_fijo = 378
        Me.TPanel_P27_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P27_01.Controls.Add(Me.Groupb110)
        Me.TPanel_P27_01.DATO10 = Nothing
        Me.TPanel_P27_01.DATO11 = Nothing
        Me.TPanel_P27_01.DATO11a = Nothing
        Me.TPanel_P27_01.DATO12 = Nothing
        Me.TPanel_P27_01.DATO3 = Nothing
        Me.TPanel_P27_01.DATO8 = Nothing
        Me.TPanel_P27_01.DATO9 = Nothing
        Me.TPanel_P27_01.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P27_01.Location = New System.Drawing.Point(5, 28)
        Me.TPanel_P27_01.Name = "TPanel_P27_01"
        Me.TPanel_P27_01.Size = New System.Drawing.Size(378, 91)
        Me.TPanel_P27_01.TabIndex = 193
        '
        'Groupb110
        '
        Me.Groupb110.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb110.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb110.Controls.Add(Me.Control_interrogacion_P27_01)
        Me.Groupb110.Controls.Add(Me.Radio_P27_01_Si)
        Me.Groupb110.Controls.Add(Me.Radio_P27_01_No)
        Me.Groupb110.Controls.Add(Me.Label44)
        Me.Groupb110.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb110.ForeColor = System.Drawing.Color.Black
        Me.Groupb110.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb110.Name = "Groupb110"
        Me.Groupb110.Size = New System.Drawing.Size(380, 100)
        Me.Groupb110.TabIndex = 187
        Me.Groupb110.TabStop = False
        Me.Groupb110.Text = Nothing
        '
        'Control_interrogacion_P27_01
        '
        Me.Control_interrogacion_P27_01.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Control_interrogacion_P27_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion_P27_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion_P27_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_interrogacion_P27_01.Location = New System.Drawing.Point(349, 12)
        Me.Control_interrogacion_P27_01.mensaxe = "Grupo de sobreelevación: equipo que permite disponer de una presión mayor que la q" & _
            "ue proporciona la red de distribución."
        Me.Control_interrogacion_P27_01.Name = "Control_interrogacion_P27_01"
        Me.Control_interrogacion_P27_01.Size = New System.Drawing.Size(26, 26)
        Me.Control_interrogacion_P27_01.TabIndex = 179
        '
        'Radio_P27_01_Si
        '
        Me.Radio_P27_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P27_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P27_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P27_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P27_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P27_01_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P27_01_Si.Name = "Radio_P27_01_Si"
        Me.Radio_P27_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P27_01_Si.sPanel = "TPanel_P27_01_01"
        Me.Radio_P27_01_Si.TabIndex = 74
        Me.Radio_P27_01_Si.Tag = "1"
        Me.Radio_P27_01_Si.Text = "Si"
        '
        'Radio_P27_01_No
        '
        Me.Radio_P27_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P27_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P27_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P27_01_No.Checked = True
        Me.Radio_P27_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P27_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P27_01_No.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P27_01_No.Name = "Radio_P27_01_No"
        Me.Radio_P27_01_No.sAdvertencia = "Control_advertencia_P31_01"
        Me.Radio_P27_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P27_01_No.TabIndex = 75
        Me.Radio_P27_01_No.TabStop = True
        Me.Radio_P27_01_No.Tag = "2"
        Me.Radio_P27_01_No.Text = "No"
        '
        'Label44
        '
        Me.Label44.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(8, 12)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(342, 44)
        Me.Label44.TabIndex = 73
        Me.Label44.Text = "¿El grupo de presión se instalará en un local de uso exclusivo que podrá albergar" & _
            " también el sistema de tratamiento de agua? (apartado 3.2.1.5.1.3 HS4)"
        '
        'TPanel_P27_01_01
        '
        Me.TPanel_P27_01_01.Alto_fijo = 91
        Me.TPanel_P27_01_01.Ancho_fijo = 378
        Me.TPanel_P27_01_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P27_01_01.Controls.Add(Me.Groupb111)
        Me.TPanel_P27_01_01.DATO10 = Nothing
        Me.TPanel_P27_01_01.DATO11 = Nothing
        Me.TPanel_P27_01_01.DATO11a = Nothing
        Me.TPanel_P27_01_01.DATO12 = Nothing
        Me.TPanel_P27_01_01.DATO3 = Nothing
        Me.TPanel_P27_01_01.DATO8 = Nothing
        Me.TPanel_P27_01_01.DATO9 = Nothing
        Me.TPanel_P27_01_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P27_01_01.Location = New System.Drawing.Point(418, 28)
        Me.TPanel_P27_01_01.Name = "TPanel_P27_01_01"
        Me.TPanel_P27_01_01.Size = New System.Drawing.Size(378, 91)
        Me.TPanel_P27_01_01.TabIndex = 178
        Me.TPanel_P27_01_01.Visible = False
        '
        'Groupb111
        '
        Me.Groupb111.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb111.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb111.Controls.Add(Me.Control_interrogacion_P27_02)
        Me.Groupb111.Controls.Add(Me.Control_advertencia_P27_01)
        Me.Groupb111.Controls.Add(Me.Label42)
        Me.Groupb111.Controls.Add(Me.Radio_P27_01_Si_01_Si)
        Me.Groupb111.Controls.Add(Me.Radio_P27_01_Si_01_No)
        Me.Groupb111.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb111.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb111.Name = "Groupb111"
        Me.Groupb111.Size = New System.Drawing.Size(380, 100)
        Me.Groupb111.TabIndex = 166
        Me.Groupb111.TabStop = False
        Me.Groupb111.Text = Nothing
        '
        'Control_interrogacion_P27_02
        '
        Me.Control_interrogacion_P27_02.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Control_interrogacion_P27_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion_P27_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion_P27_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_interrogacion_P27_02.Location = New System.Drawing.Point(350, 12)
        Me.Control_interrogacion_P27_02.mensaxe = "Grupo de sobreelevación: equipo que permite disponer de una presión mayor que la q" & _
            "ue proporciona la red de distribución."
        Me.Control_interrogacion_P27_02.Name = "Control_interrogacion_P27_02"
        Me.Control_interrogacion_P27_02.Size = New System.Drawing.Size(26, 26)
        Me.Control_interrogacion_P27_02.TabIndex = 88
        '
        'Control_advertencia_P27_01
        '
        Me.Control_advertencia_P27_01.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P27_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P27_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P27_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P27_01.Location = New System.Drawing.Point(349, 70)
        Me.Control_advertencia_P27_01.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones (apartado 3.2.1.5.2.2 HS4)"""
        Me.Control_advertencia_P27_01.Name = "Control_advertencia_P27_01"
        Me.Control_advertencia_P27_01.Size = New System.Drawing.Size(25, 25)
        Me.Control_advertencia_P27_01.TabIndex = 87
        Me.Control_advertencia_P27_01.Visible = False
        '
        'Label42
        '
        Me.Label42.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(8, 12)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(342, 44)
        Me.Label42.TabIndex = 73
        Me.Label42.Text = "¿Las dimensiones de dicho local serán suficientes para realizar las operaciones d" & _
            "e mantenimiento? (apartado 3.2.1.5.1.3 HS4)"
        '
        'Radio_P27_01_Si_01_Si
        '
        Me.Radio_P27_01_Si_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P27_01_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P27_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P27_01_Si_01_Si.Checked = True
        Me.Radio_P27_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P27_01_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P27_01_Si_01_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P27_01_Si_01_Si.Name = "Radio_P27_01_Si_01_Si"
        Me.Radio_P27_01_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P27_01_Si_01_Si.TabIndex = 0
        Me.Radio_P27_01_Si_01_Si.TabStop = True
        Me.Radio_P27_01_Si_01_Si.Tag = "1"
        Me.Radio_P27_01_Si_01_Si.Text = "Si"
        '
        'Radio_P27_01_Si_01_No
        '
        Me.Radio_P27_01_Si_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P27_01_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P27_01_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P27_01_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P27_01_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P27_01_Si_01_No.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P27_01_Si_01_No.Name = "Radio_P27_01_Si_01_No"
        Me.Radio_P27_01_Si_01_No.sAdvertencia = "Control_advertencia_P27_01"
        Me.Radio_P27_01_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P27_01_Si_01_No.TabIndex = 1
        Me.Radio_P27_01_Si_01_No.Tag = "2"
        Me.Radio_P27_01_Si_01_No.Text = "No"
        '
        'Panel_DB_HS4_29
        '
        Me.Panel_DB_HS4_29.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS4_29.Controls.Add(Me.Label46)
        Me.Panel_DB_HS4_29.Controls.Add(Me.Groupb114)
        Me.Panel_DB_HS4_29.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS4_29.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS4_29.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS4_29.Name = "Panel_DB_HS4_29"
        Me.Panel_DB_HS4_29.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS4_29.TabIndex = 533
        '
        'Label46
        '
        Me.Label46.BackColor = System.Drawing.Color.White
        Me.Label46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label46.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.Black
        Me.Label46.Location = New System.Drawing.Point(5, 8)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(807, 40)
        Me.Label46.TabIndex = 128
        Me.Label46.Text = "Diseño (artículo 3). Sección HS 4 Suministro de agua"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb114
        '
        Me.Groupb114.BackColor = System.Drawing.Color.White
        Me.Groupb114.BorderColor = System.Drawing.Color.Black
        Me.Groupb114.Controls.Add(Me.Groupb115)
        Me.Groupb114.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb114.Location = New System.Drawing.Point(4, 60)
        Me.Groupb114.Name = "Groupb114"
        Me.Groupb114.Size = New System.Drawing.Size(809, 456)
        Me.Groupb114.TabIndex = 139
        Me.Groupb114.TabStop = False
        Me.Groupb114.Text = "Elementos que componen la instalación (artículo 3.2)"
        '
        'Groupb115
        '
        Me.Groupb115.BackColor = System.Drawing.Color.White
        Me.Groupb115.BorderColor = System.Drawing.Color.Black
        Me.Groupb115.Controls.Add(Me.TPanel_P29_01_03)
        Me.Groupb115.Controls.Add(Me.TPanel_P29_01_02)
        Me.Groupb115.Controls.Add(Me.TPanel_P29_01_01)
        Me.Groupb115.Controls.Add(Me.TPanel_P29_01)
        Me.Groupb115.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb115.Location = New System.Drawing.Point(4, 22)
        Me.Groupb115.Name = "Groupb115"
        Me.Groupb115.Size = New System.Drawing.Size(801, 430)
        Me.Groupb115.TabIndex = 167
        Me.Groupb115.TabStop = False
        Me.Groupb115.Text = "Red de agua fría (artículo 3.2.1)  (3.2.1.6 Sistemas de tratamiento de agua)"
        '
        'TPanel_P29_01_03
        '
        Me.TPanel_P29_01_03.Alto_fijo = 107
        Me.TPanel_P29_01_03.Ancho_fijo = 378
        Me.TPanel_P29_01_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P29_01_03.Controls.Add(Me.Groupb117)
        Me.TPanel_P29_01_03.DATO10 = Nothing
        Me.TPanel_P29_01_03.DATO11 = Nothing
        Me.TPanel_P29_01_03.DATO11a = Nothing
        Me.TPanel_P29_01_03.DATO12 = Nothing
        Me.TPanel_P29_01_03.DATO3 = Nothing
        Me.TPanel_P29_01_03.DATO8 = Nothing
        Me.TPanel_P29_01_03.DATO9 = Nothing
        Me.TPanel_P29_01_03.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P29_01_03.Location = New System.Drawing.Point(418, 266)
        Me.TPanel_P29_01_03.Name = "TPanel_P29_01_03"
        Me.TPanel_P29_01_03.Size = New System.Drawing.Size(378, 107)
        Me.TPanel_P29_01_03.TabIndex = 182
        Me.TPanel_P29_01_03.Visible = False
        '
        'Groupb117
        '
        Me.Groupb117.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb117.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb117.Controls.Add(Me.Radio_P29_01_Si_03_Si)
        Me.Groupb117.Controls.Add(Me.Radio_P29_01_Si_03_No)
        Me.Groupb117.Controls.Add(Me.Control_advertencia_P29_03)
        Me.Groupb117.Controls.Add(Me.Label48)
        Me.Groupb117.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb117.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb117.Name = "Groupb117"
        Me.Groupb117.Size = New System.Drawing.Size(380, 116)
        Me.Groupb117.TabIndex = 166
        Me.Groupb117.TabStop = False
        Me.Groupb117.Text = Nothing
        '
        'Radio_P29_01_Si_03_Si
        '
        Me.Radio_P29_01_Si_03_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P29_01_Si_03_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P29_01_Si_03_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P29_01_Si_03_Si.Checked = True
        Me.Radio_P29_01_Si_03_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P29_01_Si_03_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P29_01_Si_03_Si.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P29_01_Si_03_Si.Name = "Radio_P29_01_Si_03_Si"
        Me.Radio_P29_01_Si_03_Si.Size = New System.Drawing.Size(302, 19)
        Me.Radio_P29_01_Si_03_Si.TabIndex = 0
        Me.Radio_P29_01_Si_03_Si.TabStop = True
        Me.Radio_P29_01_Si_03_Si.Tag = "1"
        Me.Radio_P29_01_Si_03_Si.Text = "Si"
        '
        'Radio_P29_01_Si_03_No
        '
        Me.Radio_P29_01_Si_03_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P29_01_Si_03_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P29_01_Si_03_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P29_01_Si_03_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P29_01_Si_03_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P29_01_Si_03_No.Location = New System.Drawing.Point(16, 92)
        Me.Radio_P29_01_Si_03_No.Name = "Radio_P29_01_Si_03_No"
        Me.Radio_P29_01_Si_03_No.sAdvertencia = "Control_advertencia_P29_03"
        Me.Radio_P29_01_Si_03_No.Size = New System.Drawing.Size(302, 19)
        Me.Radio_P29_01_Si_03_No.TabIndex = 1
        Me.Radio_P29_01_Si_03_No.Tag = "2"
        Me.Radio_P29_01_Si_03_No.Text = "No"
        '
        'Control_advertencia_P29_03
        '
        Me.Control_advertencia_P29_03.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P29_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P29_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P29_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P29_03.Location = New System.Drawing.Point(352, 88)
        Me.Control_advertencia_P29_03.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones (apartado 3.2.1.6.3.1 HS4)""."
        Me.Control_advertencia_P29_03.Name = "Control_advertencia_P29_03"
        Me.Control_advertencia_P29_03.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P29_03.TabIndex = 74
        Me.Control_advertencia_P29_03.Visible = False
        '
        'Label48
        '
        Me.Label48.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(8, 12)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(342, 60)
        Me.Label48.TabIndex = 73
        Me.Label48.Text = "¿Se realizarán las derivaciones adecuadas en la red de forma que la parada moment" & _
            "ánea del sistema no suponga discontinuidad en el suministro de agua al edificio?" & _
            "  (apartado 3.2.1.6.3.1 HS4)"
        '
        'TPanel_P29_01_02
        '
        Me.TPanel_P29_01_02.Alto_fijo = 121
        Me.TPanel_P29_01_02.Ancho_fijo = 378
        Me.TPanel_P29_01_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P29_01_02.Controls.Add(Me.Groupb116)
        Me.TPanel_P29_01_02.DATO10 = Nothing
        Me.TPanel_P29_01_02.DATO11 = Nothing
        Me.TPanel_P29_01_02.DATO11a = Nothing
        Me.TPanel_P29_01_02.DATO12 = Nothing
        Me.TPanel_P29_01_02.DATO3 = Nothing
        Me.TPanel_P29_01_02.DATO8 = Nothing
        Me.TPanel_P29_01_02.DATO9 = Nothing
        Me.TPanel_P29_01_02.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P29_01_02.Location = New System.Drawing.Point(418, 140)
        Me.TPanel_P29_01_02.Name = "TPanel_P29_01_02"
        Me.TPanel_P29_01_02.Size = New System.Drawing.Size(378, 121)
        Me.TPanel_P29_01_02.TabIndex = 181
        Me.TPanel_P29_01_02.Visible = False
        '
        'Groupb116
        '
        Me.Groupb116.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb116.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb116.Controls.Add(Me.Radio_P29_01_Si_02_Si)
        Me.Groupb116.Controls.Add(Me.Radio_P29_01_Si_02_No)
        Me.Groupb116.Controls.Add(Me.Control_advertencia_P29_02)
        Me.Groupb116.Controls.Add(Me.Label47)
        Me.Groupb116.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb116.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb116.Name = "Groupb116"
        Me.Groupb116.Size = New System.Drawing.Size(380, 130)
        Me.Groupb116.TabIndex = 166
        Me.Groupb116.TabStop = False
        Me.Groupb116.Text = Nothing
        '
        'Radio_P29_01_Si_02_Si
        '
        Me.Radio_P29_01_Si_02_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P29_01_Si_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P29_01_Si_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P29_01_Si_02_Si.Checked = True
        Me.Radio_P29_01_Si_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P29_01_Si_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P29_01_Si_02_Si.Location = New System.Drawing.Point(16, 90)
        Me.Radio_P29_01_Si_02_Si.Name = "Radio_P29_01_Si_02_Si"
        Me.Radio_P29_01_Si_02_Si.Size = New System.Drawing.Size(302, 19)
        Me.Radio_P29_01_Si_02_Si.TabIndex = 0
        Me.Radio_P29_01_Si_02_Si.TabStop = True
        Me.Radio_P29_01_Si_02_Si.Tag = "1"
        Me.Radio_P29_01_Si_02_Si.Text = "Si"
        '
        'Radio_P29_01_Si_02_No
        '
        Me.Radio_P29_01_Si_02_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P29_01_Si_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P29_01_Si_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P29_01_Si_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P29_01_Si_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P29_01_Si_02_No.Location = New System.Drawing.Point(16, 106)
        Me.Radio_P29_01_Si_02_No.Name = "Radio_P29_01_Si_02_No"
        Me.Radio_P29_01_Si_02_No.sAdvertencia = "Control_advertencia_P29_02"
        Me.Radio_P29_01_Si_02_No.Size = New System.Drawing.Size(302, 19)
        Me.Radio_P29_01_Si_02_No.TabIndex = 1
        Me.Radio_P29_01_Si_02_No.Tag = "2"
        Me.Radio_P29_01_Si_02_No.Text = "No"
        '
        'Control_advertencia_P29_02
        '
        Me.Control_advertencia_P29_02.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P29_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P29_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P29_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P29_02.Location = New System.Drawing.Point(352, 102)
        Me.Control_advertencia_P29_02.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones (apartado 3.2.1.6.2 HS4)""."
        Me.Control_advertencia_P29_02.Name = "Control_advertencia_P29_02"
        Me.Control_advertencia_P29_02.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P29_02.TabIndex = 74
        Me.Control_advertencia_P29_02.Visible = False
        '
        'Label47
        '
        Me.Label47.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(8, 12)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(342, 74)
        Me.Label47.TabIndex = 73
        Me.Label47.Text = "¿Los materiales utilizados en la fabricación de los equipos de tratamiento de ag" & _
            "ua tendrán las características adecuadas en cuanto a resistencia mecánica, quími" & _
            "ca y microbiológica para cumplir con los requerimientos inherentes tanto al agua" & _
            " como al proceso de tratamiento?  (apartado 3.2.1.6.2 HS4)"
        '
        'TPanel_P29_01_01
        '
        Me.TPanel_P29_01_01.Alto_fijo = 107
        Me.TPanel_P29_01_01.Ancho_fijo = 378
        Me.TPanel_P29_01_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P29_01_01.Controls.Add(Me.Groupb118)
        Me.TPanel_P29_01_01.DATO10 = Nothing
        Me.TPanel_P29_01_01.DATO11 = Nothing
        Me.TPanel_P29_01_01.DATO11a = Nothing
        Me.TPanel_P29_01_01.DATO12 = Nothing
        Me.TPanel_P29_01_01.DATO3 = Nothing
        Me.TPanel_P29_01_01.DATO8 = Nothing
        Me.TPanel_P29_01_01.DATO9 = Nothing
        Me.TPanel_P29_01_01.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P29_01_01.Location = New System.Drawing.Point(418, 28)
        Me.TPanel_P29_01_01.Name = "TPanel_P29_01_01"
        Me.TPanel_P29_01_01.Size = New System.Drawing.Size(378, 107)
        Me.TPanel_P29_01_01.TabIndex = 180
        Me.TPanel_P29_01_01.Visible = False
        '
        'Groupb118
        '
        Me.Groupb118.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb118.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb118.Controls.Add(Me.Lbl_axuda_P29_01)
        Me.Groupb118.Controls.Add(Me.Radio_P29_01_Si_01_Si)
        Me.Groupb118.Controls.Add(Me.Radio_P29_01_Si_01_No)
        Me.Groupb118.Controls.Add(Me.Control_advertencia_P29_01)
        Me.Groupb118.Controls.Add(Me.Label49)
        Me.Groupb118.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb118.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb118.Name = "Groupb118"
        Me.Groupb118.Size = New System.Drawing.Size(380, 116)
        Me.Groupb118.TabIndex = 166
        Me.Groupb118.TabStop = False
        Me.Groupb118.Text = Nothing
        '
        'Lbl_axuda_P29_01
        '
        Me.Lbl_axuda_P29_01.BackColor = System.Drawing.Color.Transparent
        Me.Lbl_axuda_P29_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lbl_axuda_P29_01.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_axuda_P29_01.ForeColor = System.Drawing.Color.White
    End Sub


End Class
