Partial Class Form_Codigo_Tecnico_DB_HS_S3
    Inherits formulario_resx.form_resx

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart15()
         Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_Codigo_Tecnico_DB_HS_S3))
        Me.Label100.TabIndex = 73
        Me.Label100.Text = "¿Qué aberturas se utilizarán? (apartado 3.1.4.1.2 del HS3)"
        Me.Radio_P22_01_Si.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Radio_P22_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P22_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P22_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P22_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P22_01_Si.Location = New System.Drawing.Point(16, 34)
        Me.Radio_P22_01_Si.Name = "Radio_P22_01_Si"
        Me.Radio_P22_01_Si.Size = New System.Drawing.Size(106, 19)
        Me.Radio_P22_01_Si.TabIndex = 87
        Me.Radio_P22_01_Si.Tag = "1"
        Me.Radio_P22_01_Si.Text = "Radio"
        '
        'Radio_P22_01_No
        '
        Me.Radio_P22_01_No.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Radio_P22_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P22_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P22_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P22_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P22_01_No.Location = New System.Drawing.Point(16, 288)
        Me.Radio_P22_01_No.Name = "Radio_P22_01_No"
        Me.Radio_P22_01_No.Size = New System.Drawing.Size(100, 19)
        Me.Radio_P22_01_No.sPanel = "TPanel_P22_03"
        Me.Radio_P22_01_No.TabIndex = 88
        Me.Radio_P22_01_No.Tag = "2"
        Me.Radio_P22_01_No.Text = "Radio"
        '
        'Panel_DB_HS3_23
        '
        Me.Panel_DB_HS3_23.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS3_23.Controls.Add(Me.Label103)
        Me.Panel_DB_HS3_23.Controls.Add(Me.Groupb117)
        Me.Panel_DB_HS3_23.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS3_23.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS3_23.Name = "Panel_DB_HS3_23"
        Me.Panel_DB_HS3_23.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS3_23.TabIndex = 532
        '
        'Label103
        '
        Me.Label103.BackColor = System.Drawing.Color.White
        Me.Label103.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label103.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label103.ForeColor = System.Drawing.Color.Black
        Me.Label103.Location = New System.Drawing.Point(5, 8)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(807, 40)
        Me.Label103.TabIndex = 128
        Me.Label103.Text = "Diseño (artículo 3). Sección HS 3 Calidad del aire interior"
        Me.Label103.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb117
        '
        Me.Groupb117.BackColor = System.Drawing.Color.White
        Me.Groupb117.BorderColor = System.Drawing.Color.Black
        Me.Groupb117.Controls.Add(Me.Groupb118)
        Me.Groupb117.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb117.Location = New System.Drawing.Point(4, 60)
        Me.Groupb117.Name = "Groupb117"
        Me.Groupb117.Size = New System.Drawing.Size(809, 456)
        Me.Groupb117.TabIndex = 139
        Me.Groupb117.TabStop = False
        Me.Groupb117.Text = "Condiciones generales de los sistemas de ventilación (artículo 3.1)"
        '
        'Groupb118
        '
        Me.Groupb118.BackColor = System.Drawing.Color.White
        Me.Groupb118.BorderColor = System.Drawing.Color.Black
        Me.Groupb118.Controls.Add(Me.TPanel_P23_02_01)
        Me.Groupb118.Controls.Add(Me.TPanel_P23_03)
        Me.Groupb118.Controls.Add(Me.TPanel_P23_01_01)
        Me.Groupb118.Controls.Add(Me.TPanel_P23_02)
        Me.Groupb118.Controls.Add(Me.TPanel_P23_01)
        Me.Groupb118.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb118.Location = New System.Drawing.Point(4, 22)
        Me.Groupb118.Name = "Groupb118"
        Me.Groupb118.Size = New System.Drawing.Size(801, 430)
        Me.Groupb118.TabIndex = 190
        Me.Groupb118.TabStop = False
        Me.Groupb118.Text = "Aparcamientos y garajes de cualquier tipo de edificio (artículo 3.1.4)  (3.1.4.2 M" & _
            "edios de ventilación mecánica)"
        '
        'TPanel_P23_02_01
        '
        Me.TPanel_P23_02_01.Alto_fijo = 149
        Me.TPanel_P23_02_01.Ancho_fijo = 378
        Me.TPanel_P23_02_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P23_02_01.Controls.Add(Me.Groupb124)
        Me.TPanel_P23_02_01.DATO10 = Nothing
        Me.TPanel_P23_02_01.DATO11 = Nothing
        Me.TPanel_P23_02_01.DATO11a = Nothing
        Me.TPanel_P23_02_01.DATO12 = Nothing
        Me.TPanel_P23_02_01.DATO3 = Nothing
        Me.TPanel_P23_02_01.DATO8 = Nothing
        Me.TPanel_P23_02_01.DATO9 = Nothing
        Me.TPanel_P23_02_01.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P23_02_01.Location = New System.Drawing.Point(418, 110)
        Me.TPanel_P23_02_01.Name = "TPanel_P23_02_01"
        Me.TPanel_P23_02_01.Size = New System.Drawing.Size(378, 149)
        Me.TPanel_P23_02_01.TabIndex = 194
        Me.TPanel_P23_02_01.Visible = False
        '
        'Groupb124
        '
        Me.Groupb124.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb124.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb124.Controls.Add(Me.Txt_P23_01)
        Me.Groupb124.Controls.Add(Me.Label109)
        Me.Groupb124.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb124.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb124.Name = "Groupb124"
        Me.Groupb124.Size = New System.Drawing.Size(380, 158)
        Me.Groupb124.TabIndex = 166
        Me.Groupb124.TabStop = False
        Me.Groupb124.Text = Nothing
        '
        'Txt_P23_01
        '
        Me.Txt_P23_01.AcceptsReturn = True
        Me.Txt_P23_01.AcceptsTab = True
        Me.Txt_P23_01.AutoSize = False
        Me.Txt_P23_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_P23_01.Location = New System.Drawing.Point(8, 34)
        Me.Txt_P23_01.Multiline = True
        Me.Txt_P23_01.Name = "Txt_P23_01"
        Me.Txt_P23_01.Size = New System.Drawing.Size(364, 116)
        Me.Txt_P23_01.TabIndex = 74
        Me.Txt_P23_01.Tag = "1"
        Me.Txt_P23_01.Text = ""
        '
        'Label109
        '
        Me.Label109.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label109.Location = New System.Drawing.Point(8, 12)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(342, 16)
        Me.Label109.TabIndex = 73
        Me.Label109.Text = "Describa la solución adoptada."
        '
        'TPanel_P23_03
        '
        Me.TPanel_P23_03.Alto_fijo = 91
        Me.TPanel_P23_03.Ancho_fijo = 378
        Me.TPanel_P23_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P23_03.Controls.Add(Me.Groupb119)
        Me.TPanel_P23_03.DATO10 = Nothing
        Me.TPanel_P23_03.DATO11 = Nothing
        Me.TPanel_P23_03.DATO11a = Nothing
        Me.TPanel_P23_03.DATO12 = Nothing
        Me.TPanel_P23_03.DATO3 = Nothing
        Me.TPanel_P23_03.DATO8 = Nothing
        Me.TPanel_P23_03.DATO9 = Nothing
        Me.TPanel_P23_03.Location = New System.Drawing.Point(5, 264)
        Me.TPanel_P23_03.Name = "TPanel_P23_03"
        Me.TPanel_P23_03.Size = New System.Drawing.Size(378, 91)
        Me.TPanel_P23_03.TabIndex = 193
        '
        'Groupb119
        '
        Me.Groupb119.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb119.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb119.Controls.Add(Me.Radio_P23_02_Si)
        Me.Groupb119.Controls.Add(Me.Radio_P23_02_No)
        Me.Groupb119.Controls.Add(Me.Control_advertencia_P23_03)
        Me.Groupb119.Controls.Add(Me.Label104)
        Me.Groupb119.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb119.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb119.Name = "Groupb119"
        Me.Groupb119.Size = New System.Drawing.Size(380, 100)
        Me.Groupb119.TabIndex = 166
        Me.Groupb119.TabStop = False
        Me.Groupb119.Text = Nothing
        '
        'Radio_P23_02_Si
        '
        Me.Radio_P23_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P23_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P23_02_Si.Checked = True
        Me.Radio_P23_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P23_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P23_02_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P23_02_Si.Name = "Radio_P23_02_Si"
        Me.Radio_P23_02_Si.Size = New System.Drawing.Size(312, 19)
        Me.Radio_P23_02_Si.TabIndex = 0
        Me.Radio_P23_02_Si.TabStop = True
        Me.Radio_P23_02_Si.Tag = "1"
        Me.Radio_P23_02_Si.Text = "Si"
        '
        'Radio_P23_02_No
        '
        Me.Radio_P23_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P23_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P23_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P23_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P23_02_No.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P23_02_No.Name = "Radio_P23_02_No"
        Me.Radio_P23_02_No.sAdvertencia = "Control_advertencia_P23_03"
        Me.Radio_P23_02_No.Size = New System.Drawing.Size(312, 19)
        Me.Radio_P23_02_No.TabIndex = 1
        Me.Radio_P23_02_No.Tag = "2"
        Me.Radio_P23_02_No.Text = "No"
        '
        'Control_advertencia_P23_03
        '
        Me.Control_advertencia_P23_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P23_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P23_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P23_03.Location = New System.Drawing.Point(352, 72)
        Me.Control_advertencia_P23_03.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones""."
        Me.Control_advertencia_P23_03.Name = "Control_advertencia_P23_03"
        Me.Control_advertencia_P23_03.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P23_03.TabIndex = 74
        Me.Control_advertencia_P23_03.Visible = False
        '
        'Label104
        '
        Me.Label104.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label104.Location = New System.Drawing.Point(8, 12)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(342, 44)
        Me.Label104.TabIndex = 73
        Me.Label104.Text = "¿Se emplazarán dos terceras partes de las aberturas de extracción a una distancia" & _
            " del techo menor o igual a 0,5 m?  (apartado 3.1.4.2.3 del HS3)"
        '
        'TPanel_P23_01_01
        '
        Me.TPanel_P23_01_01.Alto_fijo = 77
        Me.TPanel_P23_01_01.Ancho_fijo = 378
        Me.TPanel_P23_01_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P23_01_01.Controls.Add(Me.Groupb120)
        Me.TPanel_P23_01_01.DATO10 = Nothing
        Me.TPanel_P23_01_01.DATO11 = Nothing
        Me.TPanel_P23_01_01.DATO11a = Nothing
        Me.TPanel_P23_01_01.DATO12 = Nothing
        Me.TPanel_P23_01_01.DATO3 = Nothing
        Me.TPanel_P23_01_01.DATO8 = Nothing
        Me.TPanel_P23_01_01.DATO9 = Nothing
        Me.TPanel_P23_01_01.Location = New System.Drawing.Point(418, 28)
        Me.TPanel_P23_01_01.Name = "TPanel_P23_01_01"
        Me.TPanel_P23_01_01.Size = New System.Drawing.Size(378, 77)
        Me.TPanel_P23_01_01.TabIndex = 192
        Me.TPanel_P23_01_01.Visible = False
        '
        'Groupb120
        '
        Me.Groupb120.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb120.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb120.Controls.Add(Me.Control_advertencia_P23_02)
        Me.Groupb120.Controls.Add(Me.Lkl_P23_02)
        Me.Groupb120.Controls.Add(Me.Ckb_P23_02)
        Me.Groupb120.Controls.Add(Me.Lkl_P23_01)
        Me.Groupb120.Controls.Add(Me.Ckb_P23_01)
        Me.Groupb120.Controls.Add(Me.Label105)
        Me.Groupb120.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb120.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb120.Name = "Groupb120"
        Me.Groupb120.Size = New System.Drawing.Size(380, 86)
        Me.Groupb120.TabIndex = 166
        Me.Groupb120.TabStop = False
        Me.Groupb120.Text = Nothing
        '
        'Control_advertencia_P23_02
        '
        Me.Control_advertencia_P23_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P23_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P23_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P23_02.Location = New System.Drawing.Point(352, 58)
        Me.Control_advertencia_P23_02.mensaxe = "ADVERTENCIA: ""Se debe seleccionar almenos una opción""."
        Me.Control_advertencia_P23_02.Name = "Control_advertencia_P23_02"
        Me.Control_advertencia_P23_02.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P23_02.TabIndex = 91
        Me.Control_advertencia_P23_02.Visible = False
        '
        'Lkl_P23_02
        '
        Me.Lkl_P23_02.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(48, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.Lkl_P23_02.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_P23_02.LinkArea = New System.Windows.Forms.LinkArea(0, 31)
        Me.Lkl_P23_02.LinkColor = System.Drawing.Color.Black
        Me.Lkl_P23_02.Location = New System.Drawing.Point(32, 64)
        Me.Lkl_P23_02.Name = "Lkl_P23_02"
        Me.Lkl_P23_02.Size = New System.Drawing.Size(308, 16)
        Me.Lkl_P23_02.TabIndex = 90
        Me.Lkl_P23_02.TabStop = True
        Me.Lkl_P23_02.Text = "Admisión y extracción mecánica"
        Me.Lkl_P23_02.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Ckb_P23_02
        '
        Me.Ckb_P23_02.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ckb_P23_02.Location = New System.Drawing.Point(16, 64)
        Me.Ckb_P23_02.Name = "Ckb_P23_02"
        Me.Ckb_P23_02.Size = New System.Drawing.Size(16, 18)
        Me.Ckb_P23_02.TabIndex = 89
        Me.Ckb_P23_02.Tag = "1"
        '
        'Lkl_P23_01
        '
        Me.Lkl_P23_01.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(48, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.Lkl_P23_01.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_P23_01.LinkArea = New System.Windows.Forms.LinkArea(0, 30)
        Me.Lkl_P23_01.LinkColor = System.Drawing.Color.Black
        Me.Lkl_P23_01.Location = New System.Drawing.Point(32, 44)
        Me.Lkl_P23_01.Name = "Lkl_P23_01"
        Me.Lkl_P23_01.Size = New System.Drawing.Size(308, 16)
        Me.Lkl_P23_01.TabIndex = 88
        Me.Lkl_P23_01.TabStop = True
        Me.Lkl_P23_01.Text = "Extracción mecánica"
        Me.Lkl_P23_01.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Ckb_P23_01
        '
        Me.Ckb_P23_01.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ckb_P23_01.Location = New System.Drawing.Point(16, 44)
        Me.Ckb_P23_01.Name = "Ckb_P23_01"
        Me.Ckb_P23_01.Size = New System.Drawing.Size(16, 18)
        Me.Ckb_P23_01.TabIndex = 87
        Me.Ckb_P23_01.Tag = "1"
        '
        'Label105
        '
        Me.Label105.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label105.Location = New System.Drawing.Point(8, 12)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(342, 16)
        Me.Label105.TabIndex = 73
        Me.Label105.Text = "¿Qué opción se utilizará?"
        '
        'TPanel_P23_02
        '
        Me.TPanel_P23_02.Alto_fijo = 149
        Me.TPanel_P23_02.Ancho_fijo = 378
        Me.TPanel_P23_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P23_02.Controls.Add(Me.Groupb122)
        Me.TPanel_P23_02.DATO10 = Nothing
        Me.TPanel_P23_02.DATO11 = Nothing
        Me.TPanel_P23_02.DATO11a = Nothing
        Me.TPanel_P23_02.DATO12 = Nothing
        Me.TPanel_P23_02.DATO3 = Nothing
        Me.TPanel_P23_02.DATO8 = Nothing
        Me.TPanel_P23_02.DATO9 = Nothing
        Me.TPanel_P23_02.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P23_02.Location = New System.Drawing.Point(5, 110)
        Me.TPanel_P23_02.Name = "TPanel_P23_02"
        Me.TPanel_P23_02.Size = New System.Drawing.Size(378, 149)
        Me.TPanel_P23_02.TabIndex = 190
        '
        'Groupb122
        '
        Me.Groupb122.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb122.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb122.Controls.Add(Me.Lkl_P23_05)
        Me.Groupb122.Controls.Add(Me.Ckb_P23_05)
        Me.Groupb122.Controls.Add(Me.Lkl_P23_04)
        Me.Groupb122.Controls.Add(Me.Ckb_P23_04)
        Me.Groupb122.Controls.Add(Me.Lkl_P23_03)
        Me.Groupb122.Controls.Add(Me.Ckb_P23_03)
        Me.Groupb122.Controls.Add(Me.Label107)
        Me.Groupb122.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb122.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb122.Name = "Groupb122"
        Me.Groupb122.Size = New System.Drawing.Size(380, 158)
        Me.Groupb122.TabIndex = 166
        Me.Groupb122.TabStop = False
        Me.Groupb122.Text = Nothing
        '
        'Lkl_P23_05
        '
        Me.Lkl_P23_05.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(48, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.Lkl_P23_05.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_P23_05.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
        Me.Lkl_P23_05.LinkColor = System.Drawing.Color.Black
        Me.Lkl_P23_05.Location = New System.Drawing.Point(32, 134)
        Me.Lkl_P23_05.Name = "Lkl_P23_05"
        Me.Lkl_P23_05.Size = New System.Drawing.Size(318, 18)
        Me.Lkl_P23_05.TabIndex = 96
        Me.Lkl_P23_05.Text = "Cualquier otra que produzca el mismo efecto"
        Me.Lkl_P23_05.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Ckb_P23_05
        '
        Me.Ckb_P23_05.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ckb_P23_05.Location = New System.Drawing.Point(16, 134)
        Me.Ckb_P23_05.Name = "Ckb_P23_05"
        Me.Ckb_P23_05.Size = New System.Drawing.Size(16, 18)
        Me.Ckb_P23_05.TabIndex = 95
        Me.Ckb_P23_05.Tag = "1"
        '
        'Lkl_P23_04
        '
        Me.Lkl_P23_04.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(48, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.Lkl_P23_04.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_P23_04.LinkArea = New System.Windows.Forms.LinkArea(0, 69)
        Me.Lkl_P23_04.LinkColor = System.Drawing.Color.Black
        Me.Lkl_P23_04.Location = New System.Drawing.Point(32, 98)
        Me.Lkl_P23_04.Name = "Lkl_P23_04"
        Me.Lkl_P23_04.Size = New System.Drawing.Size(318, 32)
        Me.Lkl_P23_04.TabIndex = 94
        Me.Lkl_P23_04.TabStop = True
        Me.Lkl_P23_04.Text = "Separación entre aberturas de extracción más próximas menor que 10 m."
        '
        'Ckb_P23_04
        '
        Me.Ckb_P23_04.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ckb_P23_04.Location = New System.Drawing.Point(16, 98)
        Me.Ckb_P23_04.Name = "Ckb_P23_04"
        Me.Ckb_P23_04.Size = New System.Drawing.Size(16, 18)
        Me.Ckb_P23_04.TabIndex = 93
        Me.Ckb_P23_04.Tag = "1"
        '
        'Lkl_P23_03
        '
        Me.Lkl_P23_03.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(48, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.Lkl_P23_03.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_P23_03.LinkArea = New System.Windows.Forms.LinkArea(0, 81)
        Me.Lkl_P23_03.LinkColor = System.Drawing.Color.Black
        Me.Lkl_P23_03.Location = New System.Drawing.Point(32, 62)
        Me.Lkl_P23_03.Name = "Lkl_P23_03"
        Me.Lkl_P23_03.Size = New System.Drawing.Size(318, 32)
        Me.Lkl_P23_03.TabIndex = 92
        Me.Lkl_P23_03.TabStop = True
        Me.Lkl_P23_03.Text = "Una abertura de admisión y otra de extracción por cada 100 m² de superficie útil." & _
            ""
        '
        'Ckb_P23_03
        '
        Me.Ckb_P23_03.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ckb_P23_03.Location = New System.Drawing.Point(16, 62)
        Me.Ckb_P23_03.Name = "Ckb_P23_03"
        Me.Ckb_P23_03.Size = New System.Drawing.Size(16, 18)
        Me.Ckb_P23_03.TabIndex = 91
        Me.Ckb_P23_03.Tag = "1"
        '
        'Label107
        '
        Me.Label107.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label107.Location = New System.Drawing.Point(8, 12)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(342, 44)
        Me.Label107.TabIndex = 73
        Me.Label107.Text = "Debe evitarse que se produzcan estancamientos de los gases contaminantes. Para el" & _
            "lo, indique como se dispondrán las aberturas de ventilación: (apartado 3.1.4.2.2" & _
            " del HS3)"
        '
        'TPanel_P23_01
        '
        Me.TPanel_P23_01.Alto_fijo = 77
        Me.TPanel_P23_01.Ancho_fijo = 378
        Me.TPanel_P23_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P23_01.Controls.Add(Me.Groupb123)
        Me.TPanel_P23_01.DATO10 = Nothing
        Me.TPanel_P23_01.DATO11 = Nothing
        Me.TPanel_P23_01.DATO11a = Nothing
        Me.TPanel_P23_01.DATO12 = Nothing
        Me.TPanel_P23_01.DATO3 = Nothing
        Me.TPanel_P23_01.DATO8 = Nothing
        Me.TPanel_P23_01.DATO9 = Nothing
        Me.TPanel_P23_01.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P23_01.Location = New System.Drawing.Point(5, 28)
        Me.TPanel_P23_01.Name = "TPanel_P23_01"
        Me.TPanel_P23_01.Size = New System.Drawing.Size(378, 77)
        Me.TPanel_P23_01.TabIndex = 189
        '
        'Groupb123
        '
        Me.Groupb123.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb123.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb123.Controls.Add(Me.Radio_P23_01_Si)
        Me.Groupb123.Controls.Add(Me.Radio_P23_01_No)
        Me.Groupb123.Controls.Add(Me.Label108)
        Me.Groupb123.Controls.Add(Me.Control_advertencia_P23_01)
        Me.Groupb123.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb123.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb123.Name = "Groupb123"
        Me.Groupb123.Size = New System.Drawing.Size(380, 86)
        Me.Groupb123.TabIndex = 166
        Me.Groupb123.TabStop = False
        Me.Groupb123.Text = Nothing
        '
        'Radio_P23_01_Si
        '
        Me.Radio_P23_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P23_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P23_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P23_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P23_01_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P23_01_Si.Name = "Radio_P23_01_Si"
        Me.Radio_P23_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P23_01_Si.sPanel = "TPanel_P23_01_01"
        Me.Radio_P23_01_Si.TabIndex = 0
        Me.Radio_P23_01_Si.Tag = "1"
        Me.Radio_P23_01_Si.Text = "Si"
        '
        'Radio_P23_01_No
        '
        Me.Radio_P23_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P23_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P23_01_No.Checked = True
        Me.Radio_P23_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P23_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P23_01_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P23_01_No.Name = "Radio_P23_01_No"
        Me.Radio_P23_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P23_01_No.TabIndex = 1
        Me.Radio_P23_01_No.TabStop = True
        Me.Radio_P23_01_No.Tag = "2"
        Me.Radio_P23_01_No.Text = "No"
        '
        'Label108
        '
        Me.Label108.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label108.Location = New System.Drawing.Point(8, 12)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(342, 30)
        Me.Label108.TabIndex = 73
        Me.Label108.Text = "¿La ventilación se realizará por depresión y será para uso exclusivo del aparcami" & _
            "ento? (apartado 3.1.4.2.1 del HS3)"
        '
        'Control_advertencia_P23_01
        '
        Me.Control_advertencia_P23_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P23_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P23_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P23_01.Location = New System.Drawing.Point(352, 58)
        Me.Control_advertencia_P23_01.mensaxe = "ADVERTENCIA: ""La extracción debe situarse en la zona común (apartado 3.1.3.2.1 de" & _
            "l HS3)""."
        Me.Control_advertencia_P23_01.Name = "Control_advertencia_P23_01"
        Me.Control_advertencia_P23_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P23_01.TabIndex = 74
        Me.Control_advertencia_P23_01.Visible = False
        '
        'Panel_DB_HS3_24
        '
        Me.Panel_DB_HS3_24.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS3_24.Controls.Add(Me.Label111)
        Me.Panel_DB_HS3_24.Controls.Add(Me.Groupb126)
        Me.Panel_DB_HS3_24.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS3_24.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS3_24.Name = "Panel_DB_HS3_24"
        Me.Panel_DB_HS3_24.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS3_24.TabIndex = 533
        '
        'Label111
        '
        Me.Label111.BackColor = System.Drawing.Color.White
        Me.Label111.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label111.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label111.ForeColor = System.Drawing.Color.Black
        Me.Label111.Location = New System.Drawing.Point(5, 8)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(807, 40)
        Me.Label111.TabIndex = 128
        Me.Label111.Text = "Diseño (artículo 3). Sección HS 3 Calidad del aire interior"
        Me.Label111.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb126
        '
        Me.Groupb126.BackColor = System.Drawing.Color.White
        Me.Groupb126.BorderColor = System.Drawing.Color.Black
        Me.Groupb126.Controls.Add(Me.Groupb127)
        Me.Groupb126.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb126.Location = New System.Drawing.Point(4, 60)
        Me.Groupb126.Name = "Groupb126"
        Me.Groupb126.Size = New System.Drawing.Size(809, 456)
        Me.Groupb126.TabIndex = 139
        Me.Groupb126.TabStop = False
        Me.Groupb126.Text = "Condiciones generales de los sistemas de ventilación (artículo 3.1)"
        '
        'Groupb127
        '
        Me.Groupb127.BackColor = System.Drawing.Color.White
        Me.Groupb127.BorderColor = System.Drawing.Color.Black
        Me.Groupb127.Controls.Add(Me.Ctrl_imagen_P24_01)
        Me.Groupb127.Controls.Add(Me.TPanel_P24_01_01)
        Me.Groupb127.Controls.Add(Me.TPanel_P24_03)
        Me.Groupb127.Controls.Add(Me.TPanel_P24_01)
        Me.Groupb127.Controls.Add(Me.TPanel_P24_02)
        Me.Groupb127.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb127.Location = New System.Drawing.Point(4, 22)
        Me.Groupb127.Name = "Groupb127"
        Me.Groupb127.Size = New System.Drawing.Size(801, 430)
        Me.Groupb127.TabIndex = 190
        Me.Groupb127.TabStop = False
        Me.Groupb127.Text = "Aparcamientos y garajes de cualquier tipo de edificio (artículo 3.1.4)  (3.1.4.2 M" & _
            "edios de ventilación mecánica)"
        '
        'Ctrl_imagen_P24_01
        '
        Me.Ctrl_imagen_P24_01.BordeEstilo = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ctrl_imagen_P24_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ctrl_imagen_P24_01.Imagen = CType(resources.GetObject("Ctrl_imagen_P24_01.Imagen"), System.Drawing.Image)
        Me.Ctrl_imagen_P24_01.Location = New System.Drawing.Point(418, 140)
        Me.Ctrl_imagen_P24_01.Modo_de_visualizacion_de_la_imagen = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ctrl_imagen_P24_01.Name = "Ctrl_imagen_P24_01"
        Me.Ctrl_imagen_P24_01.Size = New System.Drawing.Size(378, 143)
        Me.Ctrl_imagen_P24_01.TabIndex = 196
        Me.Ctrl_imagen_P24_01.Titulo = "Tabla 3.1 Número mínimo de redes de conductos de extracción"
        Me.Ctrl_imagen_P24_01.ToolTip_mensaje = "Pulsa para ver la imagen"
        '
        'TPanel_P24_01_01
        '
        Me.TPanel_P24_01_01.Alto_fijo = 107
        Me.TPanel_P24_01_01.Ancho_fijo = 378
        Me.TPanel_P24_01_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P24_01_01.Controls.Add(Me.Groupb128)
        Me.TPanel_P24_01_01.DATO10 = Nothing
        Me.TPanel_P24_01_01.DATO11 = Nothing
        Me.TPanel_P24_01_01.DATO11a = Nothing
        Me.TPanel_P24_01_01.DATO12 = Nothing
        Me.TPanel_P24_01_01.DATO3 = Nothing
        Me.TPanel_P24_01_01.DATO8 = Nothing
        Me.TPanel_P24_01_01.DATO9 = Nothing
        Me.TPanel_P24_01_01.Location = New System.Drawing.Point(418, 28)
        Me.TPanel_P24_01_01.Name = "TPanel_P24_01_01"
        Me.TPanel_P24_01_01.Size = New System.Drawing.Size(378, 107)
        Me.TPanel_P24_01_01.TabIndex = 195
        Me.TPanel_P24_01_01.Visible = False
        '
        'Groupb128
        '
        Me.Groupb128.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb128.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb128.Controls.Add(Me.Radio_P24_01_Si_01_Si)
        Me.Groupb128.Controls.Add(Me.Radio_P24_01_Si_01_No)
        Me.Groupb128.Controls.Add(Me.Control_advertencia_P24_01)
        Me.Groupb128.Controls.Add(Me.Label112)
        Me.Groupb128.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb128.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb128.Name = "Groupb128"
        Me.Groupb128.Size = New System.Drawing.Size(380, 116)
        Me.Groupb128.TabIndex = 166
        Me.Groupb128.TabStop = False
        Me.Groupb128.Text = Nothing
        '
        'Radio_P24_01_Si_01_Si
        '
        Me.Radio_P24_01_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P24_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P24_01_Si_01_Si.Checked = True
        Me.Radio_P24_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P24_01_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P24_01_Si_01_Si.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P24_01_Si_01_Si.Name = "Radio_P24_01_Si_01_Si"
        Me.Radio_P24_01_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P24_01_Si_01_Si.TabIndex = 0
        Me.Radio_P24_01_Si_01_Si.TabStop = True
        Me.Radio_P24_01_Si_01_Si.Tag = "1"
        Me.Radio_P24_01_Si_01_Si.Text = "Si"
        '
        'Radio_P24_01_Si_01_No
        '
        Me.Radio_P24_01_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P24_01_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P24_01_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P24_01_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P24_01_Si_01_No.Location = New System.Drawing.Point(16, 92)
        Me.Radio_P24_01_Si_01_No.Name = "Radio_P24_01_Si_01_No"
        Me.Radio_P24_01_Si_01_No.sAdvertencia = "Control_advertencia_P24_01"
        Me.Radio_P24_01_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P24_01_Si_01_No.TabIndex = 1
        Me.Radio_P24_01_Si_01_No.Tag = "2"
        Me.Radio_P24_01_Si_01_No.Text = "No"
        '
        'Control_advertencia_P24_01
        '
        Me.Control_advertencia_P24_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P24_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P24_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P24_01.Location = New System.Drawing.Point(352, 88)
        Me.Control_advertencia_P24_01.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones""."
        Me.Control_advertencia_P24_01.Name = "Control_advertencia_P24_01"
        Me.Control_advertencia_P24_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P24_01.TabIndex = 74
        Me.Control_advertencia_P24_01.Visible = False
        '
        'Label112
        '
        Me.Label112.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label112.Location = New System.Drawing.Point(8, 12)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(344, 60)
        Me.Label112.TabIndex = 73
        Me.Label112.Text = "¿Se dispondrán las aberturas de admisión en los compartimentos y las de extracció" & _
            "n en las zonas de circulación comunes de tal forma que en cada compartimento se " & _
            "disponga al menos una abertura de admisión?"
        '
        'TPanel_P24_03
        '
        Me.TPanel_P24_03.Alto_fijo = 135
        Me.TPanel_P24_03.Ancho_fijo = 378
        Me.TPanel_P24_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P24_03.Controls.Add(Me.Groupb130)
        Me.TPanel_P24_03.DATO10 = Nothing
        Me.TPanel_P24_03.DATO11 = Nothing
        Me.TPanel_P24_03.DATO11a = Nothing
        Me.TPanel_P24_03.DATO12 = Nothing
        Me.TPanel_P24_03.DATO3 = Nothing
        Me.TPanel_P24_03.DATO8 = Nothing
        Me.TPanel_P24_03.DATO9 = Nothing
        Me.TPanel_P24_03.Location = New System.Drawing.Point(5, 288)
        Me.TPanel_P24_03.Name = "TPanel_P24_03"
        Me.TPanel_P24_03.Size = New System.Drawing.Size(378, 135)
        Me.TPanel_P24_03.TabIndex = 193
        Me.TPanel_P24_03.Visible = False
        '
        'Groupb130
        '
        Me.Groupb130.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb130.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb130.Controls.Add(Me.Radio_P24_02_Si)
        Me.Groupb130.Controls.Add(Me.Radio_P24_02_No)
        Me.Groupb130.Controls.Add(Me.Control_advertencia_P24_03)
        Me.Groupb130.Controls.Add(Me.Label114)
        Me.Groupb130.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb130.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb130.Name = "Groupb130"
        Me.Groupb130.Size = New System.Drawing.Size(380, 144)
        Me.Groupb130.TabIndex = 166
        Me.Groupb130.TabStop = False
        Me.Groupb130.Text = Nothing
        '
        'Radio_P24_02_Si
        '
        Me.Radio_P24_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P24_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P24_02_Si.Checked = True
        Me.Radio_P24_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P24_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P24_02_Si.Location = New System.Drawing.Point(16, 104)
    End Sub

End Class
