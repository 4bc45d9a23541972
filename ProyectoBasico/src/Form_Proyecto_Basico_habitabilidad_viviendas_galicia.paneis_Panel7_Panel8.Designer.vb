Imports System.Resources

Partial Class Form_Proyecto_Basico_habitabilidad_viviendas_galicia
    Inherits formulario_resx.form_resx

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_Proyecto_Basico_habitabilidad_viviendas_galicia))
        '
        'advertencia_tb28
        '
        Me.advertencia_tb28.Size = New System.Drawing.Size(24, 24)
        Me.advertencia_tb28.TabIndex = 134
        Me.advertencia_tb28.TabStop = False
        Me.advertencia_tb28.Visible = False
        '
        'advertencia_tb27
        '
        Me.advertencia_tb27.Image = CType(resources.GetObject("advertencia_tb27.Image"), System.Drawing.Image)
        Me.advertencia_tb27.Location = New System.Drawing.Point(768, 208)
        Me.advertencia_tb27.Name = "advertencia_tb27"
        Me.advertencia_tb27.Size = New System.Drawing.Size(24, 24)
        Me.advertencia_tb27.TabIndex = 133
        Me.advertencia_tb27.TabStop = False
        Me.advertencia_tb27.Visible = False
        '
        'advertencia_tb26
        '
        Me.advertencia_tb26.Image = CType(resources.GetObject("advertencia_tb26.Image"), System.Drawing.Image)
        Me.advertencia_tb26.Location = New System.Drawing.Point(768, 176)
        Me.advertencia_tb26.Name = "advertencia_tb26"
        Me.advertencia_tb26.Size = New System.Drawing.Size(24, 24)
        Me.advertencia_tb26.TabIndex = 132
        Me.advertencia_tb26.TabStop = False
        Me.advertencia_tb26.Visible = False
        '
        'advertencia_tb25
        '
        Me.advertencia_tb25.Image = CType(resources.GetObject("advertencia_tb25.Image"), System.Drawing.Image)
        Me.advertencia_tb25.Location = New System.Drawing.Point(768, 88)
        Me.advertencia_tb25.Name = "advertencia_tb25"
        Me.advertencia_tb25.Size = New System.Drawing.Size(24, 24)
        Me.advertencia_tb25.TabIndex = 131
        Me.advertencia_tb25.TabStop = False
        Me.advertencia_tb25.Visible = False
        '
        'Panel28
        '
        Me.Panel28.Controls.Add(Me.rd_no_27)
        Me.Panel28.Controls.Add(Me.rd_si_27)
        Me.Panel28.Location = New System.Drawing.Point(584, 336)
        Me.Panel28.Name = "Panel28"
        Me.Panel28.Size = New System.Drawing.Size(168, 24)
        Me.Panel28.TabIndex = 119
        '
        'rd_no_27
        '
        Me.rd_no_27.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.rd_no_27.ButtonColor = System.Drawing.SystemColors.Control
        Me.rd_no_27.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rd_no_27.Location = New System.Drawing.Point(104, 0)
        Me.rd_no_27.Name = "rd_no_27"
        Me.rd_no_27.Size = New System.Drawing.Size(48, 17)
        Me.rd_no_27.TabIndex = 38
        Me.rd_no_27.Text = "No"
        '
        'rd_si_27
        '
        Me.rd_si_27.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.rd_si_27.ButtonColor = System.Drawing.SystemColors.Control
        Me.rd_si_27.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rd_si_27.Location = New System.Drawing.Point(24, 0)
        Me.rd_si_27.Name = "rd_si_27"
        Me.rd_si_27.Size = New System.Drawing.Size(48, 17)
        Me.rd_si_27.TabIndex = 37
        Me.rd_si_27.Text = "Si"
        '
        'Panel27
        '
        Me.Panel27.Controls.Add(Me.rd_no_26)
        Me.Panel27.Controls.Add(Me.rd_si_26)
        Me.Panel27.Location = New System.Drawing.Point(584, 124)
        Me.Panel27.Name = "Panel27"
        Me.Panel27.Size = New System.Drawing.Size(168, 24)
        Me.Panel27.TabIndex = 118
        '
        'rd_no_26
        '
        Me.rd_no_26.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.rd_no_26.ButtonColor = System.Drawing.SystemColors.Control
        Me.rd_no_26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rd_no_26.Location = New System.Drawing.Point(104, 0)
        Me.rd_no_26.Name = "rd_no_26"
        Me.rd_no_26.Size = New System.Drawing.Size(48, 17)
        Me.rd_no_26.TabIndex = 38
        Me.rd_no_26.Text = "No"
        '
        'rd_si_26
        '
        Me.rd_si_26.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.rd_si_26.ButtonColor = System.Drawing.SystemColors.Control
        Me.rd_si_26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rd_si_26.Location = New System.Drawing.Point(24, 0)
        Me.rd_si_26.Name = "rd_si_26"
        Me.rd_si_26.Size = New System.Drawing.Size(48, 17)
        Me.rd_si_26.TabIndex = 37
        Me.rd_si_26.Text = "Si"
        '
        'Panel26
        '
        Me.Panel26.Controls.Add(Me.rd_no_25)
        Me.Panel26.Controls.Add(Me.rd_si_25)
        Me.Panel26.Location = New System.Drawing.Point(584, 56)
        Me.Panel26.Name = "Panel26"
        Me.Panel26.Size = New System.Drawing.Size(168, 24)
        Me.Panel26.TabIndex = 117
        '
        'rd_no_25
        '
        Me.rd_no_25.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.rd_no_25.ButtonColor = System.Drawing.SystemColors.Control
        Me.rd_no_25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rd_no_25.Location = New System.Drawing.Point(104, 0)
        Me.rd_no_25.Name = "rd_no_25"
        Me.rd_no_25.Size = New System.Drawing.Size(48, 17)
        Me.rd_no_25.TabIndex = 38
        Me.rd_no_25.Text = "No"
        '
        'rd_si_25
        '
        Me.rd_si_25.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.rd_si_25.ButtonColor = System.Drawing.SystemColors.Control
        Me.rd_si_25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rd_si_25.Location = New System.Drawing.Point(24, 0)
        Me.rd_si_25.Name = "rd_si_25"
        Me.rd_si_25.Size = New System.Drawing.Size(48, 17)
        Me.rd_si_25.TabIndex = 37
        Me.rd_si_25.Text = "Si"
        '
        'Label128
        '
        Me.Label128.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label128.Location = New System.Drawing.Point(336, 424)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(232, 24)
        Me.Label128.TabIndex = 116
        Me.Label128.Text = "25 cm"
        Me.Label128.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tb_hab_62
        '
        Me.tb_hab_62.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_hab_62.Location = New System.Drawing.Point(576, 424)
        Me.tb_hab_62.Multiline = True
        Me.tb_hab_62.Name = "tb_hab_62"
        Me.tb_hab_62.Size = New System.Drawing.Size(176, 24)
        Me.tb_hab_62.TabIndex = 115
        Me.tb_hab_62.Text = ""
        '
        'Label129
        '
        Me.Label129.Location = New System.Drawing.Point(16, 432)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(304, 32)
        Me.Label129.TabIndex = 114
        Me.Label129.Text = "Ancho mín. de huella medida a 40 cm del pasamanos"
        '
        'Label130
        '
        Me.Label130.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label130.Location = New System.Drawing.Point(336, 392)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(232, 24)
        Me.Label130.TabIndex = 113
        Me.Label130.Text = "1,20 m"
        Me.Label130.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tb_hab_61
        '
        Me.tb_hab_61.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_hab_61.Location = New System.Drawing.Point(576, 392)
        Me.tb_hab_61.Multiline = True
        Me.tb_hab_61.Name = "tb_hab_61"
        Me.tb_hab_61.Size = New System.Drawing.Size(176, 24)
        Me.tb_hab_61.TabIndex = 112
        Me.tb_hab_61.Text = ""
        '
        'Label131
        '
        Me.Label131.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label131.Location = New System.Drawing.Point(8, 376)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(744, 16)
        Me.Label131.TabIndex = 111
        Me.Label131.Text = "Escaleras curvas"
        Me.Label131.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label132
        '
        Me.Label132.Location = New System.Drawing.Point(16, 400)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(304, 16)
        Me.Label132.TabIndex = 110
        Me.Label132.Text = "Longitud mínima del peldaño"
        '
        'Label126
        '
        Me.Label126.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label126.Location = New System.Drawing.Point(336, 336)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(232, 24)
        Me.Label126.TabIndex = 109
        Me.Label126.Text = "NO"
        Me.Label126.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label127
        '
        Me.Label127.Location = New System.Drawing.Point(16, 336)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(304, 32)
        Me.Label127.TabIndex = 107
        Me.Label127.Text = "Escaleras compensadas, mesetas en ángulo  y partidas"
        '
        'Label124
        '
        Me.Label124.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label124.Location = New System.Drawing.Point(336, 304)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(232, 24)
        Me.Label124.TabIndex = 106
        Me.Label124.Text = "16"
        Me.Label124.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tb_hab_59
        '
        Me.tb_hab_59.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_hab_59.Location = New System.Drawing.Point(576, 304)
        Me.tb_hab_59.Multiline = True
        Me.tb_hab_59.Name = "tb_hab_59"
        Me.tb_hab_59.Size = New System.Drawing.Size(176, 24)
        Me.tb_hab_59.TabIndex = 105
        Me.tb_hab_59.Text = ""
        '
        'Label125
        '
        Me.Label125.Location = New System.Drawing.Point(16, 304)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(304, 24)
        Me.Label125.TabIndex = 104
        Me.Label125.Text = "Número máxino de peldaños en un solo tramo"
        '
        'Label122
        '
        Me.Label122.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label122.Location = New System.Drawing.Point(336, 272)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(232, 24)
        Me.Label122.TabIndex = 103
        Me.Label122.Text = "2,20 m"
        Me.Label122.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tb_hab_58
        '
        Me.tb_hab_58.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_hab_58.Location = New System.Drawing.Point(576, 272)
        Me.tb_hab_58.Multiline = True
        Me.tb_hab_58.Name = "tb_hab_58"
        Me.tb_hab_58.Size = New System.Drawing.Size(176, 24)
        Me.tb_hab_58.TabIndex = 102
        Me.tb_hab_58.Text = ""
        '
        'Label123
        '
        Me.Label123.Location = New System.Drawing.Point(16, 272)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(304, 24)
        Me.Label123.TabIndex = 101
        Me.Label123.Text = "Ancho mínimo entre parámetros enfrentados"
        '
        'Label115
        '
        Me.Label115.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label115.Location = New System.Drawing.Point(336, 240)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(232, 24)
        Me.Label115.TabIndex = 100
        Me.Label115.Text = "1,00 m"
        Me.Label115.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tb_hab_57
        '
        Me.tb_hab_57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_hab_57.Location = New System.Drawing.Point(576, 240)
        Me.tb_hab_57.Multiline = True
        Me.tb_hab_57.Name = "tb_hab_57"
        Me.tb_hab_57.Size = New System.Drawing.Size(176, 24)
        Me.tb_hab_57.TabIndex = 99
        Me.tb_hab_57.Text = ""
        '
        'Label116
        '
        Me.Label116.Location = New System.Drawing.Point(16, 240)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(304, 24)
        Me.Label116.TabIndex = 98
        Me.Label116.Text = "Ancho mínimo de los peldaños"
        '
        'Label117
        '
        Me.Label117.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label117.Location = New System.Drawing.Point(336, 208)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(232, 24)
        Me.Label117.TabIndex = 97
        Me.Label117.Text = "27 cm"
        Me.Label117.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tb_hab_56
        '
        Me.tb_hab_56.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_hab_56.Location = New System.Drawing.Point(576, 208)
        Me.tb_hab_56.Multiline = True
        Me.tb_hab_56.Name = "tb_hab_56"
        Me.tb_hab_56.Size = New System.Drawing.Size(176, 24)
        Me.tb_hab_56.TabIndex = 96
        Me.tb_hab_56.Text = ""
        '
        'Label118
        '
        Me.Label118.Location = New System.Drawing.Point(16, 216)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(304, 16)
        Me.Label118.TabIndex = 95
        Me.Label118.Text = "Huella mínima"
        '
        'Label119
        '
        Me.Label119.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label119.Location = New System.Drawing.Point(336, 176)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(232, 24)
        Me.Label119.TabIndex = 94
        Me.Label119.Text = "18 cm"
        Me.Label119.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tb_hab_55
        '
        Me.tb_hab_55.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_hab_55.Location = New System.Drawing.Point(576, 176)
        Me.tb_hab_55.Multiline = True
        Me.tb_hab_55.Name = "tb_hab_55"
        Me.tb_hab_55.Size = New System.Drawing.Size(176, 24)
        Me.tb_hab_55.TabIndex = 93
        Me.tb_hab_55.Text = ""
        '
        'Label120
        '
        Me.Label120.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label120.Location = New System.Drawing.Point(8, 160)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(744, 16)
        Me.Label120.TabIndex = 92
        Me.Label120.Text = "Escaleras de acceso a las viviendas"
        Me.Label120.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label121
        '
        Me.Label121.Location = New System.Drawing.Point(16, 184)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(304, 16)
        Me.Label121.TabIndex = 91
        Me.Label121.Text = "Tabica máxima"
        '
        'Label107
        '
        Me.Label107.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label107.Location = New System.Drawing.Point(8, 16)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(392, 23)
        Me.Label107.TabIndex = 90
        Me.Label107.Text = "Accesos a las viviendas,escaleras y ascensores"
        '
        'Label108
        '
        Me.Label108.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label108.Location = New System.Drawing.Point(336, 120)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(232, 32)
        Me.Label108.TabIndex = 89
        Me.Label108.Text = "1,90 x 0,50"
        Me.Label108.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label109
        '
        Me.Label109.Location = New System.Drawing.Point(16, 120)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(304, 32)
        Me.Label109.TabIndex = 87
        Me.Label109.Text = "Permitir el paso de un rectángulo en posición horizontal de  "
        '
        'Label110
        '
        Me.Label110.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label110.Location = New System.Drawing.Point(336, 88)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(232, 24)
        Me.Label110.TabIndex = 86
        Me.Label110.Text = "1,20  m"
        Me.Label110.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tb_hab_53
        '
        Me.tb_hab_53.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_hab_53.Location = New System.Drawing.Point(576, 88)
        Me.tb_hab_53.Multiline = True
        Me.tb_hab_53.Name = "tb_hab_53"
        Me.tb_hab_53.Size = New System.Drawing.Size(176, 24)
        Me.tb_hab_53.TabIndex = 85
        Me.tb_hab_53.Text = ""
        '
        'Label111
        '
        Me.Label111.Location = New System.Drawing.Point(16, 96)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(304, 16)
        Me.Label111.TabIndex = 84
        Me.Label111.Text = "Ancho mínimo"
        '
        'Label112
        '
        Me.Label112.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label112.Location = New System.Drawing.Point(336, 56)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(232, 24)
        Me.Label112.TabIndex = 83
        Me.Label112.Text = "SI"
        Me.Label112.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label113
        '
        Me.Label113.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label113.Location = New System.Drawing.Point(8, 40)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(744, 16)
        Me.Label113.TabIndex = 81
        Me.Label113.Text = "Espacio de acceso"
        Me.Label113.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label114
        '
        Me.Label114.Location = New System.Drawing.Point(16, 64)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(304, 16)
        Me.Label114.TabIndex = 80
        Me.Label114.Text = "A través de un espacio público o común"
        '
        'Panel7
        '
        Me.Panel7.AutoScroll = True
        Me.Panel7.Controls.Add(Me.advertencia_rb30)
        Me.Panel7.Controls.Add(Me.advertencia_rb29)
        Me.Panel7.Controls.Add(Me.advertencia_rb28)
        Me.Panel7.Controls.Add(Me.advertencia_tb37)
        Me.Panel7.Controls.Add(Me.advertencia_tb36)
        Me.Panel7.Controls.Add(Me.advertencia_tb35)
        Me.Panel7.Controls.Add(Me.advertencia_tb34)
        Me.Panel7.Controls.Add(Me.advertencia_tb33)
        Me.Panel7.Controls.Add(Me.Panel31)
        Me.Panel7.Controls.Add(Me.Panel30)
        Me.Panel7.Controls.Add(Me.Panel29)
        Me.Panel7.Controls.Add(Me.Label150)
        Me.Panel7.Controls.Add(Me.tb_hab_70)
        Me.Panel7.Controls.Add(Me.Label151)
        Me.Panel7.Controls.Add(Me.Label145)
        Me.Panel7.Controls.Add(Me.tb_hab_69)
        Me.Panel7.Controls.Add(Me.Label146)
        Me.Panel7.Controls.Add(Me.Label147)
        Me.Panel7.Controls.Add(Me.tb_hab_68)
        Me.Panel7.Controls.Add(Me.Label148)
        Me.Panel7.Controls.Add(Me.Label149)
        Me.Panel7.Controls.Add(Me.Label140)
        Me.Panel7.Controls.Add(Me.Label141)
        Me.Panel7.Controls.Add(Me.Label142)
        Me.Panel7.Controls.Add(Me.Label143)
        Me.Panel7.Controls.Add(Me.Label144)
        Me.Panel7.Controls.Add(Me.Label133)
        Me.Panel7.Controls.Add(Me.tb_hab_65)
        Me.Panel7.Controls.Add(Me.Label134)
        Me.Panel7.Controls.Add(Me.Label135)
        Me.Panel7.Controls.Add(Me.Label136)
        Me.Panel7.Controls.Add(Me.Label137)
        Me.Panel7.Controls.Add(Me.tb_hab_63)
        Me.Panel7.Controls.Add(Me.Label138)
        Me.Panel7.Controls.Add(Me.Label139)
        Me.Panel7.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel7.Location = New System.Drawing.Point(8, 32)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(817, 520)
        Me.Panel7.TabIndex = 197
        '
        'advertencia_rb30
        '
        Me.advertencia_rb30.Image = CType(resources.GetObject("advertencia_rb30.Image"), System.Drawing.Image)
        Me.advertencia_rb30.Location = New System.Drawing.Point(768, 236)
        Me.advertencia_rb30.Name = "advertencia_rb30"
        Me.advertencia_rb30.Size = New System.Drawing.Size(24, 24)
        Me.advertencia_rb30.TabIndex = 138
        Me.advertencia_rb30.TabStop = False
        Me.advertencia_rb30.Visible = False
        '
        'advertencia_rb29
        '
        Me.advertencia_rb29.Image = CType(resources.GetObject("advertencia_rb29.Image"), System.Drawing.Image)
        Me.advertencia_rb29.Location = New System.Drawing.Point(768, 196)
        Me.advertencia_rb29.Name = "advertencia_rb29"
        Me.advertencia_rb29.Size = New System.Drawing.Size(24, 24)
        Me.advertencia_rb29.TabIndex = 137
        Me.advertencia_rb29.TabStop = False
        Me.advertencia_rb29.Visible = False
        '
        'advertencia_rb28
        '
        Me.advertencia_rb28.Image = CType(resources.GetObject("advertencia_rb28.Image"), System.Drawing.Image)
        Me.advertencia_rb28.Location = New System.Drawing.Point(768, 92)
        Me.advertencia_rb28.Name = "advertencia_rb28"
        Me.advertencia_rb28.Size = New System.Drawing.Size(24, 24)
        Me.advertencia_rb28.TabIndex = 136
        Me.advertencia_rb28.TabStop = False
        Me.advertencia_rb28.Visible = False
        '
        'advertencia_tb37
        '
        Me.advertencia_tb37.Image = CType(resources.GetObject("advertencia_tb37.Image"), System.Drawing.Image)
        Me.advertencia_tb37.Location = New System.Drawing.Point(768, 380)
        Me.advertencia_tb37.Name = "advertencia_tb37"
        Me.advertencia_tb37.Size = New System.Drawing.Size(24, 24)
        Me.advertencia_tb37.TabIndex = 135
        Me.advertencia_tb37.TabStop = False
        Me.advertencia_tb37.Visible = False
        '
        'advertencia_tb36
        '
        Me.advertencia_tb36.Image = CType(resources.GetObject("advertencia_tb36.Image"), System.Drawing.Image)
        Me.advertencia_tb36.Location = New System.Drawing.Point(768, 340)
        Me.advertencia_tb36.Name = "advertencia_tb36"
        Me.advertencia_tb36.Size = New System.Drawing.Size(24, 24)
        Me.advertencia_tb36.TabIndex = 134
        Me.advertencia_tb36.TabStop = False
        Me.advertencia_tb36.Visible = False
        '
        'advertencia_tb35
        '
        Me.advertencia_tb35.Image = CType(resources.GetObject("advertencia_tb35.Image"), System.Drawing.Image)
        Me.advertencia_tb35.Location = New System.Drawing.Point(768, 300)
        Me.advertencia_tb35.Name = "advertencia_tb35"
        Me.advertencia_tb35.Size = New System.Drawing.Size(24, 24)
        Me.advertencia_tb35.TabIndex = 133
        Me.advertencia_tb35.TabStop = False
        Me.advertencia_tb35.Visible = False
        '
        'advertencia_tb34
        '
        Me.advertencia_tb34.Image = CType(resources.GetObject("advertencia_tb34.Image"), System.Drawing.Image)
        Me.advertencia_tb34.Location = New System.Drawing.Point(768, 132)
        Me.advertencia_tb34.Name = "advertencia_tb34"
        Me.advertencia_tb34.Size = New System.Drawing.Size(24, 24)
        Me.advertencia_tb34.TabIndex = 132
        Me.advertencia_tb34.TabStop = False
        Me.advertencia_tb34.Visible = False
        '
        'advertencia_tb33
        '
        Me.advertencia_tb33.Image = CType(resources.GetObject("advertencia_tb33.Image"), System.Drawing.Image)
        Me.advertencia_tb33.Location = New System.Drawing.Point(768, 52)
        Me.advertencia_tb33.Name = "advertencia_tb33"
        Me.advertencia_tb33.Size = New System.Drawing.Size(24, 24)
        Me.advertencia_tb33.TabIndex = 131
        Me.advertencia_tb33.TabStop = False
        Me.advertencia_tb33.Visible = False
        '
        'Panel31
        '
        Me.Panel31.Controls.Add(Me.rd_no_30)
        Me.Panel31.Controls.Add(Me.rd_si_30)
        Me.Panel31.Location = New System.Drawing.Point(584, 236)
        Me.Panel31.Name = "Panel31"
        Me.Panel31.Size = New System.Drawing.Size(168, 24)
        Me.Panel31.TabIndex = 121
        '
        'rd_no_30
        '
        Me.rd_no_30.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.rd_no_30.ButtonColor = System.Drawing.SystemColors.Control
        Me.rd_no_30.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rd_no_30.Location = New System.Drawing.Point(104, 0)
        Me.rd_no_30.Name = "rd_no_30"
        Me.rd_no_30.Size = New System.Drawing.Size(48, 17)
        Me.rd_no_30.TabIndex = 38
        Me.rd_no_30.Text = "No"
        '
        'rd_si_30
        '
        Me.rd_si_30.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.rd_si_30.ButtonColor = System.Drawing.SystemColors.Control
        Me.rd_si_30.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rd_si_30.Location = New System.Drawing.Point(24, 0)
        Me.rd_si_30.Name = "rd_si_30"
        Me.rd_si_30.Size = New System.Drawing.Size(48, 17)
        Me.rd_si_30.TabIndex = 37
        Me.rd_si_30.Text = "Si"
        '
        'Panel30
        '
        Me.Panel30.Controls.Add(Me.rd_no_29)
        Me.Panel30.Controls.Add(Me.rd_si_29)
        Me.Panel30.Location = New System.Drawing.Point(584, 196)
        Me.Panel30.Name = "Panel30"
        Me.Panel30.Size = New System.Drawing.Size(168, 24)
        Me.Panel30.TabIndex = 120
        '
        'rd_no_29
        '
        Me.rd_no_29.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.rd_no_29.ButtonColor = System.Drawing.SystemColors.Control
        Me.rd_no_29.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rd_no_29.Location = New System.Drawing.Point(104, 0)
        Me.rd_no_29.Name = "rd_no_29"
        Me.rd_no_29.Size = New System.Drawing.Size(48, 17)
        Me.rd_no_29.TabIndex = 38
        Me.rd_no_29.Text = "No"
        '
        'rd_si_29
        '
        Me.rd_si_29.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.rd_si_29.ButtonColor = System.Drawing.SystemColors.Control
        Me.rd_si_29.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rd_si_29.Location = New System.Drawing.Point(24, 0)
        Me.rd_si_29.Name = "rd_si_29"
        Me.rd_si_29.Size = New System.Drawing.Size(48, 17)
        Me.rd_si_29.TabIndex = 37
        Me.rd_si_29.Text = "Si"
        '
        'Panel29
        '
        Me.Panel29.Controls.Add(Me.rd_no_28)
        Me.Panel29.Controls.Add(Me.rd_si_28)
        Me.Panel29.Location = New System.Drawing.Point(584, 92)
        Me.Panel29.Name = "Panel29"
        Me.Panel29.Size = New System.Drawing.Size(168, 24)
        Me.Panel29.TabIndex = 119
        '
        'rd_no_28
        '
        Me.rd_no_28.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.rd_no_28.ButtonColor = System.Drawing.SystemColors.Control
        Me.rd_no_28.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rd_no_28.Location = New System.Drawing.Point(104, 0)
        Me.rd_no_28.Name = "rd_no_28"
        Me.rd_no_28.Size = New System.Drawing.Size(48, 17)
        Me.rd_no_28.TabIndex = 38
        Me.rd_no_28.Text = "No"
        '
        'rd_si_28
        '
        Me.rd_si_28.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.rd_si_28.ButtonColor = System.Drawing.SystemColors.Control
        Me.rd_si_28.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rd_si_28.Location = New System.Drawing.Point(24, 0)
        Me.rd_si_28.Name = "rd_si_28"
        Me.rd_si_28.Size = New System.Drawing.Size(48, 17)
        Me.rd_si_28.TabIndex = 37
        Me.rd_si_28.Text = "Si"
        '
        'Label150
        '
        Me.Label150.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label150.Location = New System.Drawing.Point(336, 376)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(232, 32)
        Me.Label150.TabIndex = 116
        Me.Label150.Text = "A partir de 0,60 m"
        Me.Label150.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tb_hab_70
        '
        Me.tb_hab_70.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_hab_70.Location = New System.Drawing.Point(576, 376)
        Me.tb_hab_70.Multiline = True
        Me.tb_hab_70.Name = "tb_hab_70"
        Me.tb_hab_70.Size = New System.Drawing.Size(172, 32)
        Me.tb_hab_70.TabIndex = 115
        Me.tb_hab_70.Text = ""
        '
        'Label151
        '
        Me.Label151.Location = New System.Drawing.Point(16, 384)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(304, 16)
        Me.Label151.TabIndex = 114
        Me.Label151.Text = "Baluastre obligatorio para desniveles"
        '
        'Label145
        '
        Me.Label145.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label145.Location = New System.Drawing.Point(336, 336)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(232, 32)
        Me.Label145.TabIndex = 113
        Me.Label145.Text = "12 cm"
        Me.Label145.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tb_hab_69
        '
        Me.tb_hab_69.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_hab_69.Location = New System.Drawing.Point(576, 336)
        Me.tb_hab_69.Multiline = True
        Me.tb_hab_69.Name = "tb_hab_69"
        Me.tb_hab_69.Size = New System.Drawing.Size(172, 32)
        Me.tb_hab_69.TabIndex = 112
        Me.tb_hab_69.Text = ""
        '
        'Label146
        '
        Me.Label146.Location = New System.Drawing.Point(16, 344)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(304, 16)
        Me.Label146.TabIndex = 111
        Me.Label146.Text = "Separación máxima entre baluastres"
        '
        'Label147
        '
        Me.Label147.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label147.Location = New System.Drawing.Point(336, 296)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(232, 32)
        Me.Label147.TabIndex = 110
        Me.Label147.Text = "0,95 m"
        Me.Label147.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tb_hab_68
        '
        Me.tb_hab_68.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_hab_68.Location = New System.Drawing.Point(576, 296)
        Me.tb_hab_68.Multiline = True
        Me.tb_hab_68.Name = "tb_hab_68"
        Me.tb_hab_68.Size = New System.Drawing.Size(172, 32)
        Me.tb_hab_68.TabIndex = 109
        Me.tb_hab_68.Text = ""
        '
        'Label148
        '
        Me.Label148.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label148.Location = New System.Drawing.Point(8, 272)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(740, 16)
        Me.Label148.TabIndex = 108
        Me.Label148.Text = "Pasamanos"
        Me.Label148.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label149
        '
        Me.Label149.Location = New System.Drawing.Point(16, 304)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(304, 24)
        Me.Label149.TabIndex = 107
        Me.Label149.Text = "Altura mínima"
        Me.Label149.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label140
        '
        Me.Label140.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label140.Location = New System.Drawing.Point(336, 232)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(232, 32)
        Me.Label140.TabIndex = 106
        Me.Label140.Text = "SI"
        Me.Label140.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label141
        '
        Me.Label141.Location = New System.Drawing.Point(16, 240)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(304, 16)
        Me.Label141.TabIndex = 104
        Me.Label141.Text = "Escaleras compensadas"
        '
        'Label142
        '
        Me.Label142.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label142.Location = New System.Drawing.Point(336, 192)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(232, 32)
        Me.Label142.TabIndex = 103
        Me.Label142.Text = "SI"
        Me.Label142.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label143
        '
        Me.Label143.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label143.Location = New System.Drawing.Point(8, 168)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(740, 16)
        Me.Label143.TabIndex = 101
        Me.Label143.Text = "Escaleras inter. de viviendas"
        Me.Label143.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label144
        '
        Me.Label144.Location = New System.Drawing.Point(16, 200)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(304, 24)
        Me.Label144.TabIndex = 100
        Me.Label144.Text = "Mayores tabicas y menores anchos"
        Me.Label144.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label133
        '
        Me.Label133.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label133.Location = New System.Drawing.Point(336, 128)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(232, 32)
        Me.Label133.TabIndex = 99
        Me.Label133.Text = "Mínimo 25 cm"
        Me.Label133.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tb_hab_65
        '
        Me.tb_hab_65.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_hab_65.Location = New System.Drawing.Point(576, 128)
        Me.tb_hab_65.Multiline = True
        Me.tb_hab_65.Name = "tb_hab_65"
        Me.tb_hab_65.Size = New System.Drawing.Size(172, 32)
        Me.tb_hab_65.TabIndex = 98
        Me.tb_hab_65.Text = ""
        '
        'Label134
        '
        Me.Label134.Location = New System.Drawing.Point(16, 128)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(304, 32)
        Me.Label134.TabIndex = 97
        Me.Label134.Text = "Distancia de arista del peldaño de mesetas a puertas"
        '
        'Label135
        '
        Me.Label135.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label135.Location = New System.Drawing.Point(336, 88)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(232, 32)
        Me.Label135.TabIndex = 96
        Me.Label135.Text = "La menor longitud de peldaño que de a ella"
        Me.Label135.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label136
        '
        Me.Label136.Location = New System.Drawing.Point(16, 96)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(304, 16)
        Me.Label136.TabIndex = 94
        Me.Label136.Text = "Intermedias, ancho mínimo "
        '
        'Label137
        '
        Me.Label137.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label137.Location = New System.Drawing.Point(336, 48)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(232, 32)
        Me.Label137.TabIndex = 93
        Me.Label137.Text = "1,20 m"
        Me.Label137.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tb_hab_63
        '
        Me.tb_hab_63.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_hab_63.Location = New System.Drawing.Point(576, 48)
        Me.tb_hab_63.Multiline = True
        Me.tb_hab_63.Name = "tb_hab_63"
        Me.tb_hab_63.Size = New System.Drawing.Size(172, 32)
        Me.tb_hab_63.TabIndex = 92
        Me.tb_hab_63.Text = ""
        '
        'Label138
        '
        Me.Label138.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label138.Location = New System.Drawing.Point(8, 24)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(740, 16)
        Me.Label138.TabIndex = 91
        Me.Label138.Text = "Mesetas"
        Me.Label138.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label139
        '
        Me.Label139.Location = New System.Drawing.Point(16, 48)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(304, 32)
        Me.Label139.TabIndex = 90
        Me.Label139.Text = "Con puertas de acceso a viviendas o locales, ancho mínimo"
        '
        'Panel8
        '
        Me.Panel8.AutoScroll = True
        Me.Panel8.Controls.Add(Me.advertencia_rb34)
        Me.Panel8.Controls.Add(Me.advertencia_rb33)
        Me.Panel8.Controls.Add(Me.advertencia_rb32)
        Me.Panel8.Controls.Add(Me.advertencia_rb31)
        Me.Panel8.Controls.Add(Me.advertencia_tb40)
        Me.Panel8.Controls.Add(Me.advertencia_tb39)
        Me.Panel8.Controls.Add(Me.advertencia_tb38)
        Me.Panel8.Controls.Add(Me.Panel35)
        Me.Panel8.Controls.Add(Me.Panel34)
        Me.Panel8.Controls.Add(Me.Panel33)
        Me.Panel8.Controls.Add(Me.Panel32)
        Me.Panel8.Controls.Add(Me.Label164)

    End Sub

End Class
