Partial Public Class Form_DB_HE
    Inherits formulario_resx.form_resx

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms. 
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart16()
        '
        'Groupb90
        '
        Me.Groupb90.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb90.Controls.Add(Me.Control_advertencia80)
        Me.Groupb90.Controls.Add(Me.Label692)
        Me.Groupb90.Controls.Add(Me.Control_radio_flat273)
        Me.Groupb90.Controls.Add(Me.radio_componentes_acumuladores_aislante_si)
        Me.Groupb90.Location = New System.Drawing.Point(16, 212)
        Me.Groupb90.Name = "Groupb90"
        Me.Groupb90.Size = New System.Drawing.Size(400, 98)
        Me.Groupb90.TabIndex = 137
        Me.Groupb90.TabStop = False
        Me.Groupb90.Text = Nothing
        '
        'Control_advertencia80
        '
        Me.Control_advertencia80.BackColor = System.Drawing.Color.White
        Me.Control_advertencia80.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia80.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia80.Location = New System.Drawing.Point(360, 64)
        Me.Control_advertencia80.mensaxe = "El acumulador debe estar recubierto de material aislante.(apartado 3.4.2.5  HE4)"
        Me.Control_advertencia80.Name = "Control_advertencia80"
        Me.Control_advertencia80.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia80.TabIndex = 190
        Me.Control_advertencia80.Visible = False
        '
        'Label692
        '
        Me.Label692.Location = New System.Drawing.Point(8, 16)
        Me.Label692.Name = "Label692"
        Me.Label692.Size = New System.Drawing.Size(376, 40)
        Me.Label692.TabIndex = 51
        Me.Label692.Text = "¿ El acumulador estará enteramente recubierto con material aislante?"
        '
        'Control_radio_flat273
        '
        Me.Control_radio_flat273.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Control_radio_flat273.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Control_radio_flat273.ButtonColor = System.Drawing.SystemColors.Control
        Me.Control_radio_flat273.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Control_radio_flat273.Location = New System.Drawing.Point(16, 72)
        Me.Control_radio_flat273.Name = "Control_radio_flat273"
        Me.Control_radio_flat273.sAdvertencia = "Control_advertencia80"
        Me.Control_radio_flat273.Size = New System.Drawing.Size(144, 17)
        Me.Control_radio_flat273.TabIndex = 0
        Me.Control_radio_flat273.Tag = "2"
        Me.Control_radio_flat273.Text = "No"
        '
        'radio_componentes_acumuladores_aislante_si
        '
        Me.radio_componentes_acumuladores_aislante_si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.radio_componentes_acumuladores_aislante_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_componentes_acumuladores_aislante_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_componentes_acumuladores_aislante_si.Checked = True
        Me.radio_componentes_acumuladores_aislante_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_componentes_acumuladores_aislante_si.Location = New System.Drawing.Point(16, 56)
        Me.radio_componentes_acumuladores_aislante_si.Name = "radio_componentes_acumuladores_aislante_si"
        Me.radio_componentes_acumuladores_aislante_si.Size = New System.Drawing.Size(144, 17)
        Me.radio_componentes_acumuladores_aislante_si.TabIndex = 1
        Me.radio_componentes_acumuladores_aislante_si.TabStop = True
        Me.radio_componentes_acumuladores_aislante_si.Tag = "1"
        Me.radio_componentes_acumuladores_aislante_si.Text = "Si"
        '
        'Groupb88
        '
        Me.Groupb88.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb88.Controls.Add(Me.Label637)
        Me.Groupb88.Controls.Add(Me.Control_radio_flat203)
        Me.Groupb88.Controls.Add(Me.radio_componentes_acumuladores_depositos750_si)
        Me.Groupb88.Location = New System.Drawing.Point(16, 44)
        Me.Groupb88.Name = "Groupb88"
        Me.Groupb88.Size = New System.Drawing.Size(400, 158)
        Me.Groupb88.TabIndex = 136
        Me.Groupb88.TabStop = False
        Me.Groupb88.Text = Nothing
        '
        'Label637
        '
        Me.Label637.Location = New System.Drawing.Point(8, 16)
        Me.Label637.Name = "Label637"
        Me.Label637.Size = New System.Drawing.Size(376, 16)
        Me.Label637.TabIndex = 51
        Me.Label637.Text = "¿Existen depósitos de más de 750l?"
        '
        'Control_radio_flat203
        '
        Me.Control_radio_flat203.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Control_radio_flat203.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Control_radio_flat203.ButtonColor = System.Drawing.SystemColors.Control
        Me.Control_radio_flat203.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Control_radio_flat203.Location = New System.Drawing.Point(16, 132)
        Me.Control_radio_flat203.Name = "Control_radio_flat203"
        Me.Control_radio_flat203.Size = New System.Drawing.Size(146, 17)
        Me.Control_radio_flat203.TabIndex = 0
        Me.Control_radio_flat203.Tag = "2"
        Me.Control_radio_flat203.Text = "No"
        '
        'radio_componentes_acumuladores_depositos750_si
        '
        Me.radio_componentes_acumuladores_depositos750_si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.radio_componentes_acumuladores_depositos750_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_componentes_acumuladores_depositos750_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_componentes_acumuladores_depositos750_si.Checked = True
        Me.radio_componentes_acumuladores_depositos750_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_componentes_acumuladores_depositos750_si.Location = New System.Drawing.Point(16, 116)
        Me.radio_componentes_acumuladores_depositos750_si.Name = "radio_componentes_acumuladores_depositos750_si"
        Me.radio_componentes_acumuladores_depositos750_si.Size = New System.Drawing.Size(146, 17)
        Me.radio_componentes_acumuladores_depositos750_si.sPanel = "TransPanel116"
        Me.radio_componentes_acumuladores_depositos750_si.TabIndex = 1
        Me.radio_componentes_acumuladores_depositos750_si.TabStop = True
        Me.radio_componentes_acumuladores_depositos750_si.Tag = "1"
        Me.radio_componentes_acumuladores_depositos750_si.Text = "Si"
        '
        'Label638
        '
        Me.Label638.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label638.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label638.Location = New System.Drawing.Point(16, 8)
        Me.Label638.Name = "Label638"
        Me.Label638.Size = New System.Drawing.Size(780, 28)
        Me.Label638.TabIndex = 121
        Me.Label638.Text = "Sección HE 4. Contribución solar mínima de agua caliente sanitaria. Componentes - " & _
            "Acumuladores"
        Me.Label638.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TransPanel120
        '
        Me.TransPanel120.Alto_fijo = 108
        Me.TransPanel120.Ancho_fijo = 368
        Me.TransPanel120.Controls.Add(Me.Groupb92)
        Me.TransPanel120.DATO10 = Nothing
        Me.TransPanel120.DATO11 = Nothing
        Me.TransPanel120.DATO11a = Nothing
        Me.TransPanel120.DATO12 = Nothing
        Me.TransPanel120.DATO3 = Nothing
        Me.TransPanel120.DATO8 = Nothing
        Me.TransPanel120.DATO9 = Nothing
        Me.TransPanel120.Location = New System.Drawing.Point(424, 322)
        Me.TransPanel120.Name = "TransPanel120"
        Me.TransPanel120.Size = New System.Drawing.Size(368, 108)
        Me.TransPanel120.TabIndex = 140
        '
        'Groupb92
        '
        Me.Groupb92.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb92.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb92.Controls.Add(Me.Label695)
        Me.Groupb92.Controls.Add(Me.combo_)
        Me.Groupb92.Location = New System.Drawing.Point(0, -8)
        Me.Groupb92.Name = "Groupb92"
        Me.Groupb92.Size = New System.Drawing.Size(364, 94)
        Me.Groupb92.TabIndex = 139
        Me.Groupb92.TabStop = False
        Me.Groupb92.Text = Nothing
        '
        'Label695
        '
        Me.Label695.Location = New System.Drawing.Point(8, 16)
        Me.Label695.Name = "Label695"
        Me.Label695.Size = New System.Drawing.Size(344, 16)
        Me.Label695.TabIndex = 51
        Me.Label695.Text = "¿En que consiste la protección? "
        '
        'combo_
        '
        Me.combo_.BorderColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.combo_.ButtonColor = System.Drawing.SystemColors.Control
        Me.combo_.Items.AddRange(New Object() {"Chapa pintada al horno", "PRFV", "Lámina de material plástica"})
        Me.combo_.Location = New System.Drawing.Point(16, 48)
        Me.combo_.Name = "combo_"
        Me.combo_.Size = New System.Drawing.Size(272, 24)
        Me.combo_.TabIndex = 142
        '
        'TransPanel116
        '
        Me.TransPanel116.Alto_fijo = 160
        Me.TransPanel116.Ancho_fijo = 380
        Me.TransPanel116.Controls.Add(Me.Groupb89)
        Me.TransPanel116.DATO10 = Nothing
        Me.TransPanel116.DATO11 = Nothing
        Me.TransPanel116.DATO11a = Nothing
        Me.TransPanel116.DATO12 = Nothing
        Me.TransPanel116.DATO3 = Nothing
        Me.TransPanel116.DATO8 = Nothing
        Me.TransPanel116.DATO9 = Nothing
        Me.TransPanel116.Location = New System.Drawing.Point(424, 52)
        Me.TransPanel116.Name = "TransPanel116"
        Me.TransPanel116.Size = New System.Drawing.Size(380, 160)
        Me.TransPanel116.TabIndex = 135
        '
        'Groupb89
        '
        Me.Groupb89.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb89.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb89.Controls.Add(Me.Control_advertencia79)
        Me.Groupb89.Controls.Add(Me.Label694)
        Me.Groupb89.Controls.Add(Me.Control_radio_flat271)
        Me.Groupb89.Controls.Add(Me.radio_componentes_acumuladores_depositos750_boca_si)
        Me.Groupb89.Location = New System.Drawing.Point(0, -8)
        Me.Groupb89.Name = "Groupb89"
        Me.Groupb89.Size = New System.Drawing.Size(368, 158)
        Me.Groupb89.TabIndex = 135
        Me.Groupb89.TabStop = False
        Me.Groupb89.Text = Nothing
        '
        'Control_advertencia79
        '
        Me.Control_advertencia79.BackColor = System.Drawing.Color.White
        Me.Control_advertencia79.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia79.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia79.Location = New System.Drawing.Point(324, 124)
        Me.Control_advertencia79.mensaxe = "Los depósitos deben tener esas características.(apartado 3.4.2.4 - HE4)"
        Me.Control_advertencia79.Name = "Control_advertencia79"
        Me.Control_advertencia79.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia79.TabIndex = 189
        Me.Control_advertencia79.Visible = False
        '
        'Label694
        '
        Me.Label694.Location = New System.Drawing.Point(8, 16)
        Me.Label694.Name = "Label694"
        Me.Label694.Size = New System.Drawing.Size(352, 96)
        Me.Label694.TabIndex = 51
        Me.Label694.Text = "¿Los depósitos mayores de 750 l dispondrán de una boca de hombre con un diámetro " & _
            "mínimo de400 mm, fácilmente accesible, situada en uno de los laterales del acumu" & _
            "lador y cerca del suelo, que permita la entrada de una persona en el interior de" & _
            "l depósito de modo sencillo, sin necesidad de desmontar tubos ni accesorios?"
        '
        'Control_radio_flat271
        '
        Me.Control_radio_flat271.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Control_radio_flat271.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Control_radio_flat271.ButtonColor = System.Drawing.SystemColors.Control
        Me.Control_radio_flat271.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Control_radio_flat271.Location = New System.Drawing.Point(16, 132)
        Me.Control_radio_flat271.Name = "Control_radio_flat271"
        Me.Control_radio_flat271.sAdvertencia = "Control_advertencia79"
        Me.Control_radio_flat271.Size = New System.Drawing.Size(216, 17)
        Me.Control_radio_flat271.TabIndex = 0
        Me.Control_radio_flat271.Tag = "2"
        Me.Control_radio_flat271.Text = "No"
        '
        'radio_componentes_acumuladores_depositos750_boca_si
        '
        Me.radio_componentes_acumuladores_depositos750_boca_si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.radio_componentes_acumuladores_depositos750_boca_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_componentes_acumuladores_depositos750_boca_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_componentes_acumuladores_depositos750_boca_si.Checked = True
        Me.radio_componentes_acumuladores_depositos750_boca_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_componentes_acumuladores_depositos750_boca_si.Location = New System.Drawing.Point(16, 116)
        Me.radio_componentes_acumuladores_depositos750_boca_si.Name = "radio_componentes_acumuladores_depositos750_boca_si"
        Me.radio_componentes_acumuladores_depositos750_boca_si.Size = New System.Drawing.Size(216, 17)
        Me.radio_componentes_acumuladores_depositos750_boca_si.TabIndex = 1
        Me.radio_componentes_acumuladores_depositos750_boca_si.TabStop = True
        Me.radio_componentes_acumuladores_depositos750_boca_si.Tag = "1"
        Me.radio_componentes_acumuladores_depositos750_boca_si.Text = "Si"
        '
        'pnl_HE_Seccion4_33
        '
        Me.pnl_HE_Seccion4_33.Controls.Add(Me.Groupb87)
        Me.pnl_HE_Seccion4_33.Controls.Add(Me.Groupb86)
        Me.pnl_HE_Seccion4_33.Controls.Add(Me.Groupb84)
        Me.pnl_HE_Seccion4_33.Controls.Add(Me.Label640)
        Me.pnl_HE_Seccion4_33.Controls.Add(Me.TransPanel117)
        Me.pnl_HE_Seccion4_33.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.pnl_HE_Seccion4_33.Location = New System.Drawing.Point(16, 32)
        Me.pnl_HE_Seccion4_33.Name = "pnl_HE_Seccion4_33"
        Me.pnl_HE_Seccion4_33.Size = New System.Drawing.Size(808, 520)
        Me.pnl_HE_Seccion4_33.TabIndex = 509
        Me.pnl_HE_Seccion4_33.Visible = False
        '
        'Groupb87
        '
        Me.Groupb87.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb87.Controls.Add(Me.Control_advertencia78)
        Me.Groupb87.Controls.Add(Me.Label639)
        Me.Groupb87.Controls.Add(Me.Control_radio_flat269)
        Me.Groupb87.Controls.Add(Me.radio_componentes_acumuladores_placa_perdida_si)
        Me.Groupb87.Location = New System.Drawing.Point(20, 426)
        Me.Groupb87.Name = "Groupb87"
        Me.Groupb87.Size = New System.Drawing.Size(400, 90)
        Me.Groupb87.TabIndex = 137
        Me.Groupb87.TabStop = False
        Me.Groupb87.Text = Nothing
        '
        'Control_advertencia78
        '
        Me.Control_advertencia78.BackColor = System.Drawing.Color.White
        Me.Control_advertencia78.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia78.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia78.Location = New System.Drawing.Point(354, 54)
        Me.Control_advertencia78.mensaxe = "La placa debe indicar la pérdida de carga.(apartado 3.4.2.3  HE4)"
        Me.Control_advertencia78.Name = "Control_advertencia78"
        Me.Control_advertencia78.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia78.TabIndex = 188
        Me.Control_advertencia78.Visible = False
        '
        'Label639
        '
        Me.Label639.Location = New System.Drawing.Point(8, 16)
        Me.Label639.Name = "Label639"
        Me.Label639.Size = New System.Drawing.Size(376, 32)
        Me.Label639.TabIndex = 51
        Me.Label639.Text = "¿ La placa característica del acumulador indicará la pérdida de carga del mismo.?"
        '
        'Control_radio_flat269
        '
        Me.Control_radio_flat269.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Control_radio_flat269.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Control_radio_flat269.ButtonColor = System.Drawing.SystemColors.Control
        Me.Control_radio_flat269.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Control_radio_flat269.Location = New System.Drawing.Point(14, 64)
        Me.Control_radio_flat269.Name = "Control_radio_flat269"
        Me.Control_radio_flat269.sAdvertencia = "Control_advertencia78"
        Me.Control_radio_flat269.Size = New System.Drawing.Size(328, 17)
        Me.Control_radio_flat269.TabIndex = 0
        Me.Control_radio_flat269.Tag = "2"
        Me.Control_radio_flat269.Text = "No"
        '
        'radio_componentes_acumuladores_placa_perdida_si
        '
        Me.radio_componentes_acumuladores_placa_perdida_si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.radio_componentes_acumuladores_placa_perdida_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_componentes_acumuladores_placa_perdida_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_componentes_acumuladores_placa_perdida_si.Checked = True
        Me.radio_componentes_acumuladores_placa_perdida_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_componentes_acumuladores_placa_perdida_si.Location = New System.Drawing.Point(14, 48)
        Me.radio_componentes_acumuladores_placa_perdida_si.Name = "radio_componentes_acumuladores_placa_perdida_si"
        Me.radio_componentes_acumuladores_placa_perdida_si.Size = New System.Drawing.Size(328, 17)
        Me.radio_componentes_acumuladores_placa_perdida_si.TabIndex = 1
        Me.radio_componentes_acumuladores_placa_perdida_si.TabStop = True
        Me.radio_componentes_acumuladores_placa_perdida_si.Tag = "1"
        Me.radio_componentes_acumuladores_placa_perdida_si.Text = "Si"
        '
        'Groupb86
        '
        Me.Groupb86.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb86.Controls.Add(Me.Label691)
        Me.Groupb86.Controls.Add(Me.Label690)
        Me.Groupb86.Controls.Add(Me.Label689)
        Me.Groupb86.Controls.Add(Me.Label686)
        Me.Groupb86.Controls.Add(Me.Label687)
        Me.Groupb86.Controls.Add(Me.Label688)
        Me.Groupb86.Controls.Add(Me.Control_radio_flat205)
        Me.Groupb86.Controls.Add(Me.radio_componentes_acumuladores_manguitos_si)
        Me.Groupb86.Controls.Add(Me.Control_advertencia77)
        Me.Groupb86.Location = New System.Drawing.Point(20, 172)
        Me.Groupb86.Name = "Groupb86"
        Me.Groupb86.Size = New System.Drawing.Size(400, 252)
        Me.Groupb86.TabIndex = 136
        Me.Groupb86.TabStop = False
        Me.Groupb86.Text = Nothing
        '
        'Label691
        '
        Me.Label691.Location = New System.Drawing.Point(16, 192)
        Me.Label691.Name = "Label691"
        Me.Label691.Size = New System.Drawing.Size(336, 20)
        Me.Label691.TabIndex = 56
        Me.Label691.Text = "e) manguito para el vaciado."
        '
        'Label690
        '
        Me.Label690.Location = New System.Drawing.Point(16, 160)
        Me.Label690.Name = "Label690"
        Me.Label690.Size = New System.Drawing.Size(368, 32)
        Me.Label690.TabIndex = 55
        Me.Label690.Text = "d) manguitos roscados para accesorios como termómetro y termostato;"
        '
        'Label689
        '
        Me.Label689.Location = New System.Drawing.Point(16, 96)
        Me.Label689.Name = "Label689"
        Me.Label689.Size = New System.Drawing.Size(368, 32)
        Me.Label689.TabIndex = 54
        Me.Label689.Text = "b) registro embridado para inspección del interior del acumulador y eventual acop" & _
            "lamiento del serpentín;"
        '
        'Label686
        '
        Me.Label686.Location = New System.Drawing.Point(16, 128)
        Me.Label686.Name = "Label686"
        Me.Label686.Size = New System.Drawing.Size(368, 32)
        Me.Label686.TabIndex = 53
        Me.Label686.Text = "c) manguitos roscados para la entrada y salida del fluido primario;"
        '
        'Label687
        '
        Me.Label687.Location = New System.Drawing.Point(16, 64)
        Me.Label687.Name = "Label687"
        Me.Label687.Size = New System.Drawing.Size(368, 32)
        Me.Label687.TabIndex = 52
        Me.Label687.Text = "a) manguitos roscados para la entrada de agua fría y la salida de agua caliente;"
        '
        'Label688
        '
        Me.Label688.Location = New System.Drawing.Point(8, 16)
        Me.Label688.Name = "Label688"
        Me.Label688.Size = New System.Drawing.Size(376, 48)
        Me.Label688.TabIndex = 51
        Me.Label688.Text = "¿Cada acumulador viene equipado de fábrica de los necesarios manguitos de acoplam" & _
            "iento, soldados antes del tratamiento de protección, para las siguientes funcio" & _
            "nes:?"
        '
        'Control_radio_flat205
        '
        Me.Control_radio_flat205.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Control_radio_flat205.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Control_radio_flat205.ButtonColor = System.Drawing.SystemColors.Control
        Me.Control_radio_flat205.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Control_radio_flat205.Location = New System.Drawing.Point(16, 226)
        Me.Control_radio_flat205.Name = "Control_radio_flat205"
        Me.Control_radio_flat205.sAdvertencia = "Control_advertencia77"
        Me.Control_radio_flat205.Size = New System.Drawing.Size(166, 17)
        Me.Control_radio_flat205.TabIndex = 0
        Me.Control_radio_flat205.Tag = "2"
        Me.Control_radio_flat205.Text = "No"
        '
        'radio_componentes_acumuladores_manguitos_si
        '
        Me.radio_componentes_acumuladores_manguitos_si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.radio_componentes_acumuladores_manguitos_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_componentes_acumuladores_manguitos_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_componentes_acumuladores_manguitos_si.Checked = True
        Me.radio_componentes_acumuladores_manguitos_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_componentes_acumuladores_manguitos_si.Location = New System.Drawing.Point(16, 210)
        Me.radio_componentes_acumuladores_manguitos_si.Name = "radio_componentes_acumuladores_manguitos_si"
        Me.radio_componentes_acumuladores_manguitos_si.Size = New System.Drawing.Size(166, 17)
        Me.radio_componentes_acumuladores_manguitos_si.TabIndex = 1
        Me.radio_componentes_acumuladores_manguitos_si.TabStop = True
        Me.radio_componentes_acumuladores_manguitos_si.Tag = "1"
        Me.radio_componentes_acumuladores_manguitos_si.Text = "Si"
        '
        'Control_advertencia77
        '
        Me.Control_advertencia77.BackColor = System.Drawing.Color.White
        Me.Control_advertencia77.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia77.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia77.Location = New System.Drawing.Point(354, 212)
        Me.Control_advertencia77.mensaxe = "El acumulador debe venir con los manguitos en esas condiciones (apartado 3.4.2.2 " & _
            " HE4)"
        Me.Control_advertencia77.Name = "Control_advertencia77"
        Me.Control_advertencia77.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia77.TabIndex = 187
        Me.Control_advertencia77.Visible = False
        '
        'Groupb84
        '
        Me.Groupb84.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb84.Controls.Add(Me.Label682)
        Me.Groupb84.Controls.Add(Me.Control_radio_flat265)
        Me.Groupb84.Controls.Add(Me.radio_componentes_acumuladores_intercambiador_si)
        Me.Groupb84.Location = New System.Drawing.Point(20, 40)
        Me.Groupb84.Name = "Groupb84"
        Me.Groupb84.Size = New System.Drawing.Size(400, 128)
        Me.Groupb84.TabIndex = 134
        Me.Groupb84.TabStop = False
        Me.Groupb84.Text = Nothing
        '
        'Label682
        '
        Me.Label682.Location = New System.Drawing.Point(8, 16)
        Me.Label682.Name = "Label682"
        Me.Label682.Size = New System.Drawing.Size(376, 16)
        Me.Label682.TabIndex = 51
        Me.Label682.Text = "¿El intercambiador está incorporado al acumulador?"
        '
        'Control_radio_flat265
        '
        Me.Control_radio_flat265.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Control_radio_flat265.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Control_radio_flat265.ButtonColor = System.Drawing.SystemColors.Control
        Me.Control_radio_flat265.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Control_radio_flat265.Location = New System.Drawing.Point(16, 102)
        Me.Control_radio_flat265.Name = "Control_radio_flat265"
        Me.Control_radio_flat265.Size = New System.Drawing.Size(128, 17)
        Me.Control_radio_flat265.TabIndex = 0
        Me.Control_radio_flat265.Tag = "2"
        Me.Control_radio_flat265.Text = "No"
        '
        'radio_componentes_acumuladores_intercambiador_si
        '
        Me.radio_componentes_acumuladores_intercambiador_si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.radio_componentes_acumuladores_intercambiador_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_componentes_acumuladores_intercambiador_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_componentes_acumuladores_intercambiador_si.Checked = True
        Me.radio_componentes_acumuladores_intercambiador_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_componentes_acumuladores_intercambiador_si.Location = New System.Drawing.Point(16, 86)
        Me.radio_componentes_acumuladores_intercambiador_si.Name = "radio_componentes_acumuladores_intercambiador_si"
        Me.radio_componentes_acumuladores_intercambiador_si.Size = New System.Drawing.Size(128, 17)
        Me.radio_componentes_acumuladores_intercambiador_si.sPanel = "TransPanel117"
        Me.radio_componentes_acumuladores_intercambiador_si.TabIndex = 1
        Me.radio_componentes_acumuladores_intercambiador_si.TabStop = True
        Me.radio_componentes_acumuladores_intercambiador_si.Tag = "1"
        Me.radio_componentes_acumuladores_intercambiador_si.Text = "Si"
        '
        'Label640
        '
        Me.Label640.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label640.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label640.Location = New System.Drawing.Point(16, 8)
        Me.Label640.Name = "Label640"
        Me.Label640.Size = New System.Drawing.Size(780, 28)
        Me.Label640.TabIndex = 121
        Me.Label640.Text = "Sección HE 4. Contribución solar mínima de agua caliente sanitaria. Componentes - " & _
            "Acumuladores"
        Me.Label640.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TransPanel117
        '
        Me.TransPanel117.Alto_fijo = 128
        Me.TransPanel117.Ancho_fijo = 372
        Me.TransPanel117.Controls.Add(Me.Groupb85)
        Me.TransPanel117.DATO10 = Nothing
        Me.TransPanel117.DATO11 = Nothing
        Me.TransPanel117.DATO11a = Nothing
        Me.TransPanel117.DATO12 = Nothing
        Me.TransPanel117.DATO3 = Nothing
        Me.TransPanel117.DATO8 = Nothing
        Me.TransPanel117.DATO9 = Nothing
        Me.TransPanel117.Location = New System.Drawing.Point(426, 50)
        Me.TransPanel117.Name = "TransPanel117"
        Me.TransPanel117.Size = New System.Drawing.Size(372, 128)
        Me.TransPanel117.TabIndex = 121
        '
        'Groupb85
        '
        Me.Groupb85.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb85.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb85.Controls.Add(Me.Label685)
        Me.Groupb85.Controls.Add(Me.Label684)
        Me.Groupb85.Controls.Add(Me.Label683)
        Me.Groupb85.Controls.Add(Me.Control_radio_flat267)
        Me.Groupb85.Controls.Add(Me.radio_componentes_acumuladores_intercambiador_placa_si)
        Me.Groupb85.Location = New System.Drawing.Point(0, -8)
        Me.Groupb85.Name = "Groupb85"
        Me.Groupb85.Size = New System.Drawing.Size(360, 126)
        Me.Groupb85.TabIndex = 135
        Me.Groupb85.TabStop = False
        Me.Groupb85.Text = Nothing
        '
        'Label685
        '
        Me.Label685.Location = New System.Drawing.Point(16, 66)
        Me.Label685.Name = "Label685"
        Me.Label685.Size = New System.Drawing.Size(336, 20)
        Me.Label685.TabIndex = 53
        Me.Label685.Text = "b) presión máxima de trabajo, del circuito primario."
        '
        'Label684
        '
        Me.Label684.Location = New System.Drawing.Point(16, 48)
        Me.Label684.Name = "Label684"
        Me.Label684.Size = New System.Drawing.Size(336, 20)
        Me.Label684.TabIndex = 52
        Me.Label684.Text = "a) superficie de intercambio térmico en m²;"
        '
        'Label683
        '
        Me.Label683.Location = New System.Drawing.Point(8, 16)
        Me.Label683.Name = "Label683"
        Me.Label683.Size = New System.Drawing.Size(344, 32)
        Me.Label683.TabIndex = 51
        Me.Label683.Text = "¿La placa de identificación indicará además, los siguientes datos:?"
        '
        'Control_radio_flat267
        '
        Me.Control_radio_flat267.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Control_radio_flat267.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Control_radio_flat267.ButtonColor = System.Drawing.SystemColors.Control
        Me.Control_radio_flat267.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Control_radio_flat267.Location = New System.Drawing.Point(16, 100)
        Me.Control_radio_flat267.Name = "Control_radio_flat267"
        Me.Control_radio_flat267.Size = New System.Drawing.Size(138, 17)
        Me.Control_radio_flat267.TabIndex = 0
        Me.Control_radio_flat267.Tag = "2"
        Me.Control_radio_flat267.Text = "No"
        '
        'radio_componentes_acumuladores_intercambiador_placa_si
        '
        Me.radio_componentes_acumuladores_intercambiador_placa_si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.radio_componentes_acumuladores_intercambiador_placa_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_componentes_acumuladores_intercambiador_placa_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_componentes_acumuladores_intercambiador_placa_si.Checked = True
        Me.radio_componentes_acumuladores_intercambiador_placa_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_componentes_acumuladores_intercambiador_placa_si.Location = New System.Drawing.Point(16, 84)
        Me.radio_componentes_acumuladores_intercambiador_placa_si.Name = "radio_componentes_acumuladores_intercambiador_placa_si"
        Me.radio_componentes_acumuladores_intercambiador_placa_si.Size = New System.Drawing.Size(138, 17)
        Me.radio_componentes_acumuladores_intercambiador_placa_si.TabIndex = 1
        Me.radio_componentes_acumuladores_intercambiador_placa_si.TabStop = True
        Me.radio_componentes_acumuladores_intercambiador_placa_si.Tag = "1"
        Me.radio_componentes_acumuladores_intercambiador_placa_si.Text = "Si"
        '
        'pnl_HE_Seccion4_32
        '
        Me.pnl_HE_Seccion4_32.Controls.Add(Me.Groupb82)
        Me.pnl_HE_Seccion4_32.Controls.Add(Me.Groupb80)
        Me.pnl_HE_Seccion4_32.Controls.Add(Me.Groupb81)
        Me.pnl_HE_Seccion4_32.Controls.Add(Me.Label642)
        Me.pnl_HE_Seccion4_32.Controls.Add(Me.TransPanel118)
        Me.pnl_HE_Seccion4_32.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.pnl_HE_Seccion4_32.Location = New System.Drawing.Point(16, 32)
        Me.pnl_HE_Seccion4_32.Name = "pnl_HE_Seccion4_32"
        Me.pnl_HE_Seccion4_32.Size = New System.Drawing.Size(808, 520)
        Me.pnl_HE_Seccion4_32.TabIndex = 510
        Me.pnl_HE_Seccion4_32.Visible = False
        '
        'Groupb82
        '
        Me.Groupb82.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb82.Controls.Add(Me.Control_advertencia76)
        Me.Groupb82.Controls.Add(Me.Label680)
        Me.Groupb82.Controls.Add(Me.Label679)
        Me.Groupb82.Controls.Add(Me.Label678)
        Me.Groupb82.Controls.Add(Me.Label677)
        Me.Groupb82.Controls.Add(Me.Label676)
        Me.Groupb82.Controls.Add(Me.Label675)
        Me.Groupb82.Controls.Add(Me.Label641)
        Me.Groupb82.Controls.Add(Me.Control_radio_flat207)
        Me.Groupb82.Controls.Add(Me.radio_componentes_captores_placa_si)
        Me.Groupb82.Location = New System.Drawing.Point(28, 296)
        Me.Groupb82.Name = "Groupb82"
        Me.Groupb82.Size = New System.Drawing.Size(396, 202)
        Me.Groupb82.TabIndex = 134
        Me.Groupb82.TabStop = False
        Me.Groupb82.Text = Nothing
        '
        'Control_advertencia76
        '
        Me.Control_advertencia76.BackColor = System.Drawing.Color.White
        Me.Control_advertencia76.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia76.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia76.Location = New System.Drawing.Point(360, 164)
        Me.Control_advertencia76.mensaxe = "El captador debe llevar esa placa (apartado 3.4.1.7 - HE4)"
        Me.Control_advertencia76.Name = "Control_advertencia76"
        Me.Control_advertencia76.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia76.TabIndex = 188
        Me.Control_advertencia76.Visible = False
        '
        'Label680
        '
        Me.Label680.Location = New System.Drawing.Point(16, 140)
        Me.Label680.Name = "Label680"
        Me.Label680.Size = New System.Drawing.Size(368, 22)
        Me.Label680.TabIndex = 57
        Me.Label680.Text = "f) presión máxima de servicio. "
        '
        'Label679
        '
        Me.Label679.Location = New System.Drawing.Point(16, 126)
        Me.Label679.Name = "Label679"
        Me.Label679.Size = New System.Drawing.Size(368, 22)
        Me.Label679.TabIndex = 56
        Me.Label679.Text = "e) peso del captador vacío, capacidad de líquido;"
        '
        'Label678
        '
        Me.Label678.Location = New System.Drawing.Point(16, 110)
        Me.Label678.Name = "Label678"
        Me.Label678.Size = New System.Drawing.Size(368, 22)
        Me.Label678.TabIndex = 55
        Me.Label678.Text = "d) área total del captador;"
        '
        'Label677
        '
        Me.Label677.Location = New System.Drawing.Point(16, 95)
        Me.Label677.Name = "Label677"
        Me.Label677.Size = New System.Drawing.Size(368, 22)
        Me.Label677.TabIndex = 54
        Me.Label677.Text = "c) número de serie de fabricación;"
        '
        'Label676
        '
        Me.Label676.Location = New System.Drawing.Point(16, 80)
        Me.Label676.Name = "Label676"
        Me.Label676.Size = New System.Drawing.Size(368, 22)
        Me.Label676.TabIndex = 53
        Me.Label676.Text = "b) modelo, tipo, año de producción;"
        '
        'Label675
        '
        Me.Label675.Location = New System.Drawing.Point(16, 48)
        Me.Label675.Name = "Label675"
        Me.Label675.Size = New System.Drawing.Size(376, 32)
        Me.Label675.TabIndex = 52
        Me.Label675.Text = "a) nombre y domicilio de la empresa fabricante, y eventualmente su anagrama;"
        '
        'Label641
        '
        Me.Label641.Location = New System.Drawing.Point(8, 16)
        Me.Label641.Name = "Label641"
        Me.Label641.Size = New System.Drawing.Size(376, 32)
        Me.Label641.TabIndex = 51
        Me.Label641.Text = "¿ El captador llevará en lugar visible una placa en la que consten, como mínimo, " & _
            "los siguientes datos?:"
        '
        'Control_radio_flat207
        '
        Me.Control_radio_flat207.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Control_radio_flat207.ButtonColor = System.Drawing.SystemColors.Control
        Me.Control_radio_flat207.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Control_radio_flat207.Location = New System.Drawing.Point(24, 176)
        Me.Control_radio_flat207.Name = "Control_radio_flat207"
        Me.Control_radio_flat207.sAdvertencia = "Control_advertencia76"
        Me.Control_radio_flat207.Size = New System.Drawing.Size(110, 17)
        Me.Control_radio_flat207.TabIndex = 0
        Me.Control_radio_flat207.Tag = "2"
        Me.Control_radio_flat207.Text = "No"
        '
        'radio_componentes_captores_placa_si
        '
        Me.radio_componentes_captores_placa_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_componentes_captores_placa_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_componentes_captores_placa_si.Checked = True
        Me.radio_componentes_captores_placa_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_componentes_captores_placa_si.Location = New System.Drawing.Point(24, 160)
        Me.radio_componentes_captores_placa_si.Name = "radio_componentes_captores_placa_si"
        Me.radio_componentes_captores_placa_si.Size = New System.Drawing.Size(110, 17)
        Me.radio_componentes_captores_placa_si.sPanel = "TransPanel118"
        Me.radio_componentes_captores_placa_si.TabIndex = 1
        Me.radio_componentes_captores_placa_si.TabStop = True
        Me.radio_componentes_captores_placa_si.Tag = "1"
        Me.radio_componentes_captores_placa_si.Text = "Si"
        '
        'Groupb80
        '
        Me.Groupb80.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb80.Controls.Add(Me.Control_advertencia74)
        Me.Groupb80.Controls.Add(Me.Label673)
        Me.Groupb80.Controls.Add(Me.Control_radio_flat259)
        Me.Groupb80.Controls.Add(Me.radio_componentes_captores_carcasa_si)
        Me.Groupb80.Location = New System.Drawing.Point(28, 182)
        Me.Groupb80.Name = "Groupb80"
        Me.Groupb80.Size = New System.Drawing.Size(396, 114)
        Me.Groupb80.TabIndex = 133
        Me.Groupb80.TabStop = False
        Me.Groupb80.Text = Nothing
        '
        'Control_advertencia74
        '
        Me.Control_advertencia74.BackColor = System.Drawing.Color.White
        Me.Control_advertencia74.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia74.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia74.Location = New System.Drawing.Point(362, 82)
        Me.Control_advertencia74.mensaxe = "La carcasa debe asegurar esos requisitos (apartado 3.4.1.6 - HE4)"
        Me.Control_advertencia74.Name = "Control_advertencia74"
        Me.Control_advertencia74.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia74.TabIndex = 187
        Me.Control_advertencia74.Visible = False
        '
        'Label673
        '
        Me.Label673.Location = New System.Drawing.Point(8, 14)
        Me.Label673.Name = "Label673"
        Me.Label673.Size = New System.Drawing.Size(376, 56)
        Me.Label673.TabIndex = 51
        Me.Label673.Text = "¿La carcasa del captador asegura que en la cubierta se eviten tensiones inadmisibl" & _
            "es, incluso bajo condiciones de temperatura máxima alcanzable por el captador?"
        '
        'Control_radio_flat259
        '
        Me.Control_radio_flat259.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Control_radio_flat259.ButtonColor = System.Drawing.SystemColors.Control
    End Sub

End Class
