Partial Class Form_Proyecto_Basico_habitabilidad_viviendas_galicia
    Inherits formulario_resx.form_resx

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    'Puede modificarse en el Diseñador de Windows Forms.
    'No lo modifique en el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim recursos As New System.Resources.ResourceManager(GetType(Form_Proyecto_Basico_habitabilidad_viviendas_galicia))
        Label85.Location = New System.Drawing.Point(336, 416)
        Label85.Name = "Label85"
        Label85.Size = New System.Drawing.Size(232, 32)
        Label85.TabIndex = 71
        Label85.Text = "50% de la iluminación"
        Label85.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label86.Location = New System.Drawing.Point(16, 416)
        Label86.Name = "Label86"
        Label86.Size = New System.Drawing.Size(304, 32)
        Label86.TabIndex = 69
        Label86.Text = "Superficie real de ventilación"
        Label86.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label78.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label78.Location = New System.Drawing.Point(336, 376)
        Label78.Name = "Label78"
        Label78.Size = New System.Drawing.Size(232, 32)
        Label78.TabIndex = 68
        Label78.Text = ">=1/6 de la superficie útil"
        Label78.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label79.Location = New System.Drawing.Point(16, 376)
        Label79.Name = "Label79"
        Label79.Size = New System.Drawing.Size(304, 32)
        Label79.TabIndex = 66
        Label79.Text = "Superf. iluminación  y ventilación entre pieza y galería"
        Label80.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label80.Location = New System.Drawing.Point(336, 336)
        Label80.Name = "Label80"
        Label80.Size = New System.Drawing.Size(232, 32)
        Label80.TabIndex = 65
        Label80.Text = "1,50 m"
        Label80.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        tb_hab_41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        tb_hab_41.Location = New System.Drawing.Point(576, 336)
        tb_hab_41.Multiline = True
        tb_hab_41.Name = "tb_hab_41"
        tb_hab_41.Size = New System.Drawing.Size(176, 32)
        tb_hab_41.TabIndex = 64
        tb_hab_41.Text = ""
        Label81.Location = New System.Drawing.Point(16, 344)
        Label81.Name = "Label81"
        Label81.Size = New System.Drawing.Size(304, 24)
        Label81.TabIndex = 63
        Label81.Text = "Profundidad máxima de la galería"
        Label82.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label82.Location = New System.Drawing.Point(336, 296)
        Label82.Name = "Label82"
        Label82.Size = New System.Drawing.Size(232, 32)
        Label82.TabIndex = 62
        Label82.Text = "SI"
        Label82.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label83.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label83.Location = New System.Drawing.Point(8, 280)
        Label83.Name = "Label83"
        Label83.Size = New System.Drawing.Size(744, 16)
        Label83.TabIndex = 60
        Label83.Text = "Ventilación e iluminación  a través de galerías"
        Label83.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label84.Location = New System.Drawing.Point(16, 304)
        Label84.Name = "Label84"
        Label84.Size = New System.Drawing.Size(304, 24)
        Label84.TabIndex = 59
        Label84.Text = "Permitida a excepción de baños y aseos"
        Label76.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label76.Location = New System.Drawing.Point(336, 192)
        Label76.Name = "Label76"
        Label76.Size = New System.Drawing.Size(232, 40)
        Label76.TabIndex = 58
        Label76.Text = ">=1/5 de la superficie útil. 50% de la de iluminación "
        Label76.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label77.Location = New System.Drawing.Point(16, 192)
        Label77.Name = "Label77"
        Label77.Size = New System.Drawing.Size(304, 48)
        Label77.TabIndex = 56
        Label77.Text = "Superficie hueco de ventilación e iluminación si la profundidad conjunta de la pi" & _
            "eza y la terraza>7,50 m."
        Label74.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label74.Location = New System.Drawing.Point(336, 152)
        Label74.Name = "Label74"
        Label74.Size = New System.Drawing.Size(232, 32)
        Label74.TabIndex = 55
        Label74.Text = ">= a su profundidad"
        Label74.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label75.Location = New System.Drawing.Point(16, 160)
        Label75.Name = "Label75"
        Label75.Size = New System.Drawing.Size(304, 24)
        Label75.TabIndex = 53
        Label75.Text = "Longitud de la terraza"
        Label72.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label72.Location = New System.Drawing.Point(336, 112)
        Label72.Name = "Label72"
        Label72.Size = New System.Drawing.Size(232, 32)
        Label72.TabIndex = 52
        Label72.Text = "2,00 m"
        Label72.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        tb_hab_36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        tb_hab_36.Location = New System.Drawing.Point(576, 112)
        tb_hab_36.Multiline = True
        tb_hab_36.Name = "tb_hab_36"
        tb_hab_36.Size = New System.Drawing.Size(176, 32)
        tb_hab_36.TabIndex = 51
        tb_hab_36.Text = ""
        Label73.Location = New System.Drawing.Point(16, 120)
        Label73.Name = "Label73"
        Label73.Size = New System.Drawing.Size(304, 32)
        Label73.TabIndex = 50
        Label73.Text = "Profundida max de la  terraza a  fachado o patio de parcela"
        Label70.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label70.Location = New System.Drawing.Point(336, 72)
        Label70.Name = "Label70"
        Label70.Size = New System.Drawing.Size(232, 32)
        Label70.TabIndex = 49
        Label70.Text = "3,00 m"
        Label70.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        tb_hab_35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        tb_hab_35.Location = New System.Drawing.Point(576, 72)
        tb_hab_35.Multiline = True
        tb_hab_35.Name = "tb_hab_35"
        tb_hab_35.Size = New System.Drawing.Size(176, 32)
        tb_hab_35.TabIndex = 48
        tb_hab_35.Text = ""
        Label71.Location = New System.Drawing.Point(16, 80)
        Label71.Name = "Label71"
        Label71.Size = New System.Drawing.Size(304, 32)
        Label71.TabIndex = 47
        Label71.Text = "Profundida max de la  terraza a  fachado o patio de manzana"
        Label67.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label67.Location = New System.Drawing.Point(336, 32)
        Label67.Name = "Label67"
        Label67.Size = New System.Drawing.Size(232, 32)
        Label67.TabIndex = 46
        Label67.Text = "1/6 de la superficie útil"
        Label67.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label68.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label68.Location = New System.Drawing.Point(8, 16)
        Label68.Name = "Label68"
        Label68.Size = New System.Drawing.Size(744, 16)
        Label68.TabIndex = 44
        Label68.Text = "A través de terraza cubierta"
        Label68.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label69.Location = New System.Drawing.Point(16, 40)
        Label69.Name = "Label69"
        Label69.Size = New System.Drawing.Size(304, 32)
        Label69.TabIndex = 43
        Label69.Text = "Superficie de vent. e ilum. si profundidad terraza>2m"
        Panel5.AutoScroll = True
        Panel5.Controls.Add(Me.advertencia_rb19)
        Panel5.Controls.Add(Me.advertencia_rb24)
        Panel5.Controls.Add(Me.advertencia_rb23)
        Panel5.Controls.Add(Me.advertencia_rb22)
        Panel5.Controls.Add(Me.advertencia_rb21)
        Panel5.Controls.Add(Me.advertencia_rb20)
        Panel5.Controls.Add(Me.advertencia_rb18)
        Panel5.Controls.Add(Me.advertencia_tb24)
        Panel5.Controls.Add(Me.Panel25)
        Panel5.Controls.Add(Me.Panel24)
        Panel5.Controls.Add(Me.Panel23)
        Panel5.Controls.Add(Me.Panel22)
        Panel5.Controls.Add(Me.Panel21)
        Panel5.Controls.Add(Me.Panel20)
        Panel5.Controls.Add(Me.Panel19)
        Panel5.Controls.Add(Me.Label105)
        Panel5.Controls.Add(Me.Label106)
        Panel5.Controls.Add(Me.Label95)
        Panel5.Controls.Add(Me.Label96)
        Panel5.Controls.Add(Me.Label102)
        Panel5.Controls.Add(Me.Label103)
        Panel5.Controls.Add(Me.Label104)
        Panel5.Controls.Add(Me.Label97)
        Panel5.Controls.Add(Me.Label98)
        Panel5.Controls.Add(Me.Label99)
        Panel5.Controls.Add(Me.tb_hab_47)
        Panel5.Controls.Add(Me.Label100)
        Panel5.Controls.Add(Me.Label101)
        Panel5.Controls.Add(Me.Label94)
        Panel5.Controls.Add(Me.Label87)
        Panel5.Controls.Add(Me.Label88)
        Panel5.Controls.Add(Me.Label89)
        Panel5.Controls.Add(Me.Label90)
        Panel5.Controls.Add(Me.Label91)
        Panel5.Controls.Add(Me.Label92)
        Panel5.Controls.Add(Me.Label93)
        Panel5.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Panel5.Location = New System.Drawing.Point(8, 32)
        Panel5.Name = "Panel5"
        Panel5.Size = New System.Drawing.Size(817, 520)
        Panel5.TabIndex = 195
        advertencia_rb19.Image = CType(recursos.GetObject("advertencia_rb19.Image"), System.Drawing.Image)
        advertencia_rb19.Location = New System.Drawing.Point(764, 92)
        advertencia_rb19.Name = "advertencia_rb19"
        advertencia_rb19.Size = New System.Drawing.Size(24, 24)
        advertencia_rb19.TabIndex = 138
        advertencia_rb19.TabStop = False
        advertencia_rb19.Visible = False
        advertencia_rb24.Image = CType(recursos.GetObject("advertencia_rb24.Image"), System.Drawing.Image)
        advertencia_rb24.Location = New System.Drawing.Point(764, 364)
        advertencia_rb24.Name = "advertencia_rb24"
        advertencia_rb24.Size = New System.Drawing.Size(24, 24)
        advertencia_rb24.TabIndex = 137
        advertencia_rb24.TabStop = False
        advertencia_rb24.Visible = False
        advertencia_rb23.Image = CType(recursos.GetObject("advertencia_rb23.Image"), System.Drawing.Image)
        advertencia_rb23.Location = New System.Drawing.Point(764, 324)
        advertencia_rb23.Name = "advertencia_rb23"
        advertencia_rb23.Size = New System.Drawing.Size(24, 24)
        advertencia_rb23.TabIndex = 136
        advertencia_rb23.TabStop = False
        advertencia_rb23.Visible = False
        advertencia_rb22.Image = CType(recursos.GetObject("advertencia_rb22.Image"), System.Drawing.Image)
        advertencia_rb22.Location = New System.Drawing.Point(764, 284)
        advertencia_rb22.Name = "advertencia_rb22"
        advertencia_rb22.Size = New System.Drawing.Size(24, 24)
        advertencia_rb22.TabIndex = 135
        advertencia_rb22.TabStop = False
        advertencia_rb22.Visible = False
        advertencia_rb21.Image = CType(recursos.GetObject("advertencia_rb21.Image"), System.Drawing.Image)
        advertencia_rb21.Location = New System.Drawing.Point(764, 228)
        advertencia_rb21.Name = "advertencia_rb21"
        advertencia_rb21.Size = New System.Drawing.Size(24, 24)
        advertencia_rb21.TabIndex = 134
        advertencia_rb21.TabStop = False
        advertencia_rb21.Visible = False
        advertencia_rb20.Image = CType(recursos.GetObject("advertencia_rb20.Image"), System.Drawing.Image)
        advertencia_rb20.Location = New System.Drawing.Point(764, 132)
        advertencia_rb20.Name = "advertencia_rb20"
        advertencia_rb20.Size = New System.Drawing.Size(24, 24)
        advertencia_rb20.TabIndex = 133
        advertencia_rb20.TabStop = False
        advertencia_rb20.Visible = False
        advertencia_rb18.Image = CType(recursos.GetObject("advertencia_rb18.Image"), System.Drawing.Image)
        advertencia_rb18.Location = New System.Drawing.Point(764, 52)
        advertencia_rb18.Name = "advertencia_rb18"
        advertencia_rb18.Size = New System.Drawing.Size(24, 24)
        advertencia_rb18.TabIndex = 132
        advertencia_rb18.TabStop = False
        advertencia_rb18.Visible = False
        advertencia_tb24.Image = CType(recursos.GetObject("advertencia_tb24.Image"), System.Drawing.Image)
        advertencia_tb24.Location = New System.Drawing.Point(764, 192)
        advertencia_tb24.Name = "advertencia_tb24"
        advertencia_tb24.Size = New System.Drawing.Size(24, 24)
        advertencia_tb24.TabIndex = 131
        advertencia_tb24.TabStop = False
        advertencia_tb24.Visible = False
        Panel25.Controls.Add(Me.rd_no_21)
        Panel25.Controls.Add(Me.rd_si_21)
        Panel25.Location = New System.Drawing.Point(580, 228)
        Panel25.Name = "Panel25"
        Panel25.Size = New System.Drawing.Size(168, 24)
        Panel25.TabIndex = 103
        rd_no_21.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        rd_no_21.ButtonColor = System.Drawing.SystemColors.Control
        rd_no_21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        rd_no_21.Location = New System.Drawing.Point(104, 0)
        rd_no_21.Name = "rd_no_21"
        rd_no_21.Size = New System.Drawing.Size(48, 17)
        rd_no_21.TabIndex = 38
        rd_no_21.Text = "No"
        rd_si_21.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        rd_si_21.ButtonColor = System.Drawing.SystemColors.Control
        rd_si_21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        rd_si_21.Location = New System.Drawing.Point(24, 0)
        rd_si_21.Name = "rd_si_21"
        rd_si_21.Size = New System.Drawing.Size(48, 17)
        rd_si_21.TabIndex = 37
        rd_si_21.Text = "Si"
        Panel24.Controls.Add(Me.rd_no_24)
        Panel24.Controls.Add(Me.rd_si_24)
        Panel24.Location = New System.Drawing.Point(580, 364)
        Panel24.Name = "Panel24"
        Panel24.Size = New System.Drawing.Size(168, 24)
        Panel24.TabIndex = 102
        rd_no_24.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        rd_no_24.ButtonColor = System.Drawing.SystemColors.Control
        rd_no_24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        rd_no_24.Location = New System.Drawing.Point(104, 0)
        rd_no_24.Name = "rd_no_24"
        rd_no_24.Size = New System.Drawing.Size(48, 17)
        rd_no_24.TabIndex = 38
        rd_no_24.Text = "No"
        rd_si_24.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        rd_si_24.ButtonColor = System.Drawing.SystemColors.Control
        rd_si_24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        rd_si_24.Location = New System.Drawing.Point(24, 0)
        rd_si_24.Name = "rd_si_24"
        rd_si_24.Size = New System.Drawing.Size(48, 17)
        rd_si_24.TabIndex = 37
        rd_si_24.Text = "Si"
        Panel23.Controls.Add(Me.rd_no_23)
        Panel23.Controls.Add(Me.rd_si_23)
        Panel23.Location = New System.Drawing.Point(580, 324)
        Panel23.Name = "Panel23"
        Panel23.Size = New System.Drawing.Size(168, 24)
        Panel23.TabIndex = 101
        rd_no_23.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        rd_no_23.ButtonColor = System.Drawing.SystemColors.Control
        rd_no_23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        rd_no_23.Location = New System.Drawing.Point(104, 0)
        rd_no_23.Name = "rd_no_23"
        rd_no_23.Size = New System.Drawing.Size(48, 17)
        rd_no_23.TabIndex = 38
        rd_no_23.Text = "No"
        rd_si_23.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        rd_si_23.ButtonColor = System.Drawing.SystemColors.Control
        rd_si_23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        rd_si_23.Location = New System.Drawing.Point(24, 0)
        rd_si_23.Name = "rd_si_23"
        rd_si_23.Size = New System.Drawing.Size(48, 17)
        rd_si_23.TabIndex = 37
        rd_si_23.Text = "Si"
        Panel22.Controls.Add(Me.rd_no_22)
        Panel22.Controls.Add(Me.rd_si_22)
        Panel22.Location = New System.Drawing.Point(580, 284)
        Panel22.Name = "Panel22"
        Panel22.Size = New System.Drawing.Size(168, 24)
        Panel22.TabIndex = 100
        rd_no_22.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        rd_no_22.ButtonColor = System.Drawing.SystemColors.Control
        rd_no_22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        rd_no_22.Location = New System.Drawing.Point(104, 0)
        rd_no_22.Name = "rd_no_22"
        rd_no_22.Size = New System.Drawing.Size(48, 17)
        rd_no_22.TabIndex = 38
        rd_no_22.Text = "No"
        rd_si_22.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        rd_si_22.ButtonColor = System.Drawing.SystemColors.Control
        rd_si_22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        rd_si_22.Location = New System.Drawing.Point(24, 0)
        rd_si_22.Name = "rd_si_22"
        rd_si_22.Size = New System.Drawing.Size(48, 17)
        rd_si_22.TabIndex = 37
        rd_si_22.Text = "Si"
        Panel21.Controls.Add(Me.rd_no_19)
        Panel21.Controls.Add(Me.rd_si_19)
        Panel21.Location = New System.Drawing.Point(580, 92)
        Panel21.Name = "Panel21"
        Panel21.Size = New System.Drawing.Size(168, 24)
        Panel21.TabIndex = 99
        rd_no_19.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        rd_no_19.ButtonColor = System.Drawing.SystemColors.Control
        rd_no_19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        rd_no_19.Location = New System.Drawing.Point(104, 0)
        rd_no_19.Name = "rd_no_19"
        rd_no_19.Size = New System.Drawing.Size(48, 17)
        rd_no_19.TabIndex = 38
        rd_no_19.Text = "No"
        rd_si_19.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        rd_si_19.ButtonColor = System.Drawing.SystemColors.Control
        rd_si_19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        rd_si_19.Location = New System.Drawing.Point(24, 0)
        rd_si_19.Name = "rd_si_19"
        rd_si_19.Size = New System.Drawing.Size(48, 17)
        rd_si_19.TabIndex = 37
        rd_si_19.Text = "Si"
        Panel20.Controls.Add(Me.rd_no_20)
        Panel20.Controls.Add(Me.rd_si_20)
        Panel20.Location = New System.Drawing.Point(580, 132)
        Panel20.Name = "Panel20"
        Panel20.Size = New System.Drawing.Size(168, 24)
        Panel20.TabIndex = 98
        rd_no_20.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        rd_no_20.ButtonColor = System.Drawing.SystemColors.Control
        rd_no_20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        rd_no_20.Location = New System.Drawing.Point(104, 0)
        rd_no_20.Name = "rd_no_20"
        rd_no_20.Size = New System.Drawing.Size(48, 17)
        rd_no_20.TabIndex = 38
        rd_no_20.Text = "No"
        rd_si_20.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        rd_si_20.ButtonColor = System.Drawing.SystemColors.Control
        rd_si_20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        rd_si_20.Location = New System.Drawing.Point(24, 0)
        rd_si_20.Name = "rd_si_20"
        rd_si_20.Size = New System.Drawing.Size(48, 17)
        rd_si_20.TabIndex = 37
        rd_si_20.Text = "Si"
        Panel19.Controls.Add(Me.rd_no_18)
        Panel19.Controls.Add(Me.rd_si_18)
        Panel19.Location = New System.Drawing.Point(580, 52)
        Panel19.Name = "Panel19"
        Panel19.Size = New System.Drawing.Size(168, 24)
        Panel19.TabIndex = 97
        rd_no_18.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        rd_no_18.ButtonColor = System.Drawing.SystemColors.Control
        rd_no_18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        rd_no_18.Location = New System.Drawing.Point(104, 0)
        rd_no_18.Name = "rd_no_18"
        rd_no_18.Size = New System.Drawing.Size(48, 17)
        rd_no_18.TabIndex = 38
        rd_no_18.Text = "No"
        rd_si_18.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        rd_si_18.ButtonColor = System.Drawing.SystemColors.Control
        rd_si_18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        rd_si_18.Location = New System.Drawing.Point(24, 0)
        rd_si_18.Name = "rd_si_18"
        rd_si_18.Size = New System.Drawing.Size(48, 17)
        rd_si_18.TabIndex = 37
        rd_si_18.Text = "Si"
        Label105.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label105.Location = New System.Drawing.Point(336, 360)
        Label105.Name = "Label105"
        Label105.Size = New System.Drawing.Size(232, 32)
        Label105.TabIndex = 96
        Label105.Text = "SI"
        Label105.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label106.Location = New System.Drawing.Point(16, 360)
        Label106.Name = "Label106"
        Label106.Size = New System.Drawing.Size(304, 32)
        Label106.TabIndex = 94
        Label106.Text = "Suministro de agua potable y evacuación de aguas residuales"
        Label95.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label95.Location = New System.Drawing.Point(336, 320)
        Label95.Name = "Label95"
        Label95.Size = New System.Drawing.Size(232, 32)
        Label95.TabIndex = 93
        Label95.Text = "SI"
        Label95.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label96.Location = New System.Drawing.Point(16, 320)
        Label96.Name = "Label96"
        Label96.Size = New System.Drawing.Size(304, 32)
        Label96.TabIndex = 91
        Label96.Text = "Eléctrica mínimo para cocina, lavadora y frigorífico"
        Label102.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label102.Location = New System.Drawing.Point(336, 280)
        Label102.Name = "Label102"
        Label102.Size = New System.Drawing.Size(232, 32)
        Label102.TabIndex = 90
        Label102.Text = "SI"
        Label102.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label103.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label103.Location = New System.Drawing.Point(8, 264)
        Label103.Name = "Label103"
        Label103.Size = New System.Drawing.Size(744, 16)
        Label103.TabIndex = 88
        Label103.Text = "Instalaciones"
        Label103.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label104.Location = New System.Drawing.Point(16, 288)
        Label104.Name = "Label104"
        Label104.Size = New System.Drawing.Size(304, 32)
        Label104.TabIndex = 87
        Label104.Text = "En cocina: fontanería para fregader y lavadero o lavadora"
        Label97.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label97.Location = New System.Drawing.Point(336, 224)
        Label97.Name = "Label97"
        Label97.Size = New System.Drawing.Size(232, 32)
        Label97.TabIndex = 86
        Label97.Text = "Protegido visualmente y con ventilación"
        Label97.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label98.Location = New System.Drawing.Point(16, 232)
        Label98.Name = "Label98"
        Label98.Size = New System.Drawing.Size(304, 24)
        Label98.TabIndex = 84
        Label98.Text = "Si da a fachada o patio de manzana"
        Label99.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label99.Location = New System.Drawing.Point(336, 192)
        Label99.Name = "Label99"
        Label99.Size = New System.Drawing.Size(232, 24)
        Label99.TabIndex = 83
        Label99.Text = "1,50 m² por vivienda"
        Label99.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        tb_hab_47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        tb_hab_47.Location = New System.Drawing.Point(576, 192)
        tb_hab_47.Multiline = True
        tb_hab_47.Name = "tb_hab_47"
        tb_hab_47.Size = New System.Drawing.Size(176, 24)
        tb_hab_47.TabIndex = 82
        tb_hab_47.Text = ""
        Label100.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label100.Location = New System.Drawing.Point(8, 176)
        Label100.Name = "Label100"
        Label100.Size = New System.Drawing.Size(744, 16)
        Label100.TabIndex = 81
        Label100.Text = "Espacio para tendal"
        Label100.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label101.Location = New System.Drawing.Point(16, 200)
        Label101.Name = "Label101"
        Label101.Size = New System.Drawing.Size(304, 24)
        Label101.TabIndex = 80
        Label101.Text = "Común o individual con superficie"
        Label94.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label94.Location = New System.Drawing.Point(8, 8)
        Label94.Name = "Label94"
        Label94.Size = New System.Drawing.Size(392, 23)
        Label94.TabIndex = 79
        Label94.Text = "Programa mínimo sanitario"
        Label87.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label87.Location = New System.Drawing.Point(336, 128)
        Label87.Name = "Label87"
        Label87.Size = New System.Drawing.Size(232, 32)
        Label87.TabIndex = 78
        Label87.Text = "SI"
        Label87.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label88.Location = New System.Drawing.Point(16, 120)
        Label88.Name = "Label88"
        Label88.Size = New System.Drawing.Size(304, 48)
        Label88.TabIndex = 76
        Label88.Text = "Con acceso a través de vestíbulo o pasillos(si hay más se puede accder a ellos a " & _
            "través de dormitorios)"
        Label89.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label89.Location = New System.Drawing.Point(336, 88)
        Label89.Name = "Label89"
        Label89.Size = New System.Drawing.Size(232, 32)
        Label89.TabIndex = 75
        Label89.Text = "En todos sus parámetros"
        Label89.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label90.Location = New System.Drawing.Point(16, 96)
        Label90.Name = "Label90"
        Label90.Size = New System.Drawing.Size(304, 24)
        Label90.TabIndex = 73
        Label90.Text = "Revestido con material impermeable"
        Label91.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label91.Location = New System.Drawing.Point(336, 48)
        Label91.Name = "Label91"
        Label91.Size = New System.Drawing.Size(232, 32)
        Label91.TabIndex = 72
        Label91.Text = "SI"
        Label91.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label92.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label92.Location = New System.Drawing.Point(8, 32)
        Label92.Name = "Label92"
        Label92.Size = New System.Drawing.Size(744, 16)
        Label92.TabIndex = 70
        Label92.Text = "Cuarto de aseo mínimo"
        Label92.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label93.Location = New System.Drawing.Point(16, 56)
        Label93.Name = "Label93"
        Label93.Size = New System.Drawing.Size(304, 24)
        Label93.TabIndex = 69
        Label93.Text = "Compuesto por baño o ducha, lavabo e inodoro"
        Panel6.AutoScroll = True
        Panel6.Controls.Add(Me.advertencia_rb27)
        Panel6.Controls.Add(Me.advertencia_rb26)
        Panel6.Controls.Add(Me.advertencia_rb25)
        Panel6.Controls.Add(Me.advertencia_tb32)
        Panel6.Controls.Add(Me.advertencia_tb31)
        Panel6.Controls.Add(Me.advertencia_tb30)
        Panel6.Controls.Add(Me.advertencia_tb29)
        Panel6.Controls.Add(Me.advertencia_tb28)
        Panel6.Controls.Add(Me.advertencia_tb27)
        Panel6.Controls.Add(Me.advertencia_tb26)
        Panel6.Controls.Add(Me.advertencia_tb25)
        Panel6.Controls.Add(Me.Panel28)
        Panel6.Controls.Add(Me.Panel27)
        Panel6.Controls.Add(Me.Panel26)
        Panel6.Controls.Add(Me.Label128)
        Panel6.Controls.Add(Me.tb_hab_62)
        Panel6.Controls.Add(Me.Label129)
        Panel6.Controls.Add(Me.Label130)
        Panel6.Controls.Add(Me.tb_hab_61)
        Panel6.Controls.Add(Me.Label131)
        Panel6.Controls.Add(Me.Label132)
        Panel6.Controls.Add(Me.Label126)
        Panel6.Controls.Add(Me.Label127)
        Panel6.Controls.Add(Me.Label124)
        Panel6.Controls.Add(Me.tb_hab_59)
        Panel6.Controls.Add(Me.Label125)
        Panel6.Controls.Add(Me.Label122)
        Panel6.Controls.Add(Me.tb_hab_58)
        Panel6.Controls.Add(Me.Label123)
        Panel6.Controls.Add(Me.Label115)
        Panel6.Controls.Add(Me.tb_hab_57)
        Panel6.Controls.Add(Me.Label116)
        Panel6.Controls.Add(Me.Label117)
        Panel6.Controls.Add(Me.tb_hab_56)
        Panel6.Controls.Add(Me.Label118)
        Panel6.Controls.Add(Me.Label119)
        Panel6.Controls.Add(Me.tb_hab_55)
        Panel6.Controls.Add(Me.Label120)
        Panel6.Controls.Add(Me.Label121)
        Panel6.Controls.Add(Me.Label107)
        Panel6.Controls.Add(Me.Label108)
        Panel6.Controls.Add(Me.Label109)
        Panel6.Controls.Add(Me.Label110)
        Panel6.Controls.Add(Me.tb_hab_53)
        Panel6.Controls.Add(Me.Label111)
        Panel6.Controls.Add(Me.Label112)
        Panel6.Controls.Add(Me.Label113)
        Panel6.Controls.Add(Me.Label114)
        Panel6.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Panel6.Location = New System.Drawing.Point(8, 32)
        Panel6.Name = "Panel6"
        Panel6.Size = New System.Drawing.Size(817, 520)
        Panel6.TabIndex = 196
        advertencia_rb27.Image = CType(recursos.GetObject("advertencia_rb27.Image"), System.Drawing.Image)
        advertencia_rb27.Location = New System.Drawing.Point(768, 336)
        advertencia_rb27.Name = "advertencia_rb27"
        advertencia_rb27.Size = New System.Drawing.Size(24, 24)
        advertencia_rb27.TabIndex = 141
        advertencia_rb27.TabStop = False
        advertencia_rb27.Visible = False
        advertencia_rb26.Image = CType(recursos.GetObject("advertencia_rb26.Image"), System.Drawing.Image)
        advertencia_rb26.Location = New System.Drawing.Point(768, 124)
        advertencia_rb26.Name = "advertencia_rb26"
        advertencia_rb26.Size = New System.Drawing.Size(24, 24)
        advertencia_rb26.TabIndex = 140
        advertencia_rb26.TabStop = False
        advertencia_rb26.Visible = False
        advertencia_rb25.Image = CType(recursos.GetObject("advertencia_rb25.Image"), System.Drawing.Image)
        advertencia_rb25.Location = New System.Drawing.Point(768, 56)
        advertencia_rb25.Name = "advertencia_rb25"
        advertencia_rb25.Size = New System.Drawing.Size(24, 24)
        advertencia_rb25.TabIndex = 139
        advertencia_rb25.TabStop = False
        advertencia_rb25.Visible = False
        advertencia_tb32.Image = CType(recursos.GetObject("advertencia_tb32.Image"), System.Drawing.Image)
        advertencia_tb32.Location = New System.Drawing.Point(768, 424)
        advertencia_tb32.Name = "advertencia_tb32"
        advertencia_tb32.Size = New System.Drawing.Size(24, 24)
        advertencia_tb32.TabIndex = 138
        advertencia_tb32.TabStop = False
        advertencia_tb32.Visible = False
        advertencia_tb31.Image = CType(recursos.GetObject("advertencia_tb31.Image"), System.Drawing.Image)
        advertencia_tb31.Location = New System.Drawing.Point(768, 392)
        advertencia_tb31.Name = "advertencia_tb31"
        advertencia_tb31.Size = New System.Drawing.Size(24, 24)
        advertencia_tb31.TabIndex = 137
        advertencia_tb31.TabStop = False
        advertencia_tb31.Visible = False
        advertencia_tb30.Image = CType(recursos.GetObject("advertencia_tb30.Image"), System.Drawing.Image)
        advertencia_tb30.Location = New System.Drawing.Point(768, 304)
        advertencia_tb30.Name = "advertencia_tb30"
        advertencia_tb30.Size = New System.Drawing.Size(24, 24)
        advertencia_tb30.TabIndex = 136
        advertencia_tb30.TabStop = False
        advertencia_tb30.Visible = False
        advertencia_tb29.Image = CType(recursos.GetObject("advertencia_tb29.Image"), System.Drawing.Image)
        advertencia_tb29.Location = New System.Drawing.Point(768, 276)
        advertencia_tb29.Name = "advertencia_tb29"
        advertencia_tb29.Size = New System.Drawing.Size(24, 24)
        advertencia_tb29.TabIndex = 135
        advertencia_tb29.TabStop = False
        advertencia_tb29.Visible = False
        advertencia_tb28.Image = CType(recursos.GetObject("advertencia_tb28.Image"), System.Drawing.Image)
        advertencia_tb28.Location = New System.Drawing.Point(768, 240)
        advertencia_tb28.Name = "advertencia_tb28"
    End Sub
End Class
