Partial Class Form_Codigo_Tecnico_DB_HS
    Inherits formulario_resx.form_resx

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart34()
        ' 
        ' Radio_P35_01_Si_01_No
        ' 
        Me.Radio_P35_01_Si_01_No.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P35_01_Si_01_No.TabIndex = 2
        Me.Radio_P35_01_Si_01_No.Tag = "2"
        Me.Radio_P35_01_Si_01_No.Text = "No"
        ' 
        ' Panel_DB_HS_36
        ' 
        Me.Panel_DB_HS_36.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS_36.Controls.Add(Me.Label389)
        Me.Panel_DB_HS_36.Controls.Add(Me.Groupb390)
        Me.Panel_DB_HS_36.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS_36.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS_36.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS_36.Name = "Panel_DB_HS_36"
        Me.Panel_DB_HS_36.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS_36.TabIndex = 465
        ' 
        ' Label389
        ' 
        Me.Label389.BackColor = System.Drawing.Color.White
        Me.Label389.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label389.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label389.ForeColor = System.Drawing.Color.Black
        Me.Label389.Location = New System.Drawing.Point(5, 8)
        Me.Label389.Name = "Label389"
        Me.Label389.Size = New System.Drawing.Size(807, 40)
        Me.Label389.TabIndex = 128
        Me.Label389.Text = "Diseño (artículo 2). Sección HS 1 Protección frente a la humedad"
        Me.Label389.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ' 
        ' Groupb390
        ' 
        Me.Groupb390.BackColor = System.Drawing.Color.White
        Me.Groupb390.BorderColor = System.Drawing.Color.Black
        Me.Groupb390.Controls.Add(Me.Groupb391)
        Me.Groupb390.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb390.Location = New System.Drawing.Point(4, 60)
        Me.Groupb390.Name = "Groupb390"
        Me.Groupb390.Size = New System.Drawing.Size(809, 456)
        Me.Groupb390.TabIndex = 139
        Me.Groupb390.TabStop = False
        Me.Groupb390.Text = "Cubiertas (artículo 2.4)"
        ' 
        ' Groupb391
        ' 
        Me.Groupb391.BackColor = System.Drawing.Color.White
        Me.Groupb391.BorderColor = System.Drawing.Color.Black
        Me.Groupb391.Controls.Add(Me.Groupb392)
        Me.Groupb391.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb391.Location = New System.Drawing.Point(4, 22)
        Me.Groupb391.Name = "Groupb391"
        Me.Groupb391.Size = New System.Drawing.Size(801, 430)
        Me.Groupb391.TabIndex = 142
        Me.Groupb391.TabStop = False
        Me.Groupb391.Text = "Condiciones de los puntos singulares (artículo 2.4.4)"
        ' 
        ' Groupb392
        ' 
        Me.Groupb392.BorderColor = System.Drawing.Color.Black
        Me.Groupb392.Controls.Add(Me.TPanel_P36_02_01)
        Me.Groupb392.Controls.Add(Me.TPanel_P36_02)
        Me.Groupb392.Controls.Add(Me.TPanel_P36_01)
        Me.Groupb392.Controls.Add(Me.TPanel_P36_01_01)
        Me.Groupb392.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb392.Location = New System.Drawing.Point(4, 22)
        Me.Groupb392.Name = "Groupb392"
        Me.Groupb392.Size = New System.Drawing.Size(792, 404)
        Me.Groupb392.TabIndex = 143
        Me.Groupb392.TabStop = False
        Me.Groupb392.Text = "Cubiertas planas (artículo 2.4.4.1)"
        ' 
        ' TPanel_P36_02_01
        ' 
        Me.TPanel_P36_02_01.Alto_fijo = 205
        Me.TPanel_P36_02_01.Ancho_fijo = 378
        Me.TPanel_P36_02_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P36_02_01.Controls.Add(Me.Groupb393)
        Me.TPanel_P36_02_01.DATO10 = Nothing
        Me.TPanel_P36_02_01.DATO11 = Nothing
        Me.TPanel_P36_02_01.DATO11a = Nothing
        Me.TPanel_P36_02_01.DATO12 = Nothing
        Me.TPanel_P36_02_01.DATO3 = Nothing
        Me.TPanel_P36_02_01.DATO8 = Nothing
        Me.TPanel_P36_02_01.DATO9 = Nothing
        Me.TPanel_P36_02_01.Location = New System.Drawing.Point(409, 154)
        Me.TPanel_P36_02_01.Name = "TPanel_P36_02_01"
        Me.TPanel_P36_02_01.Size = New System.Drawing.Size(379, 205)
        Me.TPanel_P36_02_01.TabIndex = 179
        Me.TPanel_P36_02_01.Visible = False
        ' 
        ' Groupb393
        ' 
        Me.Groupb393.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb393.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb393.Controls.Add(Me.Ckb_P36_01)
        Me.Groupb393.Controls.Add(Me.Ckb_P36_02)
        Me.Groupb393.Controls.Add(Me.Control_advertencia_P36_02)
        Me.Groupb393.Controls.Add(Me.Label390)
        Me.Groupb393.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb393.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb393.Name = "Groupb393"
        Me.Groupb393.Size = New System.Drawing.Size(380, 214)
        Me.Groupb393.TabIndex = 166
        Me.Groupb393.TabStop = False
        Me.Groupb393.Text = Nothing
        ' 
        ' Ckb_P36_01
        ' 
        Me.Ckb_P36_01.Location = New System.Drawing.Point(18, 46)
        Me.Ckb_P36_01.Name = "Ckb_P36_01"
        Me.Ckb_P36_01.Size = New System.Drawing.Size(344, 74)
        Me.Ckb_P36_01.TabIndex = 88
        Me.Ckb_P36_01.Tag = "1"
        Me.Ckb_P36_01.Text = "Disponiendo un desnivel de 20 cm de altura como mínimo por encima de la protecci" & "ón de la cubierta, protegido con un impermeabilizante que lo cubra y ascienda p" & "or los laterales del hueco hasta una altura de 15 cm como mínimo por encima de " & "dicho desnivel."
        ' 
        ' Ckb_P36_02
        ' 
        Me.Ckb_P36_02.Location = New System.Drawing.Point(18, 122)
        Me.Ckb_P36_02.Name = "Ckb_P36_02"
        Me.Ckb_P36_02.Size = New System.Drawing.Size(344, 88)
        Me.Ckb_P36_02.TabIndex = 89
        Me.Ckb_P36_02.Tag = "2"
        Me.Ckb_P36_02.Text = "Disponiéndolos retranqueados respecto del paramento vertical 1 m como mínimo. El " & "suelo hasta el acceso tendrá una pendiente del 10% hacia fuera y se tratará com" & "o la cubierta, excepto para los casos de accesos en balconeras que vierten el ag" & "ua libremente sin antepechos, donde la pendiente mínima es del 1%."
        ' 
        ' Control_advertencia_P36_02
        ' 
        Me.Control_advertencia_P36_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P36_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P36_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P36_02.Location = New System.Drawing.Point(350, 14)
        Me.Control_advertencia_P36_02.mensaxe = "ADVERTENCIA: ""Se debe escoger al menos una opción""."
        Me.Control_advertencia_P36_02.Name = "Control_advertencia_P36_02"
        Me.Control_advertencia_P36_02.Size = New System.Drawing.Size(25, 25)
        Me.Control_advertencia_P36_02.TabIndex = 87
        ' 
        ' Label390
        ' 
        Me.Label390.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label390.Location = New System.Drawing.Point(8, 12)
        Me.Label390.Name = "Label390"
        Me.Label390.Size = New System.Drawing.Size(340, 30)
        Me.Label390.TabIndex = 73
        Me.Label390.Text = "¿De que manera se realizarán los accesos y las aberturas situados en un paramento" & " vertical?"
        ' 
        ' TPanel_P36_02
        ' 
        Me.TPanel_P36_02.Alto_fijo = 205
        Me.TPanel_P36_02.Ancho_fijo = 378
        Me.TPanel_P36_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P36_02.Controls.Add(Me.Groupb394)
        Me.TPanel_P36_02.DATO10 = Nothing
        Me.TPanel_P36_02.DATO11 = Nothing
        Me.TPanel_P36_02.DATO11a = Nothing
        Me.TPanel_P36_02.DATO12 = Nothing
        Me.TPanel_P36_02.DATO3 = Nothing
        Me.TPanel_P36_02.DATO8 = Nothing
        Me.TPanel_P36_02.DATO9 = Nothing
        Me.TPanel_P36_02.Location = New System.Drawing.Point(5, 154)
        Me.TPanel_P36_02.Name = "TPanel_P36_02"
        Me.TPanel_P36_02.Size = New System.Drawing.Size(379, 205)
        Me.TPanel_P36_02.TabIndex = 178
        ' 
        ' Groupb394
        ' 
        Me.Groupb394.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb394.Controls.Add(Me.Label391)
        Me.Groupb394.Controls.Add(Me.Radio_P36_02_Si)
        Me.Groupb394.Controls.Add(Me.Radio_P36_02_No)
        Me.Groupb394.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb394.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb394.Name = "Groupb394"
        Me.Groupb394.Size = New System.Drawing.Size(380, 214)
        Me.Groupb394.TabIndex = 136
        Me.Groupb394.TabStop = False
        Me.Groupb394.Text = Nothing
        ' 
        ' Label391
        ' 
        Me.Label391.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label391.Location = New System.Drawing.Point(8, 12)
        Me.Label391.Name = "Label391"
        Me.Label391.Size = New System.Drawing.Size(360, 68)
        Me.Label391.TabIndex = 0
        Me.Label391.Text = "¿En el proyecto existen accesos y aberturas en cubiertas planas situados en un p" & "aramento vertical? (apartado 2.4.4.1.9)"
        ' 
        ' Radio_P36_02_Si
        ' 
        Me.Radio_P36_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P36_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P36_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P36_02_Si.Location = New System.Drawing.Point(16, 176)
        Me.Radio_P36_02_Si.Name = "Radio_P36_02_Si"
        Me.Radio_P36_02_Si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P36_02_Si.sPanel = "TPanel_P36_02_01"
        Me.Radio_P36_02_Si.TabIndex = 3
        Me.Radio_P36_02_Si.Tag = "1"
        Me.Radio_P36_02_Si.Text = "Si"
        ' 
        ' Radio_P36_02_No
        ' 
        Me.Radio_P36_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P36_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P36_02_No.Checked = True
        Me.Radio_P36_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P36_02_No.Location = New System.Drawing.Point(16, 192)
        Me.Radio_P36_02_No.Name = "Radio_P36_02_No"
        Me.Radio_P36_02_No.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P36_02_No.TabIndex = 2
        Me.Radio_P36_02_No.TabStop = True
        Me.Radio_P36_02_No.Tag = "2"
        Me.Radio_P36_02_No.Text = "No"
        ' 
        ' TPanel_P36_01
        ' 
        Me.TPanel_P36_01.Alto_fijo = 119
        Me.TPanel_P36_01.Ancho_fijo = 378
        Me.TPanel_P36_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P36_01.Controls.Add(Me.Groupb396)
        Me.TPanel_P36_01.DATO10 = Nothing
        Me.TPanel_P36_01.DATO11 = Nothing
        Me.TPanel_P36_01.DATO11a = Nothing
        Me.TPanel_P36_01.DATO12 = Nothing
        Me.TPanel_P36_01.DATO3 = Nothing
        Me.TPanel_P36_01.DATO8 = Nothing
        Me.TPanel_P36_01.DATO9 = Nothing
        Me.TPanel_P36_01.Location = New System.Drawing.Point(5, 28)
        Me.TPanel_P36_01.Name = "TPanel_P36_01"
        Me.TPanel_P36_01.Size = New System.Drawing.Size(379, 119)
        Me.TPanel_P36_01.TabIndex = 149
        ' 
        ' Groupb396
        ' 
        Me.Groupb396.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb396.Controls.Add(Me.Label393)
        Me.Groupb396.Controls.Add(Me.Radio_P36_01_Si)
        Me.Groupb396.Controls.Add(Me.Radio_P36_01_No)
        Me.Groupb396.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb396.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb396.Name = "Groupb396"
        Me.Groupb396.Size = New System.Drawing.Size(380, 128)
        Me.Groupb396.TabIndex = 136
        Me.Groupb396.TabStop = False
        Me.Groupb396.Text = Nothing
        ' 
        ' Label393
        ' 
        Me.Label393.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label393.Location = New System.Drawing.Point(8, 12)
        Me.Label393.Name = "Label393"
        Me.Label393.Size = New System.Drawing.Size(340, 60)
        Me.Label393.TabIndex = 0
        Me.Label393.Text = "¿En el proyecto existen rincones o esquinas en cubiertas planas? (apartado 2.4.4." & "1.8)"
        ' 
        ' Radio_P36_01_Si
        ' 
        Me.Radio_P36_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P36_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P36_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P36_01_Si.Location = New System.Drawing.Point(16, 90)
        Me.Radio_P36_01_Si.Name = "Radio_P36_01_Si"
        Me.Radio_P36_01_Si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P36_01_Si.sPanel = "TPanel_P36_01_01"
        Me.Radio_P36_01_Si.TabIndex = 3
        Me.Radio_P36_01_Si.Tag = "1"
        Me.Radio_P36_01_Si.Text = "Si"
        ' 
        ' Radio_P36_01_No
        ' 
        Me.Radio_P36_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P36_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P36_01_No.Checked = True
        Me.Radio_P36_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P36_01_No.Location = New System.Drawing.Point(16, 106)
        Me.Radio_P36_01_No.Name = "Radio_P36_01_No"
        Me.Radio_P36_01_No.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P36_01_No.TabIndex = 2
        Me.Radio_P36_01_No.TabStop = True
        Me.Radio_P36_01_No.Tag = "2"
        Me.Radio_P36_01_No.Text = "No"
        ' 
        ' TPanel_P36_01_01
        ' 
        Me.TPanel_P36_01_01.Alto_fijo = 119
        Me.TPanel_P36_01_01.Ancho_fijo = 378
        Me.TPanel_P36_01_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P36_01_01.Controls.Add(Me.Groupb397)
        Me.TPanel_P36_01_01.DATO10 = Nothing
        Me.TPanel_P36_01_01.DATO11 = Nothing
        Me.TPanel_P36_01_01.DATO11a = Nothing
        Me.TPanel_P36_01_01.DATO12 = Nothing
        Me.TPanel_P36_01_01.DATO3 = Nothing
        Me.TPanel_P36_01_01.DATO8 = Nothing
        Me.TPanel_P36_01_01.DATO9 = Nothing
        Me.TPanel_P36_01_01.Location = New System.Drawing.Point(409, 28)
        Me.TPanel_P36_01_01.Name = "TPanel_P36_01_01"
        Me.TPanel_P36_01_01.Size = New System.Drawing.Size(379, 119)
        Me.TPanel_P36_01_01.TabIndex = 145
        Me.TPanel_P36_01_01.Visible = False
        ' 
        ' Groupb397
        ' 
        Me.Groupb397.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb397.Controls.Add(Me.Control_advertencia_P36_01)
        Me.Groupb397.Controls.Add(Me.Label394)
        Me.Groupb397.Controls.Add(Me.Radio_P36_01_Si_01_Si)
        Me.Groupb397.Controls.Add(Me.Radio_P36_01_Si_01_No)
        Me.Groupb397.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb397.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb397.Name = "Groupb397"
        Me.Groupb397.Size = New System.Drawing.Size(380, 128)
        Me.Groupb397.TabIndex = 136
        Me.Groupb397.TabStop = False
        Me.Groupb397.Text = Nothing
        ' 
        ' Control_advertencia_P36_01
        ' 
        Me.Control_advertencia_P36_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P36_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P36_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P36_01.Location = New System.Drawing.Point(352, 100)
        Me.Control_advertencia_P36_01.mensaxe = "ADVERTENCIA: ""La impermeabilización debe prolongarse como se indica""."
        Me.Control_advertencia_P36_01.Name = "Control_advertencia_P36_01"
        Me.Control_advertencia_P36_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P36_01.TabIndex = 5
        Me.Control_advertencia_P36_01.Visible = False
        ' 
        ' Label394
        ' 
        Me.Label394.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label394.Location = New System.Drawing.Point(8, 12)
        Me.Label394.Name = "Label394"
        Me.Label394.Size = New System.Drawing.Size(360, 74)
        Me.Label394.TabIndex = 0
        Me.Label394.Text = "¿En los rincones y las esquinas se dispondrán elementos de protección prefabrica" & "dos o realizados in situ hasta una distancia de 10 cm como mínimo desde el vérti" & "ce formado por los dos planos que conforman el rincón o la esquina y el plano de" & " la cubierta?"
        ' 
        ' Radio_P36_01_Si_01_Si
        ' 
        Me.Radio_P36_01_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P36_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P36_01_Si_01_Si.Checked = True
        Me.Radio_P36_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P36_01_Si_01_Si.Location = New System.Drawing.Point(16, 90)
        Me.Radio_P36_01_Si_01_Si.Name = "Radio_P36_01_Si_01_Si"
        Me.Radio_P36_01_Si_01_Si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P36_01_Si_01_Si.TabIndex = 3
        Me.Radio_P36_01_Si_01_Si.TabStop = True
        Me.Radio_P36_01_Si_01_Si.Tag = "1"
        Me.Radio_P36_01_Si_01_Si.Text = "Si"
        ' 
        ' Radio_P36_01_Si_01_No
        ' 
        Me.Radio_P36_01_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P36_01_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P36_01_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P36_01_Si_01_No.Location = New System.Drawing.Point(16, 106)
        Me.Radio_P36_01_Si_01_No.Name = "Radio_P36_01_Si_01_No"
        Me.Radio_P36_01_Si_01_No.sAdvertencia = "Control_advertencia_P36_01"
        Me.Radio_P36_01_Si_01_No.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P36_01_Si_01_No.TabIndex = 2
        Me.Radio_P36_01_Si_01_No.Tag = "2"
        Me.Radio_P36_01_Si_01_No.Text = "No"
        ' 
        ' Panel_DB_HS_37
        ' 
        Me.Panel_DB_HS_37.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS_37.Controls.Add(Me.Label392)
        Me.Panel_DB_HS_37.Controls.Add(Me.Groupb395)
        Me.Panel_DB_HS_37.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS_37.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS_37.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS_37.Name = "Panel_DB_HS_37"
        Me.Panel_DB_HS_37.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS_37.TabIndex = 466
        ' 
        ' Label392
        ' 
        Me.Label392.BackColor = System.Drawing.Color.White
        Me.Label392.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label392.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label392.ForeColor = System.Drawing.Color.Black
        Me.Label392.Location = New System.Drawing.Point(5, 8)
        Me.Label392.Name = "Label392"
        Me.Label392.Size = New System.Drawing.Size(807, 40)
        Me.Label392.TabIndex = 128
        Me.Label392.Text = "Diseño (artículo 2). Sección HS 1 Protección frente a la humedad"
        Me.Label392.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ' 
        ' Groupb395
        ' 
        Me.Groupb395.BackColor = System.Drawing.Color.White
        Me.Groupb395.BorderColor = System.Drawing.Color.Black
        Me.Groupb395.Controls.Add(Me.Groupb398)
        Me.Groupb395.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb395.Location = New System.Drawing.Point(4, 60)
        Me.Groupb395.Name = "Groupb395"
        Me.Groupb395.Size = New System.Drawing.Size(809, 456)
        Me.Groupb395.TabIndex = 139
        Me.Groupb395.TabStop = False
        Me.Groupb395.Text = "Cubiertas (artículo 2.4)"
        ' 
        ' Groupb398
        ' 
        Me.Groupb398.BackColor = System.Drawing.Color.White
        Me.Groupb398.BorderColor = System.Drawing.Color.Black
        Me.Groupb398.Controls.Add(Me.Groupb399)
        Me.Groupb398.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb398.Location = New System.Drawing.Point(4, 22)
        Me.Groupb398.Name = "Groupb398"
        Me.Groupb398.Size = New System.Drawing.Size(801, 430)
        Me.Groupb398.TabIndex = 142
        Me.Groupb398.TabStop = False
        Me.Groupb398.Text = "Condiciones de los puntos singulares (artículo 2.4.4)"
        ' 
        ' Groupb399
        ' 
        Me.Groupb399.BorderColor = System.Drawing.Color.Black
        Me.Groupb399.Controls.Add(Me.TPanel_P37_01)
        Me.Groupb399.Controls.Add(Me.TPanel_P37_01_01)
        Me.Groupb399.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb399.Location = New System.Drawing.Point(4, 22)
        Me.Groupb399.Name = "Groupb399"
        Me.Groupb399.Size = New System.Drawing.Size(792, 404)
        Me.Groupb399.TabIndex = 143
        Me.Groupb399.TabStop = False
        Me.Groupb399.Text = "Cubiertas planas (artículo 2.4.4.1)"
        ' 
        ' TPanel_P37_01
        ' 
        Me.TPanel_P37_01.Alto_fijo = 119
        Me.TPanel_P37_01.Ancho_fijo = 378
        Me.TPanel_P37_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P37_01.Controls.Add(Me.Groupb402)
        Me.TPanel_P37_01.DATO10 = Nothing
        Me.TPanel_P37_01.DATO11 = Nothing
        Me.TPanel_P37_01.DATO11a = Nothing
        Me.TPanel_P37_01.DATO12 = Nothing
        Me.TPanel_P37_01.DATO3 = Nothing
        Me.TPanel_P37_01.DATO8 = Nothing
        Me.TPanel_P37_01.DATO9 = Nothing
        Me.TPanel_P37_01.Location = New System.Drawing.Point(5, 28)
        Me.TPanel_P37_01.Name = "TPanel_P37_01"
        Me.TPanel_P37_01.Size = New System.Drawing.Size(379, 119)
        Me.TPanel_P37_01.TabIndex = 149
        ' 
        ' Groupb402
        ' 
        Me.Groupb402.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb402.Controls.Add(Me.Label397)
        Me.Groupb402.Controls.Add(Me.Radio_P37_01_Si)
        Me.Groupb402.Controls.Add(Me.Radio_P37_01_No)
        Me.Groupb402.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb402.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb402.Name = "Groupb402"
        Me.Groupb402.Size = New System.Drawing.Size(380, 128)
        Me.Groupb402.TabIndex = 136
        Me.Groupb402.TabStop = False
        Me.Groupb402.Text = Nothing
        ' 
        ' Label397
        ' 
        Me.Label397.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label397.Location = New System.Drawing.Point(8, 12)
        Me.Label397.Name = "Label397"
        Me.Label397.Size = New System.Drawing.Size(340, 60)
        Me.Label397.TabIndex = 0
        Me.Label397.Text = "¿En el proyecto existen accesos y aberturas en cubiertas planas situados en un p" & "aramento horizontal? (apartado 2.4.4.1.9)"
        ' 
        ' Radio_P37_01_Si
        ' 
        Me.Radio_P37_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P37_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P37_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P37_01_Si.Location = New System.Drawing.Point(16, 90)
        Me.Radio_P37_01_Si.Name = "Radio_P37_01_Si"
        Me.Radio_P37_01_Si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P37_01_Si.sPanel = "TPanel_P37_01_01"
        Me.Radio_P37_01_Si.TabIndex = 3
        Me.Radio_P37_01_Si.Tag = "1"
        Me.Radio_P37_01_Si.Text = "Si"
        ' 
        ' Radio_P37_01_No
        ' 
        Me.Radio_P37_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P37_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P37_01_No.Checked = True
        Me.Radio_P37_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P37_01_No.Location = New System.Drawing.Point(16, 106)
        Me.Radio_P37_01_No.Name = "Radio_P37_01_No"
        Me.Radio_P37_01_No.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P37_01_No.TabIndex = 2
        Me.Radio_P37_01_No.TabStop = True
        Me.Radio_P37_01_No.Tag = "2"
        Me.Radio_P37_01_No.Text = "No"
        ' 
        ' TPanel_P37_01_01
        ' 
        Me.TPanel_P37_01_01.Alto_fijo = 119
        Me.TPanel_P37_01_01.Ancho_fijo = 378
        Me.TPanel_P37_01_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P37_01_01.Controls.Add(Me.Groupb403)
        Me.TPanel_P37_01_01.DATO10 = Nothing
        Me.TPanel_P37_01_01.DATO11 = Nothing
        Me.TPanel_P37_01_01.DATO11a = Nothing
        Me.TPanel_P37_01_01.DATO12 = Nothing
        Me.TPanel_P37_01_01.DATO3 = Nothing
        Me.TPanel_P37_01_01.DATO8 = Nothing
        Me.TPanel_P37_01_01.DATO9 = Nothing
        Me.TPanel_P37_01_01.Location = New System.Drawing.Point(409, 28)
        Me.TPanel_P37_01_01.Name = "TPanel_P37_01_01"
        Me.TPanel_P37_01_01.Size = New System.Drawing.Size(379, 119)
        Me.TPanel_P37_01_01.TabIndex = 145
        Me.TPanel_P37_01_01.Visible = False
        ' 
        ' Groupb403
        ' 
        Me.Groupb403.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb403.Controls.Add(Me.Control_informacion_P37_01)
        Me.Groupb403.Controls.Add(Me.Control_advertencia_P37_01)
        Me.Groupb403.Controls.Add(Me.Label398)
        Me.Groupb403.Controls.Add(Me.Radio_P37_01_Si_01_Si)
        Me.Groupb403.Controls.Add(Me.Radio_P37_01_Si_01_No)
        Me.Groupb403.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb403.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb403.Name = "Groupb403"
        Me.Groupb403.Size = New System.Drawing.Size(380, 128)
        Me.Groupb403.TabIndex = 136
        Me.Groupb403.TabStop = False
        Me.Groupb403.Text = Nothing
        ' 
        ' Control_informacion_P37_01
        ' 
        Me.Control_informacion_P37_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P37_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P37_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P37_01.Location = New System.Drawing.Point(350, 12)
        Me.Control_informacion_P37_01.Name = "Control_informacion_P37_01"
        Me.Control_informacion_P37_01.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P37_01.TabIndex = 177
        ' 
        ' Control_advertencia_P37_01
        ' 
        Me.Control_advertencia_P37_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P37_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P37_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P37_01.Location = New System.Drawing.Point(352, 100)
        Me.Control_advertencia_P37_01.mensaxe = "ADVERTENCIA: ""Deben resperarse las condiciones""."
        Me.Control_advertencia_P37_01.Name = "Control_advertencia_P37_01"
        Me.Control_advertencia_P37_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P37_01.TabIndex = 5
        Me.Control_advertencia_P37_01.Visible = False
        ' 
        ' Label398
        ' 
        Me.Label398.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label398.Location = New System.Drawing.Point(8, 12)
        Me.Label398.Name = "Label398"
        Me.Label398.Size = New System.Drawing.Size(348, 74)
        Me.Label398.TabIndex = 0
        Me.Label398.Text = "¿Los accesos y las aberturas situados en el paramento horizontal de la cubierta " & " se realizarán disponiendo alrededor del hueco un antepecho de una altura po" & "r encima del la protección de la cubierta de 20 cm como mínimo e impermeabiliza" & "do según lo descrito en el apartado 2.4.4.1.2?"
        ' 
        ' Radio_P37_01_Si_01_Si
        ' 
        Me.Radio_P37_01_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P37_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P37_01_Si_01_Si.Checked = True
        Me.Radio_P37_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P37_01_Si_01_Si.Location = New System.Drawing.Point(16, 90)
        Me.Radio_P37_01_Si_01_Si.Name = "Radio_P37_01_Si_01_Si"
        Me.Radio_P37_01_Si_01_Si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P37_01_Si_01_Si.TabIndex = 3
        Me.Radio_P37_01_Si_01_Si.TabStop = True
        Me.Radio_P37_01_Si_01_Si.Tag = "1"
        Me.Radio_P37_01_Si_01_Si.Text = "Si"
        ' 
        ' Radio_P37_01_Si_01_No
        ' 
        Me.Radio_P37_01_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P37_01_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P37_01_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P37_01_Si_01_No.Location = New System.Drawing.Point(16, 106)
        Me.Radio_P37_01_Si_01_No.Name = "Radio_P37_01_Si_01_No"
        Me.Radio_P37_01_Si_01_No.sAdvertencia = "Control_advertencia_P37_01"
        Me.Radio_P37_01_Si_01_No.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P37_01_Si_01_No.TabIndex = 2
        Me.Radio_P37_01_Si_01_No.Tag = "2"
        Me.Radio_P37_01_Si_01_No.Text = "No"
        ' 
        ' Panel_DB_HS_38
        ' 
        Me.Panel_DB_HS_38.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS_38.Controls.Add(Me.Label395)
        Me.Panel_DB_HS_38.Controls.Add(Me.Groupb400)
        Me.Panel_DB_HS_38.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS_38.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS_38.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS_38.Name = "Panel_DB_HS_38"
        Me.Panel_DB_HS_38.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS_38.TabIndex = 467
        ' 
        ' Label395
        ' 
        Me.Label395.BackColor = System.Drawing.Color.White
        Me.Label395.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label395.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label395.ForeColor = System.Drawing.Color.Black
        Me.Label395.Location = New System.Drawing.Point(5, 8)
        Me.Label395.Name = "Label395"
        Me.Label395.Size = New System.Drawing.Size(807, 40)
        Me.Label395.TabIndex = 128
        Me.Label395.Text = "Diseño (artículo 2). Sección HS 1 Protección frente a la humedad"
        Me.Label395.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ' 
        ' Groupb400
        ' 
        Me.Groupb400.BackColor = System.Drawing.Color.White
        Me.Groupb400.BorderColor = System.Drawing.Color.Black
        Me.Groupb400.Controls.Add(Me.Groupb401)
        Me.Groupb400.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb400.Location = New System.Drawing.Point(4, 60)
        Me.Groupb400.Name = "Groupb400"
        Me.Groupb400.Size = New System.Drawing.Size(809, 456)
        Me.Groupb400.TabIndex = 139
        Me.Groupb400.TabStop = False
        Me.Groupb400.Text = "Cubiertas (artículo 2.4)"
        ' 
        ' Groupb401
        ' 
        Me.Groupb401.BackColor = System.Drawing.Color.White
        Me.Groupb401.BorderColor = System.Drawing.Color.Black
        Me.Groupb401.Controls.Add(Me.Groupb404)
        Me.Groupb401.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb401.Location = New System.Drawing.Point(4, 22)
        Me.Groupb401.Name = "Groupb401"
        Me.Groupb401.Size = New System.Drawing.Size(801, 430)
        Me.Groupb401.TabIndex = 142
        Me.Groupb401.TabStop = False
        Me.Groupb401.Text = "Condiciones de los puntos singulares (artículo 2.4.4)"
        ' 
        ' Groupb404
        ' 
        Me.Groupb404.BorderColor = System.Drawing.Color.Black
        Me.Groupb404.Controls.Add(Me.TPanel_P38_02_03)
        Me.Groupb404.Controls.Add(Me.TPanel_P38_02_01)
        Me.Groupb404.Controls.Add(Me.TPanel_P38_02_02)
        Me.Groupb404.Controls.Add(Me.TPanel_P38_02)
        Me.Groupb404.Controls.Add(Me.TPanel_P38_01)
        Me.Groupb404.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb404.Location = New System.Drawing.Point(4, 22)
        Me.Groupb404.Name = "Groupb404"
        Me.Groupb404.Size = New System.Drawing.Size(792, 404)
        Me.Groupb404.TabIndex = 143
        Me.Groupb404.TabStop = False
        Me.Groupb404.Text = "Cubiertas inclinadas (artículo 2.4.4.2)"
        ' 
        ' TPanel_P38_02_03
        ' 
        Me.TPanel_P38_02_03.Alto_fijo = 163
        Me.TPanel_P38_02_03.Ancho_fijo = 378
        Me.TPanel_P38_02_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P38_02_03.Controls.Add(Me.Groupb416)
        Me.TPanel_P38_02_03.DATO10 = Nothing
        Me.TPanel_P38_02_03.DATO11 = Nothing
        Me.TPanel_P38_02_03.DATO11a = Nothing
        Me.TPanel_P38_02_03.DATO12 = Nothing
        Me.TPanel_P38_02_03.DATO3 = Nothing
        Me.TPanel_P38_02_03.DATO8 = Nothing
        Me.TPanel_P38_02_03.DATO9 = Nothing
        Me.TPanel_P38_02_03.Location = New System.Drawing.Point(409, 122)
        Me.TPanel_P38_02_03.Name = "TPanel_P38_02_03"
        Me.TPanel_P38_02_03.Size = New System.Drawing.Size(379, 163)
        Me.TPanel_P38_02_03.TabIndex = 177
        Me.TPanel_P38_02_03.Visible = False
        ' 
        ' Groupb416
        ' 
        Me.Groupb416.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb416.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb416.Controls.Add(Me.TPanel_P38_02_03_01)
        Me.Groupb416.Controls.Add(Me.Radio_P38_02_Si_03_Si)
        Me.Groupb416.Controls.Add(Me.Radio_P38_02_Si_03_No)
        Me.Groupb416.Controls.Add(Me.Label414)
        Me.Groupb416.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb416.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb416.Name = "Groupb416"
        Me.Groupb416.Size = New System.Drawing.Size(380, 172)
        Me.Groupb416.TabIndex = 166
        Me.Groupb416.TabStop = False
        Me.Groupb416.Text = Nothing
        ' 
        ' TPanel_P38_02_03_01
        ' 
        Me.TPanel_P38_02_03_01.Alto_fijo = 87
        Me.TPanel_P38_02_03_01.Ancho_fijo = 358
        Me.TPanel_P38_02_03_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P38_02_03_01.Controls.Add(Me.Groupb417)
        Me.TPanel_P38_02_03_01.DATO10 = Nothing
        Me.TPanel_P38_02_03_01.DATO11 = Nothing
        Me.TPanel_P38_02_03_01.DATO11a = Nothing
        Me.TPanel_P38_02_03_01.DATO12 = Nothing
        Me.TPanel_P38_02_03_01.DATO3 = Nothing
        Me.TPanel_P38_02_03_01.DATO8 = Nothing
        Me.TPanel_P38_02_03_01.DATO9 = Nothing
        Me.TPanel_P38_02_03_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P38_02_03_01.Location = New System.Drawing.Point(18, 62)
        Me.TPanel_P38_02_03_01.Name = "TPanel_P38_02_03_01"
        Me.TPanel_P38_02_03_01.Size = New System.Drawing.Size(358, 87)
        Me.TPanel_P38_02_03_01.TabIndex = 171
        Me.TPanel_P38_02_03_01.Visible = False
        ' 
        ' Groupb417
        ' 
        Me.Groupb417.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb417.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb417.Controls.Add(Me.Control_advertencia_P38_04)
        Me.Groupb417.Controls.Add(Me.Control_informacion_P38_02)
        Me.Groupb417.Controls.Add(Me.Label413)
        Me.Groupb417.Controls.Add(Me.Radio_P38_02_Si_03_Si_01_Si)
        Me.Groupb417.Controls.Add(Me.Radio_P38_02_Si_03_Si_01_No)
        Me.Groupb417.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb417.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb417.Name = "Groupb417"
        Me.Groupb417.Size = New System.Drawing.Size(360, 96)
        Me.Groupb417.TabIndex = 166
        Me.Groupb417.TabStop = False
        Me.Groupb417.Text = Nothing
        ' 
        ' Control_advertencia_P38_04
        ' 
        Me.Control_advertencia_P38_04.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P38_04.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P38_04.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P38_04.Location = New System.Drawing.Point(332, 68)
        Me.Control_advertencia_P38_04.mensaxe = "ADVERTENCIA: ""Deben disponerse estos elementos""."
        Me.Control_advertencia_P38_04.Name = "Control_advertencia_P38_04"
        Me.Control_advertencia_P38_04.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P38_04.TabIndex = 179
    End Sub

End Class
