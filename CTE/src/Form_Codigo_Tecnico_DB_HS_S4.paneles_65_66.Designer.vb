Partial Public Class Form_Codigo_Tecnico_DB_HS_S4
    Inherits formulario_resx.form_resx

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart34()
        '
        'Radio_P64_02_Si_01_No
        '
        Me.Radio_P64_02_Si_01_No.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P64_02_Si_01_No.Name = "Radio_P64_02_Si_01_No"
        Me.Radio_P64_02_Si_01_No.sAdvertencia = "Control_advertencia_P64_02"
        Me.Radio_P64_02_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P64_02_Si_01_No.TabIndex = 1
        Me.Radio_P64_02_Si_01_No.Tag = "2"
        Me.Radio_P64_02_Si_01_No.Text = "No"
        '
        'Control_advertencia_P64_02
        '
        Me.Control_advertencia_P64_02.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P64_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P64_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P64_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P64_02.Location = New System.Drawing.Point(351, 72)
        Me.Control_advertencia_P64_02.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones  (apartado 5.1.1.3.5.2 HS4)""."
        Me.Control_advertencia_P64_02.Name = "Control_advertencia_P64_02"
        Me.Control_advertencia_P64_02.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P64_02.TabIndex = 74
        Me.Control_advertencia_P64_02.Visible = False
        '
        'Groupb326
        '
        Me.Groupb326.BackColor = System.Drawing.Color.White
        Me.Groupb326.BorderColor = System.Drawing.Color.Black
        Me.Groupb326.Controls.Add(Me.Label238)
        Me.Groupb326.Controls.Add(Me.Label239)
        Me.Groupb326.Controls.Add(Me.Label240)
        Me.Groupb326.Controls.Add(Me.Label241)
        Me.Groupb326.Controls.Add(Me.Radio_P64_01_Si)
        Me.Groupb326.Controls.Add(Me.Radio_P64_01_No)
        Me.Groupb326.Controls.Add(Me.Control_advertencia_P64_01)
        Me.Groupb326.Controls.Add(Me.Label242)
        Me.Groupb326.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb326.Location = New System.Drawing.Point(4, 20)
        Me.Groupb326.Name = "Groupb326"
        Me.Groupb326.Size = New System.Drawing.Size(793, 152)
        Me.Groupb326.TabIndex = 166
        Me.Groupb326.TabStop = False
        Me.Groupb326.Text = Nothing
        '
        'Label238
        '
        Me.Label238.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label238.Location = New System.Drawing.Point(36, 78)
        Me.Label238.Name = "Label238"
        Me.Label238.Size = New System.Drawing.Size(720, 30)
        Me.Label238.TabIndex = 87
        Me.Label238.Text = "a la salida de las bombas se instalarán conectores flexibles para atenuar la tran" & _
            "smisión del ruido y las vibraciones a lo largo de la red de distribución. dichos" & _
            " conectores serán adecuados al tipo de tubo y al lugar de su instalación."
        '
        'Label239
        '
        Me.Label239.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label239.Location = New System.Drawing.Point(22, 78)
        Me.Label239.Name = "Label239"
        Me.Label239.Size = New System.Drawing.Size(16, 16)
        Me.Label239.TabIndex = 86
        Me.Label239.Text = "b)"
        '
        'Label240
        '
        Me.Label240.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label240.Location = New System.Drawing.Point(36, 48)
        Me.Label240.Name = "Label240"
        Me.Label240.Size = New System.Drawing.Size(720, 30)
        Me.Label240.TabIndex = 85
        Me.Label240.Text = "Llos huecos o patinillos, tanto horizontales como verticales, por donde discurran" & _
            " las conducciones estarán situados en zonas comunes;"
        '
        'Label241
        '
        Me.Label241.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label241.Location = New System.Drawing.Point(22, 48)
        Me.Label241.Name = "Label241"
        Me.Label241.Size = New System.Drawing.Size(16, 16)
        Me.Label241.TabIndex = 84
        Me.Label241.Text = "a)"
        '
        'Radio_P64_01_Si
        '
        Me.Radio_P64_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P64_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P64_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P64_01_Si.Checked = True
        Me.Radio_P64_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P64_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P64_01_Si.Location = New System.Drawing.Point(16, 112)
        Me.Radio_P64_01_Si.Name = "Radio_P64_01_Si"
        Me.Radio_P64_01_Si.Size = New System.Drawing.Size(324, 19)
        Me.Radio_P64_01_Si.TabIndex = 0
        Me.Radio_P64_01_Si.TabStop = True
        Me.Radio_P64_01_Si.Tag = "1"
        Me.Radio_P64_01_Si.Text = "Si"
        '
        'Radio_P64_01_No
        '
        Me.Radio_P64_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P64_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P64_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P64_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P64_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P64_01_No.Location = New System.Drawing.Point(16, 128)
        Me.Radio_P64_01_No.Name = "Radio_P64_01_No"
        Me.Radio_P64_01_No.sAdvertencia = "Control_advertencia_P64_01"
        Me.Radio_P64_01_No.Size = New System.Drawing.Size(324, 19)
        Me.Radio_P64_01_No.TabIndex = 1
        Me.Radio_P64_01_No.Tag = "2"
        Me.Radio_P64_01_No.Text = "No"
        '
        'Control_advertencia_P64_01
        '
        Me.Control_advertencia_P64_01.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P64_01.BackColor = System.Drawing.Color.White
        Me.Control_advertencia_P64_01.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia_P64_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P64_01.Location = New System.Drawing.Point(764, 124)
        Me.Control_advertencia_P64_01.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones  (apartado 5.1.1.3.5.1 HS4)""."
        Me.Control_advertencia_P64_01.Name = "Control_advertencia_P64_01"
        Me.Control_advertencia_P64_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P64_01.TabIndex = 75
        Me.Control_advertencia_P64_01.Visible = False
        '
        'Label242
        '
        Me.Label242.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label242.Location = New System.Drawing.Point(8, 12)
        Me.Label242.Name = "Label242"
        Me.Label242.Size = New System.Drawing.Size(746, 30)
        Me.Label242.TabIndex = 73
        Me.Label242.Text = "¿Cómo normas generales a adoptar, sin perjuicio de lo que pueda establecer el DB " & _
            "HR al respecto, se adoptarán las siguientes?: (apartado 5.1.1.3.5.1 HS4)"
        '
        'Groupb325
        '
        Me.Groupb325.BackColor = System.Drawing.Color.White
        Me.Groupb325.BorderColor = System.Drawing.Color.Black
        Me.Groupb325.Controls.Add(Me.Radio_P64_02_Si)
        Me.Groupb325.Controls.Add(Me.Radio_P64_02_No)
        Me.Groupb325.Controls.Add(Me.Label237)
        Me.Groupb325.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb325.Location = New System.Drawing.Point(4, 168)
        Me.Groupb325.Name = "Groupb325"
        Me.Groupb325.Size = New System.Drawing.Size(380, 100)
        Me.Groupb325.TabIndex = 187
        Me.Groupb325.TabStop = False
        Me.Groupb325.Text = Nothing
        '
        'Radio_P64_02_Si
        '
        Me.Radio_P64_02_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P64_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P64_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P64_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P64_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P64_02_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P64_02_Si.Name = "Radio_P64_02_Si"
        Me.Radio_P64_02_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P64_02_Si.sPanel = "TPanel_P64_01"
        Me.Radio_P64_02_Si.TabIndex = 0
        Me.Radio_P64_02_Si.Tag = "1"
        Me.Radio_P64_02_Si.Text = "Si"
        '
        'Radio_P64_02_No
        '
        Me.Radio_P64_02_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P64_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P64_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P64_02_No.Checked = True
        Me.Radio_P64_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P64_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P64_02_No.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P64_02_No.Name = "Radio_P64_02_No"
        Me.Radio_P64_02_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P64_02_No.TabIndex = 1
        Me.Radio_P64_02_No.TabStop = True
        Me.Radio_P64_02_No.Tag = "2"
        Me.Radio_P64_02_No.Text = "No"
        '
        'Label237
        '
        Me.Label237.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label237.Location = New System.Drawing.Point(8, 12)
        Me.Label237.Name = "Label237"
        Me.Label237.Size = New System.Drawing.Size(348, 44)
        Me.Label237.TabIndex = 73
        Me.Label237.Text = "¿Existen soportes y colgantes para tramos de la red interior con tubos metálicos " & _
            "que transporten el agua a velocidades de 1,5 a 2,0 m/s?: (apartado 5.1.1.3.5.2 H" & _
            "S4)"
        '
        'Panel_DB_HS4_65
        '
        Me.Panel_DB_HS4_65.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS4_65.Controls.Add(Me.Label244)
        Me.Panel_DB_HS4_65.Controls.Add(Me.Groupb328)
        Me.Panel_DB_HS4_65.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS4_65.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS4_65.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS4_65.Name = "Panel_DB_HS4_65"
        Me.Panel_DB_HS4_65.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS4_65.TabIndex = 569
        '
        'Label244
        '
        Me.Label244.BackColor = System.Drawing.Color.White
        Me.Label244.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label244.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label244.ForeColor = System.Drawing.Color.Black
        Me.Label244.Location = New System.Drawing.Point(5, 8)
        Me.Label244.Name = "Label244"
        Me.Label244.Size = New System.Drawing.Size(807, 40)
        Me.Label244.TabIndex = 128
        Me.Label244.Text = "Construcción (artículo 5). Sección HS 4 Suministro de agua"
        Me.Label244.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb328
        '
        Me.Groupb328.BackColor = System.Drawing.Color.White
        Me.Groupb328.BorderColor = System.Drawing.Color.Black
        Me.Groupb328.Controls.Add(Me.Groupb329)
        Me.Groupb328.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb328.Location = New System.Drawing.Point(4, 60)
        Me.Groupb328.Name = "Groupb328"
        Me.Groupb328.Size = New System.Drawing.Size(809, 456)
        Me.Groupb328.TabIndex = 139
        Me.Groupb328.TabStop = False
        Me.Groupb328.Text = "Ejecución (artículo 5.1)"
        '
        'Groupb329
        '
        Me.Groupb329.BackColor = System.Drawing.Color.White
        Me.Groupb329.BorderColor = System.Drawing.Color.Black
        Me.Groupb329.Controls.Add(Me.TPanel_P65_03)
        Me.Groupb329.Controls.Add(Me.TPanel_P65_01)
        Me.Groupb329.Controls.Add(Me.TPanel_P65_02)
        Me.Groupb329.Controls.Add(Me.Groupb332)
        Me.Groupb329.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb329.Location = New System.Drawing.Point(4, 22)
        Me.Groupb329.Name = "Groupb329"
        Me.Groupb329.Size = New System.Drawing.Size(801, 430)
        Me.Groupb329.TabIndex = 167
        Me.Groupb329.TabStop = False
        Me.Groupb329.Text = "Ejecución de las redes de tuberías (artículo 5.1.1) (5.1.1.4 Accesorios)"
        '
        'TPanel_P65_03
        '
        Me.TPanel_P65_03.Alto_fijo = 169
        Me.TPanel_P65_03.Ancho_fijo = 378
        Me.TPanel_P65_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P65_03.Controls.Add(Me.Groupb333)
        Me.TPanel_P65_03.DATO10 = Nothing
        Me.TPanel_P65_03.DATO11 = Nothing
        Me.TPanel_P65_03.DATO11a = Nothing
        Me.TPanel_P65_03.DATO12 = Nothing
        Me.TPanel_P65_03.DATO3 = Nothing
        Me.TPanel_P65_03.DATO8 = Nothing
        Me.TPanel_P65_03.DATO9 = Nothing
        Me.TPanel_P65_03.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P65_03.Location = New System.Drawing.Point(418, 250)
        Me.TPanel_P65_03.Name = "TPanel_P65_03"
        Me.TPanel_P65_03.Size = New System.Drawing.Size(378, 169)
        Me.TPanel_P65_03.TabIndex = 194
        Me.TPanel_P65_03.Visible = False
        '
        'Groupb333
        '
        Me.Groupb333.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb333.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb333.Controls.Add(Me.TPanel_P65_03_01)
        Me.Groupb333.Controls.Add(Me.Radio_P65_01_Si_03_Si)
        Me.Groupb333.Controls.Add(Me.Radio_P65_01_Si_03_No)
        Me.Groupb333.Controls.Add(Me.Label248)
        Me.Groupb333.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb333.ForeColor = System.Drawing.Color.Black
        Me.Groupb333.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb333.Name = "Groupb333"
        Me.Groupb333.Size = New System.Drawing.Size(380, 178)
        Me.Groupb333.TabIndex = 187
        Me.Groupb333.TabStop = False
        Me.Groupb333.Text = Nothing
        '
        'TPanel_P65_03_01
        '
        Me.TPanel_P65_03_01.Alto_fijo = 77
        Me.TPanel_P65_03_01.Ancho_fijo = 355
        Me.TPanel_P65_03_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P65_03_01.Controls.Add(Me.Groupb334)
        Me.TPanel_P65_03_01.DATO10 = Nothing
        Me.TPanel_P65_03_01.DATO11 = Nothing
        Me.TPanel_P65_03_01.DATO11a = Nothing
        Me.TPanel_P65_03_01.DATO12 = Nothing
        Me.TPanel_P65_03_01.DATO3 = Nothing
        Me.TPanel_P65_03_01.DATO8 = Nothing
        Me.TPanel_P65_03_01.DATO9 = Nothing
        Me.TPanel_P65_03_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P65_03_01.Location = New System.Drawing.Point(18, 71)
        Me.TPanel_P65_03_01.Name = "TPanel_P65_03_01"
        Me.TPanel_P65_03_01.Size = New System.Drawing.Size(355, 77)
        Me.TPanel_P65_03_01.TabIndex = 178
        Me.TPanel_P65_03_01.Visible = False
        '
        'Groupb334
        '
        Me.Groupb334.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb334.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb334.Controls.Add(Me.Control_advertencia_P65_03)
        Me.Groupb334.Controls.Add(Me.Label247)
        Me.Groupb334.Controls.Add(Me.Radio_P65_01_Si_03_Si_01_Si)
        Me.Groupb334.Controls.Add(Me.Radio_P65_01_Si_03_Si_01_No)
        Me.Groupb334.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb334.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb334.Name = "Groupb334"
        Me.Groupb334.Size = New System.Drawing.Size(357, 86)
        Me.Groupb334.TabIndex = 166
        Me.Groupb334.TabStop = False
        Me.Groupb334.Text = Nothing
        '
        'Control_advertencia_P65_03
        '
        Me.Control_advertencia_P65_03.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P65_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P65_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P65_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P65_03.Location = New System.Drawing.Point(326, 56)
        Me.Control_advertencia_P65_03.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones (apartado 3.2.2.1.2 HS4)"""
        Me.Control_advertencia_P65_03.Name = "Control_advertencia_P65_03"
        Me.Control_advertencia_P65_03.Size = New System.Drawing.Size(25, 25)
        Me.Control_advertencia_P65_03.TabIndex = 87
        Me.Control_advertencia_P65_03.Visible = False
        '
        'Label247
        '
        Me.Label247.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label247.Location = New System.Drawing.Point(8, 12)
        Me.Label247.Name = "Label247"
        Me.Label247.Size = New System.Drawing.Size(332, 30)
        Me.Label247.TabIndex = 73
        Me.Label247.Text = "¿Se interpondrá un elemento de tipo elástico semirrígido entre la abrazadera y el" & _
            " tubo? (apartado 5.1.1.4.1.3 HS4)"
        '
        'Radio_P65_01_Si_03_Si_01_Si
        '
        Me.Radio_P65_01_Si_03_Si_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Radio_P65_01_Si_03_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P65_01_Si_03_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P65_01_Si_03_Si_01_Si.Checked = True
        Me.Radio_P65_01_Si_03_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P65_01_Si_03_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P65_01_Si_03_Si_01_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P65_01_Si_03_Si_01_Si.Name = "Radio_P65_01_Si_03_Si_01_Si"
        Me.Radio_P65_01_Si_03_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P65_01_Si_03_Si_01_Si.TabIndex = 0
        Me.Radio_P65_01_Si_03_Si_01_Si.TabStop = True
        Me.Radio_P65_01_Si_03_Si_01_Si.Tag = "1"
        Me.Radio_P65_01_Si_03_Si_01_Si.Text = "Si"
        '
        'Radio_P65_01_Si_03_Si_01_No
        '
        Me.Radio_P65_01_Si_03_Si_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Radio_P65_01_Si_03_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P65_01_Si_03_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P65_01_Si_03_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P65_01_Si_03_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P65_01_Si_03_Si_01_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P65_01_Si_03_Si_01_No.Name = "Radio_P65_01_Si_03_Si_01_No"
        Me.Radio_P65_01_Si_03_Si_01_No.sAdvertencia = "Control_advertencia_P65_03"
        Me.Radio_P65_01_Si_03_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P65_01_Si_03_Si_01_No.TabIndex = 1
        Me.Radio_P65_01_Si_03_Si_01_No.Tag = "2"
        Me.Radio_P65_01_Si_03_Si_01_No.Text = "No"
        '
        'Radio_P65_01_Si_03_Si
        '
        Me.Radio_P65_01_Si_03_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P65_01_Si_03_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P65_01_Si_03_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P65_01_Si_03_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P65_01_Si_03_Si.Location = New System.Drawing.Point(16, 48)
        Me.Radio_P65_01_Si_03_Si.Name = "Radio_P65_01_Si_03_Si"
        Me.Radio_P65_01_Si_03_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P65_01_Si_03_Si.sPanel = "TPanel_P65_03_01"
        Me.Radio_P65_01_Si_03_Si.TabIndex = 74
        Me.Radio_P65_01_Si_03_Si.Tag = "1"
        Me.Radio_P65_01_Si_03_Si.Text = "Si"
        '
        'Radio_P65_01_Si_03_No
        '
        Me.Radio_P65_01_Si_03_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Radio_P65_01_Si_03_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P65_01_Si_03_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P65_01_Si_03_No.Checked = True
        Me.Radio_P65_01_Si_03_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P65_01_Si_03_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P65_01_Si_03_No.Location = New System.Drawing.Point(16, 154)
        Me.Radio_P65_01_Si_03_No.Name = "Radio_P65_01_Si_03_No"
        Me.Radio_P65_01_Si_03_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P65_01_Si_03_No.TabIndex = 75
        Me.Radio_P65_01_Si_03_No.TabStop = True
        Me.Radio_P65_01_Si_03_No.Tag = "2"
        Me.Radio_P65_01_Si_03_No.Text = "No"
        '
        'Label248
        '
        Me.Label248.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label248.Location = New System.Drawing.Point(8, 12)
        Me.Label248.Name = "Label248"
        Me.Label248.Size = New System.Drawing.Size(342, 32)
        Me.Label248.TabIndex = 73
        Me.Label248.Text = "¿La velocidad del tramo correspondiente es igual o superior a 2 m/s? (apartado 5." & _
            "1.1.4.1.3 HS4)"
        '
        'TPanel_P65_01
        '
        Me.TPanel_P65_01.Alto_fijo = 121
        Me.TPanel_P65_01.Ancho_fijo = 378
        Me.TPanel_P65_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P65_01.Controls.Add(Me.Groupb331)
        Me.TPanel_P65_01.DATO10 = Nothing
        Me.TPanel_P65_01.DATO11 = Nothing
        Me.TPanel_P65_01.DATO11a = Nothing
        Me.TPanel_P65_01.DATO12 = Nothing
        Me.TPanel_P65_01.DATO3 = Nothing
        Me.TPanel_P65_01.DATO8 = Nothing
        Me.TPanel_P65_01.DATO9 = Nothing
        Me.TPanel_P65_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P65_01.Location = New System.Drawing.Point(418, 124)
        Me.TPanel_P65_01.Name = "TPanel_P65_01"
        Me.TPanel_P65_01.Size = New System.Drawing.Size(378, 121)
        Me.TPanel_P65_01.TabIndex = 189
        Me.TPanel_P65_01.Visible = False
        '
        'Groupb331
        '
        Me.Groupb331.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb331.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb331.Controls.Add(Me.Label246)
        Me.Groupb331.Controls.Add(Me.Radio_P65_01_Si_01_Si)
        Me.Groupb331.Controls.Add(Me.Radio_P65_01_Si_01_No)
        Me.Groupb331.Controls.Add(Me.Control_advertencia_P65_01)
        Me.Groupb331.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb331.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb331.Name = "Groupb331"
        Me.Groupb331.Size = New System.Drawing.Size(380, 130)
        Me.Groupb331.TabIndex = 166
        Me.Groupb331.TabStop = False
        Me.Groupb331.Text = Nothing
        '
        'Label246
        '
        Me.Label246.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label246.Location = New System.Drawing.Point(8, 12)
        Me.Label246.Name = "Label246"
        Me.Label246.Size = New System.Drawing.Size(348, 74)
        Me.Label246.TabIndex = 73
        Me.Label246.Text = "¿La colocación de grapas y abrazaderas para la fijación de los tubos a los parame" & _
            "ntos se hará de forma tal que los tubos queden perfectamente alineados con dicho" & _
            "s paramentos, guarden las distancias exigidas y no transmitan ruidos y/o vibraci" & _
            "ones al edificio? (apartado 5.1.1.4.1.1 HS4)"
        '
        'Radio_P65_01_Si_01_Si
        '
        Me.Radio_P65_01_Si_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P65_01_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P65_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P65_01_Si_01_Si.Checked = True
        Me.Radio_P65_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P65_01_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P65_01_Si_01_Si.Location = New System.Drawing.Point(16, 90)
        Me.Radio_P65_01_Si_01_Si.Name = "Radio_P65_01_Si_01_Si"
        Me.Radio_P65_01_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P65_01_Si_01_Si.TabIndex = 0
        Me.Radio_P65_01_Si_01_Si.TabStop = True
        Me.Radio_P65_01_Si_01_Si.Tag = "1"
        Me.Radio_P65_01_Si_01_Si.Text = "Si"
        '
        'Radio_P65_01_Si_01_No
        '
        Me.Radio_P65_01_Si_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P65_01_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P65_01_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P65_01_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P65_01_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P65_01_Si_01_No.Location = New System.Drawing.Point(16, 106)
        Me.Radio_P65_01_Si_01_No.Name = "Radio_P65_01_Si_01_No"
        Me.Radio_P65_01_Si_01_No.sAdvertencia = "Control_advertencia_P65_01"
        Me.Radio_P65_01_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P65_01_Si_01_No.TabIndex = 1
        Me.Radio_P65_01_Si_01_No.Tag = "2"
        Me.Radio_P65_01_Si_01_No.Text = "No"
        '
        'Control_advertencia_P65_01
        '
        Me.Control_advertencia_P65_01.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P65_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P65_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P65_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P65_01.Location = New System.Drawing.Point(351, 102)
        Me.Control_advertencia_P65_01.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones  (apartado 5.1.1.3.5.2 HS4)""."
        Me.Control_advertencia_P65_01.Name = "Control_advertencia_P65_01"
        Me.Control_advertencia_P65_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P65_01.TabIndex = 74
        Me.Control_advertencia_P65_01.Visible = False
        '
        'TPanel_P65_02
        '
        Me.TPanel_P65_02.Alto_fijo = 91
        Me.TPanel_P65_02.Ancho_fijo = 378
        Me.TPanel_P65_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P65_02.Controls.Add(Me.Groupb330)
        Me.TPanel_P65_02.DATO10 = Nothing
        Me.TPanel_P65_02.DATO11 = Nothing
        Me.TPanel_P65_02.DATO11a = Nothing
        Me.TPanel_P65_02.DATO12 = Nothing
        Me.TPanel_P65_02.DATO3 = Nothing
        Me.TPanel_P65_02.DATO8 = Nothing
        Me.TPanel_P65_02.DATO9 = Nothing
        Me.TPanel_P65_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P65_02.Location = New System.Drawing.Point(418, 28)
        Me.TPanel_P65_02.Name = "TPanel_P65_02"
        Me.TPanel_P65_02.Size = New System.Drawing.Size(378, 91)
        Me.TPanel_P65_02.TabIndex = 188
        Me.TPanel_P65_02.Visible = False
        '
        'Groupb330
        '
        Me.Groupb330.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb330.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb330.Controls.Add(Me.Label245)
        Me.Groupb330.Controls.Add(Me.Radio_P65_01_Si_02_Si)
        Me.Groupb330.Controls.Add(Me.Radio_P65_01_Si_02_No)
        Me.Groupb330.Controls.Add(Me.Control_advertencia_P65_02)
        Me.Groupb330.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb330.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb330.Name = "Groupb330"
        Me.Groupb330.Size = New System.Drawing.Size(380, 100)
        Me.Groupb330.TabIndex = 166
        Me.Groupb330.TabStop = False
        Me.Groupb330.Text = Nothing
        '
        'Label245
        '
        Me.Label245.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label245.Location = New System.Drawing.Point(8, 12)
        Me.Label245.Name = "Label245"
        Me.Label245.Size = New System.Drawing.Size(348, 44)
        Me.Label245.TabIndex = 73
        Me.Label245.Text = "¿El tipo de grapa o abrazadera será siempre de fácil montaje y desmontaje, así com" & _
            "o aislante eléctrico?: (apartado 5.1.1.4.1 HS4)"
        '
        'Radio_P65_01_Si_02_Si
        '
        Me.Radio_P65_01_Si_02_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P65_01_Si_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P65_01_Si_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P65_01_Si_02_Si.Checked = True
        Me.Radio_P65_01_Si_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P65_01_Si_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P65_01_Si_02_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P65_01_Si_02_Si.Name = "Radio_P65_01_Si_02_Si"
        Me.Radio_P65_01_Si_02_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P65_01_Si_02_Si.TabIndex = 0
        Me.Radio_P65_01_Si_02_Si.TabStop = True
        Me.Radio_P65_01_Si_02_Si.Tag = "1"
        Me.Radio_P65_01_Si_02_Si.Text = "Si"
        '
        'Radio_P65_01_Si_02_No
        '
        Me.Radio_P65_01_Si_02_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P65_01_Si_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P65_01_Si_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P65_01_Si_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P65_01_Si_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P65_01_Si_02_No.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P65_01_Si_02_No.Name = "Radio_P65_01_Si_02_No"
        Me.Radio_P65_01_Si_02_No.sAdvertencia = "Control_advertencia_P65_02"
        Me.Radio_P65_01_Si_02_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P65_01_Si_02_No.TabIndex = 1
        Me.Radio_P65_01_Si_02_No.Tag = "2"
        Me.Radio_P65_01_Si_02_No.Text = "No"
        '
        'Control_advertencia_P65_02
        '
        Me.Control_advertencia_P65_02.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P65_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P65_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P65_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P65_02.Location = New System.Drawing.Point(351, 72)
        Me.Control_advertencia_P65_02.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones  (apartado 5.1.1.3.5.2 HS4)""."
        Me.Control_advertencia_P65_02.Name = "Control_advertencia_P65_02"
        Me.Control_advertencia_P65_02.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P65_02.TabIndex = 74
        Me.Control_advertencia_P65_02.Visible = False
        '
        'Groupb332
        '
        Me.Groupb332.BackColor = System.Drawing.Color.White
        Me.Groupb332.BorderColor = System.Drawing.Color.Black
        Me.Groupb332.Controls.Add(Me.Radio_P65_01_Si)
        Me.Groupb332.Controls.Add(Me.Radio_P65_01_No)
        Me.Groupb332.Controls.Add(Me.Label251)
        Me.Groupb332.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb332.Location = New System.Drawing.Point(4, 20)
        Me.Groupb332.Name = "Groupb332"
        Me.Groupb332.Size = New System.Drawing.Size(380, 100)
        Me.Groupb332.TabIndex = 187
        Me.Groupb332.TabStop = False
        Me.Groupb332.Text = Nothing
        '
        'Radio_P65_01_Si
        '
        Me.Radio_P65_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P65_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P65_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P65_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P65_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P65_01_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P65_01_Si.Name = "Radio_P65_01_Si"
        Me.Radio_P65_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P65_01_Si.TabIndex = 0
        Me.Radio_P65_01_Si.Tag = "1"
        Me.Radio_P65_01_Si.Text = "Si"
        '
        'Radio_P65_01_No
        '
        Me.Radio_P65_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P65_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P65_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P65_01_No.Checked = True
        Me.Radio_P65_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P65_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P65_01_No.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P65_01_No.Name = "Radio_P65_01_No"
        Me.Radio_P65_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P65_01_No.TabIndex = 1
        Me.Radio_P65_01_No.TabStop = True
        Me.Radio_P65_01_No.Tag = "2"
        Me.Radio_P65_01_No.Text = "No"
        '
        'Label251
        '
        Me.Label251.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label251.Location = New System.Drawing.Point(8, 12)
        Me.Label251.Name = "Label251"
        Me.Label251.Size = New System.Drawing.Size(348, 44)
        Me.Label251.TabIndex = 73
        Me.Label251.Text = "¿Existen soportes y colgantes para tramos de la red interior con tubos metálicos " & _
            "que transporten el agua a velocidades de 1,5 a 2,0 m/s? (apartado 5.1.1.3.5.2 HS" & _
            "4)"
        '
        'Panel_DB_HS4_66
        '
        Me.Panel_DB_HS4_66.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS4_66.Controls.Add(Me.Label249)
        Me.Panel_DB_HS4_66.Controls.Add(Me.Groupb335)
        Me.Panel_DB_HS4_66.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS4_66.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS4_66.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS4_66.Name = "Panel_DB_HS4_66"
        Me.Panel_DB_HS4_66.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS4_66.TabIndex = 570
        '
        'Label249
        '
        Me.Label249.BackColor = System.Drawing.Color.White
        Me.Label249.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label249.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label249.ForeColor = System.Drawing.Color.Black
        Me.Label249.Location = New System.Drawing.Point(5, 8)
        Me.Label249.Name = "Label249"
        Me.Label249.Size = New System.Drawing.Size(807, 40)
        Me.Label249.TabIndex = 128
        Me.Label249.Text = "Construcción (artículo 5). Sección HS 4 Suministro de agua"
        Me.Label249.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb335
        '
        Me.Groupb335.BackColor = System.Drawing.Color.White
        Me.Groupb335.BorderColor = System.Drawing.Color.Black
        Me.Groupb335.Controls.Add(Me.Groupb336)
        Me.Groupb335.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb335.Location = New System.Drawing.Point(4, 60)
        Me.Groupb335.Name = "Groupb335"
        Me.Groupb335.Size = New System.Drawing.Size(809, 456)
        Me.Groupb335.TabIndex = 139
        Me.Groupb335.TabStop = False
        Me.Groupb335.Text = "Ejecución (artículo 5.1)"
        '
        'Groupb336
        '
        Me.Groupb336.BackColor = System.Drawing.Color.White
        Me.Groupb336.BorderColor = System.Drawing.Color.Black
        Me.Groupb336.Controls.Add(Me.TPanel_P66_01)
        Me.Groupb336.Controls.Add(Me.Groupb338)
        Me.Groupb336.Controls.Add(Me.Groupb340)
        Me.Groupb336.Controls.Add(Me.Groupb341)
        Me.Groupb336.Controls.Add(Me.Groupb339)
        Me.Groupb336.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb336.Location = New System.Drawing.Point(4, 22)
        Me.Groupb336.Name = "Groupb336"
        Me.Groupb336.Size = New System.Drawing.Size(801, 430)
        Me.Groupb336.TabIndex = 167
        Me.Groupb336.TabStop = False
        Me.Groupb336.Text = "Ejecución de las redes de tuberías (artículo 5.1.1) (5.1.1.4 Accesorios)"
        '
        'TPanel_P66_01
        '
        Me.TPanel_P66_01.Alto_fijo = 157
        Me.TPanel_P66_01.Ancho_fijo = 378
        Me.TPanel_P66_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
    End Sub

End Class
