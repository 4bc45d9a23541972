Partial Class ficha_estadistica_edificacion
    Inherits formulario_resx.form_resx

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart6()
        '
        'Checks50
        '
        Me.Checks50.Name = "Checks50"
        Me.Checks50.Size = New System.Drawing.Size(160, 24)
        Me.Checks50.TabIndex = 75
        '
        'Checks49
        '
        Me.Checks49.BackColor = System.Drawing.Color.White
        Me.Checks49.Location = New System.Drawing.Point(600, 332)
        Me.Checks49.Name = "Checks49"
        Me.Checks49.Size = New System.Drawing.Size(160, 24)
        Me.Checks49.TabIndex = 70
        '
        'Checks48
        '
        Me.Checks48.BackColor = System.Drawing.Color.White
        Me.Checks48.Location = New System.Drawing.Point(600, 312)
        Me.Checks48.Name = "Checks48"
        Me.Checks48.Size = New System.Drawing.Size(160, 24)
        Me.Checks48.TabIndex = 65
        '
        'Checks47
        '
        Me.Checks47.BackColor = System.Drawing.Color.White
        Me.Checks47.Location = New System.Drawing.Point(600, 292)
        Me.Checks47.Name = "Checks47"
        Me.Checks47.Size = New System.Drawing.Size(160, 24)
        Me.Checks47.TabIndex = 60
        '
        'Checks46
        '
        Me.Checks46.BackColor = System.Drawing.Color.White
        Me.Checks46.Location = New System.Drawing.Point(600, 272)
        Me.Checks46.Name = "Checks46"
        Me.Checks46.Size = New System.Drawing.Size(160, 24)
        Me.Checks46.TabIndex = 55
        '
        'Checks45
        '
        Me.Checks45.BackColor = System.Drawing.Color.White
        Me.Checks45.Location = New System.Drawing.Point(600, 252)
        Me.Checks45.Name = "Checks45"
        Me.Checks45.Size = New System.Drawing.Size(160, 24)
        Me.Checks45.TabIndex = 50
        '
        'Checks44
        '
        Me.Checks44.BackColor = System.Drawing.Color.White
        Me.Checks44.Location = New System.Drawing.Point(600, 232)
        Me.Checks44.Name = "Checks44"
        Me.Checks44.Size = New System.Drawing.Size(160, 24)
        Me.Checks44.TabIndex = 45
        '
        'Checks43
        '
        Me.Checks43.BackColor = System.Drawing.Color.White
        Me.Checks43.Location = New System.Drawing.Point(600, 212)
        Me.Checks43.Name = "Checks43"
        Me.Checks43.Size = New System.Drawing.Size(160, 24)
        Me.Checks43.TabIndex = 40
        '
        'Label142
        '
        Me.Label142.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label142.Location = New System.Drawing.Point(452, 32)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(112, 40)
        Me.Label142.TabIndex = 330
        Me.Label142.Text = "Nº de vivendas iguais deste tipo"
        Me.Label142.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label141
        '
        Me.Label141.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label141.Location = New System.Drawing.Point(336, 32)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(112, 40)
        Me.Label141.TabIndex = 329
        Me.Label141.Text = "Nº de baños y aseos por vivienda"
        Me.Label141.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label140
        '
        Me.Label140.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label140.Location = New System.Drawing.Point(176, 32)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(160, 40)
        Me.Label140.TabIndex = 288
        Me.Label140.Text = "Nº de habitacións por vivenda incluída cociña e sen baños nin aseos"
        Me.Label140.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label139
        '
        Me.Label139.Location = New System.Drawing.Point(12, 456)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(40, 16)
        Me.Label139.TabIndex = 267
        Me.Label139.Text = "20"
        Me.Label139.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label137
        '
        Me.Label137.Location = New System.Drawing.Point(12, 436)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(40, 16)
        Me.Label137.TabIndex = 266
        Me.Label137.Text = "19"
        Me.Label137.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label136
        '
        Me.Label136.Location = New System.Drawing.Point(12, 416)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(40, 16)
        Me.Label136.TabIndex = 265
        Me.Label136.Text = "18"
        Me.Label136.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label135
        '
        Me.Label135.Location = New System.Drawing.Point(12, 396)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(40, 16)
        Me.Label135.TabIndex = 264
        Me.Label135.Text = "17"
        Me.Label135.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label134
        '
        Me.Label134.Location = New System.Drawing.Point(12, 376)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(40, 16)
        Me.Label134.TabIndex = 263
        Me.Label134.Text = "16"
        Me.Label134.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label133
        '
        Me.Label133.Location = New System.Drawing.Point(12, 356)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(40, 16)
        Me.Label133.TabIndex = 262
        Me.Label133.Text = "15"
        Me.Label133.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label132
        '
        Me.Label132.Location = New System.Drawing.Point(12, 336)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(40, 16)
        Me.Label132.TabIndex = 261
        Me.Label132.Text = "14"
        Me.Label132.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label131
        '
        Me.Label131.Location = New System.Drawing.Point(12, 316)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(40, 16)
        Me.Label131.TabIndex = 260
        Me.Label131.Text = "13"
        Me.Label131.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label130
        '
        Me.Label130.Location = New System.Drawing.Point(12, 296)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(40, 16)
        Me.Label130.TabIndex = 259
        Me.Label130.Text = "12"
        Me.Label130.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label129
        '
        Me.Label129.Location = New System.Drawing.Point(12, 276)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(40, 16)
        Me.Label129.TabIndex = 258
        Me.Label129.Text = "11"
        Me.Label129.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label128
        '
        Me.Label128.Location = New System.Drawing.Point(12, 256)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(40, 16)
        Me.Label128.TabIndex = 257
        Me.Label128.Text = "10"
        Me.Label128.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label127
        '
        Me.Label127.Location = New System.Drawing.Point(12, 236)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(40, 16)
        Me.Label127.TabIndex = 256
        Me.Label127.Text = "9"
        Me.Label127.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label126
        '
        Me.Label126.Location = New System.Drawing.Point(12, 216)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(40, 16)
        Me.Label126.TabIndex = 255
        Me.Label126.Text = "8"
        Me.Label126.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label124
        '
        Me.Label124.Location = New System.Drawing.Point(12, 196)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(40, 16)
        Me.Label124.TabIndex = 254
        Me.Label124.Text = "7"
        Me.Label124.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label123
        '
        Me.Label123.Location = New System.Drawing.Point(12, 176)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(40, 16)
        Me.Label123.TabIndex = 253
        Me.Label123.Text = "6"
        Me.Label123.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label122
        '
        Me.Label122.Location = New System.Drawing.Point(12, 156)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(40, 16)
        Me.Label122.TabIndex = 252
        Me.Label122.Text = "5"
        Me.Label122.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label121
        '
        Me.Label121.Location = New System.Drawing.Point(12, 136)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(40, 16)
        Me.Label121.TabIndex = 251
        Me.Label121.Text = "4"
        Me.Label121.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label120
        '
        Me.Label120.Location = New System.Drawing.Point(12, 116)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(40, 16)
        Me.Label120.TabIndex = 250
        Me.Label120.Text = "3"
        Me.Label120.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label118
        '
        Me.Label118.Location = New System.Drawing.Point(12, 96)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(40, 16)
        Me.Label118.TabIndex = 249
        Me.Label118.Text = "2"
        Me.Label118.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label125
        '
        Me.Label125.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label125.Location = New System.Drawing.Point(60, 40)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(112, 28)
        Me.Label125.TabIndex = 248
        Me.Label125.Text = "M² superficie útil por vivenda"
        Me.Label125.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label106
        '
        Me.Label106.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label106.Location = New System.Drawing.Point(12, 44)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(40, 20)
        Me.Label106.TabIndex = 247
        Me.Label106.Text = "Tipo"
        '
        'Checks36
        '
        Me.Checks36.BackColor = System.Drawing.Color.White
        Me.Checks36.Location = New System.Drawing.Point(600, 72)
        Me.Checks36.Name = "Checks36"
        Me.Checks36.Size = New System.Drawing.Size(160, 20)
        Me.Checks36.TabIndex = 5
        '
        'Checks37
        '
        Me.Checks37.BackColor = System.Drawing.Color.White
        Me.Checks37.Location = New System.Drawing.Point(600, 92)
        Me.Checks37.Name = "Checks37"
        Me.Checks37.Size = New System.Drawing.Size(160, 20)
        Me.Checks37.TabIndex = 10
        Me.Checks37.Tag = "10"
        '
        'Checks38
        '
        Me.Checks38.BackColor = System.Drawing.Color.White
        Me.Checks38.Location = New System.Drawing.Point(600, 112)
        Me.Checks38.Name = "Checks38"
        Me.Checks38.Size = New System.Drawing.Size(160, 20)
        Me.Checks38.TabIndex = 15
        Me.Checks38.Tag = "15"
        '
        'Checks39
        '
        Me.Checks39.BackColor = System.Drawing.Color.White
        Me.Checks39.Location = New System.Drawing.Point(600, 132)
        Me.Checks39.Name = "Checks39"
        Me.Checks39.Size = New System.Drawing.Size(160, 20)
        Me.Checks39.TabIndex = 20
        Me.Checks39.Tag = "20"
        '
        'Checks40
        '
        Me.Checks40.BackColor = System.Drawing.Color.White
        Me.Checks40.Location = New System.Drawing.Point(600, 152)
        Me.Checks40.Name = "Checks40"
        Me.Checks40.Size = New System.Drawing.Size(160, 20)
        Me.Checks40.TabIndex = 25
        Me.Checks40.Tag = "25"
        '
        'Checks41
        '
        Me.Checks41.BackColor = System.Drawing.Color.White
        Me.Checks41.Location = New System.Drawing.Point(600, 172)
        Me.Checks41.Name = "Checks41"
        Me.Checks41.Size = New System.Drawing.Size(160, 20)
        Me.Checks41.TabIndex = 30
        '
        'Checks42
        '
        Me.Checks42.BackColor = System.Drawing.Color.White
        Me.Checks42.Location = New System.Drawing.Point(600, 192)
        Me.Checks42.Name = "Checks42"
        Me.Checks42.Size = New System.Drawing.Size(160, 24)
        Me.Checks42.TabIndex = 35
        '
        'Label107
        '
        Me.Label107.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label107.Location = New System.Drawing.Point(728, 44)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(32, 12)
        Me.Label107.TabIndex = 239
        Me.Label107.Text = "K"
        Me.Label107.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label113
        '
        Me.Label113.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label113.Location = New System.Drawing.Point(696, 44)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(32, 12)
        Me.Label113.TabIndex = 238
        Me.Label113.Text = "J"
        Me.Label113.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label114
        '
        Me.Label114.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label114.Location = New System.Drawing.Point(664, 44)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(32, 12)
        Me.Label114.TabIndex = 237
        Me.Label114.Text = "I"
        Me.Label114.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label115
        '
        Me.Label115.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label115.Location = New System.Drawing.Point(632, 44)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(32, 12)
        Me.Label115.TabIndex = 236
        Me.Label115.Text = "H"
        Me.Label115.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label116
        '
        Me.Label116.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label116.Location = New System.Drawing.Point(600, 44)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(32, 12)
        Me.Label116.TabIndex = 235
        Me.Label116.Text = "G"
        Me.Label116.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label117
        '
        Me.Label117.Location = New System.Drawing.Point(12, 76)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(40, 16)
        Me.Label117.TabIndex = 234
        Me.Label117.Text = "1"
        Me.Label117.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label138
        '
        Me.Label138.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label138.Location = New System.Drawing.Point(8, 16)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(752, 16)
        Me.Label138.TabIndex = 156
        Me.Label138.Text = "Características das vivendas"
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.GroupBox8)
        Me.Panel7.Controls.Add(Me.GroupBox7)
        Me.Panel7.Controls.Add(Me.GroupBox6)
        Me.Panel7.Controls.Add(Me.Label146)
        Me.Panel7.Controls.Add(Me.Label145)
        Me.Panel7.Controls.Add(Me.Label144)
        Me.Panel7.Controls.Add(Me.Label143)
        Me.Panel7.Controls.Add(Me.Label150)
        Me.Panel7.Controls.Add(Me.GroupBox5)
        Me.Panel7.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel7.Location = New System.Drawing.Point(8, 32)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(818, 530)
        Me.Panel7.TabIndex = 167
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.radio_12)
        Me.GroupBox8.Controls.Add(Me.radio_11)
        Me.GroupBox8.Location = New System.Drawing.Point(32, 416)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(728, 56)
        Me.GroupBox8.TabIndex = 283
        Me.GroupBox8.TabStop = False
        '
        'radio_12
        '
        Me.radio_12.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_12.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_12.Location = New System.Drawing.Point(16, 32)
        Me.radio_12.Name = "radio_12"
        Me.radio_12.Size = New System.Drawing.Size(232, 17)
        Me.radio_12.TabIndex = 282
        Me.radio_12.Text = "Non"
        '
        'radio_11
        '
        Me.radio_11.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_11.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_11.Location = New System.Drawing.Point(16, 16)
        Me.radio_11.Name = "radio_11"
        Me.radio_11.Size = New System.Drawing.Size(232, 17)
        Me.radio_11.TabIndex = 281
        Me.radio_11.Text = "Si"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.radio_10)
        Me.GroupBox7.Controls.Add(Me.radio_9)
        Me.GroupBox7.Location = New System.Drawing.Point(32, 336)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(728, 56)
        Me.GroupBox7.TabIndex = 282
        Me.GroupBox7.TabStop = False
        '
        'radio_10
        '
        Me.radio_10.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_10.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_10.Location = New System.Drawing.Point(16, 32)
        Me.radio_10.Name = "radio_10"
        Me.radio_10.Size = New System.Drawing.Size(232, 17)
        Me.radio_10.TabIndex = 280
        Me.radio_10.Text = "Non"
        '
        'radio_9
        '
        Me.radio_9.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_9.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_9.Location = New System.Drawing.Point(16, 16)
        Me.radio_9.Name = "radio_9"
        Me.radio_9.Size = New System.Drawing.Size(232, 17)
        Me.radio_9.TabIndex = 279
        Me.radio_9.Text = "Si"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.radio_8)
        Me.GroupBox6.Controls.Add(Me.radio_7)
        Me.GroupBox6.Controls.Add(Me.radio_6)
        Me.GroupBox6.Controls.Add(Me.tb_otros_carpinteria)
        Me.GroupBox6.Location = New System.Drawing.Point(32, 216)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(728, 80)
        Me.GroupBox6.TabIndex = 281
        Me.GroupBox6.TabStop = False
        '
        'radio_8
        '
        Me.radio_8.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_8.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_8.Location = New System.Drawing.Point(16, 52)
        Me.radio_8.Name = "radio_8"
        Me.radio_8.Size = New System.Drawing.Size(232, 17)
        Me.radio_8.TabIndex = 278
        Me.radio_8.Text = "Outros"
        '
        'radio_7
        '
        Me.radio_7.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_7.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_7.Location = New System.Drawing.Point(16, 36)
        Me.radio_7.Name = "radio_7"
        Me.radio_7.Size = New System.Drawing.Size(232, 17)
        Me.radio_7.TabIndex = 277
        Me.radio_7.Text = "Madeira para vernizar"
        '
        'radio_6
        '
        Me.radio_6.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_6.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_6.Location = New System.Drawing.Point(16, 20)
        Me.radio_6.Name = "radio_6"
        Me.radio_6.Size = New System.Drawing.Size(232, 17)
        Me.radio_6.TabIndex = 276
        Me.radio_6.Text = "Madeira para pintar"
        '
        'tb_otros_carpinteria
        '
        Me.tb_otros_carpinteria.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_otros_carpinteria.Location = New System.Drawing.Point(284, 48)
        Me.tb_otros_carpinteria.Name = "tb_otros_carpinteria"
        Me.tb_otros_carpinteria.Size = New System.Drawing.Size(184, 24)
        Me.tb_otros_carpinteria.TabIndex = 261
        Me.tb_otros_carpinteria.Text = ""
        Me.tb_otros_carpinteria.Visible = False
        '
        'Label146
        '
        Me.Label146.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label146.Location = New System.Drawing.Point(32, 400)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(248, 20)
        Me.Label146.TabIndex = 265
        Me.Label146.Text = "¿Ten instaladas persianas?"
        '
        'Label145
        '
        Me.Label145.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label145.Location = New System.Drawing.Point(32, 320)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(248, 20)
        Me.Label145.TabIndex = 262
        Me.Label145.Text = "¿Ten falso teito?"
        '
        'Label144
        '
        Me.Label144.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label144.Location = New System.Drawing.Point(32, 200)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(248, 20)
        Me.Label144.TabIndex = 255
        Me.Label144.Text = "Carpintería interior"
        '
        'Label143
        '
        Me.Label143.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label143.Location = New System.Drawing.Point(40, 56)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(248, 20)
        Me.Label143.TabIndex = 248
        Me.Label143.Text = "Tipo de piso ou chan en habitacións"
        '
        'Label150
        '
        Me.Label150.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label150.Location = New System.Drawing.Point(8, 16)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(752, 16)
        Me.Label150.TabIndex = 156
        Me.Label150.Text = "Acabados interiores"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.radio_5)
        Me.GroupBox5.Controls.Add(Me.radio_4)
        Me.GroupBox5.Controls.Add(Me.radio_3)
        Me.GroupBox5.Controls.Add(Me.radio_2)
        Me.GroupBox5.Controls.Add(Me.radio_1)
        Me.GroupBox5.Controls.Add(Me.tb_otros_tipochan)
        Me.GroupBox5.Location = New System.Drawing.Point(32, 80)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(728, 104)
        Me.GroupBox5.TabIndex = 280
        Me.GroupBox5.TabStop = False
        '
        'radio_5
        '
        Me.radio_5.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_5.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_5.Location = New System.Drawing.Point(16, 80)
        Me.radio_5.Name = "radio_5"
        Me.radio_5.Size = New System.Drawing.Size(232, 17)
        Me.radio_5.TabIndex = 277
        Me.radio_5.Text = "Outros"
        '
        'radio_4
        '
        Me.radio_4.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_4.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_4.Location = New System.Drawing.Point(16, 64)
        Me.radio_4.Name = "radio_4"
        Me.radio_4.Size = New System.Drawing.Size(232, 17)
        Me.radio_4.TabIndex = 276
        Me.radio_4.Text = "Contínuo(plásticos, moquetas)"
        '
        'radio_3
        '
        Me.radio_3.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_3.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_3.Location = New System.Drawing.Point(16, 48)
        Me.radio_3.Name = "radio_3"
        Me.radio_3.Size = New System.Drawing.Size(232, 17)
        Me.radio_3.TabIndex = 275
        Me.radio_3.Text = "Madeira"
        '
        'radio_2
        '
        Me.radio_2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_2.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_2.Location = New System.Drawing.Point(16, 32)
        Me.radio_2.Name = "radio_2"
        Me.radio_2.Size = New System.Drawing.Size(232, 17)
        Me.radio_2.TabIndex = 274
        Me.radio_2.Text = "Pétreo(incluído terrazo)"
        '
        'radio_1
        '
        Me.radio_1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_1.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_1.Location = New System.Drawing.Point(16, 16)
        Me.radio_1.Name = "radio_1"
        Me.radio_1.Size = New System.Drawing.Size(232, 17)
        Me.radio_1.TabIndex = 273
        Me.radio_1.Text = "Cerámica"
        '
        'tb_otros_tipochan
        '
        Me.tb_otros_tipochan.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_otros_tipochan.Location = New System.Drawing.Point(280, 76)
        Me.tb_otros_tipochan.Name = "tb_otros_tipochan"
        Me.tb_otros_tipochan.Size = New System.Drawing.Size(184, 24)
        Me.tb_otros_tipochan.TabIndex = 254
        Me.tb_otros_tipochan.Text = ""
        Me.tb_otros_tipochan.Visible = False
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.radio_19)
        Me.Panel8.Controls.Add(Me.radio_18)
        Me.Panel8.Controls.Add(Me.radio_17)
        Me.Panel8.Controls.Add(Me.radio_16)
        Me.Panel8.Controls.Add(Me.radio_15)
        Me.Panel8.Controls.Add(Me.radio_14)
        Me.Panel8.Controls.Add(Me.radio_13)
        Me.Panel8.Controls.Add(Me.Label149)
        Me.Panel8.Controls.Add(Me.Label148)
        Me.Panel8.Controls.Add(Me.Label147)
        Me.Panel8.Controls.Add(Me.Label152)
        Me.Panel8.Controls.Add(Me.Panel8_2)
        Me.Panel8.Controls.Add(Me.Panel8_1)
        Me.Panel8.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel8.Location = New System.Drawing.Point(8, 32)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(818, 530)
        Me.Panel8.TabIndex = 168
        '
        'radio_19
        '
        Me.radio_19.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_19.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_19.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.radio_19.Location = New System.Drawing.Point(40, 212)
        Me.radio_19.Name = "radio_19"
        Me.radio_19.Size = New System.Drawing.Size(320, 19)
        Me.radio_19.TabIndex = 278
        Me.radio_19.Text = "Reforma ou acondicionamento de locais"
        '
        'radio_18
        '
        Me.radio_18.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_18.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_18.Location = New System.Drawing.Point(40, 184)
        Me.radio_18.Name = "radio_18"
        Me.radio_18.Size = New System.Drawing.Size(644, 17)
        Me.radio_18.TabIndex = 277
        Me.radio_18.Text = "Sen baleirado do edificio que non supoña cambio de destino principal"
        '
        'radio_17
        '
        Me.radio_17.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_17.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_17.Location = New System.Drawing.Point(40, 164)
        Me.radio_17.Name = "radio_17"
        Me.radio_17.Size = New System.Drawing.Size(644, 17)
        Me.radio_17.TabIndex = 276
        Me.radio_17.Text = "Sen baleirado do edificio que supoña cambio de destino principal"
        '
        'radio_16
        '
        Me.radio_16.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_16.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_16.Location = New System.Drawing.Point(40, 144)
        Me.radio_16.Name = "radio_16"
        Me.radio_16.Size = New System.Drawing.Size(644, 17)
        Me.radio_16.TabIndex = 275
        Me.radio_16.Text = "Baleirado do edificio, conservando a fachada que non supoña cambio de destino pri" & _
        "ncipal"
        '
        'radio_15
        '
        Me.radio_15.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_15.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_15.Location = New System.Drawing.Point(40, 124)
        Me.radio_15.Name = "radio_15"
        Me.radio_15.Size = New System.Drawing.Size(644, 17)
        Me.radio_15.TabIndex = 274
        Me.radio_15.Text = "Baleirado do edificio, conservando a fachada que supoña cambio de destino principa" & _
        "l"
        '
        'radio_14
        '
        Me.radio_14.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_14.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_14.Location = New System.Drawing.Point(40, 76)
        Me.radio_14.Name = "radio_14"
        Me.radio_14.Size = New System.Drawing.Size(104, 17)
        Me.radio_14.TabIndex = 273
        Me.radio_14.Text = "En altura"
        '
        'radio_13
        '
        Me.radio_13.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_13.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_13.Location = New System.Drawing.Point(40, 60)
        Me.radio_13.Name = "radio_13"
        Me.radio_13.Size = New System.Drawing.Size(104, 17)
        Me.radio_13.TabIndex = 272
        Me.radio_13.Text = "En horizontal"
        '
        'Label149
        '
        Me.Label149.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label149.Location = New System.Drawing.Point(8, 232)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(752, 16)
        Me.Label149.TabIndex = 260
        Me.Label149.Text = "Características da obra de rehabilitación , segundo o tipo"
        '
        'Label148
        '
        Me.Label148.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label148.Location = New System.Drawing.Point(24, 104)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(248, 20)
        Me.Label148.TabIndex = 255
        Me.Label148.Text = "Reforma e/ou restauración"
        '
        'Label147
        '
        Me.Label147.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label147.Location = New System.Drawing.Point(24, 40)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(248, 20)
        Me.Label147.TabIndex = 252
        Me.Label147.Text = "Ampliación"
        '
        'Label152
        '
        Me.Label152.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label152.Location = New System.Drawing.Point(8, 16)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(752, 16)
        Me.Label152.TabIndex = 156
        Me.Label152.Text = "Tipoloxía da obra de rehabilitación"
        '
        'Panel8_2
        '
        Me.Panel8_2.Controls.Add(Me.Textbox_num147)
        Me.Panel8_2.Controls.Add(Me.Textbox_num146)
        Me.Panel8_2.Controls.Add(Me.Textbox_num145)
        Me.Panel8_2.Controls.Add(Me.TextBox148)
        Me.Panel8_2.Controls.Add(Me.CheckBox29)
        Me.Panel8_2.Controls.Add(Me.CheckBox28)
        Me.Panel8_2.Controls.Add(Me.CheckBox27)
        Me.Panel8_2.Controls.Add(Me.CheckBox26)
        Me.Panel8_2.Controls.Add(Me.CheckBox25)
        Me.Panel8_2.Controls.Add(Me.CheckBox24)
        Me.Panel8_2.Controls.Add(Me.CheckBox23)
        Me.Panel8_2.Controls.Add(Me.CheckBox22)
        Me.Panel8_2.Controls.Add(Me.Label160)
        Me.Panel8_2.Controls.Add(Me.Label158)
        Me.Panel8_2.Controls.Add(Me.Label157)
        Me.Panel8_2.Controls.Add(Me.Label156)
        Me.Panel8_2.Controls.Add(Me.Label159)
        Me.Panel8_2.Location = New System.Drawing.Point(8, 248)
        Me.Panel8_2.Name = "Panel8_2"
        Me.Panel8_2.Size = New System.Drawing.Size(776, 264)
        Me.Panel8_2.TabIndex = 264
        Me.Panel8_2.Visible = False
        '
        'Textbox_num147
        '
        Me.Textbox_num147.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Textbox_num147.Location = New System.Drawing.Point(552, 72)
        Me.Textbox_num147.Name = "Textbox_num147"
        Me.Textbox_num147.Size = New System.Drawing.Size(200, 24)
        Me.Textbox_num147.TabIndex = 284
        Me.Textbox_num147.Text = "0"
        Me.Textbox_num147.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Textbox_num146
        '
        Me.Textbox_num146.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Textbox_num146.Location = New System.Drawing.Point(552, 48)
        Me.Textbox_num146.Name = "Textbox_num146"
        Me.Textbox_num146.Size = New System.Drawing.Size(200, 24)
        Me.Textbox_num146.TabIndex = 283
        Me.Textbox_num146.Text = "0"
        Me.Textbox_num146.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Textbox_num145
        '
        Me.Textbox_num145.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Textbox_num145.Location = New System.Drawing.Point(552, 24)
        Me.Textbox_num145.Name = "Textbox_num145"
        Me.Textbox_num145.Size = New System.Drawing.Size(200, 24)
        Me.Textbox_num145.TabIndex = 282
        Me.Textbox_num145.Text = "0"
        Me.Textbox_num145.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox148
        '
        Me.TextBox148.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox148.Location = New System.Drawing.Point(552, 224)
        Me.TextBox148.Name = "TextBox148"
        Me.TextBox148.Size = New System.Drawing.Size(200, 24)
        Me.TextBox148.TabIndex = 281
        Me.TextBox148.Text = ""
        '
        'CheckBox29
        '
        Me.CheckBox29.Location = New System.Drawing.Point(416, 224)
        Me.CheckBox29.Name = "CheckBox29"
        Me.CheckBox29.TabIndex = 280
        Me.CheckBox29.Text = "Outros"
        '
        'CheckBox28
        '
        Me.CheckBox28.Location = New System.Drawing.Point(416, 192)
        Me.CheckBox28.Name = "CheckBox28"
        Me.CheckBox28.Size = New System.Drawing.Size(352, 24)
        Me.CheckBox28.TabIndex = 279
        Me.CheckBox28.Text = "Instalacións, aparellos ou maquinaria"
    End Sub
End Class
