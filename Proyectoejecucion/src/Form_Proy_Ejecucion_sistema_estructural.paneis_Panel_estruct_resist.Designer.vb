Partial Class Form_Proy_Ejecucion_sistema_estructural
    Inherits formulario_resx.form_resx

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
        Me.estructura_resistente_comp5.Size = New System.Drawing.Size(356, 17)
        Me.estructura_resistente_comp5.TabIndex = 11
        Me.estructura_resistente_comp5.Tag = "5"
        Me.estructura_resistente_comp5.Text = "Estructura metalica"
        Me.estructura_resistente_comp4.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.estructura_resistente_comp4.ButtonColor = System.Drawing.SystemColors.Control
        Me.estructura_resistente_comp4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.estructura_resistente_comp4.Location = New System.Drawing.Point(12, 68)
        Me.estructura_resistente_comp4.Name = "estructura_resistente_comp4"
        Me.estructura_resistente_comp4.Size = New System.Drawing.Size(356, 17)
        Me.estructura_resistente_comp4.TabIndex = 10
        Me.estructura_resistente_comp4.Tag = "4"
        Me.estructura_resistente_comp4.Text = "Porticos metalicos"
        Me.estructura_resistente_comp3.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.estructura_resistente_comp3.ButtonColor = System.Drawing.SystemColors.Control
        Me.estructura_resistente_comp3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.estructura_resistente_comp3.Location = New System.Drawing.Point(12, 48)
        Me.estructura_resistente_comp3.Name = "estructura_resistente_comp3"
        Me.estructura_resistente_comp3.Size = New System.Drawing.Size(356, 17)
        Me.estructura_resistente_comp3.TabIndex = 9
        Me.estructura_resistente_comp3.Tag = "3"
        Me.estructura_resistente_comp3.Text = "Muros de fabrica"
        Me.estructura_resistente_comp2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.estructura_resistente_comp2.ButtonColor = System.Drawing.SystemColors.Control
        Me.estructura_resistente_comp2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.estructura_resistente_comp2.Location = New System.Drawing.Point(12, 28)
        Me.estructura_resistente_comp2.Name = "estructura_resistente_comp2"
        Me.estructura_resistente_comp2.Size = New System.Drawing.Size(356, 17)
        Me.estructura_resistente_comp2.TabIndex = 8
        Me.estructura_resistente_comp2.Tag = "2"
        Me.estructura_resistente_comp2.Text = "Muros de formigon armado"
        Me.estructura_resistente_comp1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.estructura_resistente_comp1.ButtonColor = System.Drawing.SystemColors.Control
        Me.estructura_resistente_comp1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.estructura_resistente_comp1.Location = New System.Drawing.Point(12, 8)
        Me.estructura_resistente_comp1.Name = "estructura_resistente_comp1"
        Me.estructura_resistente_comp1.Size = New System.Drawing.Size(356, 17)
        Me.estructura_resistente_comp1.TabIndex = 7
        Me.estructura_resistente_comp1.Tag = "1"
        Me.estructura_resistente_comp1.Text = "Porticos de formigon armado"
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(16, 16)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(240, 16)
        Me.Label27.TabIndex = 44
        Me.Label27.Text = "Tipo de estructura resistente:"
        Me.Panel_estruct_resist_comp.AutoScroll = True
        Me.Panel_estruct_resist_comp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_estruct_resist_comp.Controls.Add(Me.ck_estructura_secundaria)
        Me.Panel_estruct_resist_comp.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_estruct_resist_comp.Location = New System.Drawing.Point(16, 208)
        Me.Panel_estruct_resist_comp.Name = "Panel_estruct_resist_comp"
        Me.Panel_estruct_resist_comp.Size = New System.Drawing.Size(400, 152)
        Me.Panel_estruct_resist_comp.TabIndex = 43
        Me.Panel_estruct_resist_comp.Visible = False
        Me.ck_estructura_secundaria.Location = New System.Drawing.Point(8, 8)
        Me.ck_estructura_secundaria.Name = "ck_estructura_secundaria"
        Me.ck_estructura_secundaria.Size = New System.Drawing.Size(384, 24)
        Me.ck_estructura_secundaria.TabIndex = 0
        Me.ck_estructura_secundaria.Tag = "1"
        Me.ck_estructura_secundaria.Text = "estruct secundaria"
        Me.Panel_estruct_resist.AutoScroll = True
        Me.Panel_estruct_resist.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_estruct_resist.Controls.Add(Me.radioEstructura_7)
        Me.Panel_estruct_resist.Controls.Add(Me.radioEstructura_6)
        Me.Panel_estruct_resist.Controls.Add(Me.radioEstructura_5)
        Me.Panel_estruct_resist.Controls.Add(Me.radioEstructura_4)
        Me.Panel_estruct_resist.Controls.Add(Me.radioEstructura_3)
        Me.Panel_estruct_resist.Controls.Add(Me.radioEstructura_2)
        Me.Panel_estruct_resist.Controls.Add(Me.radioEstructura_1)
        Me.Panel_estruct_resist.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_estruct_resist.Location = New System.Drawing.Point(16, 32)
        Me.Panel_estruct_resist.Name = "Panel_estruct_resist"
        Me.Panel_estruct_resist.Size = New System.Drawing.Size(400, 160)
        Me.Panel_estruct_resist.TabIndex = 42
        Me.radioEstructura_7.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radioEstructura_7.ButtonColor = System.Drawing.SystemColors.Control
        Me.radioEstructura_7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radioEstructura_7.Location = New System.Drawing.Point(8, 128)
        Me.radioEstructura_7.Name = "radioEstructura_7"
        Me.radioEstructura_7.Size = New System.Drawing.Size(384, 17)
        Me.radioEstructura_7.TabIndex = 6
        Me.radioEstructura_7.Tag = "7"
        Me.radioEstructura_7.Text = "Estructura de madera sobre muros de fabrica"
        Me.radioEstructura_6.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radioEstructura_6.ButtonColor = System.Drawing.SystemColors.Control
        Me.radioEstructura_6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radioEstructura_6.Location = New System.Drawing.Point(8, 108)
        Me.radioEstructura_6.Name = "radioEstructura_6"
        Me.radioEstructura_6.Size = New System.Drawing.Size(384, 17)
        Me.radioEstructura_6.TabIndex = 5
        Me.radioEstructura_6.Tag = "6"
        Me.radioEstructura_6.Text = "Estructura de madera"
        Me.radioEstructura_5.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radioEstructura_5.ButtonColor = System.Drawing.SystemColors.Control
        Me.radioEstructura_5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radioEstructura_5.Location = New System.Drawing.Point(8, 88)
        Me.radioEstructura_5.Name = "radioEstructura_5"
        Me.radioEstructura_5.Size = New System.Drawing.Size(384, 17)
        Me.radioEstructura_5.TabIndex = 4
        Me.radioEstructura_5.Tag = "5"
        Me.radioEstructura_5.Text = "Estructura metalica"
        Me.radioEstructura_4.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radioEstructura_4.ButtonColor = System.Drawing.SystemColors.Control
        Me.radioEstructura_4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radioEstructura_4.Location = New System.Drawing.Point(8, 68)
        Me.radioEstructura_4.Name = "radioEstructura_4"
        Me.radioEstructura_4.Size = New System.Drawing.Size(384, 17)
        Me.radioEstructura_4.TabIndex = 3
        Me.radioEstructura_4.Tag = "4"
        Me.radioEstructura_4.Text = "Porticos metalicos"
        Me.radioEstructura_3.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radioEstructura_3.ButtonColor = System.Drawing.SystemColors.Control
        Me.radioEstructura_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radioEstructura_3.Location = New System.Drawing.Point(8, 48)
        Me.radioEstructura_3.Name = "radioEstructura_3"
        Me.radioEstructura_3.Size = New System.Drawing.Size(384, 17)
        Me.radioEstructura_3.TabIndex = 2
        Me.radioEstructura_3.Tag = "3"
        Me.radioEstructura_3.Text = "Muros de fabrica"
        Me.radioEstructura_2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radioEstructura_2.ButtonColor = System.Drawing.SystemColors.Control
        Me.radioEstructura_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radioEstructura_2.Location = New System.Drawing.Point(8, 28)
        Me.radioEstructura_2.Name = "radioEstructura_2"
        Me.radioEstructura_2.Size = New System.Drawing.Size(384, 17)
        Me.radioEstructura_2.TabIndex = 1
        Me.radioEstructura_2.Tag = "2"
        Me.radioEstructura_2.Text = "Muros de formigon armado"
        Me.radioEstructura_1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radioEstructura_1.ButtonColor = System.Drawing.SystemColors.Control
        Me.radioEstructura_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radioEstructura_1.Location = New System.Drawing.Point(8, 8)
        Me.radioEstructura_1.Name = "radioEstructura_1"
        Me.radioEstructura_1.Size = New System.Drawing.Size(384, 17)
        Me.radioEstructura_1.TabIndex = 0
        Me.radioEstructura_1.Tag = "1"
        Me.radioEstructura_1.Text = "Porticos de formigon armado"
        Me.Panel_losas_necesarias.AutoScroll = True
        Me.Panel_losas_necesarias.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_losas_necesarias.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_losas_necesarias.Location = New System.Drawing.Point(16, 384)
        Me.Panel_losas_necesarias.Name = "Panel_losas_necesarias"
        Me.Panel_losas_necesarias.Size = New System.Drawing.Size(400, 96)
        Me.Panel_losas_necesarias.TabIndex = 41
        Me.Panel6.Controls.Add(Me.Label25)
        Me.Panel6.Controls.Add(Me.Label26)
        Me.Panel6.Controls.Add(Me.Panel_comprobar)
        Me.Panel6.Controls.Add(Me.Label24)
        Me.Panel6.Controls.Add(Me.Panel_redistribuciones_forjados)
        Me.Panel6.Controls.Add(Me.Label23)
        Me.Panel6.Controls.Add(Me.Label22)
        Me.Panel6.Controls.Add(Me.Panel_redistribuciones_vigas)
        Me.Panel6.Controls.Add(Me.Label3)
        Me.Panel6.Controls.Add(Me.Panel_Tipo_Calculo)
        Me.Panel6.Controls.Add(Me.Label2)
        Me.Panel6.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel6.Location = New System.Drawing.Point(8, 32)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(816, 532)
        Me.Panel6.TabIndex = 45
        Me.Label25.BackColor = System.Drawing.Color.White
        Me.Label25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label25.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(16, 376)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(400, 24)
        Me.Label25.TabIndex = 53
        Me.Label25.Text = "Comprobación de la estructura"
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(16, 400)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(296, 16)
        Me.Label26.TabIndex = 52
        Me.Label26.Text = "Programa utilizado para la  comprobación"
        Me.Panel_comprobar.AutoScroll = True
        Me.Panel_comprobar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_comprobar.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_comprobar.Location = New System.Drawing.Point(16, 416)
        Me.Panel_comprobar.Name = "Panel_comprobar"
        Me.Panel_comprobar.Size = New System.Drawing.Size(400, 88)
        Me.Panel_comprobar.TabIndex = 51
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(16, 296)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(240, 16)
        Me.Label24.TabIndex = 50
        Me.Label24.Text = "Redistribuciones plásticas en forjados"
        Me.Panel_redistribuciones_forjados.AutoScroll = True
        Me.Panel_redistribuciones_forjados.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_redistribuciones_forjados.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_redistribuciones_forjados.Location = New System.Drawing.Point(16, 312)
        Me.Panel_redistribuciones_forjados.Name = "Panel_redistribuciones_forjados"
        Me.Panel_redistribuciones_forjados.Size = New System.Drawing.Size(400, 48)
        Me.Panel_redistribuciones_forjados.TabIndex = 49
        Me.Label23.BackColor = System.Drawing.Color.White
        Me.Label23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label23.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(16, 208)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(400, 24)
        Me.Label23.TabIndex = 48
        Me.Label23.Text = "Redistribuciones consideradas"
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(16, 232)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(240, 16)
        Me.Label22.TabIndex = 47
        Me.Label22.Text = "Redistribuciones plásticas en vigas"
        Me.Panel_redistribuciones_vigas.AutoScroll = True
        Me.Panel_redistribuciones_vigas.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_redistribuciones_vigas.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_redistribuciones_vigas.Location = New System.Drawing.Point(16, 248)
        Me.Panel_redistribuciones_vigas.Name = "Panel_redistribuciones_vigas"
        Me.Panel_redistribuciones_vigas.Size = New System.Drawing.Size(400, 48)
        Me.Panel_redistribuciones_vigas.TabIndex = 46
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(16, 32)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(392, 16)
        Me.Label3.TabIndex = 44
        Me.Label3.Text = "Tipo de cálculo utilizado en cimentación:"
        Me.Panel_Tipo_Calculo.AutoScroll = True
        Me.Panel_Tipo_Calculo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_Tipo_Calculo.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_Tipo_Calculo.Location = New System.Drawing.Point(16, 48)
        Me.Panel_Tipo_Calculo.Name = "Panel_Tipo_Calculo"
        Me.Panel_Tipo_Calculo.Size = New System.Drawing.Size(400, 152)
        Me.Panel_Tipo_Calculo.TabIndex = 42
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(16, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(400, 24)
        Me.Label2.TabIndex = 28
        Me.Label2.Text = "Métodos de cálculo"
        Me.Panel7.Controls.Add(Me.Label18)
        Me.Panel7.Controls.Add(Me.WinPanel5)
        Me.Panel7.Controls.Add(Me.Label15)
        Me.Panel7.Controls.Add(Me.WinPanel4)
        Me.Panel7.Controls.Add(Me.Label14)
        Me.Panel7.Controls.Add(Me.WinPanel3)
        Me.Panel7.Controls.Add(Me.Label4)
        Me.Panel7.Controls.Add(Me.WinPanel2)
        Me.Panel7.Controls.Add(Me.Label6)
        Me.Panel7.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel7.Location = New System.Drawing.Point(8, 32)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(816, 532)
        Me.Panel7.TabIndex = 47
        Me.Panel7.Visible = False
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(8, 392)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(392, 16)
        Me.Label18.TabIndex = 52
        Me.Label18.Text = "Forjados exteriores"
        Me.WinPanel5.AutoScroll = True
        Me.WinPanel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WinPanel5.Controls.Add(Me.lb_ambiente_forjado_ext)
        Me.WinPanel5.Controls.Add(Me.Label33)
        Me.WinPanel5.Controls.Add(Me.combo_posicion)
        Me.WinPanel5.Controls.Add(Me.Label34)
        Me.WinPanel5.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinPanel5.Location = New System.Drawing.Point(8, 408)
        Me.WinPanel5.Name = "WinPanel5"
        Me.WinPanel5.Size = New System.Drawing.Size(416, 80)
        Me.WinPanel5.TabIndex = 51
        Me.lb_ambiente_forjado_ext.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lb_ambiente_forjado_ext.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_ambiente_forjado_ext.Location = New System.Drawing.Point(308, 48)
        Me.lb_ambiente_forjado_ext.Name = "lb_ambiente_forjado_ext"
        Me.lb_ambiente_forjado_ext.Size = New System.Drawing.Size(88, 16)
        Me.lb_ambiente_forjado_ext.TabIndex = 5
        Me.Label33.Location = New System.Drawing.Point(8, 48)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(168, 16)
        Me.Label33.TabIndex = 4
        Me.Label33.Text = "Tipo de ambiente"
        Me.combo_posicion.BorderColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.combo_posicion.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.combo_posicion.Items.AddRange(New Object() {"Exterior en zona no marina", "Exterior en zona marina aérea"})
        Me.combo_posicion.Location = New System.Drawing.Point(224, 8)
        Me.combo_posicion.Name = "combo_posicion"
        Me.combo_posicion.Size = New System.Drawing.Size(176, 24)
        Me.combo_posicion.TabIndex = 3
        Me.Label34.Location = New System.Drawing.Point(8, 8)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(184, 24)
        Me.Label34.TabIndex = 2
        Me.Label34.Text = "Posicion"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(8, 248)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(392, 16)
        Me.Label15.TabIndex = 50
        Me.Label15.Text = "Ambiente vigas, pilares y elementos estructurales exteriores"
        Me.WinPanel4.AutoScroll = True
        Me.WinPanel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WinPanel4.Controls.Add(Me.combo_precipitacion)
        Me.WinPanel4.Controls.Add(Me.Label30)
        Me.WinPanel4.Controls.Add(Me.combo_distancia_costa)
        Me.WinPanel4.Controls.Add(Me.Label28)
        Me.WinPanel4.Controls.Add(Me.lb_ambiente_vigas_exterior)
        Me.WinPanel4.Controls.Add(Me.Label19)
        Me.WinPanel4.Controls.Add(Me.combo_tipo_hormigon)
        Me.WinPanel4.Controls.Add(Me.Label21)
        Me.WinPanel4.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinPanel4.Location = New System.Drawing.Point(8, 264)
        Me.WinPanel4.Name = "WinPanel4"
        Me.WinPanel4.Size = New System.Drawing.Size(416, 120)
        Me.WinPanel4.TabIndex = 49
        Me.combo_precipitacion.BorderColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.combo_precipitacion.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.combo_precipitacion.Items.AddRange(New Object() {">600 mm", "<600 mm"})
        Me.combo_precipitacion.Location = New System.Drawing.Point(224, 64)
        Me.combo_precipitacion.Name = "combo_precipitacion"
        Me.combo_precipitacion.Size = New System.Drawing.Size(176, 24)
        Me.combo_precipitacion.TabIndex = 9
        Me.Label30.Location = New System.Drawing.Point(8, 64)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(216, 24)
        Me.Label30.TabIndex = 8
        Me.Label30.Text = "Precipitación media anual"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.combo_distancia_costa.BorderColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.combo_distancia_costa.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.combo_distancia_costa.Items.AddRange(New Object() {"Si", "No"})
        Me.combo_distancia_costa.Location = New System.Drawing.Point(224, 36)
        Me.combo_distancia_costa.Name = "combo_distancia_costa"
        Me.combo_distancia_costa.Size = New System.Drawing.Size(176, 24)
        Me.combo_distancia_costa.TabIndex = 7
        Me.Label28.Location = New System.Drawing.Point(8, 36)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(216, 24)
        Me.Label28.TabIndex = 6
        Me.Label28.Text = "¿A menos de 5 km de la costa?"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lb_ambiente_vigas_exterior.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lb_ambiente_vigas_exterior.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_ambiente_vigas_exterior.Location = New System.Drawing.Point(308, 96)
        Me.lb_ambiente_vigas_exterior.Name = "lb_ambiente_vigas_exterior"
        Me.lb_ambiente_vigas_exterior.Size = New System.Drawing.Size(88, 16)
        Me.lb_ambiente_vigas_exterior.TabIndex = 5
        Me.Label19.Location = New System.Drawing.Point(8, 96)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(168, 16)
        Me.Label19.TabIndex = 4
        Me.Label19.Text = "Tipo de ambiente"
        Me.combo_tipo_hormigon.BorderColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.combo_tipo_hormigon.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.combo_tipo_hormigon.Items.AddRange(New Object() {"Visto", "Revestido"})
        Me.combo_tipo_hormigon.Location = New System.Drawing.Point(224, 8)
        Me.combo_tipo_hormigon.Name = "combo_tipo_hormigon"
        Me.combo_tipo_hormigon.Size = New System.Drawing.Size(176, 24)
        Me.combo_tipo_hormigon.TabIndex = 3
        Me.Label21.Location = New System.Drawing.Point(8, 8)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(216, 24)
        Me.Label21.TabIndex = 2
        Me.Label21.Text = "Tipo de hormigón"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(8, 144)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(392, 16)
        Me.Label14.TabIndex = 48
        Me.Label14.Text = "Ambiente vigas, pilares y elementos estructurales interiores"
        Me.WinPanel3.AutoScroll = True
        Me.WinPanel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WinPanel3.Controls.Add(Me.lb_ambiente_vigas_interior)
        Me.WinPanel3.Controls.Add(Me.Label16)
        Me.WinPanel3.Controls.Add(Me.combo_condensacion_interior)
        Me.WinPanel3.Controls.Add(Me.Label17)
        Me.WinPanel3.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinPanel3.Location = New System.Drawing.Point(8, 160)
        Me.WinPanel3.Name = "WinPanel3"
        Me.WinPanel3.Size = New System.Drawing.Size(416, 80)
        Me.WinPanel3.TabIndex = 47
        Me.lb_ambiente_vigas_interior.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lb_ambiente_vigas_interior.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_ambiente_vigas_interior.Location = New System.Drawing.Point(308, 48)
        Me.lb_ambiente_vigas_interior.Name = "lb_ambiente_vigas_interior"
        Me.lb_ambiente_vigas_interior.Size = New System.Drawing.Size(88, 16)
        Me.lb_ambiente_vigas_interior.TabIndex = 5
        Me.Label16.Location = New System.Drawing.Point(8, 48)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(168, 16)
        Me.Label16.TabIndex = 4
        Me.Label16.Text = "Tipo de ambiente"
        Me.combo_condensacion_interior.BorderColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.combo_condensacion_interior.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.combo_condensacion_interior.Items.AddRange(New Object() {"Si", "No"})
        Me.combo_condensacion_interior.Location = New System.Drawing.Point(224, 8)
        Me.combo_condensacion_interior.Name = "combo_condensacion_interior"
        Me.combo_condensacion_interior.Size = New System.Drawing.Size(176, 24)
        Me.combo_condensacion_interior.TabIndex = 3
        Me.Label17.Location = New System.Drawing.Point(8, 8)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(184, 24)
        Me.Label17.TabIndex = 2
        Me.Label17.Text = "¿Puede haber condensación?"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(8, 40)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(240, 16)
        Me.Label4.TabIndex = 46
        Me.Label4.Text = "Ambiente cimentación : "
        Me.WinPanel2.AutoScroll = True
        Me.WinPanel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WinPanel2.Controls.Add(Me.lb_ambiente_cimentaciones)
        Me.WinPanel2.Controls.Add(Me.Label13)
        Me.WinPanel2.Controls.Add(Me.combo_tipo_terreno)
        Me.WinPanel2.Controls.Add(Me.Label12)
        Me.WinPanel2.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinPanel2.Location = New System.Drawing.Point(8, 56)
        Me.WinPanel2.Name = "WinPanel2"
        Me.WinPanel2.Size = New System.Drawing.Size(416, 80)
        Me.WinPanel2.TabIndex = 45
        Me.lb_ambiente_cimentaciones.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lb_ambiente_cimentaciones.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_ambiente_cimentaciones.Location = New System.Drawing.Point(308, 48)
        Me.lb_ambiente_cimentaciones.Name = "lb_ambiente_cimentaciones"
        Me.lb_ambiente_cimentaciones.Size = New System.Drawing.Size(88, 16)
        Me.lb_ambiente_cimentaciones.TabIndex = 5
        Me.Label13.Location = New System.Drawing.Point(8, 48)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(168, 16)
        Me.Label13.TabIndex = 4
        Me.Label13.Text = "Tipo de ambiente"
        Me.combo_tipo_terreno.BackColor = System.Drawing.SystemColors.Window
        Me.combo_tipo_terreno.BorderColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.combo_tipo_terreno.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.combo_tipo_terreno.Items.AddRange(New Object() {"Agresivo", "No agresivo"})
        Me.combo_tipo_terreno.Location = New System.Drawing.Point(224, 8)
        Me.combo_tipo_terreno.Name = "combo_tipo_terreno"
        Me.combo_tipo_terreno.Size = New System.Drawing.Size(176, 24)
        Me.combo_tipo_terreno.TabIndex = 3
        Me.Label12.Location = New System.Drawing.Point(8, 8)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(168, 24)
        Me.Label12.TabIndex = 2
        Me.Label12.Text = "Terreno:"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.Label6.BackColor = System.Drawing.Color.White
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(8, 8)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(384, 24)
        Me.Label6.TabIndex = 44
        Me.Label6.Text = "Datos de durabilidad de la estructura"
        Me.WinRoundPanel1.AnchoBorde = 1
        Me.WinRoundPanel1.BackColor = System.Drawing.Color.Transparent
        Me.WinRoundPanel1.Controls.Add(Me.Btn_rematar)
        Me.WinRoundPanel1.Controls.Add(Me.Btn_grabar_datos)
        Me.WinRoundPanel1.Controls.Add(Me.Brn_visualizar)
        Me.WinRoundPanel1.CorBorde = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.WinRoundPanel1.CorFondo = System.Drawing.Color.FromArgb(CType(CType(162, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.WinRoundPanel1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.WinRoundPanel1.Location = New System.Drawing.Point(440, 592)
        Me.WinRoundPanel1.Name = "WinRoundPanel1"
        Me.WinRoundPanel1.RadioOO = 4
        Me.WinRoundPanel1.RadioOY = 4
        Me.WinRoundPanel1.RadioXO = 4
        Me.WinRoundPanel1.RadioXY = 4
        Me.WinRoundPanel1.Size = New System.Drawing.Size(380, 36)
        Me.WinRoundPanel1.TabIndex = 48
        Me.Btn_rematar.BackColor = System.Drawing.Color.White
        Me.Btn_rematar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_rematar.Location = New System.Drawing.Point(6, 6)
        Me.Btn_rematar.Name = "Btn_rematar"
        Me.Btn_rematar.Size = New System.Drawing.Size(120, 24)
        Me.Btn_rematar.TabIndex = 45
        Me.Btn_rematar.Text = "Finalizar"
        Me.Btn_grabar_datos.BackColor = System.Drawing.Color.White
        Me.Btn_grabar_datos.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_grabar_datos.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_grabar_datos.Location = New System.Drawing.Point(254, 6)
        Me.Btn_grabar_datos.Name = "Btn_grabar_datos"
        Me.Btn_grabar_datos.Size = New System.Drawing.Size(120, 24)
        Me.Btn_grabar_datos.TabIndex = 42
        Me.Btn_grabar_datos.Text = "grabar datos"
        Me.Brn_visualizar.BackColor = System.Drawing.Color.White
        Me.Brn_visualizar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Brn_visualizar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Brn_visualizar.Location = New System.Drawing.Point(130, 6)
        Me.Brn_visualizar.Name = "Brn_visualizar"
        Me.Brn_visualizar.Size = New System.Drawing.Size(120, 24)
        Me.Brn_visualizar.TabIndex = 44
        Me.Brn_visualizar.Text = "Visualizar"
        Me.Panel8.Controls.Add(Me.lb_acciones_gravitatorias)
        Me.Panel8.Controls.Add(Me.Label40)
        Me.Panel8.Controls.Add(Me.Label41)
        Me.Panel8.Controls.Add(Me.Label42)
        Me.Panel8.Controls.Add(Me.Label43)
        Me.Panel8.Controls.Add(Me.Label44)
        Me.Panel8.Controls.Add(Me.dibujo_estructura)
        Me.Panel8.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel8.Location = New System.Drawing.Point(8, 32)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(816, 532)
        Me.Panel8.TabIndex = 310
        Me.lb_acciones_gravitatorias.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_acciones_gravitatorias.Location = New System.Drawing.Point(548, 12)
        Me.lb_acciones_gravitatorias.Name = "lb_acciones_gravitatorias"
        Me.lb_acciones_gravitatorias.Size = New System.Drawing.Size(240, 32)
        Me.lb_acciones_gravitatorias.TabIndex = 48
        Me.lb_acciones_gravitatorias.Text = "Acción eólica"
        Me.Label40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label40.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(0, 4)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(96, 28)
        Me.Label40.TabIndex = 13
        Me.Label40.Text = "Planta"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label41.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(424, 4)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(100, 28)
        Me.Label41.TabIndex = 12
        Me.Label41.Text = "Tabiquería"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label42.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(312, 4)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(108, 28)
        Me.Label42.TabIndex = 10
        Me.Label42.Text = "Sobrecarga de uso"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label43.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(204, 4)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(104, 28)
        Me.Label43.TabIndex = 8
        Me.Label43.Text = "Concargas"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label44.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(100, 4)
        Me.Label44.Name = "Label44"
    End Sub
End Class
