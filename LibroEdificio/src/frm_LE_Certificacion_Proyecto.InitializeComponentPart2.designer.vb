Partial Public Class frm_LE_Certificacion_Proyecto
    Inherits formulario_resx.form_resx

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()

        Me.ccf_edif_15.Items.AddRange(New Object() {"", "A", "C", "Otro"})
        Me.ccf_edif_15.Location = New System.Drawing.Point(4, 390)
        Me.ccf_edif_15.Name = "ccf_edif_15"
        Me.ccf_edif_15.Size = New System.Drawing.Size(74, 24)
        Me.ccf_edif_15.TabIndex = 14
        Me.ccf_edif_15.Tag = "8"
        '
        'ccf_edif_14
        '
        Me.ccf_edif_14.BorderColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ccf_edif_14.ButtonColor = System.Drawing.SystemColors.Control
        Me.ccf_edif_14.Items.AddRange(New Object() {"", "A", "D", "Otro"})
        Me.ccf_edif_14.Location = New System.Drawing.Point(4, 370)
        Me.ccf_edif_14.Name = "ccf_edif_14"
        Me.ccf_edif_14.Size = New System.Drawing.Size(74, 24)
        Me.ccf_edif_14.TabIndex = 13
        Me.ccf_edif_14.Tag = "7"
        '
        'ccf_edif_13
        '
        Me.ccf_edif_13.BorderColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ccf_edif_13.ButtonColor = System.Drawing.SystemColors.Control
        Me.ccf_edif_13.Items.AddRange(New Object() {"", "Cualquiera"})
        Me.ccf_edif_13.Location = New System.Drawing.Point(4, 348)
        Me.ccf_edif_13.Name = "ccf_edif_13"
        Me.ccf_edif_13.Size = New System.Drawing.Size(74, 24)
        Me.ccf_edif_13.TabIndex = 12
        Me.ccf_edif_13.Tag = "12"
        '
        'ccf_edif_12
        '
        Me.ccf_edif_12.BorderColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ccf_edif_12.ButtonColor = System.Drawing.SystemColors.Control
        Me.ccf_edif_12.Items.AddRange(New Object() {"", "G.N.***"})
        Me.ccf_edif_12.Location = New System.Drawing.Point(4, 322)
        Me.ccf_edif_12.Name = "ccf_edif_12"
        Me.ccf_edif_12.Size = New System.Drawing.Size(74, 24)
        Me.ccf_edif_12.TabIndex = 11
        Me.ccf_edif_12.Tag = "11"
        '
        'ccf_edif_11
        '
        Me.ccf_edif_11.BorderColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ccf_edif_11.ButtonColor = System.Drawing.SystemColors.Control
        Me.ccf_edif_11.Items.AddRange(New Object() {"", "Cualquiera"})
        Me.ccf_edif_11.Location = New System.Drawing.Point(4, 294)
        Me.ccf_edif_11.Name = "ccf_edif_11"
        Me.ccf_edif_11.Size = New System.Drawing.Size(74, 24)
        Me.ccf_edif_11.TabIndex = 10
        Me.ccf_edif_11.Tag = "10"
        '
        'ccf_edif_10
        '
        Me.ccf_edif_10.BorderColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ccf_edif_10.ButtonColor = System.Drawing.SystemColors.Control
        Me.ccf_edif_10.Items.AddRange(New Object() {"", "A", "Otro"})
        Me.ccf_edif_10.Location = New System.Drawing.Point(4, 266)
        Me.ccf_edif_10.Name = "ccf_edif_10"
        Me.ccf_edif_10.Size = New System.Drawing.Size(74, 24)
        Me.ccf_edif_10.TabIndex = 9
        Me.ccf_edif_10.Tag = "9"
        '
        'ccf_edif_9
        '
        Me.ccf_edif_9.BorderColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ccf_edif_9.ButtonColor = System.Drawing.SystemColors.Control
        Me.ccf_edif_9.Items.AddRange(New Object() {"", "A", "C", "Otro"})
        Me.ccf_edif_9.Location = New System.Drawing.Point(4, 242)
        Me.ccf_edif_9.Name = "ccf_edif_9"
        Me.ccf_edif_9.Size = New System.Drawing.Size(74, 24)
        Me.ccf_edif_9.TabIndex = 8
        Me.ccf_edif_9.Tag = "8"
        '
        'ccf_edif_8
        '
        Me.ccf_edif_8.BorderColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ccf_edif_8.ButtonColor = System.Drawing.SystemColors.Control
        Me.ccf_edif_8.Items.AddRange(New Object() {"", "G.N.", "LIQ/GLP **"})
        Me.ccf_edif_8.Location = New System.Drawing.Point(4, 218)
        Me.ccf_edif_8.Name = "ccf_edif_8"
        Me.ccf_edif_8.Size = New System.Drawing.Size(74, 24)
        Me.ccf_edif_8.TabIndex = 7
        Me.ccf_edif_8.Tag = "7"
        '
        'ccf_edif_7
        '
        Me.ccf_edif_7.BorderColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ccf_edif_7.ButtonColor = System.Drawing.SystemColors.Control
        Me.ccf_edif_7.Items.AddRange(New Object() {"", "G.N.", "LIQ/GLP ****"})
        Me.ccf_edif_7.Location = New System.Drawing.Point(4, 188)
        Me.ccf_edif_7.Name = "ccf_edif_7"
        Me.ccf_edif_7.Size = New System.Drawing.Size(74, 24)
        Me.ccf_edif_7.TabIndex = 6
        Me.ccf_edif_7.Tag = "6"
        '
        'ccf_edif_6
        '
        Me.ccf_edif_6.BorderColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ccf_edif_6.ButtonColor = System.Drawing.SystemColors.Control
        Me.ccf_edif_6.Items.AddRange(New Object() {"", "G.N."})
        Me.ccf_edif_6.Location = New System.Drawing.Point(4, 160)
        Me.ccf_edif_6.Name = "ccf_edif_6"
        Me.ccf_edif_6.Size = New System.Drawing.Size(74, 24)
        Me.ccf_edif_6.TabIndex = 5
        Me.ccf_edif_6.Tag = "5"
        '
        'ccf_edif_5
        '
        Me.ccf_edif_5.BorderColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ccf_edif_5.ButtonColor = System.Drawing.SystemColors.Control
        Me.ccf_edif_5.Items.AddRange(New Object() {"", "G.N.****", "Otro tipo de G.N.", "LIQ/GLP**"})
        Me.ccf_edif_5.Location = New System.Drawing.Point(4, 130)
        Me.ccf_edif_5.Name = "ccf_edif_5"
        Me.ccf_edif_5.Size = New System.Drawing.Size(74, 24)
        Me.ccf_edif_5.TabIndex = 4
        Me.ccf_edif_5.Tag = "4"
        '
        'ccf_edif_4
        '
        Me.ccf_edif_4.BorderColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ccf_edif_4.ButtonColor = System.Drawing.SystemColors.Control
        Me.ccf_edif_4.Items.AddRange(New Object() {"", "G.N.****", "Otro tipo de G.N.", "LIQ/GLP**"})
        Me.ccf_edif_4.Location = New System.Drawing.Point(4, 102)
        Me.ccf_edif_4.Name = "ccf_edif_4"
        Me.ccf_edif_4.Size = New System.Drawing.Size(74, 24)
        Me.ccf_edif_4.TabIndex = 3
        Me.ccf_edif_4.Tag = "3"
        '
        'ccf_edif_3
        '
        Me.ccf_edif_3.BorderColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ccf_edif_3.ButtonColor = System.Drawing.SystemColors.Control
        Me.ccf_edif_3.Items.AddRange(New Object() {"", "B", "D", "F"})
        Me.ccf_edif_3.Location = New System.Drawing.Point(4, 72)
        Me.ccf_edif_3.Name = "ccf_edif_3"
        Me.ccf_edif_3.Size = New System.Drawing.Size(74, 24)
        Me.ccf_edif_3.TabIndex = 2
        Me.ccf_edif_3.Tag = "2"
        '
        'ccf_edif_2
        '
        Me.ccf_edif_2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ccf_edif_2.ButtonColor = System.Drawing.SystemColors.Control
        Me.ccf_edif_2.Items.AddRange(New Object() {"", "C", "F", "Otro"})
        Me.ccf_edif_2.Location = New System.Drawing.Point(6, 44)
        Me.ccf_edif_2.Name = "ccf_edif_2"
        Me.ccf_edif_2.Size = New System.Drawing.Size(74, 24)
        Me.ccf_edif_2.TabIndex = 1
        Me.ccf_edif_2.Tag = "1"
        '
        'ccf_edif_1
        '
        Me.ccf_edif_1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ccf_edif_1.ButtonColor = System.Drawing.SystemColors.Control
        Me.ccf_edif_1.Items.AddRange(New Object() {"", "D", "F", "Otro"})
        Me.ccf_edif_1.Location = New System.Drawing.Point(6, 18)
        Me.ccf_edif_1.Name = "ccf_edif_1"
        Me.ccf_edif_1.Size = New System.Drawing.Size(74, 24)
        Me.ccf_edif_1.TabIndex = 0
        Me.ccf_edif_1.Tag = "0"
        '
        'ck_edif_acs_1
        '
        Me.ck_edif_acs_1.Location = New System.Drawing.Point(344, 46)
        Me.ck_edif_acs_1.Name = "ck_edif_acs_1"
        Me.ck_edif_acs_1.Size = New System.Drawing.Size(14, 14)
        Me.ck_edif_acs_1.TabIndex = 71
        Me.ck_edif_acs_1.Tag = "12"
        '
        'ck_edif_acs_2
        '
        Me.ck_edif_acs_2.Location = New System.Drawing.Point(364, 46)
        Me.ck_edif_acs_2.Name = "ck_edif_acs_2"
        Me.ck_edif_acs_2.Size = New System.Drawing.Size(14, 14)
        Me.ck_edif_acs_2.TabIndex = 70
        Me.ck_edif_acs_2.Tag = "13"
        '
        'ck_edif_acs_3
        '
        Me.ck_edif_acs_3.Location = New System.Drawing.Point(378, 46)
        Me.ck_edif_acs_3.Name = "ck_edif_acs_3"
        Me.ck_edif_acs_3.Size = New System.Drawing.Size(14, 14)
        Me.ck_edif_acs_3.TabIndex = 69
        Me.ck_edif_acs_3.Tag = "14"
        '
        'ck_edif_ref_1
        '
        Me.ck_edif_ref_1.Location = New System.Drawing.Point(276, 46)
        Me.ck_edif_ref_1.Name = "ck_edif_ref_1"
        Me.ck_edif_ref_1.Size = New System.Drawing.Size(14, 14)
        Me.ck_edif_ref_1.TabIndex = 68
        Me.ck_edif_ref_1.Tag = "9"
        '
        'ck_edif_ref_2
        '
        Me.ck_edif_ref_2.Location = New System.Drawing.Point(294, 46)
        Me.ck_edif_ref_2.Name = "ck_edif_ref_2"
        Me.ck_edif_ref_2.Size = New System.Drawing.Size(14, 14)
        Me.ck_edif_ref_2.TabIndex = 67
        Me.ck_edif_ref_2.Tag = "10"
        '
        'ck_edif_ref_3
        '
        Me.ck_edif_ref_3.Location = New System.Drawing.Point(308, 46)
        Me.ck_edif_ref_3.Name = "ck_edif_ref_3"
        Me.ck_edif_ref_3.Size = New System.Drawing.Size(14, 14)
        Me.ck_edif_ref_3.TabIndex = 66
        Me.ck_edif_ref_3.Tag = "11"
        '
        'ck_edif_cal_2
        '
        Me.ck_edif_cal_2.Location = New System.Drawing.Point(142, 44)
        Me.ck_edif_cal_2.Name = "ck_edif_cal_2"
        Me.ck_edif_cal_2.Size = New System.Drawing.Size(14, 14)
        Me.ck_edif_cal_2.TabIndex = 65
        Me.ck_edif_cal_2.Tag = "1"
        '
        'ck_edif_cal_3
        '
        Me.ck_edif_cal_3.Location = New System.Drawing.Point(160, 44)
        Me.ck_edif_cal_3.Name = "ck_edif_cal_3"
        Me.ck_edif_cal_3.Size = New System.Drawing.Size(14, 14)
        Me.ck_edif_cal_3.TabIndex = 64
        Me.ck_edif_cal_3.Tag = "2"
        '
        'ck_edif_cal_4
        '
        Me.ck_edif_cal_4.Location = New System.Drawing.Point(176, 44)
        Me.ck_edif_cal_4.Name = "ck_edif_cal_4"
        Me.ck_edif_cal_4.Size = New System.Drawing.Size(14, 14)
        Me.ck_edif_cal_4.TabIndex = 63
        Me.ck_edif_cal_4.Tag = "3"
        '
        'ck_edif_cal_5
        '
        Me.ck_edif_cal_5.Location = New System.Drawing.Point(192, 44)
        Me.ck_edif_cal_5.Name = "ck_edif_cal_5"
        Me.ck_edif_cal_5.Size = New System.Drawing.Size(14, 14)
        Me.ck_edif_cal_5.TabIndex = 62
        Me.ck_edif_cal_5.Tag = "4"
        '
        'ck_edif_cal_6
        '
        Me.ck_edif_cal_6.Location = New System.Drawing.Point(210, 44)
        Me.ck_edif_cal_6.Name = "ck_edif_cal_6"
        Me.ck_edif_cal_6.Size = New System.Drawing.Size(14, 14)
        Me.ck_edif_cal_6.TabIndex = 61
        Me.ck_edif_cal_6.Tag = "5"
        '
        'ck_edif_cal_7
        '
        Me.ck_edif_cal_7.Location = New System.Drawing.Point(224, 44)
        Me.ck_edif_cal_7.Name = "ck_edif_cal_7"
        Me.ck_edif_cal_7.Size = New System.Drawing.Size(14, 14)
        Me.ck_edif_cal_7.TabIndex = 60
        Me.ck_edif_cal_7.Tag = "6"
        '
        'ck_edif_cal_1
        '
        Me.ck_edif_cal_1.Location = New System.Drawing.Point(124, 44)
        Me.ck_edif_cal_1.Name = "ck_edif_cal_1"
        Me.ck_edif_cal_1.Size = New System.Drawing.Size(14, 14)
        Me.ck_edif_cal_1.TabIndex = 59
        Me.ck_edif_cal_1.Tag = "0"
        '
        'lb_edif_calefaccion9
        '
        Me.lb_edif_calefaccion9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_edif_calefaccion9.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lb_edif_calefaccion9.Location = New System.Drawing.Point(106, 309)
        Me.lb_edif_calefaccion9.Name = "lb_edif_calefaccion9"
        Me.lb_edif_calefaccion9.Size = New System.Drawing.Size(298, 18)
        Me.lb_edif_calefaccion9.TabIndex = 14
        Me.lb_edif_calefaccion9.Text = "Rendimiento de la Caldera eléctrica efecto Joule"
        Me.lb_edif_calefaccion9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb_edif_calefaccion4
        '
        Me.lb_edif_calefaccion4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_edif_calefaccion4.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lb_edif_calefaccion4.Location = New System.Drawing.Point(106, 162)
        Me.lb_edif_calefaccion4.Name = "lb_edif_calefaccion4"
        Me.lb_edif_calefaccion4.Size = New System.Drawing.Size(298, 30)
        Me.lb_edif_calefaccion4.TabIndex = 17
        Me.lb_edif_calefaccion4.Text = "Rendimiento de la Caldera individual"
        Me.lb_edif_calefaccion4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb_edif_calefaccion5
        '
        Me.lb_edif_calefaccion5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_edif_calefaccion5.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lb_edif_calefaccion5.Location = New System.Drawing.Point(106, 191)
        Me.lb_edif_calefaccion5.Name = "lb_edif_calefaccion5"
        Me.lb_edif_calefaccion5.Size = New System.Drawing.Size(298, 30)
        Me.lb_edif_calefaccion5.TabIndex = 16
        Me.lb_edif_calefaccion5.Text = "Rendimiento de la Caldera individual mixta con acumulación"
        Me.lb_edif_calefaccion5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb_edif_acs4
        '
        Me.lb_edif_acs4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_edif_acs4.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lb_edif_acs4.Location = New System.Drawing.Point(106, 472)
        Me.lb_edif_acs4.Name = "lb_edif_acs4"
        Me.lb_edif_acs4.Size = New System.Drawing.Size(298, 20)
        Me.lb_edif_acs4.TabIndex = 42
        Me.lb_edif_acs4.Text = "Rendimiento de la Caldera eléctrica efecto Joule"
        Me.lb_edif_acs4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb_edif_calefaccion7
        '
        Me.lb_edif_calefaccion7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_edif_calefaccion7.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lb_edif_calefaccion7.Location = New System.Drawing.Point(106, 250)
        Me.lb_edif_calefaccion7.Name = "lb_edif_calefaccion7"
        Me.lb_edif_calefaccion7.Size = New System.Drawing.Size(298, 31)
        Me.lb_edif_calefaccion7.TabIndex = 41
        Me.lb_edif_calefaccion7.Text = "Rendimiento de la Caldera centralizada"
        Me.lb_edif_calefaccion7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb_edif_calefaccion8
        '
        Me.lb_edif_calefaccion8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_edif_calefaccion8.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lb_edif_calefaccion8.Location = New System.Drawing.Point(106, 280)
        Me.lb_edif_calefaccion8.Name = "lb_edif_calefaccion8"
        Me.lb_edif_calefaccion8.Size = New System.Drawing.Size(298, 32)
        Me.lb_edif_calefaccion8.TabIndex = 40
        Me.lb_edif_calefaccion8.Text = "Rendimiento de la Caldera centralizada mixta"
        Me.lb_edif_calefaccion8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb_edif_refrigeracion2
        '
        Me.lb_edif_refrigeracion2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_edif_refrigeracion2.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lb_edif_refrigeracion2.Location = New System.Drawing.Point(106, 356)
        Me.lb_edif_refrigeracion2.Name = "lb_edif_refrigeracion2"
        Me.lb_edif_refrigeracion2.Size = New System.Drawing.Size(298, 30)
        Me.lb_edif_refrigeracion2.TabIndex = 11
        Me.lb_edif_refrigeracion2.Text = "Rendimiento del generador Aire/Aire- Aparatos Compactos"
        Me.lb_edif_refrigeracion2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb_edif_acs2
        '
        Me.lb_edif_acs2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_edif_acs2.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lb_edif_acs2.Location = New System.Drawing.Point(106, 434)
        Me.lb_edif_acs2.Name = "lb_edif_acs2"
        Me.lb_edif_acs2.Size = New System.Drawing.Size(298, 20)
        Me.lb_edif_acs2.TabIndex = 8
        Me.lb_edif_acs2.Text = "Rendimiento de la Caldera con acumulación"
        Me.lb_edif_acs2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb_edif_acs1
        '
        Me.lb_edif_acs1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_edif_acs1.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lb_edif_acs1.Location = New System.Drawing.Point(106, 415)
        Me.lb_edif_acs1.Name = "lb_edif_acs1"
        Me.lb_edif_acs1.Size = New System.Drawing.Size(298, 20)
        Me.lb_edif_acs1.TabIndex = 9
        Me.lb_edif_acs1.Text = "Rendimiento de la Caldera sin acumulación"
        Me.lb_edif_acs1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Location = New System.Drawing.Point(106, 64)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(298, 23)
        Me.Label8.TabIndex = 5
        Me.Label8.Text = "Compacidad en m"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb_edif_calefaccion2
        '
        Me.lb_edif_calefaccion2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_edif_calefaccion2.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lb_edif_calefaccion2.Location = New System.Drawing.Point(106, 103)
        Me.lb_edif_calefaccion2.Name = "lb_edif_calefaccion2"
        Me.lb_edif_calefaccion2.Size = New System.Drawing.Size(298, 30)
        Me.lb_edif_calefaccion2.TabIndex = 19
        Me.lb_edif_calefaccion2.Text = "Rendimiento de la Bomba de calor-Aparatos Compactos"
        Me.lb_edif_calefaccion2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb_edif_calefaccion3
        '
        Me.lb_edif_calefaccion3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_edif_calefaccion3.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lb_edif_calefaccion3.Location = New System.Drawing.Point(106, 132)
        Me.lb_edif_calefaccion3.Name = "lb_edif_calefaccion3"
        Me.lb_edif_calefaccion3.Size = New System.Drawing.Size(298, 31)
        Me.lb_edif_calefaccion3.TabIndex = 18
        Me.lb_edif_calefaccion3.Text = "Rendimiento de la Bomba de calor-Aparatos Conducto Único"
        Me.lb_edif_calefaccion3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb_edif_acs3
        '
        Me.lb_edif_acs3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_edif_acs3.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lb_edif_acs3.Location = New System.Drawing.Point(106, 453)
        Me.lb_edif_acs3.Name = "lb_edif_acs3"
        Me.lb_edif_acs3.Size = New System.Drawing.Size(298, 20)
        Me.lb_edif_acs3.TabIndex = 7
        Me.lb_edif_acs3.Text = "Rendimiento de la Caldera centralizada mixta"
        Me.lb_edif_acs3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb_edif_refrigeracion1
        '
        Me.lb_edif_refrigeracion1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_edif_refrigeracion1.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lb_edif_refrigeracion1.Location = New System.Drawing.Point(106, 327)
        Me.lb_edif_refrigeracion1.Name = "lb_edif_refrigeracion1"
        Me.lb_edif_refrigeracion1.Size = New System.Drawing.Size(298, 30)
        Me.lb_edif_refrigeracion1.TabIndex = 12
        Me.lb_edif_refrigeracion1.Text = "Rendimiento del generador Aire/Aire- Aparatos Divididos"
        Me.lb_edif_refrigeracion1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb_edif_refrigeracion3
        '
        Me.lb_edif_refrigeracion3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_edif_refrigeracion3.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lb_edif_refrigeracion3.Location = New System.Drawing.Point(106, 385)
        Me.lb_edif_refrigeracion3.Name = "lb_edif_refrigeracion3"
        Me.lb_edif_refrigeracion3.Size = New System.Drawing.Size(298, 30)
        Me.lb_edif_refrigeracion3.TabIndex = 10
        Me.lb_edif_refrigeracion3.Text = "Rendimiento del generador Aire/Aire- Aparatos Conducto Único"
        Me.lb_edif_refrigeracion3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb_edif_refrigeracion_titulo
        '
        Me.lb_edif_refrigeracion_titulo.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lb_edif_refrigeracion_titulo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_edif_refrigeracion_titulo.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_edif_refrigeracion_titulo.Location = New System.Drawing.Point(2, 327)
        Me.lb_edif_refrigeracion_titulo.Name = "lb_edif_refrigeracion_titulo"
        Me.lb_edif_refrigeracion_titulo.Size = New System.Drawing.Size(112, 88)
        Me.lb_edif_refrigeracion_titulo.TabIndex = 3
        Me.lb_edif_refrigeracion_titulo.Text = "Instalación de refrigeración"
        Me.lb_edif_refrigeracion_titulo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb_edif_calefaccion6
        '
        Me.lb_edif_calefaccion6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_edif_calefaccion6.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lb_edif_calefaccion6.Location = New System.Drawing.Point(106, 220)
        Me.lb_edif_calefaccion6.Name = "lb_edif_calefaccion6"
        Me.lb_edif_calefaccion6.Size = New System.Drawing.Size(298, 33)
        Me.lb_edif_calefaccion6.TabIndex = 15
        Me.lb_edif_calefaccion6.Text = "Rendimiento de la Caldera individual mixta sin acumulación"
        Me.lb_edif_calefaccion6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb_edif_calefaccion1
        '
        Me.lb_edif_calefaccion1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_edif_calefaccion1.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lb_edif_calefaccion1.Location = New System.Drawing.Point(106, 86)
        Me.lb_edif_calefaccion1.Name = "lb_edif_calefaccion1"
        Me.lb_edif_calefaccion1.Size = New System.Drawing.Size(298, 18)
        Me.lb_edif_calefaccion1.TabIndex = 6
        Me.lb_edif_calefaccion1.Text = "Rend. de la Bomba de calor-Ap. Divididos"
        Me.lb_edif_calefaccion1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb_edif_acs_titulo
        '
        Me.lb_edif_acs_titulo.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lb_edif_acs_titulo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_edif_acs_titulo.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_edif_acs_titulo.Location = New System.Drawing.Point(2, 415)
        Me.lb_edif_acs_titulo.Name = "lb_edif_acs_titulo"
        Me.lb_edif_acs_titulo.Size = New System.Drawing.Size(112, 77)
        Me.lb_edif_acs_titulo.TabIndex = 4
        Me.lb_edif_acs_titulo.Text = "Instalación                  de ACS"
        Me.lb_edif_acs_titulo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb_edif_calefaccion_titulo
        '
        Me.lb_edif_calefaccion_titulo.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lb_edif_calefaccion_titulo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_edif_calefaccion_titulo.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_edif_calefaccion_titulo.Location = New System.Drawing.Point(2, 86)
        Me.lb_edif_calefaccion_titulo.Name = "lb_edif_calefaccion_titulo"
        Me.lb_edif_calefaccion_titulo.Size = New System.Drawing.Size(112, 241)
        Me.lb_edif_calefaccion_titulo.TabIndex = 2
        Me.lb_edif_calefaccion_titulo.Text = "Instalación de calefacción"
        Me.lb_edif_calefaccion_titulo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb_Titulo_claseD_EDIF
        '
        Me.lb_Titulo_claseD_EDIF.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lb_Titulo_claseD_EDIF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Titulo_claseD_EDIF.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Titulo_claseD_EDIF.Location = New System.Drawing.Point(402, 4)
        Me.lb_Titulo_claseD_EDIF.Name = "lb_Titulo_claseD_EDIF"
        Me.lb_Titulo_claseD_EDIF.Size = New System.Drawing.Size(244, 32)
        Me.lb_Titulo_claseD_EDIF.TabIndex = 39
        Me.lb_Titulo_claseD_EDIF.Text = "Obtención de CLASE D"
        Me.lb_Titulo_claseD_EDIF.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label25.Location = New System.Drawing.Point(2, 38)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(105, 26)
        Me.Label25.TabIndex = 20
        Me.Label25.Text = "CONCEPTO"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1_opcion3_edif
        '
        Me.Panel1_opcion3_edif.Controls.Add(Me.lb_Panel1_opcion3_06_edif)
        Me.Panel1_opcion3_edif.Controls.Add(Me.lb_Panel1_opcion3_15_edif)
        Me.Panel1_opcion3_edif.Controls.Add(Me.lb_Panel1_opcion3_16_edif)
        Me.Panel1_opcion3_edif.Controls.Add(Me.lb_Panel1_opcion3_17_edif)
        Me.Panel1_opcion3_edif.Controls.Add(Me.lb_Panel1_opcion3_01_edif)
        Me.Panel1_opcion3_edif.Controls.Add(Me.lb_Panel1_opcion3_02_edif)
        Me.Panel1_opcion3_edif.Controls.Add(Me.lb_Panel1_opcion3_03_edif)
        Me.Panel1_opcion3_edif.Controls.Add(Me.lb_Panel1_opcion3_04_edif)
        Me.Panel1_opcion3_edif.Controls.Add(Me.lb_Panel1_opcion3_05_edif)
        Me.Panel1_opcion3_edif.Controls.Add(Me.lb_Panel1_opcion3_07_edif)
        Me.Panel1_opcion3_edif.Controls.Add(Me.lb_Panel1_opcion3_08_edif)
        Me.Panel1_opcion3_edif.Controls.Add(Me.lb_Panel1_opcion3_09_edif)
        Me.Panel1_opcion3_edif.Controls.Add(Me.lb_Panel1_opcion3_10_edif)
        Me.Panel1_opcion3_edif.Controls.Add(Me.lb_Panel1_opcion3_11_edif)
        Me.Panel1_opcion3_edif.Controls.Add(Me.lb_Panel1_opcion3_12_edif)
        Me.Panel1_opcion3_edif.Controls.Add(Me.lb_Panel1_opcion3_13_edif)
        Me.Panel1_opcion3_edif.Controls.Add(Me.lb_Panel1_opcion3_14_edif)
        Me.Panel1_opcion3_edif.Controls.Add(Me.ck_panel3_edif)
        Me.Panel1_opcion3_edif.Controls.Add(Me.lb_Panel1_opcion3_titulo_edif)
        Me.Panel1_opcion3_edif.Location = New System.Drawing.Point(598, -4)
        Me.Panel1_opcion3_edif.Name = "Panel1_opcion3_edif"
        Me.Panel1_opcion3_edif.Size = New System.Drawing.Size(100, 518)
        Me.Panel1_opcion3_edif.TabIndex = 37
        '
        'lb_Panel1_opcion3_06_edif
        '
        Me.lb_Panel1_opcion3_06_edif.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Panel1_opcion3_06_edif.Location = New System.Drawing.Point(0, 195)
        Me.lb_Panel1_opcion3_06_edif.Name = "lb_Panel1_opcion3_06_edif"
        Me.lb_Panel1_opcion3_06_edif.Size = New System.Drawing.Size(100, 30)
        Me.lb_Panel1_opcion3_06_edif.TabIndex = 43
        Me.lb_Panel1_opcion3_06_edif.Text = "G.N.             Todas"
        Me.lb_Panel1_opcion3_06_edif.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb_Panel1_opcion3_15_edif
        '
        Me.lb_Panel1_opcion3_15_edif.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Panel1_opcion3_15_edif.Location = New System.Drawing.Point(0, 438)
        Me.lb_Panel1_opcion3_15_edif.Name = "lb_Panel1_opcion3_15_edif"
        Me.lb_Panel1_opcion3_15_edif.Size = New System.Drawing.Size(100, 20)
        Me.lb_Panel1_opcion3_15_edif.TabIndex = 56
        Me.lb_Panel1_opcion3_15_edif.Text = "Todas"
        Me.lb_Panel1_opcion3_15_edif.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb_Panel1_opcion3_16_edif
        '
        Me.lb_Panel1_opcion3_16_edif.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Panel1_opcion3_16_edif.Location = New System.Drawing.Point(0, 457)
        Me.lb_Panel1_opcion3_16_edif.Name = "lb_Panel1_opcion3_16_edif"
        Me.lb_Panel1_opcion3_16_edif.Size = New System.Drawing.Size(100, 20)
        Me.lb_Panel1_opcion3_16_edif.TabIndex = 57
        Me.lb_Panel1_opcion3_16_edif.Text = "Todas"
        Me.lb_Panel1_opcion3_16_edif.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb_Panel1_opcion3_17_edif
        '
        Me.lb_Panel1_opcion3_17_edif.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Panel1_opcion3_17_edif.Location = New System.Drawing.Point(0, 476)
        Me.lb_Panel1_opcion3_17_edif.Name = "lb_Panel1_opcion3_17_edif"
        Me.lb_Panel1_opcion3_17_edif.Size = New System.Drawing.Size(100, 20)
        Me.lb_Panel1_opcion3_17_edif.TabIndex = 58
        Me.lb_Panel1_opcion3_17_edif.Text = "Todas"
        Me.lb_Panel1_opcion3_17_edif.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb_Panel1_opcion3_01_edif
        '
        Me.lb_Panel1_opcion3_01_edif.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Panel1_opcion3_01_edif.Location = New System.Drawing.Point(0, 68)
        Me.lb_Panel1_opcion3_01_edif.Name = "lb_Panel1_opcion3_01_edif"
        Me.lb_Panel1_opcion3_01_edif.TabIndex = 55
        Me.lb_Panel1_opcion3_01_edif.Text = "c = 2"
        Me.lb_Panel1_opcion3_01_edif.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb_Panel1_opcion3_02_edif
        '
        Me.lb_Panel1_opcion3_02_edif.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Panel1_opcion3_02_edif.Location = New System.Drawing.Point(0, 90)
        Me.lb_Panel1_opcion3_02_edif.Name = "lb_Panel1_opcion3_02_edif"
        Me.lb_Panel1_opcion3_02_edif.Size = New System.Drawing.Size(100, 18)
        Me.lb_Panel1_opcion3_02_edif.TabIndex = 54
        Me.lb_Panel1_opcion3_02_edif.Text = "Todos"
        Me.lb_Panel1_opcion3_02_edif.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb_Panel1_opcion3_03_edif
        '
        Me.lb_Panel1_opcion3_03_edif.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Panel1_opcion3_03_edif.Location = New System.Drawing.Point(0, 107)
        Me.lb_Panel1_opcion3_03_edif.Name = "lb_Panel1_opcion3_03_edif"
        Me.lb_Panel1_opcion3_03_edif.Size = New System.Drawing.Size(100, 30)
        Me.lb_Panel1_opcion3_03_edif.TabIndex = 53
        Me.lb_Panel1_opcion3_03_edif.Text = "Todos"
        Me.lb_Panel1_opcion3_03_edif.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb_Panel1_opcion3_04_edif
        '
        Me.lb_Panel1_opcion3_04_edif.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Panel1_opcion3_04_edif.Location = New System.Drawing.Point(0, 136)
        Me.lb_Panel1_opcion3_04_edif.Name = "lb_Panel1_opcion3_04_edif"
        Me.lb_Panel1_opcion3_04_edif.Size = New System.Drawing.Size(100, 31)
        Me.lb_Panel1_opcion3_04_edif.TabIndex = 52
        Me.lb_Panel1_opcion3_04_edif.Text = "F"
        Me.lb_Panel1_opcion3_04_edif.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb_Panel1_opcion3_05_edif
        '
        Me.lb_Panel1_opcion3_05_edif.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Panel1_opcion3_05_edif.Location = New System.Drawing.Point(0, 166)
        Me.lb_Panel1_opcion3_05_edif.Name = "lb_Panel1_opcion3_05_edif"
        Me.lb_Panel1_opcion3_05_edif.Size = New System.Drawing.Size(100, 30)
        Me.lb_Panel1_opcion3_05_edif.TabIndex = 42
        Me.lb_Panel1_opcion3_05_edif.Text = "G.N.             Todas"
        Me.lb_Panel1_opcion3_05_edif.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb_Panel1_opcion3_07_edif
        '
        Me.lb_Panel1_opcion3_07_edif.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Panel1_opcion3_07_edif.Location = New System.Drawing.Point(0, 224)
        Me.lb_Panel1_opcion3_07_edif.Name = "lb_Panel1_opcion3_07_edif"
        Me.lb_Panel1_opcion3_07_edif.Size = New System.Drawing.Size(100, 31)
        Me.lb_Panel1_opcion3_07_edif.TabIndex = 44
        Me.lb_Panel1_opcion3_07_edif.Text = "G.N.             **"
        Me.lb_Panel1_opcion3_07_edif.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb_Panel1_opcion3_08_edif
        '
        Me.lb_Panel1_opcion3_08_edif.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Panel1_opcion3_08_edif.Location = New System.Drawing.Point(0, 254)
        Me.lb_Panel1_opcion3_08_edif.Name = "lb_Panel1_opcion3_08_edif"
        Me.lb_Panel1_opcion3_08_edif.Size = New System.Drawing.Size(100, 31)
        Me.lb_Panel1_opcion3_08_edif.TabIndex = 45
        Me.lb_Panel1_opcion3_08_edif.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb_Panel1_opcion3_09_edif
        '
        Me.lb_Panel1_opcion3_09_edif.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Panel1_opcion3_09_edif.Location = New System.Drawing.Point(0, 284)
        Me.lb_Panel1_opcion3_09_edif.Name = "lb_Panel1_opcion3_09_edif"
        Me.lb_Panel1_opcion3_09_edif.Size = New System.Drawing.Size(100, 30)
        Me.lb_Panel1_opcion3_09_edif.TabIndex = 46
        Me.lb_Panel1_opcion3_09_edif.Text = "D"
        Me.lb_Panel1_opcion3_09_edif.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb_Panel1_opcion3_10_edif
        '
        Me.lb_Panel1_opcion3_10_edif.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Panel1_opcion3_10_edif.Location = New System.Drawing.Point(0, 313)
        Me.lb_Panel1_opcion3_10_edif.Name = "lb_Panel1_opcion3_10_edif"
        Me.lb_Panel1_opcion3_10_edif.Size = New System.Drawing.Size(100, 18)
        Me.lb_Panel1_opcion3_10_edif.TabIndex = 47
        Me.lb_Panel1_opcion3_10_edif.Text = "C"
        Me.lb_Panel1_opcion3_10_edif.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb_Panel1_opcion3_11_edif
        '
        Me.lb_Panel1_opcion3_11_edif.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Panel1_opcion3_11_edif.Location = New System.Drawing.Point(0, 331)
        Me.lb_Panel1_opcion3_11_edif.Name = "lb_Panel1_opcion3_11_edif"
        Me.lb_Panel1_opcion3_11_edif.Size = New System.Drawing.Size(100, 30)
        Me.lb_Panel1_opcion3_11_edif.TabIndex = 48
        Me.lb_Panel1_opcion3_11_edif.Text = "A"
        Me.lb_Panel1_opcion3_11_edif.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb_Panel1_opcion3_12_edif
        '
        Me.lb_Panel1_opcion3_12_edif.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Panel1_opcion3_12_edif.Location = New System.Drawing.Point(0, 360)
        Me.lb_Panel1_opcion3_12_edif.Name = "lb_Panel1_opcion3_12_edif"
        Me.lb_Panel1_opcion3_12_edif.Size = New System.Drawing.Size(100, 30)
        Me.lb_Panel1_opcion3_12_edif.TabIndex = 49
        Me.lb_Panel1_opcion3_12_edif.Text = "Todas"
        Me.lb_Panel1_opcion3_12_edif.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb_Panel1_opcion3_13_edif
        '
        Me.lb_Panel1_opcion3_13_edif.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Panel1_opcion3_13_edif.Location = New System.Drawing.Point(0, 389)
        Me.lb_Panel1_opcion3_13_edif.Name = "lb_Panel1_opcion3_13_edif"
        Me.lb_Panel1_opcion3_13_edif.Size = New System.Drawing.Size(100, 30)
        Me.lb_Panel1_opcion3_13_edif.TabIndex = 50
        Me.lb_Panel1_opcion3_13_edif.Text = "Todas"
        Me.lb_Panel1_opcion3_13_edif.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb_Panel1_opcion3_14_edif
        '
        Me.lb_Panel1_opcion3_14_edif.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Panel1_opcion3_14_edif.Location = New System.Drawing.Point(0, 419)
        Me.lb_Panel1_opcion3_14_edif.Name = "lb_Panel1_opcion3_14_edif"
        Me.lb_Panel1_opcion3_14_edif.Size = New System.Drawing.Size(100, 20)
        Me.lb_Panel1_opcion3_14_edif.TabIndex = 51
        Me.lb_Panel1_opcion3_14_edif.Text = "Todas"
        Me.lb_Panel1_opcion3_14_edif.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ck_panel3_edif
        '
        Me.ck_panel3_edif.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ck_panel3_edif.Location = New System.Drawing.Point(6, 44)
        Me.ck_panel3_edif.Name = "ck_panel3_edif"
        Me.ck_panel3_edif.Size = New System.Drawing.Size(14, 18)
        Me.ck_panel3_edif.TabIndex = 37
        Me.ck_panel3_edif.Tag = "3"
        Me.ck_panel3_edif.Visible = False
        '
        'lb_Panel1_opcion3_titulo_edif
        '
        Me.lb_Panel1_opcion3_titulo_edif.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lb_Panel1_opcion3_titulo_edif.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Panel1_opcion3_titulo_edif.Location = New System.Drawing.Point(0, 38)
        Me.lb_Panel1_opcion3_titulo_edif.Name = "lb_Panel1_opcion3_titulo_edif"
    End Sub

End Class
