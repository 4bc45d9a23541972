Partial Public Class Form_Codigo_Tecnico_DB_HS
    Inherits formulario_resx.form_resx

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart28()
        Me.Label310.Text = "¿Se recibirá o fijará al soporte una cantidad de piezas suficiente para garantizar" & _
            " su estabilidad dependiendo de la pendiente de la cubierta, la altura máxima del" & _
            " faldón, el tipo de piezas y el solapo de las mismas, así como de la ubicación d" & _
            "el edificio?"
        Me.Radio_P24_01_Si_03_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P24_01_Si_03_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P24_01_Si_03_Si.Checked = True
        Me.Radio_P24_01_Si_03_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P24_01_Si_03_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P24_01_Si_03_Si.Location = New System.Drawing.Point(16, 90)
        Me.Radio_P24_01_Si_03_Si.Name = "Radio_P24_01_Si_03_Si"
        Me.Radio_P24_01_Si_03_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P24_01_Si_03_Si.TabIndex = 0
        Me.Radio_P24_01_Si_03_Si.TabStop = True
        Me.Radio_P24_01_Si_03_Si.Tag = "1"
        Me.Radio_P24_01_Si_03_Si.Text = "Si"
        Me.Radio_P24_01_Si_03_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P24_01_Si_03_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P24_01_Si_03_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P24_01_Si_03_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P24_01_Si_03_No.Location = New System.Drawing.Point(16, 106)
        Me.Radio_P24_01_Si_03_No.Name = "Radio_P24_01_Si_03_No"
        Me.Radio_P24_01_Si_03_No.sAdvertencia = "Control_advertencia_P24_03"
        Me.Radio_P24_01_Si_03_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P24_01_Si_03_No.TabIndex = 1
        Me.Radio_P24_01_Si_03_No.Tag = "2"
        Me.Radio_P24_01_Si_03_No.Text = "No"
        Me.TPanel_P24_01_02.Alto_fijo = 107
        Me.TPanel_P24_01_02.Ancho_fijo = 378
        Me.TPanel_P24_01_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P24_01_02.Controls.Add(Me.Groupb314)
        Me.TPanel_P24_01_02.DATO10 = Nothing
        Me.TPanel_P24_01_02.DATO11 = Nothing
        Me.TPanel_P24_01_02.DATO11a = Nothing
        Me.TPanel_P24_01_02.DATO12 = Nothing
        Me.TPanel_P24_01_02.DATO3 = Nothing
        Me.TPanel_P24_01_02.DATO8 = Nothing
        Me.TPanel_P24_01_02.DATO9 = Nothing
        Me.TPanel_P24_01_02.Location = New System.Drawing.Point(409, 110)
        Me.TPanel_P24_01_02.Name = "TPanel_P24_01_02"
        Me.TPanel_P24_01_02.Size = New System.Drawing.Size(379, 107)
        Me.TPanel_P24_01_02.TabIndex = 156
        Me.TPanel_P24_01_02.Visible = False
        Me.Groupb314.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb314.BorderColor = System.Drawing.Color.Black
        Me.Groupb314.Controls.Add(Me.Control_informacion_P24_01)
        Me.Groupb314.Controls.Add(Me.Control_advertencia_P24_02)
        Me.Groupb314.Controls.Add(Me.Label311)
        Me.Groupb314.Controls.Add(Me.Radio_P24_01_Si_02_Si)
        Me.Groupb314.Controls.Add(Me.Radio_P24_01_Si_02_NO)
        Me.Groupb314.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb314.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb314.Name = "Groupb314"
        Me.Groupb314.Size = New System.Drawing.Size(380, 116)
        Me.Groupb314.TabIndex = 166
        Me.Groupb314.TabStop = False
        Me.Groupb314.Text = Nothing
        Me.Control_informacion_P24_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P24_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P24_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P24_01.Location = New System.Drawing.Point(350, 14)
        Me.Control_informacion_P24_01.Name = "Control_informacion_P24_01"
        Me.Control_informacion_P24_01.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P24_01.TabIndex = 175
        Me.Control_advertencia_P24_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P24_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P24_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P24_02.Location = New System.Drawing.Point(350, 86)
        Me.Control_advertencia_P24_02.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones""."
        Me.Control_advertencia_P24_02.Name = "Control_advertencia_P24_02"
        Me.Control_advertencia_P24_02.Size = New System.Drawing.Size(25, 25)
        Me.Control_advertencia_P24_02.TabIndex = 87
        Me.Control_advertencia_P24_02.Visible = False
        Me.Label311.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label311.Location = New System.Drawing.Point(8, 12)
        Me.Label311.Name = "Label311"
        Me.Label311.Size = New System.Drawing.Size(342, 60)
        Me.Label311.TabIndex = 73
        Me.Label311.Text = "¿El solapo de las piezas se establecerá de acuerdo con la pendiente del elemento " & _
            "que les sirve de soporte y de otros factores relacionados con la situación de la" & _
            " cubierta, tales como zona eólica, tormentas y altitud topográfica?"
        Me.Radio_P24_01_Si_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P24_01_Si_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P24_01_Si_02_Si.Checked = True
        Me.Radio_P24_01_Si_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P24_01_Si_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P24_01_Si_02_Si.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P24_01_Si_02_Si.Name = "Radio_P24_01_Si_02_Si"
        Me.Radio_P24_01_Si_02_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P24_01_Si_02_Si.TabIndex = 0
        Me.Radio_P24_01_Si_02_Si.TabStop = True
        Me.Radio_P24_01_Si_02_Si.Tag = "1"
        Me.Radio_P24_01_Si_02_Si.Text = "Si"
        Me.Radio_P24_01_Si_02_NO.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P24_01_Si_02_NO.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P24_01_Si_02_NO.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P24_01_Si_02_NO.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P24_01_Si_02_NO.Location = New System.Drawing.Point(16, 92)
        Me.Radio_P24_01_Si_02_NO.Name = "Radio_P24_01_Si_02_NO"
        Me.Radio_P24_01_Si_02_NO.sAdvertencia = "Control_advertencia_P24_02"
        Me.Radio_P24_01_Si_02_NO.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P24_01_Si_02_NO.TabIndex = 1
        Me.Radio_P24_01_Si_02_NO.Tag = "2"
        Me.Radio_P24_01_Si_02_NO.Text = "No"
        Me.TPanel_P24_01_01.Alto_fijo = 77
        Me.TPanel_P24_01_01.Ancho_fijo = 378
        Me.TPanel_P24_01_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P24_01_01.Controls.Add(Me.Groupb315)
        Me.TPanel_P24_01_01.DATO10 = Nothing
        Me.TPanel_P24_01_01.DATO11 = Nothing
        Me.TPanel_P24_01_01.DATO11a = Nothing
        Me.TPanel_P24_01_01.DATO12 = Nothing
        Me.TPanel_P24_01_01.DATO3 = Nothing
        Me.TPanel_P24_01_01.DATO8 = Nothing
        Me.TPanel_P24_01_01.DATO9 = Nothing
        Me.TPanel_P24_01_01.Location = New System.Drawing.Point(409, 28)
        Me.TPanel_P24_01_01.Name = "TPanel_P24_01_01"
        Me.TPanel_P24_01_01.Size = New System.Drawing.Size(379, 77)
        Me.TPanel_P24_01_01.TabIndex = 155
        Me.TPanel_P24_01_01.Visible = False
        Me.Groupb315.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb315.BorderColor = System.Drawing.Color.Black
        Me.Groupb315.Controls.Add(Me.Control_advertencia_P24_01)
        Me.Groupb315.Controls.Add(Me.Label312)
        Me.Groupb315.Controls.Add(Me.Radio_P24_01_Si_01_Si)
        Me.Groupb315.Controls.Add(Me.Radio_P24_01_Si_01_No)
        Me.Groupb315.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb315.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb315.Name = "Groupb315"
        Me.Groupb315.Size = New System.Drawing.Size(380, 86)
        Me.Groupb315.TabIndex = 166
        Me.Groupb315.TabStop = False
        Me.Groupb315.Text = Nothing
        Me.Control_advertencia_P24_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P24_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P24_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P24_01.Location = New System.Drawing.Point(350, 56)
        Me.Control_advertencia_P24_01.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones""."
        Me.Control_advertencia_P24_01.Name = "Control_advertencia_P24_01"
        Me.Control_advertencia_P24_01.Size = New System.Drawing.Size(25, 25)
        Me.Control_advertencia_P24_01.TabIndex = 87
        Me.Control_advertencia_P24_01.Visible = False
        Me.Label312.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label312.Location = New System.Drawing.Point(8, 12)
        Me.Label312.Name = "Label312"
        Me.Label312.Size = New System.Drawing.Size(338, 30)
        Me.Label312.TabIndex = 73
        Me.Label312.Text = "¿El tejado  (apartado 2.4.3.6) estará constituido por piezas de cobertura tales c" & _
            "omo tejas, pizarra, placas, etc.?"
        Me.Radio_P24_01_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P24_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P24_01_Si_01_Si.Checked = True
        Me.Radio_P24_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P24_01_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P24_01_Si_01_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P24_01_Si_01_Si.Name = "Radio_P24_01_Si_01_Si"
        Me.Radio_P24_01_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P24_01_Si_01_Si.TabIndex = 0
        Me.Radio_P24_01_Si_01_Si.TabStop = True
        Me.Radio_P24_01_Si_01_Si.Tag = "1"
        Me.Radio_P24_01_Si_01_Si.Text = "Si"
        Me.Radio_P24_01_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P24_01_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P24_01_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P24_01_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P24_01_Si_01_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P24_01_Si_01_No.Name = "Radio_P24_01_Si_01_No"
        Me.Radio_P24_01_Si_01_No.sAdvertencia = "Control_advertencia_P24_01"
        Me.Radio_P24_01_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P24_01_Si_01_No.TabIndex = 1
        Me.Radio_P24_01_Si_01_No.Tag = "2"
        Me.Radio_P24_01_Si_01_No.Text = "No"
        Me.TPanel_P24_01.Alto_fijo = 77
        Me.TPanel_P24_01.Ancho_fijo = 378
        Me.TPanel_P24_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P24_01.Controls.Add(Me.Groupb316)
        Me.TPanel_P24_01.DATO10 = Nothing
        Me.TPanel_P24_01.DATO11 = Nothing
        Me.TPanel_P24_01.DATO11a = Nothing
        Me.TPanel_P24_01.DATO12 = Nothing
        Me.TPanel_P24_01.DATO3 = Nothing
        Me.TPanel_P24_01.DATO8 = Nothing
        Me.TPanel_P24_01.DATO9 = Nothing
        Me.TPanel_P24_01.Location = New System.Drawing.Point(5, 28)
        Me.TPanel_P24_01.Name = "TPanel_P24_01"
        Me.TPanel_P24_01.Size = New System.Drawing.Size(379, 77)
        Me.TPanel_P24_01.TabIndex = 153
        Me.Groupb316.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb316.BorderColor = System.Drawing.Color.Black
        Me.Groupb316.Controls.Add(Me.Label314)
        Me.Groupb316.Controls.Add(Me.Radio_P24_01_Si)
        Me.Groupb316.Controls.Add(Me.Radio_P24_01_NO)
        Me.Groupb316.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb316.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb316.Name = "Groupb316"
        Me.Groupb316.Size = New System.Drawing.Size(380, 86)
        Me.Groupb316.TabIndex = 166
        Me.Groupb316.TabStop = False
        Me.Groupb316.Text = Nothing
        Me.Label314.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label314.Location = New System.Drawing.Point(8, 12)
        Me.Label314.Name = "Label314"
        Me.Label314.Size = New System.Drawing.Size(340, 30)
        Me.Label314.TabIndex = 73
        Me.Label314.Text = "¿En el proyecto se diseña algún Tejado?"
        Me.Radio_P24_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P24_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P24_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P24_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P24_01_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P24_01_Si.Name = "Radio_P24_01_Si"
        Me.Radio_P24_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P24_01_Si.TabIndex = 0
        Me.Radio_P24_01_Si.Tag = "1"
        Me.Radio_P24_01_Si.Text = "Si"
        Me.Radio_P24_01_NO.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P24_01_NO.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P24_01_NO.Checked = True
        Me.Radio_P24_01_NO.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P24_01_NO.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P24_01_NO.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P24_01_NO.Name = "Radio_P24_01_NO"
        Me.Radio_P24_01_NO.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P24_01_NO.TabIndex = 1
        Me.Radio_P24_01_NO.TabStop = True
        Me.Radio_P24_01_NO.Tag = "2"
        Me.Radio_P24_01_NO.Text = "No"
        Me.Panel_DB_HS_25.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS_25.Controls.Add(Me.Label315)
        Me.Panel_DB_HS_25.Controls.Add(Me.Groupb317)
        Me.Panel_DB_HS_25.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS_25.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS_25.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS_25.Name = "Panel_DB_HS_25"
        Me.Panel_DB_HS_25.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS_25.TabIndex = 454
        Me.Label315.BackColor = System.Drawing.Color.White
        Me.Label315.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label315.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label315.ForeColor = System.Drawing.Color.Black
        Me.Label315.Location = New System.Drawing.Point(5, 8)
        Me.Label315.Name = "Label315"
        Me.Label315.Size = New System.Drawing.Size(807, 40)
        Me.Label315.TabIndex = 128
        Me.Label315.Text = "Diseño (artículo 2). Sección HS 1 Protección frente a la humedad"
        Me.Label315.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Groupb317.BackColor = System.Drawing.Color.White
        Me.Groupb317.BorderColor = System.Drawing.Color.Black
        Me.Groupb317.Controls.Add(Me.Groupb318)
        Me.Groupb317.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb317.Location = New System.Drawing.Point(4, 60)
        Me.Groupb317.Name = "Groupb317"
        Me.Groupb317.Size = New System.Drawing.Size(809, 456)
        Me.Groupb317.TabIndex = 139
        Me.Groupb317.TabStop = False
        Me.Groupb317.Text = "Cubiertas (artículo 2.4)"
        Me.Groupb318.BorderColor = System.Drawing.Color.Black
        Me.Groupb318.Controls.Add(Me.Groupb319)
        Me.Groupb318.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb318.Location = New System.Drawing.Point(4, 22)
        Me.Groupb318.Name = "Groupb318"
        Me.Groupb318.Size = New System.Drawing.Size(801, 430)
        Me.Groupb318.TabIndex = 147
        Me.Groupb318.TabStop = False
        Me.Groupb318.Text = "Condiciones de los puntos singulares (artículo 2.4.4)"
        Me.Groupb319.BorderColor = System.Drawing.Color.Black
        Me.Groupb319.Controls.Add(Me.TPanel_P25_02_02)
        Me.Groupb319.Controls.Add(Me.TPanel_P25_02_01)
        Me.Groupb319.Controls.Add(Me.TPanel_P25_02)
        Me.Groupb319.Controls.Add(Me.TPanel_P25_01)
        Me.Groupb319.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb319.Location = New System.Drawing.Point(4, 22)
        Me.Groupb319.Name = "Groupb319"
        Me.Groupb319.Size = New System.Drawing.Size(792, 404)
        Me.Groupb319.TabIndex = 144
        Me.Groupb319.TabStop = False
        Me.Groupb319.Text = "Cubiertas planas (artículo 2.4.4.1)"
        Me.TPanel_P25_02_02.Alto_fijo = 91
        Me.TPanel_P25_02_02.Ancho_fijo = 378
        Me.TPanel_P25_02_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P25_02_02.Controls.Add(Me.Groupb325)
        Me.TPanel_P25_02_02.DATO10 = Nothing
        Me.TPanel_P25_02_02.DATO11 = Nothing
        Me.TPanel_P25_02_02.DATO11a = Nothing
        Me.TPanel_P25_02_02.DATO12 = Nothing
        Me.TPanel_P25_02_02.DATO3 = Nothing
        Me.TPanel_P25_02_02.DATO8 = Nothing
        Me.TPanel_P25_02_02.DATO9 = Nothing
        Me.TPanel_P25_02_02.Location = New System.Drawing.Point(409, 242)
        Me.TPanel_P25_02_02.Name = "TPanel_P25_02_02"
        Me.TPanel_P25_02_02.Size = New System.Drawing.Size(378, 91)
        Me.TPanel_P25_02_02.TabIndex = 176
        Me.TPanel_P25_02_02.Visible = False
        Me.Groupb325.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb325.BorderColor = System.Drawing.Color.Black
        Me.Groupb325.Controls.Add(Me.Control_advertencia_P25_03)
        Me.Groupb325.Controls.Add(Me.Label321)
        Me.Groupb325.Controls.Add(Me.Radio_P25_02_Si_02_Si)
        Me.Groupb325.Controls.Add(Me.Radio_P25_02_Si_02_No)
        Me.Groupb325.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb325.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb325.Name = "Groupb325"
        Me.Groupb325.Size = New System.Drawing.Size(380, 100)
        Me.Groupb325.TabIndex = 166
        Me.Groupb325.TabStop = False
        Me.Groupb325.Text = Nothing
        Me.Control_advertencia_P25_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P25_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P25_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P25_03.Location = New System.Drawing.Point(350, 70)
        Me.Control_advertencia_P25_03.mensaxe = "ADVERTENCIA: ""Deben respetarse las condiciones""."
        Me.Control_advertencia_P25_03.Name = "Control_advertencia_P25_03"
        Me.Control_advertencia_P25_03.Size = New System.Drawing.Size(25, 25)
        Me.Control_advertencia_P25_03.TabIndex = 87
        Me.Control_advertencia_P25_03.Visible = False
        Me.Label321.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label321.Location = New System.Drawing.Point(8, 12)
        Me.Label321.Name = "Label321"
        Me.Label321.Size = New System.Drawing.Size(342, 44)
        Me.Label321.TabIndex = 73
        Me.Label321.Text = "¿Las juntas afectarán a las distintas capas de la cubierta a partir del elemento " & _
            "que sirve de soporte resistente? (apartado 2.4.4.1.1)"
        Me.Radio_P25_02_Si_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P25_02_Si_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P25_02_Si_02_Si.Checked = True
        Me.Radio_P25_02_Si_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P25_02_Si_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P25_02_Si_02_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P25_02_Si_02_Si.Name = "Radio_P25_02_Si_02_Si"
        Me.Radio_P25_02_Si_02_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P25_02_Si_02_Si.TabIndex = 0
        Me.Radio_P25_02_Si_02_Si.TabStop = True
        Me.Radio_P25_02_Si_02_Si.Tag = "1"
        Me.Radio_P25_02_Si_02_Si.Text = "Si"
        Me.Radio_P25_02_Si_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P25_02_Si_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P25_02_Si_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P25_02_Si_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P25_02_Si_02_No.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P25_02_Si_02_No.Name = "Radio_P25_02_Si_02_No"
        Me.Radio_P25_02_Si_02_No.sAdvertencia = "Control_advertencia_P25_03"
        Me.Radio_P25_02_Si_02_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P25_02_Si_02_No.TabIndex = 1
        Me.Radio_P25_02_Si_02_No.Tag = "2"
        Me.Radio_P25_02_Si_02_No.Text = "No"
        Me.TPanel_P25_02_01.Alto_fijo = 91
        Me.TPanel_P25_02_01.Ancho_fijo = 378
        Me.TPanel_P25_02_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P25_02_01.Controls.Add(Me.Groupb320)
        Me.TPanel_P25_02_01.DATO10 = Nothing
        Me.TPanel_P25_02_01.DATO11 = Nothing
        Me.TPanel_P25_02_01.DATO11a = Nothing
        Me.TPanel_P25_02_01.DATO12 = Nothing
        Me.TPanel_P25_02_01.DATO3 = Nothing
        Me.TPanel_P25_02_01.DATO8 = Nothing
        Me.TPanel_P25_02_01.DATO9 = Nothing
        Me.TPanel_P25_02_01.Location = New System.Drawing.Point(409, 146)
        Me.TPanel_P25_02_01.Name = "TPanel_P25_02_01"
        Me.TPanel_P25_02_01.Size = New System.Drawing.Size(378, 91)
        Me.TPanel_P25_02_01.TabIndex = 157
        Me.TPanel_P25_02_01.Visible = False
        Me.Groupb320.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb320.BorderColor = System.Drawing.Color.Black
        Me.Groupb320.Controls.Add(Me.Control_advertencia_P25_02)
        Me.Groupb320.Controls.Add(Me.Label316)
        Me.Groupb320.Controls.Add(Me.Radio_P25_02_Si_01_Si)
        Me.Groupb320.Controls.Add(Me.Radio_P25_02_Si_01_No)
        Me.Groupb320.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb320.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb320.Name = "Groupb320"
        Me.Groupb320.Size = New System.Drawing.Size(380, 100)
        Me.Groupb320.TabIndex = 166
        Me.Groupb320.TabStop = False
        Me.Groupb320.Text = Nothing
        Me.Control_advertencia_P25_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P25_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P25_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P25_02.Location = New System.Drawing.Point(350, 70)
        Me.Control_advertencia_P25_02.mensaxe = "ADVERTENCIA: ""Deben respetarse las condiciones""."
        Me.Control_advertencia_P25_02.Name = "Control_advertencia_P25_02"
        Me.Control_advertencia_P25_02.Size = New System.Drawing.Size(25, 25)
        Me.Control_advertencia_P25_02.TabIndex = 87
        Me.Control_advertencia_P25_02.Visible = False
        Me.Label316.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label316.Location = New System.Drawing.Point(8, 12)
        Me.Label316.Name = "Label316"
        Me.Label316.Size = New System.Drawing.Size(342, 44)
        Me.Label316.TabIndex = 73
        Me.Label316.Text = "¿En las cubiertas planas se dispondrán juntas de dilatación de la cubierta y la d" & _
            "istancia entre juntas de dilatación contiguas será como máximo 15 m? (apartado 2" & _
            ".4.4.1.1)"
        Me.Radio_P25_02_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P25_02_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P25_02_Si_01_Si.Checked = True
        Me.Radio_P25_02_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P25_02_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P25_02_Si_01_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P25_02_Si_01_Si.Name = "Radio_P25_02_Si_01_Si"
        Me.Radio_P25_02_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P25_02_Si_01_Si.TabIndex = 0
        Me.Radio_P25_02_Si_01_Si.TabStop = True
        Me.Radio_P25_02_Si_01_Si.Tag = "1"
        Me.Radio_P25_02_Si_01_Si.Text = "Si"
        Me.Radio_P25_02_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P25_02_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P25_02_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P25_02_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P25_02_Si_01_No.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P25_02_Si_01_No.Name = "Radio_P25_02_Si_01_No"
        Me.Radio_P25_02_Si_01_No.sAdvertencia = "Control_advertencia_P25_02"
        Me.Radio_P25_02_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P25_02_Si_01_No.TabIndex = 1
        Me.Radio_P25_02_Si_01_No.Tag = "2"
        Me.Radio_P25_02_Si_01_No.Text = "No"
        Me.TPanel_P25_02.Alto_fijo = 91
        Me.TPanel_P25_02.Ancho_fijo = 378
        Me.TPanel_P25_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P25_02.Controls.Add(Me.Groupb321)
        Me.TPanel_P25_02.DATO10 = Nothing
        Me.TPanel_P25_02.DATO11 = Nothing
        Me.TPanel_P25_02.DATO11a = Nothing
        Me.TPanel_P25_02.DATO12 = Nothing
        Me.TPanel_P25_02.DATO3 = Nothing
        Me.TPanel_P25_02.DATO8 = Nothing
        Me.TPanel_P25_02.DATO9 = Nothing
        Me.TPanel_P25_02.Location = New System.Drawing.Point(5, 146)
        Me.TPanel_P25_02.Name = "TPanel_P25_02"
        Me.TPanel_P25_02.Size = New System.Drawing.Size(378, 91)
        Me.TPanel_P25_02.TabIndex = 156
        Me.Groupb321.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb321.BorderColor = System.Drawing.Color.Black
        Me.Groupb321.Controls.Add(Me.Label317)
        Me.Groupb321.Controls.Add(Me.Radio_P25_02_Si)
        Me.Groupb321.Controls.Add(Me.Radio_P25_02_No)
        Me.Groupb321.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb321.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb321.Name = "Groupb321"
        Me.Groupb321.Size = New System.Drawing.Size(380, 100)
        Me.Groupb321.TabIndex = 166
        Me.Groupb321.TabStop = False
        Me.Groupb321.Text = Nothing
        Me.Label317.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label317.Location = New System.Drawing.Point(8, 12)
        Me.Label317.Name = "Label317"
        Me.Label317.Size = New System.Drawing.Size(342, 44)
        Me.Label317.TabIndex = 73
        Me.Label317.Text = "¿Existen juntas de dilatación en cubiertas planas? (apartado 2.4.4.1.1)"
        Me.Radio_P25_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P25_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P25_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P25_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P25_02_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P25_02_Si.Name = "Radio_P25_02_Si"
        Me.Radio_P25_02_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P25_02_Si.TabIndex = 0
        Me.Radio_P25_02_Si.Tag = "1"
        Me.Radio_P25_02_Si.Text = "Si"
        Me.Radio_P25_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P25_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P25_02_No.Checked = True
        Me.Radio_P25_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P25_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P25_02_No.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P25_02_No.Name = "Radio_P25_02_No"
        Me.Radio_P25_02_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P25_02_No.TabIndex = 1
        Me.Radio_P25_02_No.TabStop = True
        Me.Radio_P25_02_No.Tag = "2"
        Me.Radio_P25_02_No.Text = "No"
        Me.TPanel_P25_01.Alto_fijo = 121
        Me.TPanel_P25_01.Ancho_fijo = 378
        Me.TPanel_P25_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P25_01.Controls.Add(Me.Groupb322)
        Me.TPanel_P25_01.DATO10 = Nothing
        Me.TPanel_P25_01.DATO11 = Nothing
        Me.TPanel_P25_01.DATO11a = Nothing
        Me.TPanel_P25_01.DATO12 = Nothing
        Me.TPanel_P25_01.DATO3 = Nothing
        Me.TPanel_P25_01.DATO8 = Nothing
        Me.TPanel_P25_01.DATO9 = Nothing
        Me.TPanel_P25_01.Location = New System.Drawing.Point(5, 20)
        Me.TPanel_P25_01.Name = "TPanel_P25_01"
        Me.TPanel_P25_01.Size = New System.Drawing.Size(378, 121)
        Me.TPanel_P25_01.TabIndex = 155
        Me.Groupb322.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb322.BorderColor = System.Drawing.Color.Black
        Me.Groupb322.Controls.Add(Me.Control_advertencia_P25_01)
        Me.Groupb322.Controls.Add(Me.Label318)
        Me.Groupb322.Controls.Add(Me.Radio_P25_01_Si)
        Me.Groupb322.Controls.Add(Me.Radio_P25_01_No)
        Me.Groupb322.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb322.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb322.Name = "Groupb322"
        Me.Groupb322.Size = New System.Drawing.Size(380, 130)
        Me.Groupb322.TabIndex = 166
        Me.Groupb322.TabStop = False
        Me.Groupb322.Text = Nothing
        Me.Control_advertencia_P25_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P25_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P25_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P25_01.Location = New System.Drawing.Point(350, 100)
        Me.Control_advertencia_P25_01.mensaxe = "ADVERTENCIA: ""Deben resperarse las condiciones""."
        Me.Control_advertencia_P25_01.Name = "Control_advertencia_P25_01"
        Me.Control_advertencia_P25_01.Size = New System.Drawing.Size(25, 25)
        Me.Control_advertencia_P25_01.TabIndex = 87
        Me.Control_advertencia_P25_01.Visible = False
        Me.Label318.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label318.Location = New System.Drawing.Point(8, 12)
        Me.Label318.Name = "Label318"
        Me.Label318.Size = New System.Drawing.Size(338, 74)
        Me.Label318.TabIndex = 73
        Me.Label318.Text = "¿En las cubiertas planas se respetarán las condiciones de disposición de bandas d" & _
            "e refuerzo y de terminación, las de continuidad o discontinuidad, así como cualq" & _
            "uier otra que afecte al diseño, relativas al sistema de impermeabilización que" & _
            " se emplee? (apartado 2.4.4.1)"
        Me.Radio_P25_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P25_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P25_01_Si.Checked = True
        Me.Radio_P25_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P25_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P25_01_Si.Location = New System.Drawing.Point(16, 90)
        Me.Radio_P25_01_Si.Name = "Radio_P25_01_Si"
        Me.Radio_P25_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P25_01_Si.TabIndex = 0
        Me.Radio_P25_01_Si.TabStop = True
        Me.Radio_P25_01_Si.Tag = "1"
        Me.Radio_P25_01_Si.Text = "Si"
        Me.Radio_P25_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P25_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P25_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P25_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P25_01_No.Location = New System.Drawing.Point(16, 106)
        Me.Radio_P25_01_No.Name = "Radio_P25_01_No"
        Me.Radio_P25_01_No.sAdvertencia = "Control_advertencia_P25_01"
        Me.Radio_P25_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P25_01_No.TabIndex = 1
        Me.Radio_P25_01_No.Tag = "2"
        Me.Radio_P25_01_No.Text = "No"
        Me.Panel_DB_HS_26.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS_26.Controls.Add(Me.Label322)
        Me.Panel_DB_HS_26.Controls.Add(Me.Groupb326)
        Me.Panel_DB_HS_26.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS_26.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS_26.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS_26.Name = "Panel_DB_HS_26"
        Me.Panel_DB_HS_26.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS_26.TabIndex = 455
        Me.Label322.BackColor = System.Drawing.Color.White
        Me.Label322.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label322.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label322.ForeColor = System.Drawing.Color.Black
        Me.Label322.Location = New System.Drawing.Point(5, 8)
        Me.Label322.Name = "Label322"
        Me.Label322.Size = New System.Drawing.Size(807, 40)
        Me.Label322.TabIndex = 128
        Me.Label322.Text = "Diseño (artículo 2). Sección HS 1 Protección frente a la humedad"
        Me.Label322.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Groupb326.BackColor = System.Drawing.Color.White
        Me.Groupb326.BorderColor = System.Drawing.Color.Black
        Me.Groupb326.Controls.Add(Me.Groupb327)
        Me.Groupb326.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb326.Location = New System.Drawing.Point(4, 60)
        Me.Groupb326.Name = "Groupb326"
        Me.Groupb326.Size = New System.Drawing.Size(809, 456)
        Me.Groupb326.TabIndex = 139
        Me.Groupb326.TabStop = False
        Me.Groupb326.Text = "Cubiertas (artículo 2.4)"
        Me.Groupb327.BorderColor = System.Drawing.Color.Black
        Me.Groupb327.Controls.Add(Me.Groupb328)
        Me.Groupb327.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb327.Location = New System.Drawing.Point(4, 22)
        Me.Groupb327.Name = "Groupb327"
        Me.Groupb327.Size = New System.Drawing.Size(801, 430)
        Me.Groupb327.TabIndex = 147
        Me.Groupb327.TabStop = False
        Me.Groupb327.Text = "Condiciones de los puntos singulares (artículo 2.4.4)"
        Me.Groupb328.BorderColor = System.Drawing.Color.Black
        Me.Groupb328.Controls.Add(Me.TPanel_P26_03)
    End Sub

End Class
