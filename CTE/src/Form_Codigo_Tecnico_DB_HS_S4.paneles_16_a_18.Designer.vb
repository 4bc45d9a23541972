Partial Class Form_Codigo_Tecnico_DB_HS_S4
    Inherits formulario_resx.form_resx

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        'Radio_P15_01_Si
        '
        Me.Radio_P15_01_Si.TabIndex = 0
        Me.Radio_P15_01_Si.TabStop = True
        Me.Radio_P15_01_Si.Tag = "1"
        Me.Radio_P15_01_Si.Text = "Si"
        '
        'Radio_P15_01_No
        '
        Me.Radio_P15_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P15_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P15_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P15_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P15_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P15_01_No.Location = New System.Drawing.Point(16, 118)
        Me.Radio_P15_01_No.Name = "Radio_P15_01_No"
        Me.Radio_P15_01_No.sAdvertencia = "Control_advertencia_P15_01"
        Me.Radio_P15_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P15_01_No.TabIndex = 1
        Me.Radio_P15_01_No.Tag = "2"
        Me.Radio_P15_01_No.Text = "No"
        '
        'Control_advertencia_P15_01
        '
        Me.Control_advertencia_P15_01.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P15_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P15_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P15_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P15_01.Location = New System.Drawing.Point(765, 114)
        Me.Control_advertencia_P15_01.mensaxe = "ADVERTENCIA: ""Debe disponer al menos de los elementos indicados (apartado 3.2.1.1" & _
            ".1 HS4)""."
        Me.Control_advertencia_P15_01.Name = "Control_advertencia_P15_01"
        Me.Control_advertencia_P15_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P15_01.TabIndex = 74
        Me.Control_advertencia_P15_01.Visible = False
        '
        'Lbl_P15_01
        '
        Me.Lbl_P15_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P15_01.Location = New System.Drawing.Point(8, 12)
        Me.Lbl_P15_01.Name = "Lbl_P15_01"
        Me.Lbl_P15_01.Size = New System.Drawing.Size(750, 16)
        Me.Lbl_P15_01.TabIndex = 73
        Me.Lbl_P15_01.Text = "¿La acometida dispondrá, como mínimo, de los elementos siguientes?: (apartado 3.2" & _
            ".1.1.1 HS4)"
        '
        'Panel_DB_HS4_16
        '
        Me.Panel_DB_HS4_16.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS4_16.Controls.Add(Me.Lbl_P16_titulo)
        Me.Panel_DB_HS4_16.Controls.Add(Me.Groupb51)
        Me.Panel_DB_HS4_16.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS4_16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS4_16.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS4_16.Name = "Panel_DB_HS4_16"
        Me.Panel_DB_HS4_16.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS4_16.TabIndex = 520
        '
        'Lbl_P16_titulo
        '
        Me.Lbl_P16_titulo.BackColor = System.Drawing.Color.White
        Me.Lbl_P16_titulo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_P16_titulo.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P16_titulo.ForeColor = System.Drawing.Color.Black
        Me.Lbl_P16_titulo.Location = New System.Drawing.Point(5, 8)
        Me.Lbl_P16_titulo.Name = "Lbl_P16_titulo"
        Me.Lbl_P16_titulo.Size = New System.Drawing.Size(807, 40)
        Me.Lbl_P16_titulo.TabIndex = 128
        Me.Lbl_P16_titulo.Text = "Diseño (artículo 3). Sección HS 4 Suministro de agua"
        Me.Lbl_P16_titulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb51
        '
        Me.Groupb51.BackColor = System.Drawing.Color.White
        Me.Groupb51.BorderColor = System.Drawing.Color.Black
        Me.Groupb51.Controls.Add(Me.Groupb52)
        Me.Groupb51.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb51.Location = New System.Drawing.Point(4, 60)
        Me.Groupb51.Name = "Groupb51"
        Me.Groupb51.Size = New System.Drawing.Size(809, 456)
        Me.Groupb51.TabIndex = 139
        Me.Groupb51.TabStop = False
        Me.Groupb51.Text = "Elementos que componen la instalación (artículo 3.2)"
        '
        'Groupb52
        '
        Me.Groupb52.BackColor = System.Drawing.Color.White
        Me.Groupb52.BorderColor = System.Drawing.Color.Black
        Me.Groupb52.Controls.Add(Me.Groupb201)
        Me.Groupb52.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb52.Location = New System.Drawing.Point(4, 22)
        Me.Groupb52.Name = "Groupb52"
        Me.Groupb52.Size = New System.Drawing.Size(801, 430)
        Me.Groupb52.TabIndex = 167
        Me.Groupb52.TabStop = False
        Me.Groupb52.Text = "Red de agua fría (artículo 3.2.1)  (3.2.1.2 Instalación general) "
        '
        'Groupb201
        '
        Me.Groupb201.BackColor = System.Drawing.Color.White
        Me.Groupb201.BorderColor = System.Drawing.Color.Black
        Me.Groupb201.Controls.Add(Me.Label254)
        Me.Groupb201.Controls.Add(Me.Label255)
        Me.Groupb201.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb201.Location = New System.Drawing.Point(4, 20)
        Me.Groupb201.Name = "Groupb201"
        Me.Groupb201.Size = New System.Drawing.Size(793, 84)
        Me.Groupb201.TabIndex = 195
        Me.Groupb201.TabStop = False
        Me.Groupb201.Text = Nothing
        '
        'Label254
        '
        Me.Label254.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label254.Location = New System.Drawing.Point(26, 20)
        Me.Label254.Name = "Label254"
        Me.Label254.Size = New System.Drawing.Size(738, 60)
        Me.Label254.TabIndex = 107
        Me.Label254.Text = "La instalación general (conjunto de tuberías y elementos de control y regulación " & _
            "que enlazan la acometida con las instalaciones interiores particulares y las deri" & _
            "vaciones colectivas)  debe contener, en función del esquema adoptado, los element" & _
            "os que le correspondan de los que se citan en los apartados siguientes."
        '
        'Label255
        '
        Me.Label255.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label255.Location = New System.Drawing.Point(10, 20)
        Me.Label255.Name = "Label255"
        Me.Label255.Size = New System.Drawing.Size(16, 16)
        Me.Label255.TabIndex = 106
        Me.Label255.Text = "1."
        '
        'Panel_DB_HS4_17
        '
        Me.Panel_DB_HS4_17.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS4_17.Controls.Add(Me.Lbl_P17_titulo)
        Me.Panel_DB_HS4_17.Controls.Add(Me.Groupb53)
        Me.Panel_DB_HS4_17.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS4_17.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS4_17.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS4_17.Name = "Panel_DB_HS4_17"
        Me.Panel_DB_HS4_17.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS4_17.TabIndex = 521
        '
        'Lbl_P17_titulo
        '
        Me.Lbl_P17_titulo.BackColor = System.Drawing.Color.White
        Me.Lbl_P17_titulo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_P17_titulo.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P17_titulo.ForeColor = System.Drawing.Color.Black
        Me.Lbl_P17_titulo.Location = New System.Drawing.Point(5, 8)
        Me.Lbl_P17_titulo.Name = "Lbl_P17_titulo"
        Me.Lbl_P17_titulo.Size = New System.Drawing.Size(807, 40)
        Me.Lbl_P17_titulo.TabIndex = 128
        Me.Lbl_P17_titulo.Text = "Diseño (artículo 3). Sección HS 4 Suministro de agua"
        Me.Lbl_P17_titulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb53
        '
        Me.Groupb53.BackColor = System.Drawing.Color.White
        Me.Groupb53.BorderColor = System.Drawing.Color.Black
        Me.Groupb53.Controls.Add(Me.Groupb54)
        Me.Groupb53.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb53.Location = New System.Drawing.Point(4, 60)
        Me.Groupb53.Name = "Groupb53"
        Me.Groupb53.Size = New System.Drawing.Size(809, 456)
        Me.Groupb53.TabIndex = 139
        Me.Groupb53.TabStop = False
        Me.Groupb53.Text = "Elementos que componen la instalación (artículo 3.2)"
        '
        'Groupb54
        '
        Me.Groupb54.BackColor = System.Drawing.Color.White
        Me.Groupb54.BorderColor = System.Drawing.Color.Black
        Me.Groupb54.Controls.Add(Me.TPanel_P17_01)
        Me.Groupb54.Controls.Add(Me.TPanel_P17_01_02)
        Me.Groupb54.Controls.Add(Me.TPanel_P17_01_01)
        Me.Groupb54.Controls.Add(Me.TPanel_P17_01_03)
        Me.Groupb54.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb54.Location = New System.Drawing.Point(4, 22)
        Me.Groupb54.Name = "Groupb54"
        Me.Groupb54.Size = New System.Drawing.Size(801, 430)
        Me.Groupb54.TabIndex = 167
        Me.Groupb54.TabStop = False
        Me.Groupb54.Text = "Red de agua fría (artículo 3.2.1)  (3.2.1.2 Instalación general) "
        '
        'TPanel_P17_01
        '
        Me.TPanel_P17_01.Alto_fijo = 77
        Me.TPanel_P17_01.Ancho_fijo = 378
        Me.TPanel_P17_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P17_01.Controls.Add(Me.Groupb57)
        Me.TPanel_P17_01.DATO10 = Nothing
        Me.TPanel_P17_01.DATO11 = Nothing
        Me.TPanel_P17_01.DATO11a = Nothing
        Me.TPanel_P17_01.DATO12 = Nothing
        Me.TPanel_P17_01.DATO3 = Nothing
        Me.TPanel_P17_01.DATO8 = Nothing
        Me.TPanel_P17_01.DATO9 = Nothing
        Me.TPanel_P17_01.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P17_01.Location = New System.Drawing.Point(5, 28)
        Me.TPanel_P17_01.Name = "TPanel_P17_01"
        Me.TPanel_P17_01.Size = New System.Drawing.Size(378, 77)
        Me.TPanel_P17_01.TabIndex = 179
        '
        'Groupb57
        '
        Me.Groupb57.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb57.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb57.Controls.Add(Me.Control_interrogacion_P17_01)
        Me.Groupb57.Controls.Add(Me.Radio_P17_01_Si)
        Me.Groupb57.Controls.Add(Me.Radio_P17_01_No)
        Me.Groupb57.Controls.Add(Me.Lbl_P17_01)
        Me.Groupb57.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb57.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb57.Name = "Groupb57"
        Me.Groupb57.Size = New System.Drawing.Size(380, 86)
        Me.Groupb57.TabIndex = 166
        Me.Groupb57.TabStop = False
        Me.Groupb57.Text = Nothing
        '
        'Control_interrogacion_P17_01
        '
        Me.Control_interrogacion_P17_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion_P17_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion_P17_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_interrogacion_P17_01.Location = New System.Drawing.Point(350, 12)
        Me.Control_interrogacion_P17_01.mensaxe = "Contador general: aparato que mide la totalidad de los consumos producidos en el e" & _
            "dificio."
        Me.Control_interrogacion_P17_01.Name = "Control_interrogacion_P17_01"
        Me.Control_interrogacion_P17_01.Size = New System.Drawing.Size(26, 26)
        Me.Control_interrogacion_P17_01.TabIndex = 74
        '
        'Radio_P17_01_Si
        '
        Me.Radio_P17_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P17_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P17_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P17_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P17_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P17_01_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P17_01_Si.Name = "Radio_P17_01_Si"
        Me.Radio_P17_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P17_01_Si.TabIndex = 0
        Me.Radio_P17_01_Si.Tag = "1"
        Me.Radio_P17_01_Si.Text = "Si"
        '
        'Radio_P17_01_No
        '
        Me.Radio_P17_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P17_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P17_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P17_01_No.Checked = True
        Me.Radio_P17_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P17_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P17_01_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P17_01_No.Name = "Radio_P17_01_No"
        Me.Radio_P17_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P17_01_No.TabIndex = 1
        Me.Radio_P17_01_No.TabStop = True
        Me.Radio_P17_01_No.Tag = "2"
        Me.Radio_P17_01_No.Text = "No"
        '
        'Lbl_P17_01
        '
        Me.Lbl_P17_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P17_01.Location = New System.Drawing.Point(8, 12)
        Me.Lbl_P17_01.Name = "Lbl_P17_01"
        Me.Lbl_P17_01.Size = New System.Drawing.Size(342, 30)
        Me.Lbl_P17_01.TabIndex = 73
        Me.Lbl_P17_01.Text = "¿Se dispone armario o arqueta del contador general? (apartado 3.2.1.2.3 HS4) "
        '
        'TPanel_P17_01_02
        '
        Me.TPanel_P17_01_02.Alto_fijo = 77
        Me.TPanel_P17_01_02.Ancho_fijo = 378
        Me.TPanel_P17_01_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P17_01_02.Controls.Add(Me.Groupb58)
        Me.TPanel_P17_01_02.DATO10 = Nothing
        Me.TPanel_P17_01_02.DATO11 = Nothing
        Me.TPanel_P17_01_02.DATO11a = Nothing
        Me.TPanel_P17_01_02.DATO12 = Nothing
        Me.TPanel_P17_01_02.DATO3 = Nothing
        Me.TPanel_P17_01_02.DATO8 = Nothing
        Me.TPanel_P17_01_02.DATO9 = Nothing
        Me.TPanel_P17_01_02.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P17_01_02.Location = New System.Drawing.Point(418, 28)
        Me.TPanel_P17_01_02.Name = "TPanel_P17_01_02"
        Me.TPanel_P17_01_02.Size = New System.Drawing.Size(378, 77)
        Me.TPanel_P17_01_02.TabIndex = 183
        Me.TPanel_P17_01_02.Visible = False
        '
        'Groupb58
        '
        Me.Groupb58.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb58.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb58.Controls.Add(Me.Control_advertencia_P17_02)
        Me.Groupb58.Controls.Add(Me.Radio_P17_01_Si_02_Si)
        Me.Groupb58.Controls.Add(Me.Radio_P17_01_Si_02_No)
        Me.Groupb58.Controls.Add(Me.Lbl_P17_03)
        Me.Groupb58.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb58.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb58.Name = "Groupb58"
        Me.Groupb58.Size = New System.Drawing.Size(380, 86)
        Me.Groupb58.TabIndex = 166
        Me.Groupb58.TabStop = False
        Me.Groupb58.Text = Nothing
        '
        'Control_advertencia_P17_02
        '
        Me.Control_advertencia_P17_02.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P17_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P17_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P17_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P17_02.Location = New System.Drawing.Point(352, 58)
        Me.Control_advertencia_P17_02.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones (apartado 3.2.1.2.3.2 HS4)""."
        Me.Control_advertencia_P17_02.Name = "Control_advertencia_P17_02"
        Me.Control_advertencia_P17_02.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P17_02.TabIndex = 181
        Me.Control_advertencia_P17_02.Visible = False
        '
        'Radio_P17_01_Si_02_Si
        '
        Me.Radio_P17_01_Si_02_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P17_01_Si_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P17_01_Si_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P17_01_Si_02_Si.Checked = True
        Me.Radio_P17_01_Si_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P17_01_Si_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P17_01_Si_02_Si.Location = New System.Drawing.Point(18, 46)
        Me.Radio_P17_01_Si_02_Si.Name = "Radio_P17_01_Si_02_Si"
        Me.Radio_P17_01_Si_02_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P17_01_Si_02_Si.TabIndex = 178
        Me.Radio_P17_01_Si_02_Si.TabStop = True
        Me.Radio_P17_01_Si_02_Si.Tag = "1"
        Me.Radio_P17_01_Si_02_Si.Text = "Si"
        '
        'Radio_P17_01_Si_02_No
        '
        Me.Radio_P17_01_Si_02_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P17_01_Si_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P17_01_Si_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P17_01_Si_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P17_01_Si_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P17_01_Si_02_No.Location = New System.Drawing.Point(18, 62)
        Me.Radio_P17_01_Si_02_No.Name = "Radio_P17_01_Si_02_No"
        Me.Radio_P17_01_Si_02_No.sAdvertencia = "Control_advertencia_P17_02"
        Me.Radio_P17_01_Si_02_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P17_01_Si_02_No.TabIndex = 179
        Me.Radio_P17_01_Si_02_No.Tag = "2"
        Me.Radio_P17_01_Si_02_No.Text = "No"
        '
        'Lbl_P17_03
        '
        Me.Lbl_P17_03.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P17_03.Location = New System.Drawing.Point(8, 12)
        Me.Lbl_P17_03.Name = "Lbl_P17_03"
        Me.Lbl_P17_03.Size = New System.Drawing.Size(342, 30)
        Me.Lbl_P17_03.TabIndex = 73
        Me.Lbl_P17_03.Text = "¿La llave de salida permitirá la interrupción del suministro al edificio? (apartad" & _
            "o 3.2.1.2.3.2 HS4)"
        '
        'TPanel_P17_01_01
        '
        Me.TPanel_P17_01_01.Alto_fijo = 207
        Me.TPanel_P17_01_01.Ancho_fijo = 378
        Me.TPanel_P17_01_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P17_01_01.Controls.Add(Me.Groupb55)
        Me.TPanel_P17_01_01.DATO10 = Nothing
        Me.TPanel_P17_01_01.DATO11 = Nothing
        Me.TPanel_P17_01_01.DATO11a = Nothing
        Me.TPanel_P17_01_01.DATO12 = Nothing
        Me.TPanel_P17_01_01.DATO3 = Nothing
        Me.TPanel_P17_01_01.DATO8 = Nothing
        Me.TPanel_P17_01_01.DATO9 = Nothing
        Me.TPanel_P17_01_01.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P17_01_01.Location = New System.Drawing.Point(418, 206)
        Me.TPanel_P17_01_01.Name = "TPanel_P17_01_01"
        Me.TPanel_P17_01_01.Size = New System.Drawing.Size(378, 207)
        Me.TPanel_P17_01_01.TabIndex = 182
        Me.TPanel_P17_01_01.Visible = False
        '
        'Groupb55
        '
        Me.Groupb55.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb55.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb55.Controls.Add(Me.Control_informacion_P17_01)
        Me.Groupb55.Controls.Add(Me.Lbl_P17_02g)
        Me.Groupb55.Controls.Add(Me.Lbl_P17_02e)
        Me.Groupb55.Controls.Add(Me.Lbl_P17_02f)
        Me.Groupb55.Controls.Add(Me.Lbl_P17_02d)
        Me.Groupb55.Controls.Add(Me.Lbl_P17_02b)
        Me.Groupb55.Controls.Add(Me.Lbl_P17_02c)
        Me.Groupb55.Controls.Add(Me.Lbl_P17_02a)
        Me.Groupb55.Controls.Add(Me.Lbl_P17_02)
        Me.Groupb55.Controls.Add(Me.Radio_P17_01_Si_01_Si)
        Me.Groupb55.Controls.Add(Me.Radio_P17_01_Si_01_No)
        Me.Groupb55.Controls.Add(Me.Control_advertencia_P17_01)
        Me.Groupb55.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb55.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb55.Name = "Groupb55"
        Me.Groupb55.Size = New System.Drawing.Size(380, 216)
        Me.Groupb55.TabIndex = 166
        Me.Groupb55.TabStop = False
        Me.Groupb55.Text = Nothing
        '
        'Control_informacion_P17_01
        '
        Me.Control_informacion_P17_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P17_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P17_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P17_01.Location = New System.Drawing.Point(350, 12)
        Me.Control_informacion_P17_01.Name = "Control_informacion_P17_01"
        Me.Control_informacion_P17_01.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P17_01.TabIndex = 192
        '
        'Lbl_P17_02g
        '
        Me.Lbl_P17_02g.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P17_02g.Location = New System.Drawing.Point(26, 158)
        Me.Lbl_P17_02g.Name = "Lbl_P17_02g"
        Me.Lbl_P17_02g.Size = New System.Drawing.Size(318, 14)
        Me.Lbl_P17_02g.TabIndex = 191
        Me.Lbl_P17_02g.Text = "- una llave de salida."
        '
        'Lbl_P17_02e
        '
        Me.Lbl_P17_02e.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P17_02e.Location = New System.Drawing.Point(26, 130)
        Me.Lbl_P17_02e.Name = "Lbl_P17_02e"
        Me.Lbl_P17_02e.Size = New System.Drawing.Size(318, 14)
        Me.Lbl_P17_02e.TabIndex = 190
        Me.Lbl_P17_02e.Text = "- grifo o racor de prueba,"
        '
        'Lbl_P17_02f
        '
        Me.Lbl_P17_02f.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P17_02f.Location = New System.Drawing.Point(26, 144)
        Me.Lbl_P17_02f.Name = "Lbl_P17_02f"
        Me.Lbl_P17_02f.Size = New System.Drawing.Size(318, 14)
        Me.Lbl_P17_02f.TabIndex = 189
        Me.Lbl_P17_02f.Text = "- una válvula de retención y "
        '
        'Lbl_P17_02d
        '
        Me.Lbl_P17_02d.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P17_02d.Location = New System.Drawing.Point(26, 116)
        Me.Lbl_P17_02d.Name = "Lbl_P17_02d"
        Me.Lbl_P17_02d.Size = New System.Drawing.Size(318, 14)
        Me.Lbl_P17_02d.TabIndex = 188
        Me.Lbl_P17_02d.Text = "- una llave,"
        '
        'Lbl_P17_02b
        '
        Me.Lbl_P17_02b.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P17_02b.Location = New System.Drawing.Point(26, 88)
        Me.Lbl_P17_02b.Name = "Lbl_P17_02b"
        Me.Lbl_P17_02b.Size = New System.Drawing.Size(318, 14)
        Me.Lbl_P17_02b.TabIndex = 187
        Me.Lbl_P17_02b.Text = "- un filtro de la instalación general, "
        '
        'Lbl_P17_02c
        '
        Me.Lbl_P17_02c.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P17_02c.Location = New System.Drawing.Point(26, 102)
        Me.Lbl_P17_02c.Name = "Lbl_P17_02c"
        Me.Lbl_P17_02c.Size = New System.Drawing.Size(318, 14)
        Me.Lbl_P17_02c.TabIndex = 186
        Me.Lbl_P17_02c.Text = "- el contador, "
        '
        'Lbl_P17_02a
        '
        Me.Lbl_P17_02a.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P17_02a.Location = New System.Drawing.Point(25, 74)
        Me.Lbl_P17_02a.Name = "Lbl_P17_02a"
        Me.Lbl_P17_02a.Size = New System.Drawing.Size(318, 14)
        Me.Lbl_P17_02a.TabIndex = 185
        Me.Lbl_P17_02a.Text = "- la llave de corte general, "
        '
        'Lbl_P17_02
        '
        Me.Lbl_P17_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P17_02.Location = New System.Drawing.Point(8, 12)
        Me.Lbl_P17_02.Name = "Lbl_P17_02"
        Me.Lbl_P17_02.Size = New System.Drawing.Size(342, 60)
        Me.Lbl_P17_02.TabIndex = 183
        Me.Lbl_P17_02.Text = "¿El armario o arqueta del contador general contendrá, dispuestos en este orden, l" & _
            "os siguientes elementos con instalación realizada en un plano paralelo al del sue" & _
            "lo? (apartado 3.2.1.2.3.1 HS4)"
        '
        'Radio_P17_01_Si_01_Si
        '
        Me.Radio_P17_01_Si_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P17_01_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P17_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P17_01_Si_01_Si.Checked = True
        Me.Radio_P17_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P17_01_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P17_01_Si_01_Si.Location = New System.Drawing.Point(18, 176)
        Me.Radio_P17_01_Si_01_Si.Name = "Radio_P17_01_Si_01_Si"
        Me.Radio_P17_01_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P17_01_Si_01_Si.TabIndex = 178
        Me.Radio_P17_01_Si_01_Si.TabStop = True
        Me.Radio_P17_01_Si_01_Si.Tag = "1"
        Me.Radio_P17_01_Si_01_Si.Text = "Si"
        '
        'Radio_P17_01_Si_01_No
        '
        Me.Radio_P17_01_Si_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P17_01_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P17_01_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P17_01_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P17_01_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P17_01_Si_01_No.Location = New System.Drawing.Point(18, 192)
        Me.Radio_P17_01_Si_01_No.Name = "Radio_P17_01_Si_01_No"
        Me.Radio_P17_01_Si_01_No.sAdvertencia = "Control_advertencia_P17_01"
        Me.Radio_P17_01_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P17_01_Si_01_No.TabIndex = 179
        Me.Radio_P17_01_Si_01_No.Tag = "2"
        Me.Radio_P17_01_Si_01_No.Text = "No"
        '
        'Control_advertencia_P17_01
        '
        Me.Control_advertencia_P17_01.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P17_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P17_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P17_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P17_01.Location = New System.Drawing.Point(352, 188)
        Me.Control_advertencia_P17_01.mensaxe = "ADVERTENCIA: ""Deben disponerse esos elementos (apartado 3.2.1.2.3.1 HS4)""."
        Me.Control_advertencia_P17_01.Name = "Control_advertencia_P17_01"
        Me.Control_advertencia_P17_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P17_01.TabIndex = 180
        Me.Control_advertencia_P17_01.Visible = False
        '
        'TPanel_P17_01_03
        '
        Me.TPanel_P17_01_03.Alto_fijo = 91
        Me.TPanel_P17_01_03.Ancho_fijo = 378
        Me.TPanel_P17_01_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P17_01_03.Controls.Add(Me.Groupb59)
        Me.TPanel_P17_01_03.DATO10 = Nothing
        Me.TPanel_P17_01_03.DATO11 = Nothing
        Me.TPanel_P17_01_03.DATO11a = Nothing
        Me.TPanel_P17_01_03.DATO12 = Nothing
        Me.TPanel_P17_01_03.DATO3 = Nothing
        Me.TPanel_P17_01_03.DATO8 = Nothing
        Me.TPanel_P17_01_03.DATO9 = Nothing
        Me.TPanel_P17_01_03.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P17_01_03.Location = New System.Drawing.Point(418, 110)
        Me.TPanel_P17_01_03.Name = "TPanel_P17_01_03"
        Me.TPanel_P17_01_03.Size = New System.Drawing.Size(378, 91)
        Me.TPanel_P17_01_03.TabIndex = 184
        Me.TPanel_P17_01_03.Visible = False
        '
        'Groupb59
        '
        Me.Groupb59.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb59.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb59.Controls.Add(Me.Control_interrogacion_P17_02)
        Me.Groupb59.Controls.Add(Me.Control_advertencia_P17_03)
        Me.Groupb59.Controls.Add(Me.Radio_P17_01_Si_03_Si)
        Me.Groupb59.Controls.Add(Me.Radio_P17_01_Si_03_No)
        Me.Groupb59.Controls.Add(Me.Lbl_P17_04)
        Me.Groupb59.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb59.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb59.Name = "Groupb59"
        Me.Groupb59.Size = New System.Drawing.Size(380, 100)
        Me.Groupb59.TabIndex = 166
        Me.Groupb59.TabStop = False
        Me.Groupb59.Text = Nothing
        '
        'Control_interrogacion_P17_02
        '
        Me.Control_interrogacion_P17_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion_P17_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion_P17_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_interrogacion_P17_02.Location = New System.Drawing.Point(350, 12)
        Me.Control_interrogacion_P17_02.mensaxe = "Contador general: aparato que mide la totalidad de los consumos producidos en el e" & _
            "dificio."
        Me.Control_interrogacion_P17_02.Name = "Control_interrogacion_P17_02"
        Me.Control_interrogacion_P17_02.Size = New System.Drawing.Size(26, 26)
        Me.Control_interrogacion_P17_02.TabIndex = 182
        '
        'Control_advertencia_P17_03
        '
        Me.Control_advertencia_P17_03.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P17_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P17_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P17_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P17_03.Location = New System.Drawing.Point(352, 72)
        Me.Control_advertencia_P17_03.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones (apartado 3.2.1.2.3.2 HS4)""."
        Me.Control_advertencia_P17_03.Name = "Control_advertencia_P17_03"
        Me.Control_advertencia_P17_03.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P17_03.TabIndex = 181
        Me.Control_advertencia_P17_03.Visible = False
        '
        'Radio_P17_01_Si_03_Si
        '
        Me.Radio_P17_01_Si_03_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P17_01_Si_03_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P17_01_Si_03_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P17_01_Si_03_Si.Checked = True
        Me.Radio_P17_01_Si_03_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P17_01_Si_03_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P17_01_Si_03_Si.Location = New System.Drawing.Point(18, 60)
        Me.Radio_P17_01_Si_03_Si.Name = "Radio_P17_01_Si_03_Si"
        Me.Radio_P17_01_Si_03_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P17_01_Si_03_Si.TabIndex = 178
        Me.Radio_P17_01_Si_03_Si.TabStop = True
        Me.Radio_P17_01_Si_03_Si.Tag = "1"
        Me.Radio_P17_01_Si_03_Si.Text = "Si"
        '
        'Radio_P17_01_Si_03_No
        '
        Me.Radio_P17_01_Si_03_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P17_01_Si_03_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P17_01_Si_03_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P17_01_Si_03_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P17_01_Si_03_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P17_01_Si_03_No.Location = New System.Drawing.Point(18, 76)
        Me.Radio_P17_01_Si_03_No.Name = "Radio_P17_01_Si_03_No"
        Me.Radio_P17_01_Si_03_No.sAdvertencia = "Control_advertencia_P17_03"
        Me.Radio_P17_01_Si_03_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P17_01_Si_03_No.TabIndex = 179
        Me.Radio_P17_01_Si_03_No.Tag = "2"
        Me.Radio_P17_01_Si_03_No.Text = "No"
        '
        'Lbl_P17_04
        '
        Me.Lbl_P17_04.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P17_04.Location = New System.Drawing.Point(8, 12)
        Me.Lbl_P17_04.Name = "Lbl_P17_04"
        Me.Lbl_P17_04.Size = New System.Drawing.Size(342, 44)
        Me.Lbl_P17_04.TabIndex = 73
        Me.Lbl_P17_04.Text = "¿La llave de corte general y la de salida servirán para el montaje y desmontaje d" & _
            "el contador general? (apartado 3.2.1.2.3.2 HS4)"
        '
        'Panel_DB_HS4_18
        '
        Me.Panel_DB_HS4_18.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS4_18.Controls.Add(Me.Lbl_P18_titulo)
        Me.Panel_DB_HS4_18.Controls.Add(Me.Groupb60)
        Me.Panel_DB_HS4_18.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS4_18.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS4_18.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS4_18.Name = "Panel_DB_HS4_18"
        Me.Panel_DB_HS4_18.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS4_18.TabIndex = 522
        '
        'Lbl_P18_titulo
        '
        Me.Lbl_P18_titulo.BackColor = System.Drawing.Color.White
        Me.Lbl_P18_titulo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_P18_titulo.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P18_titulo.ForeColor = System.Drawing.Color.Black
        Me.Lbl_P18_titulo.Location = New System.Drawing.Point(5, 8)
        Me.Lbl_P18_titulo.Name = "Lbl_P18_titulo"
        Me.Lbl_P18_titulo.Size = New System.Drawing.Size(807, 40)
        Me.Lbl_P18_titulo.TabIndex = 128
        Me.Lbl_P18_titulo.Text = "Diseño (artículo 3). Sección HS 4 Suministro de agua"
        Me.Lbl_P18_titulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb60
        '
        Me.Groupb60.BackColor = System.Drawing.Color.White
        Me.Groupb60.BorderColor = System.Drawing.Color.Black
        Me.Groupb60.Controls.Add(Me.Groupb61)
        Me.Groupb60.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb60.Location = New System.Drawing.Point(4, 60)
        Me.Groupb60.Name = "Groupb60"
        Me.Groupb60.Size = New System.Drawing.Size(809, 456)
        Me.Groupb60.TabIndex = 139
        Me.Groupb60.TabStop = False
        Me.Groupb60.Text = "Elementos que componen la instalación (artículo 3.2)"
        '
        'Groupb61
        '
        Me.Groupb61.BackColor = System.Drawing.Color.White
        Me.Groupb61.BorderColor = System.Drawing.Color.Black
        Me.Groupb61.Controls.Add(Me.TPanel_P18_02)
        Me.Groupb61.Controls.Add(Me.TPanel_P18_01)
        Me.Groupb61.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb61.Location = New System.Drawing.Point(4, 22)
        Me.Groupb61.Name = "Groupb61"
        Me.Groupb61.Size = New System.Drawing.Size(801, 430)
        Me.Groupb61.TabIndex = 167
        Me.Groupb61.TabStop = False
        Me.Groupb61.Text = "Red de agua fría (artículo 3.2.1)  (3.2.1.2 Instalación general)"
        '
        'TPanel_P18_02
        '
        Me.TPanel_P18_02.Alto_fijo = 63
        Me.TPanel_P18_02.Ancho_fijo = 791
        Me.TPanel_P18_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P18_02.Controls.Add(Me.Groupb62)
        Me.TPanel_P18_02.DATO10 = Nothing
        Me.TPanel_P18_02.DATO11 = Nothing
        Me.TPanel_P18_02.DATO11a = Nothing
        Me.TPanel_P18_02.DATO12 = Nothing
        Me.TPanel_P18_02.DATO3 = Nothing
        Me.TPanel_P18_02.DATO8 = Nothing
        Me.TPanel_P18_02.DATO9 = Nothing
        Me.TPanel_P18_02.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P18_02.Location = New System.Drawing.Point(5, 110)
        Me.TPanel_P18_02.Name = "TPanel_P18_02"
        Me.TPanel_P18_02.Size = New System.Drawing.Size(791, 63)
        Me.TPanel_P18_02.TabIndex = 180
        Me.TPanel_P18_02.Visible = False
        '
        'Groupb62
        '
        Me.Groupb62.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb62.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb62.Controls.Add(Me.Control_advertencia_P18_02)
    End Sub

End Class
