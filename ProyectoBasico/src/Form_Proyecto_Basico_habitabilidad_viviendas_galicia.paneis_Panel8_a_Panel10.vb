Partial Public Class Form_Proyecto_Basico_habitabilidad_viviendas_galicia
    Inherits formulario_resx.form_resx
#Region " Código generado por el Diseñador de Windows Forms "

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    'Puede modificarse utilizando el Diseñador de Windows Forms. 
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_Proyecto_Basico_habitabilidad_viviendas_galicia))
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.tb_hab_77)
        Me.Panel8.Controls.Add(Me.Label165)
        Me.Panel8.Controls.Add(Me.Label166)
        Me.Panel8.Controls.Add(Me.Label167)
        Me.Panel8.Controls.Add(Me.Label168)
        Me.Panel8.Controls.Add(Me.Label162)
        Me.Panel8.Controls.Add(Me.tb_hab_75)
        Me.Panel8.Controls.Add(Me.Label163)
        Me.Panel8.Controls.Add(Me.Label157)
        Me.Panel8.Controls.Add(Me.Label158)
        Me.Panel8.Controls.Add(Me.Label159)
        Me.Panel8.Controls.Add(Me.Label160)
        Me.Panel8.Controls.Add(Me.Label161)
        Me.Panel8.Controls.Add(Me.Label152)
        Me.Panel8.Controls.Add(Me.Label153)
        Me.Panel8.Controls.Add(Me.Label154)
        Me.Panel8.Controls.Add(Me.tb_hab_71)
        Me.Panel8.Controls.Add(Me.Label155)
        Me.Panel8.Controls.Add(Me.Label156)
        Me.Panel8.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel8.Location = New System.Drawing.Point(8, 32)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(817, 520)
        Me.Panel8.TabIndex = 198
        '
        'advertencia_rb34
        '
        Me.advertencia_rb34.Image = CType(resources.GetObject("advertencia_rb34.Image"), System.Drawing.Image)
        Me.advertencia_rb34.Location = New System.Drawing.Point(768, 292)
        Me.advertencia_rb34.Name = "advertencia_rb34"
        Me.advertencia_rb34.Size = New System.Drawing.Size(24, 24)
        Me.advertencia_rb34.TabIndex = 148
        Me.advertencia_rb34.TabStop = False
        Me.advertencia_rb34.Visible = False
        '
        'advertencia_rb33
        '
        Me.advertencia_rb33.Image = CType(resources.GetObject("advertencia_rb33.Image"), System.Drawing.Image)
        Me.advertencia_rb33.Location = New System.Drawing.Point(768, 188)
        Me.advertencia_rb33.Name = "advertencia_rb33"
        Me.advertencia_rb33.Size = New System.Drawing.Size(24, 24)
        Me.advertencia_rb33.TabIndex = 147
        Me.advertencia_rb33.TabStop = False
        Me.advertencia_rb33.Visible = False
        '
        'advertencia_rb32
        '
        Me.advertencia_rb32.Image = CType(resources.GetObject("advertencia_rb32.Image"), System.Drawing.Image)
        Me.advertencia_rb32.Location = New System.Drawing.Point(768, 148)
        Me.advertencia_rb32.Name = "advertencia_rb32"
        Me.advertencia_rb32.Size = New System.Drawing.Size(24, 24)
        Me.advertencia_rb32.TabIndex = 146
        Me.advertencia_rb32.TabStop = False
        Me.advertencia_rb32.Visible = False
        '
        'advertencia_rb31
        '
        Me.advertencia_rb31.Image = CType(resources.GetObject("advertencia_rb31.Image"), System.Drawing.Image)
        Me.advertencia_rb31.Location = New System.Drawing.Point(768, 84)
        Me.advertencia_rb31.Name = "advertencia_rb31"
        Me.advertencia_rb31.Size = New System.Drawing.Size(24, 24)
        Me.advertencia_rb31.TabIndex = 145
        Me.advertencia_rb31.TabStop = False
        Me.advertencia_rb31.Visible = False
        '
        'advertencia_tb40
        '
        Me.advertencia_tb40.Image = CType(resources.GetObject("advertencia_tb40.Image"), System.Drawing.Image)
        Me.advertencia_tb40.Location = New System.Drawing.Point(768, 332)
        Me.advertencia_tb40.Name = "advertencia_tb40"
        Me.advertencia_tb40.Size = New System.Drawing.Size(24, 24)
        Me.advertencia_tb40.TabIndex = 144
        Me.advertencia_tb40.TabStop = False
        Me.advertencia_tb40.Visible = False
        '
        'advertencia_tb39
        '
        Me.advertencia_tb39.Image = CType(resources.GetObject("advertencia_tb39.Image"), System.Drawing.Image)
        Me.advertencia_tb39.Location = New System.Drawing.Point(768, 228)
        Me.advertencia_tb39.Name = "advertencia_tb39"
        Me.advertencia_tb39.Size = New System.Drawing.Size(24, 24)
        Me.advertencia_tb39.TabIndex = 143
        Me.advertencia_tb39.TabStop = False
        Me.advertencia_tb39.Visible = False
        '
        'advertencia_tb38
        '
        Me.advertencia_tb38.Image = CType(resources.GetObject("advertencia_tb38.Image"), System.Drawing.Image)
        Me.advertencia_tb38.Location = New System.Drawing.Point(768, 44)
        Me.advertencia_tb38.Name = "advertencia_tb38"
        Me.advertencia_tb38.Size = New System.Drawing.Size(24, 24)
        Me.advertencia_tb38.TabIndex = 142
        Me.advertencia_tb38.TabStop = False
        Me.advertencia_tb38.Visible = False
        '
        'Panel35
        '
        Me.Panel35.Controls.Add(Me.rd_no_34)
        Me.Panel35.Controls.Add(Me.rd_si_34)
        Me.Panel35.Location = New System.Drawing.Point(584, 292)
        Me.Panel35.Name = "Panel35"
        Me.Panel35.Size = New System.Drawing.Size(168, 24)
        Me.Panel35.TabIndex = 141
        '
        'rd_no_34
        '
        Me.rd_no_34.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.rd_no_34.ButtonColor = System.Drawing.SystemColors.Control
        Me.rd_no_34.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rd_no_34.Location = New System.Drawing.Point(104, 0)
        Me.rd_no_34.Name = "rd_no_34"
        Me.rd_no_34.Size = New System.Drawing.Size(48, 17)
        Me.rd_no_34.TabIndex = 38
        Me.rd_no_34.Text = "No"
        '
        'rd_si_34
        '
        Me.rd_si_34.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.rd_si_34.ButtonColor = System.Drawing.SystemColors.Control
        Me.rd_si_34.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rd_si_34.Location = New System.Drawing.Point(24, 0)
        Me.rd_si_34.Name = "rd_si_34"
        Me.rd_si_34.Size = New System.Drawing.Size(48, 17)
        Me.rd_si_34.TabIndex = 37
        Me.rd_si_34.Text = "Si"
        '
        'Panel34
        '
        Me.Panel34.Controls.Add(Me.rd_no_33)
        Me.Panel34.Controls.Add(Me.rd_si_33)
        Me.Panel34.Location = New System.Drawing.Point(584, 188)
        Me.Panel34.Name = "Panel34"
        Me.Panel34.Size = New System.Drawing.Size(168, 24)
        Me.Panel34.TabIndex = 140
        '
        'rd_no_33
        '
        Me.rd_no_33.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.rd_no_33.ButtonColor = System.Drawing.SystemColors.Control
        Me.rd_no_33.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rd_no_33.Location = New System.Drawing.Point(104, 0)
        Me.rd_no_33.Name = "rd_no_33"
        Me.rd_no_33.Size = New System.Drawing.Size(48, 17)
        Me.rd_no_33.TabIndex = 38
        Me.rd_no_33.Text = "No"
        '
        'rd_si_33
        '
        Me.rd_si_33.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.rd_si_33.ButtonColor = System.Drawing.SystemColors.Control
        Me.rd_si_33.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rd_si_33.Location = New System.Drawing.Point(24, 0)
        Me.rd_si_33.Name = "rd_si_33"
        Me.rd_si_33.Size = New System.Drawing.Size(48, 17)
        Me.rd_si_33.TabIndex = 37
        Me.rd_si_33.Text = "Si"
        '
        'Panel33
        '
        Me.Panel33.Controls.Add(Me.rd_no_32)
        Me.Panel33.Controls.Add(Me.rd_si_32)
        Me.Panel33.Location = New System.Drawing.Point(584, 148)
        Me.Panel33.Name = "Panel33"
        Me.Panel33.Size = New System.Drawing.Size(168, 24)
        Me.Panel33.TabIndex = 139
        '
        'rd_no_32
        '
        Me.rd_no_32.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.rd_no_32.ButtonColor = System.Drawing.SystemColors.Control
        Me.rd_no_32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rd_no_32.Location = New System.Drawing.Point(104, 0)
        Me.rd_no_32.Name = "rd_no_32"
        Me.rd_no_32.Size = New System.Drawing.Size(48, 17)
        Me.rd_no_32.TabIndex = 38
        Me.rd_no_32.Text = "No"
        '
        'rd_si_32
        '
        Me.rd_si_32.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.rd_si_32.ButtonColor = System.Drawing.SystemColors.Control
        Me.rd_si_32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rd_si_32.Location = New System.Drawing.Point(24, 0)
        Me.rd_si_32.Name = "rd_si_32"
        Me.rd_si_32.Size = New System.Drawing.Size(48, 17)
        Me.rd_si_32.TabIndex = 37
        Me.rd_si_32.Text = "Si"
        '
        'Panel32
        '
        Me.Panel32.Controls.Add(Me.rd_no_31)
        Me.Panel32.Controls.Add(Me.rd_si_31)
        Me.Panel32.Location = New System.Drawing.Point(584, 84)
        Me.Panel32.Name = "Panel32"
        Me.Panel32.Size = New System.Drawing.Size(168, 24)
        Me.Panel32.TabIndex = 138
        '
        'rd_no_31
        '
        Me.rd_no_31.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.rd_no_31.ButtonColor = System.Drawing.SystemColors.Control
        Me.rd_no_31.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rd_no_31.Location = New System.Drawing.Point(104, 0)
        Me.rd_no_31.Name = "rd_no_31"
        Me.rd_no_31.Size = New System.Drawing.Size(48, 17)
        Me.rd_no_31.TabIndex = 38
        Me.rd_no_31.Text = "No"
        '
        'rd_si_31
        '
        Me.rd_si_31.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.rd_si_31.ButtonColor = System.Drawing.SystemColors.Control
        Me.rd_si_31.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rd_si_31.Location = New System.Drawing.Point(24, 0)
        Me.rd_si_31.Name = "rd_si_31"
        Me.rd_si_31.Size = New System.Drawing.Size(48, 17)
        Me.rd_si_31.TabIndex = 37
        Me.rd_si_31.Text = "Si"
        '
        'Label164
        '
        Me.Label164.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label164.Location = New System.Drawing.Point(336, 328)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(232, 32)
        Me.Label164.TabIndex = 137
        Me.Label164.Text = "2"
        Me.Label164.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tb_hab_77
        '
        Me.tb_hab_77.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_hab_77.Location = New System.Drawing.Point(576, 328)
        Me.tb_hab_77.Multiline = True
        Me.tb_hab_77.Name = "tb_hab_77"
        Me.tb_hab_77.Size = New System.Drawing.Size(176, 32)
        Me.tb_hab_77.TabIndex = 136
        Me.tb_hab_77.Text = ""
        '
        'Label165
        '
        Me.Label165.Location = New System.Drawing.Point(16, 336)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(304, 24)
        Me.Label165.TabIndex = 135
        Me.Label165.Text = "Desnivel >=  a 25,00 m"
        '
        'Label166
        '
        Me.Label166.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label166.Location = New System.Drawing.Point(336, 288)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(232, 32)
        Me.Label166.TabIndex = 134
        Me.Label166.Text = "Uno por cada 20 viviendas"
        Me.Label166.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label167
        '
        Me.Label167.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label167.Location = New System.Drawing.Point(8, 264)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(744, 16)
        Me.Label167.TabIndex = 132
        Me.Label167.Text = "Nº mínimo de ascensores"
        Me.Label167.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label168
        '
        Me.Label168.Location = New System.Drawing.Point(16, 296)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(304, 24)
        Me.Label168.TabIndex = 131
        Me.Label168.Text = "Desnivel >= a 10,75 m"
        Me.Label168.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label162
        '
        Me.Label162.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label162.Location = New System.Drawing.Point(336, 224)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(232, 32)
        Me.Label162.TabIndex = 130
        Me.Label162.Text = "1,10 m de diámetro"
        Me.Label162.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tb_hab_75
        '
        Me.tb_hab_75.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_hab_75.Location = New System.Drawing.Point(576, 224)
        Me.tb_hab_75.Multiline = True
        Me.tb_hab_75.Name = "tb_hab_75"
        Me.tb_hab_75.Size = New System.Drawing.Size(176, 32)
        Me.tb_hab_75.TabIndex = 129
        Me.tb_hab_75.Text = ""
        '
        'Label163
        '
        Me.Label163.Location = New System.Drawing.Point(16, 224)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(304, 32)
        Me.Label163.TabIndex = 128
        Me.Label163.Text = "Hueco de la escalera libre y se podrá inscribir círculo de "
        '
        'Label157
        '
        Me.Label157.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label157.Location = New System.Drawing.Point(336, 184)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(232, 32)
        Me.Label157.TabIndex = 127
        Me.Label157.Text = "2/3 de la caja de escalera"
        Me.Label157.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label158
        '
        Me.Label158.Location = New System.Drawing.Point(16, 192)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(304, 24)
        Me.Label158.TabIndex = 125
        Me.Label158.Text = "Superficie mín. lucernario"
        '
        'Label159
        '
        Me.Label159.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label159.Location = New System.Drawing.Point(336, 144)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(232, 32)
        Me.Label159.TabIndex = 124
        Me.Label159.Text = "SI"
        Me.Label159.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label160
        '
        Me.Label160.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label160.Location = New System.Drawing.Point(8, 120)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(744, 16)
        Me.Label160.TabIndex = 122
        Me.Label160.Text = "Edificios de viviendas colectivas hasta  PB+3P"
        Me.Label160.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label161
        '
        Me.Label161.Location = New System.Drawing.Point(16, 152)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(304, 24)
        Me.Label161.TabIndex = 121
        Me.Label161.Text = "Se admite iluminación y ventilación cenital"
        Me.Label161.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label152
        '
        Me.Label152.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label152.Location = New System.Drawing.Point(336, 80)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(232, 32)
        Me.Label152.TabIndex = 120
        Me.Label152.Text = "1/4 de la iluminación"
        Me.Label152.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label153
        '
        Me.Label153.Location = New System.Drawing.Point(16, 88)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(304, 16)
        Me.Label153.TabIndex = 118
        Me.Label153.Text = "Superficie de ventilación"
        '
        'Label154
        '
        Me.Label154.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label154.Location = New System.Drawing.Point(336, 40)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(232, 32)
        Me.Label154.TabIndex = 117
        Me.Label154.Text = "1,00 m²"
        Me.Label154.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tb_hab_71
        '
        Me.tb_hab_71.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_hab_71.Location = New System.Drawing.Point(576, 40)
        Me.tb_hab_71.Multiline = True
        Me.tb_hab_71.Name = "tb_hab_71"
        Me.tb_hab_71.Size = New System.Drawing.Size(176, 32)
        Me.tb_hab_71.TabIndex = 116
        Me.tb_hab_71.Text = ""
        '
        'Label155
        '
        Me.Label155.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label155.Location = New System.Drawing.Point(8, 16)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(744, 16)
        Me.Label155.TabIndex = 115
        Me.Label155.Text = "Edificios de viviendas colectivas"
        Me.Label155.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label156
        '
        Me.Label156.Location = New System.Drawing.Point(16, 48)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(304, 32)
        Me.Label156.TabIndex = 114
        Me.Label156.Text = "Superficie mínima de iluminación por planta sobre rasante"
        Me.Label156.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel9
        '
        Me.Panel9.AutoScroll = True
        Me.Panel9.Controls.Add(Me.advertencia_rb36)
        Me.Panel9.Controls.Add(Me.advertencia_rb35)
        Me.Panel9.Controls.Add(Me.advertencia_tb42)
        Me.Panel9.Controls.Add(Me.advertencia_tb41)
        Me.Panel9.Controls.Add(Me.Panel37)
        Me.Panel9.Controls.Add(Me.Panel36)
        Me.Panel9.Controls.Add(Me.Label262)
        Me.Panel9.Controls.Add(Me.tb_hab_81)
        Me.Panel9.Controls.Add(Me.Label260)
        Me.Panel9.Controls.Add(Me.Label261)
        Me.Panel9.Controls.Add(Me.Label259)
        Me.Panel9.Controls.Add(Me.tb_hab_79)
        Me.Panel9.Controls.Add(Me.Label258)
        Me.Panel9.Controls.Add(Me.Label257)
        Me.Panel9.Controls.Add(Me.Label190)
        Me.Panel9.Controls.Add(Me.Label189)
        Me.Panel9.Controls.Add(Me.Label188)
        Me.Panel9.Controls.Add(Me.Label187)
        Me.Panel9.Controls.Add(Me.Label186)
        Me.Panel9.Controls.Add(Me.Label179)
        Me.Panel9.Controls.Add(Me.Label180)
        Me.Panel9.Controls.Add(Me.Label176)
        Me.Panel9.Controls.Add(Me.Label177)
        Me.Panel9.Controls.Add(Me.Label178)
        Me.Panel9.Controls.Add(Me.Label174)
        Me.Panel9.Controls.Add(Me.Label175)
        Me.Panel9.Controls.Add(Me.Label169)
        Me.Panel9.Controls.Add(Me.Label171)
        Me.Panel9.Controls.Add(Me.Label172)
        Me.Panel9.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel9.Location = New System.Drawing.Point(8, 32)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(817, 520)
        Me.Panel9.TabIndex = 199
        '
        'advertencia_rb36
        '
        Me.advertencia_rb36.Image = CType(resources.GetObject("advertencia_rb36.Image"), System.Drawing.Image)
        Me.advertencia_rb36.Location = New System.Drawing.Point(764, 268)
        Me.advertencia_rb36.Name = "advertencia_rb36"
        Me.advertencia_rb36.Size = New System.Drawing.Size(24, 24)
        Me.advertencia_rb36.TabIndex = 145
        Me.advertencia_rb36.TabStop = False
        Me.advertencia_rb36.Visible = False
        '
        'advertencia_rb35
        '
        Me.advertencia_rb35.Image = CType(resources.GetObject("advertencia_rb35.Image"), System.Drawing.Image)
        Me.advertencia_rb35.Location = New System.Drawing.Point(764, 188)
        Me.advertencia_rb35.Name = "advertencia_rb35"
        Me.advertencia_rb35.Size = New System.Drawing.Size(24, 24)
        Me.advertencia_rb35.TabIndex = 144
        Me.advertencia_rb35.TabStop = False
        Me.advertencia_rb35.Visible = False
        '
        'advertencia_tb42
        '
        Me.advertencia_tb42.Image = CType(resources.GetObject("advertencia_tb42.Image"), System.Drawing.Image)
        Me.advertencia_tb42.Location = New System.Drawing.Point(764, 296)
        Me.advertencia_tb42.Name = "advertencia_tb42"
        Me.advertencia_tb42.Size = New System.Drawing.Size(24, 24)
        Me.advertencia_tb42.TabIndex = 143
        Me.advertencia_tb42.TabStop = False
        Me.advertencia_tb42.Visible = False
        '
        'advertencia_tb41
        '
        Me.advertencia_tb41.Image = CType(resources.GetObject("advertencia_tb41.Image"), System.Drawing.Image)
        Me.advertencia_tb41.Location = New System.Drawing.Point(764, 216)
        Me.advertencia_tb41.Name = "advertencia_tb41"
        Me.advertencia_tb41.Size = New System.Drawing.Size(24, 24)
        Me.advertencia_tb41.TabIndex = 142
        Me.advertencia_tb41.TabStop = False
        Me.advertencia_tb41.Visible = False
        '
        'Panel37
        '
        Me.Panel37.Controls.Add(Me.rd_no_36)
        Me.Panel37.Controls.Add(Me.rd_si_36)
        Me.Panel37.Location = New System.Drawing.Point(576, 268)
        Me.Panel37.Name = "Panel37"
        Me.Panel37.Size = New System.Drawing.Size(168, 24)
        Me.Panel37.TabIndex = 141
        '
        'rd_no_36
        '
        Me.rd_no_36.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.rd_no_36.ButtonColor = System.Drawing.SystemColors.Control
        Me.rd_no_36.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rd_no_36.Location = New System.Drawing.Point(104, 0)
        Me.rd_no_36.Name = "rd_no_36"
        Me.rd_no_36.Size = New System.Drawing.Size(48, 17)
        Me.rd_no_36.TabIndex = 38
        Me.rd_no_36.Text = "No"
        '
        'rd_si_36
        '
        Me.rd_si_36.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.rd_si_36.ButtonColor = System.Drawing.SystemColors.Control
        Me.rd_si_36.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rd_si_36.Location = New System.Drawing.Point(24, 0)
        Me.rd_si_36.Name = "rd_si_36"
        Me.rd_si_36.Size = New System.Drawing.Size(48, 17)
        Me.rd_si_36.TabIndex = 37
        Me.rd_si_36.Text = "Si"
        '
        'Panel36
        '
        Me.Panel36.Controls.Add(Me.rd_no_35)
        Me.Panel36.Controls.Add(Me.rd_si_35)
        Me.Panel36.Location = New System.Drawing.Point(576, 188)
        Me.Panel36.Name = "Panel36"
        Me.Panel36.Size = New System.Drawing.Size(168, 24)
        Me.Panel36.TabIndex = 140
        '
        'rd_no_35
        '
        Me.rd_no_35.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.rd_no_35.ButtonColor = System.Drawing.SystemColors.Control
        Me.rd_no_35.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rd_no_35.Location = New System.Drawing.Point(104, 0)
        Me.rd_no_35.Name = "rd_no_35"
        Me.rd_no_35.Size = New System.Drawing.Size(48, 17)
        Me.rd_no_35.TabIndex = 38
        Me.rd_no_35.Text = "No"
        '
        'rd_si_35
        '
        Me.rd_si_35.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.rd_si_35.ButtonColor = System.Drawing.SystemColors.Control
        Me.rd_si_35.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rd_si_35.Location = New System.Drawing.Point(24, 0)
        Me.rd_si_35.Name = "rd_si_35"
        Me.rd_si_35.Size = New System.Drawing.Size(48, 17)
        Me.rd_si_35.TabIndex = 37
        Me.rd_si_35.Text = "Si"
        '
        'Label262
        '
        Me.Label262.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label262.Location = New System.Drawing.Point(332, 296)
        Me.Label262.Name = "Label262"
        Me.Label262.Size = New System.Drawing.Size(232, 24)
        Me.Label262.TabIndex = 126
        Me.Label262.Text = "3,00 m"
        Me.Label262.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tb_hab_81
        '
        Me.tb_hab_81.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_hab_81.Location = New System.Drawing.Point(572, 296)
        Me.tb_hab_81.Multiline = True
        Me.tb_hab_81.Name = "tb_hab_81"
        Me.tb_hab_81.Size = New System.Drawing.Size(172, 24)
        Me.tb_hab_81.TabIndex = 125
        Me.tb_hab_81.Text = ""
        '
        'Label260
        '
        Me.Label260.Location = New System.Drawing.Point(88, 300)
        Me.Label260.Name = "Label260"
        Me.Label260.Size = New System.Drawing.Size(100, 20)
        Me.Label260.TabIndex = 124
        Me.Label260.Text = "D mínimo"
        '
        'Label261
        '
        Me.Label261.Location = New System.Drawing.Point(88, 272)
        Me.Label261.Name = "Label261"
        Me.Label261.Size = New System.Drawing.Size(100, 20)
        Me.Label261.TabIndex = 123
        Me.Label261.Text = "R mínino"
        '
        'Label259
        '
        Me.Label259.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label259.Location = New System.Drawing.Point(332, 216)
        Me.Label259.Name = "Label259"
        Me.Label259.Size = New System.Drawing.Size(232, 24)
        Me.Label259.TabIndex = 122
        Me.Label259.Text = "2,00 m"
        Me.Label259.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tb_hab_79
        '
        Me.tb_hab_79.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_hab_79.Location = New System.Drawing.Point(572, 216)
        Me.tb_hab_79.Multiline = True
        Me.tb_hab_79.Name = "tb_hab_79"
        Me.tb_hab_79.Size = New System.Drawing.Size(172, 24)
        Me.tb_hab_79.TabIndex = 121
        Me.tb_hab_79.Text = ""
        '
        'Label258
        '
        Me.Label258.Location = New System.Drawing.Point(88, 220)
        Me.Label258.Name = "Label258"
        Me.Label258.Size = New System.Drawing.Size(100, 20)
        Me.Label258.TabIndex = 120
        Me.Label258.Text = "D mínimo"
        '
        'Label257
        '
        Me.Label257.Location = New System.Drawing.Point(88, 192)
        Me.Label257.Name = "Label257"
        Me.Label257.Size = New System.Drawing.Size(100, 20)
        Me.Label257.TabIndex = 119
        Me.Label257.Text = "R mínino"
        '
        'Label190
        '
        Me.Label190.Location = New System.Drawing.Point(56, 424)
        Me.Label190.Name = "Label190"
        Me.Label190.Size = New System.Drawing.Size(408, 16)
        Me.Label190.TabIndex = 118
        Me.Label190.Text = "R: distancia entre paramento con huecos hasta el enfrentado"
        '
        'Label189
        '
        Me.Label189.Location = New System.Drawing.Point(56, 408)
        Me.Label189.Name = "Label189"
        Me.Label189.Size = New System.Drawing.Size(408, 16)
        Me.Label189.TabIndex = 117
        Me.Label189.Text = "H: altura de patio"
        '
        'Label188
        '
        Me.Label188.Location = New System.Drawing.Point(56, 392)
        Me.Label188.Name = "Label188"
        Me.Label188.Size = New System.Drawing.Size(408, 16)
        Me.Label188.TabIndex = 116
        Me.Label188.Text = "D: diámetro del circulo a inscribir en toda su altura"
        '
        'Label187
        '
        Me.Label187.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label187.Location = New System.Drawing.Point(8, 364)
        Me.Label187.Name = "Label187"
        Me.Label187.Size = New System.Drawing.Size(108, 16)
        Me.Label187.TabIndex = 115
        Me.Label187.Text = "Nota:"
        '
        'Label186
        '
        Me.Label186.Location = New System.Drawing.Point(56, 444)
        Me.Label186.Name = "Label186"
        Me.Label186.Size = New System.Drawing.Size(720, 23)
        Me.Label186.TabIndex = 114
        Me.Label186.Text = "No computan como plantas los remates de  escaleras, cuartos de máquinas de ascenso" & _
        "res y depósitos de agua"
        '
        'Label179
        '
        Me.Label179.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label179.Location = New System.Drawing.Point(332, 268)
        Me.Label179.Name = "Label179"
        Me.Label179.Size = New System.Drawing.Size(232, 24)
        Me.Label179.TabIndex = 106
        Me.Label179.Text = "1/4 de H"
        Me.Label179.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label180
        '
        Me.Label180.Location = New System.Drawing.Point(16, 252)
        Me.Label180.Name = "Label180"
        Me.Label180.Size = New System.Drawing.Size(304, 16)
        Me.Label180.TabIndex = 104
        Me.Label180.Text = "Si ventilan o iluminan otras dependencias:"
        '
        'Label176
        '
        Me.Label176.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label176.Location = New System.Drawing.Point(332, 188)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(232, 24)
        Me.Label176.TabIndex = 103
        Me.Label176.Text = "1/6 de H"
        Me.Label176.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label177
        '
        Me.Label177.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label177.Location = New System.Drawing.Point(8, 152)
        Me.Label177.Name = "Label177"
        Me.Label177.Size = New System.Drawing.Size(736, 16)
        Me.Label177.TabIndex = 101
        Me.Label177.Text = "Patios interiores"
        Me.Label177.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label178
        '
        Me.Label178.Location = New System.Drawing.Point(16, 172)
        Me.Label178.Name = "Label178"
        Me.Label178.Size = New System.Drawing.Size(316, 16)
        Me.Label178.TabIndex = 100
        Me.Label178.Text = "Si ventilan o iluminan escaleras, aseos, despensas: "
        '
        'Label174
        '
        Me.Label174.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label174.Location = New System.Drawing.Point(8, 68)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(736, 16)
        Me.Label174.TabIndex = 97
        Me.Label174.Text = "Patio abierto"
        Me.Label174.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label175
        '
        Me.Label175.Location = New System.Drawing.Point(16, 88)
        Me.Label175.Name = "Label175"
        Me.Label175.Size = New System.Drawing.Size(464, 20)
        Me.Label175.TabIndex = 96
        Me.Label175.Text = "A fachada o patio de manzana, de profundidad>1,50 m"
        '
        'Label169
        '
        Me.Label169.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label169.Location = New System.Drawing.Point(8, 4)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(392, 16)
        Me.Label169.TabIndex = 95
        Me.Label169.Text = "Patios"
        '
        'Label171
        '
        Me.Label171.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label171.Location = New System.Drawing.Point(8, 24)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(736, 16)
        Me.Label171.TabIndex = 92
        Me.Label171.Text = "Patio interior"
        Me.Label171.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label172
        '
        Me.Label172.Location = New System.Drawing.Point(16, 44)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(460, 20)
        Me.Label172.TabIndex = 91
        Me.Label172.Text = "Todo su perímetro delimitado por parámetros o linderos"
        '
        'Panel10
        '
        Me.Panel10.AutoScroll = True
        Me.Panel10.Controls.Add(Me.advertencia_rb42)
        Me.Panel10.Controls.Add(Me.advertencia_rb44)
        Me.Panel10.Controls.Add(Me.advertencia_rb43)
        Me.Panel10.Controls.Add(Me.advertencia_rb41)
        Me.Panel10.Controls.Add(Me.advertencia_rb40)
        Me.Panel10.Controls.Add(Me.advertencia_rb39)
        Me.Panel10.Controls.Add(Me.advertencia_rb38)
        Me.Panel10.Controls.Add(Me.advertencia_rb37)
        Me.Panel10.Controls.Add(Me.Panel45)
        Me.Panel10.Controls.Add(Me.Panel44)
        Me.Panel10.Controls.Add(Me.Panel43)
        Me.Panel10.Controls.Add(Me.Panel42)
        Me.Panel10.Controls.Add(Me.Panel41)
        Me.Panel10.Controls.Add(Me.Panel40)
        Me.Panel10.Controls.Add(Me.Panel39)
        Me.Panel10.Controls.Add(Me.Panel38)
        Me.Panel10.Controls.Add(Me.Label213)
        Me.Panel10.Controls.Add(Me.Label214)
        Me.Panel10.Controls.Add(Me.Label211)
        Me.Panel10.Controls.Add(Me.Label212)
        Me.Panel10.Controls.Add(Me.Label209)
        Me.Panel10.Controls.Add(Me.Label210)
        Me.Panel10.Controls.Add(Me.Label205)
        Me.Panel10.Controls.Add(Me.Label206)
        Me.Panel10.Controls.Add(Me.Label207)
        Me.Panel10.Controls.Add(Me.Label208)
        Me.Panel10.Controls.Add(Me.Label201)
        Me.Panel10.Controls.Add(Me.Label202)
        Me.Panel10.Controls.Add(Me.Label203)
        Me.Panel10.Controls.Add(Me.Label204)
        Me.Panel10.Controls.Add(Me.Label200)
        Me.Panel10.Controls.Add(Me.Label198)
        Me.Panel10.Controls.Add(Me.Label199)
        Me.Panel10.Controls.Add(Me.Label196)
        Me.Panel10.Controls.Add(Me.Label197)
        Me.Panel10.Controls.Add(Me.Label194)
        Me.Panel10.Controls.Add(Me.Label195)
        Me.Panel10.Controls.Add(Me.Label191)
        Me.Panel10.Controls.Add(Me.Label192)
        Me.Panel10.Controls.Add(Me.Label193)
        Me.Panel10.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel10.Location = New System.Drawing.Point(8, 32)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(817, 520)
        Me.Panel10.TabIndex = 200
        '
        'advertencia_rb42
        '
        Me.advertencia_rb42.Image = CType(resources.GetObject("advertencia_rb42.Image"), System.Drawing.Image)
        Me.advertencia_rb42.Location = New System.Drawing.Point(768, 376)
        Me.advertencia_rb42.Name = "advertencia_rb42"
        Me.advertencia_rb42.Size = New System.Drawing.Size(24, 24)
        Me.advertencia_rb42.TabIndex = 159
        Me.advertencia_rb42.TabStop = False
        Me.advertencia_rb42.Visible = False
        '
        'advertencia_rb44
        '
        Me.advertencia_rb44.Image = CType(resources.GetObject("advertencia_rb44.Image"), System.Drawing.Image)
        Me.advertencia_rb44.Location = New System.Drawing.Point(768, 440)
        Me.advertencia_rb44.Name = "advertencia_rb44"
        Me.advertencia_rb44.Size = New System.Drawing.Size(24, 24)
        Me.advertencia_rb44.TabIndex = 158
        Me.advertencia_rb44.TabStop = False
        Me.advertencia_rb44.Visible = False
        '
        'advertencia_rb43
        '
        Me.advertencia_rb43.Image = CType(resources.GetObject("advertencia_rb43.Image"), System.Drawing.Image)
        Me.advertencia_rb43.Location = New System.Drawing.Point(768, 408)
        Me.advertencia_rb43.Name = "advertencia_rb43"
        Me.advertencia_rb43.Size = New System.Drawing.Size(24, 24)
        Me.advertencia_rb43.TabIndex = 157
        Me.advertencia_rb43.TabStop = False
        Me.advertencia_rb43.Visible = False
        '
        'advertencia_rb41
        '
        Me.advertencia_rb41.Image = CType(resources.GetObject("advertencia_rb41.Image"), System.Drawing.Image)
        Me.advertencia_rb41.Location = New System.Drawing.Point(768, 344)
        Me.advertencia_rb41.Name = "advertencia_rb41"
        Me.advertencia_rb41.Size = New System.Drawing.Size(24, 24)
        Me.advertencia_rb41.TabIndex = 155
        Me.advertencia_rb41.TabStop = False
        Me.advertencia_rb41.Visible = False
        '
        'advertencia_rb40
        '
        Me.advertencia_rb40.Image = CType(resources.GetObject("advertencia_rb40.Image"), System.Drawing.Image)
        Me.advertencia_rb40.Location = New System.Drawing.Point(768, 240)
        Me.advertencia_rb40.Name = "advertencia_rb40"
        Me.advertencia_rb40.Size = New System.Drawing.Size(24, 24)
        Me.advertencia_rb40.TabIndex = 154
        Me.advertencia_rb40.TabStop = False
        Me.advertencia_rb40.Visible = False
        '
        'advertencia_rb39
        '
        Me.advertencia_rb39.Image = CType(resources.GetObject("advertencia_rb39.Image"), System.Drawing.Image)
        Me.advertencia_rb39.Location = New System.Drawing.Point(768, 104)
        Me.advertencia_rb39.Name = "advertencia_rb39"
        Me.advertencia_rb39.Size = New System.Drawing.Size(24, 24)
        Me.advertencia_rb39.TabIndex = 153
        Me.advertencia_rb39.TabStop = False
        Me.advertencia_rb39.Visible = False
        '
        'advertencia_rb38
        '
        Me.advertencia_rb38.Image = CType(resources.GetObject("advertencia_rb38.Image"), System.Drawing.Image)
        Me.advertencia_rb38.Location = New System.Drawing.Point(768, 72)
        Me.advertencia_rb38.Name = "advertencia_rb38"
        Me.advertencia_rb38.Size = New System.Drawing.Size(24, 24)
        Me.advertencia_rb38.TabIndex = 152
        Me.advertencia_rb38.TabStop = False
    End Sub

#End Region

End Class
