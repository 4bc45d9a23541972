Partial Class Form_DB_HE
    Inherits formulario_resx.form_resx

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart11()
        '
        'radio_sistema_electrico_sondas_ubicacion_si
        '
        Me.radio_sistema_electrico_sondas_ubicacion_si.Size = New System.Drawing.Size(120, 17)
        Me.radio_sistema_electrico_sondas_ubicacion_si.TabIndex = 1
        Me.radio_sistema_electrico_sondas_ubicacion_si.TabStop = True
        Me.radio_sistema_electrico_sondas_ubicacion_si.Tag = "1"
        Me.radio_sistema_electrico_sondas_ubicacion_si.Text = "Si"
        '
        'Label735
        '
        Me.Label735.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label735.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label735.Location = New System.Drawing.Point(16, 8)
        Me.Label735.Name = "Label735"
        Me.Label735.Size = New System.Drawing.Size(780, 28)
        Me.Label735.TabIndex = 121
        Me.Label735.Text = "Sección HE 4. Contribución solar mínima de agua caliente sanitaria. Componentes -" & _
        " Sistema eléctrico y de control (cont.)"
        Me.Label735.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnl_HE_Seccion4_45
        '
        Me.pnl_HE_Seccion4_45.Controls.Add(Me.Groupb142)
        Me.pnl_HE_Seccion4_45.Controls.Add(Me.Groupb141)
        Me.pnl_HE_Seccion4_45.Controls.Add(Me.Groupb122)
        Me.pnl_HE_Seccion4_45.Controls.Add(Me.Label738)
        Me.pnl_HE_Seccion4_45.Controls.Add(Me.TransPanel134)
        Me.pnl_HE_Seccion4_45.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.pnl_HE_Seccion4_45.Location = New System.Drawing.Point(20, 32)
        Me.pnl_HE_Seccion4_45.Name = "pnl_HE_Seccion4_45"
        Me.pnl_HE_Seccion4_45.Size = New System.Drawing.Size(808, 520)
        Me.pnl_HE_Seccion4_45.TabIndex = 522
        Me.pnl_HE_Seccion4_45.Visible = False
        '
        'Groupb142
        '
        Me.Groupb142.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb142.Controls.Add(Me.Control_advertencia107)
        Me.Groupb142.Controls.Add(Me.Label760)
        Me.Groupb142.Controls.Add(Me.radio_sistema_electrico_sensores_no)
        Me.Groupb142.Controls.Add(Me.radio_sistema_electrico_sensores_si)
        Me.Groupb142.Location = New System.Drawing.Point(16, 300)
        Me.Groupb142.Name = "Groupb142"
        Me.Groupb142.Size = New System.Drawing.Size(400, 98)
        Me.Groupb142.TabIndex = 140
        Me.Groupb142.TabStop = False
        Me.Groupb142.Text = Nothing
        '
        'Control_advertencia107
        '
        Me.Control_advertencia107.BackColor = System.Drawing.Color.White
        Me.Control_advertencia107.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia107.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia107.Location = New System.Drawing.Point(354, 60)
        Me.Control_advertencia107.mensaxe = "Deben de estar aislados. (apartado 3.4.10.1 – HE4)"
        Me.Control_advertencia107.Name = "Control_advertencia107"
        Me.Control_advertencia107.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia107.TabIndex = 212
        Me.Control_advertencia107.Visible = False
        '
        'Label760
        '
        Me.Label760.Location = New System.Drawing.Point(8, 16)
        Me.Label760.Name = "Label760"
        Me.Label760.Size = New System.Drawing.Size(376, 32)
        Me.Label760.TabIndex = 51
        Me.Label760.Text = "¿ Los sensores de temperatura están aislados contra la influencia de las condicio" & _
        "nes ambientales que le rodean?"
        '
        'radio_sistema_electrico_sensores_no
        '
        Me.radio_sistema_electrico_sensores_no.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.radio_sistema_electrico_sensores_no.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistema_electrico_sensores_no.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistema_electrico_sensores_no.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistema_electrico_sensores_no.Location = New System.Drawing.Point(16, 72)
        Me.radio_sistema_electrico_sensores_no.Name = "radio_sistema_electrico_sensores_no"
        Me.radio_sistema_electrico_sensores_no.sAdvertencia = "Control_advertencia107"
        Me.radio_sistema_electrico_sensores_no.Size = New System.Drawing.Size(142, 17)
        Me.radio_sistema_electrico_sensores_no.TabIndex = 0
        Me.radio_sistema_electrico_sensores_no.Tag = "2"
        Me.radio_sistema_electrico_sensores_no.Text = "No"
        '
        'radio_sistema_electrico_sensores_si
        '
        Me.radio_sistema_electrico_sensores_si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.radio_sistema_electrico_sensores_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistema_electrico_sensores_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistema_electrico_sensores_si.Checked = True
        Me.radio_sistema_electrico_sensores_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistema_electrico_sensores_si.Location = New System.Drawing.Point(16, 56)
        Me.radio_sistema_electrico_sensores_si.Name = "radio_sistema_electrico_sensores_si"
        Me.radio_sistema_electrico_sensores_si.Size = New System.Drawing.Size(142, 17)
        Me.radio_sistema_electrico_sensores_si.TabIndex = 1
        Me.radio_sistema_electrico_sensores_si.TabStop = True
        Me.radio_sistema_electrico_sensores_si.Tag = "1"
        Me.radio_sistema_electrico_sensores_si.Text = "Si"
        '
        'Groupb141
        '
        Me.Groupb141.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb141.Controls.Add(Me.Control_informacion_componentes_sondas_inmersion)
        Me.Groupb141.Controls.Add(Me.Label759)
        Me.Groupb141.Controls.Add(Me.Control_radio_flat355)
        Me.Groupb141.Controls.Add(Me.radio_sistema_electrico_sondas_si)
        Me.Groupb141.Location = New System.Drawing.Point(16, 178)
        Me.Groupb141.Name = "Groupb141"
        Me.Groupb141.Size = New System.Drawing.Size(400, 108)
        Me.Groupb141.TabIndex = 139
        Me.Groupb141.TabStop = False
        Me.Groupb141.Text = Nothing
        '
        'Control_informacion_componentes_sondas_inmersion
        '
        Me.Control_informacion_componentes_sondas_inmersion.BackColor = System.Drawing.Color.White
        Me.Control_informacion_componentes_sondas_inmersion.CorDeFondo = System.Drawing.Color.White
        Me.Control_informacion_componentes_sondas_inmersion.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_componentes_sondas_inmersion.Location = New System.Drawing.Point(354, 18)
        Me.Control_informacion_componentes_sondas_inmersion.Name = "Control_informacion_componentes_sondas_inmersion"
        Me.Control_informacion_componentes_sondas_inmersion.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_componentes_sondas_inmersion.TabIndex = 203
        '
        'Label759
        '
        Me.Label759.Location = New System.Drawing.Point(8, 16)
        Me.Label759.Name = "Label759"
        Me.Label759.Size = New System.Drawing.Size(376, 24)
        Me.Label759.TabIndex = 51
        Me.Label759.Text = "¿Las sondas (y sensores) son de inmersión?"
        '
        'Control_radio_flat355
        '
        Me.Control_radio_flat355.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Control_radio_flat355.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Control_radio_flat355.ButtonColor = System.Drawing.SystemColors.Control
        Me.Control_radio_flat355.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Control_radio_flat355.Location = New System.Drawing.Point(16, 82)
        Me.Control_radio_flat355.Name = "Control_radio_flat355"
        Me.Control_radio_flat355.Size = New System.Drawing.Size(144, 17)
        Me.Control_radio_flat355.TabIndex = 0
        Me.Control_radio_flat355.Tag = "2"
        Me.Control_radio_flat355.Text = "No"
        '
        'radio_sistema_electrico_sondas_si
        '
        Me.radio_sistema_electrico_sondas_si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.radio_sistema_electrico_sondas_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistema_electrico_sondas_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistema_electrico_sondas_si.Checked = True
        Me.radio_sistema_electrico_sondas_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistema_electrico_sondas_si.Location = New System.Drawing.Point(16, 66)
        Me.radio_sistema_electrico_sondas_si.Name = "radio_sistema_electrico_sondas_si"
        Me.radio_sistema_electrico_sondas_si.Size = New System.Drawing.Size(144, 17)
        Me.radio_sistema_electrico_sondas_si.sPanel = "TransPanel134"
        Me.radio_sistema_electrico_sondas_si.TabIndex = 1
        Me.radio_sistema_electrico_sondas_si.TabStop = True
        Me.radio_sistema_electrico_sondas_si.Tag = "1"
        Me.radio_sistema_electrico_sondas_si.Text = "Si"
        '
        'Groupb122
        '
        Me.Groupb122.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb122.Controls.Add(Me.Control_advertencia105)
        Me.Groupb122.Controls.Add(Me.Label736)
        Me.Groupb122.Controls.Add(Me.radio_sistema_electrico_localizacion_no)
        Me.Groupb122.Controls.Add(Me.radio_sistema_electrico_localizacion_si)
        Me.Groupb122.Location = New System.Drawing.Point(16, 58)
        Me.Groupb122.Name = "Groupb122"
        Me.Groupb122.Size = New System.Drawing.Size(400, 110)
        Me.Groupb122.TabIndex = 138
        Me.Groupb122.TabStop = False
        Me.Groupb122.Text = Nothing
        '
        'Control_advertencia105
        '
        Me.Control_advertencia105.BackColor = System.Drawing.Color.White
        Me.Control_advertencia105.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia105.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia105.Location = New System.Drawing.Point(354, 76)
        Me.Control_advertencia105.mensaxe = "Deben cumplir las condiciones. (apartado 3.4.10.1 – HE4)"
        Me.Control_advertencia105.Name = "Control_advertencia105"
        Me.Control_advertencia105.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia105.TabIndex = 211
        Me.Control_advertencia105.Visible = False
        '
        'Label736
        '
        Me.Label736.Location = New System.Drawing.Point(8, 16)
        Me.Label736.Name = "Label736"
        Me.Label736.Size = New System.Drawing.Size(376, 48)
        Me.Label736.TabIndex = 51
        Me.Label736.Text = "¿La localización e instalación de los sensores de temperatura asegura un buen con" & _
        "tacto térmico con la parte en la cual hay que medir la temperatura?"
        '
        'radio_sistema_electrico_localizacion_no
        '
        Me.radio_sistema_electrico_localizacion_no.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.radio_sistema_electrico_localizacion_no.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistema_electrico_localizacion_no.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistema_electrico_localizacion_no.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistema_electrico_localizacion_no.Location = New System.Drawing.Point(16, 84)
        Me.radio_sistema_electrico_localizacion_no.Name = "radio_sistema_electrico_localizacion_no"
        Me.radio_sistema_electrico_localizacion_no.sAdvertencia = "Control_advertencia105"
        Me.radio_sistema_electrico_localizacion_no.Size = New System.Drawing.Size(134, 17)
        Me.radio_sistema_electrico_localizacion_no.TabIndex = 0
        Me.radio_sistema_electrico_localizacion_no.Tag = "2"
        Me.radio_sistema_electrico_localizacion_no.Text = "No"
        '
        'radio_sistema_electrico_localizacion_si
        '
        Me.radio_sistema_electrico_localizacion_si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.radio_sistema_electrico_localizacion_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistema_electrico_localizacion_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistema_electrico_localizacion_si.Checked = True
        Me.radio_sistema_electrico_localizacion_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistema_electrico_localizacion_si.Location = New System.Drawing.Point(16, 68)
        Me.radio_sistema_electrico_localizacion_si.Name = "radio_sistema_electrico_localizacion_si"
        Me.radio_sistema_electrico_localizacion_si.Size = New System.Drawing.Size(134, 17)
        Me.radio_sistema_electrico_localizacion_si.TabIndex = 1
        Me.radio_sistema_electrico_localizacion_si.TabStop = True
        Me.radio_sistema_electrico_localizacion_si.Tag = "1"
        Me.radio_sistema_electrico_localizacion_si.Text = "Si"
        '
        'Label738
        '
        Me.Label738.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label738.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label738.Location = New System.Drawing.Point(16, 8)
        Me.Label738.Name = "Label738"
        Me.Label738.Size = New System.Drawing.Size(780, 28)
        Me.Label738.TabIndex = 121
        Me.Label738.Text = "Sección HE 4. Contribución solar mínima de agua caliente sanitaria. Componentes -S" & _
        "istema eléctrico y de control"
        Me.Label738.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TransPanel134
        '
        Me.TransPanel134.Alto_fijo = 114
        Me.TransPanel134.Ancho_fijo = 370
        Me.TransPanel134.Controls.Add(Me.Groupb123)
        Me.TransPanel134.DATO10 = Nothing
        Me.TransPanel134.DATO11 = Nothing
        Me.TransPanel134.DATO11a = Nothing
        Me.TransPanel134.DATO12 = Nothing
        Me.TransPanel134.DATO3 = Nothing
        Me.TransPanel134.DATO8 = Nothing
        Me.TransPanel134.DATO9 = Nothing
        Me.TransPanel134.Location = New System.Drawing.Point(426, 186)
        Me.TransPanel134.Name = "TransPanel134"
        Me.TransPanel134.Size = New System.Drawing.Size(370, 114)
        Me.TransPanel134.TabIndex = 137
        '
        'Groupb123
        '
        Me.Groupb123.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb123.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb123.Controls.Add(Me.Control_advertencia106)
        Me.Groupb123.Controls.Add(Me.Label737)
        Me.Groupb123.Controls.Add(Me.radio_sistema_electrico_sondas_si_sensores_no)
        Me.Groupb123.Controls.Add(Me.radio_sistema_electrico_sondas_si_sensores_si)
        Me.Groupb123.Location = New System.Drawing.Point(0, -8)
        Me.Groupb123.Name = "Groupb123"
        Me.Groupb123.Size = New System.Drawing.Size(368, 108)
        Me.Groupb123.TabIndex = 135
        Me.Groupb123.TabStop = False
        Me.Groupb123.Text = Nothing
        '
        'Control_advertencia106
        '
        Me.Control_advertencia106.BackColor = System.Drawing.Color.White
        Me.Control_advertencia106.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia106.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia106.Location = New System.Drawing.Point(308, 76)
        Me.Control_advertencia106.mensaxe = "Deben instalarse en contra corriente con el fluido. (apartado 3.4.10.1 – HE4)"
        Me.Control_advertencia106.Name = "Control_advertencia106"
        Me.Control_advertencia106.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia106.TabIndex = 212
        Me.Control_advertencia106.Visible = False
        '
        'Label737
        '
        Me.Label737.Location = New System.Drawing.Point(8, 16)
        Me.Label737.Name = "Label737"
        Me.Label737.Size = New System.Drawing.Size(352, 32)
        Me.Label737.TabIndex = 51
        Me.Label737.Text = "¿Los sensores de inmersión se instalarán en contra corriente con el fluido?"
        '
        'radio_sistema_electrico_sondas_si_sensores_no
        '
        Me.radio_sistema_electrico_sondas_si_sensores_no.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.radio_sistema_electrico_sondas_si_sensores_no.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistema_electrico_sondas_si_sensores_no.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistema_electrico_sondas_si_sensores_no.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistema_electrico_sondas_si_sensores_no.Location = New System.Drawing.Point(16, 82)
        Me.radio_sistema_electrico_sondas_si_sensores_no.Name = "radio_sistema_electrico_sondas_si_sensores_no"
        Me.radio_sistema_electrico_sondas_si_sensores_no.sAdvertencia = "Control_advertencia106"
        Me.radio_sistema_electrico_sondas_si_sensores_no.Size = New System.Drawing.Size(216, 17)
        Me.radio_sistema_electrico_sondas_si_sensores_no.TabIndex = 0
        Me.radio_sistema_electrico_sondas_si_sensores_no.Tag = "2"
        Me.radio_sistema_electrico_sondas_si_sensores_no.Text = "No"
        '
        'radio_sistema_electrico_sondas_si_sensores_si
        '
        Me.radio_sistema_electrico_sondas_si_sensores_si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.radio_sistema_electrico_sondas_si_sensores_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistema_electrico_sondas_si_sensores_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistema_electrico_sondas_si_sensores_si.Checked = True
        Me.radio_sistema_electrico_sondas_si_sensores_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistema_electrico_sondas_si_sensores_si.Location = New System.Drawing.Point(16, 66)
        Me.radio_sistema_electrico_sondas_si_sensores_si.Name = "radio_sistema_electrico_sondas_si_sensores_si"
        Me.radio_sistema_electrico_sondas_si_sensores_si.Size = New System.Drawing.Size(216, 17)
        Me.radio_sistema_electrico_sondas_si_sensores_si.TabIndex = 1
        Me.radio_sistema_electrico_sondas_si_sensores_si.TabStop = True
        Me.radio_sistema_electrico_sondas_si_sensores_si.Tag = "1"
        Me.radio_sistema_electrico_sondas_si_sensores_si.Text = "Si"
        '
        'pnl_HE_Seccion4_44
        '
        Me.pnl_HE_Seccion4_44.Controls.Add(Me.Groupb140)
        Me.pnl_HE_Seccion4_44.Controls.Add(Me.Groupb124)
        Me.pnl_HE_Seccion4_44.Controls.Add(Me.Label741)
        Me.pnl_HE_Seccion4_44.Controls.Add(Me.Groupb139)
        Me.pnl_HE_Seccion4_44.Controls.Add(Me.TransPanel_sistema_llenado_agua_red_circuito_primario)
        Me.pnl_HE_Seccion4_44.Controls.Add(Me.TransPanel135)
        Me.pnl_HE_Seccion4_44.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.pnl_HE_Seccion4_44.Location = New System.Drawing.Point(16, 32)
        Me.pnl_HE_Seccion4_44.Name = "pnl_HE_Seccion4_44"
        Me.pnl_HE_Seccion4_44.Size = New System.Drawing.Size(808, 520)
        Me.pnl_HE_Seccion4_44.TabIndex = 523
        Me.pnl_HE_Seccion4_44.Visible = False
        '
        'Groupb140
        '
        Me.Groupb140.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb140.Controls.Add(Me.Control_informacion_HE4_componentes_sistema_llenado_valvulas)
        Me.Groupb140.Controls.Add(Me.Label758)
        Me.Groupb140.Controls.Add(Me.radio_sistema_llenado_automaticas_no)
        Me.Groupb140.Controls.Add(Me.radio_sistema_llenado_automaticas_si)
        Me.Groupb140.Location = New System.Drawing.Point(16, 418)
        Me.Groupb140.Name = "Groupb140"
        Me.Groupb140.Size = New System.Drawing.Size(400, 78)
        Me.Groupb140.TabIndex = 144
        Me.Groupb140.TabStop = False
        Me.Groupb140.Text = Nothing
        '
        'Control_informacion_HE4_componentes_sistema_llenado_valvulas
        '
        Me.Control_informacion_HE4_componentes_sistema_llenado_valvulas.BackColor = System.Drawing.Color.White
        Me.Control_informacion_HE4_componentes_sistema_llenado_valvulas.CorDeFondo = System.Drawing.Color.White
        Me.Control_informacion_HE4_componentes_sistema_llenado_valvulas.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_HE4_componentes_sistema_llenado_valvulas.Location = New System.Drawing.Point(360, 20)
        Me.Control_informacion_HE4_componentes_sistema_llenado_valvulas.Name = "Control_informacion_HE4_componentes_sistema_llenado_valvulas"
        Me.Control_informacion_HE4_componentes_sistema_llenado_valvulas.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_HE4_componentes_sistema_llenado_valvulas.TabIndex = 202
        '
        'Label758
        '
        Me.Label758.Location = New System.Drawing.Point(8, 16)
        Me.Label758.Name = "Label758"
        Me.Label758.Size = New System.Drawing.Size(306, 16)
        Me.Label758.TabIndex = 51
        Me.Label758.Text = "¿Se usan válvulas de llenado automáticas.?"
        '
        'radio_sistema_llenado_automaticas_no
        '
        Me.radio_sistema_llenado_automaticas_no.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.radio_sistema_llenado_automaticas_no.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistema_llenado_automaticas_no.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistema_llenado_automaticas_no.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistema_llenado_automaticas_no.Location = New System.Drawing.Point(16, 52)
        Me.radio_sistema_llenado_automaticas_no.Name = "radio_sistema_llenado_automaticas_no"
        Me.radio_sistema_llenado_automaticas_no.Size = New System.Drawing.Size(316, 17)
        Me.radio_sistema_llenado_automaticas_no.TabIndex = 0
        Me.radio_sistema_llenado_automaticas_no.Tag = "2"
        Me.radio_sistema_llenado_automaticas_no.Text = "No"
        '
        'radio_sistema_llenado_automaticas_si
        '
        Me.radio_sistema_llenado_automaticas_si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.radio_sistema_llenado_automaticas_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistema_llenado_automaticas_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistema_llenado_automaticas_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistema_llenado_automaticas_si.Location = New System.Drawing.Point(16, 36)
        Me.radio_sistema_llenado_automaticas_si.Name = "radio_sistema_llenado_automaticas_si"
        Me.radio_sistema_llenado_automaticas_si.Size = New System.Drawing.Size(138, 17)
        Me.radio_sistema_llenado_automaticas_si.TabIndex = 1
        Me.radio_sistema_llenado_automaticas_si.Tag = "1"
        Me.radio_sistema_llenado_automaticas_si.Text = "Si"
        '
        'Groupb124
        '
        Me.Groupb124.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb124.Controls.Add(Me.Label739)
        Me.Groupb124.Controls.Add(Me.radio_sistema_llenado_anticongelante_no)
        Me.Groupb124.Controls.Add(Me.radio_sistema_llenado_anticongelante_si)
        Me.Groupb124.Location = New System.Drawing.Point(16, 64)
        Me.Groupb124.Name = "Groupb124"
        Me.Groupb124.Size = New System.Drawing.Size(400, 120)
        Me.Groupb124.TabIndex = 138
        Me.Groupb124.TabStop = False
        Me.Groupb124.Text = Nothing
        '
        'Label739
        '
        Me.Label739.Location = New System.Drawing.Point(8, 16)
        Me.Label739.Name = "Label739"
        Me.Label739.Size = New System.Drawing.Size(376, 48)
        Me.Label739.TabIndex = 51
        Me.Label739.Text = "¿El circuito necesita anticongelante por riesgo de heladas o cualquier otro aditi" & _
        "vo para su correcto funcionamiento?"
        '
        'radio_sistema_llenado_anticongelante_no
        '
        Me.radio_sistema_llenado_anticongelante_no.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.radio_sistema_llenado_anticongelante_no.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistema_llenado_anticongelante_no.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistema_llenado_anticongelante_no.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistema_llenado_anticongelante_no.Location = New System.Drawing.Point(16, 94)
        Me.radio_sistema_llenado_anticongelante_no.Name = "radio_sistema_llenado_anticongelante_no"
        Me.radio_sistema_llenado_anticongelante_no.Size = New System.Drawing.Size(200, 17)
        Me.radio_sistema_llenado_anticongelante_no.TabIndex = 0
        Me.radio_sistema_llenado_anticongelante_no.Tag = "2"
        Me.radio_sistema_llenado_anticongelante_no.Text = "No"
        '
        'radio_sistema_llenado_anticongelante_si
        '
        Me.radio_sistema_llenado_anticongelante_si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.radio_sistema_llenado_anticongelante_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistema_llenado_anticongelante_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistema_llenado_anticongelante_si.Checked = True
        Me.radio_sistema_llenado_anticongelante_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistema_llenado_anticongelante_si.Location = New System.Drawing.Point(16, 78)
        Me.radio_sistema_llenado_anticongelante_si.Name = "radio_sistema_llenado_anticongelante_si"
        Me.radio_sistema_llenado_anticongelante_si.Size = New System.Drawing.Size(200, 17)
        Me.radio_sistema_llenado_anticongelante_si.sPanel = "TransPanel135"
        Me.radio_sistema_llenado_anticongelante_si.TabIndex = 1
        Me.radio_sistema_llenado_anticongelante_si.TabStop = True
        Me.radio_sistema_llenado_anticongelante_si.Tag = "1"
        Me.radio_sistema_llenado_anticongelante_si.Text = "Si"
        '
        'Label741
        '
        Me.Label741.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label741.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label741.Location = New System.Drawing.Point(16, 8)
        Me.Label741.Name = "Label741"
        Me.Label741.Size = New System.Drawing.Size(780, 28)
        Me.Label741.TabIndex = 121
        Me.Label741.Text = "Sección HE 4. Contribución solar mínima de agua caliente sanitaria. Componentes -" & _
        " Sistema de llenado (cont.)"
        Me.Label741.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb139
        '
        Me.Groupb139.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb139.Controls.Add(Me.Control_advertencia104)
        Me.Groupb139.Controls.Add(Me.Label757)
        Me.Groupb139.Controls.Add(Me.radio_sistema_llenado_aportes_no)
        Me.Groupb139.Controls.Add(Me.radio_sistema_llenado_aportes_si)
        Me.Groupb139.Location = New System.Drawing.Point(18, 284)
        Me.Groupb139.Name = "Groupb139"
        Me.Groupb139.Size = New System.Drawing.Size(400, 126)
        Me.Groupb139.TabIndex = 143
        Me.Groupb139.TabStop = False
        Me.Groupb139.Text = Nothing
        '
        'Control_advertencia104
        '
        Me.Control_advertencia104.BackColor = System.Drawing.Color.White
        Me.Control_advertencia104.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia104.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia104.Location = New System.Drawing.Point(358, 92)
        Me.Control_advertencia104.mensaxe = "Se deben evitar estos aportes. (apartado 3.4.9.3 – HE4)"
        Me.Control_advertencia104.Name = "Control_advertencia104"
        Me.Control_advertencia104.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia104.TabIndex = 210
        Me.Control_advertencia104.Visible = False
        '
        'Label757
        '
        Me.Label757.Location = New System.Drawing.Point(8, 16)
        Me.Label757.Name = "Label757"
        Me.Label757.Size = New System.Drawing.Size(376, 64)
        Me.Label757.TabIndex = 51
        Me.Label757.Text = "¿Se evitarán los aportes incontrolados de agua de reposición a los circuitos cerr" & _
        "ados y la entrada de aire que pueda aumentar los riesgos de corrosión originados" & _
        " por el oxígeno del aire?"
        '
        'radio_sistema_llenado_aportes_no
        '
        Me.radio_sistema_llenado_aportes_no.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.radio_sistema_llenado_aportes_no.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistema_llenado_aportes_no.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistema_llenado_aportes_no.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistema_llenado_aportes_no.Location = New System.Drawing.Point(16, 100)
        Me.radio_sistema_llenado_aportes_no.Name = "radio_sistema_llenado_aportes_no"
        Me.radio_sistema_llenado_aportes_no.sAdvertencia = "Control_advertencia104"
        Me.radio_sistema_llenado_aportes_no.Size = New System.Drawing.Size(132, 17)
        Me.radio_sistema_llenado_aportes_no.TabIndex = 0
        Me.radio_sistema_llenado_aportes_no.Tag = "2"
        Me.radio_sistema_llenado_aportes_no.Text = "No"
        '
        'radio_sistema_llenado_aportes_si
        '
        Me.radio_sistema_llenado_aportes_si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.radio_sistema_llenado_aportes_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistema_llenado_aportes_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistema_llenado_aportes_si.Checked = True
        Me.radio_sistema_llenado_aportes_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistema_llenado_aportes_si.Location = New System.Drawing.Point(16, 84)
        Me.radio_sistema_llenado_aportes_si.Name = "radio_sistema_llenado_aportes_si"
        Me.radio_sistema_llenado_aportes_si.Size = New System.Drawing.Size(132, 17)
        Me.radio_sistema_llenado_aportes_si.TabIndex = 1
        Me.radio_sistema_llenado_aportes_si.TabStop = True
        Me.radio_sistema_llenado_aportes_si.Tag = "1"
        Me.radio_sistema_llenado_aportes_si.Text = "Si"
        '
        'TransPanel_sistema_llenado_agua_red_circuito_primario
        '
        Me.TransPanel_sistema_llenado_agua_red_circuito_primario.Alto_fijo = 78
        Me.TransPanel_sistema_llenado_agua_red_circuito_primario.Ancho_fijo = 408
        Me.TransPanel_sistema_llenado_agua_red_circuito_primario.Controls.Add(Me.Groupb138)
        Me.TransPanel_sistema_llenado_agua_red_circuito_primario.DATO10 = Nothing
        Me.TransPanel_sistema_llenado_agua_red_circuito_primario.DATO11 = Nothing
        Me.TransPanel_sistema_llenado_agua_red_circuito_primario.DATO11a = Nothing
        Me.TransPanel_sistema_llenado_agua_red_circuito_primario.DATO12 = Nothing
        Me.TransPanel_sistema_llenado_agua_red_circuito_primario.DATO3 = Nothing
        Me.TransPanel_sistema_llenado_agua_red_circuito_primario.DATO8 = Nothing
        Me.TransPanel_sistema_llenado_agua_red_circuito_primario.DATO9 = Nothing
        Me.TransPanel_sistema_llenado_agua_red_circuito_primario.Location = New System.Drawing.Point(18, 194)
        Me.TransPanel_sistema_llenado_agua_red_circuito_primario.Name = "TransPanel_sistema_llenado_agua_red_circuito_primario"
        Me.TransPanel_sistema_llenado_agua_red_circuito_primario.Size = New System.Drawing.Size(408, 78)
        Me.TransPanel_sistema_llenado_agua_red_circuito_primario.TabIndex = 142
        '
        'Groupb138
        '
        Me.Groupb138.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb138.Controls.Add(Me.Control_advertencia103)
        Me.Groupb138.Controls.Add(Me.Label756)
        Me.Groupb138.Controls.Add(Me.radio_sistema_llenado_agua_red_no)
        Me.Groupb138.Controls.Add(Me.radio_sistema_llenado_agua_red_si)
        Me.Groupb138.Location = New System.Drawing.Point(0, -8)
        Me.Groupb138.Name = "Groupb138"
        Me.Groupb138.Size = New System.Drawing.Size(400, 84)
        Me.Groupb138.TabIndex = 135
        Me.Groupb138.TabStop = False
        Me.Groupb138.Text = Nothing
        '
        'Control_advertencia103
        '
        Me.Control_advertencia103.BackColor = System.Drawing.Color.White
        Me.Control_advertencia103.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia103.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia103.Location = New System.Drawing.Point(358, 52)
        Me.Control_advertencia103.mensaxe = "Si el agua de red puede dar lugar a incrustaciones, deposiciones o ataques en el " & _
        "circuito, o si este circuito necesita anticongelante por riesgo de heladas o cual" & _
        "quier otro aditivo para su correcto funcionamiento no se puede rellenar el circui" & _
        "to primario con agua de red (apartado 3.4.9.2 – HE4)"
        Me.Control_advertencia103.Name = "Control_advertencia103"
        Me.Control_advertencia103.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia103.TabIndex = 209
        Me.Control_advertencia103.Visible = False
        '
        'Label756
        '
        Me.Label756.Location = New System.Drawing.Point(8, 16)
        Me.Label756.Name = "Label756"
        Me.Label756.Size = New System.Drawing.Size(388, 22)
        Me.Label756.TabIndex = 51
        Me.Label756.Text = "¿Se utiliza agua de red para el rellenado del circuito primario?"
        '
        'radio_sistema_llenado_agua_red_no
        '
        Me.radio_sistema_llenado_agua_red_no.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.radio_sistema_llenado_agua_red_no.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistema_llenado_agua_red_no.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistema_llenado_agua_red_no.Checked = True
        Me.radio_sistema_llenado_agua_red_no.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistema_llenado_agua_red_no.Location = New System.Drawing.Point(16, 58)
        Me.radio_sistema_llenado_agua_red_no.Name = "radio_sistema_llenado_agua_red_no"
        Me.radio_sistema_llenado_agua_red_no.Size = New System.Drawing.Size(216, 17)
        Me.radio_sistema_llenado_agua_red_no.TabIndex = 0
        Me.radio_sistema_llenado_agua_red_no.TabStop = True
        Me.radio_sistema_llenado_agua_red_no.Tag = "2"
        Me.radio_sistema_llenado_agua_red_no.Text = "No"
        '
        'radio_sistema_llenado_agua_red_si
        '
        Me.radio_sistema_llenado_agua_red_si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.radio_sistema_llenado_agua_red_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistema_llenado_agua_red_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistema_llenado_agua_red_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistema_llenado_agua_red_si.Location = New System.Drawing.Point(16, 42)
        Me.radio_sistema_llenado_agua_red_si.Name = "radio_sistema_llenado_agua_red_si"
        Me.radio_sistema_llenado_agua_red_si.sAdvertencia = "Control_advertencia103"
        Me.radio_sistema_llenado_agua_red_si.Size = New System.Drawing.Size(216, 17)
        Me.radio_sistema_llenado_agua_red_si.TabIndex = 1
        Me.radio_sistema_llenado_agua_red_si.Tag = "1"
        Me.radio_sistema_llenado_agua_red_si.Text = "Si"
        '
        'TransPanel135
        '
        Me.TransPanel135.Alto_fijo = 116
        Me.TransPanel135.Ancho_fijo = 370
        Me.TransPanel135.Controls.Add(Me.Groupb125)
        Me.TransPanel135.DATO10 = Nothing
        Me.TransPanel135.DATO11 = Nothing
        Me.TransPanel135.DATO11a = Nothing
        Me.TransPanel135.DATO12 = Nothing
        Me.TransPanel135.DATO3 = Nothing
        Me.TransPanel135.DATO8 = Nothing
        Me.TransPanel135.DATO9 = Nothing
        Me.TransPanel135.Location = New System.Drawing.Point(426, 72)
        Me.TransPanel135.Name = "TransPanel135"
        Me.TransPanel135.Size = New System.Drawing.Size(370, 116)
        Me.TransPanel135.TabIndex = 137
        '
        'Groupb125
        '
        Me.Groupb125.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb125.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb125.Controls.Add(Me.Control_advertencia102)
        Me.Groupb125.Controls.Add(Me.Label740)
        Me.Groupb125.Controls.Add(Me.radio_sistema_llenado_anticongelante_si_relleno_manual_no)
        Me.Groupb125.Controls.Add(Me.radio_sistema_llenado_anticongelante_si_relleno_manual_si)
        Me.Groupb125.Location = New System.Drawing.Point(0, -8)
        Me.Groupb125.Name = "Groupb125"
        Me.Groupb125.Size = New System.Drawing.Size(368, 120)
        Me.Groupb125.TabIndex = 135
        Me.Groupb125.TabStop = False
        Me.Groupb125.Text = Nothing
        '
        'Control_advertencia102
        '
        Me.Control_advertencia102.BackColor = System.Drawing.Color.White
        Me.Control_advertencia102.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia102.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia102.Location = New System.Drawing.Point(312, 84)
        Me.Control_advertencia102.mensaxe = "Las instalaciones que requieran anticongelante deben incluir un sistema que permit" & _
        "a el relleno manual del mismo (apartado 3.4.9.3 – HE4)"
        Me.Control_advertencia102.Name = "Control_advertencia102"
        Me.Control_advertencia102.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia102.TabIndex = 208
        Me.Control_advertencia102.Visible = False
        '
        'Label740
        '
        Me.Label740.Location = New System.Drawing.Point(8, 16)
        Me.Label740.Name = "Label740"
        Me.Label740.Size = New System.Drawing.Size(352, 32)
        Me.Label740.TabIndex = 51
        Me.Label740.Text = "¿Se incluye un sistema que permite el relleno manual del anticongelante?"
        '
        'radio_sistema_llenado_anticongelante_si_relleno_manual_no
        '
        Me.radio_sistema_llenado_anticongelante_si_relleno_manual_no.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.radio_sistema_llenado_anticongelante_si_relleno_manual_no.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistema_llenado_anticongelante_si_relleno_manual_no.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistema_llenado_anticongelante_si_relleno_manual_no.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistema_llenado_anticongelante_si_relleno_manual_no.Location = New System.Drawing.Point(16, 94)
        Me.radio_sistema_llenado_anticongelante_si_relleno_manual_no.Name = "radio_sistema_llenado_anticongelante_si_relleno_manual_no"
        Me.radio_sistema_llenado_anticongelante_si_relleno_manual_no.sAdvertencia = "Control_advertencia102"
        Me.radio_sistema_llenado_anticongelante_si_relleno_manual_no.Size = New System.Drawing.Size(216, 17)
        Me.radio_sistema_llenado_anticongelante_si_relleno_manual_no.TabIndex = 0
        Me.radio_sistema_llenado_anticongelante_si_relleno_manual_no.Tag = "2"
        Me.radio_sistema_llenado_anticongelante_si_relleno_manual_no.Text = "No"
        '
        'radio_sistema_llenado_anticongelante_si_relleno_manual_si
        '
        Me.radio_sistema_llenado_anticongelante_si_relleno_manual_si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.radio_sistema_llenado_anticongelante_si_relleno_manual_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistema_llenado_anticongelante_si_relleno_manual_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistema_llenado_anticongelante_si_relleno_manual_si.Checked = True
        Me.radio_sistema_llenado_anticongelante_si_relleno_manual_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistema_llenado_anticongelante_si_relleno_manual_si.Location = New System.Drawing.Point(16, 78)
        Me.radio_sistema_llenado_anticongelante_si_relleno_manual_si.Name = "radio_sistema_llenado_anticongelante_si_relleno_manual_si"
        Me.radio_sistema_llenado_anticongelante_si_relleno_manual_si.Size = New System.Drawing.Size(216, 17)
        Me.radio_sistema_llenado_anticongelante_si_relleno_manual_si.TabIndex = 1
        Me.radio_sistema_llenado_anticongelante_si_relleno_manual_si.TabStop = True
        Me.radio_sistema_llenado_anticongelante_si_relleno_manual_si.Tag = "1"
        Me.radio_sistema_llenado_anticongelante_si_relleno_manual_si.Text = "Si"
        '
        'pnl_HE_Seccion4_43
        '
        Me.pnl_HE_Seccion4_43.Controls.Add(Me.TransPanel_sistema_llenado_ninguna_opcion)
        Me.pnl_HE_Seccion4_43.Controls.Add(Me.Groupb134)
        Me.pnl_HE_Seccion4_43.Controls.Add(Me.Groupb126)
        Me.pnl_HE_Seccion4_43.Controls.Add(Me.Label744)
        Me.pnl_HE_Seccion4_43.Controls.Add(Me.Groupb137)
        Me.pnl_HE_Seccion4_43.Controls.Add(Me.TransPanel_sistema_llenado_alguna_opcion)
        Me.pnl_HE_Seccion4_43.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.pnl_HE_Seccion4_43.Location = New System.Drawing.Point(16, 32)
        Me.pnl_HE_Seccion4_43.Name = "pnl_HE_Seccion4_43"
        Me.pnl_HE_Seccion4_43.Size = New System.Drawing.Size(808, 520)
        Me.pnl_HE_Seccion4_43.TabIndex = 524
        Me.pnl_HE_Seccion4_43.Visible = False
        '
        'TransPanel_sistema_llenado_ninguna_opcion
        '
        Me.TransPanel_sistema_llenado_ninguna_opcion.Alto_fijo = 156
        Me.TransPanel_sistema_llenado_ninguna_opcion.Ancho_fijo = 782
        Me.TransPanel_sistema_llenado_ninguna_opcion.Controls.Add(Me.Groupb136)
        Me.TransPanel_sistema_llenado_ninguna_opcion.Controls.Add(Me.TransPanel_sistema_llenado_ninguna_opcion_manual)
        Me.TransPanel_sistema_llenado_ninguna_opcion.DATO10 = Nothing
        Me.TransPanel_sistema_llenado_ninguna_opcion.DATO11 = Nothing
        Me.TransPanel_sistema_llenado_ninguna_opcion.DATO11a = Nothing
        Me.TransPanel_sistema_llenado_ninguna_opcion.DATO12 = Nothing
        Me.TransPanel_sistema_llenado_ninguna_opcion.DATO3 = Nothing
        Me.TransPanel_sistema_llenado_ninguna_opcion.DATO8 = Nothing
        Me.TransPanel_sistema_llenado_ninguna_opcion.DATO9 = Nothing
        Me.TransPanel_sistema_llenado_ninguna_opcion.Location = New System.Drawing.Point(20, 254)
        Me.TransPanel_sistema_llenado_ninguna_opcion.Name = "TransPanel_sistema_llenado_ninguna_opcion"
    End Sub

End Class
