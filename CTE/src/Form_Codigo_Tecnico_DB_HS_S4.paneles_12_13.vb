Partial Public Class Form_Codigo_Tecnico_DB_HS_S4
    Inherits formulario_resx.form_resx

#Region "Declaraciones"

#Region "Windows Form Diseñador "
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_Codigo_Tecnico_DB_HS_S4))
        Me.Groupb27.Controls.Add(Me.TPanel_P11_01)
        Me.Groupb27.Controls.Add(Me.Groupb32)
        Me.Groupb27.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb27.Location = New System.Drawing.Point(4, 60)
        Me.Groupb27.Name = "Groupb27"
        Me.Groupb27.Size = New System.Drawing.Size(809, 456)
        Me.Groupb27.TabIndex = 139
        Me.Groupb27.TabStop = False
        Me.Groupb27.Text = "Señalización (artículo 2.2)"
        Me.TPanel_P11_01.Alto_fijo = 91
        Me.TPanel_P11_01.Ancho_fijo = 378
        Me.TPanel_P11_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P11_01.Controls.Add(Me.Groupb31)
        Me.TPanel_P11_01.DATO10 = Nothing
        Me.TPanel_P11_01.DATO11 = Nothing
        Me.TPanel_P11_01.DATO11a = Nothing
        Me.TPanel_P11_01.DATO12 = Nothing
        Me.TPanel_P11_01.DATO3 = Nothing
        Me.TPanel_P11_01.DATO8 = Nothing
        Me.TPanel_P11_01.DATO9 = Nothing
        Me.TPanel_P11_01.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P11_01.Location = New System.Drawing.Point(423, 28)
        Me.TPanel_P11_01.Name = "TPanel_P11_01"
        Me.TPanel_P11_01.Size = New System.Drawing.Size(378, 91)
        Me.TPanel_P11_01.TabIndex = 184
        Me.TPanel_P11_01.Visible = False
        '
        'Groupb31
        '
        Me.Groupb31.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb31.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb31.Controls.Add(Me.Radio_P11_01_Si_01_Si)
        Me.Groupb31.Controls.Add(Me.Radio_P11_01_Si_01_No)
        Me.Groupb31.Controls.Add(Me.Control_advertencia_P11_01)
        Me.Groupb31.Controls.Add(Me.Lbl_P11_02)
        Me.Groupb31.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb31.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb31.Name = "Groupb31"
        Me.Groupb31.Size = New System.Drawing.Size(380, 100)
        Me.Groupb31.TabIndex = 166
        Me.Groupb31.TabStop = False
        Me.Groupb31.Text = Nothing
        '
        'Radio_P11_01_Si_01_Si
        '
        Me.Radio_P11_01_Si_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P11_01_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P11_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P11_01_Si_01_Si.Checked = True
        Me.Radio_P11_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P11_01_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P11_01_Si_01_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P11_01_Si_01_Si.Name = "Radio_P11_01_Si_01_Si"
        Me.Radio_P11_01_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P11_01_Si_01_Si.TabIndex = 0
        Me.Radio_P11_01_Si_01_Si.TabStop = True
        Me.Radio_P11_01_Si_01_Si.Tag = "1"
        Me.Radio_P11_01_Si_01_Si.Text = "Si"
        '
        'Radio_P11_01_Si_01_No
        '
        Me.Radio_P11_01_Si_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P11_01_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P11_01_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P11_01_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P11_01_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P11_01_Si_01_No.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P11_01_Si_01_No.Name = "Radio_P11_01_Si_01_No"
        Me.Radio_P11_01_Si_01_No.sAdvertencia = "Control_advertencia_P11_01"
        Me.Radio_P11_01_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P11_01_Si_01_No.TabIndex = 1
        Me.Radio_P11_01_Si_01_No.Tag = "2"
        Me.Radio_P11_01_Si_01_No.Text = "No"
        '
        'Control_advertencia_P11_01
        '
        Me.Control_advertencia_P11_01.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P11_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P11_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P11_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P11_01.Location = New System.Drawing.Point(352, 72)
        Me.Control_advertencia_P11_01.mensaxe = "ADVERTENCIA: ""Deben señalarse según se indica (apartado 2.2.1 HS4)""."
        Me.Control_advertencia_P11_01.Name = "Control_advertencia_P11_01"
        Me.Control_advertencia_P11_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P11_01.TabIndex = 74
        Me.Control_advertencia_P11_01.Visible = False
        '
        'Lbl_P11_02
        '
        Me.Lbl_P11_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P11_02.Location = New System.Drawing.Point(8, 12)
        Me.Lbl_P11_02.Name = "Lbl_P11_02"
        Me.Lbl_P11_02.Size = New System.Drawing.Size(356, 44)
        Me.Lbl_P11_02.TabIndex = 73
        Me.Lbl_P11_02.Text = "¿Las tuberías, los grifos y los demás puntos terminales de esta instalación estar" & _
        "án adecuadamente señalados para que puedan ser identificados como tales de form" & _
        "a fácil e inequívoca?"
        '
        'Groupb32
        '
        Me.Groupb32.BackColor = System.Drawing.Color.White
        Me.Groupb32.BorderColor = System.Drawing.Color.Black
        Me.Groupb32.Controls.Add(Me.Radio_P11_01_Si)
        Me.Groupb32.Controls.Add(Me.Radio_P11_01_No)
        Me.Groupb32.Controls.Add(Me.Lbl_P11_01)
        Me.Groupb32.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb32.Location = New System.Drawing.Point(7, 20)
        Me.Groupb32.Name = "Groupb32"
        Me.Groupb32.Size = New System.Drawing.Size(380, 100)
        Me.Groupb32.TabIndex = 166
        Me.Groupb32.TabStop = False
        Me.Groupb32.Text = Nothing
        '
        'Radio_P11_01_Si
        '
        Me.Radio_P11_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P11_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P11_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P11_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P11_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P11_01_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P11_01_Si.Name = "Radio_P11_01_Si"
        Me.Radio_P11_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P11_01_Si.sPanel = "TPanel_P11_01"
        Me.Radio_P11_01_Si.TabIndex = 0
        Me.Radio_P11_01_Si.Tag = "1"
        Me.Radio_P11_01_Si.Text = "Si"
        '
        'Radio_P11_01_No
        '
        Me.Radio_P11_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P11_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P11_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P11_01_No.Checked = True
        Me.Radio_P11_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P11_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P11_01_No.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P11_01_No.Name = "Radio_P11_01_No"
        Me.Radio_P11_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P11_01_No.TabIndex = 1
        Me.Radio_P11_01_No.TabStop = True
        Me.Radio_P11_01_No.Tag = "2"
        Me.Radio_P11_01_No.Text = "No"
        '
        'Lbl_P11_01
        '
        Me.Lbl_P11_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P11_01.Location = New System.Drawing.Point(8, 12)
        Me.Lbl_P11_01.Name = "Lbl_P11_01"
        Me.Lbl_P11_01.Size = New System.Drawing.Size(342, 44)
        Me.Lbl_P11_01.TabIndex = 73
        Me.Lbl_P11_01.Text = "¿Se dispone una instalación para suministrar agua que no sea apta para el consumo" & _
        ".? (apartado 2.2.1 HS4)"
        '
        'Panel_DB_HS4_12
        '
        Me.Panel_DB_HS4_12.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS4_12.Controls.Add(Me.Lbl_P12_titulo)
        Me.Panel_DB_HS4_12.Controls.Add(Me.Groupb30)
        Me.Panel_DB_HS4_12.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS4_12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS4_12.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS4_12.Name = "Panel_DB_HS4_12"
        Me.Panel_DB_HS4_12.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS4_12.TabIndex = 516
        '
        'Lbl_P12_titulo
        '
        Me.Lbl_P12_titulo.BackColor = System.Drawing.Color.White
        Me.Lbl_P12_titulo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_P12_titulo.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P12_titulo.ForeColor = System.Drawing.Color.Black
        Me.Lbl_P12_titulo.Location = New System.Drawing.Point(5, 8)
        Me.Lbl_P12_titulo.Name = "Lbl_P12_titulo"
        Me.Lbl_P12_titulo.Size = New System.Drawing.Size(807, 40)
        Me.Lbl_P12_titulo.TabIndex = 128
        Me.Lbl_P12_titulo.Text = "Caracterización y cuantificación de las exigencias (artículo 2). Sección HS 4 Sum" & _
        "inistro de agua"
        Me.Lbl_P12_titulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb30
        '
        Me.Groupb30.BackColor = System.Drawing.Color.White
        Me.Groupb30.BorderColor = System.Drawing.Color.Black
        Me.Groupb30.Controls.Add(Me.Groupb34)
        Me.Groupb30.Controls.Add(Me.TPanel_P12_02)
        Me.Groupb30.Controls.Add(Me.TPanel_P12_01)
        Me.Groupb30.Controls.Add(Me.Groupb36)
        Me.Groupb30.Controls.Add(Me.Groupb38)
        Me.Groupb30.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb30.Location = New System.Drawing.Point(4, 60)
        Me.Groupb30.Name = "Groupb30"
        Me.Groupb30.Size = New System.Drawing.Size(809, 456)
        Me.Groupb30.TabIndex = 139
        Me.Groupb30.TabStop = False
        Me.Groupb30.Text = "Ahorro de agua (artículo 2.3)"
        '
        'Groupb34
        '
        Me.Groupb34.BackColor = System.Drawing.Color.White
        Me.Groupb34.BorderColor = System.Drawing.Color.Black
        Me.Groupb34.Controls.Add(Me.Radio_P12_01_Si)
        Me.Groupb34.Controls.Add(Me.Radio_P12_01_No)
        Me.Groupb34.Controls.Add(Me.Control_advertencia_P12_01)
        Me.Groupb34.Controls.Add(Me.Lbl_P12_01)
        Me.Groupb34.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb34.Location = New System.Drawing.Point(7, 20)
        Me.Groupb34.Name = "Groupb34"
        Me.Groupb34.Size = New System.Drawing.Size(793, 86)
        Me.Groupb34.TabIndex = 166
        Me.Groupb34.TabStop = False
        Me.Groupb34.Text = Nothing
        '
        'Radio_P12_01_Si
        '
        Me.Radio_P12_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P12_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P12_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P12_01_Si.Checked = True
        Me.Radio_P12_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P12_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P12_01_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P12_01_Si.Name = "Radio_P12_01_Si"
        Me.Radio_P12_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P12_01_Si.TabIndex = 0
        Me.Radio_P12_01_Si.TabStop = True
        Me.Radio_P12_01_Si.Tag = "1"
        Me.Radio_P12_01_Si.Text = "Si"
        '
        'Radio_P12_01_No
        '
        Me.Radio_P12_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P12_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P12_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P12_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P12_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P12_01_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P12_01_No.Name = "Radio_P12_01_No"
        Me.Radio_P12_01_No.sAdvertencia = "Control_advertencia_P12_01"
        Me.Radio_P12_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P12_01_No.TabIndex = 1
        Me.Radio_P12_01_No.Tag = "2"
        Me.Radio_P12_01_No.Text = "No"
        '
        'Control_advertencia_P12_01
        '
        Me.Control_advertencia_P12_01.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P12_01.BackColor = System.Drawing.Color.White
        Me.Control_advertencia_P12_01.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia_P12_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P12_01.Location = New System.Drawing.Point(765, 58)
        Me.Control_advertencia_P12_01.mensaxe = "ADVERTENCIA: ""Debe disponerse de sistema de contabilización (apartado 2.3.1 HS4)""."
        Me.Control_advertencia_P12_01.Name = "Control_advertencia_P12_01"
        Me.Control_advertencia_P12_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P12_01.TabIndex = 74
        Me.Control_advertencia_P12_01.Visible = False
        '
        'Lbl_P12_01
        '
        Me.Lbl_P12_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P12_01.Location = New System.Drawing.Point(8, 12)
        Me.Lbl_P12_01.Name = "Lbl_P12_01"
        Me.Lbl_P12_01.Size = New System.Drawing.Size(750, 30)
        Me.Lbl_P12_01.TabIndex = 73
        Me.Lbl_P12_01.Text = "¿Se dispondrá un sistema de contabilización tanto de agua fría como de agua calie" & _
        "nte para cada unidad de consumo individualizable? (apartado 2.3.1 HS4)"
        '
        'TPanel_P12_02
        '
        Me.TPanel_P12_02.Alto_fijo = 91
        Me.TPanel_P12_02.Ancho_fijo = 378
        Me.TPanel_P12_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P12_02.Controls.Add(Me.Groupb37)
        Me.TPanel_P12_02.DATO10 = Nothing
        Me.TPanel_P12_02.DATO11 = Nothing
        Me.TPanel_P12_02.DATO11a = Nothing
        Me.TPanel_P12_02.DATO12 = Nothing
        Me.TPanel_P12_02.DATO3 = Nothing
        Me.TPanel_P12_02.DATO8 = Nothing
        Me.TPanel_P12_02.DATO9 = Nothing
        Me.TPanel_P12_02.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P12_02.Location = New System.Drawing.Point(423, 207)
        Me.TPanel_P12_02.Name = "TPanel_P12_02"
        Me.TPanel_P12_02.Size = New System.Drawing.Size(378, 91)
        Me.TPanel_P12_02.TabIndex = 188
        Me.TPanel_P12_02.Visible = False
        '
        'Groupb37
        '
        Me.Groupb37.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb37.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb37.Controls.Add(Me.Radio_P12_03_Si_01_Si)
        Me.Groupb37.Controls.Add(Me.Radio_P12_03_Si_01_No)
        Me.Groupb37.Controls.Add(Me.Control_advertencia_P12_03)
        Me.Groupb37.Controls.Add(Me.Lbl_P12_05)
        Me.Groupb37.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb37.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb37.Name = "Groupb37"
        Me.Groupb37.Size = New System.Drawing.Size(380, 100)
        Me.Groupb37.TabIndex = 166
        Me.Groupb37.TabStop = False
        Me.Groupb37.Text = Nothing
        '
        'Radio_P12_03_Si_01_Si
        '
        Me.Radio_P12_03_Si_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P12_03_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P12_03_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P12_03_Si_01_Si.Checked = True
        Me.Radio_P12_03_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P12_03_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P12_03_Si_01_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P12_03_Si_01_Si.Name = "Radio_P12_03_Si_01_Si"
        Me.Radio_P12_03_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P12_03_Si_01_Si.TabIndex = 0
        Me.Radio_P12_03_Si_01_Si.TabStop = True
        Me.Radio_P12_03_Si_01_Si.Tag = "1"
        Me.Radio_P12_03_Si_01_Si.Text = "Si"
        '
        'Radio_P12_03_Si_01_No
        '
        Me.Radio_P12_03_Si_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P12_03_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P12_03_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P12_03_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P12_03_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P12_03_Si_01_No.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P12_03_Si_01_No.Name = "Radio_P12_03_Si_01_No"
        Me.Radio_P12_03_Si_01_No.sAdvertencia = "Control_advertencia_P12_03"
        Me.Radio_P12_03_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P12_03_Si_01_No.TabIndex = 1
        Me.Radio_P12_03_Si_01_No.Tag = "2"
        Me.Radio_P12_03_Si_01_No.Text = "No"
        '
        'Control_advertencia_P12_03
        '
        Me.Control_advertencia_P12_03.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P12_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P12_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P12_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P12_03.Location = New System.Drawing.Point(352, 72)
        Me.Control_advertencia_P12_03.mensaxe = "ADVERTENCIA: ""Debe dotarse de  dispositivos de ahorro. (apartado 2.3.3 HS4)""."
        Me.Control_advertencia_P12_03.Name = "Control_advertencia_P12_03"
        Me.Control_advertencia_P12_03.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P12_03.TabIndex = 74
        Me.Control_advertencia_P12_03.Visible = False
        '
        'Lbl_P12_05
        '
        Me.Lbl_P12_05.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P12_05.Location = New System.Drawing.Point(8, 12)
        Me.Lbl_P12_05.Name = "Lbl_P12_05"
        Me.Lbl_P12_05.Size = New System.Drawing.Size(342, 44)
        Me.Lbl_P12_05.TabIndex = 73
        Me.Lbl_P12_05.Text = "¿En esas zonas de pública concurrencia de los edificios, los grifos de los lavabos" & _
        " y las cisternas estarán dotados de dispositivos de ahorro de agua? (apartado 2." & _
        "3.3.HS4)"
        '
        'TPanel_P12_01
        '
        Me.TPanel_P12_01.Alto_fijo = 91
        Me.TPanel_P12_01.Ancho_fijo = 378
        Me.TPanel_P12_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P12_01.Controls.Add(Me.Groupb35)
        Me.TPanel_P12_01.DATO10 = Nothing
        Me.TPanel_P12_01.DATO11 = Nothing
        Me.TPanel_P12_01.DATO11a = Nothing
        Me.TPanel_P12_01.DATO12 = Nothing
        Me.TPanel_P12_01.DATO3 = Nothing
        Me.TPanel_P12_01.DATO8 = Nothing
        Me.TPanel_P12_01.DATO9 = Nothing
        Me.TPanel_P12_01.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P12_01.Location = New System.Drawing.Point(423, 111)
        Me.TPanel_P12_01.Name = "TPanel_P12_01"
        Me.TPanel_P12_01.Size = New System.Drawing.Size(378, 91)
        Me.TPanel_P12_01.TabIndex = 186
        Me.TPanel_P12_01.Visible = False
        '
        'Groupb35
        '
        Me.Groupb35.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb35.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb35.Controls.Add(Me.Radio_P12_02_Si_01_Si)
        Me.Groupb35.Controls.Add(Me.Radio_P12_02_Si_01_No)
        Me.Groupb35.Controls.Add(Me.Control_advertencia_P12_02)
        Me.Groupb35.Controls.Add(Me.Lbl_P12_03)
        Me.Groupb35.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb35.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb35.Name = "Groupb35"
        Me.Groupb35.Size = New System.Drawing.Size(380, 100)
        Me.Groupb35.TabIndex = 166
        Me.Groupb35.TabStop = False
        Me.Groupb35.Text = Nothing
        '
        'Radio_P12_02_Si_01_Si
        '
        Me.Radio_P12_02_Si_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P12_02_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P12_02_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P12_02_Si_01_Si.Checked = True
        Me.Radio_P12_02_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P12_02_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P12_02_Si_01_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P12_02_Si_01_Si.Name = "Radio_P12_02_Si_01_Si"
        Me.Radio_P12_02_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P12_02_Si_01_Si.TabIndex = 0
        Me.Radio_P12_02_Si_01_Si.TabStop = True
        Me.Radio_P12_02_Si_01_Si.Tag = "1"
        Me.Radio_P12_02_Si_01_Si.Text = "Si"
        '
        'Radio_P12_02_Si_01_No
        '
        Me.Radio_P12_02_Si_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P12_02_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P12_02_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P12_02_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P12_02_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P12_02_Si_01_No.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P12_02_Si_01_No.Name = "Radio_P12_02_Si_01_No"
        Me.Radio_P12_02_Si_01_No.sAdvertencia = "Control_advertencia_P12_02"
        Me.Radio_P12_02_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P12_02_Si_01_No.TabIndex = 1
        Me.Radio_P12_02_Si_01_No.Tag = "2"
        Me.Radio_P12_02_Si_01_No.Text = "No"
        '
        'Control_advertencia_P12_02
        '
        Me.Control_advertencia_P12_02.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P12_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P12_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P12_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P12_02.Location = New System.Drawing.Point(352, 72)
        Me.Control_advertencia_P12_02.mensaxe = "ADVERTENCIA: ""Debe disponerse red de retorno. (apartado 2.3.2 HS4)""."
        Me.Control_advertencia_P12_02.Name = "Control_advertencia_P12_02"
        Me.Control_advertencia_P12_02.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P12_02.TabIndex = 74
        Me.Control_advertencia_P12_02.Visible = False
        '
        'Lbl_P12_03
        '
        Me.Lbl_P12_03.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P12_03.Location = New System.Drawing.Point(8, 12)
        Me.Lbl_P12_03.Name = "Lbl_P12_03"
        Me.Lbl_P12_03.Size = New System.Drawing.Size(342, 44)
        Me.Lbl_P12_03.TabIndex = 73
        Me.Lbl_P12_03.Text = "¿En esas redes de ACS se dispondrá una red de retorno?"
        '
        'Groupb36
        '
        Me.Groupb36.BackColor = System.Drawing.Color.White
        Me.Groupb36.BorderColor = System.Drawing.Color.Black
        Me.Groupb36.Controls.Add(Me.Radio_P12_02_Si)
        Me.Groupb36.Controls.Add(Me.Radio_P12_02_No)
        Me.Groupb36.Controls.Add(Me.Lbl_P12_02)
        Me.Groupb36.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb36.Location = New System.Drawing.Point(7, 103)
        Me.Groupb36.Name = "Groupb36"
        Me.Groupb36.Size = New System.Drawing.Size(380, 100)
        Me.Groupb36.TabIndex = 166
        Me.Groupb36.TabStop = False
        Me.Groupb36.Text = Nothing
        '
        'Radio_P12_02_Si
        '
        Me.Radio_P12_02_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P12_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P12_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P12_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P12_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P12_02_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P12_02_Si.Name = "Radio_P12_02_Si"
        Me.Radio_P12_02_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P12_02_Si.sPanel = "TPanel_P12_01"
        Me.Radio_P12_02_Si.TabIndex = 0
        Me.Radio_P12_02_Si.Tag = "1"
        Me.Radio_P12_02_Si.Text = "Si"
        '
        'Radio_P12_02_No
        '
        Me.Radio_P12_02_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P12_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P12_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P12_02_No.Checked = True
        Me.Radio_P12_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P12_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P12_02_No.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P12_02_No.Name = "Radio_P12_02_No"
        Me.Radio_P12_02_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P12_02_No.TabIndex = 1
        Me.Radio_P12_02_No.TabStop = True
        Me.Radio_P12_02_No.Tag = "2"
        Me.Radio_P12_02_No.Text = "No"
        '
        'Lbl_P12_02
        '
        Me.Lbl_P12_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P12_02.Location = New System.Drawing.Point(8, 12)
        Me.Lbl_P12_02.Name = "Lbl_P12_02"
        Me.Lbl_P12_02.Size = New System.Drawing.Size(342, 44)
        Me.Lbl_P12_02.TabIndex = 73
        Me.Lbl_P12_02.Text = "¿Existen alguna longitud de tubería de ida al punto de consumo más alejado igual " & _
        "o mayor que 15 m? (apartado 2.3.2 HS4)"
        '
        'Groupb38
        '
        Me.Groupb38.BackColor = System.Drawing.Color.White
        Me.Groupb38.BorderColor = System.Drawing.Color.Black
        Me.Groupb38.Controls.Add(Me.Radio_P12_03_Si)
        Me.Groupb38.Controls.Add(Me.Radio_P12_03_No)
        Me.Groupb38.Controls.Add(Me.Lbl_P12_04)
        Me.Groupb38.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb38.Location = New System.Drawing.Point(7, 199)
        Me.Groupb38.Name = "Groupb38"
        Me.Groupb38.Size = New System.Drawing.Size(380, 100)
        Me.Groupb38.TabIndex = 166
        Me.Groupb38.TabStop = False
        Me.Groupb38.Text = Nothing
        '
        'Radio_P12_03_Si
        '
        Me.Radio_P12_03_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P12_03_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P12_03_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P12_03_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P12_03_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P12_03_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P12_03_Si.Name = "Radio_P12_03_Si"
        Me.Radio_P12_03_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P12_03_Si.sPanel = "TPanel_P12_02"
        Me.Radio_P12_03_Si.TabIndex = 0
        Me.Radio_P12_03_Si.Tag = "1"
        Me.Radio_P12_03_Si.Text = "Si"
        '
        'Radio_P12_03_No
        '
        Me.Radio_P12_03_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P12_03_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P12_03_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P12_03_No.Checked = True
        Me.Radio_P12_03_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P12_03_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P12_03_No.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P12_03_No.Name = "Radio_P12_03_No"
        Me.Radio_P12_03_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P12_03_No.TabIndex = 1
        Me.Radio_P12_03_No.TabStop = True
        Me.Radio_P12_03_No.Tag = "2"
        Me.Radio_P12_03_No.Text = "No"
        '
        'Lbl_P12_04
        '
        Me.Lbl_P12_04.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P12_04.Location = New System.Drawing.Point(8, 12)
        Me.Lbl_P12_04.Name = "Lbl_P12_04"
        Me.Lbl_P12_04.Size = New System.Drawing.Size(342, 44)
        Me.Lbl_P12_04.TabIndex = 73
        Me.Lbl_P12_04.Text = "¿Existen zonas de pública concurrencia de los edificios con consumo de agua? (apar" & _
        "tado 2.3.3 HS4)"
        '
        'Panel_DB_HS4_13
        '
        Me.Panel_DB_HS4_13.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS4_13.Controls.Add(Me.Lbl_P13_titulo)
        Me.Panel_DB_HS4_13.Controls.Add(Me.Groupb33)
        Me.Panel_DB_HS4_13.Controls.Add(Me.Groupb197)
        Me.Panel_DB_HS4_13.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS4_13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS4_13.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS4_13.Name = "Panel_DB_HS4_13"
        Me.Panel_DB_HS4_13.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS4_13.TabIndex = 517
        '
        'Lbl_P13_titulo
        '
        Me.Lbl_P13_titulo.BackColor = System.Drawing.Color.White
        Me.Lbl_P13_titulo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_P13_titulo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lbl_P13_titulo.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P13_titulo.ForeColor = System.Drawing.Color.Black
        Me.Lbl_P13_titulo.Location = New System.Drawing.Point(5, 8)
        Me.Lbl_P13_titulo.Name = "Lbl_P13_titulo"
        Me.Lbl_P13_titulo.Size = New System.Drawing.Size(807, 40)
        Me.Lbl_P13_titulo.TabIndex = 128
        Me.Lbl_P13_titulo.Text = "Diseño (artículo 3). Sección HS 4 Suministro de agua"
        Me.Lbl_P13_titulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb33
        '
        Me.Groupb33.BackColor = System.Drawing.Color.White
        Me.Groupb33.BorderColor = System.Drawing.Color.Black
        Me.Groupb33.Controls.Add(Me.Ctrl_imagen_P13_02)
        Me.Groupb33.Controls.Add(Me.Ctrl_imagen_P13_01)
        Me.Groupb33.Controls.Add(Me.Groupb39)
        Me.Groupb33.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb33.Location = New System.Drawing.Point(4, 190)
        Me.Groupb33.Name = "Groupb33"
        Me.Groupb33.Size = New System.Drawing.Size(809, 326)
        Me.Groupb33.TabIndex = 139
        Me.Groupb33.TabStop = False
        Me.Groupb33.Text = "Esquema general de la instalación (artículo 3.1)"
        '
        'Ctrl_imagen_P13_02
        '
        Me.Ctrl_imagen_P13_02.BordeEstilo = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ctrl_imagen_P13_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ctrl_imagen_P13_02.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ctrl_imagen_P13_02.Imagen = CType(resources.GetObject("Ctrl_imagen_P13_02.Imagen"), System.Drawing.Image)
        Me.Ctrl_imagen_P13_02.Location = New System.Drawing.Point(423, 176)
        Me.Ctrl_imagen_P13_02.Modo_de_visualizacion_de_la_imagen = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ctrl_imagen_P13_02.Name = "Ctrl_imagen_P13_02"
        Me.Ctrl_imagen_P13_02.Size = New System.Drawing.Size(378, 142)
        Me.Ctrl_imagen_P13_02.TabIndex = 188
        Me.Ctrl_imagen_P13_02.Titulo = "Figura 3.2 Esquema de red con contadores aislados"
        Me.Ctrl_imagen_P13_02.ToolTip_mensaje = "Pulse para ver la imagen"
        '
        'Ctrl_imagen_P13_01
        '
        Me.Ctrl_imagen_P13_01.BordeEstilo = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ctrl_imagen_P13_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ctrl_imagen_P13_01.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ctrl_imagen_P13_01.Imagen = CType(resources.GetObject("Ctrl_imagen_P13_01.Imagen"), System.Drawing.Image)
        Me.Ctrl_imagen_P13_01.Location = New System.Drawing.Point(423, 28)
        Me.Ctrl_imagen_P13_01.Modo_de_visualizacion_de_la_imagen = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ctrl_imagen_P13_01.Name = "Ctrl_imagen_P13_01"
        Me.Ctrl_imagen_P13_01.Size = New System.Drawing.Size(378, 142)
        Me.Ctrl_imagen_P13_01.TabIndex = 187
        Me.Ctrl_imagen_P13_01.Titulo = "Figura 3.1 Esquema de red con contador general"
        Me.Ctrl_imagen_P13_01.ToolTip_mensaje = "Pulse para ver la imagen"
        '
        'Groupb39
        '
        Me.Groupb39.BackColor = System.Drawing.Color.White
        Me.Groupb39.BorderColor = System.Drawing.Color.Black
        Me.Groupb39.Controls.Add(Me.Radio_P13_02_a)
        Me.Groupb39.Controls.Add(Me.Radio_P13_02_b)
        Me.Groupb39.Controls.Add(Me.Lbl_P13_03)
        Me.Groupb39.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb39.Location = New System.Drawing.Point(7, 20)
        Me.Groupb39.Name = "Groupb39"
        Me.Groupb39.Size = New System.Drawing.Size(380, 299)
        Me.Groupb39.TabIndex = 166
        Me.Groupb39.TabStop = False
        Me.Groupb39.Text = Nothing
        '
        'Radio_P13_02_a
        '
        Me.Radio_P13_02_a.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P13_02_a.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P13_02_a.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P13_02_a.Checked = True
        Me.Radio_P13_02_a.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Radio_P13_02_a.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P13_02_a.Location = New System.Drawing.Point(16, 50)
        Me.Radio_P13_02_a.Name = "Radio_P13_02_a"
        Me.Radio_P13_02_a.Size = New System.Drawing.Size(336, 79)
        Me.Radio_P13_02_a.TabIndex = 0
        Me.Radio_P13_02_a.TabStop = True
        Me.Radio_P13_02_a.Tag = "1"
        Me.Radio_P13_02_a.Text = "a) Red con contador general único, según el esquema de la figura 3.1, y compuesta" & _
        " por la acometida, la instalación general que contiene un armario o arqueta del " & _
        "contador general, un tubo de alimentación y un distribuidor principal; y las derivaciones colectivas."
        '
        'Radio_P13_02_b
        '
        Me.Radio_P13_02_b.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P13_02_b.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P13_02_b.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P13_02_b.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P13_02_b.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P13_02_b.Location = New System.Drawing.Point(16, 186)
        Me.Radio_P13_02_b.Name = "Radio_P13_02_b"
        Me.Radio_P13_02_b.Size = New System.Drawing.Size(336, 64)
        Me.Radio_P13_02_b.TabIndex = 1
        Me.Radio_P13_02_b.Tag = "2"
        Me.Radio_P13_02_b.Text = "b) Red con contadores aislados, según el esquema de la figura 3.2, compuesta por " & _
        "la acometida, la instalación general que contiene los contadores aislados, las i" & _
        "nstalaciones particulares y las derivaciones colectivas."
        '
        'Lbl_P13_03
        '
        Me.Lbl_P13_03.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P13_03.Location = New System.Drawing.Point(8, 12)
        Me.Lbl_P13_03.Name = "Lbl_P13_03"
        Me.Lbl_P13_03.Size = New System.Drawing.Size(344, 32)
        Me.Lbl_P13_03.TabIndex = 73
        Me.Lbl_P13_03.Text = "¿Cuál será el tipo de esquema general de la instalación? (apartado 3.1.1 HS4)"
        '
        'Groupb197
        '
        Me.Groupb197.BackColor = System.Drawing.Color.White
        Me.Groupb197.BorderColor = System.Drawing.Color.Black
        Me.Groupb197.Controls.Add(Me.Groupb43)
        Me.Groupb197.Controls.Add(Me.TPanel_P13_01_unica)
        Me.Groupb197.Controls.Add(Me.TPanel_P13_01_multiple)
        Me.Groupb197.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb197.Location = New System.Drawing.Point(4, 60)
        Me.Groupb197.Name = "Groupb197"
        Me.Groupb197.Size = New System.Drawing.Size(809, 126)
        Me.Groupb197.TabIndex = 187
        Me.Groupb197.TabStop = False
        Me.Groupb197.Text = Nothing
        '
        'Groupb43
        '
        Me.Groupb43.BackColor = System.Drawing.Color.White
        Me.Groupb43.BorderColor = System.Drawing.Color.Black
        Me.Groupb43.Controls.Add(Me.Radio_P13_01_Unica)
    End Sub
#End Region

#End Region

End Class
