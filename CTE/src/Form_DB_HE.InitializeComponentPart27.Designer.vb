Partial Class Form_DB_HE
    Inherits formulario_resx.form_resx

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart27()
        '
        'Groupb176
        '
        Me.Groupb176.TabStop = False
        Me.Groupb176.Text = Nothing
        '
        'radio_sistemas_consumo_abierto_no
        '
        Me.radio_sistemas_consumo_abierto_no.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistemas_consumo_abierto_no.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistemas_consumo_abierto_no.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistemas_consumo_abierto_no.Location = New System.Drawing.Point(12, 80)
        Me.radio_sistemas_consumo_abierto_no.Name = "radio_sistemas_consumo_abierto_no"
        Me.radio_sistemas_consumo_abierto_no.Size = New System.Drawing.Size(120, 17)
        Me.radio_sistemas_consumo_abierto_no.TabIndex = 0
        Me.radio_sistemas_consumo_abierto_no.Tag = "2"
        Me.radio_sistemas_consumo_abierto_no.Text = "No"
        '
        'radio_sistemas_consumo_abierto_si
        '
        Me.radio_sistemas_consumo_abierto_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistemas_consumo_abierto_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistemas_consumo_abierto_si.Checked = True
        Me.radio_sistemas_consumo_abierto_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistemas_consumo_abierto_si.Location = New System.Drawing.Point(12, 60)
        Me.radio_sistemas_consumo_abierto_si.Name = "radio_sistemas_consumo_abierto_si"
        Me.radio_sistemas_consumo_abierto_si.Size = New System.Drawing.Size(120, 17)
        Me.radio_sistemas_consumo_abierto_si.sPanel = "TransPanel73"
        Me.radio_sistemas_consumo_abierto_si.TabIndex = 1
        Me.radio_sistemas_consumo_abierto_si.TabStop = True
        Me.radio_sistemas_consumo_abierto_si.Tag = "1"
        Me.radio_sistemas_consumo_abierto_si.Text = "Si"
        '
        'Label575
        '
        Me.Label575.Location = New System.Drawing.Point(4, 12)
        Me.Label575.Name = "Label575"
        Me.Label575.Size = New System.Drawing.Size(352, 36)
        Me.Label575.TabIndex = 51
        Me.Label575.Text = "¿Existen sistemas de consumo abiertos con conexión a la red?"
        '
        'Groupb175
        '
        Me.Groupb175.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb175.Controls.Add(Me.Control_advertencia19)
        Me.Groupb175.Controls.Add(Me.Label571)
        Me.Groupb175.Controls.Add(Me.radio_circuito_maxima_presion_no)
        Me.Groupb175.Controls.Add(Me.radio_circuito_maxima_presion_si)
        Me.Groupb175.Location = New System.Drawing.Point(20, 232)
        Me.Groupb175.Name = "Groupb175"
        Me.Groupb175.Size = New System.Drawing.Size(364, 124)
        Me.Groupb175.TabIndex = 163
        Me.Groupb175.TabStop = False
        Me.Groupb175.Text = Nothing
        '
        'Control_advertencia19
        '
        Me.Control_advertencia19.BackColor = System.Drawing.Color.White
        Me.Control_advertencia19.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia19.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia19.Location = New System.Drawing.Point(324, 92)
        Me.Control_advertencia19.mensaxe = "El circuito de consumo deberá soportar la máxima presión requerida por las regula" & _
            "ciones nacionales/europeas de agua potable para instalaciones de agua de consumo" & _
            " abiertas o cerradas. (apartado 3.2.2.4.2 - HE4)"
        Me.Control_advertencia19.Name = "Control_advertencia19"
        Me.Control_advertencia19.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia19.TabIndex = 148
        Me.Control_advertencia19.Visible = False
        '
        'Label571
        '
        Me.Label571.Location = New System.Drawing.Point(4, 12)
        Me.Label571.Name = "Label571"
        Me.Label571.Size = New System.Drawing.Size(352, 68)
        Me.Label571.TabIndex = 51
        Me.Label571.Text = "¿El circuito de consumo soportará la máxima presión requerida por las regulacione" & _
            "s nacionales/europeas de agua potable para instalaciones de agua de consumo abie" & _
            "rtas o cerradas.?"
        '
        'radio_circuito_maxima_presion_no
        '
        Me.radio_circuito_maxima_presion_no.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_circuito_maxima_presion_no.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_circuito_maxima_presion_no.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_circuito_maxima_presion_no.Location = New System.Drawing.Point(12, 96)
        Me.radio_circuito_maxima_presion_no.Name = "radio_circuito_maxima_presion_no"
        Me.radio_circuito_maxima_presion_no.sAdvertencia = "Control_advertencia19"
        Me.radio_circuito_maxima_presion_no.Size = New System.Drawing.Size(136, 17)
        Me.radio_circuito_maxima_presion_no.TabIndex = 0
        Me.radio_circuito_maxima_presion_no.Tag = "2"
        Me.radio_circuito_maxima_presion_no.Text = "No"
        '
        'radio_circuito_maxima_presion_si
        '
        Me.radio_circuito_maxima_presion_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_circuito_maxima_presion_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_circuito_maxima_presion_si.Checked = True
        Me.radio_circuito_maxima_presion_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_circuito_maxima_presion_si.Location = New System.Drawing.Point(12, 80)
        Me.radio_circuito_maxima_presion_si.Name = "radio_circuito_maxima_presion_si"
        Me.radio_circuito_maxima_presion_si.Size = New System.Drawing.Size(136, 17)
        Me.radio_circuito_maxima_presion_si.TabIndex = 1
        Me.radio_circuito_maxima_presion_si.TabStop = True
        Me.radio_circuito_maxima_presion_si.Tag = "1"
        Me.radio_circuito_maxima_presion_si.Text = "Si"
        '
        'Groupb174
        '
        Me.Groupb174.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb174.Controls.Add(Me.Control_advertencia18)
        Me.Groupb174.Controls.Add(Me.radio_resistencia_presion_no)
        Me.Groupb174.Controls.Add(Me.radio_resistencia_presion_si)
        Me.Groupb174.Controls.Add(Me.Label570)
        Me.Groupb174.Location = New System.Drawing.Point(20, 40)
        Me.Groupb174.Name = "Groupb174"
        Me.Groupb174.Size = New System.Drawing.Size(364, 188)
        Me.Groupb174.TabIndex = 162
        Me.Groupb174.TabStop = False
        Me.Groupb174.Text = Nothing
        '
        'Control_advertencia18
        '
        Me.Control_advertencia18.BackColor = System.Drawing.Color.White
        Me.Control_advertencia18.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia18.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia18.Location = New System.Drawing.Point(324, 156)
        Me.Control_advertencia18.mensaxe = "Deberán realizarse y superar las pruebas de resistencia a presión. (apartado 3.2." & _
            "2.4.1 - HE4)"
        Me.Control_advertencia18.Name = "Control_advertencia18"
        Me.Control_advertencia18.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia18.TabIndex = 147
        Me.Control_advertencia18.Visible = False
        '
        'radio_resistencia_presion_no
        '
        Me.radio_resistencia_presion_no.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_resistencia_presion_no.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_resistencia_presion_no.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_resistencia_presion_no.Location = New System.Drawing.Point(12, 164)
        Me.radio_resistencia_presion_no.Name = "radio_resistencia_presion_no"
        Me.radio_resistencia_presion_no.sAdvertencia = "Control_advertencia18"
        Me.radio_resistencia_presion_no.Size = New System.Drawing.Size(104, 17)
        Me.radio_resistencia_presion_no.TabIndex = 0
        Me.radio_resistencia_presion_no.Tag = "2"
        Me.radio_resistencia_presion_no.Text = "No"
        '
        'radio_resistencia_presion_si
        '
        Me.radio_resistencia_presion_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_resistencia_presion_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_resistencia_presion_si.Checked = True
        Me.radio_resistencia_presion_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_resistencia_presion_si.Location = New System.Drawing.Point(12, 144)
        Me.radio_resistencia_presion_si.Name = "radio_resistencia_presion_si"
        Me.radio_resistencia_presion_si.Size = New System.Drawing.Size(104, 17)
        Me.radio_resistencia_presion_si.TabIndex = 1
        Me.radio_resistencia_presion_si.TabStop = True
        Me.radio_resistencia_presion_si.Tag = "1"
        Me.radio_resistencia_presion_si.Text = "Si"
        '
        'Label570
        '
        Me.Label570.Location = New System.Drawing.Point(4, 12)
        Me.Label570.Name = "Label570"
        Me.Label570.Size = New System.Drawing.Size(352, 136)
        Me.Label570.TabIndex = 51
        Me.Label570.Text = "¿Los circuitos se someterán a una prueba de presión de 1,5 veces el valor de la p" & _
            "resión máxima de servicio, se ensayará el sistema con esta presión durante al men" & _
            "os una hora no produciéndose daños permanentes ni fugas en los componentes del s" & _
            "istema y en sus interconexiones y pasado este tiempo, la presión hidráulica no d" & _
            "eberá caer más de un 10 % del valor medio medido al principio del ensayo.?"
        '
        'Label572
        '
        Me.Label572.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label572.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label572.Location = New System.Drawing.Point(8, 11)
        Me.Label572.Name = "Label572"
        Me.Label572.Size = New System.Drawing.Size(780, 28)
        Me.Label572.TabIndex = 153
        Me.Label572.Text = "Sección HE 4. Contribución solar mínima de agua caliente sanitaria. Resistencia a " & _
            "presión"
        Me.Label572.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TransPanel73
        '
        Me.TransPanel73.Alto_fijo = 108
        Me.TransPanel73.Ancho_fijo = 368
        Me.TransPanel73.Controls.Add(Me.Groupb177)
        Me.TransPanel73.DATO10 = Nothing
        Me.TransPanel73.DATO11 = Nothing
        Me.TransPanel73.DATO11a = Nothing
        Me.TransPanel73.DATO12 = Nothing
        Me.TransPanel73.DATO3 = Nothing
        Me.TransPanel73.DATO8 = Nothing
        Me.TransPanel73.DATO9 = Nothing
        Me.TransPanel73.Location = New System.Drawing.Point(392, 368)
        Me.TransPanel73.Name = "TransPanel73"
        Me.TransPanel73.Size = New System.Drawing.Size(368, 108)
        Me.TransPanel73.TabIndex = 161
        '
        'Groupb177
        '
        Me.Groupb177.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb177.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb177.Controls.Add(Me.Control_advertencia20)
        Me.Groupb177.Controls.Add(Me.Label576)
        Me.Groupb177.Controls.Add(Me.radio_circuito_soporta_maxima_presion_no)
        Me.Groupb177.Controls.Add(Me.radio_circuito_soporta_maxima_presion_si)
        Me.Groupb177.Location = New System.Drawing.Point(4, -8)
        Me.Groupb177.Name = "Groupb177"
        Me.Groupb177.Size = New System.Drawing.Size(360, 104)
        Me.Groupb177.TabIndex = 165
        Me.Groupb177.TabStop = False
        Me.Groupb177.Text = Nothing
        '
        'Control_advertencia20
        '
        Me.Control_advertencia20.BackColor = System.Drawing.Color.White
        Me.Control_advertencia20.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia20.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia20.Location = New System.Drawing.Point(326, 74)
        Me.Control_advertencia20.mensaxe = "En caso de sistemas de consumo abiertos con conexión a la red, se debe tener en c" & _
            "uenta la máxima presión de la misma para verificar que todos los componentes del" & _
            " circuito de consumo soportan dicha presión. (apartado 3.2.2.4.3 - HE4)"
        Me.Control_advertencia20.Name = "Control_advertencia20"
        Me.Control_advertencia20.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia20.TabIndex = 149
        Me.Control_advertencia20.Visible = False
        '
        'Label576
        '
        Me.Label576.Location = New System.Drawing.Point(4, 12)
        Me.Label576.Name = "Label576"
        Me.Label576.Size = New System.Drawing.Size(352, 52)
        Me.Label576.TabIndex = 51
        Me.Label576.Text = "¿Se tendrá en cuenta la máxima presión de la misma para verificar que todos los co" & _
            "mponentes del circuito de consumo soportan dicha presión.?"
        '
        'radio_circuito_soporta_maxima_presion_no
        '
        Me.radio_circuito_soporta_maxima_presion_no.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_circuito_soporta_maxima_presion_no.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_circuito_soporta_maxima_presion_no.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_circuito_soporta_maxima_presion_no.Location = New System.Drawing.Point(12, 78)
        Me.radio_circuito_soporta_maxima_presion_no.Name = "radio_circuito_soporta_maxima_presion_no"
        Me.radio_circuito_soporta_maxima_presion_no.sAdvertencia = "Control_advertencia20"
        Me.radio_circuito_soporta_maxima_presion_no.Size = New System.Drawing.Size(140, 17)
        Me.radio_circuito_soporta_maxima_presion_no.TabIndex = 0
        Me.radio_circuito_soporta_maxima_presion_no.Tag = "2"
        Me.radio_circuito_soporta_maxima_presion_no.Text = "No"
        '
        'radio_circuito_soporta_maxima_presion_si
        '
        Me.radio_circuito_soporta_maxima_presion_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_circuito_soporta_maxima_presion_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_circuito_soporta_maxima_presion_si.Checked = True
        Me.radio_circuito_soporta_maxima_presion_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_circuito_soporta_maxima_presion_si.Location = New System.Drawing.Point(12, 62)
        Me.radio_circuito_soporta_maxima_presion_si.Name = "radio_circuito_soporta_maxima_presion_si"
        Me.radio_circuito_soporta_maxima_presion_si.Size = New System.Drawing.Size(140, 17)
        Me.radio_circuito_soporta_maxima_presion_si.TabIndex = 1
        Me.radio_circuito_soporta_maxima_presion_si.TabStop = True
        Me.radio_circuito_soporta_maxima_presion_si.Tag = "1"
        Me.radio_circuito_soporta_maxima_presion_si.Text = "Si"
        '
        'pnl_HE_Seccion4_9
        '
        Me.pnl_HE_Seccion4_9.Controls.Add(Me.Groupb179)
        Me.pnl_HE_Seccion4_9.Controls.Add(Me.Groupb178)
        Me.pnl_HE_Seccion4_9.Controls.Add(Me.Label519)
        Me.pnl_HE_Seccion4_9.Controls.Add(Me.TransPanel43)
        Me.pnl_HE_Seccion4_9.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.pnl_HE_Seccion4_9.Location = New System.Drawing.Point(16, 32)
        Me.pnl_HE_Seccion4_9.Name = "pnl_HE_Seccion4_9"
        Me.pnl_HE_Seccion4_9.Size = New System.Drawing.Size(808, 520)
        Me.pnl_HE_Seccion4_9.TabIndex = 483
        Me.pnl_HE_Seccion4_9.Visible = False
        '
        'Groupb179
        '
        Me.Groupb179.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb179.Controls.Add(Me.Control_advertencia17)
        Me.Groupb179.Controls.Add(Me.radio_proteccion_altas_temperaturas_no)
        Me.Groupb179.Controls.Add(Me.radio_proteccion_altas_temperaturas_si)
        Me.Groupb179.Controls.Add(Me.Label509)
        Me.Groupb179.Location = New System.Drawing.Point(12, 224)
        Me.Groupb179.Name = "Groupb179"
        Me.Groupb179.Size = New System.Drawing.Size(380, 132)
        Me.Groupb179.TabIndex = 159
        Me.Groupb179.TabStop = False
        Me.Groupb179.Text = Nothing
        '
        'Control_advertencia17
        '
        Me.Control_advertencia17.BackColor = System.Drawing.Color.White
        Me.Control_advertencia17.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia17.Location = New System.Drawing.Point(336, 96)
        Me.Control_advertencia17.mensaxe = "El sistema deberá ser calculado de tal forma que nunca se exceda la máxima temper" & _
            "atura permitida por todos los materiales y componentes. (apartado 3.2.2.3.3 - SE" & _
            "4)"
        Me.Control_advertencia17.Name = "Control_advertencia17"
        Me.Control_advertencia17.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia17.TabIndex = 146
        Me.Control_advertencia17.Visible = False
        '
        'radio_proteccion_altas_temperaturas_no
        '
        Me.radio_proteccion_altas_temperaturas_no.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_proteccion_altas_temperaturas_no.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_proteccion_altas_temperaturas_no.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_proteccion_altas_temperaturas_no.Location = New System.Drawing.Point(16, 104)
        Me.radio_proteccion_altas_temperaturas_no.Name = "radio_proteccion_altas_temperaturas_no"
        Me.radio_proteccion_altas_temperaturas_no.sAdvertencia = "Control_advertencia17"
        Me.radio_proteccion_altas_temperaturas_no.Size = New System.Drawing.Size(112, 17)
        Me.radio_proteccion_altas_temperaturas_no.TabIndex = 52
        Me.radio_proteccion_altas_temperaturas_no.Tag = "2"
        Me.radio_proteccion_altas_temperaturas_no.Text = "No"
        '
        'radio_proteccion_altas_temperaturas_si
        '
        Me.radio_proteccion_altas_temperaturas_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_proteccion_altas_temperaturas_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_proteccion_altas_temperaturas_si.Checked = True
        Me.radio_proteccion_altas_temperaturas_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_proteccion_altas_temperaturas_si.Location = New System.Drawing.Point(16, 80)
        Me.radio_proteccion_altas_temperaturas_si.Name = "radio_proteccion_altas_temperaturas_si"
        Me.radio_proteccion_altas_temperaturas_si.Size = New System.Drawing.Size(112, 17)
        Me.radio_proteccion_altas_temperaturas_si.TabIndex = 53
        Me.radio_proteccion_altas_temperaturas_si.TabStop = True
        Me.radio_proteccion_altas_temperaturas_si.Tag = "1"
        Me.radio_proteccion_altas_temperaturas_si.Text = "Si"
        '
        'Label509
        '
        Me.Label509.Location = New System.Drawing.Point(4, 12)
        Me.Label509.Name = "Label509"
        Me.Label509.Size = New System.Drawing.Size(368, 68)
        Me.Label509.TabIndex = 51
        Me.Label509.Text = "¿Para proteger los materiales contra altas temperaturas el sistema se ha calculad" & _
            "o de tal forma que nunca se exceda la máxima temperatura permitida por todos los" & _
            " materiales y componentes?"
        '
        'Groupb178
        '
        Me.Groupb178.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb178.Controls.Add(Me.Label518)
        Me.Groupb178.Controls.Add(Me.radio_sistemas_mayor_60_no)
        Me.Groupb178.Controls.Add(Me.radio_sistemas_mayor_60_si)
        Me.Groupb178.Location = New System.Drawing.Point(12, 56)
        Me.Groupb178.Name = "Groupb178"
        Me.Groupb178.Size = New System.Drawing.Size(380, 152)
        Me.Groupb178.TabIndex = 158
        Me.Groupb178.TabStop = False
        Me.Groupb178.Text = Nothing
        '
        'Label518
        '
        Me.Label518.Location = New System.Drawing.Point(8, 16)
        Me.Label518.Name = "Label518"
        Me.Label518.Size = New System.Drawing.Size(368, 52)
        Me.Label518.TabIndex = 51
        Me.Label518.Text = "¿Existen sistemas de Agua Caliente Sanitaria, donde la temperatura de agua calient" & _
            "e en los puntos de consumo pueda exceder de 60 ºC?"
        '
        'radio_sistemas_mayor_60_no
        '
        Me.radio_sistemas_mayor_60_no.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistemas_mayor_60_no.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistemas_mayor_60_no.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistemas_mayor_60_no.Location = New System.Drawing.Point(16, 124)
        Me.radio_sistemas_mayor_60_no.Name = "radio_sistemas_mayor_60_no"
        Me.radio_sistemas_mayor_60_no.Size = New System.Drawing.Size(172, 17)
        Me.radio_sistemas_mayor_60_no.TabIndex = 0
        Me.radio_sistemas_mayor_60_no.Tag = "2"
        Me.radio_sistemas_mayor_60_no.Text = "No"
        '
        'radio_sistemas_mayor_60_si
        '
        Me.radio_sistemas_mayor_60_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistemas_mayor_60_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistemas_mayor_60_si.Checked = True
        Me.radio_sistemas_mayor_60_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistemas_mayor_60_si.Location = New System.Drawing.Point(16, 104)
        Me.radio_sistemas_mayor_60_si.Name = "radio_sistemas_mayor_60_si"
        Me.radio_sistemas_mayor_60_si.Size = New System.Drawing.Size(172, 17)
        Me.radio_sistemas_mayor_60_si.sPanel = "TransPanel43"
        Me.radio_sistemas_mayor_60_si.TabIndex = 1
        Me.radio_sistemas_mayor_60_si.TabStop = True
        Me.radio_sistemas_mayor_60_si.Tag = "1"
        Me.radio_sistemas_mayor_60_si.Text = "Si"
        '
        'Label519
        '
        Me.Label519.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label519.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label519.Location = New System.Drawing.Point(8, 11)
        Me.Label519.Name = "Label519"
        Me.Label519.Size = New System.Drawing.Size(780, 28)
        Me.Label519.TabIndex = 153
        Me.Label519.Text = "Sección HE 4. Contribución solar mínima de agua caliente sanitaria.  Protección c" & _
            "ontra sobrecalentamientos"
        Me.Label519.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TransPanel43
        '
        Me.TransPanel43.Alto_fijo = 152
        Me.TransPanel43.Ancho_fijo = 388
        Me.TransPanel43.Controls.Add(Me.Groupb180)
        Me.TransPanel43.DATO10 = Nothing
        Me.TransPanel43.DATO11 = Nothing
        Me.TransPanel43.DATO11a = Nothing
        Me.TransPanel43.DATO12 = Nothing
        Me.TransPanel43.DATO3 = Nothing
        Me.TransPanel43.DATO8 = Nothing
        Me.TransPanel43.DATO9 = Nothing
        Me.TransPanel43.Location = New System.Drawing.Point(404, 60)
        Me.TransPanel43.Name = "TransPanel43"
        Me.TransPanel43.Size = New System.Drawing.Size(388, 152)
        Me.TransPanel43.TabIndex = 156
        '
        'Groupb180
        '
        Me.Groupb180.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb180.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb180.Controls.Add(Me.Control_advertencia16)
        Me.Groupb180.Controls.Add(Me.radio_sistemas_limitar_mayor_60_no)
        Me.Groupb180.Controls.Add(Me.radio_sistemas_limitar_mayor_60_si)
        Me.Groupb180.Controls.Add(Me.Label517)
        Me.Groupb180.Location = New System.Drawing.Point(0, -4)
        Me.Groupb180.Name = "Groupb180"
        Me.Groupb180.Size = New System.Drawing.Size(384, 148)
        Me.Groupb180.TabIndex = 160
        Me.Groupb180.TabStop = False
        Me.Groupb180.Text = Nothing
        '
        'Control_advertencia16
        '
        Me.Control_advertencia16.BackColor = System.Drawing.Color.White
        Me.Control_advertencia16.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia16.Location = New System.Drawing.Point(344, 116)
        Me.Control_advertencia16.mensaxe = "Debe instalarse algún sistema que limite la temperatura del suministro a 60º C (a" & _
            "partado 3.2.2.3.2 - HE4)"
        Me.Control_advertencia16.Name = "Control_advertencia16"
        Me.Control_advertencia16.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia16.TabIndex = 145
        Me.Control_advertencia16.Visible = False
        '
        'radio_sistemas_limitar_mayor_60_no
        '
        Me.radio_sistemas_limitar_mayor_60_no.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistemas_limitar_mayor_60_no.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistemas_limitar_mayor_60_no.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistemas_limitar_mayor_60_no.Location = New System.Drawing.Point(12, 124)
        Me.radio_sistemas_limitar_mayor_60_no.Name = "radio_sistemas_limitar_mayor_60_no"
        Me.radio_sistemas_limitar_mayor_60_no.sAdvertencia = "Control_advertencia16"
        Me.radio_sistemas_limitar_mayor_60_no.Size = New System.Drawing.Size(156, 17)
        Me.radio_sistemas_limitar_mayor_60_no.TabIndex = 0
        Me.radio_sistemas_limitar_mayor_60_no.Tag = "2"
        Me.radio_sistemas_limitar_mayor_60_no.Text = "No"
        '
        'radio_sistemas_limitar_mayor_60_si
        '
        Me.radio_sistemas_limitar_mayor_60_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistemas_limitar_mayor_60_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistemas_limitar_mayor_60_si.Checked = True
        Me.radio_sistemas_limitar_mayor_60_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistemas_limitar_mayor_60_si.Location = New System.Drawing.Point(12, 108)
        Me.radio_sistemas_limitar_mayor_60_si.Name = "radio_sistemas_limitar_mayor_60_si"
        Me.radio_sistemas_limitar_mayor_60_si.Size = New System.Drawing.Size(156, 17)
        Me.radio_sistemas_limitar_mayor_60_si.TabIndex = 1
        Me.radio_sistemas_limitar_mayor_60_si.TabStop = True
        Me.radio_sistemas_limitar_mayor_60_si.Tag = "1"
        Me.radio_sistemas_limitar_mayor_60_si.Text = "Si"
        '
        'Label517
        '
        Me.Label517.Location = New System.Drawing.Point(8, 12)
        Me.Label517.Name = "Label517"
        Me.Label517.Size = New System.Drawing.Size(372, 100)
        Me.Label517.TabIndex = 51
        Me.Label517.Text = "¿Se instalará un sistema automático de mezcla u otro sistema que limite la temper" & _
            "atura de suministro a 60 °C, aunque en la parte solar pueda alcanzar una temperat" & _
            "ura superior para sufragar las pérdidas?(Este sistema deberá ser capaz de soport" & _
            "ar la máxima temperatura posible de extracción del sistema solar.)"
        '
        'pnl_HE_Seccion4_8
        '
        Me.pnl_HE_Seccion4_8.Controls.Add(Me.Groupb181)
        Me.pnl_HE_Seccion4_8.Controls.Add(Me.Label508)
        Me.pnl_HE_Seccion4_8.Controls.Add(Me.Groupb182)
        Me.pnl_HE_Seccion4_8.Controls.Add(Me.Groupb184)
        Me.pnl_HE_Seccion4_8.Controls.Add(Me.TransPanel11)
        Me.pnl_HE_Seccion4_8.Controls.Add(Me.TransPanel19)
        Me.pnl_HE_Seccion4_8.Controls.Add(Me.TransPanel20)
        Me.pnl_HE_Seccion4_8.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.pnl_HE_Seccion4_8.Location = New System.Drawing.Point(16, 32)
        Me.pnl_HE_Seccion4_8.Name = "pnl_HE_Seccion4_8"
        Me.pnl_HE_Seccion4_8.Size = New System.Drawing.Size(808, 520)
        Me.pnl_HE_Seccion4_8.TabIndex = 482
        Me.pnl_HE_Seccion4_8.Visible = False
        '
        'Groupb181
        '
        Me.Groupb181.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb181.Controls.Add(Me.radio_sistema_control_sobrecalentamientos_automatico)
        Me.Groupb181.Controls.Add(Me.radio_sistema_control_sobrecalentamientos_manual)
        Me.Groupb181.Controls.Add(Me.Label494)
        Me.Groupb181.Location = New System.Drawing.Point(8, 40)
        Me.Groupb181.Name = "Groupb181"
        Me.Groupb181.Size = New System.Drawing.Size(384, 184)
        Me.Groupb181.TabIndex = 162
        Me.Groupb181.TabStop = False
        Me.Groupb181.Text = Nothing
        '
        'radio_sistema_control_sobrecalentamientos_automatico
        '
        Me.radio_sistema_control_sobrecalentamientos_automatico.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistema_control_sobrecalentamientos_automatico.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistema_control_sobrecalentamientos_automatico.Checked = True
        Me.radio_sistema_control_sobrecalentamientos_automatico.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistema_control_sobrecalentamientos_automatico.Location = New System.Drawing.Point(12, 160)
        Me.radio_sistema_control_sobrecalentamientos_automatico.Name = "radio_sistema_control_sobrecalentamientos_automatico"
        Me.radio_sistema_control_sobrecalentamientos_automatico.Size = New System.Drawing.Size(328, 17)
        Me.radio_sistema_control_sobrecalentamientos_automatico.sPanel = "TransPanel11"
        Me.radio_sistema_control_sobrecalentamientos_automatico.TabIndex = 0
        Me.radio_sistema_control_sobrecalentamientos_automatico.TabStop = True
        Me.radio_sistema_control_sobrecalentamientos_automatico.Tag = "2"
        Me.radio_sistema_control_sobrecalentamientos_automatico.Text = "Control automático"
        '
        'radio_sistema_control_sobrecalentamientos_manual
        '
        Me.radio_sistema_control_sobrecalentamientos_manual.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistema_control_sobrecalentamientos_manual.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistema_control_sobrecalentamientos_manual.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistema_control_sobrecalentamientos_manual.Location = New System.Drawing.Point(12, 140)
        Me.radio_sistema_control_sobrecalentamientos_manual.Name = "radio_sistema_control_sobrecalentamientos_manual"
        Me.radio_sistema_control_sobrecalentamientos_manual.Size = New System.Drawing.Size(328, 17)
        Me.radio_sistema_control_sobrecalentamientos_manual.TabIndex = 1
        Me.radio_sistema_control_sobrecalentamientos_manual.Tag = "1"
        Me.radio_sistema_control_sobrecalentamientos_manual.Text = "Control manual"
        '
        'Label494
        '
        Me.Label494.Location = New System.Drawing.Point(4, 12)
        Me.Label494.Name = "Label494"
        Me.Label494.Size = New System.Drawing.Size(364, 32)
        Me.Label494.TabIndex = 51
        Me.Label494.Text = "¿Que sistema de control contra sobrecalentamientos se utiliza?"
        '
        'Label508
        '
        Me.Label508.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label508.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label508.Location = New System.Drawing.Point(8, 11)
        Me.Label508.Name = "Label508"
        Me.Label508.Size = New System.Drawing.Size(780, 28)
        Me.Label508.TabIndex = 153
        Me.Label508.Text = "Sección HE 4. Contribución solar mínima de agua caliente sanitaria.  Protección c" & _
            "ontra sobrecalentamientos"
        Me.Label508.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb182
        '
        Me.Groupb182.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb182.Controls.Add(Me.Label479)
        Me.Groupb182.Controls.Add(Me.Control_radio_flat47)
        Me.Groupb182.Controls.Add(Me.radio_proteccion_drenajes_sobrecalentamientos)
        Me.Groupb182.Location = New System.Drawing.Point(8, 220)
        Me.Groupb182.Name = "Groupb182"
        Me.Groupb182.Size = New System.Drawing.Size(384, 128)
        Me.Groupb182.TabIndex = 163
        Me.Groupb182.TabStop = False
        Me.Groupb182.Text = Nothing
        '
        'Label479
        '
        Me.Label479.Location = New System.Drawing.Point(4, 12)
        Me.Label479.Name = "Label479"
        Me.Label479.Size = New System.Drawing.Size(364, 36)
        Me.Label479.TabIndex = 51
        Me.Label479.Text = "¿El sistema dispone de la posibilidad de drenajes como protección ante sobrecalen" & _
            "tamientos?"
        '
        'Control_radio_flat47
        '
        Me.Control_radio_flat47.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Control_radio_flat47.ButtonColor = System.Drawing.SystemColors.Control
        Me.Control_radio_flat47.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Control_radio_flat47.Location = New System.Drawing.Point(16, 104)
        Me.Control_radio_flat47.Name = "Control_radio_flat47"
        Me.Control_radio_flat47.Size = New System.Drawing.Size(260, 17)
        Me.Control_radio_flat47.TabIndex = 0
        Me.Control_radio_flat47.Tag = "2"
        Me.Control_radio_flat47.Text = "No"
        '
        'radio_proteccion_drenajes_sobrecalentamientos
        '
        Me.radio_proteccion_drenajes_sobrecalentamientos.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_proteccion_drenajes_sobrecalentamientos.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_proteccion_drenajes_sobrecalentamientos.Checked = True
        Me.radio_proteccion_drenajes_sobrecalentamientos.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_proteccion_drenajes_sobrecalentamientos.Location = New System.Drawing.Point(16, 84)
        Me.radio_proteccion_drenajes_sobrecalentamientos.Name = "radio_proteccion_drenajes_sobrecalentamientos"
        Me.radio_proteccion_drenajes_sobrecalentamientos.Size = New System.Drawing.Size(260, 17)
        Me.radio_proteccion_drenajes_sobrecalentamientos.sPanel = "TransPanel19"
        Me.radio_proteccion_drenajes_sobrecalentamientos.TabIndex = 1
        Me.radio_proteccion_drenajes_sobrecalentamientos.TabStop = True
        Me.radio_proteccion_drenajes_sobrecalentamientos.Tag = "1"
        Me.radio_proteccion_drenajes_sobrecalentamientos.Text = "Si"
        '
        'Groupb184
        '
        Me.Groupb184.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb184.Controls.Add(Me.Control_informacion_HE4_aguas_duras)
        Me.Groupb184.Controls.Add(Me.radio_aguas_duras_no)
        Me.Groupb184.Controls.Add(Me.radio_aguas_duras_si)
        Me.Groupb184.Controls.Add(Me.Label506)
        Me.Groupb184.Location = New System.Drawing.Point(8, 344)
        Me.Groupb184.Name = "Groupb184"
        Me.Groupb184.Size = New System.Drawing.Size(384, 152)
        Me.Groupb184.TabIndex = 164
        Me.Groupb184.TabStop = False
        Me.Groupb184.Text = Nothing
        '
        'Control_informacion_HE4_aguas_duras
        '
        Me.Control_informacion_HE4_aguas_duras.BackColor = System.Drawing.Color.White
        Me.Control_informacion_HE4_aguas_duras.CorDeFondo = System.Drawing.Color.White
        Me.Control_informacion_HE4_aguas_duras.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_HE4_aguas_duras.Location = New System.Drawing.Point(332, 12)
        Me.Control_informacion_HE4_aguas_duras.Name = "Control_informacion_HE4_aguas_duras"
        Me.Control_informacion_HE4_aguas_duras.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_HE4_aguas_duras.TabIndex = 132
        '
        'radio_aguas_duras_no
        '
        Me.radio_aguas_duras_no.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_aguas_duras_no.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_aguas_duras_no.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_aguas_duras_no.Location = New System.Drawing.Point(8, 120)
        Me.radio_aguas_duras_no.Name = "radio_aguas_duras_no"
        Me.radio_aguas_duras_no.Size = New System.Drawing.Size(260, 17)
        Me.radio_aguas_duras_no.TabIndex = 0
        Me.radio_aguas_duras_no.Tag = "2"
        Me.radio_aguas_duras_no.Text = "No"
        '
        'radio_aguas_duras_si
        '
        Me.radio_aguas_duras_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_aguas_duras_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_aguas_duras_si.Checked = True
        Me.radio_aguas_duras_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_aguas_duras_si.Location = New System.Drawing.Point(8, 96)
        Me.radio_aguas_duras_si.Name = "radio_aguas_duras_si"
        Me.radio_aguas_duras_si.Size = New System.Drawing.Size(260, 17)
        Me.radio_aguas_duras_si.sPanel = "TransPanel20"
        Me.radio_aguas_duras_si.TabIndex = 1
        Me.radio_aguas_duras_si.TabStop = True
        Me.radio_aguas_duras_si.Tag = "1"
        Me.radio_aguas_duras_si.Text = "Si"
        '
        'Label506
        '
        Me.Label506.Location = New System.Drawing.Point(4, 12)
        Me.Label506.Name = "Label506"
        Me.Label506.Size = New System.Drawing.Size(220, 20)
        Me.Label506.TabIndex = 51
        Me.Label506.Text = "¿Las aguas son duras?"
        '
        'TransPanel11
        '
        Me.TransPanel11.Alto_fijo = 180
        Me.TransPanel11.Ancho_fijo = 388
        Me.TransPanel11.Controls.Add(Me.Groupb252)
        Me.TransPanel11.DATO10 = Nothing
        Me.TransPanel11.DATO11 = Nothing
        Me.TransPanel11.DATO11a = Nothing
        Me.TransPanel11.DATO12 = Nothing
        Me.TransPanel11.DATO3 = Nothing
        Me.TransPanel11.DATO8 = Nothing
        Me.TransPanel11.DATO9 = Nothing
        Me.TransPanel11.Location = New System.Drawing.Point(400, 48)
        Me.TransPanel11.Name = "TransPanel11"
        Me.TransPanel11.Size = New System.Drawing.Size(388, 180)
        Me.TransPanel11.TabIndex = 165
        '
        'Groupb252
        '
        Me.Groupb252.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb252.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb252.Controls.Add(Me.Control_advertencia13)
        Me.Groupb252.Controls.Add(Me.radio_sistema_control_sobrecalentamientos_perdidas_flujo_anticongelante)
        Me.Groupb252.Controls.Add(Me.Label28)
        Me.Groupb252.Controls.Add(Me.Control_radio_flat328)
        Me.Groupb252.Location = New System.Drawing.Point(0, -8)
        Me.Groupb252.Name = "Groupb252"
        Me.Groupb252.Size = New System.Drawing.Size(380, 184)
        Me.Groupb252.TabIndex = 164
        Me.Groupb252.TabStop = False
        Me.Groupb252.Text = Nothing
        '
        'Control_advertencia13
        '
        Me.Control_advertencia13.BackColor = System.Drawing.Color.White
        Me.Control_advertencia13.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia13.Location = New System.Drawing.Point(342, 154)
        Me.Control_advertencia13.mensaxe = "Se deben evitar las pérdidas. (apartado 3.2.2.2 - HE4)"
        Me.Control_advertencia13.Name = "Control_advertencia13"
        Me.Control_advertencia13.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia13.TabIndex = 142
        Me.Control_advertencia13.Visible = False
        '
        'radio_sistema_control_sobrecalentamientos_perdidas_flujo_anticongelante
        '
        Me.radio_sistema_control_sobrecalentamientos_perdidas_flujo_anticongelante.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistema_control_sobrecalentamientos_perdidas_flujo_anticongelante.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistema_control_sobrecalentamientos_perdidas_flujo_anticongelante.Checked = True
        Me.radio_sistema_control_sobrecalentamientos_perdidas_flujo_anticongelante.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistema_control_sobrecalentamientos_perdidas_flujo_anticongelante.Location = New System.Drawing.Point(10, 140)
        Me.radio_sistema_control_sobrecalentamientos_perdidas_flujo_anticongelante.Name = "radio_sistema_control_sobrecalentamientos_perdidas_flujo_anticongelante"
        Me.radio_sistema_control_sobrecalentamientos_perdidas_flujo_anticongelante.Size = New System.Drawing.Size(132, 17)
        Me.radio_sistema_control_sobrecalentamientos_perdidas_flujo_anticongelante.TabIndex = 1
        Me.radio_sistema_control_sobrecalentamientos_perdidas_flujo_anticongelante.TabStop = True
        Me.radio_sistema_control_sobrecalentamientos_perdidas_flujo_anticongelante.Tag = "1"
        Me.radio_sistema_control_sobrecalentamientos_perdidas_flujo_anticongelante.Text = "Si"
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(8, 12)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(368, 114)
        Me.Label28.TabIndex = 51
        Me.Label28.Text = "¿Se evitarán de manera especial las pérdidas de fluido anticongelante, el relleno " & _
            "con una conexión directa a la red y el control del sobrecalentamiento mediante el" & _
            " gasto excesivo de agua de red.? Especial cuidado se tendrá con las instalaciones" & _
            " de uso estacional en las que en el periodo de no utilización se tomarán medidas" & _
            " que eviten el sobrecalentamiento por el no uso de la instalación."
        '
        'Control_radio_flat328
        '
        Me.Control_radio_flat328.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Control_radio_flat328.ButtonColor = System.Drawing.SystemColors.Control
        Me.Control_radio_flat328.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Control_radio_flat328.Location = New System.Drawing.Point(10, 160)
        Me.Control_radio_flat328.Name = "Control_radio_flat328"
        Me.Control_radio_flat328.sAdvertencia = "Control_advertencia13"
        Me.Control_radio_flat328.Size = New System.Drawing.Size(132, 17)
        Me.Control_radio_flat328.TabIndex = 0
        Me.Control_radio_flat328.Tag = "2"
        Me.Control_radio_flat328.Text = "No"
        '
        'TransPanel19
        '
        Me.TransPanel19.Alto_fijo = 120
        Me.TransPanel19.Ancho_fijo = 388
        Me.TransPanel19.Controls.Add(Me.Groupb183)
    End Sub

End Class
