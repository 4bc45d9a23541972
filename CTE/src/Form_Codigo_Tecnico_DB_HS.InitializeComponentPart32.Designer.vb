Partial Class Form_Codigo_Tecnico_DB_HS
    Inherits formulario_resx.form_resx

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart32()
        '
        'Groupb363
        '
        Me.Groupb363.TabStop = False
        Me.Groupb363.Text = "Cubiertas (artículo 2.4)"
        '
        'Groupb364
        '
        Me.Groupb364.BackColor = System.Drawing.Color.White
        Me.Groupb364.BorderColor = System.Drawing.Color.Black
        Me.Groupb364.Controls.Add(Me.Groupb365)
        Me.Groupb364.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb364.Location = New System.Drawing.Point(4, 22)
        Me.Groupb364.Name = "Groupb364"
        Me.Groupb364.Size = New System.Drawing.Size(801, 430)
        Me.Groupb364.TabIndex = 142
        Me.Groupb364.TabStop = False
        Me.Groupb364.Text = "Condiciones de los puntos singulares (artículo 2.4.4)"
        '
        'Groupb365
        '
        Me.Groupb365.BorderColor = System.Drawing.Color.Black
        Me.Groupb365.Controls.Add(Me.TPanel_P32_01_02)
        Me.Groupb365.Controls.Add(Me.TPanel_P32_01)
        Me.Groupb365.Controls.Add(Me.TPanel_P32_01_01)
        Me.Groupb365.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb365.Location = New System.Drawing.Point(4, 22)
        Me.Groupb365.Name = "Groupb365"
        Me.Groupb365.Size = New System.Drawing.Size(792, 404)
        Me.Groupb365.TabIndex = 143
        Me.Groupb365.TabStop = False
        Me.Groupb365.Text = "Cubiertas planas (artículo 2.4.4.1)"
        '
        'TPanel_P32_01_02
        '
        Me.TPanel_P32_01_02.Alto_fijo = 207
        Me.TPanel_P32_01_02.Ancho_fijo = 378
        Me.TPanel_P32_01_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P32_01_02.Controls.Add(Me.Groupb370)
        Me.TPanel_P32_01_02.DATO10 = Nothing
        Me.TPanel_P32_01_02.DATO11 = Nothing
        Me.TPanel_P32_01_02.DATO11a = Nothing
        Me.TPanel_P32_01_02.DATO12 = Nothing
        Me.TPanel_P32_01_02.DATO3 = Nothing
        Me.TPanel_P32_01_02.DATO8 = Nothing
        Me.TPanel_P32_01_02.DATO9 = Nothing
        Me.TPanel_P32_01_02.Location = New System.Drawing.Point(409, 122)
        Me.TPanel_P32_01_02.Name = "TPanel_P32_01_02"
        Me.TPanel_P32_01_02.Size = New System.Drawing.Size(379, 207)
        Me.TPanel_P32_01_02.TabIndex = 175
        Me.TPanel_P32_01_02.Visible = False
        '
        'Groupb370
        '
        Me.Groupb370.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb370.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb370.Controls.Add(Me.TPanel_P32_01_02_01)
        Me.Groupb370.Controls.Add(Me.Radio_P32_01_Si_02_Si)
        Me.Groupb370.Controls.Add(Me.Radio_P32_01_Si_02_No)
        Me.Groupb370.Controls.Add(Me.Label369)
        Me.Groupb370.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb370.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb370.Name = "Groupb370"
        Me.Groupb370.Size = New System.Drawing.Size(380, 216)
        Me.Groupb370.TabIndex = 166
        Me.Groupb370.TabStop = False
        Me.Groupb370.Text = Nothing
        '
        'TPanel_P32_01_02_01
        '
        Me.TPanel_P32_01_02_01.Alto_fijo = 121
        Me.TPanel_P32_01_02_01.Ancho_fijo = 358
        Me.TPanel_P32_01_02_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P32_01_02_01.Controls.Add(Me.Groupb371)
        Me.TPanel_P32_01_02_01.DATO10 = Nothing
        Me.TPanel_P32_01_02_01.DATO11 = Nothing
        Me.TPanel_P32_01_02_01.DATO11a = Nothing
        Me.TPanel_P32_01_02_01.DATO12 = Nothing
        Me.TPanel_P32_01_02_01.DATO3 = Nothing
        Me.TPanel_P32_01_02_01.DATO8 = Nothing
        Me.TPanel_P32_01_02_01.DATO9 = Nothing
        Me.TPanel_P32_01_02_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P32_01_02_01.Location = New System.Drawing.Point(18, 68)
        Me.TPanel_P32_01_02_01.Name = "TPanel_P32_01_02_01"
        Me.TPanel_P32_01_02_01.Size = New System.Drawing.Size(358, 121)
        Me.TPanel_P32_01_02_01.TabIndex = 171
        Me.TPanel_P32_01_02_01.Visible = False
        '
        'Groupb371
        '
        Me.Groupb371.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb371.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb371.Controls.Add(Me.Control_advertencia_P32_02)
        Me.Groupb371.Controls.Add(Me.Label368)
        Me.Groupb371.Controls.Add(Me.Radio_P32_01_Si_02_Si_01_Si)
        Me.Groupb371.Controls.Add(Me.Radio_P32_01_Si_02_Si_01_No)
        Me.Groupb371.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb371.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb371.Name = "Groupb371"
        Me.Groupb371.Size = New System.Drawing.Size(360, 130)
        Me.Groupb371.TabIndex = 166
        Me.Groupb371.TabStop = False
        Me.Groupb371.Text = Nothing
        '
        'Control_advertencia_P32_02
        '
        Me.Control_advertencia_P32_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P32_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P32_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P32_02.Location = New System.Drawing.Point(330, 100)
        Me.Control_advertencia_P32_02.mensaxe = "ADVERTENCIA: ""La cubierta debe disponer de esa solución constructiva.""."
        Me.Control_advertencia_P32_02.Name = "Control_advertencia_P32_02"
        Me.Control_advertencia_P32_02.Size = New System.Drawing.Size(25, 25)
        Me.Control_advertencia_P32_02.TabIndex = 87
        Me.Control_advertencia_P32_02.Visible = False
        '
        'Label368
        '
        Me.Label368.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label368.Location = New System.Drawing.Point(8, 12)
        Me.Label368.Name = "Label368"
        Me.Label368.Size = New System.Drawing.Size(332, 74)
        Me.Label368.TabIndex = 73
        Me.Label368.Text = "¿El ala del canalón de la parte del encuentro ascenderá por el paramento y se dis" & _
            "pondrá una banda impermeabilizante que cubra el borde superior del ala, de 10 cm" & _
            " como mínimo de anchura centrada sobre dicho borde resuelto según lo descrito en " & _
            "el apartado 2.4.4.1.2?"
        '
        'Radio_P32_01_Si_02_Si_01_Si
        '
        Me.Radio_P32_01_Si_02_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P32_01_Si_02_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P32_01_Si_02_Si_01_Si.Checked = True
        Me.Radio_P32_01_Si_02_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P32_01_Si_02_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P32_01_Si_02_Si_01_Si.Location = New System.Drawing.Point(16, 90)
        Me.Radio_P32_01_Si_02_Si_01_Si.Name = "Radio_P32_01_Si_02_Si_01_Si"
        Me.Radio_P32_01_Si_02_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P32_01_Si_02_Si_01_Si.TabIndex = 0
        Me.Radio_P32_01_Si_02_Si_01_Si.TabStop = True
        Me.Radio_P32_01_Si_02_Si_01_Si.Tag = "1"
        Me.Radio_P32_01_Si_02_Si_01_Si.Text = "Si"
        '
        'Radio_P32_01_Si_02_Si_01_No
        '
        Me.Radio_P32_01_Si_02_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P32_01_Si_02_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P32_01_Si_02_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P32_01_Si_02_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P32_01_Si_02_Si_01_No.Location = New System.Drawing.Point(16, 106)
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
        Me.Radio_P32_01_Si_02_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P32_01_Si_02_Si.Name = "Radio_P32_01_Si_02_Si"
        Me.Radio_P32_01_Si_02_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P32_01_Si_02_Si.sPanel = "TPanel_P32_01_02_01"
        Me.Radio_P32_01_Si_02_Si.TabIndex = 0
        Me.Radio_P32_01_Si_02_Si.Tag = "1"
        Me.Radio_P32_01_Si_02_Si.Text = "Si"
        '
        'Radio_P32_01_Si_02_No
        '
        Me.Radio_P32_01_Si_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P32_01_Si_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P32_01_Si_02_No.Checked = True
        Me.Radio_P32_01_Si_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P32_01_Si_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P32_01_Si_02_No.Location = New System.Drawing.Point(16, 192)
        Me.Radio_P32_01_Si_02_No.Name = "Radio_P32_01_Si_02_No"
        Me.Radio_P32_01_Si_02_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P32_01_Si_02_No.TabIndex = 1
        Me.Radio_P32_01_Si_02_No.TabStop = True
        Me.Radio_P32_01_Si_02_No.Tag = "2"
        Me.Radio_P32_01_Si_02_No.Text = "No"
        '
        'Label369
        '
        Me.Label369.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label369.Location = New System.Drawing.Point(8, 12)
        Me.Label369.Name = "Label369"
        Me.Label369.Size = New System.Drawing.Size(342, 30)
        Me.Label369.TabIndex = 73
        Me.Label369.Text = "¿Alguna de las cubiertas inclinadas existentes tiene capa de impermeabilización?"
        '
        'TPanel_P32_01
        '
        Me.TPanel_P32_01.Alto_fijo = 89
        Me.TPanel_P32_01.Ancho_fijo = 378
        Me.TPanel_P32_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P32_01.Controls.Add(Me.Groupb366)
        Me.TPanel_P32_01.DATO10 = Nothing
        Me.TPanel_P32_01.DATO11 = Nothing
        Me.TPanel_P32_01.DATO11a = Nothing
        Me.TPanel_P32_01.DATO12 = Nothing
        Me.TPanel_P32_01.DATO3 = Nothing
        Me.TPanel_P32_01.DATO8 = Nothing
        Me.TPanel_P32_01.DATO9 = Nothing
        Me.TPanel_P32_01.Location = New System.Drawing.Point(5, 28)
        Me.TPanel_P32_01.Name = "TPanel_P32_01"
        Me.TPanel_P32_01.Size = New System.Drawing.Size(379, 89)
        Me.TPanel_P32_01.TabIndex = 149
        '
        'Groupb366
        '
        Me.Groupb366.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb366.Controls.Add(Me.Label364)
        Me.Groupb366.Controls.Add(Me.Radio_P32_01_Si)
        Me.Groupb366.Controls.Add(Me.Radio_P32_01_No)
        Me.Groupb366.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb366.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb366.Name = "Groupb366"
        Me.Groupb366.Size = New System.Drawing.Size(380, 98)
        Me.Groupb366.TabIndex = 136
        Me.Groupb366.TabStop = False
        Me.Groupb366.Text = Nothing
        '
        'Label364
        '
        Me.Label364.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label364.Location = New System.Drawing.Point(8, 12)
        Me.Label364.Name = "Label364"
        Me.Label364.Size = New System.Drawing.Size(340, 46)
        Me.Label364.TabIndex = 0
        Me.Label364.Text = "¿Se dispondrá algún canalón? (Apartado 2.4.4.1.4.9)"
        '
        'Radio_P32_01_Si
        '
        Me.Radio_P32_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P32_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P32_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P32_01_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P32_01_Si.Name = "Radio_P32_01_Si"
        Me.Radio_P32_01_Si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P32_01_Si.TabIndex = 3
        Me.Radio_P32_01_Si.Tag = "1"
        Me.Radio_P32_01_Si.Text = "Si"
        '
        'Radio_P32_01_No
        '
        Me.Radio_P32_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P32_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P32_01_No.Checked = True
        Me.Radio_P32_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P32_01_No.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P32_01_No.Name = "Radio_P32_01_No"
        Me.Radio_P32_01_No.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P32_01_No.TabIndex = 2
        Me.Radio_P32_01_No.TabStop = True
        Me.Radio_P32_01_No.Tag = "2"
        Me.Radio_P32_01_No.Text = "No"
        '
        'TPanel_P32_01_01
        '
        Me.TPanel_P32_01_01.Alto_fijo = 89
        Me.TPanel_P32_01_01.Ancho_fijo = 378
        Me.TPanel_P32_01_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P32_01_01.Controls.Add(Me.Groupb369)
        Me.TPanel_P32_01_01.DATO10 = Nothing
        Me.TPanel_P32_01_01.DATO11 = Nothing
        Me.TPanel_P32_01_01.DATO11a = Nothing
        Me.TPanel_P32_01_01.DATO12 = Nothing
        Me.TPanel_P32_01_01.DATO3 = Nothing
        Me.TPanel_P32_01_01.DATO8 = Nothing
        Me.TPanel_P32_01_01.DATO9 = Nothing
        Me.TPanel_P32_01_01.Location = New System.Drawing.Point(409, 28)
        Me.TPanel_P32_01_01.Name = "TPanel_P32_01_01"
        Me.TPanel_P32_01_01.Size = New System.Drawing.Size(379, 89)
        Me.TPanel_P32_01_01.TabIndex = 145
        Me.TPanel_P32_01_01.Visible = False
        '
        'Groupb369
        '
        Me.Groupb369.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb369.Controls.Add(Me.Control_advertencia_P32_01)
        Me.Groupb369.Controls.Add(Me.Label367)
        Me.Groupb369.Controls.Add(Me.Radio_P32_01_Si_01_Si)
        Me.Groupb369.Controls.Add(Me.Radio_P32_01_Si_01_No)
        Me.Groupb369.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb369.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb369.Name = "Groupb369"
        Me.Groupb369.Size = New System.Drawing.Size(380, 98)
        Me.Groupb369.TabIndex = 136
        Me.Groupb369.TabStop = False
        Me.Groupb369.Text = Nothing
        '
        'Control_advertencia_P32_01
        '
        Me.Control_advertencia_P32_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P32_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P32_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P32_01.Location = New System.Drawing.Point(352, 70)
        Me.Control_advertencia_P32_01.mensaxe = "ADVERTENCIA: ""La impermeabilización debe prolongarse como se indica""."
        Me.Control_advertencia_P32_01.Name = "Control_advertencia_P32_01"
        Me.Control_advertencia_P32_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P32_01.TabIndex = 5
        Me.Control_advertencia_P32_01.Visible = False
        '
        'Label367
        '
        Me.Label367.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label367.Location = New System.Drawing.Point(8, 12)
        Me.Label367.Name = "Label367"
        Me.Label367.Size = New System.Drawing.Size(360, 44)
        Me.Label367.TabIndex = 0
        Me.Label367.Text = "¿El borde superior del canalón quedará por debajo del nivel de escorrentía de la " & _
            "cubierta y estará fijado al elemento que sirve de soporte?"
        '
        'Radio_P32_01_Si_01_Si
        '
        Me.Radio_P32_01_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P32_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P32_01_Si_01_Si.Checked = True
        Me.Radio_P32_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P32_01_Si_01_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P32_01_Si_01_Si.Name = "Radio_P32_01_Si_01_Si"
        Me.Radio_P32_01_Si_01_Si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P32_01_Si_01_Si.TabIndex = 3
        Me.Radio_P32_01_Si_01_Si.TabStop = True
        Me.Radio_P32_01_Si_01_Si.Tag = "1"
        Me.Radio_P32_01_Si_01_Si.Text = "Si"
        '
        'Radio_P32_01_Si_01_No
        '
        Me.Radio_P32_01_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P32_01_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P32_01_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P32_01_Si_01_No.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P32_01_Si_01_No.Name = "Radio_P32_01_Si_01_No"
        Me.Radio_P32_01_Si_01_No.sAdvertencia = "Control_advertencia_P32_01"
        Me.Radio_P32_01_Si_01_No.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P32_01_Si_01_No.TabIndex = 2
        Me.Radio_P32_01_Si_01_No.Tag = "2"
        Me.Radio_P32_01_Si_01_No.Text = "No"
        '
        'Panel_DB_HS_33
        '
        Me.Panel_DB_HS_33.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS_33.Controls.Add(Me.Label365)
        Me.Panel_DB_HS_33.Controls.Add(Me.Groupb367)
        Me.Panel_DB_HS_33.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS_33.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS_33.Name = "Panel_DB_HS_33"
        Me.Panel_DB_HS_33.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS_33.TabIndex = 462
        '
        'Label365
        '
        Me.Label365.BackColor = System.Drawing.Color.White
        Me.Label365.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label365.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label365.ForeColor = System.Drawing.Color.Black
        Me.Label365.Location = New System.Drawing.Point(5, 8)
        Me.Label365.Name = "Label365"
        Me.Label365.Size = New System.Drawing.Size(807, 40)
        Me.Label365.TabIndex = 128
        Me.Label365.Text = "Diseño (artículo 2). Sección HS 1 Protección frente a la humedad"
        Me.Label365.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb367
        '
        Me.Groupb367.BackColor = System.Drawing.Color.White
        Me.Groupb367.BorderColor = System.Drawing.Color.Black
        Me.Groupb367.Controls.Add(Me.Groupb368)
        Me.Groupb367.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb367.Location = New System.Drawing.Point(4, 60)
        Me.Groupb367.Name = "Groupb367"
        Me.Groupb367.Size = New System.Drawing.Size(809, 456)
        Me.Groupb367.TabIndex = 139
        Me.Groupb367.TabStop = False
        Me.Groupb367.Text = "Cubiertas (artículo 2.4)"
        '
        'Groupb368
        '
        Me.Groupb368.BackColor = System.Drawing.Color.White
        Me.Groupb368.BorderColor = System.Drawing.Color.Black
        Me.Groupb368.Controls.Add(Me.Groupb372)
        Me.Groupb368.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb368.Location = New System.Drawing.Point(4, 22)
        Me.Groupb368.Name = "Groupb368"
        Me.Groupb368.Size = New System.Drawing.Size(801, 430)
        Me.Groupb368.TabIndex = 142
        Me.Groupb368.TabStop = False
        Me.Groupb368.Text = "Condiciones de los puntos singulares (artículo 2.4.4)"
        '
        'Groupb372
        '
        Me.Groupb372.BorderColor = System.Drawing.Color.Black
        Me.Groupb372.Controls.Add(Me.TPanel_P33_01)
        Me.Groupb372.Controls.Add(Me.TPanel_P33_01_01_01)
        Me.Groupb372.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb372.Location = New System.Drawing.Point(4, 22)
        Me.Groupb372.Name = "Groupb372"
        Me.Groupb372.Size = New System.Drawing.Size(792, 404)
        Me.Groupb372.TabIndex = 143
        Me.Groupb372.TabStop = False
        Me.Groupb372.Text = "Cubiertas planas (artículo 2.4.4.1)"
        '
        'TPanel_P33_01
        '
        Me.TPanel_P33_01.Alto_fijo = 279
        Me.TPanel_P33_01.Ancho_fijo = 378
        Me.TPanel_P33_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P33_01.Controls.Add(Me.Groupb375)
        Me.TPanel_P33_01.DATO10 = Nothing
        Me.TPanel_P33_01.DATO11 = Nothing
        Me.TPanel_P33_01.DATO11a = Nothing
        Me.TPanel_P33_01.DATO12 = Nothing
        Me.TPanel_P33_01.DATO3 = Nothing
        Me.TPanel_P33_01.DATO8 = Nothing
        Me.TPanel_P33_01.DATO9 = Nothing
        Me.TPanel_P33_01.Location = New System.Drawing.Point(5, 28)
        Me.TPanel_P33_01.Name = "TPanel_P33_01"
        Me.TPanel_P33_01.Size = New System.Drawing.Size(379, 279)
        Me.TPanel_P33_01.TabIndex = 176
        '
        'Groupb375
        '
        Me.Groupb375.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb375.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb375.Controls.Add(Me.TPanel_P33_01_01)
        Me.Groupb375.Controls.Add(Me.Radio_P33_01_Si)
        Me.Groupb375.Controls.Add(Me.Radio_P33_01_No)
        Me.Groupb375.Controls.Add(Me.Label372)
        Me.Groupb375.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb375.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb375.Name = "Groupb375"
        Me.Groupb375.Size = New System.Drawing.Size(380, 288)
        Me.Groupb375.TabIndex = 166
        Me.Groupb375.TabStop = False
        Me.Groupb375.Text = Nothing
        '
        'TPanel_P33_01_01
        '
        Me.TPanel_P33_01_01.Alto_fijo = 193
        Me.TPanel_P33_01_01.Ancho_fijo = 358
        Me.TPanel_P33_01_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P33_01_01.Controls.Add(Me.Groupb376)
        Me.TPanel_P33_01_01.DATO10 = Nothing
        Me.TPanel_P33_01_01.DATO11 = Nothing
        Me.TPanel_P33_01_01.DATO11a = Nothing
        Me.TPanel_P33_01_01.DATO12 = Nothing
        Me.TPanel_P33_01_01.DATO3 = Nothing
        Me.TPanel_P33_01_01.DATO8 = Nothing
        Me.TPanel_P33_01_01.DATO9 = Nothing
        Me.TPanel_P33_01_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P33_01_01.Location = New System.Drawing.Point(18, 68)
        Me.TPanel_P33_01_01.Name = "TPanel_P33_01_01"
        Me.TPanel_P33_01_01.Size = New System.Drawing.Size(358, 193)
        Me.TPanel_P33_01_01.TabIndex = 171
        Me.TPanel_P33_01_01.Visible = False
        '
        'Groupb376
        '
        Me.Groupb376.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb376.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb376.Controls.Add(Me.Label373)
        Me.Groupb376.Controls.Add(Me.Label375)
        Me.Groupb376.Controls.Add(Me.Label376)
        Me.Groupb376.Controls.Add(Me.Label377)
        Me.Groupb376.Controls.Add(Me.Label378)
        Me.Groupb376.Controls.Add(Me.Label379)
        Me.Groupb376.Controls.Add(Me.Label371)
        Me.Groupb376.Controls.Add(Me.Radio_P33_01_Si_01_Si)
        Me.Groupb376.Controls.Add(Me.Radio_P33_01_Si_01_No)
        Me.Groupb376.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb376.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb376.Name = "Groupb376"
        Me.Groupb376.Size = New System.Drawing.Size(360, 202)
        Me.Groupb376.TabIndex = 166
        Me.Groupb376.TabStop = False
        Me.Groupb376.Text = Nothing
        '
        'Label373
        '
        Me.Label373.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label373.Location = New System.Drawing.Point(40, 112)
        Me.Label373.Name = "Label373"
        Me.Label373.Size = New System.Drawing.Size(300, 44)
        Me.Label373.TabIndex = 93
        Me.Label373.Text = "La obturación de una bajante puede producir una carga en la cubierta que comprome" & _
            "ta la estabilidad del elemento que sirve de soporte resistente."
        '
        'Label375
        '
        Me.Label375.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label375.Location = New System.Drawing.Point(22, 112)
        Me.Label375.Name = "Label375"
        Me.Label375.Size = New System.Drawing.Size(18, 16)
        Me.Label375.TabIndex = 92
        Me.Label375.Text = "c)"
        '
        'Label376
        '
        Me.Label376.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label376.Location = New System.Drawing.Point(40, 50)
        Me.Label376.Name = "Label376"
        Me.Label376.Size = New System.Drawing.Size(300, 60)
        Me.Label376.TabIndex = 91
        Me.Label376.Text = "Se preve que, si se obtura una bajante, debido a la disposición de las bajantes o" & _
            " de los faldones de la cubierta, el agua acumulada no pueda evacuar por otras ba" & _
            "jantes;"
        '
        'Label377
        '
        Me.Label377.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label377.Location = New System.Drawing.Point(22, 50)
        Me.Label377.Name = "Label377"
        Me.Label377.Size = New System.Drawing.Size(18, 16)
        Me.Label377.TabIndex = 90
        Me.Label377.Text = "b)"
        '
        'Label378
        '
        Me.Label378.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label378.Location = New System.Drawing.Point(40, 32)
        Me.Label378.Name = "Label378"
        Me.Label378.Size = New System.Drawing.Size(300, 16)
        Me.Label378.TabIndex = 89
        Me.Label378.Text = "Cubierta con una sola bajante;"
        '
        'Label379
        '
        Me.Label379.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label379.Location = New System.Drawing.Point(22, 32)
        Me.Label379.Name = "Label379"
        Me.Label379.Size = New System.Drawing.Size(18, 16)
        Me.Label379.TabIndex = 88
        Me.Label379.Text = "a)"
        '
        'Label371
        '
        Me.Label371.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label371.Location = New System.Drawing.Point(8, 12)
        Me.Label371.Name = "Label371"
        Me.Label371.Size = New System.Drawing.Size(332, 16)
        Me.Label371.TabIndex = 73
        Me.Label371.Text = "¿Existe alguna de estos casos?"
        '
        'Radio_P33_01_Si_01_Si
        '
        Me.Radio_P33_01_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P33_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P33_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P33_01_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P33_01_Si_01_Si.Location = New System.Drawing.Point(16, 162)
        Me.Radio_P33_01_Si_01_Si.Name = "Radio_P33_01_Si_01_Si"
        Me.Radio_P33_01_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P33_01_Si_01_Si.TabIndex = 0
        Me.Radio_P33_01_Si_01_Si.Tag = "1"
        Me.Radio_P33_01_Si_01_Si.Text = "Si"
        '
        'Radio_P33_01_Si_01_No
        '
        Me.Radio_P33_01_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P33_01_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P33_01_Si_01_No.Checked = True
        Me.Radio_P33_01_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P33_01_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P33_01_Si_01_No.Location = New System.Drawing.Point(16, 178)
        Me.Radio_P33_01_Si_01_No.Name = "Radio_P33_01_Si_01_No"
        Me.Radio_P33_01_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P33_01_Si_01_No.TabIndex = 1
        Me.Radio_P33_01_Si_01_No.TabStop = True
        Me.Radio_P33_01_Si_01_No.Tag = "2"
        Me.Radio_P33_01_Si_01_No.Text = "No"
        '
        'Radio_P33_01_Si
        '
        Me.Radio_P33_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P33_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P33_01_Si.Checked = True
        Me.Radio_P33_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P33_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P33_01_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P33_01_Si.Name = "Radio_P33_01_Si"
        Me.Radio_P33_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P33_01_Si.TabIndex = 0
        Me.Radio_P33_01_Si.TabStop = True
        Me.Radio_P33_01_Si.Tag = "1"
        Me.Radio_P33_01_Si.Text = "Si"
        '
        'Radio_P33_01_No
        '
        Me.Radio_P33_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P33_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P33_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P33_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P33_01_No.Location = New System.Drawing.Point(16, 264)
        Me.Radio_P33_01_No.Name = "Radio_P33_01_No"
        Me.Radio_P33_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P33_01_No.TabIndex = 1
        Me.Radio_P33_01_No.Tag = "2"
        Me.Radio_P33_01_No.Text = "No"
        '
        'Label372
        '
        Me.Label372.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label372.Location = New System.Drawing.Point(8, 12)
        Me.Label372.Name = "Label372"
        Me.Label372.Size = New System.Drawing.Size(342, 30)
        Me.Label372.TabIndex = 73
        Me.Label372.Text = "¿La cubierta plana tiene un paramento vertical que la delimita en todo su perímet" & _
            "ro? (apartado 2.4.4.1.5.1)"
        '
        'TPanel_P33_01_01_01
        '
        Me.TPanel_P33_01_01_01.Alto_fijo = 63
        Me.TPanel_P33_01_01_01.Ancho_fijo = 378
        Me.TPanel_P33_01_01_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P33_01_01_01.Controls.Add(Me.Groupb373)
        Me.TPanel_P33_01_01_01.DATO10 = Nothing
        Me.TPanel_P33_01_01_01.DATO11 = Nothing
        Me.TPanel_P33_01_01_01.DATO11a = Nothing
        Me.TPanel_P33_01_01_01.DATO12 = Nothing
        Me.TPanel_P33_01_01_01.DATO3 = Nothing
        Me.TPanel_P33_01_01_01.DATO8 = Nothing
        Me.TPanel_P33_01_01_01.DATO9 = Nothing
        Me.TPanel_P33_01_01_01.Location = New System.Drawing.Point(409, 28)
        Me.TPanel_P33_01_01_01.Name = "TPanel_P33_01_01_01"
        Me.TPanel_P33_01_01_01.Size = New System.Drawing.Size(379, 63)
        Me.TPanel_P33_01_01_01.TabIndex = 175
        Me.TPanel_P33_01_01_01.Visible = False
        '
        'Groupb373
        '
        Me.Groupb373.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb373.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb373.Controls.Add(Me.Control_advertencia_P33_01)
        Me.Groupb373.Controls.Add(Me.Radio_P33_01_Si_01_Si_01_Si)
        Me.Groupb373.Controls.Add(Me.Radio_P33_01_Si_01_Si_01_No)
        Me.Groupb373.Controls.Add(Me.Label370)
        Me.Groupb373.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb373.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb373.Name = "Groupb373"
        Me.Groupb373.Size = New System.Drawing.Size(380, 72)
        Me.Groupb373.TabIndex = 166
        Me.Groupb373.TabStop = False
        Me.Groupb373.Text = Nothing
        '
        'Control_advertencia_P33_01
        '
        Me.Control_advertencia_P33_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P33_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P33_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P33_01.Location = New System.Drawing.Point(352, 44)
        Me.Control_advertencia_P33_01.mensaxe = "ADVERTENCIA: ""En esos casos deben disponerse rebosaderos""."
        Me.Control_advertencia_P33_01.Name = "Control_advertencia_P33_01"
        Me.Control_advertencia_P33_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P33_01.TabIndex = 74
        Me.Control_advertencia_P33_01.Visible = False
        '
        'Radio_P33_01_Si_01_Si_01_Si
        '
        Me.Radio_P33_01_Si_01_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P33_01_Si_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P33_01_Si_01_Si_01_Si.Checked = True
        Me.Radio_P33_01_Si_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P33_01_Si_01_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P33_01_Si_01_Si_01_Si.Location = New System.Drawing.Point(16, 32)
        Me.Radio_P33_01_Si_01_Si_01_Si.Name = "Radio_P33_01_Si_01_Si_01_Si"
        Me.Radio_P33_01_Si_01_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P33_01_Si_01_Si_01_Si.TabIndex = 0
        Me.Radio_P33_01_Si_01_Si_01_Si.TabStop = True
        Me.Radio_P33_01_Si_01_Si_01_Si.Tag = "1"
        Me.Radio_P33_01_Si_01_Si_01_Si.Text = "Si"
        '
        'Radio_P33_01_Si_01_Si_01_No
        '
        Me.Radio_P33_01_Si_01_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P33_01_Si_01_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P33_01_Si_01_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P33_01_Si_01_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P33_01_Si_01_Si_01_No.Location = New System.Drawing.Point(16, 48)
        Me.Radio_P33_01_Si_01_Si_01_No.Name = "Radio_P33_01_Si_01_Si_01_No"
        Me.Radio_P33_01_Si_01_Si_01_No.sAdvertencia = "Control_advertencia_P33_01"
        Me.Radio_P33_01_Si_01_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P33_01_Si_01_Si_01_No.TabIndex = 1
        Me.Radio_P33_01_Si_01_Si_01_No.Tag = "2"
        Me.Radio_P33_01_Si_01_Si_01_No.Text = "No"
        '
        'Label370
        '
        Me.Label370.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label370.Location = New System.Drawing.Point(8, 12)
        Me.Label370.Name = "Label370"
        Me.Label370.Size = New System.Drawing.Size(342, 16)
        Me.Label370.TabIndex = 73
        Me.Label370.Text = "¿En esos casos se disponen rebosaderos?"
        '
        'Panel_DB_HS_34
        '
        Me.Panel_DB_HS_34.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS_34.Controls.Add(Me.Label366)
        Me.Panel_DB_HS_34.Controls.Add(Me.Groupb374)
        Me.Panel_DB_HS_34.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS_34.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS_34.Name = "Panel_DB_HS_34"
        Me.Panel_DB_HS_34.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS_34.TabIndex = 463
        '
        'Label366
        '
        Me.Label366.BackColor = System.Drawing.Color.White
        Me.Label366.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label366.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label366.ForeColor = System.Drawing.Color.Black
        Me.Label366.Location = New System.Drawing.Point(5, 8)
        Me.Label366.Name = "Label366"
        Me.Label366.Size = New System.Drawing.Size(807, 40)
        Me.Label366.TabIndex = 128
        Me.Label366.Text = "Diseño (artículo 2). Sección HS 1 Protección frente a la humedad"
        Me.Label366.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb374
        '
        Me.Groupb374.BackColor = System.Drawing.Color.White
        Me.Groupb374.BorderColor = System.Drawing.Color.Black
        Me.Groupb374.Controls.Add(Me.Groupb377)
        Me.Groupb374.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb374.Location = New System.Drawing.Point(4, 60)
        Me.Groupb374.Name = "Groupb374"
        Me.Groupb374.Size = New System.Drawing.Size(809, 456)
        Me.Groupb374.TabIndex = 139
        Me.Groupb374.TabStop = False
        Me.Groupb374.Text = "Cubiertas (artículo 2.4)"
    End Sub
End Class
