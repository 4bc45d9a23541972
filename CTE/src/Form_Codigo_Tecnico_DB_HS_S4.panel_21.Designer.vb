Partial Class Form_Codigo_Tecnico_DB_HS_S4
    Inherits formulario_resx.form_resx

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart11()
        Me.Lbl_P20_titulo.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P20_titulo.ForeColor = System.Drawing.Color.Black
        Me.Lbl_P20_titulo.Location = New System.Drawing.Point(5, 8)
        Me.Lbl_P20_titulo.Name = "Lbl_P20_titulo"
        Me.Lbl_P20_titulo.Size = New System.Drawing.Size(807, 40)
        Me.Lbl_P20_titulo.TabIndex = 128
        Me.Lbl_P20_titulo.Text = "Diseño (artículo 3). Sección HS 4 Suministro de agua"
        Me.Lbl_P20_titulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb71
        '
        Me.Groupb71.BackColor = System.Drawing.Color.White
        Me.Groupb71.BorderColor = System.Drawing.Color.Black
        Me.Groupb71.Controls.Add(Me.Groupb72)
        Me.Groupb71.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb71.Location = New System.Drawing.Point(4, 60)
        Me.Groupb71.Name = "Groupb71"
        Me.Groupb71.Size = New System.Drawing.Size(809, 456)
        Me.Groupb71.TabIndex = 139
        Me.Groupb71.TabStop = False
        Me.Groupb71.Text = "Elementos que componen la instalación (artículo 3.2)"
        '
        'Groupb72
        '
        Me.Groupb72.BackColor = System.Drawing.Color.White
        Me.Groupb72.BorderColor = System.Drawing.Color.Black
        Me.Groupb72.Controls.Add(Me.TPanel_P20_01_01)
        Me.Groupb72.Controls.Add(Me.TPanel_P20_02)
        Me.Groupb72.Controls.Add(Me.TPanel_P20_01)
        Me.Groupb72.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb72.Location = New System.Drawing.Point(4, 22)
        Me.Groupb72.Name = "Groupb72"
        Me.Groupb72.Size = New System.Drawing.Size(801, 430)
        Me.Groupb72.TabIndex = 167
        Me.Groupb72.TabStop = False
        Me.Groupb72.Text = "Red de agua fría (artículo 3.2.1)  (3.2.1.2 Instalación general)"
        '
        'TPanel_P20_01_01
        '
        Me.TPanel_P20_01_01.Alto_fijo = 91
        Me.TPanel_P20_01_01.Ancho_fijo = 378
        Me.TPanel_P20_01_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P20_01_01.Controls.Add(Me.Groupb75)
        Me.TPanel_P20_01_01.DATO10 = Nothing
        Me.TPanel_P20_01_01.DATO11 = Nothing
        Me.TPanel_P20_01_01.DATO11a = Nothing
        Me.TPanel_P20_01_01.DATO12 = Nothing
        Me.TPanel_P20_01_01.DATO3 = Nothing
        Me.TPanel_P20_01_01.DATO8 = Nothing
        Me.TPanel_P20_01_01.DATO9 = Nothing
        Me.TPanel_P20_01_01.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P20_01_01.Location = New System.Drawing.Point(418, 96)
        Me.TPanel_P20_01_01.Name = "TPanel_P20_01_01"
        Me.TPanel_P20_01_01.Size = New System.Drawing.Size(378, 91)
        Me.TPanel_P20_01_01.TabIndex = 181
        Me.TPanel_P20_01_01.Visible = False
        '
        'Groupb75
        '
        Me.Groupb75.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb75.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb75.Controls.Add(Me.Control_advertencia_P20_02)
        Me.Groupb75.Controls.Add(Me.Radio_P20_02_Si_01_Si)
        Me.Groupb75.Controls.Add(Me.Radio_P20_02_Si_01_No)
        Me.Groupb75.Controls.Add(Me.Lbl_P20_03)
        Me.Groupb75.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb75.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb75.Name = "Groupb75"
        Me.Groupb75.Size = New System.Drawing.Size(380, 100)
        Me.Groupb75.TabIndex = 166
        Me.Groupb75.TabStop = False
        Me.Groupb75.Text = Nothing
        '
        'Control_advertencia_P20_02
        '
        Me.Control_advertencia_P20_02.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P20_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P20_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P20_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P20_02.Location = New System.Drawing.Point(352, 72)
        Me.Control_advertencia_P20_02.mensaxe = "ADVERTENCIA: ""Deben disponerse los registros (apartado 3.2.1.2.4 HS4)""."
        Me.Control_advertencia_P20_02.Name = "Control_advertencia_P20_02"
        Me.Control_advertencia_P20_02.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P20_02.TabIndex = 183
        Me.Control_advertencia_P20_02.Visible = False
        '
        'Radio_P20_02_Si_01_Si
        '
        Me.Radio_P20_02_Si_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P20_02_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P20_02_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P20_02_Si_01_Si.Checked = True
        Me.Radio_P20_02_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P20_02_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P20_02_Si_01_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P20_02_Si_01_Si.Name = "Radio_P20_02_Si_01_Si"
        Me.Radio_P20_02_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P20_02_Si_01_Si.TabIndex = 0
        Me.Radio_P20_02_Si_01_Si.TabStop = True
        Me.Radio_P20_02_Si_01_Si.Tag = "1"
        Me.Radio_P20_02_Si_01_Si.Text = "Si"
        '
        'Radio_P20_02_Si_01_No
        '
        Me.Radio_P20_02_Si_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P20_02_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P20_02_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P20_02_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P20_02_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P20_02_Si_01_No.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P20_02_Si_01_No.Name = "Radio_P20_02_Si_01_No"
        Me.Radio_P20_02_Si_01_No.sAdvertencia = "Control_advertencia_P20_02"
        Me.Radio_P20_02_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P20_02_Si_01_No.TabIndex = 1
        Me.Radio_P20_02_Si_01_No.Tag = "2"
        Me.Radio_P20_02_Si_01_No.Text = "No"
        '
        'Lbl_P20_03
        '
        Me.Lbl_P20_03.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P20_03.Location = New System.Drawing.Point(8, 12)
        Me.Lbl_P20_03.Name = "Lbl_P20_03"
        Me.Lbl_P20_03.Size = New System.Drawing.Size(342, 44)
        Me.Lbl_P20_03.TabIndex = 73
        Me.Lbl_P20_03.Text = "¿Se dispondrán registros para la inspección y control de fugas del tubo de alimen" & _
    "tación, al menos en sus extremos y en los cambios de dirección? (apartado 3.2.1." & _
    "2.4 HS4)"
        '
        'TPanel_P20_02
        '
        Me.TPanel_P20_02.Alto_fijo = 91
        Me.TPanel_P20_02.Ancho_fijo = 378
        Me.TPanel_P20_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P20_02.Controls.Add(Me.Groupb73)
        Me.TPanel_P20_02.DATO10 = Nothing
        Me.TPanel_P20_02.DATO11 = Nothing
        Me.TPanel_P20_02.DATO11a = Nothing
        Me.TPanel_P20_02.DATO12 = Nothing
        Me.TPanel_P20_02.DATO3 = Nothing
        Me.TPanel_P20_02.DATO8 = Nothing
        Me.TPanel_P20_02.DATO9 = Nothing
        Me.TPanel_P20_02.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P20_02.Location = New System.Drawing.Point(5, 96)
        Me.TPanel_P20_02.Name = "TPanel_P20_02"
        Me.TPanel_P20_02.Size = New System.Drawing.Size(378, 91)
        Me.TPanel_P20_02.TabIndex = 180
        '
        'Groupb73
        '
        Me.Groupb73.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb73.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb73.Controls.Add(Me.Control_interrogacion_P20_02)
        Me.Groupb73.Controls.Add(Me.Radio_P20_02_Si)
        Me.Groupb73.Controls.Add(Me.Radio_P20_02_No)
        Me.Groupb73.Controls.Add(Me.Lbl_P20_02)
        Me.Groupb73.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb73.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb73.Name = "Groupb73"
        Me.Groupb73.Size = New System.Drawing.Size(380, 100)
        Me.Groupb73.TabIndex = 166
        Me.Groupb73.TabStop = False
        Me.Groupb73.Text = Nothing
        '
        'Control_interrogacion_P20_02
        '
        Me.Control_interrogacion_P20_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion_P20_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion_P20_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_interrogacion_P20_02.Location = New System.Drawing.Point(350, 12)
        Me.Control_interrogacion_P20_02.mensaxe = "Tubo de alimentación: Tubería que enlaza la llave de corte general y los sistemas" & _
    " de control y regulación de la presión o el distribuidor principal."
        Me.Control_interrogacion_P20_02.Name = "Control_interrogacion_P20_02"
        Me.Control_interrogacion_P20_02.Size = New System.Drawing.Size(26, 26)
        Me.Control_interrogacion_P20_02.TabIndex = 185
        '
        'Radio_P20_02_Si
        '
        Me.Radio_P20_02_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P20_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P20_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P20_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P20_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P20_02_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P20_02_Si.Name = "Radio_P20_02_Si"
        Me.Radio_P20_02_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P20_02_Si.sPanel = "TPanel_P20_01_01"
        Me.Radio_P20_02_Si.TabIndex = 0
        Me.Radio_P20_02_Si.Tag = "1"
        Me.Radio_P20_02_Si.Text = "Si"
        '
        'Radio_P20_02_No
        '
        Me.Radio_P20_02_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P20_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P20_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P20_02_No.Checked = True
        Me.Radio_P20_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P20_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P20_02_No.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P20_02_No.Name = "Radio_P20_02_No"
        Me.Radio_P20_02_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P20_02_No.TabIndex = 1
        Me.Radio_P20_02_No.TabStop = True
        Me.Radio_P20_02_No.Tag = "2"
        Me.Radio_P20_02_No.Text = "No"
        '
        'Lbl_P20_02
        '
        Me.Lbl_P20_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P20_02.Location = New System.Drawing.Point(8, 12)
        Me.Lbl_P20_02.Name = "Lbl_P20_02"
        Me.Lbl_P20_02.Size = New System.Drawing.Size(342, 44)
        Me.Lbl_P20_02.TabIndex = 73
        Me.Lbl_P20_02.Text = "¿El tubo de alimentación irá empotrado?"
        '
        'TPanel_P20_01
        '
        Me.TPanel_P20_01.Alto_fijo = 63
        Me.TPanel_P20_01.Ancho_fijo = 791
        Me.TPanel_P20_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P20_01.Controls.Add(Me.Groupb74)
        Me.TPanel_P20_01.DATO10 = Nothing
        Me.TPanel_P20_01.DATO11 = Nothing
        Me.TPanel_P20_01.DATO11a = Nothing
        Me.TPanel_P20_01.DATO12 = Nothing
        Me.TPanel_P20_01.DATO3 = Nothing
        Me.TPanel_P20_01.DATO8 = Nothing
        Me.TPanel_P20_01.DATO9 = Nothing
        Me.TPanel_P20_01.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P20_01.Location = New System.Drawing.Point(5, 28)
        Me.TPanel_P20_01.Name = "TPanel_P20_01"
        Me.TPanel_P20_01.Size = New System.Drawing.Size(791, 63)
        Me.TPanel_P20_01.TabIndex = 179
        '
        'Groupb74
        '
        Me.Groupb74.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb74.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb74.Controls.Add(Me.Control_interrogacion_P20_01)
        Me.Groupb74.Controls.Add(Me.Control_advertencia_P20_01)
        Me.Groupb74.Controls.Add(Me.Radio_P20_01_Si)
        Me.Groupb74.Controls.Add(Me.Radio_P20_01_No)
        Me.Groupb74.Controls.Add(Me.Lbl_P20_01)
        Me.Groupb74.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb74.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb74.Name = "Groupb74"
        Me.Groupb74.Size = New System.Drawing.Size(793, 72)
        Me.Groupb74.TabIndex = 166
        Me.Groupb74.TabStop = False
        Me.Groupb74.Text = Nothing
        '
        'Control_interrogacion_P20_01
        '
        Me.Control_interrogacion_P20_01.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Control_interrogacion_P20_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion_P20_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion_P20_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_interrogacion_P20_01.Location = New System.Drawing.Point(763, 12)
        Me.Control_interrogacion_P20_01.mensaxe = "Tubo de alimentación: Tubería que enlaza la llave de corte general y los sistemas" & _
    " de control y regulación de la presión o el distribuidor principal."
        Me.Control_interrogacion_P20_01.Name = "Control_interrogacion_P20_01"
        Me.Control_interrogacion_P20_01.Size = New System.Drawing.Size(26, 26)
        Me.Control_interrogacion_P20_01.TabIndex = 184
        '
        'Control_advertencia_P20_01
        '
        Me.Control_advertencia_P20_01.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P20_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P20_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P20_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P20_01.Location = New System.Drawing.Point(765, 44)
        Me.Control_advertencia_P20_01.mensaxe = "ADVERTENCIA: ""Debe alojarse en su interior (apartado 3.2.1.2.4 HS4)""."
        Me.Control_advertencia_P20_01.Name = "Control_advertencia_P20_01"
        Me.Control_advertencia_P20_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P20_01.TabIndex = 183
        Me.Control_advertencia_P20_01.Visible = False
        '
        'Radio_P20_01_Si
        '
        Me.Radio_P20_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P20_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P20_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P20_01_Si.Checked = True
        Me.Radio_P20_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P20_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P20_01_Si.Location = New System.Drawing.Point(16, 32)
        Me.Radio_P20_01_Si.Name = "Radio_P20_01_Si"
        Me.Radio_P20_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P20_01_Si.TabIndex = 0
        Me.Radio_P20_01_Si.TabStop = True
        Me.Radio_P20_01_Si.Tag = "1"
        Me.Radio_P20_01_Si.Text = "Si"
        '
        'Radio_P20_01_No
        '
        Me.Radio_P20_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P20_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P20_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P20_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P20_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P20_01_No.Location = New System.Drawing.Point(16, 48)
        Me.Radio_P20_01_No.Name = "Radio_P20_01_No"
        Me.Radio_P20_01_No.sAdvertencia = "Control_advertencia_P20_01"
        Me.Radio_P20_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P20_01_No.TabIndex = 1
        Me.Radio_P20_01_No.Tag = "2"
        Me.Radio_P20_01_No.Text = "No"
        '
        'Lbl_P20_01
        '
        Me.Lbl_P20_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P20_01.Location = New System.Drawing.Point(8, 12)
        Me.Lbl_P20_01.Name = "Lbl_P20_01"
        Me.Lbl_P20_01.Size = New System.Drawing.Size(750, 16)
        Me.Lbl_P20_01.TabIndex = 73
        Me.Lbl_P20_01.Text = "¿El trazado del tubo de alimentación se realizará por zonas de uso común? (apart" & _
    "ado 3.2.1.2.4 HS4)"
        '
        'Panel_DB_HS4_21
        '
        Me.Panel_DB_HS4_21.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS4_21.Controls.Add(Me.Lbl_P21_titulo)
        Me.Panel_DB_HS4_21.Controls.Add(Me.Groupb76)
        Me.Panel_DB_HS4_21.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS4_21.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS4_21.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS4_21.Name = "Panel_DB_HS4_21"
        Me.Panel_DB_HS4_21.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS4_21.TabIndex = 525
        '
        'Lbl_P21_titulo
        '
        Me.Lbl_P21_titulo.BackColor = System.Drawing.Color.White
        Me.Lbl_P21_titulo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_P21_titulo.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P21_titulo.ForeColor = System.Drawing.Color.Black
        Me.Lbl_P21_titulo.Location = New System.Drawing.Point(5, 8)
        Me.Lbl_P21_titulo.Name = "Lbl_P21_titulo"
        Me.Lbl_P21_titulo.Size = New System.Drawing.Size(807, 40)
        Me.Lbl_P21_titulo.TabIndex = 128
        Me.Lbl_P21_titulo.Text = "Diseño (artículo 3). Sección HS 4 Suministro de agua"
        Me.Lbl_P21_titulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb76
        '
        Me.Groupb76.BackColor = System.Drawing.Color.White
        Me.Groupb76.BorderColor = System.Drawing.Color.Black
        Me.Groupb76.Controls.Add(Me.Groupb77)
        Me.Groupb76.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb76.Location = New System.Drawing.Point(4, 60)
        Me.Groupb76.Name = "Groupb76"
        Me.Groupb76.Size = New System.Drawing.Size(809, 456)
        Me.Groupb76.TabIndex = 139
        Me.Groupb76.TabStop = False
        Me.Groupb76.Text = "Elementos que componen la instalación (artículo 3.2)"
        '
        'Groupb77
        '
        Me.Groupb77.BackColor = System.Drawing.Color.White
        Me.Groupb77.BorderColor = System.Drawing.Color.Black
        Me.Groupb77.Controls.Add(Me.TPanel_P21_04)
        Me.Groupb77.Controls.Add(Me.TPanel_P21_03_Si_01)
        Me.Groupb77.Controls.Add(Me.TPanel_P21_03)
        Me.Groupb77.Controls.Add(Me.TPanel_P21_02_Si_01)
        Me.Groupb77.Controls.Add(Me.TPanel_P21_02)
        Me.Groupb77.Controls.Add(Me.TPanel_P21_01)
        Me.Groupb77.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb77.Location = New System.Drawing.Point(4, 22)
        Me.Groupb77.Name = "Groupb77"
        Me.Groupb77.Size = New System.Drawing.Size(801, 430)
        Me.Groupb77.TabIndex = 167
        Me.Groupb77.TabStop = False
        Me.Groupb77.Text = "Red de agua fría (artículo 3.2.1)  (3.2.1.2 Instalación general)"
        '
        'TPanel_P21_04
        '
        Me.TPanel_P21_04.Alto_fijo = 77
        Me.TPanel_P21_04.Ancho_fijo = 791
        Me.TPanel_P21_04.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P21_04.Controls.Add(Me.Groupb83)
        Me.TPanel_P21_04.DATO10 = Nothing
        Me.TPanel_P21_04.DATO11 = Nothing
        Me.TPanel_P21_04.DATO11a = Nothing
        Me.TPanel_P21_04.DATO12 = Nothing
        Me.TPanel_P21_04.DATO3 = Nothing
        Me.TPanel_P21_04.DATO8 = Nothing
        Me.TPanel_P21_04.DATO9 = Nothing
        Me.TPanel_P21_04.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P21_04.Location = New System.Drawing.Point(6, 96)
        Me.TPanel_P21_04.Name = "TPanel_P21_04"
        Me.TPanel_P21_04.Size = New System.Drawing.Size(791, 77)
        Me.TPanel_P21_04.TabIndex = 184
        '
        'Groupb83
        '
        Me.Groupb83.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb83.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb83.Controls.Add(Me.Control_advertencia_P21_05)
        Me.Groupb83.Controls.Add(Me.Radio_P21_04_Si)
        Me.Groupb83.Controls.Add(Me.Radio_P21_04_No)
        Me.Groupb83.Controls.Add(Me.Lbl_P21_04)
        Me.Groupb83.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb83.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb83.Name = "Groupb83"
        Me.Groupb83.Size = New System.Drawing.Size(793, 86)
        Me.Groupb83.TabIndex = 166
        Me.Groupb83.TabStop = False
        Me.Groupb83.Text = Nothing
        '
        'Control_advertencia_P21_05
        '
        Me.Control_advertencia_P21_05.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P21_05.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P21_05.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P21_05.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P21_05.Location = New System.Drawing.Point(765, 58)
        Me.Control_advertencia_P21_05.mensaxe = "ADVERTENCIA: ""Debe adoptarse la solución apuntada (apartado 3.2.1.2.5.3 HS4)""."
        Me.Control_advertencia_P21_05.Name = "Control_advertencia_P21_05"
        Me.Control_advertencia_P21_05.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P21_05.TabIndex = 183
        Me.Control_advertencia_P21_05.Visible = False
        '
        'Radio_P21_04_Si
        '
        Me.Radio_P21_04_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P21_04_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P21_04_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P21_04_Si.Checked = True
        Me.Radio_P21_04_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P21_04_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P21_04_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P21_04_Si.Name = "Radio_P21_04_Si"
        Me.Radio_P21_04_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P21_04_Si.TabIndex = 0
        Me.Radio_P21_04_Si.TabStop = True
        Me.Radio_P21_04_Si.Tag = "1"
        Me.Radio_P21_04_Si.Text = "Si"
        '
        'Radio_P21_04_No
        '
        Me.Radio_P21_04_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P21_04_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P21_04_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P21_04_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P21_04_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P21_04_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P21_04_No.Name = "Radio_P21_04_No"
        Me.Radio_P21_04_No.sAdvertencia = "Control_advertencia_P21_05"
        Me.Radio_P21_04_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P21_04_No.TabIndex = 1
        Me.Radio_P21_04_No.Tag = "2"
        Me.Radio_P21_04_No.Text = "No"
        '
        'Lbl_P21_04
        '
        Me.Lbl_P21_04.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P21_04.Location = New System.Drawing.Point(8, 12)
        Me.Lbl_P21_04.Name = "Lbl_P21_04"
        Me.Lbl_P21_04.Size = New System.Drawing.Size(750, 30)
        Me.Lbl_P21_04.TabIndex = 73
        Me.Lbl_P21_04.Text = "¿Se dispondrán llaves de corte en todas las derivaciones, de tal forma que en cas" & _
    "o de avería en cualquier punto no deba interrumpirse todo el suministro? (aparta" & _
    "do 3.2.1.2.5.3 HS4)"
        '
        'TPanel_P21_03_Si_01
        '
        Me.TPanel_P21_03_Si_01.Alto_fijo = 91
        Me.TPanel_P21_03_Si_01.Ancho_fijo = 378
        Me.TPanel_P21_03_Si_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P21_03_Si_01.Controls.Add(Me.Groupb81)
        Me.TPanel_P21_03_Si_01.DATO10 = Nothing
        Me.TPanel_P21_03_Si_01.DATO11 = Nothing
        Me.TPanel_P21_03_Si_01.DATO11a = Nothing
        Me.TPanel_P21_03_Si_01.DATO12 = Nothing
        Me.TPanel_P21_03_Si_01.DATO3 = Nothing
        Me.TPanel_P21_03_Si_01.DATO8 = Nothing
        Me.TPanel_P21_03_Si_01.DATO9 = Nothing
        Me.TPanel_P21_03_Si_01.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P21_03_Si_01.Location = New System.Drawing.Point(418, 274)
        Me.TPanel_P21_03_Si_01.Name = "TPanel_P21_03_Si_01"
        Me.TPanel_P21_03_Si_01.Size = New System.Drawing.Size(378, 91)
        Me.TPanel_P21_03_Si_01.TabIndex = 183
        '
        'Groupb81
        '
        Me.Groupb81.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb81.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb81.Controls.Add(Me.Control_advertencia_P21_03)
        Me.Groupb81.Controls.Add(Me.Radio_P21_03_Si_01_Si)
        Me.Groupb81.Controls.Add(Me.Radio_P21_03_Si_01_No)
        Me.Groupb81.Controls.Add(Me.Lbl_P21_03_Si_01)
        Me.Groupb81.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb81.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb81.Name = "Groupb81"
        Me.Groupb81.Size = New System.Drawing.Size(380, 100)
        Me.Groupb81.TabIndex = 166
        Me.Groupb81.TabStop = False
        Me.Groupb81.Text = Nothing
        '
        'Control_advertencia_P21_03
        '
        Me.Control_advertencia_P21_03.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P21_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P21_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P21_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P21_03.Location = New System.Drawing.Point(352, 72)
        Me.Control_advertencia_P21_03.mensaxe = "ADVERTENCIA: ""Debe adoptarse la solución en anillo (apartado 3.2.1.2.5.2 HS4)""." & _
    ""
        Me.Control_advertencia_P21_03.Name = "Control_advertencia_P21_03"
        Me.Control_advertencia_P21_03.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P21_03.TabIndex = 183
        Me.Control_advertencia_P21_03.Visible = False
        '
        'Radio_P21_03_Si_01_Si
        '
        Me.Radio_P21_03_Si_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P21_03_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P21_03_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P21_03_Si_01_Si.Checked = True
        Me.Radio_P21_03_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P21_03_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P21_03_Si_01_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P21_03_Si_01_Si.Name = "Radio_P21_03_Si_01_Si"
        Me.Radio_P21_03_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P21_03_Si_01_Si.TabIndex = 0
        Me.Radio_P21_03_Si_01_Si.TabStop = True
        Me.Radio_P21_03_Si_01_Si.Tag = "1"
        Me.Radio_P21_03_Si_01_Si.Text = "Si"
        '
        'Radio_P21_03_Si_01_No
        '
        Me.Radio_P21_03_Si_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P21_03_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P21_03_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P21_03_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P21_03_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P21_03_Si_01_No.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P21_03_Si_01_No.Name = "Radio_P21_03_Si_01_No"
        Me.Radio_P21_03_Si_01_No.sAdvertencia = "Control_advertencia_P21_03"
        Me.Radio_P21_03_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P21_03_Si_01_No.TabIndex = 1
        Me.Radio_P21_03_Si_01_No.Tag = "2"
        Me.Radio_P21_03_Si_01_No.Text = "No"
        '
        'Lbl_P21_03_Si_01
        '
        Me.Lbl_P21_03_Si_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P21_03_Si_01.Location = New System.Drawing.Point(8, 12)
        Me.Lbl_P21_03_Si_01.Name = "Lbl_P21_03_Si_01"
        Me.Lbl_P21_03_Si_01.Size = New System.Drawing.Size(342, 44)
        Me.Lbl_P21_03_Si_01.TabIndex = 73
        Me.Lbl_P21_03_Si_01.Text = "¿Se adoptará la solución de distribuidor en anillo? (apartado 3.2.1.2.5.2 HS4)"
        '
        'TPanel_P21_03
        '
        Me.TPanel_P21_03.Alto_fijo = 91
        Me.TPanel_P21_03.Ancho_fijo = 378
        Me.TPanel_P21_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P21_03.Controls.Add(Me.Groupb82)
        Me.TPanel_P21_03.DATO10 = Nothing
        Me.TPanel_P21_03.DATO11 = Nothing
        Me.TPanel_P21_03.DATO11a = Nothing
        Me.TPanel_P21_03.DATO12 = Nothing
        Me.TPanel_P21_03.DATO3 = Nothing
        Me.TPanel_P21_03.DATO8 = Nothing
        Me.TPanel_P21_03.DATO9 = Nothing
        Me.TPanel_P21_03.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P21_03.Location = New System.Drawing.Point(5, 274)
        Me.TPanel_P21_03.Name = "TPanel_P21_03"
        Me.TPanel_P21_03.Size = New System.Drawing.Size(378, 91)
        Me.TPanel_P21_03.TabIndex = 182
        '
        'Groupb82
        '
        Me.Groupb82.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb82.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb82.Controls.Add(Me.Control_advertencia_P21_04)
        Me.Groupb82.Controls.Add(Me.Radio_P21_03_Si)
        Me.Groupb82.Controls.Add(Me.Radio_P21_03_No)
        Me.Groupb82.Controls.Add(Me.Lbl_P21_03)
        Me.Groupb82.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb82.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb82.Name = "Groupb82"
        Me.Groupb82.Size = New System.Drawing.Size(380, 100)
        Me.Groupb82.TabIndex = 166
        Me.Groupb82.TabStop = False
        Me.Groupb82.Text = Nothing
        '
        'Control_advertencia_P21_04
        '
        Me.Control_advertencia_P21_04.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P21_04.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P21_04.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P21_04.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P21_04.Location = New System.Drawing.Point(352, 72)
        Me.Control_advertencia_P21_04.mensaxe = "ADVERTENCIA: ""Se trata de un edificio de uso sanitario""."
        Me.Control_advertencia_P21_04.Name = "Control_advertencia_P21_04"
        Me.Control_advertencia_P21_04.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P21_04.TabIndex = 184
        Me.Control_advertencia_P21_04.Visible = False
        '
        'Radio_P21_03_Si
        '
        Me.Radio_P21_03_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P21_03_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P21_03_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P21_03_Si.Checked = True
        Me.Radio_P21_03_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P21_03_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P21_03_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P21_03_Si.Name = "Radio_P21_03_Si"
        Me.Radio_P21_03_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P21_03_Si.TabIndex = 0
        Me.Radio_P21_03_Si.TabStop = True
        Me.Radio_P21_03_Si.Tag = "1"
        Me.Radio_P21_03_Si.Text = "Si"
        '
        'Radio_P21_03_No
        '
        Me.Radio_P21_03_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P21_03_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P21_03_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P21_03_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P21_03_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P21_03_No.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P21_03_No.Name = "Radio_P21_03_No"
        Me.Radio_P21_03_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P21_03_No.TabIndex = 1
        Me.Radio_P21_03_No.Tag = "2"
        Me.Radio_P21_03_No.Text = "No"
        '
        'Lbl_P21_03
        '
        Me.Lbl_P21_03.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P21_03.Location = New System.Drawing.Point(8, 12)
        Me.Lbl_P21_03.Name = "Lbl_P21_03"
        Me.Lbl_P21_03.Size = New System.Drawing.Size(342, 44)
        Me.Lbl_P21_03.TabIndex = 73
        Me.Lbl_P21_03.Text = "¿Se trata de un edificio como los de uso sanitario, en los que en caso de avería " & _
    "o reforma el suministro interior deba quedar garantizado? (apartado 3.2.1.2.5.2 " & _
    "HS4)"
        '
        'TPanel_P21_02_Si_01
        '
        Me.TPanel_P21_02_Si_01.Alto_fijo = 91
        Me.TPanel_P21_02_Si_01.Ancho_fijo = 378
        Me.TPanel_P21_02_Si_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P21_02_Si_01.Controls.Add(Me.Groupb78)
        Me.TPanel_P21_02_Si_01.DATO10 = Nothing
        Me.TPanel_P21_02_Si_01.DATO11 = Nothing
        Me.TPanel_P21_02_Si_01.DATO11a = Nothing
        Me.TPanel_P21_02_Si_01.DATO12 = Nothing
        Me.TPanel_P21_02_Si_01.DATO3 = Nothing
        Me.TPanel_P21_02_Si_01.DATO8 = Nothing
        Me.TPanel_P21_02_Si_01.DATO9 = Nothing
        Me.TPanel_P21_02_Si_01.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P21_02_Si_01.Location = New System.Drawing.Point(418, 178)
        Me.TPanel_P21_02_Si_01.Name = "TPanel_P21_02_Si_01"
        Me.TPanel_P21_02_Si_01.Size = New System.Drawing.Size(378, 91)
        Me.TPanel_P21_02_Si_01.TabIndex = 181
        Me.TPanel_P21_02_Si_01.Visible = False
        '
        'Groupb78
        '
        Me.Groupb78.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb78.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb78.Controls.Add(Me.Control_advertencia_P21_02)
        Me.Groupb78.Controls.Add(Me.Radio_P21_02_Si_01_Si)
        Me.Groupb78.Controls.Add(Me.Radio_P21_02_Si_01_No)
        Me.Groupb78.Controls.Add(Me.Lbl_P21_02_Si_01)
        Me.Groupb78.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb78.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb78.Name = "Groupb78"
        Me.Groupb78.Size = New System.Drawing.Size(380, 100)
        Me.Groupb78.TabIndex = 166
        Me.Groupb78.TabStop = False
        Me.Groupb78.Text = Nothing
        '
        'Control_advertencia_P21_02
        '
        Me.Control_advertencia_P21_02.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P21_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P21_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P21_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P21_02.Location = New System.Drawing.Point(352, 72)
        Me.Control_advertencia_P21_02.mensaxe = "ADVERTENCIA: ""Deben disponerse los registros (apartado 3.2.1.2.5.1 HS4)""."
        Me.Control_advertencia_P21_02.Name = "Control_advertencia_P21_02"
        Me.Control_advertencia_P21_02.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P21_02.TabIndex = 183
        Me.Control_advertencia_P21_02.Visible = False
        '
        'Radio_P21_02_Si_01_Si
        '
        Me.Radio_P21_02_Si_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P21_02_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P21_02_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P21_02_Si_01_Si.Checked = True
        Me.Radio_P21_02_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P21_02_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P21_02_Si_01_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P21_02_Si_01_Si.Name = "Radio_P21_02_Si_01_Si"
    End Sub

End Class
