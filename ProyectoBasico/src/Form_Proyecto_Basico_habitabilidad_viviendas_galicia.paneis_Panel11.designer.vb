Partial Public Class Form_Proyecto_Basico_habitabilidad_viviendas_galicia
    Inherits formulario_resx.form_resx

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_Proyecto_Basico_habitabilidad_viviendas_galicia))
        Me.advertencia_rb38.Visible = False
        Me.advertencia_rb37.Image = CType(resources.GetObject("advertencia_rb37.Image"), System.Drawing.Image)
        Me.advertencia_rb37.Location = New System.Drawing.Point(768, 40)
        Me.advertencia_rb37.Name = "advertencia_rb37"
        Me.advertencia_rb37.Size = New System.Drawing.Size(24, 24)
        Me.advertencia_rb37.TabIndex = 151
        Me.advertencia_rb37.TabStop = False
        Me.advertencia_rb37.Visible = False
        Me.Panel45.Controls.Add(Me.rd_no_44)
        Me.Panel45.Controls.Add(Me.rd_si_44)
        Me.Panel45.Location = New System.Drawing.Point(584, 440)
        Me.Panel45.Name = "Panel45"
        Me.Panel45.Size = New System.Drawing.Size(168, 24)
        Me.Panel45.TabIndex = 150
        Me.rd_no_44.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.rd_no_44.ButtonColor = System.Drawing.SystemColors.Control
        Me.rd_no_44.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rd_no_44.Location = New System.Drawing.Point(104, 0)
        Me.rd_no_44.Name = "rd_no_44"
        Me.rd_no_44.Size = New System.Drawing.Size(48, 17)
        Me.rd_no_44.TabIndex = 38
        Me.rd_no_44.Text = "No"
        Me.rd_si_44.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.rd_si_44.ButtonColor = System.Drawing.SystemColors.Control
        Me.rd_si_44.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rd_si_44.Location = New System.Drawing.Point(24, 0)
        Me.rd_si_44.Name = "rd_si_44"
        Me.rd_si_44.Size = New System.Drawing.Size(48, 17)
        Me.rd_si_44.TabIndex = 37
        Me.rd_si_44.Text = "Si"
        Me.Panel44.Controls.Add(Me.rd_no_43)
        Me.Panel44.Controls.Add(Me.rd_si_43)
        Me.Panel44.Location = New System.Drawing.Point(584, 408)
        Me.Panel44.Name = "Panel44"
        Me.Panel44.Size = New System.Drawing.Size(168, 24)
        Me.Panel44.TabIndex = 149
        Me.rd_no_43.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.rd_no_43.ButtonColor = System.Drawing.SystemColors.Control
        Me.rd_no_43.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rd_no_43.Location = New System.Drawing.Point(104, 0)
        Me.rd_no_43.Name = "rd_no_43"
        Me.rd_no_43.Size = New System.Drawing.Size(48, 17)
        Me.rd_no_43.TabIndex = 38
        Me.rd_no_43.Text = "No"
        Me.rd_si_43.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.rd_si_43.ButtonColor = System.Drawing.SystemColors.Control
        Me.rd_si_43.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rd_si_43.Location = New System.Drawing.Point(24, 0)
        Me.rd_si_43.Name = "rd_si_43"
        Me.rd_si_43.Size = New System.Drawing.Size(48, 17)
        Me.rd_si_43.TabIndex = 37
        Me.rd_si_43.Text = "Si"
        Me.Panel43.Controls.Add(Me.rd_no_42)
        Me.Panel43.Controls.Add(Me.rd_si_42)
        Me.Panel43.Location = New System.Drawing.Point(584, 376)
        Me.Panel43.Name = "Panel43"
        Me.Panel43.Size = New System.Drawing.Size(168, 24)
        Me.Panel43.TabIndex = 148
        Me.rd_no_42.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.rd_no_42.ButtonColor = System.Drawing.SystemColors.Control
        Me.rd_no_42.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rd_no_42.Location = New System.Drawing.Point(104, 0)
        Me.rd_no_42.Name = "rd_no_42"
        Me.rd_no_42.Size = New System.Drawing.Size(48, 17)
        Me.rd_no_42.TabIndex = 38
        Me.rd_no_42.Text = "No"
        Me.rd_si_42.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.rd_si_42.ButtonColor = System.Drawing.SystemColors.Control
        Me.rd_si_42.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rd_si_42.Location = New System.Drawing.Point(24, 0)
        Me.rd_si_42.Name = "rd_si_42"
        Me.rd_si_42.Size = New System.Drawing.Size(48, 17)
        Me.rd_si_42.TabIndex = 37
        Me.rd_si_42.Text = "Si"
        Me.Panel42.Controls.Add(Me.rd_no_41)
        Me.Panel42.Controls.Add(Me.rd_si_41)
        Me.Panel42.Location = New System.Drawing.Point(584, 344)
        Me.Panel42.Name = "Panel42"
        Me.Panel42.Size = New System.Drawing.Size(168, 24)
        Me.Panel42.TabIndex = 147
        Me.rd_no_41.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.rd_no_41.ButtonColor = System.Drawing.SystemColors.Control
        Me.rd_no_41.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rd_no_41.Location = New System.Drawing.Point(104, 0)
        Me.rd_no_41.Name = "rd_no_41"
        Me.rd_no_41.Size = New System.Drawing.Size(48, 17)
        Me.rd_no_41.TabIndex = 38
        Me.rd_no_41.Text = "No"
        Me.rd_si_41.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.rd_si_41.ButtonColor = System.Drawing.SystemColors.Control
        Me.rd_si_41.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rd_si_41.Location = New System.Drawing.Point(24, 0)
        Me.rd_si_41.Name = "rd_si_41"
        Me.rd_si_41.Size = New System.Drawing.Size(48, 17)
        Me.rd_si_41.TabIndex = 37
        Me.rd_si_41.Text = "Si"
        Me.Panel41.Controls.Add(Me.rd_no_40)
        Me.Panel41.Controls.Add(Me.rd_si_40)
        Me.Panel41.Location = New System.Drawing.Point(584, 240)
        Me.Panel41.Name = "Panel41"
        Me.Panel41.Size = New System.Drawing.Size(168, 24)
        Me.Panel41.TabIndex = 146
        Me.rd_no_40.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.rd_no_40.ButtonColor = System.Drawing.SystemColors.Control
        Me.rd_no_40.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rd_no_40.Location = New System.Drawing.Point(104, 0)
        Me.rd_no_40.Name = "rd_no_40"
        Me.rd_no_40.Size = New System.Drawing.Size(48, 17)
        Me.rd_no_40.TabIndex = 38
        Me.rd_no_40.Text = "No"
        Me.rd_si_40.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.rd_si_40.ButtonColor = System.Drawing.SystemColors.Control
        Me.rd_si_40.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rd_si_40.Location = New System.Drawing.Point(24, 0)
        Me.rd_si_40.Name = "rd_si_40"
        Me.rd_si_40.Size = New System.Drawing.Size(48, 17)
        Me.rd_si_40.TabIndex = 37
        Me.rd_si_40.Text = "Si"
        Me.Panel40.Controls.Add(Me.rd_no_39)
        Me.Panel40.Controls.Add(Me.rd_si_39)
        Me.Panel40.Location = New System.Drawing.Point(584, 104)
        Me.Panel40.Name = "Panel40"
        Me.Panel40.Size = New System.Drawing.Size(168, 24)
        Me.Panel40.TabIndex = 145
        Me.rd_no_39.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.rd_no_39.ButtonColor = System.Drawing.SystemColors.Control
        Me.rd_no_39.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rd_no_39.Location = New System.Drawing.Point(104, 0)
        Me.rd_no_39.Name = "rd_no_39"
        Me.rd_no_39.Size = New System.Drawing.Size(48, 17)
        Me.rd_no_39.TabIndex = 38
        Me.rd_no_39.Text = "No"
        Me.rd_si_39.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.rd_si_39.ButtonColor = System.Drawing.SystemColors.Control
        Me.rd_si_39.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rd_si_39.Location = New System.Drawing.Point(24, 0)
        Me.rd_si_39.Name = "rd_si_39"
        Me.rd_si_39.Size = New System.Drawing.Size(48, 17)
        Me.rd_si_39.TabIndex = 37
        Me.rd_si_39.Text = "Si"
        Me.Panel39.Controls.Add(Me.rd_no_38)
        Me.Panel39.Controls.Add(Me.rd_si_38)
        Me.Panel39.Location = New System.Drawing.Point(584, 72)
        Me.Panel39.Name = "Panel39"
        Me.Panel39.Size = New System.Drawing.Size(168, 24)
        Me.Panel39.TabIndex = 144
        Me.rd_no_38.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.rd_no_38.ButtonColor = System.Drawing.SystemColors.Control
        Me.rd_no_38.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rd_no_38.Location = New System.Drawing.Point(104, 0)
        Me.rd_no_38.Name = "rd_no_38"
        Me.rd_no_38.Size = New System.Drawing.Size(48, 17)
        Me.rd_no_38.TabIndex = 38
        Me.rd_no_38.Text = "No"
        Me.rd_si_38.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.rd_si_38.ButtonColor = System.Drawing.SystemColors.Control
        Me.rd_si_38.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rd_si_38.Location = New System.Drawing.Point(24, 0)
        Me.rd_si_38.Name = "rd_si_38"
        Me.rd_si_38.Size = New System.Drawing.Size(48, 17)
        Me.rd_si_38.TabIndex = 37
        Me.rd_si_38.Text = "Si"
        Me.Panel38.Controls.Add(Me.rd_no_37)
        Me.Panel38.Controls.Add(Me.rd_si_37)
        Me.Panel38.Location = New System.Drawing.Point(584, 40)
        Me.Panel38.Name = "Panel38"
        Me.Panel38.Size = New System.Drawing.Size(168, 24)
        Me.Panel38.TabIndex = 143
        Me.rd_no_37.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.rd_no_37.ButtonColor = System.Drawing.SystemColors.Control
        Me.rd_no_37.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rd_no_37.Location = New System.Drawing.Point(104, 0)
        Me.rd_no_37.Name = "rd_no_37"
        Me.rd_no_37.Size = New System.Drawing.Size(48, 17)
        Me.rd_no_37.TabIndex = 38
        Me.rd_no_37.Text = "No"
        Me.rd_si_37.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.rd_si_37.ButtonColor = System.Drawing.SystemColors.Control
        Me.rd_si_37.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rd_si_37.Location = New System.Drawing.Point(24, 0)
        Me.rd_si_37.Name = "rd_si_37"
        Me.rd_si_37.Size = New System.Drawing.Size(48, 17)
        Me.rd_si_37.TabIndex = 37
        Me.rd_si_37.Text = "Si"
        Me.Label213.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label213.Location = New System.Drawing.Point(336, 440)
        Me.Label213.Name = "Label213"
        Me.Label213.Size = New System.Drawing.Size(232, 24)
        Me.Label213.TabIndex = 142
        Me.Label213.Text = "SI"
        Me.Label213.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label214.Location = New System.Drawing.Point(16, 440)
        Me.Label214.Name = "Label214"
        Me.Label214.Size = New System.Drawing.Size(304, 32)
        Me.Label214.TabIndex = 140
        Me.Label214.Text = "Antenas colectivas de TV y radiodifusión"
        Me.Label214.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label211.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label211.Location = New System.Drawing.Point(336, 408)
        Me.Label211.Name = "Label211"
        Me.Label211.Size = New System.Drawing.Size(232, 24)
        Me.Label211.TabIndex = 139
        Me.Label211.Text = "SI"
        Me.Label211.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label212.Location = New System.Drawing.Point(16, 408)
        Me.Label212.Name = "Label212"
        Me.Label212.Size = New System.Drawing.Size(304, 32)
        Me.Label212.TabIndex = 137
        Me.Label212.Text = "Evacuación y saneamiento de aguas residuales"
        Me.Label212.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label209.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label209.Location = New System.Drawing.Point(336, 376)
        Me.Label209.Name = "Label209"
        Me.Label209.Size = New System.Drawing.Size(232, 24)
        Me.Label209.TabIndex = 136
        Me.Label209.Text = "SI"
        Me.Label209.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label210.Location = New System.Drawing.Point(16, 376)
        Me.Label210.Name = "Label210"
        Me.Label210.Size = New System.Drawing.Size(304, 32)
        Me.Label210.TabIndex = 134
        Me.Label210.Text = "Agua fría y caliente"
        Me.Label210.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label205.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label205.Location = New System.Drawing.Point(8, 296)
        Me.Label205.Name = "Label205"
        Me.Label205.Size = New System.Drawing.Size(392, 23)
        Me.Label205.TabIndex = 133
        Me.Label205.Text = "Instalaciones mínimas"
        Me.Label206.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label206.Location = New System.Drawing.Point(336, 344)
        Me.Label206.Name = "Label206"
        Me.Label206.Size = New System.Drawing.Size(232, 24)
        Me.Label206.TabIndex = 132
        Me.Label206.Text = "SI"
        Me.Label206.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label207.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label207.Location = New System.Drawing.Point(8, 320)
        Me.Label207.Name = "Label207"
        Me.Label207.Size = New System.Drawing.Size(744, 16)
        Me.Label207.TabIndex = 130
        Me.Label207.Text = "Edificios de viviendas"
        Me.Label207.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label208.Location = New System.Drawing.Point(16, 344)
        Me.Label208.Name = "Label208"
        Me.Label208.Size = New System.Drawing.Size(304, 32)
        Me.Label208.TabIndex = 129
        Me.Label208.Text = "Electricidad, según Reglamento electrotécnico de B.T."
        Me.Label208.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label201.Location = New System.Drawing.Point(56, 184)
        Me.Label201.Name = "Label201"
        Me.Label201.Size = New System.Drawing.Size(408, 16)
        Me.Label201.TabIndex = 128
        Me.Label201.Text = "P: profundidad del patio abierto"
        Me.Label202.Location = New System.Drawing.Point(56, 168)
        Me.Label202.Name = "Label202"
        Me.Label202.Size = New System.Drawing.Size(408, 16)
        Me.Label202.TabIndex = 127
        Me.Label202.Text = "H: altura de patio"
        Me.Label203.Location = New System.Drawing.Point(56, 152)
        Me.Label203.Name = "Label203"
        Me.Label203.Size = New System.Drawing.Size(408, 16)
        Me.Label203.TabIndex = 126
        Me.Label203.Text = "L: longitud del frente del patio abierto"
        Me.Label204.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label204.Location = New System.Drawing.Point(16, 136)
        Me.Label204.Name = "Label204"
        Me.Label204.Size = New System.Drawing.Size(100, 16)
        Me.Label204.TabIndex = 125
        Me.Label204.Text = "Nota:"
        Me.Label200.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label200.Location = New System.Drawing.Point(8, 216)
        Me.Label200.Name = "Label200"
        Me.Label200.Size = New System.Drawing.Size(744, 16)
        Me.Label200.TabIndex = 124
        Me.Label200.Text = "Ventilación a traves de los patios"
        Me.Label200.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label198.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label198.Location = New System.Drawing.Point(336, 240)
        Me.Label198.Name = "Label198"
        Me.Label198.Size = New System.Drawing.Size(232, 24)
        Me.Label198.TabIndex = 123
        Me.Label198.Text = "NO"
        Me.Label198.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label199.Location = New System.Drawing.Point(16, 240)
        Me.Label199.Name = "Label199"
        Me.Label199.Size = New System.Drawing.Size(304, 48)
        Me.Label199.TabIndex = 121
        Me.Label199.Text = "De los garajes o locales con actividades insalubres, molestas, nocivas o peligros" & _
            "as, salvo que sean exclusivos para ello"
        Me.Label199.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label196.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label196.Location = New System.Drawing.Point(336, 104)
        Me.Label196.Name = "Label196"
        Me.Label196.Size = New System.Drawing.Size(232, 24)
        Me.Label196.TabIndex = 120
        Me.Label196.Text = "Inferior al 2 L"
        Me.Label196.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label197.Location = New System.Drawing.Point(16, 104)
        Me.Label197.Name = "Label197"
        Me.Label197.Size = New System.Drawing.Size(304, 24)
        Me.Label197.TabIndex = 118
        Me.Label197.Text = "Si al patio dan otras dependencias, P mínima"
        Me.Label197.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label194.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label194.Location = New System.Drawing.Point(336, 72)
        Me.Label194.Name = "Label194"
        Me.Label194.Size = New System.Drawing.Size(232, 24)
        Me.Label194.TabIndex = 117
        Me.Label194.Text = "Inferior al 1,5 L"
        Me.Label194.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label195.Location = New System.Drawing.Point(16, 72)
        Me.Label195.Name = "Label195"
        Me.Label195.Size = New System.Drawing.Size(304, 24)
        Me.Label195.TabIndex = 115
        Me.Label195.Text = "Si al patio dan dormitorios o estancias, P minima"
        Me.Label195.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label191.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label191.Location = New System.Drawing.Point(336, 40)
        Me.Label191.Name = "Label191"
        Me.Label191.Size = New System.Drawing.Size(232, 24)
        Me.Label191.TabIndex = 114
        Me.Label191.Text = "1/6 de H, mínimo 3,00 m"
        Me.Label191.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label192.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label192.Location = New System.Drawing.Point(8, 16)
        Me.Label192.Name = "Label192"
        Me.Label192.Size = New System.Drawing.Size(744, 16)
        Me.Label192.TabIndex = 112
        Me.Label192.Text = "Patios abiertos"
        Me.Label192.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label193.Location = New System.Drawing.Point(16, 40)
        Me.Label193.Name = "Label193"
        Me.Label193.Size = New System.Drawing.Size(304, 24)
        Me.Label193.TabIndex = 111
        Me.Label193.Text = "Longitud mínima  del frente abierto"
        Me.Label193.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Panel11.AutoScroll = True
        Me.Panel11.Controls.Add(Me.advertencia_rb46)
        Me.Panel11.Controls.Add(Me.advertencia_rb45)
        Me.Panel11.Controls.Add(Me.advertencia_tb47)
        Me.Panel11.Controls.Add(Me.advertencia_tb46)
        Me.Panel11.Controls.Add(Me.advertencia_tb45)
        Me.Panel11.Controls.Add(Me.advertencia_tb44)
        Me.Panel11.Controls.Add(Me.advertencia_tb43)
        Me.Panel11.Controls.Add(Me.Panel58)
        Me.Panel11.Controls.Add(Me.Panel46)
        Me.Panel11.Controls.Add(Me.Label232)
        Me.Panel11.Controls.Add(Me.tb_hab_95)
        Me.Panel11.Controls.Add(Me.Label233)
        Me.Panel11.Controls.Add(Me.Label234)
        Me.Panel11.Controls.Add(Me.Label226)
        Me.Panel11.Controls.Add(Me.tb_hab_96)
        Me.Panel11.Controls.Add(Me.Label227)
        Me.Panel11.Controls.Add(Me.Label228)
        Me.Panel11.Controls.Add(Me.Label229)
        Me.Panel11.Controls.Add(Me.Label230)
        Me.Panel11.Controls.Add(Me.Label231)
        Me.Panel11.Controls.Add(Me.Label220)
        Me.Panel11.Controls.Add(Me.Label221)
        Me.Panel11.Controls.Add(Me.Label222)
        Me.Panel11.Controls.Add(Me.Label223)
        Me.Panel11.Controls.Add(Me.tb_hab_92)
        Me.Panel11.Controls.Add(Me.Label224)
        Me.Panel11.Controls.Add(Me.Label225)
        Me.Panel11.Controls.Add(Me.Label215)
        Me.Panel11.Controls.Add(Me.tb_hab_91)
        Me.Panel11.Controls.Add(Me.Label216)
        Me.Panel11.Controls.Add(Me.Label217)
        Me.Panel11.Controls.Add(Me.tb_hab_90)
        Me.Panel11.Controls.Add(Me.Label218)
        Me.Panel11.Controls.Add(Me.Label219)
        Me.Panel11.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel11.Location = New System.Drawing.Point(8, 32)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(817, 520)
        Me.Panel11.TabIndex = 201
        Me.advertencia_rb46.Image = CType(resources.GetObject("advertencia_rb46.Image"), System.Drawing.Image)
        Me.advertencia_rb46.Location = New System.Drawing.Point(768, 304)
        Me.advertencia_rb46.Name = "advertencia_rb46"
        Me.advertencia_rb46.Size = New System.Drawing.Size(24, 24)
        Me.advertencia_rb46.TabIndex = 172
        Me.advertencia_rb46.TabStop = False
        Me.advertencia_rb46.Visible = False
        Me.advertencia_rb45.Image = CType(resources.GetObject("advertencia_rb45.Image"), System.Drawing.Image)
        Me.advertencia_rb45.Location = New System.Drawing.Point(768, 208)
        Me.advertencia_rb45.Name = "advertencia_rb45"
        Me.advertencia_rb45.Size = New System.Drawing.Size(24, 24)
        Me.advertencia_rb45.TabIndex = 171
        Me.advertencia_rb45.TabStop = False
        Me.advertencia_rb45.Visible = False
        Me.advertencia_tb47.Image = CType(resources.GetObject("advertencia_tb47.Image"), System.Drawing.Image)
        Me.advertencia_tb47.Location = New System.Drawing.Point(768, 400)
        Me.advertencia_tb47.Name = "advertencia_tb47"
        Me.advertencia_tb47.Size = New System.Drawing.Size(24, 24)
        Me.advertencia_tb47.TabIndex = 170
        Me.advertencia_tb47.TabStop = False
        Me.advertencia_tb47.Visible = False
        Me.advertencia_tb46.Image = CType(resources.GetObject("advertencia_tb46.Image"), System.Drawing.Image)
        Me.advertencia_tb46.Location = New System.Drawing.Point(768, 368)
        Me.advertencia_tb46.Name = "advertencia_tb46"
        Me.advertencia_tb46.Size = New System.Drawing.Size(24, 24)
        Me.advertencia_tb46.TabIndex = 169
        Me.advertencia_tb46.TabStop = False
        Me.advertencia_tb46.Visible = False
        Me.advertencia_tb45.Image = CType(resources.GetObject("advertencia_tb45.Image"), System.Drawing.Image)
        Me.advertencia_tb45.Location = New System.Drawing.Point(768, 168)
        Me.advertencia_tb45.Name = "advertencia_tb45"
        Me.advertencia_tb45.Size = New System.Drawing.Size(24, 24)
        Me.advertencia_tb45.TabIndex = 168
        Me.advertencia_tb45.TabStop = False
        Me.advertencia_tb45.Visible = False
        Me.advertencia_tb44.Image = CType(resources.GetObject("advertencia_tb44.Image"), System.Drawing.Image)
        Me.advertencia_tb44.Location = New System.Drawing.Point(768, 72)
        Me.advertencia_tb44.Name = "advertencia_tb44"
        Me.advertencia_tb44.Size = New System.Drawing.Size(24, 24)
        Me.advertencia_tb44.TabIndex = 167
        Me.advertencia_tb44.TabStop = False
        Me.advertencia_tb44.Visible = False
        Me.advertencia_tb43.Image = CType(resources.GetObject("advertencia_tb43.Image"), System.Drawing.Image)
        Me.advertencia_tb43.Location = New System.Drawing.Point(768, 40)
        Me.advertencia_tb43.Name = "advertencia_tb43"
        Me.advertencia_tb43.Size = New System.Drawing.Size(24, 24)
        Me.advertencia_tb43.TabIndex = 166
        Me.advertencia_tb43.TabStop = False
        Me.advertencia_tb43.Visible = False
        Me.Panel58.Controls.Add(Me.rd_no_46)
        Me.Panel58.Controls.Add(Me.rd_si_46)
        Me.Panel58.Location = New System.Drawing.Point(576, 304)
        Me.Panel58.Name = "Panel58"
        Me.Panel58.Size = New System.Drawing.Size(168, 24)
        Me.Panel58.TabIndex = 165
        Me.rd_no_46.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.rd_no_46.ButtonColor = System.Drawing.SystemColors.Control
        Me.rd_no_46.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rd_no_46.Location = New System.Drawing.Point(104, 0)
        Me.rd_no_46.Name = "rd_no_46"
        Me.rd_no_46.Size = New System.Drawing.Size(48, 17)
        Me.rd_no_46.TabIndex = 38
        Me.rd_no_46.Text = "No"
        Me.rd_si_46.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.rd_si_46.ButtonColor = System.Drawing.SystemColors.Control
        Me.rd_si_46.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rd_si_46.Location = New System.Drawing.Point(24, 0)
        Me.rd_si_46.Name = "rd_si_46"
        Me.rd_si_46.Size = New System.Drawing.Size(48, 17)
        Me.rd_si_46.TabIndex = 37
        Me.rd_si_46.Text = "Si"
        Me.Panel46.Controls.Add(Me.rd_no_45)
        Me.Panel46.Controls.Add(Me.rd_si_45)
        Me.Panel46.Location = New System.Drawing.Point(576, 208)
        Me.Panel46.Name = "Panel46"
        Me.Panel46.Size = New System.Drawing.Size(168, 24)
        Me.Panel46.TabIndex = 164
        Me.rd_no_45.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.rd_no_45.ButtonColor = System.Drawing.SystemColors.Control
        Me.rd_no_45.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rd_no_45.Location = New System.Drawing.Point(104, 0)
        Me.rd_no_45.Name = "rd_no_45"
        Me.rd_no_45.Size = New System.Drawing.Size(48, 17)
        Me.rd_no_45.TabIndex = 38
        Me.rd_no_45.Text = "No"
        Me.rd_si_45.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.rd_si_45.ButtonColor = System.Drawing.SystemColors.Control
        Me.rd_si_45.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rd_si_45.Location = New System.Drawing.Point(24, 0)
        Me.rd_si_45.Name = "rd_si_45"
        Me.rd_si_45.Size = New System.Drawing.Size(48, 17)
        Me.rd_si_45.TabIndex = 37
        Me.rd_si_45.Text = "Si"
        Me.Label232.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label232.Location = New System.Drawing.Point(336, 368)
        Me.Label232.Name = "Label232"
        Me.Label232.Size = New System.Drawing.Size(232, 24)
        Me.Label232.TabIndex = 163
        Me.Label232.Text = "0,50 m"
        Me.Label232.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tb_hab_95.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_hab_95.Location = New System.Drawing.Point(576, 368)
        Me.tb_hab_95.Multiline = True
        Me.tb_hab_95.Name = "tb_hab_95"
        Me.tb_hab_95.Size = New System.Drawing.Size(168, 24)
        Me.tb_hab_95.TabIndex = 162
        Me.tb_hab_95.Text = ""
        Me.Label233.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label233.Location = New System.Drawing.Point(8, 344)
        Me.Label233.Name = "Label233"
        Me.Label233.Size = New System.Drawing.Size(736, 16)
        Me.Label233.TabIndex = 161
        Me.Label233.Text = "Aleros sin canalón pluviales"
        Me.Label233.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label234.Location = New System.Drawing.Point(16, 368)
        Me.Label234.Name = "Label234"
        Me.Label234.Size = New System.Drawing.Size(304, 32)
        Me.Label234.TabIndex = 160
        Me.Label234.Text = "Dimensión mínima en casa de una planta"
        Me.Label234.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label226.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label226.Location = New System.Drawing.Point(336, 400)
        Me.Label226.Name = "Label226"
        Me.Label226.Size = New System.Drawing.Size(232, 24)
        Me.Label226.TabIndex = 159
        Me.Label226.Text = "0,70 m"
        Me.Label226.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tb_hab_96.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_hab_96.Location = New System.Drawing.Point(576, 400)
        Me.tb_hab_96.Multiline = True
        Me.tb_hab_96.Name = "tb_hab_96"
        Me.tb_hab_96.Size = New System.Drawing.Size(168, 24)
        Me.tb_hab_96.TabIndex = 158
        Me.tb_hab_96.Text = ""
        Me.Label227.Location = New System.Drawing.Point(16, 400)
        Me.Label227.Name = "Label227"
        Me.Label227.Size = New System.Drawing.Size(304, 32)
        Me.Label227.TabIndex = 157
        Me.Label227.Text = "Dimensión mínima en casa de dos plantas"
        Me.Label227.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label228.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label228.Location = New System.Drawing.Point(8, 256)
        Me.Label228.Name = "Label228"
        Me.Label228.Size = New System.Drawing.Size(392, 23)
        Me.Label228.TabIndex = 156
        Me.Label228.Text = "Condiciones específicas en viviendas rurales"
        Me.Label229.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label229.Location = New System.Drawing.Point(336, 304)
        Me.Label229.Name = "Label229"
        Me.Label229.Size = New System.Drawing.Size(232, 24)
        Me.Label229.TabIndex = 155
        Me.Label229.Text = "SI"
        Me.Label229.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label230.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label230.Location = New System.Drawing.Point(8, 280)
        Me.Label230.Name = "Label230"
        Me.Label230.Size = New System.Drawing.Size(736, 16)
        Me.Label230.TabIndex = 153
        Me.Label230.Text = "Cuadras"
        Me.Label230.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label231.Location = New System.Drawing.Point(16, 304)
        Me.Label231.Name = "Label231"
        Me.Label231.Size = New System.Drawing.Size(304, 32)
        Me.Label231.TabIndex = 152
        Me.Label231.Text = "Aisladas de las viviendas y con entrada independiente"
        Me.Label231.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label220.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label220.Location = New System.Drawing.Point(336, 208)
        Me.Label220.Name = "Label220"
        Me.Label220.Size = New System.Drawing.Size(232, 24)
        Me.Label220.TabIndex = 151
        Me.Label220.Text = "SI"
        Me.Label220.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label221.Location = New System.Drawing.Point(16, 208)
        Me.Label221.Name = "Label221"
        Me.Label221.Size = New System.Drawing.Size(304, 32)
        Me.Label221.TabIndex = 149
        Me.Label221.Text = "Se garantizará la impermeabilidad de muros y suelo"
        Me.Label221.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label222.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label222.Location = New System.Drawing.Point(8, 120)
        Me.Label222.Name = "Label222"
        Me.Label222.Size = New System.Drawing.Size(392, 23)
        Me.Label222.TabIndex = 148
        Me.Label222.Text = "Normas constructivas"
        Me.Label223.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label223.Location = New System.Drawing.Point(336, 168)
        Me.Label223.Name = "Label223"
        Me.Label223.Size = New System.Drawing.Size(232, 24)
        Me.Label223.TabIndex = 147
        Me.Label223.Text = "20 cm"
        Me.Label223.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tb_hab_92.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_hab_92.Location = New System.Drawing.Point(576, 168)
        Me.tb_hab_92.Multiline = True
        Me.tb_hab_92.Name = "tb_hab_92"
        Me.tb_hab_92.Size = New System.Drawing.Size(168, 24)
        Me.tb_hab_92.TabIndex = 146
        Me.tb_hab_92.Text = ""
        Me.Label224.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label224.Location = New System.Drawing.Point(8, 144)
        Me.Label224.Name = "Label224"
        Me.Label224.Size = New System.Drawing.Size(736, 16)
        Me.Label224.TabIndex = 145
        Me.Label224.Text = "Viviendas en contacto con el terreno"
        Me.Label224.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label225.Location = New System.Drawing.Point(16, 168)
        Me.Label225.Name = "Label225"
        Me.Label225.Size = New System.Drawing.Size(304, 32)
        Me.Label225.TabIndex = 144
        Me.Label225.Text = "Aislada mediante cámara de aire o capa impermeable de espesor mínimo de "
        Me.Label225.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label215.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label215.Location = New System.Drawing.Point(336, 72)
        Me.Label215.Name = "Label215"
        Me.Label215.Size = New System.Drawing.Size(232, 24)
        Me.Label215.TabIndex = 143
        Me.Label215.Text = "200 litros"
        Me.Label215.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tb_hab_91.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_hab_91.Location = New System.Drawing.Point(576, 72)
        Me.tb_hab_91.Multiline = True
        Me.tb_hab_91.Name = "tb_hab_91"
        Me.tb_hab_91.Size = New System.Drawing.Size(168, 24)
        Me.tb_hab_91.TabIndex = 142
        Me.tb_hab_91.Text = ""
        Me.Label216.Location = New System.Drawing.Point(16, 72)
        Me.Label216.Name = "Label216"
        Me.Label216.Size = New System.Drawing.Size(304, 32)
        Me.Label216.TabIndex = 141
        Me.Label216.Text = "Vivienda/día"
        Me.Label216.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label217.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label217.Location = New System.Drawing.Point(336, 40)
        Me.Label217.Name = "Label217"
        Me.Label217.Size = New System.Drawing.Size(232, 24)
        Me.Label217.TabIndex = 140
        Me.Label217.Text = "50 litros"
        Me.Label217.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tb_hab_90.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_hab_90.Location = New System.Drawing.Point(576, 40)
        Me.tb_hab_90.Multiline = True
        Me.tb_hab_90.Name = "tb_hab_90"
        Me.tb_hab_90.Size = New System.Drawing.Size(168, 24)
        Me.tb_hab_90.TabIndex = 139
        Me.tb_hab_90.Text = ""
        Me.Label218.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label218.Location = New System.Drawing.Point(8, 16)
        Me.Label218.Name = "Label218"
        Me.Label218.Size = New System.Drawing.Size(736, 16)
        Me.Label218.TabIndex = 138
        Me.Label218.Text = "Designación mínima de agua"
        Me.Label218.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label219.Location = New System.Drawing.Point(16, 40)
        Me.Label219.Name = "Label219"
        Me.Label219.Size = New System.Drawing.Size(304, 32)
    End Sub

End Class
