Partial Public Class Form_Proyecto_Basico_habitabilidad_viviendas_galicia
    Inherits formulario_resx.form_resx

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_Proyecto_Basico_habitabilidad_viviendas_galicia))
        Me.rd_no_4.TabIndex = 38
        Me.rd_no_4.Text = "No"
        Me.rd_si_4.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.rd_si_4.ButtonColor = System.Drawing.SystemColors.Control
        Me.rd_si_4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rd_si_4.Location = New System.Drawing.Point(24, 0)
        Me.rd_si_4.Name = "rd_si_4"
        Me.rd_si_4.Size = New System.Drawing.Size(48, 17)
        Me.rd_si_4.TabIndex = 37
        Me.rd_si_4.Text = "Si"
        Me.Label248.Location = New System.Drawing.Point(16, 304)
        Me.Label248.Name = "Label248"
        Me.Label248.Size = New System.Drawing.Size(312, 20)
        Me.Label248.TabIndex = 65
        Me.Label248.Text = "Vestíbulo: Diámetro mínimo del círculo a inscribir"
        Me.Label248.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label247.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label247.Location = New System.Drawing.Point(344, 300)
        Me.Label247.Name = "Label247"
        Me.Label247.Size = New System.Drawing.Size(232, 24)
        Me.Label247.TabIndex = 64
        Me.Label247.Text = "1,10 m"
        Me.Label247.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tb_hab_20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_hab_20.Location = New System.Drawing.Point(584, 300)
        Me.tb_hab_20.Name = "tb_hab_20"
        Me.tb_hab_20.Size = New System.Drawing.Size(172, 24)
        Me.tb_hab_20.TabIndex = 63
        Me.tb_hab_20.Text = ""
        Me.Label246.Location = New System.Drawing.Point(8, 232)
        Me.Label246.Name = "Label246"
        Me.Label246.Size = New System.Drawing.Size(312, 20)
        Me.Label246.TabIndex = 62
        Me.Label246.Text = "Distancia entre paredes enfrentadas"
        Me.Label246.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label245.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label245.Location = New System.Drawing.Point(344, 232)
        Me.Label245.Name = "Label245"
        Me.Label245.Size = New System.Drawing.Size(232, 24)
        Me.Label245.TabIndex = 61
        Me.Label245.Text = " >1,00 m²"
        Me.Label245.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tb_hab_18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_hab_18.Location = New System.Drawing.Point(584, 232)
        Me.tb_hab_18.Name = "tb_hab_18"
        Me.tb_hab_18.Size = New System.Drawing.Size(172, 24)
        Me.tb_hab_18.TabIndex = 60
        Me.tb_hab_18.Text = ""
        Me.Label244.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label244.Location = New System.Drawing.Point(344, 164)
        Me.Label244.Name = "Label244"
        Me.Label244.Size = New System.Drawing.Size(232, 24)
        Me.Label244.TabIndex = 59
        Me.Label244.Text = " 2,50 m"
        Me.Label244.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tb_hab_16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_hab_16.Location = New System.Drawing.Point(584, 164)
        Me.tb_hab_16.Name = "tb_hab_16"
        Me.tb_hab_16.Size = New System.Drawing.Size(172, 24)
        Me.tb_hab_16.TabIndex = 58
        Me.tb_hab_16.Text = ""
        Me.Label243.Location = New System.Drawing.Point(16, 164)
        Me.Label243.Name = "Label243"
        Me.Label243.Size = New System.Drawing.Size(312, 20)
        Me.Label243.TabIndex = 57
        Me.Label243.Text = "Diámetro mínimo de círculo a inscribir."
        Me.Label243.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label242.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label242.Location = New System.Drawing.Point(344, 108)
        Me.Label242.Name = "Label242"
        Me.Label242.Size = New System.Drawing.Size(232, 24)
        Me.Label242.TabIndex = 56
        Me.Label242.Text = "2,00 m"
        Me.Label242.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tb_hab_14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_hab_14.Location = New System.Drawing.Point(584, 108)
        Me.tb_hab_14.Name = "tb_hab_14"
        Me.tb_hab_14.Size = New System.Drawing.Size(172, 24)
        Me.tb_hab_14.TabIndex = 55
        Me.tb_hab_14.Text = ""
        Me.Label241.Location = New System.Drawing.Point(16, 112)
        Me.Label241.Name = "Label241"
        Me.Label241.Size = New System.Drawing.Size(312, 20)
        Me.Label241.TabIndex = 54
        Me.Label241.Text = "Diametro mínimo del círculo a inscribir"
        Me.Label241.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label49.Location = New System.Drawing.Point(344, 444)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(232, 24)
        Me.Label49.TabIndex = 53
        Me.Label49.Text = "A partir de 1,50 m"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tb_hab_24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_hab_24.Location = New System.Drawing.Point(584, 444)
        Me.tb_hab_24.Name = "tb_hab_24"
        Me.tb_hab_24.Size = New System.Drawing.Size(172, 24)
        Me.tb_hab_24.TabIndex = 52
        Me.tb_hab_24.Text = ""
        Me.Label50.Location = New System.Drawing.Point(16, 444)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(304, 40)
        Me.Label50.TabIndex = 51
        Me.Label50.Text = "Para el cómputo de superficieutil en piezas abuhardilladas"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label47.Location = New System.Drawing.Point(344, 404)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(232, 24)
        Me.Label47.TabIndex = 50
        Me.Label47.Text = "SI"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label48.Location = New System.Drawing.Point(16, 396)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(328, 48)
        Me.Label48.TabIndex = 48
        Me.Label48.Text = "Resto de piezas se permite 2,20 m de altura mínima en un 30% de la pieza, conserva" & _
        "ndo el volumen que le correspondería con la altura exigida"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label42.Location = New System.Drawing.Point(344, 372)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(232, 24)
        Me.Label42.TabIndex = 47
        Me.Label42.Text = "Posible reducir a 2,20 m"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tb_hab_22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_hab_22.Location = New System.Drawing.Point(584, 372)
        Me.tb_hab_22.Name = "tb_hab_22"
        Me.tb_hab_22.Size = New System.Drawing.Size(172, 24)
        Me.tb_hab_22.TabIndex = 46
        Me.tb_hab_22.Text = ""
        Me.Label43.Location = New System.Drawing.Point(16, 372)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(312, 20)
        Me.Label43.TabIndex = 45
        Me.Label43.Text = "En vestíbulos, pasillos, aseos y baños"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label44.Location = New System.Drawing.Point(8, 328)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(748, 16)
        Me.Label44.TabIndex = 44
        Me.Label44.Text = "Altura libre mínima"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label45.Location = New System.Drawing.Point(344, 344)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(232, 24)
        Me.Label45.TabIndex = 43
        Me.Label45.Text = "2,50 m"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tb_hab_21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_hab_21.Location = New System.Drawing.Point(584, 344)
        Me.tb_hab_21.Name = "tb_hab_21"
        Me.tb_hab_21.Size = New System.Drawing.Size(172, 24)
        Me.tb_hab_21.TabIndex = 42
        Me.tb_hab_21.Text = ""
        Me.Label46.Location = New System.Drawing.Point(16, 348)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(312, 20)
        Me.Label46.TabIndex = 41
        Me.Label46.Text = "Entre suelo y techo en general"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label39.Location = New System.Drawing.Point(344, 272)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(232, 24)
        Me.Label39.TabIndex = 40
        Me.Label39.Text = "0,85 m "
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tb_hab_19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_hab_19.Location = New System.Drawing.Point(584, 272)
        Me.tb_hab_19.Name = "tb_hab_19"
        Me.tb_hab_19.Size = New System.Drawing.Size(172, 24)
        Me.tb_hab_19.TabIndex = 39
        Me.tb_hab_19.Text = ""
        Me.Label40.Location = New System.Drawing.Point(16, 280)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(312, 20)
        Me.Label40.TabIndex = 38
        Me.Label40.Text = "Ancho mínimo de los pasillos. "
        Me.Label41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label41.Location = New System.Drawing.Point(8, 256)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(748, 16)
        Me.Label41.TabIndex = 37
        Me.Label41.Text = "Pasillos y vestíbulo de acceso"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label36.Location = New System.Drawing.Point(344, 204)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(232, 24)
        Me.Label36.TabIndex = 36
        Me.Label36.Text = "2,00 m²"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tb_hab_17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_hab_17.Location = New System.Drawing.Point(584, 204)
        Me.tb_hab_17.Name = "tb_hab_17"
        Me.tb_hab_17.Size = New System.Drawing.Size(172, 24)
        Me.tb_hab_17.TabIndex = 35
        Me.tb_hab_17.Text = ""
        Me.Label37.Location = New System.Drawing.Point(8, 208)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(312, 20)
        Me.Label37.TabIndex = 34
        Me.Label37.Text = "Superficie útil mínima. "
        Me.Label38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label38.Location = New System.Drawing.Point(8, 188)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(748, 16)
        Me.Label38.TabIndex = 33
        Me.Label38.Text = "Cuarto de aseo"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label34.Location = New System.Drawing.Point(344, 136)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(232, 24)
        Me.Label34.TabIndex = 32
        Me.Label34.Text = "10,00 m²"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tb_hab_15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_hab_15.Location = New System.Drawing.Point(584, 136)
        Me.tb_hab_15.Name = "tb_hab_15"
        Me.tb_hab_15.Size = New System.Drawing.Size(172, 24)
        Me.tb_hab_15.TabIndex = 31
        Me.tb_hab_15.Text = ""
        Me.Label35.Location = New System.Drawing.Point(16, 140)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(312, 20)
        Me.Label35.TabIndex = 30
        Me.Label35.Text = "Al menos un dormitorio de superficie:"
        Me.Label33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label33.Location = New System.Drawing.Point(8, 64)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(748, 16)
        Me.Label33.TabIndex = 29
        Me.Label33.Text = "Dormitorios"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label28.Location = New System.Drawing.Point(344, 80)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(232, 24)
        Me.Label28.TabIndex = 28
        Me.Label28.Text = "6,00 m² "
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tb_hab_13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_hab_13.Location = New System.Drawing.Point(584, 80)
        Me.tb_hab_13.Name = "tb_hab_13"
        Me.tb_hab_13.Size = New System.Drawing.Size(172, 24)
        Me.tb_hab_13.TabIndex = 27
        Me.tb_hab_13.Text = ""
        Me.Label29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label29.Location = New System.Drawing.Point(344, 24)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(232, 24)
        Me.Label29.TabIndex = 26
        Me.Label29.Text = "7,00 m² (5,00 m²+2,00m²)"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label30.Location = New System.Drawing.Point(16, 88)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(312, 16)
        Me.Label30.TabIndex = 24
        Me.Label30.Text = "Sup. útil mínima de los dormitorios individuales."
        Me.Label31.Location = New System.Drawing.Point(16, 32)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(312, 32)
        Me.Label31.TabIndex = 23
        Me.Label31.Text = "Sup. útil mínima de la cocina. Se puede dividir en cocina+lavadero-tendedero"
        Me.Label32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label32.Location = New System.Drawing.Point(8, 8)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(748, 16)
        Me.Label32.TabIndex = 22
        Me.Label32.Text = "Cocina"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Panel1.AutoScroll = True
        Me.Panel1.Controls.Add(Me.ComboBox1)
        Me.Panel1.Controls.Add(Me.advertencia_tb6)
        Me.Panel1.Controls.Add(Me.advertencia_tb5)
        Me.Panel1.Controls.Add(Me.advertencia_tb4)
        Me.Panel1.Controls.Add(Me.advertencia_tb3)
        Me.Panel1.Controls.Add(Me.advertencia_rb2)
        Me.Panel1.Controls.Add(Me.advertencia_rb1)
        Me.Panel1.Controls.Add(Me.advertencia_tb2)
        Me.Panel1.Controls.Add(Me.advertencia_tb1)
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Controls.Add(Me.Panel14)
        Me.Panel1.Controls.Add(Me.Panel13)
        Me.Panel1.Controls.Add(Me.Label22)
        Me.Panel1.Controls.Add(Me.tb_hab_11)
        Me.Panel1.Controls.Add(Me.Label23)
        Me.Panel1.Controls.Add(Me.tb_hab_10)
        Me.Panel1.Controls.Add(Me.Label24)
        Me.Panel1.Controls.Add(Me.Label25)
        Me.Panel1.Controls.Add(Me.Label26)
        Me.Panel1.Controls.Add(Me.tb_hab_9)
        Me.Panel1.Controls.Add(Me.Label27)
        Me.Panel1.Controls.Add(Me.Label18)
        Me.Panel1.Controls.Add(Me.tb_hab_8)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.tb_hab_2)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.tb_hab_1)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel1.Location = New System.Drawing.Point(8, 32)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(817, 520)
        Me.Panel1.TabIndex = 192
        Me.ComboBox1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ComboBox1.ButtonColor = System.Drawing.SystemColors.Control
        Me.ComboBox1.Items.AddRange(New Object() {"1", "2", "3", "4"})
        Me.ComboBox1.Location = New System.Drawing.Point(356, 296)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(232, 24)
        Me.ComboBox1.TabIndex = 118
        Me.advertencia_tb6.Image = CType(resources.GetObject("advertencia_tb6.Image"), System.Drawing.Image)
        Me.advertencia_tb6.Location = New System.Drawing.Point(776, 408)
        Me.advertencia_tb6.Name = "advertencia_tb6"
        Me.advertencia_tb6.Size = New System.Drawing.Size(24, 24)
        Me.advertencia_tb6.TabIndex = 117
        Me.advertencia_tb6.TabStop = False
        Me.advertencia_tb6.Visible = False
        Me.advertencia_tb5.Image = CType(resources.GetObject("advertencia_tb5.Image"), System.Drawing.Image)
        Me.advertencia_tb5.Location = New System.Drawing.Point(776, 384)
        Me.advertencia_tb5.Name = "advertencia_tb5"
        Me.advertencia_tb5.Size = New System.Drawing.Size(24, 24)
        Me.advertencia_tb5.TabIndex = 116
        Me.advertencia_tb5.TabStop = False
        Me.advertencia_tb5.Visible = False
        Me.advertencia_tb4.Image = CType(resources.GetObject("advertencia_tb4.Image"), System.Drawing.Image)
        Me.advertencia_tb4.Location = New System.Drawing.Point(776, 360)
        Me.advertencia_tb4.Name = "advertencia_tb4"
        Me.advertencia_tb4.Size = New System.Drawing.Size(24, 24)
        Me.advertencia_tb4.TabIndex = 115
        Me.advertencia_tb4.TabStop = False
        Me.advertencia_tb4.Visible = False
        Me.advertencia_tb3.Image = CType(resources.GetObject("advertencia_tb3.Image"), System.Drawing.Image)
        Me.advertencia_tb3.Location = New System.Drawing.Point(776, 336)
        Me.advertencia_tb3.Name = "advertencia_tb3"
        Me.advertencia_tb3.Size = New System.Drawing.Size(24, 24)
        Me.advertencia_tb3.TabIndex = 114
        Me.advertencia_tb3.TabStop = False
        Me.advertencia_tb3.Visible = False
        Me.advertencia_rb2.Image = CType(resources.GetObject("advertencia_rb2.Image"), System.Drawing.Image)
        Me.advertencia_rb2.Location = New System.Drawing.Point(776, 168)
        Me.advertencia_rb2.Name = "advertencia_rb2"
        Me.advertencia_rb2.Size = New System.Drawing.Size(24, 24)
        Me.advertencia_rb2.TabIndex = 113
        Me.advertencia_rb2.TabStop = False
        Me.advertencia_rb2.Visible = False
        Me.advertencia_rb1.Image = CType(resources.GetObject("advertencia_rb1.Image"), System.Drawing.Image)
        Me.advertencia_rb1.Location = New System.Drawing.Point(776, 120)
        Me.advertencia_rb1.Name = "advertencia_rb1"
        Me.advertencia_rb1.Size = New System.Drawing.Size(24, 24)
        Me.advertencia_rb1.TabIndex = 112
        Me.advertencia_rb1.TabStop = False
        Me.advertencia_rb1.Visible = False
        Me.advertencia_tb2.Image = CType(resources.GetObject("advertencia_tb2.Image"), System.Drawing.Image)
        Me.advertencia_tb2.Location = New System.Drawing.Point(776, 88)
        Me.advertencia_tb2.Name = "advertencia_tb2"
        Me.advertencia_tb2.Size = New System.Drawing.Size(24, 24)
        Me.advertencia_tb2.TabIndex = 111
        Me.advertencia_tb2.TabStop = False
        Me.advertencia_tb2.Visible = False
        Me.advertencia_tb1.Image = CType(resources.GetObject("advertencia_tb1.Image"), System.Drawing.Image)
        Me.advertencia_tb1.Location = New System.Drawing.Point(776, 56)
        Me.advertencia_tb1.Name = "advertencia_tb1"
        Me.advertencia_tb1.Size = New System.Drawing.Size(24, 24)
        Me.advertencia_tb1.TabIndex = 110
        Me.advertencia_tb1.TabStop = False
        Me.advertencia_tb1.Visible = False
        Me.Label14.Location = New System.Drawing.Point(32, 344)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(312, 16)
        Me.Label14.TabIndex = 43
        Me.Label14.Text = "Superficie útil mínima"
        Me.Label16.Location = New System.Drawing.Point(32, 296)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(312, 32)
        Me.Label16.TabIndex = 41
        Me.Label16.Text = "Número de habitaciones   (necesario para definir la superficie útil mínima del sa" & _
        "lón comedor)"
        Me.Panel14.Controls.Add(Me.rd_no_2)
        Me.Panel14.Controls.Add(Me.rd_si_2)
        Me.Panel14.Location = New System.Drawing.Point(592, 168)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(168, 24)
        Me.Panel14.TabIndex = 40
        Me.rd_no_2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.rd_no_2.ButtonColor = System.Drawing.SystemColors.Control
        Me.rd_no_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rd_no_2.Location = New System.Drawing.Point(104, 0)
        Me.rd_no_2.Name = "rd_no_2"
        Me.rd_no_2.Size = New System.Drawing.Size(48, 17)
        Me.rd_no_2.TabIndex = 38
        Me.rd_no_2.Text = "No"
        Me.rd_si_2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.rd_si_2.ButtonColor = System.Drawing.SystemColors.Control
        Me.rd_si_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rd_si_2.Location = New System.Drawing.Point(24, 0)
        Me.rd_si_2.Name = "rd_si_2"
        Me.rd_si_2.Size = New System.Drawing.Size(48, 17)
        Me.rd_si_2.TabIndex = 37
        Me.rd_si_2.Text = "Si"
        Me.Panel13.Controls.Add(Me.rd_no_1)
        Me.Panel13.Controls.Add(Me.rd_si_1)
        Me.Panel13.Location = New System.Drawing.Point(592, 120)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(168, 24)
        Me.Panel13.TabIndex = 39
        Me.rd_no_1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.rd_no_1.ButtonColor = System.Drawing.SystemColors.Control
        Me.rd_no_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rd_no_1.Location = New System.Drawing.Point(104, 0)
        Me.rd_no_1.Name = "rd_no_1"
        Me.rd_no_1.Size = New System.Drawing.Size(48, 17)
        Me.rd_no_1.TabIndex = 38
        Me.rd_no_1.Text = "No"
        Me.rd_si_1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.rd_si_1.ButtonColor = System.Drawing.SystemColors.Control
        Me.rd_si_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rd_si_1.Location = New System.Drawing.Point(24, 0)
        Me.rd_si_1.Name = "rd_si_1"
        Me.rd_si_1.Size = New System.Drawing.Size(48, 17)
        Me.rd_si_1.TabIndex = 37
        Me.rd_si_1.Text = "Si"
        Me.Label22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label22.Location = New System.Drawing.Point(352, 408)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(232, 24)
        Me.Label22.TabIndex = 36
        Me.Label22.Text = "2,50 m"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tb_hab_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_hab_11.Location = New System.Drawing.Point(592, 408)
        Me.tb_hab_11.Name = "tb_hab_11"
        Me.tb_hab_11.Size = New System.Drawing.Size(168, 24)
        Me.tb_hab_11.TabIndex = 11
        Me.tb_hab_11.Text = ""
        Me.Label23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label23.Location = New System.Drawing.Point(352, 384)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(232, 24)
        Me.Label23.TabIndex = 34
        Me.Label23.Text = "3,00 m"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tb_hab_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_hab_10.Location = New System.Drawing.Point(592, 384)
        Me.tb_hab_10.Name = "tb_hab_10"
        Me.tb_hab_10.Size = New System.Drawing.Size(168, 24)
        Me.tb_hab_10.TabIndex = 10
        Me.tb_hab_10.Text = ""
        Me.Label24.Location = New System.Drawing.Point(32, 416)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(312, 16)
        Me.Label24.TabIndex = 32
        Me.Label24.Text = "Distancia mínima entre parámetros enfrentados"
        Me.Label25.Location = New System.Drawing.Point(32, 392)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(312, 16)
        Me.Label25.TabIndex = 31
        Me.Label25.Text = "Diámetro mínimo de círculo a inscribir"
        Me.Label26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label26.Location = New System.Drawing.Point(352, 360)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(232, 24)
        Me.Label26.TabIndex = 30
        Me.Label26.Text = "Idem anterior + 2m²"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tb_hab_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_hab_9.Location = New System.Drawing.Point(592, 360)
        Me.tb_hab_9.Name = "tb_hab_9"
        Me.tb_hab_9.Size = New System.Drawing.Size(168, 24)
        Me.tb_hab_9.TabIndex = 9
        Me.tb_hab_9.Text = ""
        Me.Label27.Location = New System.Drawing.Point(32, 368)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(312, 16)
        Me.Label27.TabIndex = 28
        Me.Label27.Text = "Cuando constituya una única pieza con la cocina"
        Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label18.Location = New System.Drawing.Point(352, 336)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(232, 24)
        Me.Label18.TabIndex = 27
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tb_hab_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_hab_8.Location = New System.Drawing.Point(592, 336)
        Me.tb_hab_8.Name = "tb_hab_8"
        Me.tb_hab_8.Size = New System.Drawing.Size(168, 24)
        Me.tb_hab_8.TabIndex = 8
        Me.tb_hab_8.Text = ""
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12.Location = New System.Drawing.Point(24, 272)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(736, 16)
        Me.Label12.TabIndex = 15
        Me.Label12.Text = "Salón-comedor"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(8, 248)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(392, 23)
        Me.Label13.TabIndex = 14
        Me.Label13.Text = "Dimensiones,superficies y alturas mínimas de las piezas"
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label11.Location = New System.Drawing.Point(352, 160)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(232, 40)
        Me.Label11.TabIndex = 13
        Me.Label11.Text = "Si,exceptando aseos, baños y despensas"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Location = New System.Drawing.Point(352, 120)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(232, 24)
        Me.Label10.TabIndex = 11
        Me.Label10.Text = "SI"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.Location = New System.Drawing.Point(352, 88)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(232, 24)
        Me.Label9.TabIndex = 9
        Me.Label9.Text = "Permitido si superficie util >26 m²"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tb_hab_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_hab_2.Location = New System.Drawing.Point(592, 88)
        Me.tb_hab_2.Name = "tb_hab_2"
        Me.tb_hab_2.Size = New System.Drawing.Size(168, 24)
        Me.tb_hab_2.TabIndex = 2
        Me.tb_hab_2.Text = ""
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Location = New System.Drawing.Point(352, 56)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(232, 24)
        Me.Label8.TabIndex = 7
        Me.Label8.Text = "3"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tb_hab_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_hab_1.Location = New System.Drawing.Point(592, 56)
        Me.tb_hab_1.Name = "tb_hab_1"
        Me.tb_hab_1.Size = New System.Drawing.Size(168, 24)
        Me.tb_hab_1.TabIndex = 1
        Me.tb_hab_1.Text = ""
        Me.Label6.Location = New System.Drawing.Point(32, 160)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(288, 80)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "Todas con primeras luces a espacio abierto exterior o a patios interiores en los " & _
        "que sea posible inscribir un círculo de diametro superior a 0,7 veces la altura " & _
        "del edificio"
        Me.Label7.Location = New System.Drawing.Point(32, 128)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(288, 16)
        Me.Label7.TabIndex = 4
        Me.Label7.Text = "Habitaciones independientes entre si"
        Me.Label5.Location = New System.Drawing.Point(32, 96)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(288, 16)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "Estudio"
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Location = New System.Drawing.Point(24, 40)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(736, 16)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "Piezas"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(32, 64)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(288, 16)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Numero mínimo"
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(8, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(392, 23)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Composición y programa de la vivienda"
        Me.Panel3.AutoScroll = True
        Me.Panel3.Controls.Add(Me.advertencia_rb10)
        Me.Panel3.Controls.Add(Me.advertencia_rb9)
        Me.Panel3.Controls.Add(Me.advertencia_rb8)
        Me.Panel3.Controls.Add(Me.advertencia_rb7)
        Me.Panel3.Controls.Add(Me.advertencia_rb6)
        Me.Panel3.Controls.Add(Me.advertencia_rb5)
        Me.Panel3.Controls.Add(Me.advertencia_tb20)
        Me.Panel3.Controls.Add(Me.advertencia_tb19)
        Me.Panel3.Controls.Add(Me.advertencia_tb18)
        Me.Panel3.Controls.Add(Me.Panel51)
        Me.Panel3.Controls.Add(Me.Panel50)
        Me.Panel3.Controls.Add(Me.Panel49)
        Me.Panel3.Controls.Add(Me.Panel48)
        Me.Panel3.Controls.Add(Me.Panel17)
        Me.Panel3.Controls.Add(Me.Panel16)
        Me.Panel3.Controls.Add(Me.Label254)
        Me.Panel3.Controls.Add(Me.Label253)
        Me.Panel3.Controls.Add(Me.Label251)
        Me.Panel3.Controls.Add(Me.Label252)
        Me.Panel3.Controls.Add(Me.Label250)
        Me.Panel3.Controls.Add(Me.Label249)
        Me.Panel3.Controls.Add(Me.tb_hab_26)
        Me.Panel3.Controls.Add(Me.Label65)
        Me.Panel3.Controls.Add(Me.tb_hab_33)
        Me.Panel3.Controls.Add(Me.Label66)
        Me.Panel3.Controls.Add(Me.Label60)
        Me.Panel3.Controls.Add(Me.Label61)
        Me.Panel3.Controls.Add(Me.Label62)
        Me.Panel3.Controls.Add(Me.Label63)
        Me.Panel3.Controls.Add(Me.Label64)
        Me.Panel3.Controls.Add(Me.Label58)
        Me.Panel3.Controls.Add(Me.Label59)
        Me.Panel3.Controls.Add(Me.Label54)
        Me.Panel3.Controls.Add(Me.Label55)
        Me.Panel3.Controls.Add(Me.Label56)
        Me.Panel3.Controls.Add(Me.Label57)
        Me.Panel3.Controls.Add(Me.Label51)
        Me.Panel3.Controls.Add(Me.tb_hab_25)
        Me.Panel3.Controls.Add(Me.Label52)
        Me.Panel3.Controls.Add(Me.Label53)
        Me.Panel3.Font = New System.Drawing.Font("Tahoma", 10.0!)
    End Sub

End Class
