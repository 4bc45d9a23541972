Partial Class Form_DB_HE
    Inherits formulario_resx.form_resx

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart25()
        Me.Groupb200.Controls.Add(Me.tb_volumen_acumulacion)
        Me.Groupb200.Controls.Add(Me.Label552)
        Me.Groupb200.Location = New System.Drawing.Point(16, 16)
        Me.Groupb200.Name = "Groupb200"
        Me.Groupb200.Size = New System.Drawing.Size(364, 68)
        Me.Groupb200.TabIndex = 167
        Me.Groupb200.TabStop = False
        Me.Groupb200.Text = Nothing
        Me.Control_informacion_HE4_acumulacion_volumen.BackColor = System.Drawing.Color.White
        Me.Control_informacion_HE4_acumulacion_volumen.CorDeFondo = System.Drawing.Color.White
        Me.Control_informacion_HE4_acumulacion_volumen.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_HE4_acumulacion_volumen.Location = New System.Drawing.Point(328, 12)
        Me.Control_informacion_HE4_acumulacion_volumen.Name = "Control_informacion_HE4_acumulacion_volumen"
        Me.Control_informacion_HE4_acumulacion_volumen.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_HE4_acumulacion_volumen.TabIndex = 134
        Me.tb_volumen_acumulacion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_volumen_acumulacion.Location = New System.Drawing.Point(12, 32)
        Me.tb_volumen_acumulacion.Name = "tb_volumen_acumulacion"
        Me.tb_volumen_acumulacion.TabIndex = 52
        Me.tb_volumen_acumulacion.Text = "0"
        Me.tb_volumen_acumulacion.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Label552.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label552.Location = New System.Drawing.Point(8, 12)
        Me.Label552.Name = "Label552"
        Me.Label552.Size = New System.Drawing.Size(352, 20)
        Me.Label552.TabIndex = 51
        Me.Label552.Text = "¿Qué volumen de acumulación se instalará (en litros)?."
        Me.TransPanel85.Alto_fijo = 144
        Me.TransPanel85.Ancho_fijo = 364
        Me.TransPanel85.Controls.Add(Me.Groupb202)
        Me.TransPanel85.DATO10 = Nothing
        Me.TransPanel85.DATO11 = Nothing
        Me.TransPanel85.DATO11a = Nothing
        Me.TransPanel85.DATO12 = Nothing
        Me.TransPanel85.DATO3 = Nothing
        Me.TransPanel85.DATO8 = Nothing
        Me.TransPanel85.DATO9 = Nothing
        Me.TransPanel85.Location = New System.Drawing.Point(388, 96)
        Me.TransPanel85.Name = "TransPanel85"
        Me.TransPanel85.Size = New System.Drawing.Size(364, 144)
        Me.TransPanel85.TabIndex = 162
        Me.Groupb202.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb202.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb202.Controls.Add(Me.Label555)
        Me.Groupb202.Controls.Add(Me.Label589)
        Me.Groupb202.Controls.Add(Me.tb_num_depositos)
        Me.Groupb202.Controls.Add(Me.radio_sistema_acumulacion_solar_circuitos_equilibrados)
        Me.Groupb202.Controls.Add(Me.radio_sistema_acumulacion_solar_serie_invertida)
        Me.Groupb202.Location = New System.Drawing.Point(0, -8)
        Me.Groupb202.Name = "Groupb202"
        Me.Groupb202.Size = New System.Drawing.Size(360, 148)
        Me.Groupb202.TabIndex = 169
        Me.Groupb202.TabStop = False
        Me.Groupb202.Text = Nothing
        Me.Label555.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label555.Location = New System.Drawing.Point(4, 12)
        Me.Label555.Name = "Label555"
        Me.Label555.Size = New System.Drawing.Size(352, 16)
        Me.Label555.TabIndex = 51
        Me.Label555.Text = "¿Cuántos depósitos se instalarán?"
        Me.Label589.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label589.Location = New System.Drawing.Point(4, 52)
        Me.Label589.Name = "Label589"
        Me.Label589.Size = New System.Drawing.Size(352, 24)
        Me.Label589.TabIndex = 54
        Me.Label589.Text = "¿Cómo se conectarán los depósitos?"
        Me.tb_num_depositos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_num_depositos.Location = New System.Drawing.Point(12, 28)
        Me.tb_num_depositos.Name = "tb_num_depositos"
        Me.tb_num_depositos.TabIndex = 53
        Me.tb_num_depositos.Text = "0"
        Me.tb_num_depositos.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.radio_sistema_acumulacion_solar_circuitos_equilibrados.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistema_acumulacion_solar_circuitos_equilibrados.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistema_acumulacion_solar_circuitos_equilibrados.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistema_acumulacion_solar_circuitos_equilibrados.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radio_sistema_acumulacion_solar_circuitos_equilibrados.Location = New System.Drawing.Point(12, 108)
        Me.radio_sistema_acumulacion_solar_circuitos_equilibrados.Name = "radio_sistema_acumulacion_solar_circuitos_equilibrados"
        Me.radio_sistema_acumulacion_solar_circuitos_equilibrados.Size = New System.Drawing.Size(332, 36)
        Me.radio_sistema_acumulacion_solar_circuitos_equilibrados.TabIndex = 0
        Me.radio_sistema_acumulacion_solar_circuitos_equilibrados.Tag = "2"
        Me.radio_sistema_acumulacion_solar_circuitos_equilibrados.Text = "En paralelo con los circuitos primarios y secundarios equilibrados."
        Me.radio_sistema_acumulacion_solar_serie_invertida.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistema_acumulacion_solar_serie_invertida.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistema_acumulacion_solar_serie_invertida.Checked = True
        Me.radio_sistema_acumulacion_solar_serie_invertida.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistema_acumulacion_solar_serie_invertida.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radio_sistema_acumulacion_solar_serie_invertida.Location = New System.Drawing.Point(12, 72)
        Me.radio_sistema_acumulacion_solar_serie_invertida.Name = "radio_sistema_acumulacion_solar_serie_invertida"
        Me.radio_sistema_acumulacion_solar_serie_invertida.Size = New System.Drawing.Size(332, 36)
        Me.radio_sistema_acumulacion_solar_serie_invertida.TabIndex = 1
        Me.radio_sistema_acumulacion_solar_serie_invertida.TabStop = True
        Me.radio_sistema_acumulacion_solar_serie_invertida.Tag = "1"
        Me.radio_sistema_acumulacion_solar_serie_invertida.Text = "En serie invertida en el circuito de consumo (preferentemente)"
        Me.pnl_HE_Seccion4_15.Controls.Add(Me.Label587)
        Me.pnl_HE_Seccion4_15.Controls.Add(Me.Groupb29)
        Me.pnl_HE_Seccion4_15.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.pnl_HE_Seccion4_15.Location = New System.Drawing.Point(16, 32)
        Me.pnl_HE_Seccion4_15.Name = "pnl_HE_Seccion4_15"
        Me.pnl_HE_Seccion4_15.Size = New System.Drawing.Size(808, 520)
        Me.pnl_HE_Seccion4_15.TabIndex = 493
        Me.pnl_HE_Seccion4_15.Visible = False
        Me.Label587.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label587.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label587.Location = New System.Drawing.Point(16, 8)
        Me.Label587.Name = "Label587"
        Me.Label587.Size = New System.Drawing.Size(780, 28)
        Me.Label587.TabIndex = 164
        Me.Label587.Text = "Sección HE 4. Contribución solar mínima de agua caliente sanitaria.  Sistema de ca" & _
            "ptación"
        Me.Label587.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Groupb29.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb29.Controls.Add(Me.Control_informacion_HE4_estructura_soporte)
        Me.Groupb29.Controls.Add(Me.RichTb_estructura_soporte)
        Me.Groupb29.Controls.Add(Me.Label553)
        Me.Groupb29.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb29.Location = New System.Drawing.Point(20, 56)
        Me.Groupb29.Name = "Groupb29"
        Me.Groupb29.Size = New System.Drawing.Size(768, 368)
        Me.Groupb29.TabIndex = 163
        Me.Groupb29.TabStop = False
        Me.Groupb29.Text = "Estructura_soporte"
        Me.Control_informacion_HE4_estructura_soporte.BackColor = System.Drawing.Color.White
        Me.Control_informacion_HE4_estructura_soporte.CorDeFondo = System.Drawing.Color.White
        Me.Control_informacion_HE4_estructura_soporte.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_HE4_estructura_soporte.Location = New System.Drawing.Point(304, 16)
        Me.Control_informacion_HE4_estructura_soporte.Name = "Control_informacion_HE4_estructura_soporte"
        Me.Control_informacion_HE4_estructura_soporte.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_HE4_estructura_soporte.TabIndex = 133
        Me.RichTb_estructura_soporte.AcceptsTab = True
        Me.RichTb_estructura_soporte.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RichTb_estructura_soporte.Location = New System.Drawing.Point(8, 48)
        Me.RichTb_estructura_soporte.Name = "RichTb_estructura_soporte"
        Me.RichTb_estructura_soporte.Size = New System.Drawing.Size(752, 304)
        Me.RichTb_estructura_soporte.TabIndex = 52
        Me.RichTb_estructura_soporte.Text = ""
        Me.Label553.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label553.Location = New System.Drawing.Point(8, 24)
        Me.Label553.Name = "Label553"
        Me.Label553.Size = New System.Drawing.Size(280, 20)
        Me.Label553.TabIndex = 51
        Me.Label553.Text = "¿Cuál es la estructura soporte?"
        Me.pnl_HE_Seccion4_14.Controls.Add(Me.Label560)
        Me.pnl_HE_Seccion4_14.Controls.Add(Me.Groupb28)
        Me.pnl_HE_Seccion4_14.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.pnl_HE_Seccion4_14.Location = New System.Drawing.Point(16, 36)
        Me.pnl_HE_Seccion4_14.Name = "pnl_HE_Seccion4_14"
        Me.pnl_HE_Seccion4_14.Size = New System.Drawing.Size(808, 528)
        Me.pnl_HE_Seccion4_14.TabIndex = 494
        Me.pnl_HE_Seccion4_14.Visible = False
        Me.Label560.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label560.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label560.Location = New System.Drawing.Point(8, 11)
        Me.Label560.Name = "Label560"
        Me.Label560.Size = New System.Drawing.Size(780, 28)
        Me.Label560.TabIndex = 153
        Me.Label560.Text = "Sección HE 4. Contribución solar mínima de agua caliente sanitaria.  Sistema de ca" & _
            "ptación"
        Me.Label560.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Groupb28.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb28.Controls.Add(Me.Groupb145)
        Me.Groupb28.Controls.Add(Me.Groupb146)
        Me.Groupb28.Controls.Add(Me.Groupb147)
        Me.Groupb28.Controls.Add(Me.Groupb148)
        Me.Groupb28.Controls.Add(Me.Groupb150)
        Me.Groupb28.Controls.Add(Me.TransPanel81)
        Me.Groupb28.Controls.Add(Me.TransPanel82)
        Me.Groupb28.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb28.Location = New System.Drawing.Point(12, 40)
        Me.Groupb28.Name = "Groupb28"
        Me.Groupb28.Size = New System.Drawing.Size(776, 480)
        Me.Groupb28.TabIndex = 165
        Me.Groupb28.TabStop = False
        Me.Groupb28.Text = "Conexionado"
        Me.Groupb145.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb145.Controls.Add(Me.Control_advertencia26)
        Me.Groupb145.Controls.Add(Me.Label559)
        Me.Groupb145.Controls.Add(Me.Control_radio_flat135)
        Me.Groupb145.Controls.Add(Me.radio_sistema_captacion_4_si)
        Me.Groupb145.Location = New System.Drawing.Point(16, 16)
        Me.Groupb145.Name = "Groupb145"
        Me.Groupb145.Size = New System.Drawing.Size(368, 132)
        Me.Groupb145.TabIndex = 169
        Me.Groupb145.TabStop = False
        Me.Groupb145.Text = Nothing
        Me.Control_advertencia26.BackColor = System.Drawing.Color.White
        Me.Control_advertencia26.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia26.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia26.Location = New System.Drawing.Point(324, 100)
        Me.Control_advertencia26.mensaxe = "Se deben instalar esas válvulas de cierre (apartado 3.3.2.1 - HE4)"
        Me.Control_advertencia26.Name = "Control_advertencia26"
        Me.Control_advertencia26.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia26.TabIndex = 155
        Me.Control_advertencia26.Visible = False
        Me.Label559.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label559.Location = New System.Drawing.Point(4, 12)
        Me.Label559.Name = "Label559"
        Me.Label559.Size = New System.Drawing.Size(352, 80)
        Me.Label559.TabIndex = 51
        Me.Label559.Text = "¿Se instalarán  válvulas de cierre, en la entrada y salida de las distintas batería" & _
            "s de captadores y entre las bombas, de manera que puedan utilizarse para aislamie" & _
            "nto de estos componentes en labores de mantenimiento, sustitución, etc.?"
        Me.Control_radio_flat135.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Control_radio_flat135.ButtonColor = System.Drawing.SystemColors.Control
        Me.Control_radio_flat135.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Control_radio_flat135.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_radio_flat135.Location = New System.Drawing.Point(20, 104)
        Me.Control_radio_flat135.Name = "Control_radio_flat135"
        Me.Control_radio_flat135.sAdvertencia = "Control_advertencia26"
        Me.Control_radio_flat135.Size = New System.Drawing.Size(128, 20)
        Me.Control_radio_flat135.TabIndex = 0
        Me.Control_radio_flat135.Tag = "2"
        Me.Control_radio_flat135.Text = "No"
        Me.radio_sistema_captacion_4_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistema_captacion_4_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistema_captacion_4_si.Checked = True
        Me.radio_sistema_captacion_4_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistema_captacion_4_si.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radio_sistema_captacion_4_si.Location = New System.Drawing.Point(20, 88)
        Me.radio_sistema_captacion_4_si.Name = "radio_sistema_captacion_4_si"
        Me.radio_sistema_captacion_4_si.Size = New System.Drawing.Size(128, 20)
        Me.radio_sistema_captacion_4_si.TabIndex = 1
        Me.radio_sistema_captacion_4_si.TabStop = True
        Me.radio_sistema_captacion_4_si.Tag = "1"
        Me.radio_sistema_captacion_4_si.Text = "Si"
        Me.Groupb146.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb146.Controls.Add(Me.Control_advertencia27)
        Me.Groupb146.Controls.Add(Me.Control_radio_flat102)
        Me.Groupb146.Controls.Add(Me.radio_sistema_captacion_5_si)
        Me.Groupb146.Controls.Add(Me.Label558)
        Me.Groupb146.Location = New System.Drawing.Point(16, 144)
        Me.Groupb146.Name = "Groupb146"
        Me.Groupb146.Size = New System.Drawing.Size(368, 92)
        Me.Groupb146.TabIndex = 170
        Me.Groupb146.TabStop = False
        Me.Groupb146.Text = Nothing
        Me.Control_advertencia27.BackColor = System.Drawing.Color.White
        Me.Control_advertencia27.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia27.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia27.Location = New System.Drawing.Point(324, 60)
        Me.Control_advertencia27.mensaxe = "Se deben instalar válvulas por fila (apartado 3.3.2.1 - HE4)"
        Me.Control_advertencia27.Name = "Control_advertencia27"
        Me.Control_advertencia27.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia27.TabIndex = 156
        Me.Control_advertencia27.Visible = False
        Me.Control_radio_flat102.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Control_radio_flat102.ButtonColor = System.Drawing.SystemColors.Control
        Me.Control_radio_flat102.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Control_radio_flat102.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_radio_flat102.Location = New System.Drawing.Point(20, 68)
        Me.Control_radio_flat102.Name = "Control_radio_flat102"
        Me.Control_radio_flat102.sAdvertencia = "Control_advertencia27"
        Me.Control_radio_flat102.Size = New System.Drawing.Size(104, 20)
        Me.Control_radio_flat102.TabIndex = 0
        Me.Control_radio_flat102.Tag = "2"
        Me.Control_radio_flat102.Text = "No"
        Me.radio_sistema_captacion_5_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistema_captacion_5_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistema_captacion_5_si.Checked = True
        Me.radio_sistema_captacion_5_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistema_captacion_5_si.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radio_sistema_captacion_5_si.Location = New System.Drawing.Point(20, 52)
        Me.radio_sistema_captacion_5_si.Name = "radio_sistema_captacion_5_si"
        Me.radio_sistema_captacion_5_si.Size = New System.Drawing.Size(104, 20)
        Me.radio_sistema_captacion_5_si.TabIndex = 1
        Me.radio_sistema_captacion_5_si.TabStop = True
        Me.radio_sistema_captacion_5_si.Tag = "1"
        Me.radio_sistema_captacion_5_si.Text = "Si"
        Me.Label558.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label558.Location = New System.Drawing.Point(4, 16)
        Me.Label558.Name = "Label558"
        Me.Label558.Size = New System.Drawing.Size(360, 32)
        Me.Label558.TabIndex = 51
        Me.Label558.Text = "¿ Se instalará una válvula de seguridad por fila con el fin de proteger la instal" & _
            "ación.?"
        Me.Groupb147.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb147.Controls.Add(Me.Control_informacion_superficie_captadores)
        Me.Groupb147.Controls.Add(Me.tb_superficie_captadores)
        Me.Groupb147.Controls.Add(Me.Label557)
        Me.Groupb147.Location = New System.Drawing.Point(16, 232)
        Me.Groupb147.Name = "Groupb147"
        Me.Groupb147.Size = New System.Drawing.Size(368, 64)
        Me.Groupb147.TabIndex = 171
        Me.Groupb147.TabStop = False
        Me.Groupb147.Text = Nothing
        Me.Control_informacion_superficie_captadores.BackColor = System.Drawing.Color.White
        Me.Control_informacion_superficie_captadores.CorDeFondo = System.Drawing.Color.White
        Me.Control_informacion_superficie_captadores.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_superficie_captadores.Location = New System.Drawing.Point(324, 16)
        Me.Control_informacion_superficie_captadores.Name = "Control_informacion_superficie_captadores"
        Me.Control_informacion_superficie_captadores.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_superficie_captadores.TabIndex = 133
        Me.tb_superficie_captadores.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_superficie_captadores.Location = New System.Drawing.Point(20, 36)
        Me.tb_superficie_captadores.Name = "tb_superficie_captadores"
        Me.tb_superficie_captadores.TabIndex = 52
        Me.tb_superficie_captadores.Text = "0"
        Me.tb_superficie_captadores.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Label557.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label557.Location = New System.Drawing.Point(8, 16)
        Me.Label557.Name = "Label557"
        Me.Label557.Size = New System.Drawing.Size(308, 20)
        Me.Label557.TabIndex = 51
        Me.Label557.Text = "¿Que superficie de captadores se instalará (m²)?"
        Me.Groupb148.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb148.Controls.Add(Me.radio_sistema_captacion_fila_captadores_paralelo)
        Me.Groupb148.Controls.Add(Me.radio_sistema_captacion_fila_captadores_serie)
        Me.Groupb148.Controls.Add(Me.Label583)
        Me.Groupb148.Location = New System.Drawing.Point(16, 292)
        Me.Groupb148.Name = "Groupb148"
        Me.Groupb148.Size = New System.Drawing.Size(368, 84)
        Me.Groupb148.TabIndex = 172
        Me.Groupb148.TabStop = False
        Me.Groupb148.Text = Nothing
        Me.radio_sistema_captacion_fila_captadores_paralelo.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistema_captacion_fila_captadores_paralelo.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistema_captacion_fila_captadores_paralelo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistema_captacion_fila_captadores_paralelo.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radio_sistema_captacion_fila_captadores_paralelo.Location = New System.Drawing.Point(16, 60)
        Me.radio_sistema_captacion_fila_captadores_paralelo.Name = "radio_sistema_captacion_fila_captadores_paralelo"
        Me.radio_sistema_captacion_fila_captadores_paralelo.Size = New System.Drawing.Size(148, 20)
        Me.radio_sistema_captacion_fila_captadores_paralelo.sPanel = "TransPanel82"
        Me.radio_sistema_captacion_fila_captadores_paralelo.TabIndex = 0
        Me.radio_sistema_captacion_fila_captadores_paralelo.Tag = "2"
        Me.radio_sistema_captacion_fila_captadores_paralelo.Text = "En paralelo"
        Me.radio_sistema_captacion_fila_captadores_serie.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistema_captacion_fila_captadores_serie.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistema_captacion_fila_captadores_serie.Checked = True
        Me.radio_sistema_captacion_fila_captadores_serie.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistema_captacion_fila_captadores_serie.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radio_sistema_captacion_fila_captadores_serie.Location = New System.Drawing.Point(16, 40)
        Me.radio_sistema_captacion_fila_captadores_serie.Name = "radio_sistema_captacion_fila_captadores_serie"
        Me.radio_sistema_captacion_fila_captadores_serie.Size = New System.Drawing.Size(148, 20)
        Me.radio_sistema_captacion_fila_captadores_serie.sPanel = "TransPanel81"
        Me.radio_sistema_captacion_fila_captadores_serie.TabIndex = 1
        Me.radio_sistema_captacion_fila_captadores_serie.TabStop = True
        Me.radio_sistema_captacion_fila_captadores_serie.Tag = "1"
        Me.radio_sistema_captacion_fila_captadores_serie.Text = "En serie"
        Me.Label583.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label583.Location = New System.Drawing.Point(8, 16)
        Me.Label583.Name = "Label583"
        Me.Label583.Size = New System.Drawing.Size(352, 20)
        Me.Label583.TabIndex = 51
        Me.Label583.Text = "¿Dentro de cada fila como se conectarán los captadores?"
        Me.Groupb150.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb150.Controls.Add(Me.radio_sistema_captacion_retorno_invertido)
        Me.Groupb150.Controls.Add(Me.Label586)
        Me.Groupb150.Controls.Add(Me.radio_sistema_captacion_valvulas_equilibrado)
        Me.Groupb150.Location = New System.Drawing.Point(16, 372)
        Me.Groupb150.Name = "Groupb150"
        Me.Groupb150.Size = New System.Drawing.Size(368, 100)
        Me.Groupb150.TabIndex = 173
        Me.Groupb150.TabStop = False
        Me.Groupb150.Text = Nothing
        Me.radio_sistema_captacion_retorno_invertido.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistema_captacion_retorno_invertido.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistema_captacion_retorno_invertido.Checked = True
        Me.radio_sistema_captacion_retorno_invertido.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistema_captacion_retorno_invertido.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radio_sistema_captacion_retorno_invertido.Location = New System.Drawing.Point(12, 52)
        Me.radio_sistema_captacion_retorno_invertido.Name = "radio_sistema_captacion_retorno_invertido"
        Me.radio_sistema_captacion_retorno_invertido.Size = New System.Drawing.Size(248, 20)
        Me.radio_sistema_captacion_retorno_invertido.TabIndex = 1
        Me.radio_sistema_captacion_retorno_invertido.TabStop = True
        Me.radio_sistema_captacion_retorno_invertido.Tag = "1"
        Me.radio_sistema_captacion_retorno_invertido.Text = "Retorno invertido (recomendado)"
        Me.Label586.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label586.Location = New System.Drawing.Point(4, 16)
        Me.Label586.Name = "Label586"
        Me.Label586.Size = New System.Drawing.Size(352, 32)
        Me.Label586.TabIndex = 51
        Me.Label586.Text = "¿Para equilibrar el circuito de conexión entre captadores y entre filas  que sist" & _
            "ema utilizará?"
        Me.radio_sistema_captacion_valvulas_equilibrado.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistema_captacion_valvulas_equilibrado.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistema_captacion_valvulas_equilibrado.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistema_captacion_valvulas_equilibrado.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radio_sistema_captacion_valvulas_equilibrado.Location = New System.Drawing.Point(12, 72)
        Me.radio_sistema_captacion_valvulas_equilibrado.Name = "radio_sistema_captacion_valvulas_equilibrado"
        Me.radio_sistema_captacion_valvulas_equilibrado.Size = New System.Drawing.Size(248, 20)
        Me.radio_sistema_captacion_valvulas_equilibrado.TabIndex = 0
        Me.radio_sistema_captacion_valvulas_equilibrado.Tag = "2"
        Me.radio_sistema_captacion_valvulas_equilibrado.Text = "Instalación de válvulas de equilibrado"
        Me.TransPanel81.Alto_fijo = 84
        Me.TransPanel81.Ancho_fijo = 380
        Me.TransPanel81.Controls.Add(Me.Groupb149)
        Me.TransPanel81.DATO10 = Nothing
        Me.TransPanel81.DATO11 = Nothing
        Me.TransPanel81.DATO11a = Nothing
        Me.TransPanel81.DATO12 = Nothing
        Me.TransPanel81.DATO3 = Nothing
        Me.TransPanel81.DATO8 = Nothing
        Me.TransPanel81.DATO9 = Nothing
        Me.TransPanel81.Location = New System.Drawing.Point(388, 300)
        Me.TransPanel81.Name = "TransPanel81"
        Me.TransPanel81.Size = New System.Drawing.Size(380, 84)
        Me.TransPanel81.TabIndex = 166
        Me.Groupb149.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb149.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb149.Controls.Add(Me.radio_sistema_captacion_6_no)
        Me.Groupb149.Controls.Add(Me.radio_sistema_captacion_6_si)
        Me.Groupb149.Controls.Add(Me.Label584)
        Me.Groupb149.Location = New System.Drawing.Point(6, -8)
        Me.Groupb149.Name = "Groupb149"
        Me.Groupb149.Size = New System.Drawing.Size(340, 84)
        Me.Groupb149.TabIndex = 173
        Me.Groupb149.TabStop = False
        Me.Groupb149.Text = Nothing
        Me.radio_sistema_captacion_6_no.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistema_captacion_6_no.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistema_captacion_6_no.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistema_captacion_6_no.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radio_sistema_captacion_6_no.Location = New System.Drawing.Point(16, 52)
        Me.radio_sistema_captacion_6_no.Name = "radio_sistema_captacion_6_no"
        Me.radio_sistema_captacion_6_no.Size = New System.Drawing.Size(180, 20)
        Me.radio_sistema_captacion_6_no.TabIndex = 0
        Me.radio_sistema_captacion_6_no.Tag = "2"
        Me.radio_sistema_captacion_6_no.Text = "No"
        Me.radio_sistema_captacion_6_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistema_captacion_6_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistema_captacion_6_si.Checked = True
        Me.radio_sistema_captacion_6_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistema_captacion_6_si.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radio_sistema_captacion_6_si.Location = New System.Drawing.Point(16, 36)
        Me.radio_sistema_captacion_6_si.Name = "radio_sistema_captacion_6_si"
        Me.radio_sistema_captacion_6_si.Size = New System.Drawing.Size(180, 20)
        Me.radio_sistema_captacion_6_si.TabIndex = 1
        Me.radio_sistema_captacion_6_si.TabStop = True
        Me.radio_sistema_captacion_6_si.Tag = "1"
        Me.radio_sistema_captacion_6_si.Text = "Si"
        Me.Label584.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label584.Location = New System.Drawing.Point(8, 16)
        Me.Label584.Name = "Label584"
        Me.Label584.Size = New System.Drawing.Size(278, 20)
        Me.Label584.TabIndex = 51
        Me.Label584.Text = "¿La aplicación es exclusivamente de ACS?"
        Me.TransPanel82.Alto_fijo = 84
        Me.TransPanel82.Ancho_fijo = 380
        Me.TransPanel82.Controls.Add(Me.Groupb253)
        Me.TransPanel82.DATO10 = Nothing
        Me.TransPanel82.DATO11 = Nothing
        Me.TransPanel82.DATO11a = Nothing
        Me.TransPanel82.DATO12 = Nothing
        Me.TransPanel82.DATO3 = Nothing
        Me.TransPanel82.DATO8 = Nothing
        Me.TransPanel82.DATO9 = Nothing
        Me.TransPanel82.Location = New System.Drawing.Point(388, 300)
        Me.TransPanel82.Name = "TransPanel82"
        Me.TransPanel82.Size = New System.Drawing.Size(380, 84)
        Me.TransPanel82.TabIndex = 167
        Me.Groupb253.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb253.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb253.Controls.Add(Me.Control_advertencia28)
        Me.Groupb253.Controls.Add(Me.Control_radio_flat138)
        Me.Groupb253.Controls.Add(Me.radio_sistema_captacion_7_si)
        Me.Groupb253.Controls.Add(Me.Label585)
        Me.Groupb253.Location = New System.Drawing.Point(0, -8)
        Me.Groupb253.Name = "Groupb253"
        Me.Groupb253.Size = New System.Drawing.Size(352, 84)
        Me.Groupb253.TabIndex = 174
        Me.Groupb253.TabStop = False
        Me.Groupb253.Text = Nothing
        Me.Control_advertencia28.BackColor = System.Drawing.Color.White
        Me.Control_advertencia28.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia28.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia28.Location = New System.Drawing.Point(318, 54)
        Me.Control_advertencia28.mensaxe = "El número de captadores que se conectarán en paralelo debe tener en cuenta las li" & _
            "mitaciones del fabricante. (apartado 3.3.2.3 - HE4)"
        Me.Control_advertencia28.Name = "Control_advertencia28"
        Me.Control_advertencia28.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia28.TabIndex = 157
        Me.Control_advertencia28.Visible = False
        Me.Control_radio_flat138.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Control_radio_flat138.ButtonColor = System.Drawing.SystemColors.Control
        Me.Control_radio_flat138.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Control_radio_flat138.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_radio_flat138.Location = New System.Drawing.Point(16, 60)
        Me.Control_radio_flat138.Name = "Control_radio_flat138"
        Me.Control_radio_flat138.sAdvertencia = "Control_advertencia28"
        Me.Control_radio_flat138.Size = New System.Drawing.Size(116, 20)
        Me.Control_radio_flat138.TabIndex = 0
        Me.Control_radio_flat138.Tag = "2"
        Me.Control_radio_flat138.Text = "No"
        Me.radio_sistema_captacion_7_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistema_captacion_7_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistema_captacion_7_si.Checked = True
        Me.radio_sistema_captacion_7_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistema_captacion_7_si.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radio_sistema_captacion_7_si.Location = New System.Drawing.Point(16, 42)
        Me.radio_sistema_captacion_7_si.Name = "radio_sistema_captacion_7_si"
        Me.radio_sistema_captacion_7_si.Size = New System.Drawing.Size(116, 20)
        Me.radio_sistema_captacion_7_si.TabIndex = 1
        Me.radio_sistema_captacion_7_si.TabStop = True
        Me.radio_sistema_captacion_7_si.Tag = "1"
        Me.radio_sistema_captacion_7_si.Text = "Si"
        Me.Label585.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label585.Location = New System.Drawing.Point(8, 12)
        Me.Label585.Name = "Label585"
        Me.Label585.Size = New System.Drawing.Size(296, 32)
        Me.Label585.TabIndex = 51
        Me.Label585.Text = "¿El número de captadores tendrá en cuenta las limitaciones del fabricante?"
        Me.pnl_HE_Seccion4_13.Controls.Add(Me.Groupb27)
        Me.pnl_HE_Seccion4_13.Controls.Add(Me.Groupb26)
        Me.pnl_HE_Seccion4_13.Controls.Add(Me.Label562)
        Me.pnl_HE_Seccion4_13.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.pnl_HE_Seccion4_13.Location = New System.Drawing.Point(16, 36)
        Me.pnl_HE_Seccion4_13.Name = "pnl_HE_Seccion4_13"
        Me.pnl_HE_Seccion4_13.Size = New System.Drawing.Size(808, 520)
        Me.pnl_HE_Seccion4_13.TabIndex = 495
        Me.pnl_HE_Seccion4_13.Visible = False
        Me.Groupb27.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb27.Controls.Add(Me.TransPanel78)
        Me.Groupb27.Controls.Add(Me.TransPanel69)
        Me.Groupb27.Controls.Add(Me.TransPanel70)
        Me.Groupb27.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb27.Location = New System.Drawing.Point(16, 256)
        Me.Groupb27.Name = "Groupb27"
        Me.Groupb27.Size = New System.Drawing.Size(776, 260)
        Me.Groupb27.TabIndex = 164
        Me.Groupb27.TabStop = False
        Me.Groupb27.Text = "Conexionado"
        Me.TransPanel78.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TransPanel78.Controls.Add(Me.radio_sistema_captacion_paralelo)
        Me.TransPanel78.Controls.Add(Me.radio_sistema_captacion_serieparalelo)
        Me.TransPanel78.Controls.Add(Me.radio_sistema_captacion_serie)
        Me.TransPanel78.Controls.Add(Me.Label582)
        Me.TransPanel78.DATO10 = Nothing
        Me.TransPanel78.DATO11 = Nothing
        Me.TransPanel78.DATO11a = Nothing
        Me.TransPanel78.DATO12 = Nothing
        Me.TransPanel78.DATO3 = Nothing
        Me.TransPanel78.DATO8 = Nothing
        Me.TransPanel78.DATO9 = Nothing
        Me.TransPanel78.Location = New System.Drawing.Point(16, 180)
        Me.TransPanel78.Name = "TransPanel78"
        Me.TransPanel78.Size = New System.Drawing.Size(364, 76)
        Me.TransPanel78.TabIndex = 164
        Me.radio_sistema_captacion_paralelo.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistema_captacion_paralelo.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistema_captacion_paralelo.Checked = True
        Me.radio_sistema_captacion_paralelo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistema_captacion_paralelo.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radio_sistema_captacion_paralelo.Location = New System.Drawing.Point(12, 24)
        Me.radio_sistema_captacion_paralelo.Name = "radio_sistema_captacion_paralelo"
        Me.radio_sistema_captacion_paralelo.Size = New System.Drawing.Size(156, 20)
        Me.radio_sistema_captacion_paralelo.TabIndex = 52
        Me.radio_sistema_captacion_paralelo.TabStop = True
        Me.radio_sistema_captacion_paralelo.Tag = "1"
        Me.radio_sistema_captacion_paralelo.Text = "En paralelo"
        Me.radio_sistema_captacion_serieparalelo.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistema_captacion_serieparalelo.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistema_captacion_serieparalelo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    End Sub

End Class
