Partial Class Form_DB_HE
    Inherits formulario_resx.form_resx

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart37()
        Me.ctr_advertencia_alta_murosN.Location = New System.Drawing.Point(460, 72)
        Me.ctr_advertencia_alta_murosN.mensaxe = "La transmitancia límite deberá ser mayor o igual a la transmitancia media"
        Me.ctr_advertencia_alta_murosN.Name = "ctr_advertencia_alta_murosN"
        Me.ctr_advertencia_alta_murosN.Size = New System.Drawing.Size(24, 24)
        Me.ctr_advertencia_alta_murosN.TabIndex = 219
        Me.TPanel_Caracteristicas1_AltaCarga.Alto_fijo = 396
        Me.TPanel_Caracteristicas1_AltaCarga.Ancho_fijo = 212
        Me.TPanel_Caracteristicas1_AltaCarga.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_Caracteristicas1_AltaCarga.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TPanel_Caracteristicas1_AltaCarga.Controls.Add(Me.lb_nome_peche_1_alta)
        Me.TPanel_Caracteristicas1_AltaCarga.Controls.Add(Me.link_nome_peche_1_alta)
        Me.TPanel_Caracteristicas1_AltaCarga.Controls.Add(Me.tbSumTransmitancias1_alta)
        Me.TPanel_Caracteristicas1_AltaCarga.Controls.Add(Me.tbTransmitancia1_alta)
        Me.TPanel_Caracteristicas1_AltaCarga.Controls.Add(Me.tbArea1_alta)
        Me.TPanel_Caracteristicas1_AltaCarga.Controls.Add(Me.Label225)
        Me.TPanel_Caracteristicas1_AltaCarga.Controls.Add(Me.Label226)
        Me.TPanel_Caracteristicas1_AltaCarga.Controls.Add(Me.Label227)
        Me.TPanel_Caracteristicas1_AltaCarga.Controls.Add(Me.Label228)
        Me.TPanel_Caracteristicas1_AltaCarga.DATO10 = Nothing
        Me.TPanel_Caracteristicas1_AltaCarga.DATO11 = Nothing
        Me.TPanel_Caracteristicas1_AltaCarga.DATO11a = Nothing
        Me.TPanel_Caracteristicas1_AltaCarga.DATO12 = Nothing
        Me.TPanel_Caracteristicas1_AltaCarga.DATO3 = Nothing
        Me.TPanel_Caracteristicas1_AltaCarga.DATO8 = Nothing
        Me.TPanel_Caracteristicas1_AltaCarga.DATO9 = Nothing
        Me.TPanel_Caracteristicas1_AltaCarga.Location = New System.Drawing.Point(584, 108)
        Me.TPanel_Caracteristicas1_AltaCarga.Name = "TPanel_Caracteristicas1_AltaCarga"
        Me.TPanel_Caracteristicas1_AltaCarga.Size = New System.Drawing.Size(212, 408)
        Me.TPanel_Caracteristicas1_AltaCarga.TabIndex = 189
        '
        'lb_nome_peche_1_alta
        '
        Me.lb_nome_peche_1_alta.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_nome_peche_1_alta.Location = New System.Drawing.Point(8, 28)
        Me.lb_nome_peche_1_alta.Name = "lb_nome_peche_1_alta"
        Me.lb_nome_peche_1_alta.Size = New System.Drawing.Size(196, 44)
        Me.lb_nome_peche_1_alta.TabIndex = 22
        '
        'link_nome_peche_1_alta
        '
        Me.link_nome_peche_1_alta.Location = New System.Drawing.Point(104, 8)
        Me.link_nome_peche_1_alta.Name = "link_nome_peche_1_alta"
        Me.link_nome_peche_1_alta.Size = New System.Drawing.Size(100, 16)
        Me.link_nome_peche_1_alta.TabIndex = 20
        Me.link_nome_peche_1_alta.TabStop = True
        Me.link_nome_peche_1_alta.Text = "Seleccionar"
        '
        'tbSumTransmitancias1_alta
        '
        Me.tbSumTransmitancias1_alta.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.tbSumTransmitancias1_alta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbSumTransmitancias1_alta.Location = New System.Drawing.Point(8, 220)
        Me.tbSumTransmitancias1_alta.Name = "tbSumTransmitancias1_alta"
        Me.tbSumTransmitancias1_alta.ReadOnly = True
        Me.tbSumTransmitancias1_alta.Size = New System.Drawing.Size(88, 24)
        Me.tbSumTransmitancias1_alta.TabIndex = 19
        Me.tbSumTransmitancias1_alta.Text = ""
        '
        'tbTransmitancia1_alta
        '
        Me.tbTransmitancia1_alta.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.tbTransmitancia1_alta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbTransmitancia1_alta.Location = New System.Drawing.Point(8, 164)
        Me.tbTransmitancia1_alta.Name = "tbTransmitancia1_alta"
        Me.tbTransmitancia1_alta.ReadOnly = True
        Me.tbTransmitancia1_alta.Size = New System.Drawing.Size(88, 24)
        Me.tbTransmitancia1_alta.TabIndex = 18
        Me.tbTransmitancia1_alta.Text = ""
        '
        'tbArea1_alta
        '
        Me.tbArea1_alta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbArea1_alta.Location = New System.Drawing.Point(8, 108)
        Me.tbArea1_alta.Name = "tbArea1_alta"
        Me.tbArea1_alta.Size = New System.Drawing.Size(88, 24)
        Me.tbArea1_alta.TabIndex = 17
        Me.tbArea1_alta.Text = ""
        '
        'Label225
        '
        Me.Label225.BackColor = System.Drawing.Color.Transparent
        Me.Label225.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label225.Location = New System.Drawing.Point(8, 84)
        Me.Label225.Name = "Label225"
        Me.Label225.Size = New System.Drawing.Size(88, 24)
        Me.Label225.TabIndex = 123
        Me.Label225.Text = "A (m²)"
        Me.Label225.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label226
        '
        Me.Label226.BackColor = System.Drawing.Color.Transparent
        Me.Label226.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label226.Location = New System.Drawing.Point(8, 4)
        Me.Label226.Name = "Label226"
        Me.Label226.Size = New System.Drawing.Size(96, 24)
        Me.Label226.TabIndex = 124
        Me.Label226.Text = "Cerramiento"
        Me.Label226.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label227
        '
        Me.Label227.BackColor = System.Drawing.Color.Transparent
        Me.Label227.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label227.Location = New System.Drawing.Point(-4, 140)
        Me.Label227.Name = "Label227"
        Me.Label227.Size = New System.Drawing.Size(104, 20)
        Me.Label227.TabIndex = 125
        Me.Label227.Text = "U (W/m²ºK)"
        Me.Label227.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label228
        '
        Me.Label228.BackColor = System.Drawing.Color.Transparent
        Me.Label228.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label228.Location = New System.Drawing.Point(12, 196)
        Me.Label228.Name = "Label228"
        Me.Label228.Size = New System.Drawing.Size(88, 24)
        Me.Label228.TabIndex = 126
        Me.Label228.Text = "A·U (W/ºK)"
        Me.Label228.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label229
        '
        Me.Label229.BackColor = System.Drawing.Color.Transparent
        Me.Label229.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label229.Location = New System.Drawing.Point(24, 60)
        Me.Label229.Name = "Label229"
        Me.Label229.Size = New System.Drawing.Size(88, 20)
        Me.Label229.TabIndex = 188
        Me.Label229.Text = "Nome"
        Me.Label229.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label230
        '
        Me.Label230.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label230.Location = New System.Drawing.Point(20, 80)
        Me.Label230.Name = "Label230"
        Me.Label230.Size = New System.Drawing.Size(108, 20)
        Me.Label230.TabIndex = 187
        Me.Label230.Text = "MUROS. "
        '
        'Label231
        '
        Me.Label231.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label231.Location = New System.Drawing.Point(16, 40)
        Me.Label231.Name = "Label231"
        Me.Label231.Size = New System.Drawing.Size(676, 24)
        Me.Label231.TabIndex = 183
        Me.Label231.Text = "Ficha justificativa de la opción simplificada . Zonas de alta carga térmica"
        '
        'Label234
        '
        Me.Label234.BackColor = System.Drawing.Color.Transparent
        Me.Label234.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label234.Location = New System.Drawing.Point(264, 60)
        Me.Label234.Name = "Label234"
        Me.Label234.Size = New System.Drawing.Size(96, 20)
        Me.Label234.TabIndex = 184
        Me.Label234.Text = "Tipos"
        Me.Label234.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label215
        '
        Me.Label215.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label215.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label215.Location = New System.Drawing.Point(12, 8)
        Me.Label215.Name = "Label215"
        Me.Label215.Size = New System.Drawing.Size(780, 28)
        Me.Label215.TabIndex = 120
        Me.Label215.Text = "Sección HE 1. Limitación de demanda energética"
        Me.Label215.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnl_HE_Seccion1_12
        '
        Me.pnl_HE_Seccion1_12.Controls.Add(Me.Label130)
        Me.pnl_HE_Seccion1_12.Controls.Add(Me.Label437)
        Me.pnl_HE_Seccion1_12.Controls.Add(Me.Label438)
        Me.pnl_HE_Seccion1_12.Controls.Add(Me.Label439)
        Me.pnl_HE_Seccion1_12.Controls.Add(Me.Label440)
        Me.pnl_HE_Seccion1_12.Controls.Add(Me.Label441)
        Me.pnl_HE_Seccion1_12.Controls.Add(Me.Label442)
        Me.pnl_HE_Seccion1_12.Controls.Add(Me.Label443)
        Me.pnl_HE_Seccion1_12.Controls.Add(Me.Label189)
        Me.pnl_HE_Seccion1_12.Controls.Add(Me.Label129)
        Me.pnl_HE_Seccion1_12.Controls.Add(Me.Label186)
        Me.pnl_HE_Seccion1_12.Controls.Add(Me.Label187)
        Me.pnl_HE_Seccion1_12.Controls.Add(Me.Label188)
        Me.pnl_HE_Seccion1_12.Controls.Add(Me.TransPanel6)
        Me.pnl_HE_Seccion1_12.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.pnl_HE_Seccion1_12.Location = New System.Drawing.Point(20, 32)
        Me.pnl_HE_Seccion1_12.Name = "pnl_HE_Seccion1_12"
        Me.pnl_HE_Seccion1_12.Size = New System.Drawing.Size(808, 532)
        Me.pnl_HE_Seccion1_12.TabIndex = 451
        Me.pnl_HE_Seccion1_12.Visible = False
        '
        'Label130
        '
        Me.Label130.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label130.Location = New System.Drawing.Point(716, 84)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(44, 16)
        Me.Label130.TabIndex = 198
        Me.Label130.Text = "Capa 7"
        '
        'Label437
        '
        Me.Label437.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label437.Location = New System.Drawing.Point(668, 84)
        Me.Label437.Name = "Label437"
        Me.Label437.Size = New System.Drawing.Size(44, 16)
        Me.Label437.TabIndex = 197
        Me.Label437.Text = "Capa 6"
        '
        'Label438
        '
        Me.Label438.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label438.Location = New System.Drawing.Point(620, 84)
        Me.Label438.Name = "Label438"
        Me.Label438.Size = New System.Drawing.Size(44, 16)
        Me.Label438.TabIndex = 196
        Me.Label438.Text = "Capa 5"
        '
        'Label439
        '
        Me.Label439.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label439.Location = New System.Drawing.Point(572, 84)
        Me.Label439.Name = "Label439"
        Me.Label439.Size = New System.Drawing.Size(44, 16)
        Me.Label439.TabIndex = 195
        Me.Label439.Text = "Capa 4"
        '
        'Label440
        '
        Me.Label440.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label440.Location = New System.Drawing.Point(524, 84)
        Me.Label440.Name = "Label440"
        Me.Label440.Size = New System.Drawing.Size(44, 16)
        Me.Label440.TabIndex = 194
        Me.Label440.Text = "Capa 3"
        '
        'Label441
        '
        Me.Label441.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label441.Location = New System.Drawing.Point(476, 84)
        Me.Label441.Name = "Label441"
        Me.Label441.Size = New System.Drawing.Size(44, 16)
        Me.Label441.TabIndex = 193
        Me.Label441.Text = "Capa 2"
        '
        'Label442
        '
        Me.Label442.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label442.Location = New System.Drawing.Point(428, 84)
        Me.Label442.Name = "Label442"
        Me.Label442.Size = New System.Drawing.Size(44, 16)
        Me.Label442.TabIndex = 192
        Me.Label442.Text = "Capa 1"
        '
        'Label443
        '
        Me.Label443.BackColor = System.Drawing.Color.White
        Me.Label443.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label443.Location = New System.Drawing.Point(372, 68)
        Me.Label443.Name = "Label443"
        Me.Label443.Size = New System.Drawing.Size(408, 16)
        Me.Label443.TabIndex = 191
        Me.Label443.Text = "Condensaciones intersticiales"
        Me.Label443.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label189
        '
        Me.Label189.BackColor = System.Drawing.Color.White
        Me.Label189.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label189.Location = New System.Drawing.Point(152, 60)
        Me.Label189.Name = "Label189"
        Me.Label189.Size = New System.Drawing.Size(108, 40)
        Me.Label189.TabIndex = 122
        Me.Label189.Text = "Clase de higrometría"
        Me.Label189.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label129
        '
        Me.Label129.BackColor = System.Drawing.Color.White
        Me.Label129.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label129.Location = New System.Drawing.Point(260, 60)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(116, 40)
        Me.Label129.TabIndex = 178
        Me.Label129.Text = "Condensaciones superficiales"
        Me.Label129.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label186
        '
        Me.Label186.BackColor = System.Drawing.Color.White
        Me.Label186.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label186.Location = New System.Drawing.Point(16, 60)
        Me.Label186.Name = "Label186"
        Me.Label186.Size = New System.Drawing.Size(140, 40)
        Me.Label186.TabIndex = 149
        Me.Label186.Text = "Tipos"
        Me.Label186.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label187
        '
        Me.Label187.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label187.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label187.Location = New System.Drawing.Point(12, 8)
        Me.Label187.Name = "Label187"
        Me.Label187.Size = New System.Drawing.Size(780, 28)
        Me.Label187.TabIndex = 120
        Me.Label187.Text = "Sección HE 1. Limitación de demanda energética"
        Me.Label187.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label188
        '
        Me.Label188.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label188.Location = New System.Drawing.Point(16, 40)
        Me.Label188.Name = "Label188"
        Me.Label188.Size = New System.Drawing.Size(608, 24)
        Me.Label188.TabIndex = 51
        Me.Label188.Text = "CONFORMIDAD- Condensaciones. Zonas de baja carga térmica"
        '
        'TransPanel6
        '
        Me.TransPanel6.Alto_fijo = 388
        Me.TransPanel6.Ancho_fijo = 212
        Me.TransPanel6.BackColor = System.Drawing.Color.White
        Me.TransPanel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TransPanel6.Controls.Add(Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa1)
        Me.TransPanel6.Controls.Add(Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa2)
        Me.TransPanel6.Controls.Add(Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa3)
        Me.TransPanel6.Controls.Add(Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa4)
        Me.TransPanel6.Controls.Add(Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa5)
        Me.TransPanel6.Controls.Add(Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa6)
        Me.TransPanel6.Controls.Add(Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa7)
        Me.TransPanel6.Controls.Add(Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa8)
        Me.TransPanel6.DATO10 = Nothing
        Me.TransPanel6.DATO11 = Nothing
        Me.TransPanel6.DATO11a = Nothing
        Me.TransPanel6.DATO12 = Nothing
        Me.TransPanel6.DATO3 = Nothing
        Me.TransPanel6.DATO8 = Nothing
        Me.TransPanel6.DATO9 = Nothing
        Me.TransPanel6.Location = New System.Drawing.Point(8, 100)
        Me.TransPanel6.Name = "TransPanel6"
        Me.TransPanel6.Size = New System.Drawing.Size(772, 424)
        Me.TransPanel6.TabIndex = 176
        '
        'Control_DB_HE_ficha_condensaciones_paramentos_baixa1
        '
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa1.BackColor = System.Drawing.Color.White
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa1.conexionP = Nothing
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa1.Frsi = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa1.Frsmin = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa1.Higrotermia = Nothing
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa1.Location = New System.Drawing.Point(4, 0)
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa1.Name = "Control_DB_HE_ficha_condensaciones_paramentos_baixa1"
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa1.Pn_1 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa1.Pn_2 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa1.Pn_3 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa1.Pn_4 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa1.Pn_5 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa1.Pn_6 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa1.Pn_7 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa1.Psat_1 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa1.Psat_2 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa1.Psat_3 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa1.Psat_4 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa1.Psat_5 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa1.Psat_6 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa1.Psat_7 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa1.Size = New System.Drawing.Size(764, 56)
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa1.TabIndex = 12
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa1.Tag = "1"
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa1.Tipo = Nothing
        '
        'Control_DB_HE_ficha_condensaciones_paramentos_baixa2
        '
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa2.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa2.conexionP = Nothing
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa2.Frsi = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa2.Frsmin = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa2.Higrotermia = Nothing
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa2.Location = New System.Drawing.Point(4, 52)
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa2.Name = "Control_DB_HE_ficha_condensaciones_paramentos_baixa2"
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa2.Pn_1 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa2.Pn_2 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa2.Pn_3 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa2.Pn_4 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa2.Pn_5 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa2.Pn_6 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa2.Pn_7 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa2.Psat_1 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa2.Psat_2 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa2.Psat_3 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa2.Psat_4 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa2.Psat_5 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa2.Psat_6 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa2.Psat_7 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa2.Size = New System.Drawing.Size(764, 56)
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa2.TabIndex = 13
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa2.Tag = "2"
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa2.Tipo = Nothing
        '
        'Control_DB_HE_ficha_condensaciones_paramentos_baixa3
        '
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa3.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa3.conexionP = Nothing
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa3.Frsi = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa3.Frsmin = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa3.Higrotermia = Nothing
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa3.Location = New System.Drawing.Point(4, 104)
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa3.Name = "Control_DB_HE_ficha_condensaciones_paramentos_baixa3"
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa3.Pn_1 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa3.Pn_2 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa3.Pn_3 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa3.Pn_4 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa3.Pn_5 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa3.Pn_6 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa3.Pn_7 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa3.Psat_1 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa3.Psat_2 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa3.Psat_3 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa3.Psat_4 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa3.Psat_5 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa3.Psat_6 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa3.Psat_7 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa3.Size = New System.Drawing.Size(764, 56)
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa3.TabIndex = 10
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa3.Tag = "3"
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa3.Tipo = Nothing
        '
        'Control_DB_HE_ficha_condensaciones_paramentos_baixa4
        '
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa4.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa4.conexionP = Nothing
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa4.Frsi = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa4.Frsmin = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa4.Higrotermia = Nothing
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa4.Location = New System.Drawing.Point(4, 156)
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa4.Name = "Control_DB_HE_ficha_condensaciones_paramentos_baixa4"
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa4.Pn_1 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa4.Pn_2 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa4.Pn_3 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa4.Pn_4 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa4.Pn_5 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa4.Pn_6 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa4.Pn_7 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa4.Psat_1 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa4.Psat_2 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa4.Psat_3 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa4.Psat_4 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa4.Psat_5 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa4.Psat_6 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa4.Psat_7 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa4.Size = New System.Drawing.Size(764, 56)
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa4.TabIndex = 11
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa4.Tag = "4"
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa4.Tipo = Nothing
        '
        'Control_DB_HE_ficha_condensaciones_paramentos_baixa5
        '
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa5.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa5.conexionP = Nothing
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa5.Frsi = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa5.Frsmin = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa5.Higrotermia = Nothing
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa5.Location = New System.Drawing.Point(4, 208)
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa5.Name = "Control_DB_HE_ficha_condensaciones_paramentos_baixa5"
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa5.Pn_1 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa5.Pn_2 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa5.Pn_3 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa5.Pn_4 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa5.Pn_5 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa5.Pn_6 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa5.Pn_7 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa5.Psat_1 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa5.Psat_2 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa5.Psat_3 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa5.Psat_4 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa5.Psat_5 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa5.Psat_6 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa5.Psat_7 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa5.Size = New System.Drawing.Size(764, 56)
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa5.TabIndex = 8
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa5.Tag = "5"
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa5.Tipo = Nothing
        '
        'Control_DB_HE_ficha_condensaciones_paramentos_baixa6
        '
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa6.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa6.conexionP = Nothing
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa6.Frsi = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa6.Frsmin = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa6.Higrotermia = Nothing
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa6.Location = New System.Drawing.Point(4, 260)
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa6.Name = "Control_DB_HE_ficha_condensaciones_paramentos_baixa6"
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa6.Pn_1 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa6.Pn_2 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa6.Pn_3 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa6.Pn_4 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa6.Pn_5 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa6.Pn_6 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa6.Pn_7 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa6.Psat_1 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa6.Psat_2 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa6.Psat_3 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa6.Psat_4 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa6.Psat_5 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa6.Psat_6 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa6.Psat_7 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa6.Size = New System.Drawing.Size(764, 56)
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa6.TabIndex = 9
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa6.Tag = "6"
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa6.Tipo = Nothing
        '
        'Control_DB_HE_ficha_condensaciones_paramentos_baixa7
        '
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa7.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa7.conexionP = Nothing
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa7.Frsi = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa7.Frsmin = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa7.Higrotermia = Nothing
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa7.Location = New System.Drawing.Point(4, 312)
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa7.Name = "Control_DB_HE_ficha_condensaciones_paramentos_baixa7"
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa7.Pn_1 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa7.Pn_2 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa7.Pn_3 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa7.Pn_4 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa7.Pn_5 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa7.Pn_6 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa7.Pn_7 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa7.Psat_1 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa7.Psat_2 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa7.Psat_3 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa7.Psat_4 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa7.Psat_5 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa7.Psat_6 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa7.Psat_7 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa7.Size = New System.Drawing.Size(764, 56)
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa7.TabIndex = 6
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa7.Tag = "7"
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa7.Tipo = Nothing
        '
        'Control_DB_HE_ficha_condensaciones_paramentos_baixa8
        '
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa8.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa8.conexionP = Nothing
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa8.Frsi = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa8.Frsmin = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa8.Higrotermia = Nothing
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa8.Location = New System.Drawing.Point(4, 364)
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa8.Name = "Control_DB_HE_ficha_condensaciones_paramentos_baixa8"
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa8.Pn_1 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa8.Pn_2 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa8.Pn_3 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa8.Pn_4 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa8.Pn_5 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa8.Pn_6 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa8.Pn_7 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa8.Psat_1 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa8.Psat_2 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa8.Psat_3 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa8.Psat_4 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa8.Psat_5 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa8.Psat_6 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa8.Psat_7 = 0
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa8.Size = New System.Drawing.Size(764, 56)
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa8.TabIndex = 7
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa8.Tag = "8"
        Me.Control_DB_HE_ficha_condensaciones_paramentos_baixa8.Tipo = Nothing
        '
        'pnl_HE_Seccion1_11
        '
        Me.pnl_HE_Seccion1_11.Controls.Add(Me.ctr_advertencia_max_baja9)
        Me.pnl_HE_Seccion1_11.Controls.Add(Me.ctr_advertencia_max_baja1)
        Me.pnl_HE_Seccion1_11.Controls.Add(Me.ctr_advertencia_max_baja2)
        Me.pnl_HE_Seccion1_11.Controls.Add(Me.ctr_advertencia_max_baja3)
        Me.pnl_HE_Seccion1_11.Controls.Add(Me.ctr_advertencia_max_baja4)
        Me.pnl_HE_Seccion1_11.Controls.Add(Me.ctr_advertencia_max_baja5)
        Me.pnl_HE_Seccion1_11.Controls.Add(Me.ctr_advertencia_max_baja6)
        Me.pnl_HE_Seccion1_11.Controls.Add(Me.ctr_advertencia_max_baja7)
        Me.pnl_HE_Seccion1_11.Controls.Add(Me.ctr_advertencia_max_baja8)
        Me.pnl_HE_Seccion1_11.Controls.Add(Me.TransPanel5)
        Me.pnl_HE_Seccion1_11.Controls.Add(Me.Label118)
        Me.pnl_HE_Seccion1_11.Controls.Add(Me.Label119)
        Me.pnl_HE_Seccion1_11.Controls.Add(Me.Label143)
        Me.pnl_HE_Seccion1_11.Controls.Add(Me.Label145)
        Me.pnl_HE_Seccion1_11.Controls.Add(Me.Label146)
        Me.pnl_HE_Seccion1_11.Controls.Add(Me.Label148)
        Me.pnl_HE_Seccion1_11.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.pnl_HE_Seccion1_11.Location = New System.Drawing.Point(20, 32)
        Me.pnl_HE_Seccion1_11.Name = "pnl_HE_Seccion1_11"
        Me.pnl_HE_Seccion1_11.Size = New System.Drawing.Size(808, 524)
        Me.pnl_HE_Seccion1_11.TabIndex = 450
        Me.pnl_HE_Seccion1_11.Visible = False
        '
        'ctr_advertencia_max_baja9
        '
        Me.ctr_advertencia_max_baja9.BackColor = System.Drawing.Color.White
        Me.ctr_advertencia_max_baja9.CorDeFondo = System.Drawing.Color.White
        Me.ctr_advertencia_max_baja9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ctr_advertencia_max_baja9.Location = New System.Drawing.Point(740, 452)
        Me.ctr_advertencia_max_baja9.mensaxe = "La transmitancia límite deberá ser mayor o igual a la transmitancia media"
        Me.ctr_advertencia_max_baja9.Name = "ctr_advertencia_max_baja9"
        Me.ctr_advertencia_max_baja9.Size = New System.Drawing.Size(24, 24)
        Me.ctr_advertencia_max_baja9.TabIndex = 238
        Me.ctr_advertencia_max_baja9.Visible = False
        '
        'ctr_advertencia_max_baja1
        '
        Me.ctr_advertencia_max_baja1.BackColor = System.Drawing.Color.White
        Me.ctr_advertencia_max_baja1.CorDeFondo = System.Drawing.Color.White
        Me.ctr_advertencia_max_baja1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ctr_advertencia_max_baja1.Location = New System.Drawing.Point(740, 140)
        Me.ctr_advertencia_max_baja1.mensaxe = "La transmitancia límite deberá ser mayor o igual a la transmitancia media"
        Me.ctr_advertencia_max_baja1.Name = "ctr_advertencia_max_baja1"
        Me.ctr_advertencia_max_baja1.Size = New System.Drawing.Size(24, 24)
        Me.ctr_advertencia_max_baja1.TabIndex = 237
        Me.ctr_advertencia_max_baja1.Visible = False
        '
        'ctr_advertencia_max_baja2
        '
        Me.ctr_advertencia_max_baja2.BackColor = System.Drawing.Color.White
        Me.ctr_advertencia_max_baja2.CorDeFondo = System.Drawing.Color.White
        Me.ctr_advertencia_max_baja2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ctr_advertencia_max_baja2.Location = New System.Drawing.Point(740, 184)
        Me.ctr_advertencia_max_baja2.mensaxe = "La transmitancia límite deberá ser mayor o igual a la transmitancia media"
        Me.ctr_advertencia_max_baja2.Name = "ctr_advertencia_max_baja2"
        Me.ctr_advertencia_max_baja2.Size = New System.Drawing.Size(24, 24)
        Me.ctr_advertencia_max_baja2.TabIndex = 236
        Me.ctr_advertencia_max_baja2.Visible = False
        '
        'ctr_advertencia_max_baja3
        '
        Me.ctr_advertencia_max_baja3.BackColor = System.Drawing.Color.White
        Me.ctr_advertencia_max_baja3.CorDeFondo = System.Drawing.Color.White
        Me.ctr_advertencia_max_baja3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ctr_advertencia_max_baja3.Location = New System.Drawing.Point(740, 232)
        Me.ctr_advertencia_max_baja3.mensaxe = "La transmitancia límite deberá ser mayor o igual a la transmitancia media"
        Me.ctr_advertencia_max_baja3.Name = "ctr_advertencia_max_baja3"
        Me.ctr_advertencia_max_baja3.Size = New System.Drawing.Size(24, 24)
        Me.ctr_advertencia_max_baja3.TabIndex = 235
        Me.ctr_advertencia_max_baja3.Visible = False
        '
        'ctr_advertencia_max_baja4
        '
        Me.ctr_advertencia_max_baja4.BackColor = System.Drawing.Color.White
        Me.ctr_advertencia_max_baja4.CorDeFondo = System.Drawing.Color.White
        Me.ctr_advertencia_max_baja4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ctr_advertencia_max_baja4.Location = New System.Drawing.Point(740, 264)
        Me.ctr_advertencia_max_baja4.mensaxe = "La transmitancia límite deberá ser mayor o igual a la transmitancia media"
        Me.ctr_advertencia_max_baja4.Name = "ctr_advertencia_max_baja4"
        Me.ctr_advertencia_max_baja4.Size = New System.Drawing.Size(24, 24)
        Me.ctr_advertencia_max_baja4.TabIndex = 234
        Me.ctr_advertencia_max_baja4.Visible = False
        '
        'ctr_advertencia_max_baja5
        '
        Me.ctr_advertencia_max_baja5.BackColor = System.Drawing.Color.White
        Me.ctr_advertencia_max_baja5.CorDeFondo = System.Drawing.Color.White
        Me.ctr_advertencia_max_baja5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ctr_advertencia_max_baja5.Location = New System.Drawing.Point(740, 296)
        Me.ctr_advertencia_max_baja5.mensaxe = "La transmitancia límite deberá ser mayor o igual a la transmitancia media"
        Me.ctr_advertencia_max_baja5.Name = "ctr_advertencia_max_baja5"
        Me.ctr_advertencia_max_baja5.Size = New System.Drawing.Size(24, 24)
        Me.ctr_advertencia_max_baja5.TabIndex = 233
        Me.ctr_advertencia_max_baja5.Visible = False
        '
        'ctr_advertencia_max_baja6
        '
        Me.ctr_advertencia_max_baja6.BackColor = System.Drawing.Color.White
        Me.ctr_advertencia_max_baja6.CorDeFondo = System.Drawing.Color.White
        Me.ctr_advertencia_max_baja6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ctr_advertencia_max_baja6.Location = New System.Drawing.Point(740, 332)
        Me.ctr_advertencia_max_baja6.mensaxe = "La transmitancia límite deberá ser mayor o igual a la transmitancia media"
        Me.ctr_advertencia_max_baja6.Name = "ctr_advertencia_max_baja6"
        Me.ctr_advertencia_max_baja6.Size = New System.Drawing.Size(24, 24)
        Me.ctr_advertencia_max_baja6.TabIndex = 232
        Me.ctr_advertencia_max_baja6.Visible = False
        '
        'ctr_advertencia_max_baja7
        '
        Me.ctr_advertencia_max_baja7.BackColor = System.Drawing.Color.White
        Me.ctr_advertencia_max_baja7.CorDeFondo = System.Drawing.Color.White
        Me.ctr_advertencia_max_baja7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ctr_advertencia_max_baja7.Location = New System.Drawing.Point(740, 364)
        Me.ctr_advertencia_max_baja7.mensaxe = "La transmitancia límite deberá ser mayor o igual a la transmitancia media"
        Me.ctr_advertencia_max_baja7.Name = "ctr_advertencia_max_baja7"
        Me.ctr_advertencia_max_baja7.Size = New System.Drawing.Size(24, 24)
        Me.ctr_advertencia_max_baja7.TabIndex = 231
        Me.ctr_advertencia_max_baja7.Visible = False
        '
        'ctr_advertencia_max_baja8
        '
        Me.ctr_advertencia_max_baja8.BackColor = System.Drawing.Color.White
        Me.ctr_advertencia_max_baja8.CorDeFondo = System.Drawing.Color.White
        Me.ctr_advertencia_max_baja8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ctr_advertencia_max_baja8.Location = New System.Drawing.Point(740, 396)
        Me.ctr_advertencia_max_baja8.mensaxe = "La transmitancia límite deberá ser mayor o igual a la transmitancia media"
        Me.ctr_advertencia_max_baja8.Name = "ctr_advertencia_max_baja8"
        Me.ctr_advertencia_max_baja8.Size = New System.Drawing.Size(24, 24)
        Me.ctr_advertencia_max_baja8.TabIndex = 230
        Me.ctr_advertencia_max_baja8.Visible = False
        '
        'TransPanel5
        '
        Me.TransPanel5.Alto_fijo = 388
        Me.TransPanel5.Ancho_fijo = 212
    End Sub

End Class
