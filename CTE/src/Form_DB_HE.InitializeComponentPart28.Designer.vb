Partial Public Class Form_DB_HE
    Inherits formulario_resx.form_resx

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart28()

        Me.TransPanel19.DATO10 = Nothing
        Me.TransPanel19.DATO11 = Nothing
        Me.TransPanel19.DATO11a = Nothing
        Me.TransPanel19.DATO12 = Nothing
        Me.TransPanel19.DATO3 = Nothing
        Me.TransPanel19.DATO8 = Nothing
        Me.TransPanel19.DATO9 = Nothing
        Me.TransPanel19.Location = New System.Drawing.Point(400, 228)
        Me.TransPanel19.Name = "TransPanel19"
        Me.TransPanel19.Size = New System.Drawing.Size(388, 120)
        Me.TransPanel19.TabIndex = 159
        '
        'Groupb183
        '
        Me.Groupb183.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb183.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb183.Controls.Add(Me.Control_advertencia14)
        Me.Groupb183.Controls.Add(Me.radio_proteccion_drenajes_sobrecalentamientos_construccion_si)
        Me.Groupb183.Controls.Add(Me.Label477)
        Me.Groupb183.Controls.Add(Me.Control_radio_flat9)
        Me.Groupb183.Location = New System.Drawing.Point(0, -8)
        Me.Groupb183.Name = "Groupb183"
        Me.Groupb183.Size = New System.Drawing.Size(380, 124)
        Me.Groupb183.TabIndex = 164
        Me.Groupb183.TabStop = False
        Me.Groupb183.Text = Nothing
        '
        'Control_advertencia14
        '
        Me.Control_advertencia14.BackColor = System.Drawing.Color.White
        Me.Control_advertencia14.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia14.Location = New System.Drawing.Point(344, 94)
        Me.Control_advertencia14.mensaxe = "La construcción se debe realizar en esas condiciones. (apartado 3.2.2.2 - HE4)"
        Me.Control_advertencia14.Name = "Control_advertencia14"
        Me.Control_advertencia14.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia14.TabIndex = 143
        Me.Control_advertencia14.Visible = False
        '
        'radio_proteccion_drenajes_sobrecalentamientos_construccion_si
        '
        Me.radio_proteccion_drenajes_sobrecalentamientos_construccion_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_proteccion_drenajes_sobrecalentamientos_construccion_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_proteccion_drenajes_sobrecalentamientos_construccion_si.Checked = True
        Me.radio_proteccion_drenajes_sobrecalentamientos_construccion_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_proteccion_drenajes_sobrecalentamientos_construccion_si.Location = New System.Drawing.Point(12, 80)
        Me.radio_proteccion_drenajes_sobrecalentamientos_construccion_si.Name = "radio_proteccion_drenajes_sobrecalentamientos_construccion_si"
        Me.radio_proteccion_drenajes_sobrecalentamientos_construccion_si.Size = New System.Drawing.Size(260, 17)
        Me.radio_proteccion_drenajes_sobrecalentamientos_construccion_si.TabIndex = 1
        Me.radio_proteccion_drenajes_sobrecalentamientos_construccion_si.TabStop = True
        Me.radio_proteccion_drenajes_sobrecalentamientos_construccion_si.Tag = "1"
        Me.radio_proteccion_drenajes_sobrecalentamientos_construccion_si.Text = "Si"
        '
        'Label477
        '
        Me.Label477.Location = New System.Drawing.Point(8, 12)
        Me.Label477.Name = "Label477"
        Me.Label477.Size = New System.Drawing.Size(368, 68)
        Me.Label477.TabIndex = 51
        Me.Label477.Text = "¿La construcción se realiza de tal forma que el agua caliente o vapor del drenaje" & _
            " no supongan ningún peligro para los habitantes y no se produzcan daños en el si" & _
            "stema, ni en ningún otro material en el edificio o vivienda?"
        '
        'Control_radio_flat9
        '
        Me.Control_radio_flat9.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Control_radio_flat9.ButtonColor = System.Drawing.SystemColors.Control
        Me.Control_radio_flat9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Control_radio_flat9.Location = New System.Drawing.Point(12, 100)
        Me.Control_radio_flat9.Name = "Control_radio_flat9"
        Me.Control_radio_flat9.sAdvertencia = "Control_advertencia14"
        Me.Control_radio_flat9.Size = New System.Drawing.Size(260, 17)
        Me.Control_radio_flat9.TabIndex = 0
        Me.Control_radio_flat9.Tag = "2"
        Me.Control_radio_flat9.Text = "No"
        '
        'TransPanel20
        '
        Me.TransPanel20.Alto_fijo = 148
        Me.TransPanel20.Ancho_fijo = 388
        Me.TransPanel20.Controls.Add(Me.Groupb185)
        Me.TransPanel20.DATO10 = Nothing
        Me.TransPanel20.DATO11 = Nothing
        Me.TransPanel20.DATO11a = Nothing
        Me.TransPanel20.DATO12 = Nothing
        Me.TransPanel20.DATO3 = Nothing
        Me.TransPanel20.DATO8 = Nothing
        Me.TransPanel20.DATO9 = Nothing
        Me.TransPanel20.Location = New System.Drawing.Point(400, 352)
        Me.TransPanel20.Name = "TransPanel20"
        Me.TransPanel20.Size = New System.Drawing.Size(388, 148)
        Me.TransPanel20.TabIndex = 161
        '
        'Groupb185
        '
        Me.Groupb185.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb185.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb185.Controls.Add(Me.Control_advertencia15)
        Me.Groupb185.Controls.Add(Me.radio_aguas_duras_previsiones_necesarias_no)
        Me.Groupb185.Controls.Add(Me.radio_aguas_duras_previsiones_necesarias_si)
        Me.Groupb185.Controls.Add(Me.Label478)
        Me.Groupb185.Location = New System.Drawing.Point(0, -8)
        Me.Groupb185.Name = "Groupb185"
        Me.Groupb185.Size = New System.Drawing.Size(380, 152)
        Me.Groupb185.TabIndex = 165
        Me.Groupb185.TabStop = False
        Me.Groupb185.Text = Nothing
        '
        'Control_advertencia15
        '
        Me.Control_advertencia15.BackColor = System.Drawing.Color.White
        Me.Control_advertencia15.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia15.Location = New System.Drawing.Point(340, 120)
        Me.Control_advertencia15.mensaxe = "Con aguas duras se deben realizar esas previsiones. (apartado 3.2.2.2 - HE4)"
        Me.Control_advertencia15.Name = "Control_advertencia15"
        Me.Control_advertencia15.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia15.TabIndex = 144
        Me.Control_advertencia15.Visible = False
        '
        'radio_aguas_duras_previsiones_necesarias_no
        '
        Me.radio_aguas_duras_previsiones_necesarias_no.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_aguas_duras_previsiones_necesarias_no.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_aguas_duras_previsiones_necesarias_no.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_aguas_duras_previsiones_necesarias_no.Location = New System.Drawing.Point(16, 126)
        Me.radio_aguas_duras_previsiones_necesarias_no.Name = "radio_aguas_duras_previsiones_necesarias_no"
        Me.radio_aguas_duras_previsiones_necesarias_no.sAdvertencia = "Control_advertencia15"
        Me.radio_aguas_duras_previsiones_necesarias_no.Size = New System.Drawing.Size(260, 17)
        Me.radio_aguas_duras_previsiones_necesarias_no.TabIndex = 0
        Me.radio_aguas_duras_previsiones_necesarias_no.Tag = "2"
        Me.radio_aguas_duras_previsiones_necesarias_no.Text = "No"
        '
        'radio_aguas_duras_previsiones_necesarias_si
        '
        Me.radio_aguas_duras_previsiones_necesarias_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_aguas_duras_previsiones_necesarias_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_aguas_duras_previsiones_necesarias_si.Checked = True
        Me.radio_aguas_duras_previsiones_necesarias_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_aguas_duras_previsiones_necesarias_si.Location = New System.Drawing.Point(16, 110)
        Me.radio_aguas_duras_previsiones_necesarias_si.Name = "radio_aguas_duras_previsiones_necesarias_si"
        Me.radio_aguas_duras_previsiones_necesarias_si.Size = New System.Drawing.Size(260, 17)
        Me.radio_aguas_duras_previsiones_necesarias_si.TabIndex = 1
        Me.radio_aguas_duras_previsiones_necesarias_si.TabStop = True
        Me.radio_aguas_duras_previsiones_necesarias_si.Tag = "1"
        Me.radio_aguas_duras_previsiones_necesarias_si.Text = "Si"
        '
        'Label478
        '
        Me.Label478.Location = New System.Drawing.Point(6, 12)
        Me.Label478.Name = "Label478"
        Me.Label478.Size = New System.Drawing.Size(370, 96)
        Me.Label478.TabIndex = 51
        Me.Label478.Text = "¿Se realizarán las previsiones necesarias para que la temperatura de trabajo de c" & _
            "ualquier punto del circuito de consumo no sea superior a 60 °C, sin perjuicio de" & _
            " la aplicación de los requerimientos necesarios contra la legionella. Y en cualqu" & _
            "ier caso, se dispondrán los medios necesarios para facilitar la limpieza de los " & _
            "circuitos?"
        '
        'pnl_HE_Seccion4_7
        '
        Me.pnl_HE_Seccion4_7.Controls.Add(Me.Groupb151)
        Me.pnl_HE_Seccion4_7.Controls.Add(Me.Label513)
        Me.pnl_HE_Seccion4_7.Controls.Add(Me.Groupb152)
        Me.pnl_HE_Seccion4_7.Controls.Add(Me.Groupb153)
        Me.pnl_HE_Seccion4_7.Controls.Add(Me.Groupb155)
        Me.pnl_HE_Seccion4_7.Controls.Add(Me.TransPanel34)
        Me.pnl_HE_Seccion4_7.Controls.Add(Me.TransPanel15)
        Me.pnl_HE_Seccion4_7.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.pnl_HE_Seccion4_7.Location = New System.Drawing.Point(16, 32)
        Me.pnl_HE_Seccion4_7.Name = "pnl_HE_Seccion4_7"
        Me.pnl_HE_Seccion4_7.Size = New System.Drawing.Size(808, 520)
        Me.pnl_HE_Seccion4_7.TabIndex = 481
        Me.pnl_HE_Seccion4_7.Visible = False
        '
        'Groupb151
        '
        Me.Groupb151.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb151.Controls.Add(Me.tb_proteccion_heladas_temperatura_sistema)
        Me.Groupb151.Controls.Add(Me.Label512)
        Me.Groupb151.Location = New System.Drawing.Point(12, 44)
        Me.Groupb151.Name = "Groupb151"
        Me.Groupb151.Size = New System.Drawing.Size(420, 64)
        Me.Groupb151.TabIndex = 153
        Me.Groupb151.TabStop = False
        Me.Groupb151.Text = Nothing
        '
        'tb_proteccion_heladas_temperatura_sistema
        '
        Me.tb_proteccion_heladas_temperatura_sistema.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_proteccion_heladas_temperatura_sistema.Location = New System.Drawing.Point(12, 36)
        Me.tb_proteccion_heladas_temperatura_sistema.Name = "tb_proteccion_heladas_temperatura_sistema"
        Me.tb_proteccion_heladas_temperatura_sistema.Size = New System.Drawing.Size(163, 24)
        Me.tb_proteccion_heladas_temperatura_sistema.TabIndex = 55
        Me.tb_proteccion_heladas_temperatura_sistema.Text = "0"
        Me.tb_proteccion_heladas_temperatura_sistema.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label512
        '
        Me.Label512.BackColor = System.Drawing.Color.White
        Me.Label512.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label512.Location = New System.Drawing.Point(4, 12)
        Me.Label512.Name = "Label512"
        Me.Label512.Size = New System.Drawing.Size(412, 24)
        Me.Label512.TabIndex = 51
        Me.Label512.Text = "¿Cuál es la mínima temperatura permitida en el sistema (ºC)?"
        '
        'Label513
        '
        Me.Label513.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label513.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label513.Location = New System.Drawing.Point(16, 14)
        Me.Label513.Name = "Label513"
        Me.Label513.Size = New System.Drawing.Size(780, 28)
        Me.Label513.TabIndex = 145
        Me.Label513.Text = "Sección HE 4. Contribución solar mínima de agua caliente sanitaria.  Protección c" & _
            "ontra heladas"
        Me.Label513.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb152
        '
        Me.Groupb152.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb152.Controls.Add(Me.Control_advertencia10)
        Me.Groupb152.Controls.Add(Me.radio_temperatura_danhos_permanentes_no)
        Me.Groupb152.Controls.Add(Me.radio_temperatura_danhos_permanentes_si)
        Me.Groupb152.Controls.Add(Me.Label511)
        Me.Groupb152.Location = New System.Drawing.Point(12, 104)
        Me.Groupb152.Name = "Groupb152"
        Me.Groupb152.Size = New System.Drawing.Size(420, 112)
        Me.Groupb152.TabIndex = 154
        Me.Groupb152.TabStop = False
        Me.Groupb152.Text = Nothing
        '
        'Control_advertencia10
        '
        Me.Control_advertencia10.BackColor = System.Drawing.Color.White
        Me.Control_advertencia10.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia10.Location = New System.Drawing.Point(382, 82)
        Me.Control_advertencia10.mensaxe = "Todas las partes del sistema que estén expuestas al exterior deben ser capaces d" & _
            "e soportar la temperatura especificada sin daños permanentes en el sistema. (apa" & _
            "rtado 3.2.2.2 - HE42)"
        Me.Control_advertencia10.Name = "Control_advertencia10"
        Me.Control_advertencia10.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia10.TabIndex = 141
        Me.Control_advertencia10.Visible = False
        '
        'radio_temperatura_danhos_permanentes_no
        '
        Me.radio_temperatura_danhos_permanentes_no.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_temperatura_danhos_permanentes_no.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_temperatura_danhos_permanentes_no.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_temperatura_danhos_permanentes_no.Location = New System.Drawing.Point(8, 88)
        Me.radio_temperatura_danhos_permanentes_no.Name = "radio_temperatura_danhos_permanentes_no"
        Me.radio_temperatura_danhos_permanentes_no.sAdvertencia = "Control_advertencia10"
        Me.radio_temperatura_danhos_permanentes_no.Size = New System.Drawing.Size(158, 17)
        Me.radio_temperatura_danhos_permanentes_no.TabIndex = 0
        Me.radio_temperatura_danhos_permanentes_no.Tag = "2"
        Me.radio_temperatura_danhos_permanentes_no.Text = "No"
        '
        'radio_temperatura_danhos_permanentes_si
        '
        Me.radio_temperatura_danhos_permanentes_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_temperatura_danhos_permanentes_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_temperatura_danhos_permanentes_si.Checked = True
        Me.radio_temperatura_danhos_permanentes_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_temperatura_danhos_permanentes_si.Location = New System.Drawing.Point(8, 68)
        Me.radio_temperatura_danhos_permanentes_si.Name = "radio_temperatura_danhos_permanentes_si"
        Me.radio_temperatura_danhos_permanentes_si.Size = New System.Drawing.Size(158, 17)
        Me.radio_temperatura_danhos_permanentes_si.TabIndex = 1
        Me.radio_temperatura_danhos_permanentes_si.TabStop = True
        Me.radio_temperatura_danhos_permanentes_si.Tag = "1"
        Me.radio_temperatura_danhos_permanentes_si.Text = "Si"
        '
        'Label511
        '
        Me.Label511.Location = New System.Drawing.Point(4, 12)
        Me.Label511.Name = "Label511"
        Me.Label511.Size = New System.Drawing.Size(412, 56)
        Me.Label511.TabIndex = 51
        Me.Label511.Text = "¿Todas las partes del sistema que estén expuestas al exterior son capaces de sopo" & _
            "rtar la temperatura especificada sin daños permanentes en el sistema?"
        '
        'Groupb153
        '
        Me.Groupb153.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb153.Controls.Add(Me.radio_recinto_bajo_0_no)
        Me.Groupb153.Controls.Add(Me.radio_recinto_bajo_0_si)
        Me.Groupb153.Controls.Add(Me.Label507)
        Me.Groupb153.Location = New System.Drawing.Point(12, 216)
        Me.Groupb153.Name = "Groupb153"
        Me.Groupb153.Size = New System.Drawing.Size(420, 92)
        Me.Groupb153.TabIndex = 155
        Me.Groupb153.TabStop = False
        Me.Groupb153.Text = Nothing
        '
        'radio_recinto_bajo_0_no
        '
        Me.radio_recinto_bajo_0_no.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_recinto_bajo_0_no.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_recinto_bajo_0_no.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_recinto_bajo_0_no.Location = New System.Drawing.Point(10, 70)
        Me.radio_recinto_bajo_0_no.Name = "radio_recinto_bajo_0_no"
        Me.radio_recinto_bajo_0_no.Size = New System.Drawing.Size(232, 17)
        Me.radio_recinto_bajo_0_no.TabIndex = 0
        Me.radio_recinto_bajo_0_no.Tag = "2"
        Me.radio_recinto_bajo_0_no.Text = "No"
        '
        'radio_recinto_bajo_0_si
        '
        Me.radio_recinto_bajo_0_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_recinto_bajo_0_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_recinto_bajo_0_si.Checked = True
        Me.radio_recinto_bajo_0_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_recinto_bajo_0_si.Location = New System.Drawing.Point(10, 48)
        Me.radio_recinto_bajo_0_si.Name = "radio_recinto_bajo_0_si"
        Me.radio_recinto_bajo_0_si.Size = New System.Drawing.Size(232, 17)
        Me.radio_recinto_bajo_0_si.sPanel = "TransPanel15"
        Me.radio_recinto_bajo_0_si.TabIndex = 1
        Me.radio_recinto_bajo_0_si.TabStop = True
        Me.radio_recinto_bajo_0_si.Tag = "1"
        Me.radio_recinto_bajo_0_si.Text = "Si"
        '
        'Label507
        '
        Me.Label507.Location = New System.Drawing.Point(8, 16)
        Me.Label507.Name = "Label507"
        Me.Label507.Size = New System.Drawing.Size(406, 36)
        Me.Label507.TabIndex = 51
        Me.Label507.Text = "¿Existe algún recinto cuyo interior pueda caer por debajo de los 0 ºC?"
        '
        'Groupb155
        '
        Me.Groupb155.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb155.Controls.Add(Me.radio_sistema_proteccion_heladas_otro)
        Me.Groupb155.Controls.Add(Me.radio_sistema_proteccion_heladas_producto_quimico)
        Me.Groupb155.Controls.Add(Me.Label475)
        Me.Groupb155.Location = New System.Drawing.Point(12, 306)
        Me.Groupb155.Name = "Groupb155"
        Me.Groupb155.Size = New System.Drawing.Size(416, 206)
        Me.Groupb155.TabIndex = 156
        Me.Groupb155.TabStop = False
        Me.Groupb155.Text = Nothing
        '
        'radio_sistema_proteccion_heladas_otro
        '
        Me.radio_sistema_proteccion_heladas_otro.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistema_proteccion_heladas_otro.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistema_proteccion_heladas_otro.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistema_proteccion_heladas_otro.Location = New System.Drawing.Point(12, 178)
        Me.radio_sistema_proteccion_heladas_otro.Name = "radio_sistema_proteccion_heladas_otro"
        Me.radio_sistema_proteccion_heladas_otro.Size = New System.Drawing.Size(328, 17)
        Me.radio_sistema_proteccion_heladas_otro.sPanel = "TransPanel34"
        Me.radio_sistema_proteccion_heladas_otro.TabIndex = 0
        Me.radio_sistema_proteccion_heladas_otro.Tag = "2"
        Me.radio_sistema_proteccion_heladas_otro.Text = "Otro sistema de protección contra heladas"
        '
        'radio_sistema_proteccion_heladas_producto_quimico
        '
        Me.radio_sistema_proteccion_heladas_producto_quimico.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistema_proteccion_heladas_producto_quimico.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistema_proteccion_heladas_producto_quimico.Checked = True
        Me.radio_sistema_proteccion_heladas_producto_quimico.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistema_proteccion_heladas_producto_quimico.Location = New System.Drawing.Point(10, 30)
        Me.radio_sistema_proteccion_heladas_producto_quimico.Name = "radio_sistema_proteccion_heladas_producto_quimico"
        Me.radio_sistema_proteccion_heladas_producto_quimico.Size = New System.Drawing.Size(402, 82)
        Me.radio_sistema_proteccion_heladas_producto_quimico.TabIndex = 1
        Me.radio_sistema_proteccion_heladas_producto_quimico.TabStop = True
        Me.radio_sistema_proteccion_heladas_producto_quimico.Tag = "1"
        Me.radio_sistema_proteccion_heladas_producto_quimico.Text = "Producto químico no tóxico cuyo calor específico no será inferior a 3 kJ/kg K, e" & _
            "n 5 ºC por debajo de la mínima histórica registrada con objeto de no producir da" & _
            "ños en el circuito primario de captadores por heladas. Adicionalmente este produ" & _
            "cto químico mantendrá todas sus propiedades físicas y químicas dentro de los int" & _
            "ervalos mínimo y máximo de temperatura permitida por todos los componentes y mat" & _
            "eriales de la instalación."
        '
        'Label475
        '
        Me.Label475.Location = New System.Drawing.Point(8, 10)
        Me.Label475.Name = "Label475"
        Me.Label475.Size = New System.Drawing.Size(402, 24)
        Me.Label475.TabIndex = 51
        Me.Label475.Text = "¿Que sistema de protección contra las heladas se utilizará?"
        '
        'TransPanel34
        '
        Me.TransPanel34.Alto_fijo = 206
        Me.TransPanel34.Ancho_fijo = 376
        Me.TransPanel34.Controls.Add(Me.Groupb156)
        Me.TransPanel34.DATO10 = Nothing
        Me.TransPanel34.DATO11 = Nothing
        Me.TransPanel34.DATO11a = Nothing
        Me.TransPanel34.DATO12 = Nothing
        Me.TransPanel34.DATO3 = Nothing
        Me.TransPanel34.DATO8 = Nothing
        Me.TransPanel34.DATO9 = Nothing
        Me.TransPanel34.Location = New System.Drawing.Point(432, 312)
        Me.TransPanel34.Name = "TransPanel34"
        Me.TransPanel34.Size = New System.Drawing.Size(376, 206)
        Me.TransPanel34.TabIndex = 152
        '
        'Groupb156
        '
        Me.Groupb156.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb156.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb156.Controls.Add(Me.Control_advertencia12)
        Me.Groupb156.Controls.Add(Me.radio_sistema_proteccion_heladas_otro_mismo_nivel_si)
        Me.Groupb156.Controls.Add(Me.Label476)
        Me.Groupb156.Controls.Add(Me.radio_sistema_proteccion_heladas_otro_mismo_nivel_no)
        Me.Groupb156.Location = New System.Drawing.Point(4, -6)
        Me.Groupb156.Name = "Groupb156"
        Me.Groupb156.Size = New System.Drawing.Size(370, 206)
        Me.Groupb156.TabIndex = 157
        Me.Groupb156.TabStop = False
        Me.Groupb156.Text = Nothing
        '
        'Control_advertencia12
        '
        Me.Control_advertencia12.BackColor = System.Drawing.Color.White
        Me.Control_advertencia12.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia12.Location = New System.Drawing.Point(328, 174)
        Me.Control_advertencia12.mensaxe = "Si no alcanza el mismo nivel de protección ni ha sido aprobado por la administrac" & _
            "ión competente no es un sistema de protección válido. (apartado 3.2.2.2 - HE4)"
        Me.Control_advertencia12.Name = "Control_advertencia12"
        Me.Control_advertencia12.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia12.TabIndex = 143
        Me.Control_advertencia12.Visible = False
        '
        'radio_sistema_proteccion_heladas_otro_mismo_nivel_si
        '
        Me.radio_sistema_proteccion_heladas_otro_mismo_nivel_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistema_proteccion_heladas_otro_mismo_nivel_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistema_proteccion_heladas_otro_mismo_nivel_si.Checked = True
        Me.radio_sistema_proteccion_heladas_otro_mismo_nivel_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistema_proteccion_heladas_otro_mismo_nivel_si.Location = New System.Drawing.Point(12, 160)
        Me.radio_sistema_proteccion_heladas_otro_mismo_nivel_si.Name = "radio_sistema_proteccion_heladas_otro_mismo_nivel_si"
        Me.radio_sistema_proteccion_heladas_otro_mismo_nivel_si.Size = New System.Drawing.Size(260, 17)
        Me.radio_sistema_proteccion_heladas_otro_mismo_nivel_si.TabIndex = 1
        Me.radio_sistema_proteccion_heladas_otro_mismo_nivel_si.TabStop = True
        Me.radio_sistema_proteccion_heladas_otro_mismo_nivel_si.Tag = "1"
        Me.radio_sistema_proteccion_heladas_otro_mismo_nivel_si.Text = "Si"
        '
        'Label476
        '
        Me.Label476.Location = New System.Drawing.Point(8, 12)
        Me.Label476.Name = "Label476"
        Me.Label476.Size = New System.Drawing.Size(350, 56)
        Me.Label476.TabIndex = 51
        Me.Label476.Text = "¿Alcanza el mismo nivel de protección que el punto primero estando aprobado por l" & _
            "a Administración Competente?"
        '
        'radio_sistema_proteccion_heladas_otro_mismo_nivel_no
        '
        Me.radio_sistema_proteccion_heladas_otro_mismo_nivel_no.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistema_proteccion_heladas_otro_mismo_nivel_no.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistema_proteccion_heladas_otro_mismo_nivel_no.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistema_proteccion_heladas_otro_mismo_nivel_no.Location = New System.Drawing.Point(12, 178)
        Me.radio_sistema_proteccion_heladas_otro_mismo_nivel_no.Name = "radio_sistema_proteccion_heladas_otro_mismo_nivel_no"
        Me.radio_sistema_proteccion_heladas_otro_mismo_nivel_no.sAdvertencia = "Control_advertencia12"
        Me.radio_sistema_proteccion_heladas_otro_mismo_nivel_no.Size = New System.Drawing.Size(260, 17)
        Me.radio_sistema_proteccion_heladas_otro_mismo_nivel_no.TabIndex = 0
        Me.radio_sistema_proteccion_heladas_otro_mismo_nivel_no.Tag = "2"
        Me.radio_sistema_proteccion_heladas_otro_mismo_nivel_no.Text = "No"
        '
        'TransPanel15
        '
        Me.TransPanel15.Alto_fijo = 88
        Me.TransPanel15.Ancho_fijo = 376
        Me.TransPanel15.Controls.Add(Me.Groupb154)
        Me.TransPanel15.DATO10 = Nothing
        Me.TransPanel15.DATO11 = Nothing
        Me.TransPanel15.DATO11a = Nothing
        Me.TransPanel15.DATO12 = Nothing
        Me.TransPanel15.DATO3 = Nothing
        Me.TransPanel15.DATO8 = Nothing
        Me.TransPanel15.DATO9 = Nothing
        Me.TransPanel15.Location = New System.Drawing.Point(434, 220)
        Me.TransPanel15.Name = "TransPanel15"
        Me.TransPanel15.Size = New System.Drawing.Size(376, 88)
        Me.TransPanel15.TabIndex = 150
        '
        'Groupb154
        '
        Me.Groupb154.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb154.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb154.Controls.Add(Me.Control_advertencia11)
        Me.Groupb154.Controls.Add(Me.radio_recinto_bajo_0_protegido_heladas_no)
        Me.Groupb154.Controls.Add(Me.radio_recinto_bajo_0_si_protegido_helada_si)
        Me.Groupb154.Controls.Add(Me.Label474)
        Me.Groupb154.Location = New System.Drawing.Point(0, -4)
        Me.Groupb154.Name = "Groupb154"
        Me.Groupb154.Size = New System.Drawing.Size(372, 88)
        Me.Groupb154.TabIndex = 156
        Me.Groupb154.TabStop = False
        Me.Groupb154.Text = Nothing
        '
        'Control_advertencia11
        '
        Me.Control_advertencia11.BackColor = System.Drawing.Color.White
        Me.Control_advertencia11.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia11.Location = New System.Drawing.Point(330, 56)
        Me.Control_advertencia11.mensaxe = "Los componentes que vayan a ser instalado en el interior de recintos donde la te" & _
            "mperatura pueda caer por debajo de los 0 °C estarán protegidos contra las helada" & _
            "s. (apartado 3.2.2.2 - HE4)"
        Me.Control_advertencia11.Name = "Control_advertencia11"
        Me.Control_advertencia11.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia11.TabIndex = 142
        Me.Control_advertencia11.Visible = False
        '
        'radio_recinto_bajo_0_protegido_heladas_no
        '
        Me.radio_recinto_bajo_0_protegido_heladas_no.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_recinto_bajo_0_protegido_heladas_no.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_recinto_bajo_0_protegido_heladas_no.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_recinto_bajo_0_protegido_heladas_no.Location = New System.Drawing.Point(10, 62)
        Me.radio_recinto_bajo_0_protegido_heladas_no.Name = "radio_recinto_bajo_0_protegido_heladas_no"
        Me.radio_recinto_bajo_0_protegido_heladas_no.sAdvertencia = "Control_advertencia11"
        Me.radio_recinto_bajo_0_protegido_heladas_no.Size = New System.Drawing.Size(164, 17)
        Me.radio_recinto_bajo_0_protegido_heladas_no.TabIndex = 0
        Me.radio_recinto_bajo_0_protegido_heladas_no.Tag = "2"
        Me.radio_recinto_bajo_0_protegido_heladas_no.Text = "No"
        '
        'radio_recinto_bajo_0_si_protegido_helada_si
        '
        Me.radio_recinto_bajo_0_si_protegido_helada_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_recinto_bajo_0_si_protegido_helada_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_recinto_bajo_0_si_protegido_helada_si.Checked = True
        Me.radio_recinto_bajo_0_si_protegido_helada_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_recinto_bajo_0_si_protegido_helada_si.Location = New System.Drawing.Point(10, 46)
        Me.radio_recinto_bajo_0_si_protegido_helada_si.Name = "radio_recinto_bajo_0_si_protegido_helada_si"
        Me.radio_recinto_bajo_0_si_protegido_helada_si.Size = New System.Drawing.Size(164, 17)
        Me.radio_recinto_bajo_0_si_protegido_helada_si.TabIndex = 1
        Me.radio_recinto_bajo_0_si_protegido_helada_si.TabStop = True
        Me.radio_recinto_bajo_0_si_protegido_helada_si.Tag = "1"
        Me.radio_recinto_bajo_0_si_protegido_helada_si.Text = "Si"
        '
        'Label474
        '
        Me.Label474.Location = New System.Drawing.Point(6, 10)
        Me.Label474.Name = "Label474"
        Me.Label474.Size = New System.Drawing.Size(364, 36)
        Me.Label474.TabIndex = 51
        Me.Label474.Text = "¿Los componentes que vayan a ser instalados en el interior de estos recintos est" & _
            "arán protegidos contra las heladas?"
        '
        'pnl_HE_Seccion4_6
        '
        Me.pnl_HE_Seccion4_6.Controls.Add(Me.Label503)
        Me.pnl_HE_Seccion4_6.Controls.Add(Me.Groupb157)
        Me.pnl_HE_Seccion4_6.Controls.Add(Me.Groupb158)
        Me.pnl_HE_Seccion4_6.Controls.Add(Me.Groupb160)
        Me.pnl_HE_Seccion4_6.Controls.Add(Me.TransPanel30)
        Me.pnl_HE_Seccion4_6.Controls.Add(Me.TransPanel14)
        Me.pnl_HE_Seccion4_6.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.pnl_HE_Seccion4_6.Location = New System.Drawing.Point(16, 32)
        Me.pnl_HE_Seccion4_6.Name = "pnl_HE_Seccion4_6"
        Me.pnl_HE_Seccion4_6.Size = New System.Drawing.Size(808, 520)
        Me.pnl_HE_Seccion4_6.TabIndex = 480
        Me.pnl_HE_Seccion4_6.Visible = False
        '
        'Label503
        '
        Me.Label503.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label503.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label503.Location = New System.Drawing.Point(14, 8)
        Me.Label503.Name = "Label503"
        Me.Label503.Size = New System.Drawing.Size(780, 28)
        Me.Label503.TabIndex = 139
        Me.Label503.Text = "Sección HE 4. Contribución solar mínima de agua caliente sanitaria.  Fluido de tr" & _
            "abajo"
        Me.Label503.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb157
        '
        Me.Groupb157.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb157.Controls.Add(Me.Control_advertencia8)
        Me.Groupb157.Controls.Add(Me.Control_radio_flat39)
        Me.Groupb157.Controls.Add(Me.radio_fluido_trabajo_fluido_portador_si)
        Me.Groupb157.Controls.Add(Me.Label502)
        Me.Groupb157.Location = New System.Drawing.Point(16, 32)
        Me.Groupb157.Name = "Groupb157"
        Me.Groupb157.Size = New System.Drawing.Size(432, 92)
        Me.Groupb157.TabIndex = 145
        Me.Groupb157.TabStop = False
        Me.Groupb157.Text = Nothing
        '
        'Control_advertencia8
        '
        Me.Control_advertencia8.BackColor = System.Drawing.Color.White
        Me.Control_advertencia8.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia8.Location = New System.Drawing.Point(392, 58)
        Me.Control_advertencia8.mensaxe = "- El fluido portador debe seleccionarse de acuerdo con las especificaciones del f" & _
            "abricante de los captadores. (apartado 3.2.2.1 - HE4)."
        Me.Control_advertencia8.Name = "Control_advertencia8"
        Me.Control_advertencia8.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia8.TabIndex = 139
        Me.Control_advertencia8.Visible = False
        '
        'Control_radio_flat39
        '
        Me.Control_radio_flat39.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Control_radio_flat39.ButtonColor = System.Drawing.SystemColors.Control
        Me.Control_radio_flat39.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Control_radio_flat39.Location = New System.Drawing.Point(14, 68)
        Me.Control_radio_flat39.Name = "Control_radio_flat39"
        Me.Control_radio_flat39.sAdvertencia = "Control_advertencia8"
        Me.Control_radio_flat39.Size = New System.Drawing.Size(234, 17)
        Me.Control_radio_flat39.TabIndex = 0
        Me.Control_radio_flat39.Tag = "2"
        Me.Control_radio_flat39.Text = "No"
        '
        'radio_fluido_trabajo_fluido_portador_si
        '
        Me.radio_fluido_trabajo_fluido_portador_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_fluido_trabajo_fluido_portador_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_fluido_trabajo_fluido_portador_si.Checked = True
        Me.radio_fluido_trabajo_fluido_portador_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_fluido_trabajo_fluido_portador_si.Location = New System.Drawing.Point(14, 48)
        Me.radio_fluido_trabajo_fluido_portador_si.Name = "radio_fluido_trabajo_fluido_portador_si"
        Me.radio_fluido_trabajo_fluido_portador_si.Size = New System.Drawing.Size(234, 17)
        Me.radio_fluido_trabajo_fluido_portador_si.TabIndex = 1
        Me.radio_fluido_trabajo_fluido_portador_si.TabStop = True
        Me.radio_fluido_trabajo_fluido_portador_si.Tag = "1"
        Me.radio_fluido_trabajo_fluido_portador_si.Text = "Si"
        '
        'Label502
        '
        Me.Label502.Location = New System.Drawing.Point(2, 12)
        Me.Label502.Name = "Label502"
        Me.Label502.Size = New System.Drawing.Size(412, 36)
        Me.Label502.TabIndex = 51
        Me.Label502.Text = "¿El fluido portador se seleccionará de acuerdo con las especificaciones del fabri" & _
            "cante de los captores ?"
        '
        'Groupb158
        '
        Me.Groupb158.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb158.Controls.Add(Me.radio_fluido_trabajo_fluido_circuito_primario_desmineralizada)
        Me.Groupb158.Controls.Add(Me.radio_fluido_trabajo_fluido_circuito_primario_red)
        Me.Groupb158.Controls.Add(Me.Label501)
        Me.Groupb158.Controls.Add(Me.radio_fluido_trabajo_fluido_circuito_primario_otros)
        Me.Groupb158.Controls.Add(Me.radio_fluido_trabajo_fluido_circuito_primario_aditivos)
        Me.Groupb158.Location = New System.Drawing.Point(16, 122)
        Me.Groupb158.Name = "Groupb158"
        Me.Groupb158.Size = New System.Drawing.Size(432, 110)
        Me.Groupb158.TabIndex = 146
        Me.Groupb158.TabStop = False
        Me.Groupb158.Text = Nothing
        '
        'radio_fluido_trabajo_fluido_circuito_primario_desmineralizada
        '
        Me.radio_fluido_trabajo_fluido_circuito_primario_desmineralizada.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_fluido_trabajo_fluido_circuito_primario_desmineralizada.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_fluido_trabajo_fluido_circuito_primario_desmineralizada.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_fluido_trabajo_fluido_circuito_primario_desmineralizada.Location = New System.Drawing.Point(14, 46)
        Me.radio_fluido_trabajo_fluido_circuito_primario_desmineralizada.Name = "radio_fluido_trabajo_fluido_circuito_primario_desmineralizada"
        Me.radio_fluido_trabajo_fluido_circuito_primario_desmineralizada.Size = New System.Drawing.Size(274, 17)
        Me.radio_fluido_trabajo_fluido_circuito_primario_desmineralizada.TabIndex = 0
        Me.radio_fluido_trabajo_fluido_circuito_primario_desmineralizada.Tag = "2"
        Me.radio_fluido_trabajo_fluido_circuito_primario_desmineralizada.Text = "Agua desmineralizada"
        '
        'radio_fluido_trabajo_fluido_circuito_primario_red
        '
        Me.radio_fluido_trabajo_fluido_circuito_primario_red.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_fluido_trabajo_fluido_circuito_primario_red.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_fluido_trabajo_fluido_circuito_primario_red.Checked = True
        Me.radio_fluido_trabajo_fluido_circuito_primario_red.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_fluido_trabajo_fluido_circuito_primario_red.Location = New System.Drawing.Point(14, 26)
        Me.radio_fluido_trabajo_fluido_circuito_primario_red.Name = "radio_fluido_trabajo_fluido_circuito_primario_red"
        Me.radio_fluido_trabajo_fluido_circuito_primario_red.Size = New System.Drawing.Size(274, 17)
        Me.radio_fluido_trabajo_fluido_circuito_primario_red.TabIndex = 1
        Me.radio_fluido_trabajo_fluido_circuito_primario_red.TabStop = True
        Me.radio_fluido_trabajo_fluido_circuito_primario_red.Tag = "1"
        Me.radio_fluido_trabajo_fluido_circuito_primario_red.Text = "Agua de la red"
        '
        'Label501
        '
        Me.Label501.Location = New System.Drawing.Point(4, 10)
        Me.Label501.Name = "Label501"
        Me.Label501.Size = New System.Drawing.Size(412, 20)
        Me.Label501.TabIndex = 51
        Me.Label501.Text = "¿Que fluido se utiliza en el circuito primario?"
        '
        'radio_fluido_trabajo_fluido_circuito_primario_otros
        '
        Me.radio_fluido_trabajo_fluido_circuito_primario_otros.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_fluido_trabajo_fluido_circuito_primario_otros.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_fluido_trabajo_fluido_circuito_primario_otros.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_fluido_trabajo_fluido_circuito_primario_otros.Location = New System.Drawing.Point(14, 86)
        Me.radio_fluido_trabajo_fluido_circuito_primario_otros.Name = "radio_fluido_trabajo_fluido_circuito_primario_otros"
        Me.radio_fluido_trabajo_fluido_circuito_primario_otros.Size = New System.Drawing.Size(274, 17)
        Me.radio_fluido_trabajo_fluido_circuito_primario_otros.sPanel = "TransPanel30"
        Me.radio_fluido_trabajo_fluido_circuito_primario_otros.TabIndex = 52
        Me.radio_fluido_trabajo_fluido_circuito_primario_otros.Tag = "2"
        Me.radio_fluido_trabajo_fluido_circuito_primario_otros.Text = "Otros"
        '
        'radio_fluido_trabajo_fluido_circuito_primario_aditivos
        '
        Me.radio_fluido_trabajo_fluido_circuito_primario_aditivos.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_fluido_trabajo_fluido_circuito_primario_aditivos.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_fluido_trabajo_fluido_circuito_primario_aditivos.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_fluido_trabajo_fluido_circuito_primario_aditivos.Location = New System.Drawing.Point(14, 66)
        Me.radio_fluido_trabajo_fluido_circuito_primario_aditivos.Name = "radio_fluido_trabajo_fluido_circuito_primario_aditivos"
        Me.radio_fluido_trabajo_fluido_circuito_primario_aditivos.Size = New System.Drawing.Size(274, 17)
        Me.radio_fluido_trabajo_fluido_circuito_primario_aditivos.TabIndex = 53
        Me.radio_fluido_trabajo_fluido_circuito_primario_aditivos.Tag = "1"
        Me.radio_fluido_trabajo_fluido_circuito_primario_aditivos.Text = "Agua con aditivos"
        '
        'Groupb160
        '
        Me.Groupb160.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb160.Controls.Add(Me.radio_fluido_trabajo_fluido_agua_ph20_no)
        Me.Groupb160.Controls.Add(Me.radio_fluido_trabajo_fluido_agua_ph20_si)
        Me.Groupb160.Controls.Add(Me.Label473)
        Me.Groupb160.Controls.Add(Me.Label505)
        Me.Groupb160.Controls.Add(Me.Label472)
        Me.Groupb160.Controls.Add(Me.Label471)
        Me.Groupb160.Controls.Add(Me.Label470)
        Me.Groupb160.Location = New System.Drawing.Point(16, 230)
        Me.Groupb160.Name = "Groupb160"
        Me.Groupb160.Size = New System.Drawing.Size(432, 274)
        Me.Groupb160.TabIndex = 147
        Me.Groupb160.TabStop = False
        Me.Groupb160.Text = Nothing
        '
    End Sub

End Class
