Partial Public Class Form_Proy_Bas_orzamento
   Inherits formulario_resx.form_resx

   <System.Diagnostics.DebuggerStepThrough()>
   Private Sub InitializeComponentPart5()
       Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_Proy_Bas_orzamento))
       Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
       Me.Button3.Location = New System.Drawing.Point(6, 6)
       Me.Button3.Name = "Button3"
       Me.Button3.Size = New System.Drawing.Size(120, 24)
       Me.Button3.TabIndex = 46
       Me.Button3.Text = "Finalizar"
       Me.Label56.Image = CType(resources.GetObject("Label56.Image"), System.Drawing.Image)
       Me.Label56.Location = New System.Drawing.Point(698, 12)
       Me.Label56.Name = "Label56"
       Me.Label56.Size = New System.Drawing.Size(120, 16)
       Me.Label56.TabIndex = 156
       '
       'lb_titulo
       '
       Me.lb_titulo.BackColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
       Me.lb_titulo.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
       Me.lb_titulo.ForeColor = System.Drawing.Color.White
       Me.lb_titulo.ImeMode = System.Windows.Forms.ImeMode.NoControl
       Me.lb_titulo.Location = New System.Drawing.Point(8, 8)
       Me.lb_titulo.Name = "lb_titulo"
       Me.lb_titulo.Size = New System.Drawing.Size(814, 24)
       Me.lb_titulo.TabIndex = 336
       Me.lb_titulo.Text = "Presupuesto"
       Me.lb_titulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
       '
       'Pnl_04
       '
       Me.Pnl_04.Controls.Add(Me.Gb_04)
       Me.Pnl_04.Controls.Add(Me.Label125)
       Me.Pnl_04.Font = New System.Drawing.Font("Tahoma", 10.0!)
       Me.Pnl_04.Location = New System.Drawing.Point(8, 72)
       Me.Pnl_04.Name = "Pnl_04"
       Me.Pnl_04.Size = New System.Drawing.Size(630, 490)
       Me.Pnl_04.TabIndex = 337
       '
       'Gb_04
       '
       Me.Gb_04.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
       Me.Gb_04.Controls.Add(Me.tb63)
       Me.Gb_04.Controls.Add(Me.tb62)
       Me.Gb_04.Controls.Add(Me.Txt_p_63)
       Me.Gb_04.Controls.Add(Me.Txt_p_62)
       Me.Gb_04.Controls.Add(Me.Label165)
       Me.Gb_04.Controls.Add(Me.Label166)
       Me.Gb_04.Controls.Add(Me.Control_advertencia_cc_ss)
       Me.Gb_04.Controls.Add(Me.Label169)
       Me.Gb_04.Controls.Add(Me.Txt_p_tot_cc_ss)
       Me.Gb_04.Controls.Add(Me.Label_Total_cc_ss)
       Me.Gb_04.Controls.Add(Me.Label57)
       Me.Gb_04.Controls.Add(Me.Label78)
       Me.Gb_04.Controls.Add(Me.Label170)
       Me.Gb_04.Controls.Add(Me.Txt_p_61_bis)
       Me.Gb_04.Controls.Add(Me.tb61_bis)
       Me.Gb_04.Controls.Add(Me.Label122)
       Me.Gb_04.Controls.Add(Me.Label123)
       Me.Gb_04.Controls.Add(Me.lb_desc_gestion_residuos)
       Me.Gb_04.Controls.Add(Me.Label172)
       Me.Gb_04.Controls.Add(Me.Label171)
       Me.Gb_04.Controls.Add(Me.lb_tit_gestion_residuos)
       Me.Gb_04.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
       Me.Gb_04.Location = New System.Drawing.Point(0, -4)
       Me.Gb_04.Name = "Gb_04"
       Me.Gb_04.Size = New System.Drawing.Size(620, 488)
       Me.Gb_04.TabIndex = 300
       Me.Gb_04.TabStop = False
       Me.Gb_04.Text = "Control de calidad y seguridad y salud"
       '
       'Label172
       '
       Me.Label172.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
       Me.Label172.Location = New System.Drawing.Point(10, 82)
       Me.Label172.Name = "Label172"
       Me.Label172.Size = New System.Drawing.Size(364, 16)
       Me.Label172.TabIndex = 303
       Me.Label172.Text = "SEGURIDAD Y SALUD"
       '
       'Label171
       '
       Me.Label171.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
       Me.Label171.Location = New System.Drawing.Point(12, 28)
       Me.Label171.Name = "Label171"
       Me.Label171.Size = New System.Drawing.Size(364, 16)
       Me.Label171.TabIndex = 302
       Me.Label171.Text = "CONTROL DE CALIDAD"
       '
       'tb63
       '
       Me.tb63.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
       Me.tb63.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
       Me.tb63.Location = New System.Drawing.Point(170, 102)
       Me.tb63.Name = "tb63"
       Me.tb63.Size = New System.Drawing.Size(102, 20)
       Me.tb63.TabIndex = 45
       Me.tb63.Text = ""
       '
       'tb62
       '
       Me.tb62.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
       Me.tb62.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
       Me.tb62.Location = New System.Drawing.Point(170, 52)
       Me.tb62.Name = "tb62"
       Me.tb62.Size = New System.Drawing.Size(102, 20)
       Me.tb62.TabIndex = 44
       Me.tb62.Text = ""
       '
       'Txt_p_63
       '
       Me.Txt_p_63.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
       Me.Txt_p_63.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
       Me.Txt_p_63.Location = New System.Drawing.Point(314, 102)
       Me.Txt_p_63.Name = "Txt_p_63"
       Me.Txt_p_63.Size = New System.Drawing.Size(60, 20)
       Me.Txt_p_63.TabIndex = 189
       Me.Txt_p_63.Text = ""
       Me.Txt_p_63.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
       '
       'Txt_p_62
       '
       Me.Txt_p_62.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
       Me.Txt_p_62.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
       Me.Txt_p_62.Location = New System.Drawing.Point(314, 52)
       Me.Txt_p_62.Name = "Txt_p_62"
       Me.Txt_p_62.Size = New System.Drawing.Size(60, 20)
       Me.Txt_p_62.TabIndex = 187
       Me.Txt_p_62.Text = ""
       Me.Txt_p_62.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
       '
       'Label122
       '
       Me.Label122.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
       Me.Label122.Location = New System.Drawing.Point(10, 52)
       Me.Label122.Name = "Label122"
       Me.Label122.Size = New System.Drawing.Size(128, 20)
       Me.Label122.TabIndex = 81
       Me.Label122.Text = "Control de calidad"
       Me.Label122.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
       '
       'Label123
       '
       Me.Label123.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
       Me.Label123.Location = New System.Drawing.Point(10, 102)
       Me.Label123.Name = "Label123"
       Me.Label123.Size = New System.Drawing.Size(128, 20)
       Me.Label123.TabIndex = 79
       Me.Label123.Text = "Seguridad y salud"
       Me.Label123.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
       '
       'Label165
       '
       Me.Label165.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
       Me.Label165.Location = New System.Drawing.Point(374, 52)
       Me.Label165.Name = "Label165"
       Me.Label165.Size = New System.Drawing.Size(20, 20)
       Me.Label165.TabIndex = 188
       Me.Label165.Text = "%"
       Me.Label165.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
       '
       'Label166
       '
       Me.Label166.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
       Me.Label166.Location = New System.Drawing.Point(374, 102)
       Me.Label166.Name = "Label166"
       Me.Label166.Size = New System.Drawing.Size(20, 20)
       Me.Label166.TabIndex = 190
       Me.Label166.Text = "%"
       Me.Label166.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
       '
       'Control_advertencia_cc_ss
       '
       Me.Control_advertencia_cc_ss.BackColor = System.Drawing.Color.White
       Me.Control_advertencia_cc_ss.CorDeFondo = System.Drawing.Color.White
       Me.Control_advertencia_cc_ss.Cursor = System.Windows.Forms.Cursors.Hand
       Me.Control_advertencia_cc_ss.Location = New System.Drawing.Point(576, 456)
       Me.Control_advertencia_cc_ss.mensaxe = "ADVERTENCIA: ""El porcentaje tiene que ser igual al 100%"""
       Me.Control_advertencia_cc_ss.Name = "Control_advertencia_cc_ss"
       Me.Control_advertencia_cc_ss.Size = New System.Drawing.Size(24, 24)
       Me.Control_advertencia_cc_ss.TabIndex = 299
       Me.Control_advertencia_cc_ss.Visible = False
       '
       'Label169
       '
       Me.Label169.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
       Me.Label169.Location = New System.Drawing.Point(552, 458)
       Me.Label169.Name = "Label169"
       Me.Label169.Size = New System.Drawing.Size(20, 20)
       Me.Label169.TabIndex = 298
       Me.Label169.Text = "%"
       Me.Label169.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
       '
       'Txt_p_tot_cc_ss
       '
       Me.Txt_p_tot_cc_ss.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
       Me.Txt_p_tot_cc_ss.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
       Me.Txt_p_tot_cc_ss.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
       Me.Txt_p_tot_cc_ss.Location = New System.Drawing.Point(490, 458)
       Me.Txt_p_tot_cc_ss.Name = "Txt_p_tot_cc_ss"
       Me.Txt_p_tot_cc_ss.ReadOnly = True
       Me.Txt_p_tot_cc_ss.Size = New System.Drawing.Size(60, 20)
       Me.Txt_p_tot_cc_ss.TabIndex = 297
       Me.Txt_p_tot_cc_ss.Text = ""
       Me.Txt_p_tot_cc_ss.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
       '
       'Label_Total_cc_ss
       '
       Me.Label_Total_cc_ss.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
       Me.Label_Total_cc_ss.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
       Me.Label_Total_cc_ss.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
       Me.Label_Total_cc_ss.Location = New System.Drawing.Point(316, 458)
       Me.Label_Total_cc_ss.Name = "Label_Total_cc_ss"
       Me.Label_Total_cc_ss.Size = New System.Drawing.Size(140, 20)
       Me.Label_Total_cc_ss.TabIndex = 149
       Me.Label_Total_cc_ss.TextAlign = System.Drawing.ContentAlignment.MiddleRight
       '
       'Label57
       '
       Me.Label57.Location = New System.Drawing.Point(456, 458)
       Me.Label57.Name = "Label57"
       Me.Label57.Size = New System.Drawing.Size(32, 20)
       Me.Label57.TabIndex = 150
       Me.Label57.Text = "€"
       '
       'Label78
       '
       Me.Label78.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
       Me.Label78.Location = New System.Drawing.Point(12, 458)
       Me.Label78.Name = "Label78"
       Me.Label78.Size = New System.Drawing.Size(304, 20)
       Me.Label78.TabIndex = 147
       Me.Label78.Text = "Total Control de calidad y seguridad y salud"
       Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
       '
       'Label125
       '
       Me.Label125.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
       Me.Label125.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
       Me.Label125.Location = New System.Drawing.Point(0, 0)
       Me.Label125.Name = "Label125"
       Me.Label125.Size = New System.Drawing.Size(622, 22)
       Me.Label125.TabIndex = 77
       Me.Label125.Text = "Control de calidad y seguridad y salud"
       Me.Label125.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
       Me.Label125.Visible = False
       '
       'Pnl_02
       '
       Me.Pnl_02.Controls.Add(Me.Gb_02)
       Me.Pnl_02.Controls.Add(Me.Label126)
       Me.Pnl_02.Font = New System.Drawing.Font("Tahoma", 10.0!)
       Me.Pnl_02.Location = New System.Drawing.Point(8, 72)
       Me.Pnl_02.Name = "Pnl_02"
       Me.Pnl_02.Size = New System.Drawing.Size(628, 490)
       Me.Pnl_02.TabIndex = 338
       '
       'Gb_02
       '
       Me.Gb_02.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
       Me.Gb_02.Controls.Add(Me.Label146)
       Me.Gb_02.Controls.Add(Me.tb43)
       Me.Gb_02.Controls.Add(Me.Txt_p_43)
       Me.Gb_02.Controls.Add(Me.Label119)
       Me.Gb_02.Controls.Add(Me.Txt_p_22)
       Me.Gb_02.Controls.Add(Me.Txt_p_20)
       Me.Gb_02.Controls.Add(Me.Label120)
       Me.Gb_02.Controls.Add(Me.Txt_p_18)
       Me.Gb_02.Controls.Add(Me.Label121)
       Me.Gb_02.Controls.Add(Me.Txt_p_16)
       Me.Gb_02.Controls.Add(Me.Label124)
       Me.Gb_02.Controls.Add(Me.Txt_p_23)
       Me.Gb_02.Controls.Add(Me.Label117)
       Me.Gb_02.Controls.Add(Me.Txt_p_21)
       Me.Gb_02.Controls.Add(Me.Label118)
       Me.Gb_02.Controls.Add(Me.Txt_p_19)
       Me.Gb_02.Controls.Add(Me.Label114)
       Me.Gb_02.Controls.Add(Me.Label115)
       Me.Gb_02.Controls.Add(Me.Txt_p_17)
       Me.Gb_02.Controls.Add(Me.Txt_p_15)
       Me.Gb_02.Controls.Add(Me.Label116)
       Me.Gb_02.Controls.Add(Me.tb16)
       Me.Gb_02.Controls.Add(Me.tb23)
       Me.Gb_02.Controls.Add(Me.tb22)
       Me.Gb_02.Controls.Add(Me.tb21)
       Me.Gb_02.Controls.Add(Me.tb20)
       Me.Gb_02.Controls.Add(Me.tb19)
       Me.Gb_02.Controls.Add(Me.tb18)
       Me.Gb_02.Controls.Add(Me.tb17)
       Me.Gb_02.Controls.Add(Me.tb15)
       Me.Gb_02.Controls.Add(Me.tb29)
       Me.Gb_02.Controls.Add(Me.tb28)
       Me.Gb_02.Controls.Add(Me.tb27)
       Me.Gb_02.Controls.Add(Me.tb26)
       Me.Gb_02.Controls.Add(Me.tb25)
       Me.Gb_02.Controls.Add(Me.tb24)
       Me.Gb_02.Controls.Add(Me.Txt_p_31)
       Me.Gb_02.Controls.Add(Me.Label131)
       Me.Gb_02.Controls.Add(Me.Txt_p_29)
       Me.Gb_02.Controls.Add(Me.Label132)
       Me.Gb_02.Controls.Add(Me.Txt_p_27)
       Me.Gb_02.Controls.Add(Me.Label133)
       Me.Gb_02.Controls.Add(Me.Txt_p_25)
       Me.Gb_02.Controls.Add(Me.Label134)
       Me.Gb_02.Controls.Add(Me.Txt_p_30)
       Me.Gb_02.Controls.Add(Me.Label127)
       Me.Gb_02.Controls.Add(Me.Txt_p_28)
       Me.Gb_02.Controls.Add(Me.Label128)
       Me.Gb_02.Controls.Add(Me.Txt_p_26)
       Me.Gb_02.Controls.Add(Me.Label129)
       Me.Gb_02.Controls.Add(Me.Txt_p_24)
       Me.Gb_02.Controls.Add(Me.Label130)
       Me.Gb_02.Controls.Add(Me.tb31)
       Me.Gb_02.Controls.Add(Me.tb30)
       Me.Gb_02.Controls.Add(Me.Txt_p_41)
       Me.Gb_02.Controls.Add(Me.Label145)
       Me.Gb_02.Controls.Add(Me.Txt_p_42)
       Me.Gb_02.Controls.Add(Me.Label143)
       Me.Gb_02.Controls.Add(Me.Txt_p_40)
       Me.Gb_02.Controls.Add(Me.Label144)
       Me.Gb_02.Controls.Add(Me.tb42)
       Me.Gb_02.Controls.Add(Me.tb41)
       Me.Gb_02.Controls.Add(Me.tb40)
       Me.Gb_02.Controls.Add(Me.lb_edif)
       Me.Gb_02.Controls.Add(Me.Control_advertencia_edif)
       Me.Gb_02.Controls.Add(Me.Label167)
       Me.Gb_02.Controls.Add(Me.Txt_p_tot_edif)
       Me.Gb_02.Controls.Add(Me.Label5)
       Me.Gb_02.Controls.Add(Me.Label73)
       Me.Gb_02.Controls.Add(Me.Label43)
       Me.Gb_02.Controls.Add(Me.Label26)
       Me.Gb_02.Controls.Add(Me.Label34)
       Me.Gb_02.Controls.Add(Me.Label64)
       Me.Gb_02.Controls.Add(Me.Label61)
       Me.Gb_02.Controls.Add(Me.Label29)
       Me.Gb_02.Controls.Add(Me.Label27)
       Me.Gb_02.Controls.Add(Me.Label28)
       Me.Gb_02.Controls.Add(Me.Label2)
       Me.Gb_02.Controls.Add(Me.Label4)
       Me.Gb_02.Controls.Add(Me.Label22)
       Me.Gb_02.Controls.Add(Me.Label23)
       Me.Gb_02.Controls.Add(Me.Label24)
       Me.Gb_02.Controls.Add(Me.Label25)
       Me.Gb_02.Controls.Add(Me.Label38)
       Me.Gb_02.Controls.Add(Me.Label35)
       Me.Gb_02.Controls.Add(Me.Label36)
       Me.Gb_02.Controls.Add(Me.Label30)
       Me.Gb_02.Controls.Add(Me.Label31)
       Me.Gb_02.Controls.Add(Me.Label32)
       Me.Gb_02.Controls.Add(Me.Label33)
       Me.Gb_02.Controls.Add(Me.Label37)
       Me.Gb_02.Controls.Add(Me.Label48)
       Me.Gb_02.Controls.Add(Me.Label62)
       Me.Gb_02.Controls.Add(Me.Label63)
       Me.Gb_02.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
       Me.Gb_02.Location = New System.Drawing.Point(0, -4)
       Me.Gb_02.Name = "Gb_02"
       Me.Gb_02.Size = New System.Drawing.Size(620, 488)
       Me.Gb_02.TabIndex = 294
       Me.Gb_02.TabStop = False
       Me.Gb_02.Text = "Edificación"
       '
       'Label146
       '
       Me.Label146.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
       Me.Label146.Location = New System.Drawing.Point(294, 374)
       Me.Label146.Name = "Label146"
       Me.Label146.Size = New System.Drawing.Size(20, 20)
       Me.Label146.TabIndex = 290
       Me.Label146.Text = "%"
       Me.Label146.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
       '
       'tb43
       '
       Me.tb43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
       Me.tb43.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
       Me.tb43.Location = New System.Drawing.Point(138, 374)
       Me.tb43.Name = "tb43"
       Me.tb43.Size = New System.Drawing.Size(110, 20)
       Me.tb43.TabIndex = 220
       Me.tb43.Text = ""
       '
       'Label61
       '
       Me.Label61.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
       Me.Label61.Location = New System.Drawing.Point(8, 374)
       Me.Label61.Name = "Label61"
       Me.Label61.Size = New System.Drawing.Size(130, 20)
       Me.Label61.TabIndex = 241
       Me.Label61.Text = "Indicadores"
       Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
       '
       'Label43
       '
       Me.Label43.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
       Me.Label43.Location = New System.Drawing.Point(8, 354)
       Me.Label43.Name = "Label43"
       Me.Label43.Size = New System.Drawing.Size(548, 16)
       Me.Label43.TabIndex = 246
       Me.Label43.Text = "SEÑALIZACIÓN Y EQUIPAMIENTO"
       '
       'Txt_p_43
       '
       Me.Txt_p_43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
       Me.Txt_p_43.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
       Me.Txt_p_43.Location = New System.Drawing.Point(252, 374)
       Me.Txt_p_43.Name = "Txt_p_43"
       Me.Txt_p_43.Size = New System.Drawing.Size(40, 20)
       Me.Txt_p_43.TabIndex = 289
       Me.Txt_p_43.Text = ""
       Me.Txt_p_43.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
       '
       'Label38
       '
       Me.Label38.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
       Me.Label38.Location = New System.Drawing.Point(8, 258)
       Me.Label38.Name = "Label38"
       Me.Label38.Size = New System.Drawing.Size(130, 20)
       Me.Label38.TabIndex = 228
       Me.Label38.Text = "Salubridad"
       Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
       '
       'tb29
       '
       Me.tb29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
       Me.tb29.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
       Me.tb29.Location = New System.Drawing.Point(440, 236)
       Me.tb29.Name = "tb29"
       Me.tb29.Size = New System.Drawing.Size(110, 20)
       Me.tb29.TabIndex = 206
       Me.tb29.Text = ""
       '
       'Label35
       '
       Me.Label35.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
       Me.Label35.Location = New System.Drawing.Point(318, 236)
       Me.Label35.Name = "Label35"
       Me.Label35.Size = New System.Drawing.Size(130, 20)
       Me.Label35.TabIndex = 227
       Me.Label35.Text = "Protección"
       Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
       '
       'tb28
       '
       Me.tb28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
       Me.tb28.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
       Me.tb28.Location = New System.Drawing.Point(138, 234)
       Me.tb28.Name = "tb28"
       Me.tb28.Size = New System.Drawing.Size(110, 20)
       Me.tb28.TabIndex = 205
       Me.tb28.Text = ""
       '
       'Label36
       '
       Me.Label36.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
       Me.Label36.Location = New System.Drawing.Point(8, 234)
       Me.Label36.Name = "Label36"
       Me.Label36.Size = New System.Drawing.Size(130, 20)
       Me.Label36.TabIndex = 226
       Me.Label36.Text = "Gas"
       Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
       '
       'tb27
       '
       Me.tb27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
       Me.tb27.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
       Me.tb27.Location = New System.Drawing.Point(440, 212)
       Me.tb27.Name = "tb27"
       Me.tb27.Size = New System.Drawing.Size(110, 20)
       Me.tb27.TabIndex = 204
       Me.tb27.Text = ""
       '
       'Label30
       '
       Me.Label30.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
       Me.Label30.Location = New System.Drawing.Point(318, 212)
       Me.Label30.Name = "Label30"
       Me.Label30.Size = New System.Drawing.Size(130, 20)
       Me.Label30.TabIndex = 225
       Me.Label30.Text = "Fontanería"
       Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
       '
       'tb26
       '
       Me.tb26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
       Me.tb26.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
       Me.tb26.Location = New System.Drawing.Point(138, 210)
       Me.tb26.Name = "tb26"
       Me.tb26.Size = New System.Drawing.Size(110, 20)
       Me.tb26.TabIndex = 203
       Me.tb26.Text = ""
       '
       'Label31
       '
       Me.Label31.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
       Me.Label31.Location = New System.Drawing.Point(8, 210)
       Me.Label31.Name = "Label31"
       Me.Label31.Size = New System.Drawing.Size(130, 20)
       Me.Label31.TabIndex = 224
       Me.Label31.Text = "Electricidad"
       Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
       '
       'tb25
       '
       Me.tb25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
       Me.tb25.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
       Me.tb25.Location = New System.Drawing.Point(440, 188)
       Me.tb25.Name = "tb25"
       Me.tb25.Size = New System.Drawing.Size(110, 20)
       Me.tb25.TabIndex = 202
       Me.tb25.Text = ""
       '
       'Label32
       '
       Me.Label32.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
       Me.Label32.Location = New System.Drawing.Point(318, 188)
       Me.Label32.Name = "Label32"
       Me.Label32.Size = New System.Drawing.Size(130, 20)
       Me.Label32.TabIndex = 223
       Me.Label32.Text = "Climatización"
       Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
       '
       'tb24
       '
       Me.tb24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
       Me.tb24.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
       Me.tb24.Location = New System.Drawing.Point(138, 186)
       Me.tb24.Name = "tb24"
       Me.tb24.Size = New System.Drawing.Size(110, 20)
       Me.tb24.TabIndex = 201
       Me.tb24.Text = ""
       '
       'Label33
       '
       Me.Label33.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
       Me.Label33.Location = New System.Drawing.Point(8, 186)
       Me.Label33.Name = "Label33"
       Me.Label33.Size = New System.Drawing.Size(130, 20)
       Me.Label33.TabIndex = 222
       Me.Label33.Text = "Audiovisuales"
       Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
       '
       'Label34
       '
       Me.Label34.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
       Me.Label34.Location = New System.Drawing.Point(8, 166)
       Me.Label34.Name = "Label34"
       Me.Label34.Size = New System.Drawing.Size(600, 16)
       Me.Label34.TabIndex = 221
       Me.Label34.Text = "INSTALACIONES"
       '
       'Txt_p_31
       '
       Me.Txt_p_31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
       Me.Txt_p_31.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
       Me.Txt_p_31.Location = New System.Drawing.Point(554, 260)
       Me.Txt_p_31.Name = "Txt_p_31"
       Me.Txt_p_31.Size = New System.Drawing.Size(40, 20)
       Me.Txt_p_31.TabIndex = 265
       Me.Txt_p_31.Text = ""
       Me.Txt_p_31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
       '
       'Label131
       '
       Me.Label131.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
       Me.Label131.Location = New System.Drawing.Point(596, 260)
       Me.Label131.Name = "Label131"
       Me.Label131.Size = New System.Drawing.Size(20, 20)
       Me.Label131.TabIndex = 266
       Me.Label131.Text = "%"
       Me.Label131.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
       '
       'Txt_p_29
       '
       Me.Txt_p_29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
       Me.Txt_p_29.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
       Me.Txt_p_29.Location = New System.Drawing.Point(554, 236)
       Me.Txt_p_29.Name = "Txt_p_29"
       Me.Txt_p_29.Size = New System.Drawing.Size(40, 20)
       Me.Txt_p_29.TabIndex = 263
       Me.Txt_p_29.Text = ""
       Me.Txt_p_29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
       '
       'Label132
       '
       Me.Label132.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
       Me.Label132.Location = New System.Drawing.Point(596, 236)
       Me.Label132.Name = "Label132"
       Me.Label132.Size = New System.Drawing.Size(20, 20)
       Me.Label132.TabIndex = 264
       Me.Label132.Text = "%"
       Me.Label132.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
       '
       'Txt_p_27
       '
       Me.Txt_p_27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
       Me.Txt_p_27.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
       Me.Txt_p_27.Location = New System.Drawing.Point(554, 212)
       Me.Txt_p_27.Name = "Txt_p_27"
       Me.Txt_p_27.Size = New System.Drawing.Size(40, 20)
       Me.Txt_p_27.TabIndex = 261
       Me.Txt_p_27.Text = ""
       Me.Txt_p_27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
       '
       'Label133
       '
       Me.Label133.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
       Me.Label133.Location = New System.Drawing.Point(596, 212)
       Me.Label133.Name = "Label133"
       Me.Label133.Size = New System.Drawing.Size(20, 20)
       Me.Label133.TabIndex = 262
       Me.Label133.Text = "%"
       Me.Label133.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
       '
       'Txt_p_25
       '
       Me.Txt_p_25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
       Me.Txt_p_25.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
       Me.Txt_p_25.Location = New System.Drawing.Point(554, 188)
       Me.Txt_p_25.Name = "Txt_p_25"
       Me.Txt_p_25.Size = New System.Drawing.Size(40, 20)
       Me.Txt_p_25.TabIndex = 259
       Me.Txt_p_25.Text = ""
       Me.Txt_p_25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
       '
       'Label134
       '
       Me.Label134.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
       Me.Label134.Location = New System.Drawing.Point(596, 188)
       Me.Label134.Name = "Label134"
       Me.Label134.Size = New System.Drawing.Size(20, 20)
       Me.Label134.TabIndex = 260
       Me.Label134.Text = "%"
       Me.Label134.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
       '
       'Txt_p_30
       '
       Me.Txt_p_30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
       Me.Txt_p_30.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
       Me.Txt_p_30.Location = New System.Drawing.Point(252, 258)
       Me.Txt_p_30.Name = "Txt_p_30"
       Me.Txt_p_30.Size = New System.Drawing.Size(40, 20)
       Me.Txt_p_30.TabIndex = 257
       Me.Txt_p_30.Text = ""
       Me.Txt_p_30.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
       '
       'Label127
       '
       Me.Label127.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
       Me.Label127.Location = New System.Drawing.Point(294, 258)
       Me.Label127.Name = "Label127"
       Me.Label127.Size = New System.Drawing.Size(20, 20)
       Me.Label127.TabIndex = 258
       Me.Label127.Text = "%"
       Me.Label127.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
       '
       'Txt_p_28
       '
       Me.Txt_p_28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
       Me.Txt_p_28.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
       Me.Txt_p_28.Location = New System.Drawing.Point(252, 234)
       Me.Txt_p_28.Name = "Txt_p_28"
       Me.Txt_p_28.Size = New System.Drawing.Size(40, 20)
       Me.Txt_p_28.TabIndex = 255
       Me.Txt_p_28.Text = ""
       Me.Txt_p_28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
       '
       'Label128
       '
       Me.Label128.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
       Me.Label128.Location = New System.Drawing.Point(294, 234)
       Me.Label128.Name = "Label128"
       Me.Label128.Size = New System.Drawing.Size(20, 20)
       Me.Label128.TabIndex = 256
       Me.Label128.Text = "%"
       Me.Label128.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
       '
       'Txt_p_26
       '
       Me.Txt_p_26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
       Me.Txt_p_26.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
       Me.Txt_p_26.Location = New System.Drawing.Point(252, 210)
       Me.Txt_p_26.Name = "Txt_p_26"
       Me.Txt_p_26.Size = New System.Drawing.Size(40, 20)
       Me.Txt_p_26.TabIndex = 253
       Me.Txt_p_26.Text = ""
       Me.Txt_p_26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
       '
       'Label129
       '
       Me.Label129.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
       Me.Label129.Location = New System.Drawing.Point(294, 210)
       Me.Label129.Name = "Label129"
       Me.Label129.Size = New System.Drawing.Size(20, 20)
       Me.Label129.TabIndex = 254
       Me.Label129.Text = "%"
       Me.Label129.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
       '
       'Txt_p_24
       '
       Me.Txt_p_24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
       Me.Txt_p_24.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
       Me.Txt_p_24.Location = New System.Drawing.Point(252, 186)
       Me.Txt_p_24.Name = "Txt_p_24"
       Me.Txt_p_24.Size = New System.Drawing.Size(40, 20)
       Me.Txt_p_24.TabIndex = 251
       Me.Txt_p_24.Text = ""
       Me.Txt_p_24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
       '
       'Label130
       '
       Me.Label130.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
       Me.Label130.Location = New System.Drawing.Point(294, 186)
       Me.Label130.Name = "Label130"
       Me.Label130.Size = New System.Drawing.Size(20, 20)
       Me.Label130.TabIndex = 252
       Me.Label130.Text = "%"
       Me.Label130.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
       '
       'tb31
       '
       Me.tb31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
       Me.tb31.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
       Me.tb31.Location = New System.Drawing.Point(440, 260)
       Me.tb31.Name = "tb31"
       Me.tb31.Size = New System.Drawing.Size(110, 20)
       Me.tb31.TabIndex = 208
       Me.tb31.Text = ""
       '
       'Label37
       '
       Me.Label37.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
       Me.Label37.Location = New System.Drawing.Point(318, 260)
       Me.Label37.Name = "Label37"
       Me.Label37.Size = New System.Drawing.Size(130, 20)
       Me.Label37.TabIndex = 229
       Me.Label37.Text = "Transporte"
       Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
       '
       'tb30
       '
       Me.tb30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
       Me.tb30.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
       Me.tb30.Location = New System.Drawing.Point(138, 258)
       Me.tb30.Name = "tb30"
       Me.tb30.Size = New System.Drawing.Size(110, 20)
       Me.tb30.TabIndex = 207
       Me.tb30.Text = ""
       '
       'Txt_p_41
       '
       Me.Txt_p_41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
       Me.Txt_p_41.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
       Me.Txt_p_41.Location = New System.Drawing.Point(554, 310)
       Me.Txt_p_41.Name = "Txt_p_41"
       Me.Txt_p_41.Size = New System.Drawing.Size(40, 20)
       Me.Txt_p_41.TabIndex = 287
       Me.Txt_p_41.Text = ""

   End Sub
End Class
