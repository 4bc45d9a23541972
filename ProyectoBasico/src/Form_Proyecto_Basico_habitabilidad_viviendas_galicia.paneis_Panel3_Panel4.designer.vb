Partial Public Class Form_Proyecto_Basico_habitabilidad_viviendas_galicia
    Inherits formulario_resx.form_resx

#Region "Código generado por el Diseñador de Windows Forms "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_Proyecto_Basico_habitabilidad_viviendas_galicia))
        '
        'Panel3
        '
        Panel3.Location = New System.Drawing.Point(8, 32)
        Panel3.Name = "Panel3"
        Panel3.Size = New System.Drawing.Size(817, 520)
        Panel3.TabIndex = 193
        '
        'advertencia_rb10
        '
        advertencia_rb10.Image = CType(resources.GetObject("advertencia_rb10.Image"), System.Drawing.Image)
        advertencia_rb10.Location = New System.Drawing.Point(772, 364)
        advertencia_rb10.Name = "advertencia_rb10"
        advertencia_rb10.Size = New System.Drawing.Size(24, 24)
        advertencia_rb10.TabIndex = 137
        advertencia_rb10.TabStop = False
        advertencia_rb10.Visible = False
        '
        'advertencia_rb9
        '
        advertencia_rb9.Image = CType(resources.GetObject("advertencia_rb9.Image"), System.Drawing.Image)
        advertencia_rb9.Location = New System.Drawing.Point(772, 316)
        advertencia_rb9.Name = "advertencia_rb9"
        advertencia_rb9.Size = New System.Drawing.Size(24, 24)
        advertencia_rb9.TabIndex = 136
        advertencia_rb9.TabStop = False
        advertencia_rb9.Visible = False
        '
        'advertencia_rb8
        '
        advertencia_rb8.Image = CType(resources.GetObject("advertencia_rb8.Image"), System.Drawing.Image)
        advertencia_rb8.Location = New System.Drawing.Point(772, 256)
        advertencia_rb8.Name = "advertencia_rb8"
        advertencia_rb8.Size = New System.Drawing.Size(24, 24)
        advertencia_rb8.TabIndex = 135
        advertencia_rb8.TabStop = False
        advertencia_rb8.Visible = False
        '
        'advertencia_rb7
        '
        advertencia_rb7.Image = CType(resources.GetObject("advertencia_rb7.Image"), System.Drawing.Image)
        advertencia_rb7.Location = New System.Drawing.Point(772, 224)
        advertencia_rb7.Name = "advertencia_rb7"
        advertencia_rb7.Size = New System.Drawing.Size(24, 24)
        advertencia_rb7.TabIndex = 134
        advertencia_rb7.TabStop = False
        advertencia_rb7.Visible = False
        '
        'advertencia_rb6
        '
        advertencia_rb6.Image = CType(resources.GetObject("advertencia_rb6.Image"), System.Drawing.Image)
        advertencia_rb6.Location = New System.Drawing.Point(772, 188)
        advertencia_rb6.Name = "advertencia_rb6"
        advertencia_rb6.Size = New System.Drawing.Size(24, 24)
        advertencia_rb6.TabIndex = 133
        advertencia_rb6.TabStop = False
        advertencia_rb6.Visible = False
        '
        'advertencia_rb5
        '
        advertencia_rb5.Image = CType(resources.GetObject("advertencia_rb5.Image"), System.Drawing.Image)
        advertencia_rb5.Location = New System.Drawing.Point(772, 156)
        advertencia_rb5.Name = "advertencia_rb5"
        advertencia_rb5.Size = New System.Drawing.Size(24, 24)
        advertencia_rb5.TabIndex = 132
        advertencia_rb5.TabStop = False
        advertencia_rb5.Visible = False
        '
        'advertencia_tb20
        '
        advertencia_tb20.Image = CType(resources.GetObject("advertencia_tb20.Image"), System.Drawing.Image)
        advertencia_tb20.Location = New System.Drawing.Point(772, 420)
        advertencia_tb20.Name = "advertencia_tb20"
        advertencia_tb20.Size = New System.Drawing.Size(24, 24)
        advertencia_tb20.TabIndex = 131
        advertencia_tb20.TabStop = False
        advertencia_tb20.Visible = False
        '
        'advertencia_tb19
        '
        advertencia_tb19.Image = CType(resources.GetObject("advertencia_tb19.Image"), System.Drawing.Image)
        advertencia_tb19.Location = New System.Drawing.Point(772, 56)
        advertencia_tb19.Name = "advertencia_tb19"
        advertencia_tb19.Size = New System.Drawing.Size(24, 24)
        advertencia_tb19.TabIndex = 130
        advertencia_tb19.TabStop = False
        advertencia_tb19.Visible = False
        '
        'advertencia_tb18
        '
        advertencia_tb18.Image = CType(resources.GetObject("advertencia_tb18.Image"), System.Drawing.Image)
        advertencia_tb18.Location = New System.Drawing.Point(772, 24)
        advertencia_tb18.Name = "advertencia_tb18"
        advertencia_tb18.Size = New System.Drawing.Size(24, 24)
        advertencia_tb18.TabIndex = 129
        advertencia_tb18.TabStop = False
        advertencia_tb18.Visible = False
        '
        'Panel51
        '
        Panel51.Controls.Add(rd_no_8)
        Panel51.Controls.Add(rd_si_8)
        Panel51.Location = New System.Drawing.Point(592, 256)
        Panel51.Name = "Panel51"
        Panel51.Size = New System.Drawing.Size(168, 24)
        Panel51.TabIndex = 72
        '
        'rd_no_8
        '
        rd_no_8.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        rd_no_8.ButtonColor = System.Drawing.SystemColors.Control
        rd_no_8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        rd_no_8.Location = New System.Drawing.Point(104, 0)
        rd_no_8.Name = "rd_no_8"
        rd_no_8.Size = New System.Drawing.Size(48, 17)
        rd_no_8.TabIndex = 38
        rd_no_8.Text = "No"
        '
        'rd_si_8
        '
        rd_si_8.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        rd_si_8.ButtonColor = System.Drawing.SystemColors.Control
        rd_si_8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        rd_si_8.Location = New System.Drawing.Point(24, 0)
        rd_si_8.Name = "rd_si_8"
        rd_si_8.Size = New System.Drawing.Size(48, 17)
        rd_si_8.TabIndex = 37
        rd_si_8.Text = "Si"
        '
        'Panel50
        '
        Panel50.Controls.Add(rd_no_7)
        Panel50.Controls.Add(rd_si_7)
        Panel50.Location = New System.Drawing.Point(592, 224)
        Panel50.Name = "Panel50"
        Panel50.Size = New System.Drawing.Size(168, 24)
        Panel50.TabIndex = 71
        '
        'rd_no_7
        '
        rd_no_7.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        rd_no_7.ButtonColor = System.Drawing.SystemColors.Control
        rd_no_7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        rd_no_7.Location = New System.Drawing.Point(104, 0)
        rd_no_7.Name = "rd_no_7"
        rd_no_7.Size = New System.Drawing.Size(48, 17)
        rd_no_7.TabIndex = 38
        rd_no_7.Text = "No"
        '
        'rd_si_7
        '
        rd_si_7.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        rd_si_7.ButtonColor = System.Drawing.SystemColors.Control
        rd_si_7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        rd_si_7.Location = New System.Drawing.Point(24, 0)
        rd_si_7.Name = "rd_si_7"
        rd_si_7.Size = New System.Drawing.Size(48, 17)
        rd_si_7.TabIndex = 37
        rd_si_7.Text = "Si"
        '
        'Panel49
        '
        Panel49.Controls.Add(rd_no_6)
        Panel49.Controls.Add(rd_si_6)
        Panel49.Location = New System.Drawing.Point(592, 188)
        Panel49.Name = "Panel49"
        Panel49.Size = New System.Drawing.Size(168, 24)
        Panel49.TabIndex = 70
        '
        'rd_no_6
        '
        rd_no_6.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        rd_no_6.ButtonColor = System.Drawing.SystemColors.Control
        rd_no_6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        rd_no_6.Location = New System.Drawing.Point(104, 0)
        rd_no_6.Name = "rd_no_6"
        rd_no_6.Size = New System.Drawing.Size(48, 17)
        rd_no_6.TabIndex = 38
        rd_no_6.Text = "No"
        '
        'rd_si_6
        '
        rd_si_6.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        rd_si_6.ButtonColor = System.Drawing.SystemColors.Control
        rd_si_6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        rd_si_6.Location = New System.Drawing.Point(24, 0)
        rd_si_6.Name = "rd_si_6"
        rd_si_6.Size = New System.Drawing.Size(48, 17)
        rd_si_6.TabIndex = 37
        rd_si_6.Text = "Si"
        '
        'Panel48
        '
        Panel48.Controls.Add(rd_no_5)
        Panel48.Controls.Add(rd_si_5)
        Panel48.Location = New System.Drawing.Point(592, 156)
        Panel48.Name = "Panel48"
        Panel48.Size = New System.Drawing.Size(168, 24)
        Panel48.TabIndex = 69
        '
        'rd_no_5
        '
        rd_no_5.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        rd_no_5.ButtonColor = System.Drawing.SystemColors.Control
        rd_no_5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        rd_no_5.Location = New System.Drawing.Point(104, 0)
        rd_no_5.Name = "rd_no_5"
        rd_no_5.Size = New System.Drawing.Size(48, 17)
        rd_no_5.TabIndex = 38
        rd_no_5.Text = "No"
        '
        'rd_si_5
        '
        rd_si_5.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        rd_si_5.ButtonColor = System.Drawing.SystemColors.Control
        rd_si_5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        rd_si_5.Location = New System.Drawing.Point(24, 0)
        rd_si_5.Name = "rd_si_5"
        rd_si_5.Size = New System.Drawing.Size(48, 17)
        rd_si_5.TabIndex = 37
        rd_si_5.Text = "Si"
        '
        'Panel17
        '
        Panel17.Controls.Add(rd_no_10)
        Panel17.Controls.Add(rd_si_10)
        Panel17.Location = New System.Drawing.Point(592, 364)
        Panel17.Name = "Panel17"
        Panel17.Size = New System.Drawing.Size(168, 24)
        Panel17.TabIndex = 68
        '
        'rd_no_10
        '
        rd_no_10.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        rd_no_10.ButtonColor = System.Drawing.SystemColors.Control
        rd_no_10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        rd_no_10.Location = New System.Drawing.Point(104, 0)
        rd_no_10.Name = "rd_no_10"
        rd_no_10.Size = New System.Drawing.Size(48, 17)
        rd_no_10.TabIndex = 38
        rd_no_10.Text = "No"
        '
        'rd_si_10
        '
        rd_si_10.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        rd_si_10.ButtonColor = System.Drawing.SystemColors.Control
        rd_si_10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        rd_si_10.Location = New System.Drawing.Point(24, 0)
        rd_si_10.Name = "rd_si_10"
        rd_si_10.Size = New System.Drawing.Size(48, 17)
        rd_si_10.TabIndex = 37
        rd_si_10.Text = "Si"
        '
        'Panel16
        '
        Panel16.Controls.Add(rd_no_9)
        Panel16.Controls.Add(rd_si_9)
        Panel16.Location = New System.Drawing.Point(592, 316)
        Panel16.Name = "Panel16"
        Panel16.Size = New System.Drawing.Size(168, 24)
        Panel16.TabIndex = 67
        '
        'rd_no_9
        '
        rd_no_9.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        rd_no_9.ButtonColor = System.Drawing.SystemColors.Control
        rd_no_9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        rd_no_9.Location = New System.Drawing.Point(104, 0)
        rd_no_9.Name = "rd_no_9"
        rd_no_9.Size = New System.Drawing.Size(48, 17)
        rd_no_9.TabIndex = 38
        rd_no_9.Text = "No"
        '
        'rd_si_9
        '
        rd_si_9.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        rd_si_9.ButtonColor = System.Drawing.SystemColors.Control
        rd_si_9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        rd_si_9.Location = New System.Drawing.Point(24, 0)
        rd_si_9.Name = "rd_si_9"
        rd_si_9.Size = New System.Drawing.Size(48, 17)
        rd_si_9.TabIndex = 37
        rd_si_9.Text = "Si"
        '
        'Label254
        '
        Label254.Location = New System.Drawing.Point(24, 264)
        Label254.Name = "Label254"
        Label254.Size = New System.Drawing.Size(304, 20)
        Label254.TabIndex = 57
        Label254.Text = "Superf. mínima de ventilación"
        '
        'Label253
        '
        Label253.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label253.Location = New System.Drawing.Point(344, 256)
        Label253.Name = "Label253"
        Label253.Size = New System.Drawing.Size(232, 24)
        Label253.TabIndex = 56
        Label253.Text = "50% de la iluminación"
        Label253.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label251
        '
        Label251.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label251.Location = New System.Drawing.Point(344, 188)
        Label251.Name = "Label251"
        Label251.Size = New System.Drawing.Size(232, 24)
        Label251.TabIndex = 54
        Label251.Text = "1/3 de la iluminación"
        Label251.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label252
        '
        Label252.Location = New System.Drawing.Point(24, 196)
        Label252.Name = "Label252"
        Label252.Size = New System.Drawing.Size(304, 16)
        Label252.TabIndex = 52
        Label252.Text = "Superficie mínima de ventilación"
        '
        'Label250
        '
        Label250.Location = New System.Drawing.Point(24, 56)
        Label250.Name = "Label250"
        Label250.Size = New System.Drawing.Size(304, 32)
        Label250.TabIndex = 51
        Label250.Text = "Si la profundidad es como máximo 1,5  veces el ancho de la pieza"
        '
        'Label249
        '
        Label249.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label249.Location = New System.Drawing.Point(344, 56)
        Label249.Name = "Label249"
        Label249.Size = New System.Drawing.Size(232, 24)
        Label249.TabIndex = 50
        Label249.Text = "Posible>7,50 m"
        Label249.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tb_hab_26
        '
        tb_hab_26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        tb_hab_26.Location = New System.Drawing.Point(584, 56)
        tb_hab_26.Name = "tb_hab_26"
        tb_hab_26.Size = New System.Drawing.Size(172, 24)
        tb_hab_26.TabIndex = 49
        tb_hab_26.Text = ""
        '
        'Label65
        '
        Label65.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label65.Location = New System.Drawing.Point(344, 412)
        Label65.Name = "Label65"
        Label65.Size = New System.Drawing.Size(232, 40)
        Label65.TabIndex = 48
        Label65.Text = "20 m³/h por cada m²de superficie útil"
        Label65.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tb_hab_33
        '
        tb_hab_33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        tb_hab_33.Location = New System.Drawing.Point(584, 412)
        tb_hab_33.Multiline = True
        tb_hab_33.Name = "tb_hab_33"
        tb_hab_33.Size = New System.Drawing.Size(172, 40)
        tb_hab_33.TabIndex = 47
        tb_hab_33.Text = ""
        '
        'Label66
        '
        Label66.Location = New System.Drawing.Point(24, 416)
        Label66.Name = "Label66"
        Label66.Size = New System.Drawing.Size(304, 32)
        Label66.TabIndex = 46
        Label66.Text = "En cocina-estar-comedor conjunto ventilación reforzada que garantice la extracció" & _
        "n de al menos"
        '
        'Label60
        '
        Label60.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label60.Location = New System.Drawing.Point(344, 360)
        Label60.Name = "Label60"
        Label60.Size = New System.Drawing.Size(232, 40)
        Label60.TabIndex = 45
        Label60.Text = "SI"
        Label60.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label61
        '
        Label61.Location = New System.Drawing.Point(24, 368)
        Label61.Name = "Label61"
        Label61.Size = New System.Drawing.Size(304, 32)
        Label61.TabIndex = 43
        Label61.Text = "Conducto vertical activado estáticamente obligatorio en cocina"
        '
        'Label62
        '
        Label62.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label62.Location = New System.Drawing.Point(344, 308)
        Label62.Name = "Label62"
        Label62.Size = New System.Drawing.Size(232, 40)
        Label62.TabIndex = 42
        Label62.Text = "SI"
        Label62.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label63
        '
        Label63.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label63.Location = New System.Drawing.Point(16, 288)
        Label63.Name = "Label63"
        Label63.Size = New System.Drawing.Size(740, 16)
        Label63.TabIndex = 40
        Label63.Text = "Ventilación estática"
        Label63.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label64
        '
        Label64.Location = New System.Drawing.Point(24, 312)
        Label64.Name = "Label64"
        Label64.Size = New System.Drawing.Size(304, 48)
        Label64.TabIndex = 39
        Label64.Text = "Vent. de aseos, cuartos de baño y despensas posible a través de conductos vertica" & _
        "les activados estáticamente"
        '
        'Label58
        '
        Label58.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label58.Location = New System.Drawing.Point(344, 220)
        Label58.Name = "Label58"
        Label58.Size = New System.Drawing.Size(232, 28)
        Label58.TabIndex = 38
        Label58.Text = ">=1/6 de la sup. útil."
        Label58.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label59
        '
        Label59.Location = New System.Drawing.Point(24, 224)
        Label59.Name = "Label59"
        Label59.Size = New System.Drawing.Size(304, 32)
        Label59.TabIndex = 36
        Label59.Text = "Superf. hueco de vent. e ilum. si prof. de la pieza>7,50 m. "
        '
        'Label54
        '
        Label54.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label54.Location = New System.Drawing.Point(344, 152)
        Label54.Name = "Label54"
        Label54.Size = New System.Drawing.Size(232, 32)
        Label54.TabIndex = 35
        Label54.Text = ">=1/10 de la sup. útil."
        Label54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label55
        '
        Label55.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label55.Location = New System.Drawing.Point(16, 128)
        Label55.Name = "Label55"
        Label55.Size = New System.Drawing.Size(740, 16)
        Label55.TabIndex = 33
        Label55.Text = "Superficies mínimas"
        Label55.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label56
        '
        Label56.Location = New System.Drawing.Point(24, 152)
        Label56.Name = "Label56"
        Label56.Size = New System.Drawing.Size(304, 32)
        Label56.TabIndex = 32
        Label56.Text = "Vent. e Ilum. directa al exterior por hueco de superficie."
        '
        'Label57
        '
        Label57.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label57.Location = New System.Drawing.Point(8, 104)
        Label57.Name = "Label57"
        Label57.Size = New System.Drawing.Size(392, 16)
        Label57.TabIndex = 31
        Label57.Text = "Iluminación y ventilación de las piezas"
        '
        'Label51
        '
        Label51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label51.Location = New System.Drawing.Point(344, 24)
        Label51.Name = "Label51"
        Label51.Size = New System.Drawing.Size(232, 24)
        Label51.TabIndex = 30
        Label51.Text = "Máximo= 7,50 m. "
        Label51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tb_hab_25
        '
        tb_hab_25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        tb_hab_25.Location = New System.Drawing.Point(584, 24)
        tb_hab_25.Name = "tb_hab_25"
        tb_hab_25.Size = New System.Drawing.Size(172, 24)
        tb_hab_25.TabIndex = 29
        tb_hab_25.Text = ""
        '
        'Label52
        '
        Label52.Location = New System.Drawing.Point(24, 32)
        Label52.Name = "Label52"
        Label52.Size = New System.Drawing.Size(312, 16)
        Label52.TabIndex = 28
        Label52.Text = "Ortogonal a la fuente de iluminación y ventilación. "
        '
        'Label53
        '
        Label53.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label53.Location = New System.Drawing.Point(16, 8)
        Label53.Name = "Label53"
        Label53.Size = New System.Drawing.Size(740, 16)
        Label53.TabIndex = 27
        Label53.Text = "Profundidad máxima de las piezas"
        Label53.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel4
        '
        Panel4.AutoScroll = True
        Panel4.Controls.Add(advertencia_rb17)
        Panel4.Controls.Add(advertencia_rb16)
        Panel4.Controls.Add(advertencia_rb15)
        Panel4.Controls.Add(advertencia_rb14)
        Panel4.Controls.Add(advertencia_rb13)
        Panel4.Controls.Add(advertencia_rb12)
        Panel4.Controls.Add(advertencia_rb11)
        Panel4.Controls.Add(advertencia_tb23)
        Panel4.Controls.Add(advertencia_tb22)
        Panel4.Controls.Add(advertencia_tb21)
        Panel4.Controls.Add(Panel57)
        Panel4.Controls.Add(Panel56)
        Panel4.Controls.Add(Panel55)
        Panel4.Controls.Add(Panel54)
        Panel4.Controls.Add(Panel53)
        Panel4.Controls.Add(Panel52)
        Panel4.Controls.Add(Panel18)
        Panel4.Controls.Add(Label255)
        Panel4.Controls.Add(Label256)
        Panel4.Controls.Add(Label85)
        Panel4.Controls.Add(Label86)
        Panel4.Controls.Add(Label78)
        Panel4.Controls.Add(Label79)
        Panel4.Controls.Add(Label80)
        Panel4.Controls.Add(tb_hab_41)
        Panel4.Controls.Add(Label81)
        Panel4.Controls.Add(Label82)
        Panel4.Controls.Add(Label83)
        Panel4.Controls.Add(Label84)
        Panel4.Controls.Add(Label76)
        Panel4.Controls.Add(Label77)
        Panel4.Controls.Add(Label74)
        Panel4.Controls.Add(Label75)
        Panel4.Controls.Add(Label72)
        Panel4.Controls.Add(tb_hab_36)
        Panel4.Controls.Add(Label73)
        Panel4.Controls.Add(Label70)
        Panel4.Controls.Add(tb_hab_35)
        Panel4.Controls.Add(Label71)
        Panel4.Controls.Add(Label67)
        Panel4.Controls.Add(Label68)
        Panel4.Controls.Add(Label69)
        Panel4.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Panel4.Location = New System.Drawing.Point(8, 32)
        Panel4.Name = "Panel4"
        Panel4.Size = New System.Drawing.Size(817, 520)
        Panel4.TabIndex = 194
        '
        'advertencia_rb17
        '
        advertencia_rb17.Image = CType(resources.GetObject("advertencia_rb17.Image"), System.Drawing.Image)
        advertencia_rb17.Location = New System.Drawing.Point(768, 420)
        advertencia_rb17.Name = "advertencia_rb17"
        advertencia_rb17.Size = New System.Drawing.Size(24, 24)
        advertencia_rb17.TabIndex = 140
        advertencia_rb17.TabStop = False
        advertencia_rb17.Visible = False
        '
        'advertencia_rb16
        '
        advertencia_rb16.Image = CType(resources.GetObject("advertencia_rb16.Image"), System.Drawing.Image)
        advertencia_rb16.Location = New System.Drawing.Point(768, 380)
        advertencia_rb16.Name = "advertencia_rb16"
        advertencia_rb16.Size = New System.Drawing.Size(24, 24)
        advertencia_rb16.TabIndex = 139
        advertencia_rb16.TabStop = False
        advertencia_rb16.Visible = False
        '
        'advertencia_rb15
        '
        advertencia_rb15.Image = CType(resources.GetObject("advertencia_rb15.Image"), System.Drawing.Image)
        advertencia_rb15.Location = New System.Drawing.Point(768, 300)
        advertencia_rb15.Name = "advertencia_rb15"
        advertencia_rb15.Size = New System.Drawing.Size(24, 24)
        advertencia_rb15.TabIndex = 138
        advertencia_rb15.TabStop = False
        advertencia_rb15.Visible = False
        '
        'advertencia_rb14
        '
        advertencia_rb14.Image = CType(resources.GetObject("advertencia_rb14.Image"), System.Drawing.Image)
        advertencia_rb14.Location = New System.Drawing.Point(768, 248)
        advertencia_rb14.Name = "advertencia_rb14"
        advertencia_rb14.Size = New System.Drawing.Size(24, 24)
        advertencia_rb14.TabIndex = 137
        advertencia_rb14.TabStop = False
        advertencia_rb14.Visible = False
        '
        'advertencia_rb13
        '
        advertencia_rb13.Image = CType(resources.GetObject("advertencia_rb13.Image"), System.Drawing.Image)
        advertencia_rb13.Location = New System.Drawing.Point(768, 200)
        advertencia_rb13.Name = "advertencia_rb13"
        advertencia_rb13.Size = New System.Drawing.Size(24, 24)
        advertencia_rb13.TabIndex = 136
        advertencia_rb13.TabStop = False
        advertencia_rb13.Visible = False
        '
        'advertencia_rb12
        '
        advertencia_rb12.Image = CType(resources.GetObject("advertencia_rb12.Image"), System.Drawing.Image)
        advertencia_rb12.Location = New System.Drawing.Point(768, 156)
        advertencia_rb12.Name = "advertencia_rb12"
        advertencia_rb12.Size = New System.Drawing.Size(24, 24)
        advertencia_rb12.TabIndex = 135
        advertencia_rb12.TabStop = False
        advertencia_rb12.Visible = False
        '
        'advertencia_rb11
        '
        advertencia_rb11.Image = CType(resources.GetObject("advertencia_rb11.Image"), System.Drawing.Image)
        advertencia_rb11.Location = New System.Drawing.Point(768, 36)
        advertencia_rb11.Name = "advertencia_rb11"
        advertencia_rb11.Size = New System.Drawing.Size(24, 24)
        advertencia_rb11.TabIndex = 134
        advertencia_rb11.TabStop = False
        advertencia_rb11.Visible = False
        '
        'advertencia_tb23
        '
        advertencia_tb23.Image = CType(resources.GetObject("advertencia_tb23.Image"), System.Drawing.Image)
        advertencia_tb23.Location = New System.Drawing.Point(768, 340)
        advertencia_tb23.Name = "advertencia_tb23"
        advertencia_tb23.Size = New System.Drawing.Size(24, 24)
        advertencia_tb23.TabIndex = 133
        advertencia_tb23.TabStop = False
        advertencia_tb23.Visible = False
        '
        'advertencia_tb22
        '
        advertencia_tb22.Image = CType(resources.GetObject("advertencia_tb22.Image"), System.Drawing.Image)
        advertencia_tb22.Location = New System.Drawing.Point(768, 116)
        advertencia_tb22.Name = "advertencia_tb22"
        advertencia_tb22.Size = New System.Drawing.Size(24, 24)
        advertencia_tb22.TabIndex = 132
        advertencia_tb22.TabStop = False
        advertencia_tb22.Visible = False
        '
        'advertencia_tb21
        '
        advertencia_tb21.Image = CType(resources.GetObject("advertencia_tb21.Image"), System.Drawing.Image)
        advertencia_tb21.Location = New System.Drawing.Point(768, 76)
        advertencia_tb21.Name = "advertencia_tb21"
        advertencia_tb21.Size = New System.Drawing.Size(24, 24)
        advertencia_tb21.TabIndex = 131
        advertencia_tb21.TabStop = False
        advertencia_tb21.Visible = False
        '
        'Panel57
        '
        Panel57.Controls.Add(rd_no_17)
        Panel57.Controls.Add(rd_si_17)
        Panel57.Location = New System.Drawing.Point(584, 420)
        Panel57.Name = "Panel57"
        Panel57.Size = New System.Drawing.Size(168, 24)
        Panel57.TabIndex = 81
        '
        'rd_no_17
        '
        rd_no_17.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        rd_no_17.ButtonColor = System.Drawing.SystemColors.Control
        rd_no_17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        rd_no_17.Location = New System.Drawing.Point(104, 0)
        rd_no_17.Name = "rd_no_17"
        rd_no_17.Size = New System.Drawing.Size(48, 17)
        rd_no_17.TabIndex = 38
        rd_no_17.Text = "No"
        '
        'rd_si_17
        '
        rd_si_17.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        rd_si_17.ButtonColor = System.Drawing.SystemColors.Control
        rd_si_17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        rd_si_17.Location = New System.Drawing.Point(24, 0)
        rd_si_17.Name = "rd_si_17"
        rd_si_17.Size = New System.Drawing.Size(48, 17)
        rd_si_17.TabIndex = 37
        rd_si_17.Text = "Si"
        '
        'Panel56
        '
        Panel56.Controls.Add(rd_no_16)
        Panel56.Controls.Add(rd_si_16)
        Panel56.Location = New System.Drawing.Point(584, 380)
        Panel56.Name = "Panel56"
        Panel56.Size = New System.Drawing.Size(168, 24)
        Panel56.TabIndex = 80
        '
        'rd_no_16
        '
        rd_no_16.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        rd_no_16.ButtonColor = System.Drawing.SystemColors.Control
        rd_no_16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        rd_no_16.Location = New System.Drawing.Point(104, 0)
        rd_no_16.Name = "rd_no_16"
        rd_no_16.Size = New System.Drawing.Size(48, 17)
        rd_no_16.TabIndex = 38
        rd_no_16.Text = "No"
        '
        'rd_si_16
        '
        rd_si_16.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        rd_si_16.ButtonColor = System.Drawing.SystemColors.Control
        rd_si_16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        rd_si_16.Location = New System.Drawing.Point(24, 0)
        rd_si_16.Name = "rd_si_16"
        rd_si_16.Size = New System.Drawing.Size(48, 17)
        rd_si_16.TabIndex = 37
        rd_si_16.Text = "Si"
        '
        'Panel55
        '
        Panel55.Controls.Add(rd_no_14)
        Panel55.Controls.Add(rd_si_14)
        Panel55.Location = New System.Drawing.Point(584, 244)
        Panel55.Name = "Panel55"
        Panel55.Size = New System.Drawing.Size(168, 24)
        Panel55.TabIndex = 79
        '
        'rd_no_14
        '
        rd_no_14.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        rd_no_14.ButtonColor = System.Drawing.SystemColors.Control
        rd_no_14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        rd_no_14.Location = New System.Drawing.Point(104, 0)
        rd_no_14.Name = "rd_no_14"
        rd_no_14.Size = New System.Drawing.Size(48, 17)
        rd_no_14.TabIndex = 38
        rd_no_14.Text = "No"
        '
        'rd_si_14
        '
        rd_si_14.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        rd_si_14.ButtonColor = System.Drawing.SystemColors.Control
        rd_si_14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        rd_si_14.Location = New System.Drawing.Point(24, 0)
        rd_si_14.Name = "rd_si_14"
        rd_si_14.Size = New System.Drawing.Size(48, 17)
        rd_si_14.TabIndex = 37
        rd_si_14.Text = "Si"
        '
        'Panel54
        '
        Panel54.Controls.Add(rd_no_13)
        Panel54.Controls.Add(rd_si_13)
        Panel54.Location = New System.Drawing.Point(584, 200)
        Panel54.Name = "Panel54"
        Panel54.Size = New System.Drawing.Size(168, 24)
        Panel54.TabIndex = 78
        '
        'rd_no_13
        '
        rd_no_13.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        rd_no_13.ButtonColor = System.Drawing.SystemColors.Control
        rd_no_13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        rd_no_13.Location = New System.Drawing.Point(104, 0)
        rd_no_13.Name = "rd_no_13"
        rd_no_13.Size = New System.Drawing.Size(48, 17)
        rd_no_13.TabIndex = 38
        rd_no_13.Text = "No"
        '
        'rd_si_13
        '
        rd_si_13.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        rd_si_13.ButtonColor = System.Drawing.SystemColors.Control
        rd_si_13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        rd_si_13.Location = New System.Drawing.Point(24, 0)
        rd_si_13.Name = "rd_si_13"
        rd_si_13.Size = New System.Drawing.Size(48, 17)
        rd_si_13.TabIndex = 37
        rd_si_13.Text = "Si"
        '
        'Panel53
        '
        Panel53.Controls.Add(rd_no_12)
        Panel53.Controls.Add(rd_si_12)
        Panel53.Location = New System.Drawing.Point(584, 156)
        Panel53.Name = "Panel53"
        Panel53.Size = New System.Drawing.Size(168, 24)
        Panel53.TabIndex = 77
        '
        'rd_no_12
        '
        rd_no_12.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        rd_no_12.ButtonColor = System.Drawing.SystemColors.Control
        rd_no_12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        rd_no_12.Location = New System.Drawing.Point(104, 0)
        rd_no_12.Name = "rd_no_12"
        rd_no_12.Size = New System.Drawing.Size(48, 17)
        rd_no_12.TabIndex = 38
        rd_no_12.Text = "No"
        '
        'rd_si_12
        '
        rd_si_12.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        rd_si_12.ButtonColor = System.Drawing.SystemColors.Control
        rd_si_12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        rd_si_12.Location = New System.Drawing.Point(24, 0)
        rd_si_12.Name = "rd_si_12"
        rd_si_12.Size = New System.Drawing.Size(48, 17)
        rd_si_12.TabIndex = 37
        rd_si_12.Text = "Si"
        '
        'Panel52
        '
        Panel52.Controls.Add(rd_no_11)
        Panel52.Controls.Add(rd_si_11)
        Panel52.Location = New System.Drawing.Point(584, 36)
        Panel52.Name = "Panel52"
        Panel52.Size = New System.Drawing.Size(168, 24)
        Panel52.TabIndex = 76
        '
        'rd_no_11
        '
        rd_no_11.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        rd_no_11.ButtonColor = System.Drawing.SystemColors.Control
        rd_no_11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        rd_no_11.Location = New System.Drawing.Point(104, 0)
        rd_no_11.Name = "rd_no_11"
        rd_no_11.Size = New System.Drawing.Size(48, 17)
        rd_no_11.TabIndex = 38
        rd_no_11.Text = "No"
        '
        'rd_si_11
        '
        rd_si_11.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        rd_si_11.ButtonColor = System.Drawing.SystemColors.Control
        rd_si_11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        rd_si_11.Location = New System.Drawing.Point(24, 0)
        rd_si_11.Name = "rd_si_11"
        rd_si_11.Size = New System.Drawing.Size(48, 17)
        rd_si_11.TabIndex = 37
        rd_si_11.Text = "Si"
        '
        'Panel18
        '
        Panel18.Controls.Add(rd_no_15)
        Panel18.Controls.Add(rd_si_15)
        Panel18.Location = New System.Drawing.Point(584, 300)
        Panel18.Name = "Panel18"
        Panel18.Size = New System.Drawing.Size(168, 24)
        Panel18.TabIndex = 75
        '
        'rd_no_15
        '
        rd_no_15.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        rd_no_15.ButtonColor = System.Drawing.SystemColors.Control
        rd_no_15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        rd_no_15.Location = New System.Drawing.Point(104, 0)
        rd_no_15.Name = "rd_no_15"
        rd_no_15.Size = New System.Drawing.Size(48, 17)
        rd_no_15.TabIndex = 38
        rd_no_15.Text = "No"
        '
        'rd_si_15
        '
        rd_si_15.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        rd_si_15.ButtonColor = System.Drawing.SystemColors.Control
        rd_si_15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        rd_si_15.Location = New System.Drawing.Point(24, 0)
        rd_si_15.Name = "rd_si_15"
        rd_si_15.Size = New System.Drawing.Size(48, 17)
        rd_si_15.TabIndex = 37
        rd_si_15.Text = "Si"
        '
        'Label255
        '
        Label255.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label255.Location = New System.Drawing.Point(336, 240)
        Label255.Name = "Label255"
        Label255.Size = New System.Drawing.Size(232, 32)
        Label255.TabIndex = 74
        Label255.Text = "50% de la iluminación"
        Label255.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label256
        '
        Label256.Location = New System.Drawing.Point(16, 248)
        Label256.Name = "Label256"
        Label256.Size = New System.Drawing.Size(304, 24)
        Label256.TabIndex = 72
        Label256.Text = " Superficie mínima de ventilación"
        '
        'Label85
        '
        Label85.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    End Sub
#End Region
End Class
