Partial Class Form_Codigo_Tecnico_DB_HS_S4
    Inherits formulario_resx.form_resx

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart16()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_Codigo_Tecnico_DB_HS_S4))
        '
        'Lbl_axuda_P29_01
        '
        Me.Lbl_axuda_P29_01.Image = CType(resources.GetObject("Lbl_axuda_P29_01.Image"), System.Drawing.Image)
        Me.Lbl_axuda_P29_01.Location = New System.Drawing.Point(350, 12)
        Me.Lbl_axuda_P29_01.Name = "Lbl_axuda_P29_01"
        Me.Lbl_axuda_P29_01.Size = New System.Drawing.Size(26, 26)
        Me.Lbl_axuda_P29_01.TabIndex = 348
        Me.Lbl_axuda_P29_01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Radio_P29_01_Si_01_Si
        '
        Me.Radio_P29_01_Si_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P29_01_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P29_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P29_01_Si_01_Si.Checked = True
        Me.Radio_P29_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P29_01_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P29_01_Si_01_Si.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P29_01_Si_01_Si.Name = "Radio_P29_01_Si_01_Si"
        Me.Radio_P29_01_Si_01_Si.Size = New System.Drawing.Size(302, 19)
        Me.Radio_P29_01_Si_01_Si.TabIndex = 77
        Me.Radio_P29_01_Si_01_Si.TabStop = True
        Me.Radio_P29_01_Si_01_Si.Tag = "1"
        Me.Radio_P29_01_Si_01_Si.Text = "SÍ se cumplirán esas condiciones (Ver info)"
        '
        'Radio_P29_01_Si_01_No
        '
        Me.Radio_P29_01_Si_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P29_01_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P29_01_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P29_01_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P29_01_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P29_01_Si_01_No.Location = New System.Drawing.Point(16, 92)
        Me.Radio_P29_01_Si_01_No.Name = "Radio_P29_01_Si_01_No"
        Me.Radio_P29_01_Si_01_No.sAdvertencia = "Control_advertencia_P29_01"
        Me.Radio_P29_01_Si_01_No.Size = New System.Drawing.Size(302, 19)
        Me.Radio_P29_01_Si_01_No.TabIndex = 78
        Me.Radio_P29_01_Si_01_No.Tag = "2"
        Me.Radio_P29_01_Si_01_No.Text = "NO se cumplirán esas condiciones"
        '
        'Control_advertencia_P29_01
        '
        Me.Control_advertencia_P29_01.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P29_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P29_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P29_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P29_01.Location = New System.Drawing.Point(352, 88)
        Me.Control_advertencia_P29_01.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones (apartado 3.2.1.6.1.1 HS4)""."
        Me.Control_advertencia_P29_01.Name = "Control_advertencia_P29_01"
        Me.Control_advertencia_P29_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P29_01.TabIndex = 74
        Me.Control_advertencia_P29_01.Visible = False
        '
        'Label49
        '
        Me.Label49.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(8, 12)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(342, 60)
        Me.Label49.TabIndex = 73
        Me.Label49.Text = "¿El sistema no empeorará el agua suministrada y en ningún caso incumplirá con los v" & _
            "alores paramétricos establecidos en el Anexo I del Real Decreto 140/2003? (aparta" & _
            "do 3.2.1.6.1 HS4)"
        '
        'TPanel_P29_01
        '
        Me.TPanel_P29_01.Alto_fijo = 107
        Me.TPanel_P29_01.Ancho_fijo = 378
        Me.TPanel_P29_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P29_01.Controls.Add(Me.Groupb119)
        Me.TPanel_P29_01.DATO10 = Nothing
        Me.TPanel_P29_01.DATO11 = Nothing
        Me.TPanel_P29_01.DATO11a = Nothing
        Me.TPanel_P29_01.DATO12 = Nothing
        Me.TPanel_P29_01.DATO3 = Nothing
        Me.TPanel_P29_01.DATO8 = Nothing
        Me.TPanel_P29_01.DATO9 = Nothing
        Me.TPanel_P29_01.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P29_01.Location = New System.Drawing.Point(5, 28)
        Me.TPanel_P29_01.Name = "TPanel_P29_01"
        Me.TPanel_P29_01.Size = New System.Drawing.Size(378, 107)
        Me.TPanel_P29_01.TabIndex = 179
        '
        'Groupb119
        '
        Me.Groupb119.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb119.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb119.Controls.Add(Me.Radio_P29_01_Si)
        Me.Groupb119.Controls.Add(Me.Radio_P29_01_No)
        Me.Groupb119.Controls.Add(Me.Label50)
        Me.Groupb119.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb119.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb119.Name = "Groupb119"
        Me.Groupb119.Size = New System.Drawing.Size(380, 116)
        Me.Groupb119.TabIndex = 166
        Me.Groupb119.TabStop = False
        Me.Groupb119.Text = Nothing
        '
        'Radio_P29_01_Si
        '
        Me.Radio_P29_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P29_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P29_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P29_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P29_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P29_01_Si.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P29_01_Si.Name = "Radio_P29_01_Si"
        Me.Radio_P29_01_Si.Size = New System.Drawing.Size(324, 19)
        Me.Radio_P29_01_Si.TabIndex = 0
        Me.Radio_P29_01_Si.Tag = "1"
        Me.Radio_P29_01_Si.Text = "Si"
        '
        'Radio_P29_01_No
        '
        Me.Radio_P29_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P29_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P29_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P29_01_No.Checked = True
        Me.Radio_P29_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P29_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P29_01_No.Location = New System.Drawing.Point(16, 92)
        Me.Radio_P29_01_No.Name = "Radio_P29_01_No"
        Me.Radio_P29_01_No.Size = New System.Drawing.Size(324, 19)
        Me.Radio_P29_01_No.TabIndex = 1
        Me.Radio_P29_01_No.TabStop = True
        Me.Radio_P29_01_No.Tag = "2"
        Me.Radio_P29_01_No.Text = "No"
        '
        'Label50
        '
        Me.Label50.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(8, 12)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(342, 60)
        Me.Label50.TabIndex = 73
        Me.Label50.Text = "¿Se instalará un sistema de tratamiento en la instalación interior? (apartado 3.2." & _
            "1.6.1 HS4)"
        '
        'Panel_DB_HS4_30
        '
        Me.Panel_DB_HS4_30.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS4_30.Controls.Add(Me.Label51)
        Me.Panel_DB_HS4_30.Controls.Add(Me.Groupb120)
        Me.Panel_DB_HS4_30.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS4_30.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS4_30.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS4_30.Name = "Panel_DB_HS4_30"
        Me.Panel_DB_HS4_30.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS4_30.TabIndex = 534
        '
        'Label51
        '
        Me.Label51.BackColor = System.Drawing.Color.White
        Me.Label51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label51.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.Color.Black
        Me.Label51.Location = New System.Drawing.Point(5, 8)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(807, 40)
        Me.Label51.TabIndex = 128
        Me.Label51.Text = "Diseño (artículo 3). Sección HS 4 Suministro de agua"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb120
        '
        Me.Groupb120.BackColor = System.Drawing.Color.White
        Me.Groupb120.BorderColor = System.Drawing.Color.Black
        Me.Groupb120.Controls.Add(Me.Groupb121)
        Me.Groupb120.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb120.Location = New System.Drawing.Point(4, 60)
        Me.Groupb120.Name = "Groupb120"
        Me.Groupb120.Size = New System.Drawing.Size(809, 456)
        Me.Groupb120.TabIndex = 139
        Me.Groupb120.TabStop = False
        Me.Groupb120.Text = "Elementos que componen la instalación (artículo 3.2)"
        '
        'Groupb121
        '
        Me.Groupb121.BackColor = System.Drawing.Color.White
        Me.Groupb121.BorderColor = System.Drawing.Color.Black
        Me.Groupb121.Controls.Add(Me.TPanel_P30_04)
        Me.Groupb121.Controls.Add(Me.TPanel_P30_03)
        Me.Groupb121.Controls.Add(Me.TPanel_P30_02)
        Me.Groupb121.Controls.Add(Me.TPanel_P30_01)
        Me.Groupb121.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb121.Location = New System.Drawing.Point(4, 22)
        Me.Groupb121.Name = "Groupb121"
        Me.Groupb121.Size = New System.Drawing.Size(801, 430)
        Me.Groupb121.TabIndex = 167
        Me.Groupb121.TabStop = False
        Me.Groupb121.Text = "Red de agua fría (artículo 3.2.1)  (3.2.1.6 Sistemas de tratamiento de agua)"
        '
        'TPanel_P30_04
        '
        Me.TPanel_P30_04.Alto_fijo = 77
        Me.TPanel_P30_04.Ancho_fijo = 791
        Me.TPanel_P30_04.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P30_04.Controls.Add(Me.Groupb124)
        Me.TPanel_P30_04.DATO10 = Nothing
        Me.TPanel_P30_04.DATO11 = Nothing
        Me.TPanel_P30_04.DATO11a = Nothing
        Me.TPanel_P30_04.DATO12 = Nothing
        Me.TPanel_P30_04.DATO3 = Nothing
        Me.TPanel_P30_04.DATO8 = Nothing
        Me.TPanel_P30_04.DATO9 = Nothing
        Me.TPanel_P30_04.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P30_04.Location = New System.Drawing.Point(5, 274)
        Me.TPanel_P30_04.Name = "TPanel_P30_04"
        Me.TPanel_P30_04.Size = New System.Drawing.Size(791, 77)
        Me.TPanel_P30_04.TabIndex = 188
        '
        'Groupb124
        '
        Me.Groupb124.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb124.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb124.Controls.Add(Me.Control_advertencia_P30_04)
        Me.Groupb124.Controls.Add(Me.Radio_P30_04_Si)
        Me.Groupb124.Controls.Add(Me.Radio_P30_04_No)
        Me.Groupb124.Controls.Add(Me.Label54)
        Me.Groupb124.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb124.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb124.Name = "Groupb124"
        Me.Groupb124.Size = New System.Drawing.Size(793, 86)
        Me.Groupb124.TabIndex = 166
        Me.Groupb124.TabStop = False
        Me.Groupb124.Text = Nothing
        '
        'Control_advertencia_P30_04
        '
        Me.Control_advertencia_P30_04.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P30_04.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P30_04.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P30_04.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P30_04.Location = New System.Drawing.Point(764, 58)
        Me.Control_advertencia_P30_04.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones (apartado 3.2.1.6.4 HS4)""."
        Me.Control_advertencia_P30_04.Name = "Control_advertencia_P30_04"
        Me.Control_advertencia_P30_04.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P30_04.TabIndex = 75
        Me.Control_advertencia_P30_04.Visible = False
        '
        'Radio_P30_04_Si
        '
        Me.Radio_P30_04_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P30_04_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P30_04_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P30_04_Si.Checked = True
        Me.Radio_P30_04_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P30_04_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P30_04_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P30_04_Si.Name = "Radio_P30_04_Si"
        Me.Radio_P30_04_Si.Size = New System.Drawing.Size(324, 19)
        Me.Radio_P30_04_Si.TabIndex = 0
        Me.Radio_P30_04_Si.TabStop = True
        Me.Radio_P30_04_Si.Tag = "1"
        Me.Radio_P30_04_Si.Text = "Si"
        '
        'Radio_P30_04_No
        '
        Me.Radio_P30_04_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P30_04_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P30_04_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P30_04_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P30_04_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P30_04_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P30_04_No.Name = "Radio_P30_04_No"
        Me.Radio_P30_04_No.sAdvertencia = "Control_advertencia_P30_04"
        Me.Radio_P30_04_No.Size = New System.Drawing.Size(324, 19)
        Me.Radio_P30_04_No.TabIndex = 1
        Me.Radio_P30_04_No.Tag = "2"
        Me.Radio_P30_04_No.Text = "No"
        '
        'Label54
        '
        Me.Label54.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(8, 12)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(746, 30)
        Me.Label54.TabIndex = 73
        Me.Label54.Text = "¿La entrada al local destinado a su almacenamiento estará dotada de un sistema par" & _
            "a que el acceso sea restringido a las personas autorizadas para su manipulación?" & _
            "  (apartado 3.2.1.6.4 HS4)"
        '
        'TPanel_P30_03
        '
        Me.TPanel_P30_03.Alto_fijo = 77
        Me.TPanel_P30_03.Ancho_fijo = 791
        Me.TPanel_P30_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P30_03.Controls.Add(Me.Groupb126)
        Me.TPanel_P30_03.DATO10 = Nothing
        Me.TPanel_P30_03.DATO11 = Nothing
        Me.TPanel_P30_03.DATO11a = Nothing
        Me.TPanel_P30_03.DATO12 = Nothing
        Me.TPanel_P30_03.DATO3 = Nothing
        Me.TPanel_P30_03.DATO8 = Nothing
        Me.TPanel_P30_03.DATO9 = Nothing
        Me.TPanel_P30_03.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P30_03.Location = New System.Drawing.Point(5, 192)
        Me.TPanel_P30_03.Name = "TPanel_P30_03"
        Me.TPanel_P30_03.Size = New System.Drawing.Size(791, 77)
        Me.TPanel_P30_03.TabIndex = 187
        '
        'Groupb126
        '
        Me.Groupb126.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb126.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb126.Controls.Add(Me.Control_advertencia_P30_03)
        Me.Groupb126.Controls.Add(Me.Radio_P30_03_Si)
        Me.Groupb126.Controls.Add(Me.Radio_P30_03_No)
        Me.Groupb126.Controls.Add(Me.Label56)
        Me.Groupb126.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb126.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb126.Name = "Groupb126"
        Me.Groupb126.Size = New System.Drawing.Size(793, 86)
        Me.Groupb126.TabIndex = 166
        Me.Groupb126.TabStop = False
        Me.Groupb126.Text = Nothing
        '
        'Control_advertencia_P30_03
        '
        Me.Control_advertencia_P30_03.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P30_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P30_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P30_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P30_03.Location = New System.Drawing.Point(764, 58)
        Me.Control_advertencia_P30_03.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones (apartado 3.2.1.6.4 HS4)""."
        Me.Control_advertencia_P30_03.Name = "Control_advertencia_P30_03"
        Me.Control_advertencia_P30_03.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P30_03.TabIndex = 75
        Me.Control_advertencia_P30_03.Visible = False
        '
        'Radio_P30_03_Si
        '
        Me.Radio_P30_03_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P30_03_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P30_03_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P30_03_Si.Checked = True
        Me.Radio_P30_03_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P30_03_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P30_03_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P30_03_Si.Name = "Radio_P30_03_Si"
        Me.Radio_P30_03_Si.Size = New System.Drawing.Size(324, 19)
        Me.Radio_P30_03_Si.TabIndex = 0
        Me.Radio_P30_03_Si.TabStop = True
        Me.Radio_P30_03_Si.Tag = "1"
        Me.Radio_P30_03_Si.Text = "Si"
        '
        'Radio_P30_03_No
        '
        Me.Radio_P30_03_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P30_03_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P30_03_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P30_03_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P30_03_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P30_03_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P30_03_No.Name = "Radio_P30_03_No"
        Me.Radio_P30_03_No.sAdvertencia = "Control_advertencia_P30_03"
        Me.Radio_P30_03_No.Size = New System.Drawing.Size(324, 19)
        Me.Radio_P30_03_No.TabIndex = 1
        Me.Radio_P30_03_No.Tag = "2"
        Me.Radio_P30_03_No.Text = "No"
        '
        'Label56
        '
        Me.Label56.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(8, 12)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(746, 30)
        Me.Label56.TabIndex = 73
        Me.Label56.Text = "¿Los productos químicos utilizados en el proceso se almacenarán en condiciones de " & _
            "seguridad en función de su naturaleza y su forma de utilización? (apartado 3.2.1." & _
            "6.4 HS4)"
        '
        'TPanel_P30_02
        '
        Me.TPanel_P30_02.Alto_fijo = 77
        Me.TPanel_P30_02.Ancho_fijo = 791
        Me.TPanel_P30_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P30_02.Controls.Add(Me.Groupb122)
        Me.TPanel_P30_02.DATO10 = Nothing
        Me.TPanel_P30_02.DATO11 = Nothing
        Me.TPanel_P30_02.DATO11a = Nothing
        Me.TPanel_P30_02.DATO12 = Nothing
        Me.TPanel_P30_02.DATO3 = Nothing
        Me.TPanel_P30_02.DATO8 = Nothing
        Me.TPanel_P30_02.DATO9 = Nothing
        Me.TPanel_P30_02.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P30_02.Location = New System.Drawing.Point(5, 110)
        Me.TPanel_P30_02.Name = "TPanel_P30_02"
        Me.TPanel_P30_02.Size = New System.Drawing.Size(791, 77)
        Me.TPanel_P30_02.TabIndex = 186
        '
        'Groupb122
        '
        Me.Groupb122.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb122.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb122.Controls.Add(Me.Control_advertencia_P30_02)
        Me.Groupb122.Controls.Add(Me.Radio_P30_02_Si)
        Me.Groupb122.Controls.Add(Me.Radio_P30_02_No)
        Me.Groupb122.Controls.Add(Me.Label52)
        Me.Groupb122.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb122.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb122.Name = "Groupb122"
        Me.Groupb122.Size = New System.Drawing.Size(793, 86)
        Me.Groupb122.TabIndex = 166
        Me.Groupb122.TabStop = False
        Me.Groupb122.Text = Nothing
        '
        'Control_advertencia_P30_02
        '
        Me.Control_advertencia_P30_02.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P30_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P30_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P30_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P30_02.Location = New System.Drawing.Point(764, 58)
        Me.Control_advertencia_P30_02.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones (apartado 3.2.1.6.3.3 HS4)""."
        Me.Control_advertencia_P30_02.Name = "Control_advertencia_P30_02"
        Me.Control_advertencia_P30_02.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P30_02.TabIndex = 75
        Me.Control_advertencia_P30_02.Visible = False
        '
        'Radio_P30_02_Si
        '
        Me.Radio_P30_02_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P30_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P30_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P30_02_Si.Checked = True
        Me.Radio_P30_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P30_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P30_02_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P30_02_Si.Name = "Radio_P30_02_Si"
        Me.Radio_P30_02_Si.Size = New System.Drawing.Size(324, 19)
        Me.Radio_P30_02_Si.TabIndex = 0
        Me.Radio_P30_02_Si.TabStop = True
        Me.Radio_P30_02_Si.Tag = "1"
        Me.Radio_P30_02_Si.Text = "Si"
        '
        'Radio_P30_02_No
        '
        Me.Radio_P30_02_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P30_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P30_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P30_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P30_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P30_02_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P30_02_No.Name = "Radio_P30_02_No"
        Me.Radio_P30_02_No.sAdvertencia = "Control_advertencia_P30_02"
        Me.Radio_P30_02_No.Size = New System.Drawing.Size(324, 19)
        Me.Radio_P30_02_No.TabIndex = 1
        Me.Radio_P30_02_No.Tag = "2"
        Me.Radio_P30_02_No.Text = "No"
        '
        'Label52
        '
        Me.Label52.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(8, 12)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(746, 30)
        Me.Label52.TabIndex = 73
        Me.Label52.Text = "¿Los equipos de tratamiento deben dispondrán de un contador que permita medir, a " & _
            "su entrada, el agua utilizada para su mantenimiento?  (apartado 3.2.1.6.3.3 HS4)"
        '
        'TPanel_P30_01
        '
        Me.TPanel_P30_01.Alto_fijo = 77
        Me.TPanel_P30_01.Ancho_fijo = 791
        Me.TPanel_P30_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P30_01.Controls.Add(Me.Groupb125)
        Me.TPanel_P30_01.DATO10 = Nothing
        Me.TPanel_P30_01.DATO11 = Nothing
        Me.TPanel_P30_01.DATO11a = Nothing
        Me.TPanel_P30_01.DATO12 = Nothing
        Me.TPanel_P30_01.DATO3 = Nothing
        Me.TPanel_P30_01.DATO8 = Nothing
        Me.TPanel_P30_01.DATO9 = Nothing
        Me.TPanel_P30_01.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P30_01.Location = New System.Drawing.Point(5, 28)
        Me.TPanel_P30_01.Name = "TPanel_P30_01"
        Me.TPanel_P30_01.Size = New System.Drawing.Size(791, 77)
        Me.TPanel_P30_01.TabIndex = 179
        '
        'Groupb125
        '
        Me.Groupb125.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb125.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb125.Controls.Add(Me.Control_advertencia_P30_01)
        Me.Groupb125.Controls.Add(Me.Radio_P30_01_Si)
        Me.Groupb125.Controls.Add(Me.Radio_P30_01_No)
        Me.Groupb125.Controls.Add(Me.Label55)
        Me.Groupb125.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb125.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb125.Name = "Groupb125"
        Me.Groupb125.Size = New System.Drawing.Size(793, 86)
        Me.Groupb125.TabIndex = 166
        Me.Groupb125.TabStop = False
        Me.Groupb125.Text = Nothing
        '
        'Control_advertencia_P30_01
        '
        Me.Control_advertencia_P30_01.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P30_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P30_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P30_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P30_01.Location = New System.Drawing.Point(764, 58)
        Me.Control_advertencia_P30_01.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones (apartado 3.2.1.6.3.1 HS4)""."
        Me.Control_advertencia_P30_01.Name = "Control_advertencia_P30_01"
        Me.Control_advertencia_P30_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P30_01.TabIndex = 75
        Me.Control_advertencia_P30_01.Visible = False
        '
        'Radio_P30_01_Si
        '
        Me.Radio_P30_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P30_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P30_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P30_01_Si.Checked = True
        Me.Radio_P30_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P30_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P30_01_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P30_01_Si.Name = "Radio_P30_01_Si"
        Me.Radio_P30_01_Si.Size = New System.Drawing.Size(324, 19)
        Me.Radio_P30_01_Si.TabIndex = 0
        Me.Radio_P30_01_Si.TabStop = True
        Me.Radio_P30_01_Si.Tag = "1"
        Me.Radio_P30_01_Si.Text = "Si"
        '
        'Radio_P30_01_No
        '
        Me.Radio_P30_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P30_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P30_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P30_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P30_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P30_01_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P30_01_No.Name = "Radio_P30_01_No"
        Me.Radio_P30_01_No.sAdvertencia = "Control_advertencia_P30_01"
        Me.Radio_P30_01_No.Size = New System.Drawing.Size(324, 19)
        Me.Radio_P30_01_No.TabIndex = 1
        Me.Radio_P30_01_No.Tag = "2"
        Me.Radio_P30_01_No.Text = "No"
        '
        'Label55
        '
        Me.Label55.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(8, 12)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(746, 30)
        Me.Label55.TabIndex = 73
        Me.Label55.Text = "¿Los sistemas de tratamiento estarán dotados de dispositivos de medida que permit" & _
            "an comprobar la eficacia prevista en el tratamiento del agua?  (apartado 3.2.1.6." & _
            "3.2 HS4)"
        '
        'Panel_DB_HS4_31
        '
        Me.Panel_DB_HS4_31.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS4_31.Controls.Add(Me.Label60)
        Me.Panel_DB_HS4_31.Controls.Add(Me.Groupb130)
        Me.Panel_DB_HS4_31.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS4_31.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS4_31.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS4_31.Name = "Panel_DB_HS4_31"
        Me.Panel_DB_HS4_31.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS4_31.TabIndex = 535
        '
        'Label60
        '
        Me.Label60.BackColor = System.Drawing.Color.White
        Me.Label60.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label60.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.ForeColor = System.Drawing.Color.Black
        Me.Label60.Location = New System.Drawing.Point(5, 8)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(807, 40)
        Me.Label60.TabIndex = 128
        Me.Label60.Text = "Diseño (artículo 3). Sección HS 4 Suministro de agua"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb130
        '
        Me.Groupb130.BackColor = System.Drawing.Color.White
        Me.Groupb130.BorderColor = System.Drawing.Color.Black
        Me.Groupb130.Controls.Add(Me.Groupb131)
        Me.Groupb130.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb130.Location = New System.Drawing.Point(4, 60)
        Me.Groupb130.Name = "Groupb130"
        Me.Groupb130.Size = New System.Drawing.Size(809, 456)
        Me.Groupb130.TabIndex = 139
        Me.Groupb130.TabStop = False
        Me.Groupb130.Text = "Elementos que componen la instalación (artículo 3.2)"
        '
        'Groupb131
        '
        Me.Groupb131.BackColor = System.Drawing.Color.White
        Me.Groupb131.BorderColor = System.Drawing.Color.Black
        Me.Groupb131.Controls.Add(Me.TPanel_P31_04)
        Me.Groupb131.Controls.Add(Me.TPanel_P31_03)
        Me.Groupb131.Controls.Add(Me.TPanel_P31_02)
        Me.Groupb131.Controls.Add(Me.TPanel_P31_01)
        Me.Groupb131.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb131.Location = New System.Drawing.Point(4, 22)
        Me.Groupb131.Name = "Groupb131"
        Me.Groupb131.Size = New System.Drawing.Size(801, 430)
        Me.Groupb131.TabIndex = 167
        Me.Groupb131.TabStop = False
        Me.Groupb131.Text = "Red de agua fría (artículo 3.2.1)  (3.2.1.6 Sistemas de tratamiento de agua)"
        '
        'TPanel_P31_04
        '
        Me.TPanel_P31_04.Alto_fijo = 77
        Me.TPanel_P31_04.Ancho_fijo = 791
        Me.TPanel_P31_04.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P31_04.Controls.Add(Me.Groupb132)
        Me.TPanel_P31_04.DATO10 = Nothing
        Me.TPanel_P31_04.DATO11 = Nothing
        Me.TPanel_P31_04.DATO11a = Nothing
        Me.TPanel_P31_04.DATO12 = Nothing
        Me.TPanel_P31_04.DATO3 = Nothing
        Me.TPanel_P31_04.DATO8 = Nothing
        Me.TPanel_P31_04.DATO9 = Nothing
        Me.TPanel_P31_04.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P31_04.Location = New System.Drawing.Point(5, 284)
        Me.TPanel_P31_04.Name = "TPanel_P31_04"
        Me.TPanel_P31_04.Size = New System.Drawing.Size(791, 77)
        Me.TPanel_P31_04.TabIndex = 187
        '
        'Groupb132
        '
        Me.Groupb132.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb132.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb132.Controls.Add(Me.Radio_P31_04_Si)
        Me.Groupb132.Controls.Add(Me.Radio_P31_04_No)
        Me.Groupb132.Controls.Add(Me.Control_advertencia_P31_04)
        Me.Groupb132.Controls.Add(Me.Label61)
        Me.Groupb132.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb132.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb132.Name = "Groupb132"
        Me.Groupb132.Size = New System.Drawing.Size(793, 86)
        Me.Groupb132.TabIndex = 166
        Me.Groupb132.TabStop = False
        Me.Groupb132.Text = Nothing
        '
        'Radio_P31_04_Si
        '
        Me.Radio_P31_04_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P31_04_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P31_04_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P31_04_Si.Checked = True
        Me.Radio_P31_04_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P31_04_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P31_04_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P31_04_Si.Name = "Radio_P31_04_Si"
        Me.Radio_P31_04_Si.Size = New System.Drawing.Size(302, 19)
        Me.Radio_P31_04_Si.TabIndex = 0
        Me.Radio_P31_04_Si.TabStop = True
        Me.Radio_P31_04_Si.Tag = "1"
        Me.Radio_P31_04_Si.Text = "Si"
        '
        'Radio_P31_04_No
        '
        Me.Radio_P31_04_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P31_04_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P31_04_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P31_04_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P31_04_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P31_04_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P31_04_No.Name = "Radio_P31_04_No"
        Me.Radio_P31_04_No.sAdvertencia = "Control_advertencia_P31_04"
        Me.Radio_P31_04_No.Size = New System.Drawing.Size(302, 19)
        Me.Radio_P31_04_No.TabIndex = 1
        Me.Radio_P31_04_No.Tag = "2"
        Me.Radio_P31_04_No.Text = "No"
        '
        'Control_advertencia_P31_04
        '
        Me.Control_advertencia_P31_04.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P31_04.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P31_04.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P31_04.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P31_04.Location = New System.Drawing.Point(764, 58)
        Me.Control_advertencia_P31_04.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones (apartado 3.2.1.6.5 HS4)""."
        Me.Control_advertencia_P31_04.Name = "Control_advertencia_P31_04"
        Me.Control_advertencia_P31_04.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P31_04.TabIndex = 74
        Me.Control_advertencia_P31_04.Visible = False
        '
        'Label61
        '
        Me.Label61.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.Location = New System.Drawing.Point(8, 12)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(750, 30)
        Me.Label61.TabIndex = 73
        Me.Label61.Text = "¿El local dispondrá de desagüe a la red general de saneamiento del inmueble, así c" & _
            "omo un grifo o toma de suministro de agua? (apartado 3.2.1.6.5 HS4)"
        '
        'TPanel_P31_03
        '
        Me.TPanel_P31_03.Alto_fijo = 77
        Me.TPanel_P31_03.Ancho_fijo = 791
        Me.TPanel_P31_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P31_03.Controls.Add(Me.Groupb133)
        Me.TPanel_P31_03.DATO10 = Nothing
        Me.TPanel_P31_03.DATO11 = Nothing
        Me.TPanel_P31_03.DATO11a = Nothing
        Me.TPanel_P31_03.DATO12 = Nothing
        Me.TPanel_P31_03.DATO3 = Nothing
        Me.TPanel_P31_03.DATO8 = Nothing
        Me.TPanel_P31_03.DATO9 = Nothing
        Me.TPanel_P31_03.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P31_03.Location = New System.Drawing.Point(5, 202)
        Me.TPanel_P31_03.Name = "TPanel_P31_03"
        Me.TPanel_P31_03.Size = New System.Drawing.Size(791, 77)
        Me.TPanel_P31_03.TabIndex = 186
        '
        'Groupb133
        '
        Me.Groupb133.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb133.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb133.Controls.Add(Me.Radio_P31_03_Si)
    End Sub

End Class
