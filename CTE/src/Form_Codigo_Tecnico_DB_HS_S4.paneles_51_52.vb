Partial Public Class Form_Codigo_Tecnico_DB_HS_S4
    Inherits formulario_resx.form_resx

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart26()
        Me.Label155.Text = "Construcción (artículo 5). Sección HS 4 Suministro de agua"
        Me.Label155.TextAlign = System.Drawing.ContentAlignment.MiddleCenter

        '
        'Panel_DB_HS4_51
        '
        Me.Panel_DB_HS4_51.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS4_51.Controls.Add(Me.Groupb237)
        Me.Panel_DB_HS4_51.Controls.Add(Me.Label162)
        Me.Panel_DB_HS4_51.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS4_51.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS4_51.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS4_51.Name = "Panel_DB_HS4_51"
        Me.Panel_DB_HS4_51.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS4_51.TabIndex = 555
        '
        'Groupb237
        '
        Me.Groupb237.BackColor = System.Drawing.Color.White
        Me.Groupb237.BorderColor = System.Drawing.Color.Black
        Me.Groupb237.Controls.Add(Me.Groupb238)
        Me.Groupb237.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb237.Location = New System.Drawing.Point(4, 60)
        Me.Groupb237.Name = "Groupb237"
        Me.Groupb237.Size = New System.Drawing.Size(809, 456)
        Me.Groupb237.TabIndex = 139
        Me.Groupb237.TabStop = False
        Me.Groupb237.Text = "Ejecución (artículo 5.1)"
        '
        'Groupb238
        '
        Me.Groupb238.BackColor = System.Drawing.Color.White
        Me.Groupb238.BorderColor = System.Drawing.Color.Black
        Me.Groupb238.Controls.Add(Me.TPanel_P51_03)
        Me.Groupb238.Controls.Add(Me.Groupb242)
        Me.Groupb238.Controls.Add(Me.TPanel_P51_01)
        Me.Groupb238.Controls.Add(Me.Groupb239)
        Me.Groupb238.Controls.Add(Me.TPanel_P51_02)
        Me.Groupb238.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb238.Location = New System.Drawing.Point(4, 22)
        Me.Groupb238.Name = "Groupb238"
        Me.Groupb238.Size = New System.Drawing.Size(801, 430)
        Me.Groupb238.TabIndex = 184
        Me.Groupb238.TabStop = False
        Me.Groupb238.Text = "Ejecución de las redes de tuberías (artículo 5.1.1) (5.1.1.1 Condiciones generale" & _
            "s)"
        '
        'TPanel_P51_03
        '
        Me.TPanel_P51_03.Alto_fijo = 139
        Me.TPanel_P51_03.Ancho_fijo = 378
        Me.TPanel_P51_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P51_03.Controls.Add(Me.Groupb241)
        Me.TPanel_P51_03.DATO10 = Nothing
        Me.TPanel_P51_03.DATO11 = Nothing
        Me.TPanel_P51_03.DATO11a = Nothing
        Me.TPanel_P51_03.DATO12 = Nothing
        Me.TPanel_P51_03.DATO3 = Nothing
        Me.TPanel_P51_03.DATO8 = Nothing
        Me.TPanel_P51_03.DATO9 = Nothing
        Me.TPanel_P51_03.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P51_03.Location = New System.Drawing.Point(418, 252)
        Me.TPanel_P51_03.Name = "TPanel_P51_03"
        Me.TPanel_P51_03.Size = New System.Drawing.Size(378, 139)
        Me.TPanel_P51_03.TabIndex = 185
        Me.TPanel_P51_03.Visible = False
        '
        'Groupb241
        '
        Me.Groupb241.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb241.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb241.Controls.Add(Me.Label159)
        Me.Groupb241.Controls.Add(Me.Radio_P51_02_Si_02_Si)
        Me.Groupb241.Controls.Add(Me.Radio_P51_02_Si_02_No)
        Me.Groupb241.Controls.Add(Me.Control_advertencia_P51_03)
        Me.Groupb241.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb241.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb241.Name = "Groupb241"
        Me.Groupb241.Size = New System.Drawing.Size(380, 148)
        Me.Groupb241.TabIndex = 166
        Me.Groupb241.TabStop = False
        Me.Groupb241.Text = Nothing
        '
        'Label159
        '
        Me.Label159.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label159.Location = New System.Drawing.Point(8, 12)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(342, 92)
        Me.Label159.TabIndex = 73
        Me.Label159.Text = "¿Las conducciones no se instalarán en contacto con el terreno, disponiendo siempr" & _
            "e de un adecuado revestimiento de protección y si fuese preciso, además del reve" & _
            "stimiento de protección, se procederá a realizar una protección catódica, con á" & _
            "nodos de sacrificio y, si fuera el caso, con corriente impresa?  (apartado 5.1.1" & _
            ".1.4 HS4) "
        '
        'Radio_P51_02_Si_02_Si
        '
        Me.Radio_P51_02_Si_02_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P51_02_Si_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P51_02_Si_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P51_02_Si_02_Si.Checked = True
        Me.Radio_P51_02_Si_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P51_02_Si_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P51_02_Si_02_Si.Location = New System.Drawing.Point(16, 108)
        Me.Radio_P51_02_Si_02_Si.Name = "Radio_P51_02_Si_02_Si"
        Me.Radio_P51_02_Si_02_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P51_02_Si_02_Si.TabIndex = 0
        Me.Radio_P51_02_Si_02_Si.TabStop = True
        Me.Radio_P51_02_Si_02_Si.Tag = "1"
        Me.Radio_P51_02_Si_02_Si.Text = "Si"
        '
        'Radio_P51_02_Si_02_No
        '
        Me.Radio_P51_02_Si_02_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P51_02_Si_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P51_02_Si_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P51_02_Si_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P51_02_Si_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P51_02_Si_02_No.Location = New System.Drawing.Point(16, 124)
        Me.Radio_P51_02_Si_02_No.Name = "Radio_P51_02_Si_02_No"
        Me.Radio_P51_02_Si_02_No.sAdvertencia = "Control_advertencia_P51_03"
        Me.Radio_P51_02_Si_02_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P51_02_Si_02_No.TabIndex = 1
        Me.Radio_P51_02_Si_02_No.Tag = "2"
        Me.Radio_P51_02_Si_02_No.Text = "No"
        '
        'Control_advertencia_P51_03
        '
        Me.Control_advertencia_P51_03.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P51_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P51_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P51_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P51_03.Location = New System.Drawing.Point(351, 120)
        Me.Control_advertencia_P51_03.mensaxe = "ADVERTENCIA: "&Global.Microsoft.VisualBasic.ChrW(34)&"Deben seguirse las indicaciones del apartado 5.1.1.1.4 HS4"&Global.Microsoft.VisualBasic.ChrW(34)&"."
        Me.Control_advertencia_P51_03.Name = "Control_advertencia_P51_03"
        Me.Control_advertencia_P51_03.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P51_03.TabIndex = 74
        Me.Control_advertencia_P51_03.Visible = False
        '
        'Groupb242
        '
        Me.Groupb242.BackColor = System.Drawing.Color.White
        Me.Groupb242.BorderColor = System.Drawing.Color.Black
        Me.Groupb242.Controls.Add(Me.Radio_P51_01_Si)
        Me.Groupb242.Controls.Add(Me.Radio_P51_01_No)
        Me.Groupb242.Controls.Add(Me.Label160)
        Me.Groupb242.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb242.Location = New System.Drawing.Point(4, 20)
        Me.Groupb242.Name = "Groupb242"
        Me.Groupb242.Size = New System.Drawing.Size(380, 116)
        Me.Groupb242.TabIndex = 181
        Me.Groupb242.TabStop = False
        Me.Groupb242.Text = Nothing
        '
        'Radio_P51_01_Si
        '
        Me.Radio_P51_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P51_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P51_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P51_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P51_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P51_01_Si.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P51_01_Si.Name = "Radio_P51_01_Si"
        Me.Radio_P51_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P51_01_Si.sPanel = "TPanel_P51_01"
        Me.Radio_P51_01_Si.TabIndex = 0
        Me.Radio_P51_01_Si.Tag = "1"
        Me.Radio_P51_01_Si.Text = "Si"
        '
        'Radio_P51_01_No
        '
        Me.Radio_P51_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P51_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P51_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P51_01_No.Checked = True
        Me.Radio_P51_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P51_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P51_01_No.Location = New System.Drawing.Point(16, 92)
        Me.Radio_P51_01_No.Name = "Radio_P51_01_No"
        Me.Radio_P51_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P51_01_No.TabIndex = 1
        Me.Radio_P51_01_No.TabStop = True
        Me.Radio_P51_01_No.Tag = "2"
        Me.Radio_P51_01_No.Text = "No"
        '
        'Label160
        '
        Me.Label160.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label160.Location = New System.Drawing.Point(8, 12)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(342, 60)
        Me.Label160.TabIndex = 73
        Me.Label160.Text = "¿Existen tuberías vistas?  (apartado 5.1.1.1.3 HS4)"
        '
        'TPanel_P51_01
        '
        Me.TPanel_P51_01.Alto_fijo = 107
        Me.TPanel_P51_01.Ancho_fijo = 378
        Me.TPanel_P51_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P51_01.Controls.Add(Me.Groupb243)
        Me.TPanel_P51_01.DATO10 = Nothing
        Me.TPanel_P51_01.DATO11 = Nothing
        Me.TPanel_P51_01.DATO11a = Nothing
        Me.TPanel_P51_01.DATO12 = Nothing
        Me.TPanel_P51_01.DATO3 = Nothing
        Me.TPanel_P51_01.DATO8 = Nothing
        Me.TPanel_P51_01.DATO9 = Nothing
        Me.TPanel_P51_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P51_01.Location = New System.Drawing.Point(418, 28)
        Me.TPanel_P51_01.Name = "TPanel_P51_01"
        Me.TPanel_P51_01.Size = New System.Drawing.Size(378, 107)
        Me.TPanel_P51_01.TabIndex = 182
        Me.TPanel_P51_01.Visible = False
        '
        'Groupb243
        '
        Me.Groupb243.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb243.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb243.Controls.Add(Me.Label161)
        Me.Groupb243.Controls.Add(Me.Radio_P51_01_Si_01_Si)
        Me.Groupb243.Controls.Add(Me.Radio_P51_01_Si_01_No)
        Me.Groupb243.Controls.Add(Me.Control_advertencia_P51_01)
        Me.Groupb243.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb243.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb243.Name = "Groupb243"
        Me.Groupb243.Size = New System.Drawing.Size(380, 116)
        Me.Groupb243.TabIndex = 166
        Me.Groupb243.TabStop = False
        Me.Groupb243.Text = Nothing
        '
        'Label161
        '
        Me.Label161.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label161.Location = New System.Drawing.Point(8, 12)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(342, 60)
        Me.Label161.TabIndex = 73
        Me.Label161.Text = "¿El trazado de las tuberías vistas se efectuará en forma limpia y ordenada y si e" & _
            "stuvieran expuestas a cualquier tipo de deterioro por golpes o choques fortuitos" & _
            " se protegerán adecuadamente?  (apartado 5.1.1.1.3 HS4) "
        '
        'Radio_P51_01_Si_01_Si
        '
        Me.Radio_P51_01_Si_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P51_01_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P51_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P51_01_Si_01_Si.Checked = True
        Me.Radio_P51_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P51_01_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P51_01_Si_01_Si.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P51_01_Si_01_Si.Name = "Radio_P51_01_Si_01_Si"
        Me.Radio_P51_01_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P51_01_Si_01_Si.TabIndex = 0
        Me.Radio_P51_01_Si_01_Si.TabStop = True
        Me.Radio_P51_01_Si_01_Si.Tag = "1"
        Me.Radio_P51_01_Si_01_Si.Text = "Si"
        '
        'Radio_P51_01_Si_01_No
        '
        Me.Radio_P51_01_Si_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P51_01_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P51_01_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P51_01_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P51_01_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P51_01_Si_01_No.Location = New System.Drawing.Point(16, 92)
        Me.Radio_P51_01_Si_01_No.Name = "Radio_P51_01_Si_01_No"
        Me.Radio_P51_01_Si_01_No.sAdvertencia = "Control_advertencia_P51_01"
        Me.Radio_P51_01_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P51_01_Si_01_No.TabIndex = 1
        Me.Radio_P51_01_Si_01_No.Tag = "2"
        Me.Radio_P51_01_Si_01_No.Text = "No"
        '
        'Control_advertencia_P51_01
        '
        Me.Control_advertencia_P51_01.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P51_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P51_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P51_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P51_01.Location = New System.Drawing.Point(351, 88)
        Me.Control_advertencia_P51_01.mensaxe = "ADVERTENCIA: "&Global.Microsoft.VisualBasic.ChrW(34)&"Deben seguirse las indicaciones del apartado 5.1.1.1.3 HS4"&Global.Microsoft.VisualBasic.ChrW(34)&"."
        Me.Control_advertencia_P51_01.Name = "Control_advertencia_P51_01"
        Me.Control_advertencia_P51_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P51_01.TabIndex = 74
        Me.Control_advertencia_P51_01.Visible = False
        '
        'Groupb239
        '
        Me.Groupb239.BackColor = System.Drawing.Color.White
        Me.Groupb239.BorderColor = System.Drawing.Color.Black
        Me.Groupb239.Controls.Add(Me.Radio_P51_02_Si)
        Me.Groupb239.Controls.Add(Me.Radio_P51_02_No)
        Me.Groupb239.Controls.Add(Me.Label157)
        Me.Groupb239.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb239.Location = New System.Drawing.Point(4, 132)
        Me.Groupb239.Name = "Groupb239"
        Me.Groupb239.Size = New System.Drawing.Size(380, 116)
        Me.Groupb239.TabIndex = 183
        Me.Groupb239.TabStop = False
        Me.Groupb239.Text = Nothing
        '
        'Radio_P51_02_Si
        '
        Me.Radio_P51_02_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P51_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P51_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P51_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P51_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P51_02_Si.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P51_02_Si.Name = "Radio_P51_02_Si"
        Me.Radio_P51_02_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P51_02_Si.TabIndex = 0
        Me.Radio_P51_02_Si.Tag = "1"
        Me.Radio_P51_02_Si.Text = "Si"
        '
        'Radio_P51_02_No
        '
        Me.Radio_P51_02_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P51_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P51_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P51_02_No.Checked = True
        Me.Radio_P51_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P51_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P51_02_No.Location = New System.Drawing.Point(16, 92)
        Me.Radio_P51_02_No.Name = "Radio_P51_02_No"
        Me.Radio_P51_02_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P51_02_No.TabIndex = 1
        Me.Radio_P51_02_No.TabStop = True
        Me.Radio_P51_02_No.Tag = "2"
        Me.Radio_P51_02_No.Text = "No"
        '
        'Label157
        '
        Me.Label157.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label157.Location = New System.Drawing.Point(8, 12)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(342, 60)
        Me.Label157.TabIndex = 73
        Me.Label157.Text = "¿Existen redes enterradas?  (apartado 5.1.1.1.4 HS4)"
        '
        'TPanel_P51_02
        '
        Me.TPanel_P51_02.Alto_fijo = 107
        Me.TPanel_P51_02.Ancho_fijo = 378
        Me.TPanel_P51_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P51_02.Controls.Add(Me.Groupb240)
        Me.TPanel_P51_02.DATO10 = Nothing
        Me.TPanel_P51_02.DATO11 = Nothing
        Me.TPanel_P51_02.DATO11a = Nothing
        Me.TPanel_P51_02.DATO12 = Nothing
        Me.TPanel_P51_02.DATO3 = Nothing
        Me.TPanel_P51_02.DATO8 = Nothing
        Me.TPanel_P51_02.DATO9 = Nothing
        Me.TPanel_P51_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P51_02.Location = New System.Drawing.Point(418, 140)
        Me.TPanel_P51_02.Name = "TPanel_P51_02"
        Me.TPanel_P51_02.Size = New System.Drawing.Size(378, 107)
        Me.TPanel_P51_02.TabIndex = 184
        Me.TPanel_P51_02.Visible = False
        '
        'Groupb240
        '
        Me.Groupb240.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb240.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb240.Controls.Add(Me.Label158)
        Me.Groupb240.Controls.Add(Me.Radio_P51_02_Si_01_Si)
        Me.Groupb240.Controls.Add(Me.Radio_P51_02_Si_01_No)
        Me.Groupb240.Controls.Add(Me.Control_advertencia_P51_02)
        Me.Groupb240.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb240.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb240.Name = "Groupb240"
        Me.Groupb240.Size = New System.Drawing.Size(380, 116)
        Me.Groupb240.TabIndex = 166
        Me.Groupb240.TabStop = False
        Me.Groupb240.Text = Nothing
        '
        'Label158
        '
        Me.Label158.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label158.Location = New System.Drawing.Point(8, 12)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(342, 60)
        Me.Label158.TabIndex = 73
        Me.Label158.Text = "¿La ejecución de redes enterradas atenderá preferentemente a la protección frente" & _
            " a fenómenos de corrosión, esfuerzos mecánicos y daños por la formación de hielo" & _
            " en su interior?  (apartado 5.1.1.1.4 HS4) "
        '
        'Radio_P51_02_Si_01_Si
        '
        Me.Radio_P51_02_Si_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P51_02_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P51_02_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P51_02_Si_01_Si.Checked = True
        Me.Radio_P51_02_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P51_02_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P51_02_Si_01_Si.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P51_02_Si_01_Si.Name = "Radio_P51_02_Si_01_Si"
        Me.Radio_P51_02_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P51_02_Si_01_Si.TabIndex = 0
        Me.Radio_P51_02_Si_01_Si.TabStop = True
        Me.Radio_P51_02_Si_01_Si.Tag = "1"
        Me.Radio_P51_02_Si_01_Si.Text = "Si"
        '
        'Radio_P51_02_Si_01_No
        '
        Me.Radio_P51_02_Si_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P51_02_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P51_02_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P51_02_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P51_02_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P51_02_Si_01_No.Location = New System.Drawing.Point(16, 92)
        Me.Radio_P51_02_Si_01_No.Name = "Radio_P51_02_Si_01_No"
        Me.Radio_P51_02_Si_01_No.sAdvertencia = "Control_advertencia_P51_02"
        Me.Radio_P51_02_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P51_02_Si_01_No.TabIndex = 1
        Me.Radio_P51_02_Si_01_No.Tag = "2"
        Me.Radio_P51_02_Si_01_No.Text = "No"
        '
        'Control_advertencia_P51_02
        '
        Me.Control_advertencia_P51_02.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P51_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P51_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P51_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P51_02.Location = New System.Drawing.Point(351, 88)
        Me.Control_advertencia_P51_02.mensaxe = "ADVERTENCIA: "&Global.Microsoft.VisualBasic.ChrW(34)&"Deben seguirse las indicaciones del apartado 5.1.1.1.4 HS4"&Global.Microsoft.VisualBasic.ChrW(34)&"."
        Me.Control_advertencia_P51_02.Name = "Control_advertencia_P51_02"
        Me.Control_advertencia_P51_02.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P51_02.TabIndex = 74
        Me.Control_advertencia_P51_02.Visible = False
        '
        'Label162
        '
        Me.Label162.BackColor = System.Drawing.Color.White
        Me.Label162.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label162.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label162.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label162.ForeColor = System.Drawing.Color.Black
        Me.Label162.Location = New System.Drawing.Point(5, 8)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(807, 40)
        Me.Label162.TabIndex = 128
        Me.Label162.Text = "Construcción (artículo 5). Sección HS 4 Suministro de agua"
        Me.Label162.TextAlign = System.Drawing.ContentAlignment.MiddleCenter

        '
        'Panel_DB_HS4_52
        '
        Me.Panel_DB_HS4_52.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS4_52.Controls.Add(Me.Groupb224)
        Me.Panel_DB_HS4_52.Controls.Add(Me.Label164)
        Me.Panel_DB_HS4_52.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS4_52.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS4_52.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS4_52.Name = "Panel_DB_HS4_52"
        Me.Panel_DB_HS4_52.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS4_52.TabIndex = 556
        '
        'Groupb224
        '
        Me.Groupb224.BackColor = System.Drawing.Color.White
        Me.Groupb224.BorderColor = System.Drawing.Color.Black
        Me.Groupb224.Controls.Add(Me.Groupb235)
        Me.Groupb224.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb224.Location = New System.Drawing.Point(4, 60)
        Me.Groupb224.Name = "Groupb224"
        Me.Groupb224.Size = New System.Drawing.Size(809, 456)
        Me.Groupb224.TabIndex = 139
        Me.Groupb224.TabStop = False
        Me.Groupb224.Text = "Ejecución (artículo 5.1)"
        '
        'Groupb235
        '
        Me.Groupb235.BackColor = System.Drawing.Color.White
        Me.Groupb235.BorderColor = System.Drawing.Color.Black
        Me.Groupb235.Controls.Add(Me.Groupb244)
        Me.Groupb235.Controls.Add(Me.Groupb245)
        Me.Groupb235.Controls.Add(Me.TPanel_P52_01)
        Me.Groupb235.Controls.Add(Me.Groupb247)
        Me.Groupb235.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb235.Location = New System.Drawing.Point(4, 22)
        Me.Groupb235.Name = "Groupb235"
        Me.Groupb235.Size = New System.Drawing.Size(801, 430)
        Me.Groupb235.TabIndex = 184
        Me.Groupb235.TabStop = False
        Me.Groupb235.Text = "Ejecución de las redes de tuberías (artículo 5.1.1) (5.1.1.2 Uniones y juntas)"
        '
        'Groupb244
        '
        Me.Groupb244.BackColor = System.Drawing.Color.White
        Me.Groupb244.BorderColor = System.Drawing.Color.Black
        Me.Groupb244.Controls.Add(Me.Control_advertencia_P52_01)
        Me.Groupb244.Controls.Add(Me.Radio_P52_01_Si)
        Me.Groupb244.Controls.Add(Me.Radio_P52_01_No)
        Me.Groupb244.Controls.Add(Me.Label145)
        Me.Groupb244.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb244.Location = New System.Drawing.Point(4, 20)
        Me.Groupb244.Name = "Groupb244"
        Me.Groupb244.Size = New System.Drawing.Size(793, 72)
        Me.Groupb244.TabIndex = 166
        Me.Groupb244.TabStop = False
        Me.Groupb244.Text = Nothing
        '
        'Control_advertencia_P52_01
        '
        Me.Control_advertencia_P52_01.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P52_01.BackColor = System.Drawing.Color.White
        Me.Control_advertencia_P52_01.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia_P52_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P52_01.Location = New System.Drawing.Point(764, 44)
        Me.Control_advertencia_P52_01.mensaxe = "ADVERTENCIA: "&Global.Microsoft.VisualBasic.ChrW(34)&"Deben seguirse las indicaciones del apartado 5.1.1.1.1 HS4"&Global.Microsoft.VisualBasic.ChrW(34)&"."
        Me.Control_advertencia_P52_01.Name = "Control_advertencia_P52_01"
        Me.Control_advertencia_P52_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P52_01.TabIndex = 74
        Me.Control_advertencia_P52_01.Visible = False
        '
        'Radio_P52_01_Si
        '
        Me.Radio_P52_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Radio_P52_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P52_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P52_01_Si.Checked = True
        Me.Radio_P52_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P52_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P52_01_Si.Location = New System.Drawing.Point(16, 32)
        Me.Radio_P52_01_Si.Name = "Radio_P52_01_Si"
        Me.Radio_P52_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P52_01_Si.TabIndex = 0
        Me.Radio_P52_01_Si.TabStop = True
        Me.Radio_P52_01_Si.Tag = "1"
        Me.Radio_P52_01_Si.Text = "Si"
        '
        'Radio_P52_01_No
        '
        Me.Radio_P52_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Radio_P52_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P52_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P52_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P52_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P52_01_No.Location = New System.Drawing.Point(16, 48)
        Me.Radio_P52_01_No.Name = "Radio_P52_01_No"
        Me.Radio_P52_01_No.sAdvertencia = "Control_advertencia_P52_01"
        Me.Radio_P52_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P52_01_No.TabIndex = 1
        Me.Radio_P52_01_No.Tag = "2"
        Me.Radio_P52_01_No.Text = "No"
        '
        'Label145
        '
        Me.Label145.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label145.Location = New System.Drawing.Point(8, 12)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(750, 16)
        Me.Label145.TabIndex = 73
        Me.Label145.Text = "¿Las uniones de los tubos serán estancas?  (apartado 5.1.1.2.1 HS4)"
        '
        'Groupb245
        '
        Me.Groupb245.BackColor = System.Drawing.Color.White
        Me.Groupb245.BorderColor = System.Drawing.Color.Black
        Me.Groupb245.Controls.Add(Me.Radio_P52_03_Si)
        Me.Groupb245.Controls.Add(Me.Radio_P52_03_No)
        Me.Groupb245.Controls.Add(Me.Label156)
        Me.Groupb245.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb245.Location = New System.Drawing.Point(4, 178)
        Me.Groupb245.Name = "Groupb245"
        Me.Groupb245.Size = New System.Drawing.Size(380, 100)
        Me.Groupb245.TabIndex = 169
        Me.Groupb245.TabStop = False
        Me.Groupb245.Text = Nothing
        '
        'Radio_P52_03_Si
        '
        Me.Radio_P52_03_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P52_03_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P52_03_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P52_03_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P52_03_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P52_03_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P52_03_Si.Name = "Radio_P52_03_Si"
        Me.Radio_P52_03_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P52_03_Si.TabIndex = 0
        Me.Radio_P52_03_Si.Tag = "1"
        Me.Radio_P52_03_Si.Text = "Si"
        '
        'Radio_P52_03_No
        '
        Me.Radio_P52_03_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P52_03_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P52_03_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P52_03_No.Checked = True
        Me.Radio_P52_03_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P52_03_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P52_03_No.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P52_03_No.Name = "Radio_P52_03_No"
        Me.Radio_P52_03_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P52_03_No.TabIndex = 1
        Me.Radio_P52_03_No.TabStop = True
        Me.Radio_P52_03_No.Tag = "2"
        Me.Radio_P52_03_No.Text = "No"
        '
        'Label156
        '
        Me.Label156.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label156.Location = New System.Drawing.Point(8, 12)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(342, 44)
        Me.Label156.TabIndex = 73
        Me.Label156.Text = "¿Existen tubos de acero galvanizado o zincado?  (apartado 5.1.1.2.3 HS4) "
        '
        'TPanel_P52_01
        '
        Me.TPanel_P52_01.Alto_fijo = 91
        Me.TPanel_P52_01.Ancho_fijo = 378
        Me.TPanel_P52_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P52_01.Controls.Add(Me.Groupb246)
        Me.TPanel_P52_01.DATO10 = Nothing
        Me.TPanel_P52_01.DATO11 = Nothing
        Me.TPanel_P52_01.DATO11a = Nothing
        Me.TPanel_P52_01.DATO12 = Nothing
        Me.TPanel_P52_01.DATO3 = Nothing
        Me.TPanel_P52_01.DATO8 = Nothing
        Me.TPanel_P52_01.DATO9 = Nothing
        Me.TPanel_P52_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P52_01.Location = New System.Drawing.Point(418, 186)
        Me.TPanel_P52_01.Name = "TPanel_P52_01"
        Me.TPanel_P52_01.Size = New System.Drawing.Size(378, 91)
        Me.TPanel_P52_01.TabIndex = 180
        Me.TPanel_P52_01.Visible = False
        '
        'Groupb246
        '
        Me.Groupb246.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb246.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb246.Controls.Add(Me.Label163)
        Me.Groupb246.Controls.Add(Me.Radio_P52_03_Si_01_Si)
        Me.Groupb246.Controls.Add(Me.Radio_P52_03_Si_01_No)
        Me.Groupb246.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb246.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb246.Name = "Groupb246"
        Me.Groupb246.Size = New System.Drawing.Size(380, 100)
        Me.Groupb246.TabIndex = 166
        Me.Groupb246.TabStop = False
        Me.Groupb246.Text = Nothing
        '
        'Label163
        '
        Me.Label163.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label163.Location = New System.Drawing.Point(8, 12)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(342, 44)
        Me.Label163.TabIndex = 73
        Me.Label163.Text = "¿En las uniones de tubos de acero galvanizado o zincado las roscas de los tubos s" & _
            "erán del tipo cónico, de acuerdo a la norma UNE 10 242:1995?"
        '
        'Radio_P52_03_Si_01_Si
        '
        Me.Radio_P52_03_Si_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P52_03_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P52_03_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P52_03_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P52_03_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P52_03_Si_01_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P52_03_Si_01_Si.Name = "Radio_P52_03_Si_01_Si"
        Me.Radio_P52_03_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P52_03_Si_01_Si.TabIndex = 0
        Me.Radio_P52_03_Si_01_Si.Tag = "1"
        Me.Radio_P52_03_Si_01_Si.Text = "Si"
        '
        'Radio_P52_03_Si_01_No
        '
        Me.Radio_P52_03_Si_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P52_03_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P52_03_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P52_03_Si_01_No.Checked = True
        Me.Radio_P52_03_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P52_03_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P52_03_Si_01_No.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P52_03_Si_01_No.Name = "Radio_P52_03_Si_01_No"
        Me.Radio_P52_03_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P52_03_Si_01_No.TabIndex = 1
        Me.Radio_P52_03_Si_01_No.TabStop = True
        Me.Radio_P52_03_Si_01_No.Tag = "2"
        Me.Radio_P52_03_Si_01_No.Text = "No"
        '
        'Groupb247
        '
        Me.Groupb247.BackColor = System.Drawing.Color.White
        Me.Groupb247.BorderColor = System.Drawing.Color.Black
        Me.Groupb247.Controls.Add(Me.Control_advertencia_P52_02)
        Me.Groupb247.Controls.Add(Me.Radio_P52_02_Si)
        Me.Groupb247.Controls.Add(Me.Radio_P52_02_No)
        Me.Groupb247.Controls.Add(Me.Label165)
        Me.Groupb247.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb247.Location = New System.Drawing.Point(4, 88)
        Me.Groupb247.Name = "Groupb247"
        Me.Groupb247.Size = New System.Drawing.Size(793, 86)
        Me.Groupb247.TabIndex = 181
        Me.Groupb247.TabStop = False
        Me.Groupb247.Text = Nothing
        '
        'Control_advertencia_P52_02
        '
        Me.Control_advertencia_P52_02.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P52_02.BackColor = System.Drawing.Color.White
        Me.Control_advertencia_P52_02.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia_P52_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P52_02.Location = New System.Drawing.Point(764, 58)
        Me.Control_advertencia_P52_02.mensaxe = "ADVERTENCIA: "&Global.Microsoft.VisualBasic.ChrW(34)&"Deben seguirse las indicaciones del apartado 5.1.1.1.1 HS4"&Global.Microsoft.VisualBasic.ChrW(34)&"."
        Me.Control_advertencia_P52_02.Name = "Control_advertencia_P52_02"
        Me.Control_advertencia_P52_02.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P52_02.TabIndex = 74
    End Sub

    End Class
