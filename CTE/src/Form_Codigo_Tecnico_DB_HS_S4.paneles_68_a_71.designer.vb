Partial Public Class Form_Codigo_Tecnico_DB_HS_S4
    Inherits formulario_resx.form_resx

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Puede modificarse utilizando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart36()
        '
        'Label264
        '
        Me.Label264.Location = New System.Drawing.Point(8, 12)
        Me.Label264.Name = "Label264"
        Me.Label264.Size = New System.Drawing.Size(746, 30)
        Me.Label264.TabIndex = 73
        Me.Label264.Text = "¿El vertido se hará a la red de saneamiento general del edificio, si ésta es capa" & _
            "z para absorber dicho caudal, y si no lo fuese, se hará directamente a la red pú" & _
            "blica de alcantarillado? (apartado 5.1.2.1.1 HS4)"
        '
        'Groupb345
        '
        Me.Groupb345.BackColor = System.Drawing.Color.White
        Me.Groupb345.BorderColor = System.Drawing.Color.Black
        Me.Groupb345.Controls.Add(Me.Radio_P67_04_Si)
        Me.Groupb345.Controls.Add(Me.Radio_P67_04_No)
        Me.Groupb345.Controls.Add(Me.Control_advertencia_P67_04)
        Me.Groupb345.Controls.Add(Me.Label260)
        Me.Groupb345.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb345.Location = New System.Drawing.Point(4, 276)
        Me.Groupb345.Name = "Groupb345"
        Me.Groupb345.Size = New System.Drawing.Size(793, 100)
        Me.Groupb345.TabIndex = 191
        Me.Groupb345.TabStop = False
        Me.Groupb345.Text = Nothing
        '
        'Radio_P67_04_Si
        '
        Me.Radio_P67_04_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P67_04_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P67_04_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P67_04_Si.Checked = True
        Me.Radio_P67_04_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P67_04_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P67_04_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P67_04_Si.Name = "Radio_P67_04_Si"
        Me.Radio_P67_04_Si.Size = New System.Drawing.Size(324, 19)
        Me.Radio_P67_04_Si.TabIndex = 0
        Me.Radio_P67_04_Si.TabStop = True
        Me.Radio_P67_04_Si.Tag = "1"
        Me.Radio_P67_04_Si.Text = "Si"
        '
        'Radio_P67_04_No
        '
        Me.Radio_P67_04_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P67_04_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P67_04_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P67_04_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P67_04_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P67_04_No.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P67_04_No.Name = "Radio_P67_04_No"
        Me.Radio_P67_04_No.sAdvertencia = "Control_advertencia_P67_04"
        Me.Radio_P67_04_No.Size = New System.Drawing.Size(324, 19)
        Me.Radio_P67_04_No.TabIndex = 1
        Me.Radio_P67_04_No.Tag = "2"
        Me.Radio_P67_04_No.Text = "No"
        '
        'Control_advertencia_P67_04
        '
        Me.Control_advertencia_P67_04.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P67_04.BackColor = System.Drawing.Color.White
        Me.Control_advertencia_P67_04.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia_P67_04.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P67_04.Location = New System.Drawing.Point(764, 72)
        Me.Control_advertencia_P67_04.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones  (apartado 5.1.2.1.2 HS4)""."
        Me.Control_advertencia_P67_04.Name = "Control_advertencia_P67_04"
        Me.Control_advertencia_P67_04.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P67_04.TabIndex = 75
        Me.Control_advertencia_P67_04.Visible = False
        '
        'Label260
        '
        Me.Label260.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label260.Location = New System.Drawing.Point(8, 12)
        Me.Label260.Name = "Label260"
        Me.Label260.Size = New System.Drawing.Size(746, 44)
        Me.Label260.TabIndex = 73
        Me.Label260.Text = "¿Las superficies interiores de la cámara o arqueta, cuando ésta se realice ""in si" & _
            "tu"", se terminarán adecuadamente mediante un enfoscado, bruñido y fratasado, sin" & _
            " esquinas en el fondo, que a su vez tendrá la pendiente adecuada hacia el sumide" & _
            "ro. Si la misma fuera prefabricada cumplirá los mismos requisitos de forma gener" & _
            "al? (apartado 5.1.2.1.2 HS4)"
        '
        'Panel_DB_HS4_68
        '
        Me.Panel_DB_HS4_68.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS4_68.Controls.Add(Me.Label261)
        Me.Panel_DB_HS4_68.Controls.Add(Me.Groupb346)
        Me.Panel_DB_HS4_68.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS4_68.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS4_68.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS4_68.Name = "Panel_DB_HS4_68"
        Me.Panel_DB_HS4_68.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS4_68.TabIndex = 572
        '
        'Label261
        '
        Me.Label261.BackColor = System.Drawing.Color.White
        Me.Label261.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label261.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label261.ForeColor = System.Drawing.Color.Black
        Me.Label261.Location = New System.Drawing.Point(5, 8)
        Me.Label261.Name = "Label261"
        Me.Label261.Size = New System.Drawing.Size(807, 40)
        Me.Label261.TabIndex = 128
        Me.Label261.Text = "Construcción (artículo 5). Sección HS 4 Suministro de agua"
        Me.Label261.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb346
        '
        Me.Groupb346.BackColor = System.Drawing.Color.White
        Me.Groupb346.BorderColor = System.Drawing.Color.Black
        Me.Groupb346.Controls.Add(Me.Groupb350)
        Me.Groupb346.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb346.Location = New System.Drawing.Point(4, 60)
        Me.Groupb346.Name = "Groupb346"
        Me.Groupb346.Size = New System.Drawing.Size(809, 456)
        Me.Groupb346.TabIndex = 139
        Me.Groupb346.TabStop = False
        Me.Groupb346.Text = "Ejecución (artículo 5.1)"
        '
        'Groupb350
        '
        Me.Groupb350.BackColor = System.Drawing.Color.White
        Me.Groupb350.BorderColor = System.Drawing.Color.Black
        Me.Groupb350.Controls.Add(Me.Groupb351)
        Me.Groupb350.Controls.Add(Me.Groupb352)
        Me.Groupb350.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb350.Location = New System.Drawing.Point(4, 22)
        Me.Groupb350.Name = "Groupb350"
        Me.Groupb350.Size = New System.Drawing.Size(801, 430)
        Me.Groupb350.TabIndex = 167
        Me.Groupb350.TabStop = False
        Me.Groupb350.Text = "Ejecución de los sistemas de medición del consumo. Contadores (artículo 5.1.2) (5" & _
            ".1.2.1 Aloj. del contador general)"
        '
        'Groupb351
        '
        Me.Groupb351.BackColor = System.Drawing.Color.White
        Me.Groupb351.BorderColor = System.Drawing.Color.Black
        Me.Groupb351.Controls.Add(Me.Radio_P68_01_Si)
        Me.Groupb351.Controls.Add(Me.Radio_P68_01_No)
        Me.Groupb351.Controls.Add(Me.Control_advertencia_P68_01)
        Me.Groupb351.Controls.Add(Me.Label265)
        Me.Groupb351.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb351.Location = New System.Drawing.Point(4, 20)
        Me.Groupb351.Name = "Groupb351"
        Me.Groupb351.Size = New System.Drawing.Size(793, 86)
        Me.Groupb351.TabIndex = 166
        Me.Groupb351.TabStop = False
        Me.Groupb351.Text = Nothing
        '
        'Radio_P68_01_Si
        '
        Me.Radio_P68_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P68_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P68_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P68_01_Si.Checked = True
        Me.Radio_P68_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P68_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P68_01_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P68_01_Si.Name = "Radio_P68_01_Si"
        Me.Radio_P68_01_Si.Size = New System.Drawing.Size(324, 19)
        Me.Radio_P68_01_Si.TabIndex = 0
        Me.Radio_P68_01_Si.TabStop = True
        Me.Radio_P68_01_Si.Tag = "1"
        Me.Radio_P68_01_Si.Text = "Si"
        '
        'Radio_P68_01_No
        '
        Me.Radio_P68_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P68_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P68_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P68_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P68_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P68_01_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P68_01_No.Name = "Radio_P68_01_No"
        Me.Radio_P68_01_No.sAdvertencia = "Control_advertencia_P68_01"
        Me.Radio_P68_01_No.Size = New System.Drawing.Size(324, 19)
        Me.Radio_P68_01_No.TabIndex = 1
        Me.Radio_P68_01_No.Tag = "2"
        Me.Radio_P68_01_No.Text = "No"
        '
        'Control_advertencia_P68_01
        '
        Me.Control_advertencia_P68_01.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P68_01.BackColor = System.Drawing.Color.White
        Me.Control_advertencia_P68_01.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia_P68_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P68_01.Location = New System.Drawing.Point(764, 58)
        Me.Control_advertencia_P68_01.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones  (apartado 5.1.2.1.3 HS4)""."
        Me.Control_advertencia_P68_01.Name = "Control_advertencia_P68_01"
        Me.Control_advertencia_P68_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P68_01.TabIndex = 75
        Me.Control_advertencia_P68_01.Visible = False
        '
        'Label265
        '
        Me.Label265.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label265.Location = New System.Drawing.Point(8, 12)
        Me.Label265.Name = "Label265"
        Me.Label265.Size = New System.Drawing.Size(746, 30)
        Me.Label265.TabIndex = 73
        Me.Label265.Text = "¿En cualquier caso, contará con la pre-instalación adecuada para una conexión de " & _
            "envío de señales para la lectura a distancia del contador? (apartado 5.1.2.1.3 H" & _
            "S4)"
        '
        'Groupb352
        '
        Me.Groupb352.BackColor = System.Drawing.Color.White
        Me.Groupb352.BorderColor = System.Drawing.Color.Black
        Me.Groupb352.Controls.Add(Me.Radio_P68_02_Si)
        Me.Groupb352.Controls.Add(Me.Radio_P68_02_No)
        Me.Groupb352.Controls.Add(Me.Control_advertencia_P68_02)
        Me.Groupb352.Controls.Add(Me.Label266)
        Me.Groupb352.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb352.Location = New System.Drawing.Point(4, 102)
        Me.Groupb352.Name = "Groupb352"
        Me.Groupb352.Size = New System.Drawing.Size(793, 116)
        Me.Groupb352.TabIndex = 189
        Me.Groupb352.TabStop = False
        Me.Groupb352.Text = Nothing
        '
        'Radio_P68_02_Si
        '
        Me.Radio_P68_02_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P68_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P68_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P68_02_Si.Checked = True
        Me.Radio_P68_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P68_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P68_02_Si.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P68_02_Si.Name = "Radio_P68_02_Si"
        Me.Radio_P68_02_Si.Size = New System.Drawing.Size(324, 19)
        Me.Radio_P68_02_Si.TabIndex = 0
        Me.Radio_P68_02_Si.TabStop = True
        Me.Radio_P68_02_Si.Tag = "1"
        Me.Radio_P68_02_Si.Text = "Si"
        '
        'Radio_P68_02_No
        '
        Me.Radio_P68_02_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P68_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P68_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P68_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P68_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P68_02_No.Location = New System.Drawing.Point(16, 92)
        Me.Radio_P68_02_No.Name = "Radio_P68_02_No"
        Me.Radio_P68_02_No.sAdvertencia = "Control_advertencia_P68_02"
        Me.Radio_P68_02_No.Size = New System.Drawing.Size(324, 19)
        Me.Radio_P68_02_No.TabIndex = 1
        Me.Radio_P68_02_No.Tag = "2"
        Me.Radio_P68_02_No.Text = "No"
        '
        'Control_advertencia_P68_02
        '
        Me.Control_advertencia_P68_02.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P68_02.BackColor = System.Drawing.Color.White
        Me.Control_advertencia_P68_02.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia_P68_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P68_02.Location = New System.Drawing.Point(764, 88)
        Me.Control_advertencia_P68_02.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones  (apartado 5.1.2.1.4 HS4)""."
        Me.Control_advertencia_P68_02.Name = "Control_advertencia_P68_02"
        Me.Control_advertencia_P68_02.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P68_02.TabIndex = 75
        Me.Control_advertencia_P68_02.Visible = False
        '
        'Label266
        '
        Me.Label266.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label266.Location = New System.Drawing.Point(8, 12)
        Me.Label266.Name = "Label266"
        Me.Label266.Size = New System.Drawing.Size(746, 60)
        Me.Label266.TabIndex = 73
        Me.Label266.Text = "¿Estarán cerradas con puertas capaces de resistir adecuadamente tanto la acción d" & _
            "e la intemperie como posibles esfuerzos mecánicos derivados de su utilización y s" & _
            "ituación. En las mismas, se practicarán aberturas fijas, taladros o rejillas, que" & _
            " posibiliten la necesaria ventilación de la cámara. Irán provistas de cerradura " & _
            "y llave, para impedir la manipulación por personas no autorizadas, tanto del cont" & _
            "ador como de sus llaves? (apartado 5.1.2.1.4 HS4)"
        '
        'Panel_DB_HS4_69
        '
        Me.Panel_DB_HS4_69.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS4_69.Controls.Add(Me.Label267)
        Me.Panel_DB_HS4_69.Controls.Add(Me.Groupb353)
        Me.Panel_DB_HS4_69.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS4_69.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS4_69.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS4_69.Name = "Panel_DB_HS4_69"
        Me.Panel_DB_HS4_69.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS4_69.TabIndex = 573
        '
        'Label267
        '
        Me.Label267.BackColor = System.Drawing.Color.White
        Me.Label267.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label267.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label267.ForeColor = System.Drawing.Color.Black
        Me.Label267.Location = New System.Drawing.Point(5, 8)
        Me.Label267.Name = "Label267"
        Me.Label267.Size = New System.Drawing.Size(807, 40)
        Me.Label267.TabIndex = 128
        Me.Label267.Text = "Construcción (artículo 5). Sección HS 4 Suministro de agua"
        Me.Label267.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb353
        '
        Me.Groupb353.BackColor = System.Drawing.Color.White
        Me.Groupb353.BorderColor = System.Drawing.Color.Black
        Me.Groupb353.Controls.Add(Me.Groupb354)
        Me.Groupb353.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb353.Location = New System.Drawing.Point(4, 60)
        Me.Groupb353.Name = "Groupb353"
        Me.Groupb353.Size = New System.Drawing.Size(809, 456)
        Me.Groupb353.TabIndex = 139
        Me.Groupb353.TabStop = False
        Me.Groupb353.Text = "Ejecución (artículo 5.1)"
        '
        'Groupb354
        '
        Me.Groupb354.BackColor = System.Drawing.Color.White
        Me.Groupb354.BorderColor = System.Drawing.Color.Black
        Me.Groupb354.Controls.Add(Me.TPanel_P69_02)
        Me.Groupb354.Controls.Add(Me.TPanel_P69_01)
        Me.Groupb354.Controls.Add(Me.Groupb359)
        Me.Groupb354.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb354.Location = New System.Drawing.Point(4, 22)
        Me.Groupb354.Name = "Groupb354"
        Me.Groupb354.Size = New System.Drawing.Size(801, 430)
        Me.Groupb354.TabIndex = 167
        Me.Groupb354.TabStop = False
        Me.Groupb354.Text = "Ejecución de los sistemas de medición del consumo. Contadores (artículo 5.1.2) (5" & _
            ".1.2.2 Cont. individuales aislados)"
        '
        'TPanel_P69_02
        '
        Me.TPanel_P69_02.Alto_fijo = 135
        Me.TPanel_P69_02.Ancho_fijo = 378
        Me.TPanel_P69_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P69_02.Controls.Add(Me.Groupb357)
        Me.TPanel_P69_02.DATO10 = Nothing
        Me.TPanel_P69_02.DATO11 = Nothing
        Me.TPanel_P69_02.DATO11a = Nothing
        Me.TPanel_P69_02.DATO12 = Nothing
        Me.TPanel_P69_02.DATO3 = Nothing
        Me.TPanel_P69_02.DATO8 = Nothing
        Me.TPanel_P69_02.DATO9 = Nothing
        Me.TPanel_P69_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P69_02.Location = New System.Drawing.Point(418, 141)
        Me.TPanel_P69_02.Name = "TPanel_P69_02"
        Me.TPanel_P69_02.Size = New System.Drawing.Size(378, 135)
        Me.TPanel_P69_02.TabIndex = 189
        Me.TPanel_P69_02.Visible = False
        '
        'Groupb357
        '
        Me.Groupb357.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb357.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb357.Controls.Add(Me.Label270)
        Me.Groupb357.Controls.Add(Me.Radio_P69_01_Si_02_Si)
        Me.Groupb357.Controls.Add(Me.Radio_P69_01_Si_02_No)
        Me.Groupb357.Controls.Add(Me.Control_advertencia_P69_02)
        Me.Groupb357.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb357.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb357.Name = "Groupb357"
        Me.Groupb357.Size = New System.Drawing.Size(380, 144)
        Me.Groupb357.TabIndex = 166
        Me.Groupb357.TabStop = False
        Me.Groupb357.Text = Nothing
        '
        'Label270
        '
        Me.Label270.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label270.Location = New System.Drawing.Point(8, 12)
        Me.Label270.Name = "Label270"
        Me.Label270.Size = New System.Drawing.Size(348, 88)
        Me.Label270.TabIndex = 73
        Me.Label270.Text = "¿En cualquier caso este alojamiento dispondrá de desagüe capaz para el caudal máx" & _
            "imo contenido en este tramo de la instalación, conectado, o bien a la red genera" & _
            "l de evacuación del edificio, o bien con una red independiente que recoja todos " & _
            "ellos y la conecte con dicha red general? (apartado 5.1.2.2.1 HS4)"
        '
        'Radio_P69_01_Si_02_Si
        '
        Me.Radio_P69_01_Si_02_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P69_01_Si_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P69_01_Si_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P69_01_Si_02_Si.Checked = True
        Me.Radio_P69_01_Si_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P69_01_Si_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P69_01_Si_02_Si.Location = New System.Drawing.Point(16, 104)
        Me.Radio_P69_01_Si_02_Si.Name = "Radio_P69_01_Si_02_Si"
        Me.Radio_P69_01_Si_02_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P69_01_Si_02_Si.TabIndex = 0
        Me.Radio_P69_01_Si_02_Si.TabStop = True
        Me.Radio_P69_01_Si_02_Si.Tag = "1"
        Me.Radio_P69_01_Si_02_Si.Text = "Si"
        '
        'Radio_P69_01_Si_02_No
        '
        Me.Radio_P69_01_Si_02_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P69_01_Si_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P69_01_Si_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P69_01_Si_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P69_01_Si_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P69_01_Si_02_No.Location = New System.Drawing.Point(16, 120)
        Me.Radio_P69_01_Si_02_No.Name = "Radio_P69_01_Si_02_No"
        Me.Radio_P69_01_Si_02_No.sAdvertencia = "Control_advertencia_P69_02"
        Me.Radio_P69_01_Si_02_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P69_01_Si_02_No.TabIndex = 1
        Me.Radio_P69_01_Si_02_No.Tag = "2"
        Me.Radio_P69_01_Si_02_No.Text = "No"
        '
        'Control_advertencia_P69_02
        '
        Me.Control_advertencia_P69_02.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P69_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P69_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P69_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P69_02.Location = New System.Drawing.Point(351, 116)
        Me.Control_advertencia_P69_02.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones  (apartado 5.1.2.2.1 HS4)""."
        Me.Control_advertencia_P69_02.Name = "Control_advertencia_P69_02"
        Me.Control_advertencia_P69_02.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P69_02.TabIndex = 74
        Me.Control_advertencia_P69_02.Visible = False
        '
        'TPanel_P69_01
        '
        Me.TPanel_P69_01.Alto_fijo = 107
        Me.TPanel_P69_01.Ancho_fijo = 378
        Me.TPanel_P69_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P69_01.Controls.Add(Me.Groupb358)
        Me.TPanel_P69_01.DATO10 = Nothing
        Me.TPanel_P69_01.DATO11 = Nothing
        Me.TPanel_P69_01.DATO11a = Nothing
        Me.TPanel_P69_01.DATO12 = Nothing
        Me.TPanel_P69_01.DATO3 = Nothing
        Me.TPanel_P69_01.DATO8 = Nothing
        Me.TPanel_P69_01.DATO9 = Nothing
        Me.TPanel_P69_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P69_01.Location = New System.Drawing.Point(418, 28)
        Me.TPanel_P69_01.Name = "TPanel_P69_01"
        Me.TPanel_P69_01.Size = New System.Drawing.Size(378, 107)
        Me.TPanel_P69_01.TabIndex = 188
        Me.TPanel_P69_01.Visible = False
        '
        'Groupb358
        '
        Me.Groupb358.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb358.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb358.Controls.Add(Me.Label271)
        Me.Groupb358.Controls.Add(Me.Radio_P69_01_Si_01_Si)
        Me.Groupb358.Controls.Add(Me.Radio_P69_01_Si_01_No)
        Me.Groupb358.Controls.Add(Me.Control_advertencia_P69_01)
        Me.Groupb358.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb358.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb358.Name = "Groupb358"
        Me.Groupb358.Size = New System.Drawing.Size(380, 116)
        Me.Groupb358.TabIndex = 166
        Me.Groupb358.TabStop = False
        Me.Groupb358.Text = Nothing
        '
        'Label271
        '
        Me.Label271.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label271.Location = New System.Drawing.Point(8, 12)
        Me.Label271.Name = "Label271"
        Me.Label271.Size = New System.Drawing.Size(348, 60)
        Me.Label271.TabIndex = 73
        Me.Label271.Text = "¿Se alojarán en cámara, arqueta o armario según las distintas posibilidades de in" & _
            "stalación y cumpliendo los requisitos establecidos en el apartado anterior en cu" & _
            "anto a sus condiciones de ejecución? (apartado 5.1.2.2.1 HS4)"
        '
        'Radio_P69_01_Si_01_Si
        '
        Me.Radio_P69_01_Si_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P69_01_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P69_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P69_01_Si_01_Si.Checked = True
        Me.Radio_P69_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P69_01_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P69_01_Si_01_Si.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P69_01_Si_01_Si.Name = "Radio_P69_01_Si_01_Si"
        Me.Radio_P69_01_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P69_01_Si_01_Si.TabIndex = 0
        Me.Radio_P69_01_Si_01_Si.TabStop = True
        Me.Radio_P69_01_Si_01_Si.Tag = "1"
        Me.Radio_P69_01_Si_01_Si.Text = "Si"
        '
        'Radio_P69_01_Si_01_No
        '
        Me.Radio_P69_01_Si_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P69_01_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P69_01_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P69_01_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P69_01_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P69_01_Si_01_No.Location = New System.Drawing.Point(16, 92)
        Me.Radio_P69_01_Si_01_No.Name = "Radio_P69_01_Si_01_No"
        Me.Radio_P69_01_Si_01_No.sAdvertencia = "Control_advertencia_P69_01"
        Me.Radio_P69_01_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P69_01_Si_01_No.TabIndex = 1
        Me.Radio_P69_01_Si_01_No.Tag = "2"
        Me.Radio_P69_01_Si_01_No.Text = "No"
        '
        'Control_advertencia_P69_01
        '
        Me.Control_advertencia_P69_01.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P69_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P69_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P69_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P69_01.Location = New System.Drawing.Point(351, 88)
        Me.Control_advertencia_P69_01.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones  (apartado 5.1.2.2.1 HS4)""."
        Me.Control_advertencia_P69_01.Name = "Control_advertencia_P69_01"
        Me.Control_advertencia_P69_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P69_01.TabIndex = 74
        Me.Control_advertencia_P69_01.Visible = False
        '
        'Groupb359
        '
        Me.Groupb359.BackColor = System.Drawing.Color.White
        Me.Groupb359.BorderColor = System.Drawing.Color.Black
        Me.Groupb359.Controls.Add(Me.Radio_P69_01_Si)
        Me.Groupb359.Controls.Add(Me.Radio_P69_01_No)
        Me.Groupb359.Controls.Add(Me.Label272)
        Me.Groupb359.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb359.Location = New System.Drawing.Point(4, 20)
        Me.Groupb359.Name = "Groupb359"
        Me.Groupb359.Size = New System.Drawing.Size(380, 116)
        Me.Groupb359.TabIndex = 187
        Me.Groupb359.TabStop = False
        Me.Groupb359.Text = Nothing
        '
        'Radio_P69_01_Si
        '
        Me.Radio_P69_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P69_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P69_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P69_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P69_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P69_01_Si.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P69_01_Si.Name = "Radio_P69_01_Si"
        Me.Radio_P69_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P69_01_Si.TabIndex = 0
        Me.Radio_P69_01_Si.Tag = "1"
        Me.Radio_P69_01_Si.Text = "Si"
        '
        'Radio_P69_01_No
        '
        Me.Radio_P69_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P69_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P69_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P69_01_No.Checked = True
        Me.Radio_P69_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P69_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P69_01_No.Location = New System.Drawing.Point(16, 92)
        Me.Radio_P69_01_No.Name = "Radio_P69_01_No"
        Me.Radio_P69_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P69_01_No.TabIndex = 1
        Me.Radio_P69_01_No.TabStop = True
        Me.Radio_P69_01_No.Tag = "2"
        Me.Radio_P69_01_No.Text = "No"
        '
        'Label272
        '
        Me.Label272.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label272.Location = New System.Drawing.Point(8, 12)
        Me.Label272.Name = "Label272"
        Me.Label272.Size = New System.Drawing.Size(348, 60)
        Me.Label272.TabIndex = 73
        Me.Label272.Text = "¿Existen contadores individuales aislados? (apartado 5.1.2.2 HS4)"
        '
        'Panel_DB_HS4_70
        '
        Me.Panel_DB_HS4_70.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS4_70.Controls.Add(Me.Label268)
        Me.Panel_DB_HS4_70.Controls.Add(Me.Groupb355)
        Me.Panel_DB_HS4_70.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS4_70.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS4_70.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS4_70.Name = "Panel_DB_HS4_70"
        Me.Panel_DB_HS4_70.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS4_70.TabIndex = 574
        '
        'Label268
        '
        Me.Label268.BackColor = System.Drawing.Color.White
        Me.Label268.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label268.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label268.ForeColor = System.Drawing.Color.Black
        Me.Label268.Location = New System.Drawing.Point(5, 8)
        Me.Label268.Name = "Label268"
        Me.Label268.Size = New System.Drawing.Size(807, 40)
        Me.Label268.TabIndex = 128
        Me.Label268.Text = "Construcción (artículo 5). Sección HS 4 Suministro de agua"
        Me.Label268.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb355
        '
        Me.Groupb355.BackColor = System.Drawing.Color.White
        Me.Groupb355.BorderColor = System.Drawing.Color.Black
        Me.Groupb355.Controls.Add(Me.Groupb356)
        Me.Groupb355.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb355.Location = New System.Drawing.Point(4, 60)
        Me.Groupb355.Name = "Groupb355"
        Me.Groupb355.Size = New System.Drawing.Size(809, 456)
        Me.Groupb355.TabIndex = 139
        Me.Groupb355.TabStop = False
        Me.Groupb355.Text = "Ejecución (artículo 5.1)"
        '
        'Groupb356
        '
        Me.Groupb356.BackColor = System.Drawing.Color.White
        Me.Groupb356.BorderColor = System.Drawing.Color.Black
        Me.Groupb356.Controls.Add(Me.Groupb362)
        Me.Groupb356.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb356.Location = New System.Drawing.Point(4, 22)
        Me.Groupb356.Name = "Groupb356"
        Me.Groupb356.Size = New System.Drawing.Size(801, 430)
        Me.Groupb356.TabIndex = 167
        Me.Groupb356.TabStop = False
        Me.Groupb356.Text = "Ejecución de los sistemas de control de la presión (artículo 5.1.3) (5.1.3.1 Monta" & _
            "je del grupo de sobreelevación)"
        '
        'Groupb362
        '
        Me.Groupb362.BackColor = System.Drawing.Color.White
        Me.Groupb362.BorderColor = System.Drawing.Color.Black
        Me.Groupb362.Controls.Add(Me.Radio_P70_01_Si)
        Me.Groupb362.Controls.Add(Me.Radio_P70_01_No)
        Me.Groupb362.Controls.Add(Me.Label274)
        Me.Groupb362.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb362.Location = New System.Drawing.Point(4, 20)
        Me.Groupb362.Name = "Groupb362"
        Me.Groupb362.Size = New System.Drawing.Size(793, 72)
        Me.Groupb362.TabIndex = 187
        Me.Groupb362.TabStop = False
        Me.Groupb362.Text = Nothing
        '
        'Radio_P70_01_Si
        '
        Me.Radio_P70_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P70_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P70_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P70_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P70_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P70_01_Si.Location = New System.Drawing.Point(16, 32)
        Me.Radio_P70_01_Si.Name = "Radio_P70_01_Si"
        Me.Radio_P70_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P70_01_Si.TabIndex = 0
        Me.Radio_P70_01_Si.Tag = "1"
        Me.Radio_P70_01_Si.Text = "Si"
        '
        'Radio_P70_01_No
        '
        Me.Radio_P70_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P70_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P70_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P70_01_No.Checked = True
        Me.Radio_P70_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P70_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P70_01_No.Location = New System.Drawing.Point(16, 48)
        Me.Radio_P70_01_No.Name = "Radio_P70_01_No"
        Me.Radio_P70_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P70_01_No.TabIndex = 1
        Me.Radio_P70_01_No.TabStop = True
        Me.Radio_P70_01_No.Tag = "2"
        Me.Radio_P70_01_No.Text = "No"
        '
        'Label274
        '
        Me.Label274.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label274.Location = New System.Drawing.Point(8, 12)
        Me.Label274.Name = "Label274"
        Me.Label274.Size = New System.Drawing.Size(736, 16)
        Me.Label274.TabIndex = 73
        Me.Label274.Text = "¿Existe depósito auxiliar de alimentación? (apartado 5.1.3.1.1 HS4)"
        '
        'Panel_DB_HS4_71
        '
        Me.Panel_DB_HS4_71.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS4_71.Controls.Add(Me.Label275)
        Me.Panel_DB_HS4_71.Controls.Add(Me.Groupb363)
        Me.Panel_DB_HS4_71.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS4_71.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS4_71.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS4_71.Name = "Panel_DB_HS4_71"
        Me.Panel_DB_HS4_71.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS4_71.TabIndex = 575
        '
        'Label275
        '
        Me.Label275.BackColor = System.Drawing.Color.White
        Me.Label275.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label275.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label275.ForeColor = System.Drawing.Color.Black
        Me.Label275.Location = New System.Drawing.Point(5, 8)
        Me.Label275.Name = "Label275"
        Me.Label275.Size = New System.Drawing.Size(807, 40)
        Me.Label275.TabIndex = 128
        Me.Label275.Text = "Construcción (artículo 5). Sección HS 4 Suministro de agua"
        Me.Label275.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb363
        '
        Me.Groupb363.BackColor = System.Drawing.Color.White
        Me.Groupb363.BorderColor = System.Drawing.Color.Black
        Me.Groupb363.Controls.Add(Me.Groupb365)
        Me.Groupb363.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb363.Location = New System.Drawing.Point(4, 60)
        Me.Groupb363.Name = "Groupb363"
        Me.Groupb363.Size = New System.Drawing.Size(809, 456)
        Me.Groupb363.TabIndex = 139
        Me.Groupb363.TabStop = False
        Me.Groupb363.Text = "Ejecución (artículo 5.1)"
    End Sub

End Class
