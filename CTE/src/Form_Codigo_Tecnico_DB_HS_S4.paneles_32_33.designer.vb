Partial Class Form_Codigo_Tecnico_DB_HS_S4
    Inherits formulario_resx.form_resx

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart17()
        Me.Groupb133.Controls.Add(Me.Radio_P31_03_No)
        Me.Groupb133.Controls.Add(Me.Control_advertencia_P31_03)
        Me.Groupb133.Controls.Add(Me.Label62)
        Me.Groupb133.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb133.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb133.Name = "Groupb133"
        Me.Groupb133.Size = New System.Drawing.Size(793, 86)
        Me.Groupb133.TabIndex = 166
        Me.Groupb133.TabStop = False
        Me.Groupb133.Text = Nothing
        '
        'Radio_P31_03_Si
        '
        Me.Radio_P31_03_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P31_03_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P31_03_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P31_03_Si.Checked = True
        Me.Radio_P31_03_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P31_03_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P31_03_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P31_03_Si.Name = "Radio_P31_03_Si"
        Me.Radio_P31_03_Si.Size = New System.Drawing.Size(302, 19)
        Me.Radio_P31_03_Si.TabIndex = 0
        Me.Radio_P31_03_Si.TabStop = True
        Me.Radio_P31_03_Si.Tag = "1"
        Me.Radio_P31_03_Si.Text = "Si"
        '
        'Radio_P31_03_No
        '
        Me.Radio_P31_03_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P31_03_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P31_03_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P31_03_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P31_03_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P31_03_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P31_03_No.Name = "Radio_P31_03_No"
        Me.Radio_P31_03_No.sAdvertencia = "Control_advertencia_P31_03"
        Me.Radio_P31_03_No.Size = New System.Drawing.Size(302, 19)
        Me.Radio_P31_03_No.TabIndex = 1
        Me.Radio_P31_03_No.Tag = "2"
        Me.Radio_P31_03_No.Text = "No"
        '
        'Control_advertencia_P31_03
        '
        Me.Control_advertencia_P31_03.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P31_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P31_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P31_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P31_03.Location = New System.Drawing.Point(764, 58)
        Me.Control_advertencia_P31_03.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones (apartado 3.2.1.6.5 HS4)""."
        Me.Control_advertencia_P31_03.Name = "Control_advertencia_P31_03"
        Me.Control_advertencia_P31_03.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P31_03.TabIndex = 74
        Me.Control_advertencia_P31_03.Visible = False
        '
        'Label62
        '
        Me.Label62.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.Location = New System.Drawing.Point(8, 12)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(750, 30)
        Me.Label62.TabIndex = 73
        Me.Label62.Text = "¿Las dimensiones del local serán las adecuadas para alojar los dispositivos nece" & _
            "sarios, así como para realizar un correcto mantenimiento y conservación de los m" & _
            "ismos? (apartado 3.2.1.6.5 HS4)"
        '
        'TPanel_P31_02
        '
        Me.TPanel_P31_02.Alto_fijo = 77
        Me.TPanel_P31_02.Ancho_fijo = 791
        Me.TPanel_P31_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P31_02.Controls.Add(Me.Groupb137)
        Me.TPanel_P31_02.DATO10 = Nothing
        Me.TPanel_P31_02.DATO11 = Nothing
        Me.TPanel_P31_02.DATO11a = Nothing
        Me.TPanel_P31_02.DATO12 = Nothing
        Me.TPanel_P31_02.DATO3 = Nothing
        Me.TPanel_P31_02.DATO8 = Nothing
        Me.TPanel_P31_02.DATO9 = Nothing
        Me.TPanel_P31_02.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P31_02.Location = New System.Drawing.Point(5, 120)
        Me.TPanel_P31_02.Name = "TPanel_P31_02"
        Me.TPanel_P31_02.Size = New System.Drawing.Size(791, 77)
        Me.TPanel_P31_02.TabIndex = 182
        '
        'Groupb137
        '
        Me.Groupb137.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb137.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb137.Controls.Add(Me.Radio_P31_02_Si)
        Me.Groupb137.Controls.Add(Me.Radio_P31_02_No)
        Me.Groupb137.Controls.Add(Me.Control_advertencia_P31_02)
        Me.Groupb137.Controls.Add(Me.Label66)
        Me.Groupb137.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb137.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb137.Name = "Groupb137"
        Me.Groupb137.Size = New System.Drawing.Size(793, 86)
        Me.Groupb137.TabIndex = 166
        Me.Groupb137.TabStop = False
        Me.Groupb137.Text = Nothing
        '
        'Radio_P31_02_Si
        '
        Me.Radio_P31_02_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P31_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P31_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P31_02_Si.Checked = True
        Me.Radio_P31_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P31_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P31_02_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P31_02_Si.Name = "Radio_P31_02_Si"
        Me.Radio_P31_02_Si.Size = New System.Drawing.Size(302, 19)
        Me.Radio_P31_02_Si.TabIndex = 0
        Me.Radio_P31_02_Si.TabStop = True
        Me.Radio_P31_02_Si.Tag = "1"
        Me.Radio_P31_02_Si.Text = "Si"
        '
        'Radio_P31_02_No
        '
        Me.Radio_P31_02_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P31_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P31_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P31_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P31_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P31_02_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P31_02_No.Name = "Radio_P31_02_No"
        Me.Radio_P31_02_No.sAdvertencia = "Control_advertencia_P31_02"
        Me.Radio_P31_02_No.Size = New System.Drawing.Size(302, 19)
        Me.Radio_P31_02_No.TabIndex = 1
        Me.Radio_P31_02_No.Tag = "2"
        Me.Radio_P31_02_No.Text = "No"
        '
        'Control_advertencia_P31_02
        '
        Me.Control_advertencia_P31_02.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P31_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P31_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P31_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P31_02.Location = New System.Drawing.Point(764, 58)
        Me.Control_advertencia_P31_02.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones (apartado 3.2.1.6.5 HS4)""."
        Me.Control_advertencia_P31_02.Name = "Control_advertencia_P31_02"
        Me.Control_advertencia_P31_02.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P31_02.TabIndex = 74
        Me.Control_advertencia_P31_02.Visible = False
        '
        'Label66
        '
        Me.Label66.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.Location = New System.Drawing.Point(8, 12)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(750, 30)
        Me.Label66.TabIndex = 73
        Me.Label66.Text = "¿El acceso al local se producirá desde el exterior o desde zonas comunes del edif" & _
            "icio, estando restringido al personal autorizado? (apartado 3.2.1.6.5 HS4)"
        '
        'TPanel_P31_01
        '
        Me.TPanel_P31_01.Alto_fijo = 87
        Me.TPanel_P31_01.Ancho_fijo = 791
        Me.TPanel_P31_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P31_01.Controls.Add(Me.Groupb139)
        Me.TPanel_P31_01.DATO10 = Nothing
        Me.TPanel_P31_01.DATO11 = Nothing
        Me.TPanel_P31_01.DATO11a = Nothing
        Me.TPanel_P31_01.DATO12 = Nothing
        Me.TPanel_P31_01.DATO3 = Nothing
        Me.TPanel_P31_01.DATO8 = Nothing
        Me.TPanel_P31_01.DATO9 = Nothing
        Me.TPanel_P31_01.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P31_01.Location = New System.Drawing.Point(5, 28)
        Me.TPanel_P31_01.Name = "TPanel_P31_01"
        Me.TPanel_P31_01.Size = New System.Drawing.Size(791, 87)
        Me.TPanel_P31_01.TabIndex = 181
        '
        'Groupb139
        '
        Me.Groupb139.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb139.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb139.Controls.Add(Me.Radio_P31_01_A)
        Me.Groupb139.Controls.Add(Me.Radio_P31_01_B)
        Me.Groupb139.Controls.Add(Me.Radio_P31_01_C)
        Me.Groupb139.Controls.Add(Me.Control_advertencia_P31_01)
        Me.Groupb139.Controls.Add(Me.Label68)
        Me.Groupb139.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb139.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb139.Name = "Groupb139"
        Me.Groupb139.Size = New System.Drawing.Size(793, 96)
        Me.Groupb139.TabIndex = 166
        Me.Groupb139.TabStop = False
        Me.Groupb139.Text = Nothing
        '
        'Radio_P31_01_A
        '
        Me.Radio_P31_01_A.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P31_01_A.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P31_01_A.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P31_01_A.Checked = True
        Me.Radio_P31_01_A.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P31_01_A.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P31_01_A.Location = New System.Drawing.Point(16, 31)
        Me.Radio_P31_01_A.Name = "Radio_P31_01_A"
        Me.Radio_P31_01_A.Size = New System.Drawing.Size(580, 19)
        Me.Radio_P31_01_A.TabIndex = 75
        Me.Radio_P31_01_A.TabStop = True
        Me.Radio_P31_01_A.Tag = "1"
        Me.Radio_P31_01_A.Text = "En un local de uso exclusivo. (Opción preferente según HS4)"
        '
        'Radio_P31_01_B
        '
        Me.Radio_P31_01_B.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P31_01_B.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P31_01_B.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P31_01_B.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P31_01_B.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P31_01_B.Location = New System.Drawing.Point(16, 51)
        Me.Radio_P31_01_B.Name = "Radio_P31_01_B"
        Me.Radio_P31_01_B.Size = New System.Drawing.Size(580, 19)
        Me.Radio_P31_01_B.TabIndex = 0
        Me.Radio_P31_01_B.Tag = "1"
        Me.Radio_P31_01_B.Text = "En un local que comparte espacio de instalación con el sistema de sobreelevación"
        '
        'Radio_P31_01_C
        '
        Me.Radio_P31_01_C.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P31_01_C.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P31_01_C.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P31_01_C.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P31_01_C.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P31_01_C.Location = New System.Drawing.Point(16, 72)
        Me.Radio_P31_01_C.Name = "Radio_P31_01_C"
        Me.Radio_P31_01_C.sAdvertencia = "Control_advertencia_P31_01"
        Me.Radio_P31_01_C.Size = New System.Drawing.Size(580, 19)
        Me.Radio_P31_01_C.TabIndex = 1
        Me.Radio_P31_01_C.Tag = "2"
        Me.Radio_P31_01_C.Text = "Otro local"
        '
        'Control_advertencia_P31_01
        '
        Me.Control_advertencia_P31_01.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P31_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P31_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P31_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P31_01.Location = New System.Drawing.Point(764, 68)
        Me.Control_advertencia_P31_01.mensaxe = "ADVERTENCIA: ""No es una opción válida (apartado 3.2.1.6.5 HS4)""."
        Me.Control_advertencia_P31_01.Name = "Control_advertencia_P31_01"
        Me.Control_advertencia_P31_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P31_01.TabIndex = 74
        Me.Control_advertencia_P31_01.Visible = False
        '
        'Label68
        '
        Me.Label68.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.Location = New System.Drawing.Point(8, 12)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(750, 16)
        Me.Label68.TabIndex = 73
        Me.Label68.Text = "¿Dónde se ubicará el local en que se instale el equipo de tratamiento de agua? (" & _
            "apartado 3.2.1.6.5 HS4)"
        '
        'Panel_DB_HS4_32
        '
        Me.Panel_DB_HS4_32.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS4_32.Controls.Add(Me.Groupb123)
        Me.Panel_DB_HS4_32.Controls.Add(Me.Label57)
        Me.Panel_DB_HS4_32.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS4_32.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS4_32.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS4_32.Name = "Panel_DB_HS4_32"
        Me.Panel_DB_HS4_32.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS4_32.TabIndex = 536
        '
        'Groupb123
        '
        Me.Groupb123.BackColor = System.Drawing.Color.White
        Me.Groupb123.BorderColor = System.Drawing.Color.Black
        Me.Groupb123.Controls.Add(Me.Groupb127)
        Me.Groupb123.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb123.Location = New System.Drawing.Point(4, 60)
        Me.Groupb123.Name = "Groupb123"
        Me.Groupb123.Size = New System.Drawing.Size(809, 456)
        Me.Groupb123.TabIndex = 139
        Me.Groupb123.TabStop = False
        Me.Groupb123.Text = "Elementos que componen la instalación (artículo 3.2)"
        '
        'Groupb127
        '
        Me.Groupb127.BackColor = System.Drawing.Color.White
        Me.Groupb127.BorderColor = System.Drawing.Color.Black
        Me.Groupb127.Controls.Add(Me.TPanel_P32_02)
        Me.Groupb127.Controls.Add(Me.TPanel_P32_01)
        Me.Groupb127.Controls.Add(Me.Groupb128)
        Me.Groupb127.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb127.Location = New System.Drawing.Point(4, 22)
        Me.Groupb127.Name = "Groupb127"
        Me.Groupb127.Size = New System.Drawing.Size(801, 430)
        Me.Groupb127.TabIndex = 184
        Me.Groupb127.TabStop = False
        Me.Groupb127.Text = "Instalaciones de agua caliente sanitaria (ACS) (artículo 3.2.2)  (3.2.2.1 Distribu" & _
            "ción (impulsión y retorno))"
        '
        'TPanel_P32_02
        '
        Me.TPanel_P32_02.Alto_fijo = 207
        Me.TPanel_P32_02.Ancho_fijo = 378
        Me.TPanel_P32_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P32_02.Controls.Add(Me.Groupb129)
        Me.TPanel_P32_02.DATO10 = Nothing
        Me.TPanel_P32_02.DATO11 = Nothing
        Me.TPanel_P32_02.DATO11a = Nothing
        Me.TPanel_P32_02.DATO12 = Nothing
        Me.TPanel_P32_02.DATO3 = Nothing
        Me.TPanel_P32_02.DATO8 = Nothing
        Me.TPanel_P32_02.DATO9 = Nothing
        Me.TPanel_P32_02.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P32_02.Location = New System.Drawing.Point(418, 124)
        Me.TPanel_P32_02.Name = "TPanel_P32_02"
        Me.TPanel_P32_02.Size = New System.Drawing.Size(378, 207)
        Me.TPanel_P32_02.TabIndex = 193
        Me.TPanel_P32_02.Visible = False
        '
        'Groupb129
        '
        Me.Groupb129.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb129.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb129.Controls.Add(Me.TPanel_P32_02_01)
        Me.Groupb129.Controls.Add(Me.Radio_P32_01_Si_02_Si)
        Me.Groupb129.Controls.Add(Me.Radio_P32_01_Si_02_No)
        Me.Groupb129.Controls.Add(Me.Label59)
        Me.Groupb129.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb129.ForeColor = System.Drawing.Color.Black
        Me.Groupb129.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb129.Name = "Groupb129"
        Me.Groupb129.Size = New System.Drawing.Size(380, 216)
        Me.Groupb129.TabIndex = 187
        Me.Groupb129.TabStop = False
        Me.Groupb129.Text = Nothing
        '
        'TPanel_P32_02_01
        '
        Me.TPanel_P32_02_01.Alto_fijo = 107
        Me.TPanel_P32_02_01.Ancho_fijo = 355
        Me.TPanel_P32_02_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P32_02_01.Controls.Add(Me.Groupb134)
        Me.TPanel_P32_02_01.DATO10 = Nothing
        Me.TPanel_P32_02_01.DATO11 = Nothing
        Me.TPanel_P32_02_01.DATO11a = Nothing
        Me.TPanel_P32_02_01.DATO12 = Nothing
        Me.TPanel_P32_02_01.DATO3 = Nothing
        Me.TPanel_P32_02_01.DATO8 = Nothing
        Me.TPanel_P32_02_01.DATO9 = Nothing
        Me.TPanel_P32_02_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P32_02_01.Location = New System.Drawing.Point(18, 82)
        Me.TPanel_P32_02_01.Name = "TPanel_P32_02_01"
        Me.TPanel_P32_02_01.Size = New System.Drawing.Size(355, 107)
        Me.TPanel_P32_02_01.TabIndex = 178
        Me.TPanel_P32_02_01.Visible = False
        '
        'Groupb134
        '
        Me.Groupb134.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb134.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb134.Controls.Add(Me.Control_advertencia_P32_02)
        Me.Groupb134.Controls.Add(Me.Label58)
        Me.Groupb134.Controls.Add(Me.Radio_P32_01_Si_02_Si_01_Si)
        Me.Groupb134.Controls.Add(Me.Radio_P32_01_Si_02_Si_01_No)
        Me.Groupb134.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb134.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb134.Name = "Groupb134"
        Me.Groupb134.Size = New System.Drawing.Size(357, 116)
        Me.Groupb134.TabIndex = 166
        Me.Groupb134.TabStop = False
        Me.Groupb134.Text = Nothing
        '
        'Control_advertencia_P32_02
        '
        Me.Control_advertencia_P32_02.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P32_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P32_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P32_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P32_02.Location = New System.Drawing.Point(326, 86)
        Me.Control_advertencia_P32_02.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones (apartado 3.2.2.1.2 HS4)"""
        Me.Control_advertencia_P32_02.Name = "Control_advertencia_P32_02"
        Me.Control_advertencia_P32_02.Size = New System.Drawing.Size(25, 25)
        Me.Control_advertencia_P32_02.TabIndex = 87
        Me.Control_advertencia_P32_02.Visible = False
        '
        'Label58
        '
        Me.Label58.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(8, 12)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(332, 60)
        Me.Label58.TabIndex = 73
        Me.Label58.Text = "¿Además de las tomas de agua fría, previstas para la conexión de la lavadora y e" & _
            "l lavavajillas, se dispondrán sendas tomas de agua caliente para permitir la ins" & _
            "talación de equipos bitérmicos? (apartado 3.2.2.1.2 HS4)"
        '
        'Radio_P32_01_Si_02_Si_01_Si
        '
        Me.Radio_P32_01_Si_02_Si_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Radio_P32_01_Si_02_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P32_01_Si_02_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P32_01_Si_02_Si_01_Si.Checked = True
        Me.Radio_P32_01_Si_02_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P32_01_Si_02_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P32_01_Si_02_Si_01_Si.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P32_01_Si_02_Si_01_Si.Name = "Radio_P32_01_Si_02_Si_01_Si"
        Me.Radio_P32_01_Si_02_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P32_01_Si_02_Si_01_Si.TabIndex = 0
        Me.Radio_P32_01_Si_02_Si_01_Si.TabStop = True
        Me.Radio_P32_01_Si_02_Si_01_Si.Tag = "1"
        Me.Radio_P32_01_Si_02_Si_01_Si.Text = "Si"
        '
        'Radio_P32_01_Si_02_Si_01_No
        '
        Me.Radio_P32_01_Si_02_Si_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Radio_P32_01_Si_02_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P32_01_Si_02_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P32_01_Si_02_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P32_01_Si_02_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P32_01_Si_02_Si_01_No.Location = New System.Drawing.Point(16, 92)
        Me.Radio_P32_01_Si_02_Si_01_No.Name = "Radio_P32_01_Si_02_Si_01_No"
        Me.Radio_P32_01_Si_02_Si_01_No.sAdvertencia = "Control_advertencia_P32_02"
        Me.Radio_P32_01_Si_02_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P32_01_Si_02_Si_01_No.TabIndex = 1
        Me.Radio_P32_01_Si_02_Si_01_No.Tag = "2"
        Me.Radio_P32_01_Si_02_Si_01_No.Text = "No"
        '
        'Radio_P32_01_Si_02_Si
        '
        Me.Radio_P32_01_Si_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P32_01_Si_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P32_01_Si_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P32_01_Si_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P32_01_Si_02_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P32_01_Si_02_Si.Name = "Radio_P32_01_Si_02_Si"
        Me.Radio_P32_01_Si_02_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P32_01_Si_02_Si.sPanel = "TPanel_P32_02_01"
        Me.Radio_P32_01_Si_02_Si.TabIndex = 74
        Me.Radio_P32_01_Si_02_Si.Tag = "1"
        Me.Radio_P32_01_Si_02_Si.Text = "Si"
        '
        'Radio_P32_01_Si_02_No
        '
        Me.Radio_P32_01_Si_02_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Radio_P32_01_Si_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P32_01_Si_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P32_01_Si_02_No.Checked = True
        Me.Radio_P32_01_Si_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P32_01_Si_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P32_01_Si_02_No.Location = New System.Drawing.Point(16, 192)
        Me.Radio_P32_01_Si_02_No.Name = "Radio_P32_01_Si_02_No"
        Me.Radio_P32_01_Si_02_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P32_01_Si_02_No.TabIndex = 75
        Me.Radio_P32_01_Si_02_No.TabStop = True
        Me.Radio_P32_01_Si_02_No.Tag = "2"
        Me.Radio_P32_01_Si_02_No.Text = "No"
        '
        'Label59
        '
        Me.Label59.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.Location = New System.Drawing.Point(8, 12)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(342, 44)
        Me.Label59.TabIndex = 73
        Me.Label59.Text = "¿Es de aplicación la contribución mínima de energía solar para la producción de a" & _
            "gua caliente sanitaria, de acuerdo con la sección HE-4 del DB-HE? "
        '
        'TPanel_P32_01
        '
        Me.TPanel_P32_01.Alto_fijo = 91
        Me.TPanel_P32_01.Ancho_fijo = 378
        Me.TPanel_P32_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P32_01.Controls.Add(Me.Groupb135)
        Me.TPanel_P32_01.DATO10 = Nothing
        Me.TPanel_P32_01.DATO11 = Nothing
        Me.TPanel_P32_01.DATO11a = Nothing
        Me.TPanel_P32_01.DATO12 = Nothing
        Me.TPanel_P32_01.DATO3 = Nothing
        Me.TPanel_P32_01.DATO8 = Nothing
        Me.TPanel_P32_01.DATO9 = Nothing
        Me.TPanel_P32_01.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P32_01.Location = New System.Drawing.Point(418, 28)
        Me.TPanel_P32_01.Name = "TPanel_P32_01"
        Me.TPanel_P32_01.Size = New System.Drawing.Size(378, 91)
        Me.TPanel_P32_01.TabIndex = 192
        Me.TPanel_P32_01.Visible = False
        '
        'Groupb135
        '
        Me.Groupb135.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb135.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb135.Controls.Add(Me.Radio_P32_01_Si_01_Si)
        Me.Groupb135.Controls.Add(Me.Radio_P32_01_Si_01_No)
        Me.Groupb135.Controls.Add(Me.Control_advertencia_P32_01)
        Me.Groupb135.Controls.Add(Me.Label63)
        Me.Groupb135.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb135.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb135.Name = "Groupb135"
        Me.Groupb135.Size = New System.Drawing.Size(380, 100)
        Me.Groupb135.TabIndex = 166
        Me.Groupb135.TabStop = False
        Me.Groupb135.Text = Nothing
        '
        'Radio_P32_01_Si_01_Si
        '
        Me.Radio_P32_01_Si_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P32_01_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P32_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P32_01_Si_01_Si.Checked = True
        Me.Radio_P32_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P32_01_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P32_01_Si_01_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P32_01_Si_01_Si.Name = "Radio_P32_01_Si_01_Si"
        Me.Radio_P32_01_Si_01_Si.Size = New System.Drawing.Size(302, 19)
        Me.Radio_P32_01_Si_01_Si.TabIndex = 0
        Me.Radio_P32_01_Si_01_Si.TabStop = True
        Me.Radio_P32_01_Si_01_Si.Tag = "1"
        Me.Radio_P32_01_Si_01_Si.Text = "Si"
        '
        'Radio_P32_01_Si_01_No
        '
        Me.Radio_P32_01_Si_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P32_01_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P32_01_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P32_01_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P32_01_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P32_01_Si_01_No.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P32_01_Si_01_No.Name = "Radio_P32_01_Si_01_No"
        Me.Radio_P32_01_Si_01_No.sAdvertencia = "Control_advertencia_P32_01"
        Me.Radio_P32_01_Si_01_No.Size = New System.Drawing.Size(302, 19)
        Me.Radio_P32_01_Si_01_No.TabIndex = 1
        Me.Radio_P32_01_Si_01_No.Tag = "2"
        Me.Radio_P32_01_Si_01_No.Text = "No"
        '
        'Control_advertencia_P32_01
        '
        Me.Control_advertencia_P32_01.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P32_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P32_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P32_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P32_01.Location = New System.Drawing.Point(352, 72)
        Me.Control_advertencia_P32_01.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones (apartado 3.2.2.1.1 HS4)""."
        Me.Control_advertencia_P32_01.Name = "Control_advertencia_P32_01"
        Me.Control_advertencia_P32_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P32_01.TabIndex = 74
        Me.Control_advertencia_P32_01.Visible = False
        '
        'Label63
        '
        Me.Label63.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.Location = New System.Drawing.Point(8, 12)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(342, 44)
        Me.Label63.TabIndex = 73
        Me.Label63.Text = "¿En el diseño de las instalaciones de ACS se aplicarán condiciones análogas a las" & _
            " de las redes de agua fría? (apartado 3.2.2.1.1 HS4)"
        '
        'Groupb128
        '
        Me.Groupb128.BackColor = System.Drawing.Color.White
        Me.Groupb128.BorderColor = System.Drawing.Color.Black
        Me.Groupb128.Controls.Add(Me.Radio_P32_01_Si)
        Me.Groupb128.Controls.Add(Me.Radio_P32_01_No)
        Me.Groupb128.Controls.Add(Me.Label53)
        Me.Groupb128.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb128.Location = New System.Drawing.Point(4, 20)
        Me.Groupb128.Name = "Groupb128"
        Me.Groupb128.Size = New System.Drawing.Size(380, 100)
        Me.Groupb128.TabIndex = 166
        Me.Groupb128.TabStop = False
        Me.Groupb128.Text = Nothing
        '
        'Radio_P32_01_Si
        '
        Me.Radio_P32_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P32_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P32_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P32_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P32_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P32_01_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P32_01_Si.Name = "Radio_P32_01_Si"
        Me.Radio_P32_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P32_01_Si.TabIndex = 0
        Me.Radio_P32_01_Si.Tag = "1"
        Me.Radio_P32_01_Si.Text = "Si"
        '
        'Radio_P32_01_No
        '
        Me.Radio_P32_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P32_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P32_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P32_01_No.Checked = True
        Me.Radio_P32_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P32_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P32_01_No.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P32_01_No.Name = "Radio_P32_01_No"
        Me.Radio_P32_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P32_01_No.TabIndex = 1
        Me.Radio_P32_01_No.TabStop = True
        Me.Radio_P32_01_No.Tag = "2"
        Me.Radio_P32_01_No.Text = "No"
        '
        'Label53
        '
        Me.Label53.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(8, 12)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(356, 44)
        Me.Label53.TabIndex = 73
        Me.Label53.Text = "¿Existen Instalaciones de agua caliente sanitaria (ACS)? (apartado 3.2.2 HS4)"
        '
        'Label57
        '
        Me.Label57.BackColor = System.Drawing.Color.White
        Me.Label57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label57.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label57.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.ForeColor = System.Drawing.Color.Black
        Me.Label57.Location = New System.Drawing.Point(5, 8)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(807, 40)
        Me.Label57.TabIndex = 128
        Me.Label57.Text = "Diseño (artículo 3). Sección HS 4 Suministro de agua"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel_DB_HS4_33
        '
        Me.Panel_DB_HS4_33.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS4_33.Controls.Add(Me.Label64)
        Me.Panel_DB_HS4_33.Controls.Add(Me.Groupb136)
        Me.Panel_DB_HS4_33.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS4_33.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS4_33.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS4_33.Name = "Panel_DB_HS4_33"
        Me.Panel_DB_HS4_33.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS4_33.TabIndex = 537
        '
        'Label64
        '
        Me.Label64.BackColor = System.Drawing.Color.White
        Me.Label64.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label64.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.ForeColor = System.Drawing.Color.Black
        Me.Label64.Location = New System.Drawing.Point(5, 8)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(807, 40)
        Me.Label64.TabIndex = 128
        Me.Label64.Text = "Diseño (artículo 3). Sección HS 4 Suministro de agua"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb136
        '
        Me.Groupb136.BackColor = System.Drawing.Color.White
        Me.Groupb136.BorderColor = System.Drawing.Color.Black
        Me.Groupb136.Controls.Add(Me.Groupb138)
        Me.Groupb136.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb136.Location = New System.Drawing.Point(4, 60)
        Me.Groupb136.Name = "Groupb136"
        Me.Groupb136.Size = New System.Drawing.Size(809, 456)
        Me.Groupb136.TabIndex = 139
        Me.Groupb136.TabStop = False
        Me.Groupb136.Text = "Elementos que componen la instalación (artículo 3.2)"
        '
        'Groupb138
        '
        Me.Groupb138.BackColor = System.Drawing.Color.White
        Me.Groupb138.BorderColor = System.Drawing.Color.Black
        Me.Groupb138.Controls.Add(Me.TPanel_P33_01_01)
        Me.Groupb138.Controls.Add(Me.TPanel_P33_01_02)
        Me.Groupb138.Controls.Add(Me.TPanel_P33_01)
        Me.Groupb138.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb138.Location = New System.Drawing.Point(4, 22)
        Me.Groupb138.Name = "Groupb138"
        Me.Groupb138.Size = New System.Drawing.Size(801, 430)
        Me.Groupb138.TabIndex = 167
        Me.Groupb138.TabStop = False
        Me.Groupb138.Text = "Instalaciones de agua caliente sanitaria (ACS) (artículo 3.2.2)  (3.2.2.1 Distribu" & _
            "ción (impulsión y retorno))"
        '
        'TPanel_P33_01_01
        '
        Me.TPanel_P33_01_01.Alto_fijo = 91
        Me.TPanel_P33_01_01.Ancho_fijo = 378
        Me.TPanel_P33_01_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P33_01_01.Controls.Add(Me.Groupb140)
        Me.TPanel_P33_01_01.DATO10 = Nothing
        Me.TPanel_P33_01_01.DATO11 = Nothing
        Me.TPanel_P33_01_01.DATO11a = Nothing
        Me.TPanel_P33_01_01.DATO12 = Nothing
        Me.TPanel_P33_01_01.DATO3 = Nothing
        Me.TPanel_P33_01_01.DATO8 = Nothing
        Me.TPanel_P33_01_01.DATO9 = Nothing
        Me.TPanel_P33_01_01.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P33_01_01.Location = New System.Drawing.Point(418, 28)
        Me.TPanel_P33_01_01.Name = "TPanel_P33_01_01"
        Me.TPanel_P33_01_01.Size = New System.Drawing.Size(378, 91)
        Me.TPanel_P33_01_01.TabIndex = 182
        Me.TPanel_P33_01_01.Visible = False
        '
        'Groupb140
        '
        Me.Groupb140.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb140.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb140.Controls.Add(Me.Radio_P33_01_Si_01_Si)
        Me.Groupb140.Controls.Add(Me.Radio_P33_01_Si_01_No)
        Me.Groupb140.Controls.Add(Me.Control_advertencia_P33_01)
        Me.Groupb140.Controls.Add(Me.Label65)
    End Sub
End Class
