Partial Public Class Form_DB_HE
    Inherits formulario_resx.form_resx
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart24()
        Me.radio_sistema_acumulacion_solar_8_no.Size = New System.Drawing.Size(96, 20)
        Me.radio_sistema_acumulacion_solar_8_no.TabIndex = 0
        Me.radio_sistema_acumulacion_solar_8_no.TabStop = True
        Me.radio_sistema_acumulacion_solar_8_no.Tag = "2"
        Me.radio_sistema_acumulacion_solar_8_no.Text = "No"
        Me.radio_sistema_acumulacion_solar_8_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistema_acumulacion_solar_8_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistema_acumulacion_solar_8_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistema_acumulacion_solar_8_si.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radio_sistema_acumulacion_solar_8_si.Location = New System.Drawing.Point(16, 24)
        Me.radio_sistema_acumulacion_solar_8_si.Name = "radio_sistema_acumulacion_solar_8_si"
        Me.radio_sistema_acumulacion_solar_8_si.sAdvertencia = "Control_advertencia31"
        Me.radio_sistema_acumulacion_solar_8_si.Size = New System.Drawing.Size(96, 20)
        Me.radio_sistema_acumulacion_solar_8_si.TabIndex = 1
        Me.radio_sistema_acumulacion_solar_8_si.Tag = "1"
        Me.radio_sistema_acumulacion_solar_8_si.Text = "Si"
        Me.pnl_HE_Seccion4_17.Controls.Add(Me.Label545)
        Me.pnl_HE_Seccion4_17.Controls.Add(Me.Groupb31)
        Me.pnl_HE_Seccion4_17.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.pnl_HE_Seccion4_17.Location = New System.Drawing.Point(16, 32)
        Me.pnl_HE_Seccion4_17.Name = "pnl_HE_Seccion4_17"
        Me.pnl_HE_Seccion4_17.Size = New System.Drawing.Size(808, 532)
        Me.pnl_HE_Seccion4_17.TabIndex = 491
        Me.pnl_HE_Seccion4_17.Visible = False
        Me.Label545.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label545.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label545.Location = New System.Drawing.Point(14, 8)
        Me.Label545.Name = "Label545"
        Me.Label545.Size = New System.Drawing.Size(780, 28)
        Me.Label545.TabIndex = 169
        Me.Label545.Text = "Sección HE 4. Contribución solar mínima de agua caliente sanitaria.  Sistema de a" & _
            "cumulación solar (cont.)"
        Me.Label545.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Groupb31.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb31.Controls.Add(Me.TransPanel87)
        Me.Groupb31.Controls.Add(Me.TransPanel55)
        Me.Groupb31.Controls.Add(Me.TransPanel56)
        Me.Groupb31.Controls.Add(Me.TransPanel86)
        Me.Groupb31.Controls.Add(Me.radio_sistema_acumulacion_solar_niveles_noprefabricada_termicos)
        Me.Groupb31.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb31.Location = New System.Drawing.Point(14, 40)
        Me.Groupb31.Name = "Groupb31"
        Me.Groupb31.Size = New System.Drawing.Size(776, 488)
        Me.Groupb31.TabIndex = 168
        Me.Groupb31.TabStop = False
        Me.Groupb31.Text = "Sistema de acumulación solar"
        Me.TransPanel87.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TransPanel87.Controls.Add(Me.Control_advertencia30)
        Me.TransPanel87.Controls.Add(Me.Control_radio_flat145)
        Me.TransPanel87.Controls.Add(Me.radio_sistema_acumulacion_solar_6_si)
        Me.TransPanel87.Controls.Add(Me.Label556)
        Me.TransPanel87.DATO10 = Nothing
        Me.TransPanel87.DATO11 = Nothing
        Me.TransPanel87.DATO11a = Nothing
        Me.TransPanel87.DATO12 = Nothing
        Me.TransPanel87.DATO3 = Nothing
        Me.TransPanel87.DATO8 = Nothing
        Me.TransPanel87.DATO9 = Nothing
        Me.TransPanel87.Location = New System.Drawing.Point(16, 380)
        Me.TransPanel87.Name = "TransPanel87"
        Me.TransPanel87.Size = New System.Drawing.Size(364, 104)
        Me.TransPanel87.TabIndex = 169
        Me.Control_advertencia30.BackColor = System.Drawing.Color.White
        Me.Control_advertencia30.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia30.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia30.Location = New System.Drawing.Point(328, 76)
        Me.Control_advertencia30.mensaxe = ""
        Me.Control_advertencia30.Name = "Control_advertencia30"
        Me.Control_advertencia30.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia30.TabIndex = 159
        Me.Control_advertencia30.Visible = False
        Me.Control_radio_flat145.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Control_radio_flat145.ButtonColor = System.Drawing.SystemColors.Control
        Me.Control_radio_flat145.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Control_radio_flat145.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_radio_flat145.Location = New System.Drawing.Point(12, 80)
        Me.Control_radio_flat145.Name = "Control_radio_flat145"
        Me.Control_radio_flat145.sAdvertencia = "Control_advertencia30"
        Me.Control_radio_flat145.Size = New System.Drawing.Size(148, 20)
        Me.Control_radio_flat145.TabIndex = 0
        Me.Control_radio_flat145.Tag = "2"
        Me.Control_radio_flat145.Text = "No"
        Me.radio_sistema_acumulacion_solar_6_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistema_acumulacion_solar_6_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistema_acumulacion_solar_6_si.Checked = True
        Me.radio_sistema_acumulacion_solar_6_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistema_acumulacion_solar_6_si.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radio_sistema_acumulacion_solar_6_si.Location = New System.Drawing.Point(12, 60)
        Me.radio_sistema_acumulacion_solar_6_si.Name = "radio_sistema_acumulacion_solar_6_si"
        Me.radio_sistema_acumulacion_solar_6_si.Size = New System.Drawing.Size(148, 20)
        Me.radio_sistema_acumulacion_solar_6_si.TabIndex = 1
        Me.radio_sistema_acumulacion_solar_6_si.TabStop = True
        Me.radio_sistema_acumulacion_solar_6_si.Tag = "1"
        Me.radio_sistema_acumulacion_solar_6_si.Text = "Si"
        Me.Label556.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label556.Location = New System.Drawing.Point(4, 0)
        Me.Label556.Name = "Label556"
        Me.Label556.Size = New System.Drawing.Size(364, 64)
        Me.Label556.TabIndex = 51
        Me.Label556.Text = "¿Los acumuladores de los sistemas grandes a medida llevarán válvulas de corte u o" & _
            "tros sistemas adecuados para cortar flujos al exterior del depósito no intencion" & _
            "ados en caso de daños del sistema?"
        Me.TransPanel55.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TransPanel55.Controls.Add(Me.Control_advertencia29)
        Me.TransPanel55.Controls.Add(Me.Control_radio_flat87)
        Me.TransPanel55.Controls.Add(Me.radio_sistema_acumulacion_solar_5_si)
        Me.TransPanel55.Controls.Add(Me.Label546)
        Me.TransPanel55.DATO10 = Nothing
        Me.TransPanel55.DATO11 = Nothing
        Me.TransPanel55.DATO11a = Nothing
        Me.TransPanel55.DATO12 = Nothing
        Me.TransPanel55.DATO3 = Nothing
        Me.TransPanel55.DATO8 = Nothing
        Me.TransPanel55.DATO9 = Nothing
        Me.TransPanel55.Location = New System.Drawing.Point(16, 296)
        Me.TransPanel55.Name = "TransPanel55"
        Me.TransPanel55.Size = New System.Drawing.Size(364, 80)
        Me.TransPanel55.TabIndex = 166
        Me.Control_advertencia29.BackColor = System.Drawing.Color.White
        Me.Control_advertencia29.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia29.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia29.Location = New System.Drawing.Point(328, 52)
        Me.Control_advertencia29.mensaxe = "Deberá ubicarse un termómetro cuya lectura sea fácilmente visible por el usuario." & _
            " (apartado 3.3.3.1.4 - HE4)"
        Me.Control_advertencia29.Name = "Control_advertencia29"
        Me.Control_advertencia29.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia29.TabIndex = 158
        Me.Control_advertencia29.Visible = False
        Me.Control_radio_flat87.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Control_radio_flat87.ButtonColor = System.Drawing.SystemColors.Control
        Me.Control_radio_flat87.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Control_radio_flat87.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_radio_flat87.Location = New System.Drawing.Point(12, 56)
        Me.Control_radio_flat87.Name = "Control_radio_flat87"
        Me.Control_radio_flat87.sAdvertencia = "Control_advertencia29"
        Me.Control_radio_flat87.Size = New System.Drawing.Size(144, 20)
        Me.Control_radio_flat87.TabIndex = 0
        Me.Control_radio_flat87.Tag = "2"
        Me.Control_radio_flat87.Text = "No"
        Me.radio_sistema_acumulacion_solar_5_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistema_acumulacion_solar_5_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistema_acumulacion_solar_5_si.Checked = True
        Me.radio_sistema_acumulacion_solar_5_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistema_acumulacion_solar_5_si.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radio_sistema_acumulacion_solar_5_si.Location = New System.Drawing.Point(12, 36)
        Me.radio_sistema_acumulacion_solar_5_si.Name = "radio_sistema_acumulacion_solar_5_si"
        Me.radio_sistema_acumulacion_solar_5_si.Size = New System.Drawing.Size(144, 20)
        Me.radio_sistema_acumulacion_solar_5_si.TabIndex = 1
        Me.radio_sistema_acumulacion_solar_5_si.TabStop = True
        Me.radio_sistema_acumulacion_solar_5_si.Tag = "1"
        Me.radio_sistema_acumulacion_solar_5_si.Text = "Si"
        Me.Label546.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label546.Location = New System.Drawing.Point(4, 4)
        Me.Label546.Name = "Label546"
        Me.Label546.Size = New System.Drawing.Size(352, 36)
        Me.Label546.TabIndex = 51
        Me.Label546.Text = "¿En el sistema de acumulación se ubicará un termómetro cuya lectura sea fácilment" & _
            "e visible por el usuario.?"
        Me.TransPanel56.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TransPanel56.Controls.Add(Me.Control_informacion_HE4_acumulacion_solar_prefabricada)
        Me.TransPanel56.Controls.Add(Me.radio_sistema_acumulacion_solar_4_no)
        Me.TransPanel56.Controls.Add(Me.radio_sistema_acumulacion_solar_4_si)
        Me.TransPanel56.Controls.Add(Me.Label547)
        Me.TransPanel56.DATO10 = Nothing
        Me.TransPanel56.DATO11 = Nothing
        Me.TransPanel56.DATO11a = Nothing
        Me.TransPanel56.DATO12 = Nothing
        Me.TransPanel56.DATO3 = Nothing
        Me.TransPanel56.DATO8 = Nothing
        Me.TransPanel56.DATO9 = Nothing
        Me.TransPanel56.Location = New System.Drawing.Point(16, 16)
        Me.TransPanel56.Name = "TransPanel56"
        Me.TransPanel56.Size = New System.Drawing.Size(364, 276)
        Me.TransPanel56.TabIndex = 165
        Me.Control_informacion_HE4_acumulacion_solar_prefabricada.BackColor = System.Drawing.Color.White
        Me.Control_informacion_HE4_acumulacion_solar_prefabricada.CorDeFondo = System.Drawing.Color.White
        Me.Control_informacion_HE4_acumulacion_solar_prefabricada.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_HE4_acumulacion_solar_prefabricada.Location = New System.Drawing.Point(328, 4)
        Me.Control_informacion_HE4_acumulacion_solar_prefabricada.Name = "Control_informacion_HE4_acumulacion_solar_prefabricada"
        Me.Control_informacion_HE4_acumulacion_solar_prefabricada.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_HE4_acumulacion_solar_prefabricada.TabIndex = 138
        Me.radio_sistema_acumulacion_solar_4_no.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.radio_sistema_acumulacion_solar_4_no.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistema_acumulacion_solar_4_no.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistema_acumulacion_solar_4_no.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistema_acumulacion_solar_4_no.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radio_sistema_acumulacion_solar_4_no.Location = New System.Drawing.Point(12, 252)
        Me.radio_sistema_acumulacion_solar_4_no.Name = "radio_sistema_acumulacion_solar_4_no"
        Me.radio_sistema_acumulacion_solar_4_no.Size = New System.Drawing.Size(140, 20)
        Me.radio_sistema_acumulacion_solar_4_no.sPanel = "TransPanel86"
        Me.radio_sistema_acumulacion_solar_4_no.TabIndex = 0
        Me.radio_sistema_acumulacion_solar_4_no.Tag = "2"
        Me.radio_sistema_acumulacion_solar_4_no.Text = "No"
        Me.radio_sistema_acumulacion_solar_4_si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.radio_sistema_acumulacion_solar_4_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistema_acumulacion_solar_4_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistema_acumulacion_solar_4_si.Checked = True
        Me.radio_sistema_acumulacion_solar_4_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistema_acumulacion_solar_4_si.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radio_sistema_acumulacion_solar_4_si.Location = New System.Drawing.Point(12, 232)
        Me.radio_sistema_acumulacion_solar_4_si.Name = "radio_sistema_acumulacion_solar_4_si"
        Me.radio_sistema_acumulacion_solar_4_si.Size = New System.Drawing.Size(140, 20)
        Me.radio_sistema_acumulacion_solar_4_si.sPanel = "TransPanel57"
        Me.radio_sistema_acumulacion_solar_4_si.TabIndex = 1
        Me.radio_sistema_acumulacion_solar_4_si.TabStop = True
        Me.radio_sistema_acumulacion_solar_4_si.Tag = "1"
        Me.radio_sistema_acumulacion_solar_4_si.Text = "Si"
        Me.Label547.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label547.Location = New System.Drawing.Point(4, 4)
        Me.Label547.Name = "Label547"
        Me.Label547.Size = New System.Drawing.Size(276, 32)
        Me.Label547.TabIndex = 51
        Me.Label547.Text = "¿La instalación es prefabricada?"
        Me.TransPanel86.Alto_fijo = 276
        Me.TransPanel86.Ancho_fijo = 364
        Me.TransPanel86.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TransPanel86.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TransPanel86.Controls.Add(Me.Control_informacion_acumulacion_solar_conexion_puntual)
        Me.TransPanel86.Controls.Add(Me.radio_sistema_acumulacion_solar_noprefabricada_metodos_antilegionela)
        Me.TransPanel86.Controls.Add(Me.Label549)
        Me.TransPanel86.Controls.Add(Me.RichTb_noprefabricada_tratamiento_antilegionela)
        Me.TransPanel86.Controls.Add(Me.radio_sistema_acumulacion_solar_noprefabricada_conexionado_puntual)
        Me.TransPanel86.Controls.Add(Me.radio_sistema_acumulacion_solar_noprefabricada_niveles_termicos)
        Me.TransPanel86.DATO10 = Nothing
        Me.TransPanel86.DATO11 = Nothing
        Me.TransPanel86.DATO11a = Nothing
        Me.TransPanel86.DATO12 = Nothing
        Me.TransPanel86.DATO3 = Nothing
        Me.TransPanel86.DATO8 = Nothing
        Me.TransPanel86.DATO9 = Nothing
        Me.TransPanel86.Location = New System.Drawing.Point(392, 16)
        Me.TransPanel86.Name = "TransPanel86"
        Me.TransPanel86.Size = New System.Drawing.Size(364, 270)
        Me.TransPanel86.TabIndex = 168
        Me.Control_informacion_acumulacion_solar_conexion_puntual.BackColor = System.Drawing.Color.White
        Me.Control_informacion_acumulacion_solar_conexion_puntual.CorDeFondo = System.Drawing.Color.White
        Me.Control_informacion_acumulacion_solar_conexion_puntual.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_acumulacion_solar_conexion_puntual.Location = New System.Drawing.Point(328, 72)
        Me.Control_informacion_acumulacion_solar_conexion_puntual.Name = "Control_informacion_acumulacion_solar_conexion_puntual"
        Me.Control_informacion_acumulacion_solar_conexion_puntual.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_acumulacion_solar_conexion_puntual.TabIndex = 139
        Me.radio_sistema_acumulacion_solar_noprefabricada_metodos_antilegionela.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistema_acumulacion_solar_noprefabricada_metodos_antilegionela.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistema_acumulacion_solar_noprefabricada_metodos_antilegionela.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistema_acumulacion_solar_noprefabricada_metodos_antilegionela.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radio_sistema_acumulacion_solar_noprefabricada_metodos_antilegionela.Location = New System.Drawing.Point(13, 119)
        Me.radio_sistema_acumulacion_solar_noprefabricada_metodos_antilegionela.Name = "radio_sistema_acumulacion_solar_noprefabricada_metodos_antilegionela"
        Me.radio_sistema_acumulacion_solar_noprefabricada_metodos_antilegionela.Size = New System.Drawing.Size(336, 36)
        Me.radio_sistema_acumulacion_solar_noprefabricada_metodos_antilegionela.TabIndex = 54
        Me.radio_sistema_acumulacion_solar_noprefabricada_metodos_antilegionela.Tag = "3"
        Me.radio_sistema_acumulacion_solar_noprefabricada_metodos_antilegionela.Text = "Otros métodos de tratamiento antilegionela permitidos por la legislación vigente." & _
            ""
        Me.Label549.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label549.Location = New System.Drawing.Point(4, 4)
        Me.Label549.Name = "Label549"
        Me.Label549.Size = New System.Drawing.Size(352, 32)
        Me.Label549.TabIndex = 51
        Me.Label549.Text = "¿A efectos de prevención de la legionelosis que solución se adoptará? "
        Me.RichTb_noprefabricada_tratamiento_antilegionela.AcceptsTab = True
        Me.RichTb_noprefabricada_tratamiento_antilegionela.Location = New System.Drawing.Point(3, 160)
        Me.RichTb_noprefabricada_tratamiento_antilegionela.Name = "RichTb_noprefabricada_tratamiento_antilegionela"
        Me.RichTb_noprefabricada_tratamiento_antilegionela.Size = New System.Drawing.Size(356, 104)
        Me.RichTb_noprefabricada_tratamiento_antilegionela.TabIndex = 53
        Me.RichTb_noprefabricada_tratamiento_antilegionela.Text = ""
        Me.radio_sistema_acumulacion_solar_noprefabricada_conexionado_puntual.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistema_acumulacion_solar_noprefabricada_conexionado_puntual.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistema_acumulacion_solar_noprefabricada_conexionado_puntual.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistema_acumulacion_solar_noprefabricada_conexionado_puntual.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radio_sistema_acumulacion_solar_noprefabricada_conexionado_puntual.Location = New System.Drawing.Point(12, 64)
        Me.radio_sistema_acumulacion_solar_noprefabricada_conexionado_puntual.Name = "radio_sistema_acumulacion_solar_noprefabricada_conexionado_puntual"
        Me.radio_sistema_acumulacion_solar_noprefabricada_conexionado_puntual.Size = New System.Drawing.Size(316, 52)
        Me.radio_sistema_acumulacion_solar_noprefabricada_conexionado_puntual.TabIndex = 0
        Me.radio_sistema_acumulacion_solar_noprefabricada_conexionado_puntual.Tag = "2"
        Me.radio_sistema_acumulacion_solar_noprefabricada_conexionado_puntual.Text = "Conexionado puntual entre el sistema auxiliar y el acumulador solar, de forma que" & _
            " se pueda calentar este último con el auxiliar. "
        Me.radio_sistema_acumulacion_solar_noprefabricada_niveles_termicos.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistema_acumulacion_solar_noprefabricada_niveles_termicos.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistema_acumulacion_solar_noprefabricada_niveles_termicos.Checked = True
        Me.radio_sistema_acumulacion_solar_noprefabricada_niveles_termicos.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistema_acumulacion_solar_noprefabricada_niveles_termicos.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radio_sistema_acumulacion_solar_noprefabricada_niveles_termicos.Location = New System.Drawing.Point(12, 32)
        Me.radio_sistema_acumulacion_solar_noprefabricada_niveles_termicos.Name = "radio_sistema_acumulacion_solar_noprefabricada_niveles_termicos"
        Me.radio_sistema_acumulacion_solar_noprefabricada_niveles_termicos.Size = New System.Drawing.Size(336, 36)
        Me.radio_sistema_acumulacion_solar_noprefabricada_niveles_termicos.TabIndex = 1
        Me.radio_sistema_acumulacion_solar_noprefabricada_niveles_termicos.TabStop = True
        Me.radio_sistema_acumulacion_solar_noprefabricada_niveles_termicos.Tag = "1"
        Me.radio_sistema_acumulacion_solar_noprefabricada_niveles_termicos.Text = "Se alcanzarán los niveles térmicos necesarios según normativa mediante el no uso" & _
            " de la instalación."
        Me.radio_sistema_acumulacion_solar_niveles_noprefabricada_termicos.Alto_fijo = 276
        Me.radio_sistema_acumulacion_solar_niveles_noprefabricada_termicos.Ancho_fijo = 364
        Me.radio_sistema_acumulacion_solar_niveles_noprefabricada_termicos.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.radio_sistema_acumulacion_solar_niveles_noprefabricada_termicos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.radio_sistema_acumulacion_solar_niveles_noprefabricada_termicos.Controls.Add(Me.RichTb_metodo_antilegionela)
        Me.radio_sistema_acumulacion_solar_niveles_noprefabricada_termicos.Controls.Add(Me.radio_sistema_acumulacion_solar_metodos_antilegionela)
        Me.radio_sistema_acumulacion_solar_niveles_noprefabricada_termicos.Controls.Add(Me.radio_sistema_acumulacion_solar_niveles_termicos)
        Me.radio_sistema_acumulacion_solar_niveles_noprefabricada_termicos.Controls.Add(Me.Label548)
        Me.radio_sistema_acumulacion_solar_niveles_noprefabricada_termicos.DATO10 = Nothing
        Me.radio_sistema_acumulacion_solar_niveles_noprefabricada_termicos.DATO11 = Nothing
        Me.radio_sistema_acumulacion_solar_niveles_noprefabricada_termicos.DATO11a = Nothing
        Me.radio_sistema_acumulacion_solar_niveles_noprefabricada_termicos.DATO12 = Nothing
        Me.radio_sistema_acumulacion_solar_niveles_noprefabricada_termicos.DATO3 = Nothing
        Me.radio_sistema_acumulacion_solar_niveles_noprefabricada_termicos.DATO8 = Nothing
        Me.radio_sistema_acumulacion_solar_niveles_noprefabricada_termicos.DATO9 = Nothing
        Me.radio_sistema_acumulacion_solar_niveles_noprefabricada_termicos.Location = New System.Drawing.Point(392, 16)
        Me.radio_sistema_acumulacion_solar_niveles_noprefabricada_termicos.Name = "radio_sistema_acumulacion_solar_niveles_noprefabricada_termicos"
        Me.radio_sistema_acumulacion_solar_niveles_noprefabricada_termicos.Size = New System.Drawing.Size(364, 276)
        Me.radio_sistema_acumulacion_solar_niveles_noprefabricada_termicos.TabIndex = 167
        Me.RichTb_metodo_antilegionela.AcceptsTab = True
        Me.RichTb_metodo_antilegionela.Location = New System.Drawing.Point(3, 112)
        Me.RichTb_metodo_antilegionela.Name = "RichTb_metodo_antilegionela"
        Me.RichTb_metodo_antilegionela.Size = New System.Drawing.Size(356, 160)
        Me.RichTb_metodo_antilegionela.TabIndex = 53
        Me.RichTb_metodo_antilegionela.Text = ""
        Me.radio_sistema_acumulacion_solar_metodos_antilegionela.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistema_acumulacion_solar_metodos_antilegionela.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistema_acumulacion_solar_metodos_antilegionela.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistema_acumulacion_solar_metodos_antilegionela.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radio_sistema_acumulacion_solar_metodos_antilegionela.Location = New System.Drawing.Point(12, 76)
        Me.radio_sistema_acumulacion_solar_metodos_antilegionela.Name = "radio_sistema_acumulacion_solar_metodos_antilegionela"
        Me.radio_sistema_acumulacion_solar_metodos_antilegionela.Size = New System.Drawing.Size(336, 36)
        Me.radio_sistema_acumulacion_solar_metodos_antilegionela.TabIndex = 0
        Me.radio_sistema_acumulacion_solar_metodos_antilegionela.Tag = "2"
        Me.radio_sistema_acumulacion_solar_metodos_antilegionela.Text = "Otros métodos de tratamiento antilegionela permitidos por la legislación vigente." & _
            ""
        Me.radio_sistema_acumulacion_solar_niveles_termicos.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistema_acumulacion_solar_niveles_termicos.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistema_acumulacion_solar_niveles_termicos.Checked = True
        Me.radio_sistema_acumulacion_solar_niveles_termicos.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistema_acumulacion_solar_niveles_termicos.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radio_sistema_acumulacion_solar_niveles_termicos.Location = New System.Drawing.Point(12, 40)
        Me.radio_sistema_acumulacion_solar_niveles_termicos.Name = "radio_sistema_acumulacion_solar_niveles_termicos"
        Me.radio_sistema_acumulacion_solar_niveles_termicos.Size = New System.Drawing.Size(336, 36)
        Me.radio_sistema_acumulacion_solar_niveles_termicos.TabIndex = 1
        Me.radio_sistema_acumulacion_solar_niveles_termicos.TabStop = True
        Me.radio_sistema_acumulacion_solar_niveles_termicos.Tag = "1"
        Me.radio_sistema_acumulacion_solar_niveles_termicos.Text = "Se alcanzarán los niveles térmicos necesarios según normativa mediante el no uso" & _
            " de la instalación."
        Me.Label548.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label548.Location = New System.Drawing.Point(4, 4)
        Me.Label548.Name = "Label548"
        Me.Label548.Size = New System.Drawing.Size(352, 32)
        Me.Label548.TabIndex = 51
        Me.Label548.Text = "¿A efectos de prevención de la legionelosis que solución se adoptará? "
        Me.pnl_HE_Seccion4_16.Controls.Add(Me.Label588)
        Me.pnl_HE_Seccion4_16.Controls.Add(Me.Groupb30)
        Me.pnl_HE_Seccion4_16.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.pnl_HE_Seccion4_16.Location = New System.Drawing.Point(16, 32)
        Me.pnl_HE_Seccion4_16.Name = "pnl_HE_Seccion4_16"
        Me.pnl_HE_Seccion4_16.Size = New System.Drawing.Size(808, 520)
        Me.pnl_HE_Seccion4_16.TabIndex = 492
        Me.pnl_HE_Seccion4_16.Visible = False
        Me.Label588.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label588.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label588.Location = New System.Drawing.Point(16, 8)
        Me.Label588.Name = "Label588"
        Me.Label588.Size = New System.Drawing.Size(780, 28)
        Me.Label588.TabIndex = 167
        Me.Label588.Text = "Sección HE 4. Contribución solar mínima de agua caliente sanitaria.  Sistema de a" & _
            "cumulación solar"
        Me.Label588.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Groupb30.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb30.Controls.Add(Me.Groupb204)
        Me.Groupb30.Controls.Add(Me.Groupb203)
        Me.Groupb30.Controls.Add(Me.Groupb201)
        Me.Groupb30.Controls.Add(Me.Groupb200)
        Me.Groupb30.Controls.Add(Me.TransPanel85)
        Me.Groupb30.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb30.Location = New System.Drawing.Point(16, 40)
        Me.Groupb30.Name = "Groupb30"
        Me.Groupb30.Size = New System.Drawing.Size(776, 472)
        Me.Groupb30.TabIndex = 166
        Me.Groupb30.TabStop = False
        Me.Groupb30.Text = "Sistema de acumulación solar"
        Me.Groupb204.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb204.Controls.Add(Me.Control_informacion_HE4_acumulacion_solar_zonas_interiores)
        Me.Groupb204.Controls.Add(Me.radio_sistema_acumulacion_solar_3_no)
        Me.Groupb204.Controls.Add(Me.radio_sistema_acumulacion_solar_3_si)
        Me.Groupb204.Controls.Add(Me.Label550)
        Me.Groupb204.Location = New System.Drawing.Point(16, 340)
        Me.Groupb204.Name = "Groupb204"
        Me.Groupb204.Size = New System.Drawing.Size(364, 92)
        Me.Groupb204.TabIndex = 170
        Me.Groupb204.TabStop = False
        Me.Groupb204.Text = Nothing
        Me.Control_informacion_HE4_acumulacion_solar_zonas_interiores.BackColor = System.Drawing.Color.White
        Me.Control_informacion_HE4_acumulacion_solar_zonas_interiores.CorDeFondo = System.Drawing.Color.White
        Me.Control_informacion_HE4_acumulacion_solar_zonas_interiores.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_HE4_acumulacion_solar_zonas_interiores.Location = New System.Drawing.Point(328, 12)
        Me.Control_informacion_HE4_acumulacion_solar_zonas_interiores.Name = "Control_informacion_HE4_acumulacion_solar_zonas_interiores"
        Me.Control_informacion_HE4_acumulacion_solar_zonas_interiores.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_HE4_acumulacion_solar_zonas_interiores.TabIndex = 137
        Me.radio_sistema_acumulacion_solar_3_no.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistema_acumulacion_solar_3_no.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistema_acumulacion_solar_3_no.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistema_acumulacion_solar_3_no.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radio_sistema_acumulacion_solar_3_no.Location = New System.Drawing.Point(8, 64)
        Me.radio_sistema_acumulacion_solar_3_no.Name = "radio_sistema_acumulacion_solar_3_no"
        Me.radio_sistema_acumulacion_solar_3_no.Size = New System.Drawing.Size(152, 20)
        Me.radio_sistema_acumulacion_solar_3_no.TabIndex = 0
        Me.radio_sistema_acumulacion_solar_3_no.Tag = "2"
        Me.radio_sistema_acumulacion_solar_3_no.Text = "No"
        Me.radio_sistema_acumulacion_solar_3_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistema_acumulacion_solar_3_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistema_acumulacion_solar_3_si.Checked = True
        Me.radio_sistema_acumulacion_solar_3_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistema_acumulacion_solar_3_si.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radio_sistema_acumulacion_solar_3_si.Location = New System.Drawing.Point(8, 44)
        Me.radio_sistema_acumulacion_solar_3_si.Name = "radio_sistema_acumulacion_solar_3_si"
        Me.radio_sistema_acumulacion_solar_3_si.Size = New System.Drawing.Size(152, 20)
        Me.radio_sistema_acumulacion_solar_3_si.TabIndex = 1
        Me.radio_sistema_acumulacion_solar_3_si.TabStop = True
        Me.radio_sistema_acumulacion_solar_3_si.Tag = "1"
        Me.radio_sistema_acumulacion_solar_3_si.Text = "Si"
        Me.Label550.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label550.Location = New System.Drawing.Point(4, 12)
        Me.Label550.Name = "Label550"
        Me.Label550.Size = New System.Drawing.Size(320, 32)
        Me.Label550.TabIndex = 51
        Me.Label550.Text = "¿El sistema de acumulación solar  estará ubicado en zonas interiores?"
        Me.Groupb203.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb203.Controls.Add(Me.Control_informacion_HE4_acumulacion_solar_vertical)
        Me.Groupb203.Controls.Add(Me.radio_sistema_acumulacion_solar_2_no)
        Me.Groupb203.Controls.Add(Me.radio_sistema_acumulacion_solar_2_si)
        Me.Groupb203.Controls.Add(Me.Label551)
        Me.Groupb203.Location = New System.Drawing.Point(16, 244)
        Me.Groupb203.Name = "Groupb203"
        Me.Groupb203.Size = New System.Drawing.Size(364, 92)
        Me.Groupb203.TabIndex = 169
        Me.Groupb203.TabStop = False
        Me.Groupb203.Text = Nothing
        Me.Control_informacion_HE4_acumulacion_solar_vertical.BackColor = System.Drawing.Color.White
        Me.Control_informacion_HE4_acumulacion_solar_vertical.CorDeFondo = System.Drawing.Color.White
        Me.Control_informacion_HE4_acumulacion_solar_vertical.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_HE4_acumulacion_solar_vertical.Location = New System.Drawing.Point(328, 12)
        Me.Control_informacion_HE4_acumulacion_solar_vertical.Name = "Control_informacion_HE4_acumulacion_solar_vertical"
        Me.Control_informacion_HE4_acumulacion_solar_vertical.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_HE4_acumulacion_solar_vertical.TabIndex = 136
        Me.radio_sistema_acumulacion_solar_2_no.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistema_acumulacion_solar_2_no.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistema_acumulacion_solar_2_no.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistema_acumulacion_solar_2_no.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radio_sistema_acumulacion_solar_2_no.Location = New System.Drawing.Point(12, 64)
        Me.radio_sistema_acumulacion_solar_2_no.Name = "radio_sistema_acumulacion_solar_2_no"
        Me.radio_sistema_acumulacion_solar_2_no.Size = New System.Drawing.Size(148, 20)
        Me.radio_sistema_acumulacion_solar_2_no.TabIndex = 0
        Me.radio_sistema_acumulacion_solar_2_no.Tag = "2"
        Me.radio_sistema_acumulacion_solar_2_no.Text = "No"
        Me.radio_sistema_acumulacion_solar_2_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistema_acumulacion_solar_2_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistema_acumulacion_solar_2_si.Checked = True
        Me.radio_sistema_acumulacion_solar_2_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistema_acumulacion_solar_2_si.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radio_sistema_acumulacion_solar_2_si.Location = New System.Drawing.Point(12, 44)
        Me.radio_sistema_acumulacion_solar_2_si.Name = "radio_sistema_acumulacion_solar_2_si"
        Me.radio_sistema_acumulacion_solar_2_si.Size = New System.Drawing.Size(148, 20)
        Me.radio_sistema_acumulacion_solar_2_si.TabIndex = 1
        Me.radio_sistema_acumulacion_solar_2_si.TabStop = True
        Me.radio_sistema_acumulacion_solar_2_si.Tag = "1"
        Me.radio_sistema_acumulacion_solar_2_si.Text = "Si"
        Me.Label551.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label551.Location = New System.Drawing.Point(4, 12)
        Me.Label551.Name = "Label551"
        Me.Label551.Size = New System.Drawing.Size(352, 32)
        Me.Label551.TabIndex = 51
        Me.Label551.Text = "¿El sistema de acumulación solar será de configuración vertical?"
        Me.Groupb201.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb201.Controls.Add(Me.Control_informacion_HE4_acumulacion_solar_deposito)
        Me.Groupb201.Controls.Add(Me.radio_sistema_acumulacion_solar_1_si)
        Me.Groupb201.Controls.Add(Me.Label554)
        Me.Groupb201.Controls.Add(Me.radio_sistema_acumulacion_solar_1_no)
        Me.Groupb201.Location = New System.Drawing.Point(16, 88)
        Me.Groupb201.Name = "Groupb201"
        Me.Groupb201.Size = New System.Drawing.Size(364, 148)
        Me.Groupb201.TabIndex = 168
        Me.Groupb201.TabStop = False
        Me.Groupb201.Text = Nothing
        Me.Control_informacion_HE4_acumulacion_solar_deposito.BackColor = System.Drawing.Color.White
        Me.Control_informacion_HE4_acumulacion_solar_deposito.CorDeFondo = System.Drawing.Color.White
        Me.Control_informacion_HE4_acumulacion_solar_deposito.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_HE4_acumulacion_solar_deposito.Location = New System.Drawing.Point(328, 12)
        Me.Control_informacion_HE4_acumulacion_solar_deposito.Name = "Control_informacion_HE4_acumulacion_solar_deposito"
        Me.Control_informacion_HE4_acumulacion_solar_deposito.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_HE4_acumulacion_solar_deposito.TabIndex = 135
        Me.radio_sistema_acumulacion_solar_1_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistema_acumulacion_solar_1_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistema_acumulacion_solar_1_si.Checked = True
        Me.radio_sistema_acumulacion_solar_1_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistema_acumulacion_solar_1_si.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radio_sistema_acumulacion_solar_1_si.Location = New System.Drawing.Point(12, 92)
        Me.radio_sistema_acumulacion_solar_1_si.Name = "radio_sistema_acumulacion_solar_1_si"
        Me.radio_sistema_acumulacion_solar_1_si.Size = New System.Drawing.Size(144, 20)
        Me.radio_sistema_acumulacion_solar_1_si.TabIndex = 1
        Me.radio_sistema_acumulacion_solar_1_si.TabStop = True
        Me.radio_sistema_acumulacion_solar_1_si.Tag = "1"
        Me.radio_sistema_acumulacion_solar_1_si.Text = "Si"
        Me.Label554.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label554.Location = New System.Drawing.Point(8, 12)
        Me.Label554.Name = "Label554"
        Me.Label554.Size = New System.Drawing.Size(308, 32)
        Me.Label554.TabIndex = 51
        Me.Label554.Text = "¿Se instalará un solo depósito que aloje el volumen de acumulación?"
        Me.radio_sistema_acumulacion_solar_1_no.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistema_acumulacion_solar_1_no.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistema_acumulacion_solar_1_no.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistema_acumulacion_solar_1_no.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radio_sistema_acumulacion_solar_1_no.Location = New System.Drawing.Point(12, 116)
        Me.radio_sistema_acumulacion_solar_1_no.Name = "radio_sistema_acumulacion_solar_1_no"
        Me.radio_sistema_acumulacion_solar_1_no.Size = New System.Drawing.Size(144, 20)
        Me.radio_sistema_acumulacion_solar_1_no.sPanel = "TransPanel85"
        Me.radio_sistema_acumulacion_solar_1_no.TabIndex = 0
        Me.radio_sistema_acumulacion_solar_1_no.Tag = "2"
        Me.radio_sistema_acumulacion_solar_1_no.Text = "No"
        Me.Groupb200.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb200.Controls.Add(Me.Control_informacion_HE4_acumulacion_volumen)
    End Sub
End Class
