Partial Public Class Form_Codigo_Tecnico_DB_HS_S4
    Inherits formulario_resx.form_resx

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart35()
        Me.TPanel_P66_01.Controls.Add(Me.Groupb337)
        '
        'TPanel_P66_01
        '
        Me.TPanel_P66_01.DATO10 = Nothing
        Me.TPanel_P66_01.DATO11 = Nothing
        Me.TPanel_P66_01.DATO11a = Nothing
        Me.TPanel_P66_01.DATO12 = Nothing
        Me.TPanel_P66_01.DATO3 = Nothing
        Me.TPanel_P66_01.DATO8 = Nothing
        Me.TPanel_P66_01.DATO9 = Nothing
        Me.TPanel_P66_01.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P66_01.Location = New System.Drawing.Point(418, 268)
        Me.TPanel_P66_01.Name = "TPanel_P66_01"
        Me.TPanel_P66_01.Size = New System.Drawing.Size(378, 157)
        Me.TPanel_P66_01.TabIndex = 195
        Me.TPanel_P66_01.Visible = False
        '
        'Groupb337
        '
        Me.Groupb337.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb337.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb337.Controls.Add(Me.Control_advertencia_P66_02)
        Me.Groupb337.Controls.Add(Me.TPanel_P66_01_01)
        Me.Groupb337.Controls.Add(Me.Radio_P66_02_Si_01_Si)
        Me.Groupb337.Controls.Add(Me.Radio_P66_02_Si_01_No)
        Me.Groupb337.Controls.Add(Me.Label256)
        Me.Groupb337.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb337.ForeColor = System.Drawing.Color.Black
        Me.Groupb337.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb337.Name = "Groupb337"
        Me.Groupb337.Size = New System.Drawing.Size(380, 166)
        Me.Groupb337.TabIndex = 187
        Me.Groupb337.TabStop = False
        Me.Groupb337.Text = Nothing
        '
        'Control_advertencia_P66_02
        '
        Me.Control_advertencia_P66_02.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P66_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P66_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P66_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P66_02.Location = New System.Drawing.Point(350, 28)
        Me.Control_advertencia_P66_02.mensaxe = "ADVERTENCIA: No podrán anclarse en ningún elemento de tipo estructural, salvo que " &
    "en determinadas ocasiones no sea posible otra solución y no es el caso"""
        Me.Control_advertencia_P66_02.Name = "Control_advertencia_P66_02"
        Me.Control_advertencia_P66_02.Size = New System.Drawing.Size(25, 25)
        Me.Control_advertencia_P66_02.TabIndex = 179
        Me.Control_advertencia_P66_02.Visible = False
        '
        'TPanel_P66_01_01
        '
        Me.TPanel_P66_01_01.Alto_fijo = 91
        Me.TPanel_P66_01_01.Ancho_fijo = 355
        Me.TPanel_P66_01_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P66_01_01.Controls.Add(Me.Groupb342)
        Me.TPanel_P66_01_01.DATO10 = Nothing
        Me.TPanel_P66_01_01.DATO11 = Nothing
        Me.TPanel_P66_01_01.DATO11a = Nothing
        Me.TPanel_P66_01_01.DATO12 = Nothing
        Me.TPanel_P66_01_01.DATO3 = Nothing
        Me.TPanel_P66_01_01.DATO8 = Nothing
        Me.TPanel_P66_01_01.DATO9 = Nothing
        Me.TPanel_P66_01_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P66_01_01.Location = New System.Drawing.Point(18, 69)
        Me.TPanel_P66_01_01.Name = "TPanel_P66_01_01"
        Me.TPanel_P66_01_01.Size = New System.Drawing.Size(355, 91)
        Me.TPanel_P66_01_01.TabIndex = 178
        '
        'Groupb342
        '
        Me.Groupb342.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb342.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb342.Controls.Add(Me.Control_advertencia_P66_03)
        Me.Groupb342.Controls.Add(Me.Label250)
        Me.Groupb342.Controls.Add(Me.Radio_P66_02_Si_01_No_01_Si)
        Me.Groupb342.Controls.Add(Me.Radio_P66_02_Si_01_No_01_No)
        Me.Groupb342.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb342.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb342.Name = "Groupb342"
        Me.Groupb342.Size = New System.Drawing.Size(357, 100)
        Me.Groupb342.TabIndex = 166
        Me.Groupb342.TabStop = False
        Me.Groupb342.Text = Nothing
        '
        'Control_advertencia_P66_03
        '
        Me.Control_advertencia_P66_03.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P66_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P66_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P66_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P66_03.Location = New System.Drawing.Point(326, 70)
        Me.Control_advertencia_P66_03.mensaxe = "ADVERTENCIA: ""Se adoptarán las medidas preventivas necesarias. La longitud de emp" &
    "otramiento será tal que garantice una perfecta fijación de la red sin posibles d" &
    "esprendimientos"""
        Me.Control_advertencia_P66_03.Name = "Control_advertencia_P66_03"
        Me.Control_advertencia_P66_03.Size = New System.Drawing.Size(25, 25)
        Me.Control_advertencia_P66_03.TabIndex = 87
        Me.Control_advertencia_P66_03.Visible = False
        '
        'Label250
        '
        Me.Label250.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label250.Location = New System.Drawing.Point(8, 12)
        Me.Label250.Name = "Label250"
        Me.Label250.Size = New System.Drawing.Size(332, 44)
        Me.Label250.TabIndex = 73
        Me.Label250.Text = "¿Se adoptarán las medidas preventivas necesarias y la longitud de empotramiento s" &
    "erá tal que garantice una perfecta fijación de la red sin posibles desprendimien" &
    "tos?"
        '
        'Radio_P66_02_Si_01_No_01_Si
        '
        Me.Radio_P66_02_Si_01_No_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Radio_P66_02_Si_01_No_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P66_02_Si_01_No_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P66_02_Si_01_No_01_Si.Checked = True
        Me.Radio_P66_02_Si_01_No_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P66_02_Si_01_No_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P66_02_Si_01_No_01_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P66_02_Si_01_No_01_Si.Name = "Radio_P66_02_Si_01_No_01_Si"
        Me.Radio_P66_02_Si_01_No_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P66_02_Si_01_No_01_Si.TabIndex = 0
        Me.Radio_P66_02_Si_01_No_01_Si.TabStop = True
        Me.Radio_P66_02_Si_01_No_01_Si.Tag = "1"
        Me.Radio_P66_02_Si_01_No_01_Si.Text = "Si"
        '
        'Radio_P66_02_Si_01_No_01_No
        '
        Me.Radio_P66_02_Si_01_No_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Radio_P66_02_Si_01_No_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P66_02_Si_01_No_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P66_02_Si_01_No_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P66_02_Si_01_No_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P66_02_Si_01_No_01_No.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P66_02_Si_01_No_01_No.Name = "Radio_P66_02_Si_01_No_01_No"
        Me.Radio_P66_02_Si_01_No_01_No.sAdvertencia = "Control_advertencia_P66_03"
        Me.Radio_P66_02_Si_01_No_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P66_02_Si_01_No_01_No.TabIndex = 1
        Me.Radio_P66_02_Si_01_No_01_No.Tag = "2"
        Me.Radio_P66_02_Si_01_No_01_No.Text = "No"
        '
        'Radio_P66_02_Si_01_Si
        '
        Me.Radio_P66_02_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P66_02_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P66_02_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P66_02_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P66_02_Si_01_Si.Location = New System.Drawing.Point(16, 32)
        Me.Radio_P66_02_Si_01_Si.Name = "Radio_P66_02_Si_01_Si"
        Me.Radio_P66_02_Si_01_Si.sAdvertencia = "Control_advertencia_P66_02"
        Me.Radio_P66_02_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P66_02_Si_01_Si.TabIndex = 74
        Me.Radio_P66_02_Si_01_Si.Tag = "1"
        Me.Radio_P66_02_Si_01_Si.Text = "Si"
        '
        'Radio_P66_02_Si_01_No
        '
        Me.Radio_P66_02_Si_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Radio_P66_02_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P66_02_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P66_02_Si_01_No.Checked = True
        Me.Radio_P66_02_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P66_02_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P66_02_Si_01_No.Location = New System.Drawing.Point(16, 48)
        Me.Radio_P66_02_Si_01_No.Name = "Radio_P66_02_Si_01_No"
        Me.Radio_P66_02_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P66_02_Si_01_No.sPanel = "TPanel_P66_01_01"
        Me.Radio_P66_02_Si_01_No.TabIndex = 75
        Me.Radio_P66_02_Si_01_No.TabStop = True
        Me.Radio_P66_02_Si_01_No.Tag = "2"
        Me.Radio_P66_02_Si_01_No.Text = "No"
        '
        'Label256
        '
        Me.Label256.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label256.Location = New System.Drawing.Point(8, 12)
        Me.Label256.Name = "Label256"
        Me.Label256.Size = New System.Drawing.Size(342, 16)
        Me.Label256.TabIndex = 73
        Me.Label256.Text = "¿Es posible otra solución?"
        '
        'Groupb338
        '
        Me.Groupb338.BackColor = System.Drawing.Color.White
        Me.Groupb338.BorderColor = System.Drawing.Color.Black
        Me.Groupb338.Controls.Add(Me.Radio_P66_01_Si)
        Me.Groupb338.Controls.Add(Me.Radio_P66_01_No)
        Me.Groupb338.Controls.Add(Me.Control_advertencia_P66_01)
        Me.Groupb338.Controls.Add(Me.Label258)
        Me.Groupb338.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb338.Location = New System.Drawing.Point(4, 20)
        Me.Groupb338.Name = "Groupb338"
        Me.Groupb338.Size = New System.Drawing.Size(793, 84)
        Me.Groupb338.TabIndex = 166
        Me.Groupb338.TabStop = False
        Me.Groupb338.Text = Nothing
        '
        'Radio_P66_01_Si
        '
        Me.Radio_P66_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P66_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P66_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P66_01_Si.Checked = True
        Me.Radio_P66_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P66_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P66_01_Si.Location = New System.Drawing.Point(16, 44)
        Me.Radio_P66_01_Si.Name = "Radio_P66_01_Si"
        Me.Radio_P66_01_Si.Size = New System.Drawing.Size(324, 19)
        Me.Radio_P66_01_Si.TabIndex = 0
        Me.Radio_P66_01_Si.TabStop = True
        Me.Radio_P66_01_Si.Tag = "1"
        Me.Radio_P66_01_Si.Text = "Si"
        '
        'Radio_P66_01_No
        '
        Me.Radio_P66_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P66_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P66_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P66_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P66_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P66_01_No.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P66_01_No.Name = "Radio_P66_01_No"
        Me.Radio_P66_01_No.sAdvertencia = "Control_advertencia_P66_01"
        Me.Radio_P66_01_No.Size = New System.Drawing.Size(324, 19)
        Me.Radio_P66_01_No.TabIndex = 1
        Me.Radio_P66_01_No.Tag = "2"
        Me.Radio_P66_01_No.Text = "No"
        '
        'Control_advertencia_P66_01
        '
        Me.Control_advertencia_P66_01.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P66_01.BackColor = System.Drawing.Color.White
        Me.Control_advertencia_P66_01.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia_P66_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P66_01.Location = New System.Drawing.Point(764, 56)
        Me.Control_advertencia_P66_01.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones  (apartado 5.1.1.4.2.1 HS4)""."
        Me.Control_advertencia_P66_01.Name = "Control_advertencia_P66_01"
        Me.Control_advertencia_P66_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P66_01.TabIndex = 75
        Me.Control_advertencia_P66_01.Visible = False
        '
        'Label258
        '
        Me.Label258.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label258.Location = New System.Drawing.Point(8, 12)
        Me.Label258.Name = "Label258"
        Me.Label258.Size = New System.Drawing.Size(746, 30)
        Me.Label258.TabIndex = 73
        Me.Label258.Text = "¿Se dispondrán soportes de manera que el peso de los tubos cargue sobre estos y n" &
    "unca sobre los propios tubos o sus uniones? (apartado 5.1.1.4.2.1 HS4)"
        '
        'Groupb340
        '
        Me.Groupb340.BackColor = System.Drawing.Color.White
        Me.Groupb340.BorderColor = System.Drawing.Color.Black
        Me.Groupb340.Controls.Add(Me.Radio_P66_03_Si)
        Me.Groupb340.Controls.Add(Me.Radio_P66_03_No)
        Me.Groupb340.Controls.Add(Me.Control_advertencia_P66_04)
        Me.Groupb340.Controls.Add(Me.Label252)
        Me.Groupb340.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb340.Location = New System.Drawing.Point(4, 100)
        Me.Groupb340.Name = "Groupb340"
        Me.Groupb340.Size = New System.Drawing.Size(793, 84)
        Me.Groupb340.TabIndex = 189
        Me.Groupb340.TabStop = False
        Me.Groupb340.Text = Nothing
        '
        'Radio_P66_03_Si
        '
        Me.Radio_P66_03_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P66_03_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P66_03_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P66_03_Si.Checked = True
        Me.Radio_P66_03_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P66_03_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P66_03_Si.Location = New System.Drawing.Point(16, 44)
        Me.Radio_P66_03_Si.Name = "Radio_P66_03_Si"
        Me.Radio_P66_03_Si.Size = New System.Drawing.Size(324, 19)
        Me.Radio_P66_03_Si.TabIndex = 0
        Me.Radio_P66_03_Si.TabStop = True
        Me.Radio_P66_03_Si.Tag = "1"
        Me.Radio_P66_03_Si.Text = "Si"
        '
        'Radio_P66_03_No
        '
        Me.Radio_P66_03_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P66_03_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P66_03_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P66_03_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P66_03_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P66_03_No.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P66_03_No.Name = "Radio_P66_03_No"
        Me.Radio_P66_03_No.sAdvertencia = "Control_advertencia_P66_04"
        Me.Radio_P66_03_No.Size = New System.Drawing.Size(324, 19)
        Me.Radio_P66_03_No.TabIndex = 1
        Me.Radio_P66_03_No.Tag = "2"
        Me.Radio_P66_03_No.Text = "No"
        '
        'Control_advertencia_P66_04
        '
        Me.Control_advertencia_P66_04.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P66_04.BackColor = System.Drawing.Color.White
        Me.Control_advertencia_P66_04.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia_P66_04.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P66_04.Location = New System.Drawing.Point(764, 56)
        Me.Control_advertencia_P66_04.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones  (apartado 5.1.1.4.2.3 HS4)""."
        Me.Control_advertencia_P66_04.Name = "Control_advertencia_P66_04"
        Me.Control_advertencia_P66_04.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P66_04.TabIndex = 75
        Me.Control_advertencia_P66_04.Visible = False
        '
        'Label252
        '
        Me.Label252.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label252.Location = New System.Drawing.Point(8, 12)
        Me.Label252.Name = "Label252"
        Me.Label252.Size = New System.Drawing.Size(746, 30)
        Me.Label252.TabIndex = 73
        Me.Label252.Text = "¿De igual forma que para las grapas y abrazaderas se interpondrá un elemento elás" &
    "tico en los mismos casos, incluso cuando se trate de soportes que agrupan varios" &
    " tubos? (apartado 5.1.1.4.2.3 HS4)"
        '
        'Groupb341
        '
        Me.Groupb341.BackColor = System.Drawing.Color.White
        Me.Groupb341.BorderColor = System.Drawing.Color.Black
        Me.Groupb341.Controls.Add(Me.Radio_P66_04_Si)
        Me.Groupb341.Controls.Add(Me.Radio_P66_04_No)
        Me.Groupb341.Controls.Add(Me.Control_advertencia_P66_05)
        Me.Groupb341.Controls.Add(Me.Label253)
        Me.Groupb341.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb341.Location = New System.Drawing.Point(4, 180)
        Me.Groupb341.Name = "Groupb341"
        Me.Groupb341.Size = New System.Drawing.Size(793, 84)
        Me.Groupb341.TabIndex = 190
        Me.Groupb341.TabStop = False
        Me.Groupb341.Text = Nothing
        '
        'Radio_P66_04_Si
        '
        Me.Radio_P66_04_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P66_04_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P66_04_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P66_04_Si.Checked = True
        Me.Radio_P66_04_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P66_04_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P66_04_Si.Location = New System.Drawing.Point(16, 44)
        Me.Radio_P66_04_Si.Name = "Radio_P66_04_Si"
        Me.Radio_P66_04_Si.Size = New System.Drawing.Size(324, 19)
        Me.Radio_P66_04_Si.TabIndex = 0
        Me.Radio_P66_04_Si.TabStop = True
        Me.Radio_P66_04_Si.Tag = "1"
        Me.Radio_P66_04_Si.Text = "Si"
        '
        'Radio_P66_04_No
        '
        Me.Radio_P66_04_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P66_04_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P66_04_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P66_04_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P66_04_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P66_04_No.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P66_04_No.Name = "Radio_P66_04_No"
        Me.Radio_P66_04_No.sAdvertencia = "Control_advertencia_P66_05"
        Me.Radio_P66_04_No.Size = New System.Drawing.Size(324, 19)
        Me.Radio_P66_04_No.TabIndex = 1
        Me.Radio_P66_04_No.Tag = "2"
        Me.Radio_P66_04_No.Text = "No"
        '
        'Control_advertencia_P66_05
        '
        Me.Control_advertencia_P66_05.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P66_05.BackColor = System.Drawing.Color.White
        Me.Control_advertencia_P66_05.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia_P66_05.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P66_05.Location = New System.Drawing.Point(764, 56)
        Me.Control_advertencia_P66_05.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones  (apartado 5.1.1.4.2.4 HS4)""."
        Me.Control_advertencia_P66_05.Name = "Control_advertencia_P66_05"
        Me.Control_advertencia_P66_05.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P66_05.TabIndex = 75
        Me.Control_advertencia_P66_05.Visible = False
        '
        'Label253
        '
        Me.Label253.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label253.Location = New System.Drawing.Point(8, 12)
        Me.Label253.Name = "Label253"
        Me.Label253.Size = New System.Drawing.Size(746, 30)
        Me.Label253.TabIndex = 73
        Me.Label253.Text = "¿La máxima separación que habrá entre soportes dependerá del tipo de tubería, de " &
    "su diámetro y de su posición en la instalación? (apartado 5.1.1.4.2.4 HS4)"
        '
        'Groupb339
        '
        Me.Groupb339.BackColor = System.Drawing.Color.White
        Me.Groupb339.BorderColor = System.Drawing.Color.Black
        Me.Groupb339.Controls.Add(Me.Radio_P66_02_Si)
        Me.Groupb339.Controls.Add(Me.Radio_P66_02_No)
        Me.Groupb339.Controls.Add(Me.Label259)
        Me.Groupb339.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb339.Location = New System.Drawing.Point(6, 260)
        Me.Groupb339.Name = "Groupb339"
        Me.Groupb339.Size = New System.Drawing.Size(380, 166)
        Me.Groupb339.TabIndex = 187
        Me.Groupb339.TabStop = False
        Me.Groupb339.Text = Nothing
        '
        'Radio_P66_02_Si
        '
        Me.Radio_P66_02_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P66_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P66_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P66_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P66_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P66_02_Si.Location = New System.Drawing.Point(16, 126)
        Me.Radio_P66_02_Si.Name = "Radio_P66_02_Si"
        Me.Radio_P66_02_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P66_02_Si.sPanel = "TPanel_P66_01"
        Me.Radio_P66_02_Si.TabIndex = 0
        Me.Radio_P66_02_Si.Tag = "1"
        Me.Radio_P66_02_Si.Text = "Si"
        '
        'Radio_P66_02_No
        '
        Me.Radio_P66_02_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P66_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P66_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P66_02_No.Checked = True
        Me.Radio_P66_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P66_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P66_02_No.Location = New System.Drawing.Point(16, 142)
        Me.Radio_P66_02_No.Name = "Radio_P66_02_No"
        Me.Radio_P66_02_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P66_02_No.TabIndex = 1
        Me.Radio_P66_02_No.TabStop = True
        Me.Radio_P66_02_No.Tag = "2"
        Me.Radio_P66_02_No.Text = "No"
        '
        'Label259
        '
        Me.Label259.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label259.Location = New System.Drawing.Point(8, 12)
        Me.Label259.Name = "Label259"
        Me.Label259.Size = New System.Drawing.Size(348, 74)
        Me.Label259.TabIndex = 73
        Me.Label259.Text = "¿Los soportes se anclarán en algún soporte de tipo estructural? (apartado 5.1.1.4" &
    ".2.2 HS4)"
        '
        'Panel_DB_HS4_67
        '
        Me.Panel_DB_HS4_67.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS4_67.Controls.Add(Me.Label257)
        Me.Panel_DB_HS4_67.Controls.Add(Me.Groupb343)
        Me.Panel_DB_HS4_67.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS4_67.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS4_67.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS4_67.Name = "Panel_DB_HS4_67"
        Me.Panel_DB_HS4_67.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS4_67.TabIndex = 571
        '
        'Label257
        '
        Me.Label257.BackColor = System.Drawing.Color.White
        Me.Label257.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label257.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label257.ForeColor = System.Drawing.Color.Black
        Me.Label257.Location = New System.Drawing.Point(5, 8)
        Me.Label257.Name = "Label257"
        Me.Label257.Size = New System.Drawing.Size(807, 40)
        Me.Label257.TabIndex = 128
        Me.Label257.Text = "Construcción (artículo 5). Sección HS 4 Suministro de agua"
        Me.Label257.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb343
        '
        Me.Groupb343.BackColor = System.Drawing.Color.White
        Me.Groupb343.BorderColor = System.Drawing.Color.Black
        Me.Groupb343.Controls.Add(Me.Groupb344)
        Me.Groupb343.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb343.Location = New System.Drawing.Point(4, 60)
        Me.Groupb343.Name = "Groupb343"
        Me.Groupb343.Size = New System.Drawing.Size(809, 456)
        Me.Groupb343.TabIndex = 139
        Me.Groupb343.TabStop = False
        Me.Groupb343.Text = "Ejecución (artículo 5.1)"
        '
        'Groupb344
        '
        Me.Groupb344.BackColor = System.Drawing.Color.White
        Me.Groupb344.BorderColor = System.Drawing.Color.Black
        Me.Groupb344.Controls.Add(Me.Groupb347)
        Me.Groupb344.Controls.Add(Me.Groupb348)
        Me.Groupb344.Controls.Add(Me.Groupb349)
        Me.Groupb344.Controls.Add(Me.Groupb345)
        Me.Groupb344.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb344.Location = New System.Drawing.Point(4, 22)
        Me.Groupb344.Name = "Groupb344"
        Me.Groupb344.Size = New System.Drawing.Size(801, 430)
        Me.Groupb344.TabIndex = 167
        Me.Groupb344.TabStop = False
        Me.Groupb344.Text = "Ejecución de los sistemas de medición del consumo. Contadores (artículo 5.1.2) (5" &
    ".1.2.1 Aloj. del contador general)"
        '
        'Groupb347
        '
        Me.Groupb347.BackColor = System.Drawing.Color.White
        Me.Groupb347.BorderColor = System.Drawing.Color.Black
        Me.Groupb347.Controls.Add(Me.Radio_P67_01_Si)
        Me.Groupb347.Controls.Add(Me.Radio_P67_01_No)
        Me.Groupb347.Controls.Add(Me.Control_advertencia_P67_01)
        Me.Groupb347.Controls.Add(Me.Label262)
        Me.Groupb347.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb347.Location = New System.Drawing.Point(4, 20)
        Me.Groupb347.Name = "Groupb347"
        Me.Groupb347.Size = New System.Drawing.Size(793, 100)
        Me.Groupb347.TabIndex = 166
        Me.Groupb347.TabStop = False
        Me.Groupb347.Text = Nothing
        '
        'Radio_P67_01_Si
        '
        Me.Radio_P67_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P67_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P67_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P67_01_Si.Checked = True
        Me.Radio_P67_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P67_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P67_01_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P67_01_Si.Name = "Radio_P67_01_Si"
        Me.Radio_P67_01_Si.Size = New System.Drawing.Size(324, 19)
        Me.Radio_P67_01_Si.TabIndex = 0
        Me.Radio_P67_01_Si.TabStop = True
        Me.Radio_P67_01_Si.Tag = "1"
        Me.Radio_P67_01_Si.Text = "Si"
        '
        'Radio_P67_01_No
        '
        Me.Radio_P67_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P67_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P67_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P67_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P67_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P67_01_No.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P67_01_No.Name = "Radio_P67_01_No"
        Me.Radio_P67_01_No.sAdvertencia = "Control_advertencia_P67_01"
        Me.Radio_P67_01_No.Size = New System.Drawing.Size(324, 19)
        Me.Radio_P67_01_No.TabIndex = 1
        Me.Radio_P67_01_No.Tag = "2"
        Me.Radio_P67_01_No.Text = "No"
        '
        'Control_advertencia_P67_01
        '
        Me.Control_advertencia_P67_01.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P67_01.BackColor = System.Drawing.Color.White
        Me.Control_advertencia_P67_01.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia_P67_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P67_01.Location = New System.Drawing.Point(764, 72)
        Me.Control_advertencia_P67_01.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones  (apartado 5.1.2.1.1 HS4)""."
        Me.Control_advertencia_P67_01.Name = "Control_advertencia_P67_01"
        Me.Control_advertencia_P67_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P67_01.TabIndex = 75
        Me.Control_advertencia_P67_01.Visible = False
        '
        'Label262
        '
        Me.Label262.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label262.Location = New System.Drawing.Point(8, 12)
        Me.Label262.Name = "Label262"
        Me.Label262.Size = New System.Drawing.Size(746, 44)
        Me.Label262.TabIndex = 73
        Me.Label262.Text = "¿La cámara o arqueta de alojamiento estará construida de tal forma que una fuga d" &
    "e agua en la instalación no afecte al resto del edificio. A tal fin, estará impe" &
    "rmeabilizada y contará con un desagüe en su piso o fondo que garantice la evacua" &
    "ción del caudal de agua máximo previsto en la acometida? (apartado 5.1.2.1.1 HS4" &
    ") "
        '
        'Groupb348
        '
        Me.Groupb348.BackColor = System.Drawing.Color.White
        Me.Groupb348.BorderColor = System.Drawing.Color.Black
        Me.Groupb348.Controls.Add(Me.Radio_P67_02_Si)
        Me.Groupb348.Controls.Add(Me.Radio_P67_02_No)
        Me.Groupb348.Controls.Add(Me.Control_advertencia_P67_02)
        Me.Groupb348.Controls.Add(Me.Label263)
        Me.Groupb348.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb348.Location = New System.Drawing.Point(4, 116)
        Me.Groupb348.Name = "Groupb348"
        Me.Groupb348.Size = New System.Drawing.Size(793, 84)
        Me.Groupb348.TabIndex = 189
        Me.Groupb348.TabStop = False
        Me.Groupb348.Text = Nothing
        '
        'Radio_P67_02_Si
        '
        Me.Radio_P67_02_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P67_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P67_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P67_02_Si.Checked = True
        Me.Radio_P67_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P67_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P67_02_Si.Location = New System.Drawing.Point(16, 44)
        Me.Radio_P67_02_Si.Name = "Radio_P67_02_Si"
        Me.Radio_P67_02_Si.Size = New System.Drawing.Size(324, 19)
        Me.Radio_P67_02_Si.TabIndex = 0
        Me.Radio_P67_02_Si.TabStop = True
        Me.Radio_P67_02_Si.Tag = "1"
        Me.Radio_P67_02_Si.Text = "Si"
        '
        'Radio_P67_02_No
        '
        Me.Radio_P67_02_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P67_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P67_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P67_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P67_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P67_02_No.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P67_02_No.Name = "Radio_P67_02_No"
        Me.Radio_P67_02_No.sAdvertencia = "Control_advertencia_P67_02"
        Me.Radio_P67_02_No.Size = New System.Drawing.Size(324, 19)
        Me.Radio_P67_02_No.TabIndex = 1
        Me.Radio_P67_02_No.Tag = "2"
        Me.Radio_P67_02_No.Text = "No"
        '
        'Control_advertencia_P67_02
        '
        Me.Control_advertencia_P67_02.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P67_02.BackColor = System.Drawing.Color.White
        Me.Control_advertencia_P67_02.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia_P67_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P67_02.Location = New System.Drawing.Point(764, 56)
        Me.Control_advertencia_P67_02.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones  (apartado 5.1.2.1.1 HS4)""."
        Me.Control_advertencia_P67_02.Name = "Control_advertencia_P67_02"
        Me.Control_advertencia_P67_02.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P67_02.TabIndex = 75
        Me.Control_advertencia_P67_02.Visible = False
        '
        'Label263
        '
        Me.Label263.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label263.Location = New System.Drawing.Point(8, 12)
        Me.Label263.Name = "Label263"
        Me.Label263.Size = New System.Drawing.Size(746, 30)
        Me.Label263.TabIndex = 73
        Me.Label263.Text = "¿El desagüe lo conformará un sumidero de tipo sifónico provisto de rejilla de ace" &
    "ro inoxidable recibida en la superficie de dicho fondo o piso? (apartado 5.1.2.1" &
    ".1 HS4)"
        '
        'Groupb349
        '
        Me.Groupb349.BackColor = System.Drawing.Color.White
        Me.Groupb349.BorderColor = System.Drawing.Color.Black
        Me.Groupb349.Controls.Add(Me.Radio_P67_03_Si)
        Me.Groupb349.Controls.Add(Me.Radio_P67_03_No)
        Me.Groupb349.Controls.Add(Me.Control_advertencia_P67_03)
        Me.Groupb349.Controls.Add(Me.Label264)
        Me.Groupb349.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb349.Location = New System.Drawing.Point(4, 196)
        Me.Groupb349.Name = "Groupb349"
        Me.Groupb349.Size = New System.Drawing.Size(793, 84)
        Me.Groupb349.TabIndex = 190
        Me.Groupb349.TabStop = False
        Me.Groupb349.Text = Nothing
        '
        'Radio_P67_03_Si
        '
        Me.Radio_P67_03_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P67_03_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P67_03_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P67_03_Si.Checked = True
        Me.Radio_P67_03_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P67_03_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P67_03_Si.Location = New System.Drawing.Point(16, 44)
        Me.Radio_P67_03_Si.Name = "Radio_P67_03_Si"
        Me.Radio_P67_03_Si.Size = New System.Drawing.Size(324, 19)
        Me.Radio_P67_03_Si.TabIndex = 0
        Me.Radio_P67_03_Si.TabStop = True
        Me.Radio_P67_03_Si.Tag = "1"
        Me.Radio_P67_03_Si.Text = "Si"
        '
        'Radio_P67_03_No
        '
        Me.Radio_P67_03_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P67_03_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P67_03_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P67_03_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P67_03_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P67_03_No.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P67_03_No.Name = "Radio_P67_03_No"
        Me.Radio_P67_03_No.sAdvertencia = "Control_advertencia_P67_03"
        Me.Radio_P67_03_No.Size = New System.Drawing.Size(324, 19)
        Me.Radio_P67_03_No.TabIndex = 1
        Me.Radio_P67_03_No.Tag = "2"
        Me.Radio_P67_03_No.Text = "No"
        '
        'Control_advertencia_P67_03
        '
        Me.Control_advertencia_P67_03.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P67_03.BackColor = System.Drawing.Color.White
        Me.Control_advertencia_P67_03.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia_P67_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P67_03.Location = New System.Drawing.Point(764, 56)
        Me.Control_advertencia_P67_03.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones  (apartado 5.1.2.1.1 HS4)""."
        Me.Control_advertencia_P67_03.Name = "Control_advertencia_P67_03"
        Me.Control_advertencia_P67_03.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P67_03.TabIndex = 75
        Me.Control_advertencia_P67_03.Visible = False
        '
        'Label264
        '
        Me.Label264.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub

End Class
