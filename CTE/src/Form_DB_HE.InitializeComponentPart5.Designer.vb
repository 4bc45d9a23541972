Partial Class Form_DB_HE
    Inherits formulario_resx.form_resx

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_DB_HE))
        Me.ccf_PorcentaxeOcos_alta_O.Location = New System.Drawing.Point(36, 116)
        Me.ccf_PorcentaxeOcos_alta_O.Name = "ccf_PorcentaxeOcos_alta_O"
        Me.ccf_PorcentaxeOcos_alta_O.Size = New System.Drawing.Size(124, 24)
        Me.ccf_PorcentaxeOcos_alta_O.TabIndex = 194
        Me.Panel40.Controls.Add(Me.Label305)
        Me.Panel40.Controls.Add(Me.Label306)
        Me.Panel40.Controls.Add(Me.Label307)
        Me.Panel40.Controls.Add(Me.Label309)
        Me.Panel40.Location = New System.Drawing.Point(452, 68)
        Me.Panel40.Name = "Panel40"
        Me.Panel40.Size = New System.Drawing.Size(116, 28)
        Me.Panel40.TabIndex = 211
        Me.Label305.Font = New System.Drawing.Font("Tahoma", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label305.Location = New System.Drawing.Point(72, 4)
        Me.Label305.Name = "Label305"
        Me.Label305.Size = New System.Drawing.Size(16, 23)
        Me.Label305.TabIndex = 204
        Me.Label305.Tag = "U_media_limite"
        Me.Label305.Text = "U"
        Me.Label306.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label306.Location = New System.Drawing.Point(88, 8)
        Me.Label306.Name = "Label306"
        Me.Label306.Size = New System.Drawing.Size(32, 20)
        Me.Label306.TabIndex = 205
        Me.Label306.Tag = "U_media_limite"
        Me.Label306.Text = "Hlim"
        Me.Label307.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label307.Location = New System.Drawing.Point(24, 8)
        Me.Label307.Name = "Label307"
        Me.Label307.Size = New System.Drawing.Size(24, 20)
        Me.Label307.TabIndex = 203
        Me.Label307.Tag = "U_media_huecos_oeste"
        Me.Label307.Text = "Hm"
        Me.Label309.Font = New System.Drawing.Font("Tahoma", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label309.Location = New System.Drawing.Point(8, 4)
        Me.Label309.Name = "Label309"
        Me.Label309.Size = New System.Drawing.Size(14, 23)
        Me.Label309.TabIndex = 202
        Me.Label309.Tag = "U_media_huecos_oeste"
        Me.Label309.Text = "U"
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_5elem_alta_carga2.arrayTiposPeches = New String() {"Huecos"}
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_5elem_alta_carga2.BackColor = System.Drawing.Color.White
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_5elem_alta_carga2.label_izda = True
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_5elem_alta_carga2.Location = New System.Drawing.Point(4, 16)
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_5elem_alta_carga2.Name = "Control_DB_HE_ficha_peches_tipos_envolvente_5elem_alta_carga2"
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_5elem_alta_carga2.PorcentaxeOcos = Nothing
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_5elem_alta_carga2.Size = New System.Drawing.Size(452, 142)
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_5elem_alta_carga2.TabIndex = 190
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_5elem_alta_carga2.TipoEnvolvente = Tipos_de_datos.Enumerados.Tipo_Paramento_Peche.Pilar
        Me.ctr_advertencia_alta_ocosO.BackColor = System.Drawing.Color.White
        Me.ctr_advertencia_alta_ocosO.CorDeFondo = System.Drawing.Color.White
        Me.ctr_advertencia_alta_ocosO.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ctr_advertencia_alta_ocosO.Location = New System.Drawing.Point(460, 124)
        Me.ctr_advertencia_alta_ocosO.mensaxe = "La transmitancia límite deberá ser mayor o igual a la transmitancia media"
        Me.ctr_advertencia_alta_ocosO.Name = "ctr_advertencia_alta_ocosO"
        Me.ctr_advertencia_alta_ocosO.Size = New System.Drawing.Size(24, 24)
        Me.ctr_advertencia_alta_ocosO.TabIndex = 219
        Me.PictureBox21.Image = CType(resources.GetObject("PictureBox21.Image"), System.Drawing.Image)
        Me.PictureBox21.Location = New System.Drawing.Point(504, 100)
        Me.PictureBox21.Name = "PictureBox21"
        Me.PictureBox21.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox21.TabIndex = 218
        Me.PictureBox21.TabStop = False
        Me.lb_Ulimite_OcosO_alta_carga.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lb_Ulimite_OcosO_alta_carga.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Ulimite_OcosO_alta_carga.Location = New System.Drawing.Point(524, 96)
        Me.lb_Ulimite_OcosO_alta_carga.Name = "lb_Ulimite_OcosO_alta_carga"
        Me.lb_Ulimite_OcosO_alta_carga.Size = New System.Drawing.Size(44, 24)
        Me.lb_Ulimite_OcosO_alta_carga.TabIndex = 186
        Me.Label280.BackColor = System.Drawing.Color.White
        Me.Label280.Font = New System.Drawing.Font("Tahoma", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label280.Location = New System.Drawing.Point(16, 196)
        Me.Label280.Name = "Label280"
        Me.Label280.Size = New System.Drawing.Size(140, 16)
        Me.Label280.TabIndex = 178
        Me.Label280.Text = "Orientación E"
        Me.Label280.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Groupb230.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb230.Controls.Add(Me.Control_DB_HE_ficha_peches_tipos_envolvente_5elem_alta_carga1)
        Me.Groupb230.Controls.Add(Me.lb_Ulimite_OcosE_alta_carga)
        Me.Groupb230.Controls.Add(Me.Panel39)
        Me.Groupb230.Controls.Add(Me.ctr_advertencia_alta_ocosE)
        Me.Groupb230.Controls.Add(Me.lb_Umedia_OcosE_alta_carga)
        Me.Groupb230.Controls.Add(Me.Panel6)
        Me.Groupb230.Controls.Add(Me.PictureBox20)
        Me.Groupb230.Location = New System.Drawing.Point(8, 200)
        Me.Groupb230.Name = "Groupb230"
        Me.Groupb230.Size = New System.Drawing.Size(572, 160)
        Me.Groupb230.TabIndex = 223
        Me.Groupb230.TabStop = False
        Me.Groupb230.Text = Nothing
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_5elem_alta_carga1.arrayTiposPeches = New String() {"Huecos"}
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_5elem_alta_carga1.BackColor = System.Drawing.Color.White
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_5elem_alta_carga1.label_izda = True
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_5elem_alta_carga1.Location = New System.Drawing.Point(4, 12)
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_5elem_alta_carga1.Name = "Control_DB_HE_ficha_peches_tipos_envolvente_5elem_alta_carga1"
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_5elem_alta_carga1.PorcentaxeOcos = Nothing
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_5elem_alta_carga1.Size = New System.Drawing.Size(244, 142)
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_5elem_alta_carga1.TabIndex = 189
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_5elem_alta_carga1.TipoEnvolvente = Tipos_de_datos.Enumerados.Tipo_Paramento_Peche.Dintel__Padieira__arranque_arco_
        Me.lb_Ulimite_OcosE_alta_carga.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lb_Ulimite_OcosE_alta_carga.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Ulimite_OcosE_alta_carga.Location = New System.Drawing.Point(524, 104)
        Me.lb_Ulimite_OcosE_alta_carga.Name = "lb_Ulimite_OcosE_alta_carga"
        Me.lb_Ulimite_OcosE_alta_carga.Size = New System.Drawing.Size(44, 24)
        Me.lb_Ulimite_OcosE_alta_carga.TabIndex = 181
        Me.Panel39.Controls.Add(Me.Label278)
        Me.Panel39.Controls.Add(Me.Label279)
        Me.Panel39.Controls.Add(Me.Label293)
        Me.Panel39.Controls.Add(Me.Label295)
        Me.Panel39.Location = New System.Drawing.Point(452, 72)
        Me.Panel39.Name = "Panel39"
        Me.Panel39.Size = New System.Drawing.Size(116, 28)
        Me.Panel39.TabIndex = 210
        Me.Label278.Font = New System.Drawing.Font("Tahoma", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label278.Location = New System.Drawing.Point(72, 4)
        Me.Label278.Name = "Label278"
        Me.Label278.Size = New System.Drawing.Size(16, 23)
        Me.Label278.TabIndex = 204
        Me.Label278.Tag = "U_media_limite"
        Me.Label278.Text = "U"
        Me.Label279.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label279.Location = New System.Drawing.Point(88, 8)
        Me.Label279.Name = "Label279"
        Me.Label279.Size = New System.Drawing.Size(32, 20)
        Me.Label279.TabIndex = 205
        Me.Label279.Tag = "U_media_limite"
        Me.Label279.Text = "Hlim"
        Me.Label293.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label293.Location = New System.Drawing.Point(24, 8)
        Me.Label293.Name = "Label293"
        Me.Label293.Size = New System.Drawing.Size(24, 20)
        Me.Label293.TabIndex = 203
        Me.Label293.Tag = "U_media_huecos_este"
        Me.Label293.Text = "Hm"
        Me.Label295.Font = New System.Drawing.Font("Tahoma", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label295.Location = New System.Drawing.Point(8, 4)
        Me.Label295.Name = "Label295"
        Me.Label295.Size = New System.Drawing.Size(14, 23)
        Me.Label295.TabIndex = 202
        Me.Label295.Tag = "U_media_huecos_este"
        Me.Label295.Text = "U"
        Me.ctr_advertencia_alta_ocosE.BackColor = System.Drawing.Color.White
        Me.ctr_advertencia_alta_ocosE.CorDeFondo = System.Drawing.Color.White
        Me.ctr_advertencia_alta_ocosE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ctr_advertencia_alta_ocosE.Location = New System.Drawing.Point(460, 128)
        Me.ctr_advertencia_alta_ocosE.mensaxe = "La transmitancia límite deberá ser mayor o igual a la transmitancia media"
        Me.ctr_advertencia_alta_ocosE.Name = "ctr_advertencia_alta_ocosE"
        Me.ctr_advertencia_alta_ocosE.Size = New System.Drawing.Size(24, 24)
        Me.ctr_advertencia_alta_ocosE.TabIndex = 220
        Me.lb_Umedia_OcosE_alta_carga.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lb_Umedia_OcosE_alta_carga.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Umedia_OcosE_alta_carga.Location = New System.Drawing.Point(456, 104)
        Me.lb_Umedia_OcosE_alta_carga.Name = "lb_Umedia_OcosE_alta_carga"
        Me.lb_Umedia_OcosE_alta_carga.Size = New System.Drawing.Size(44, 24)
        Me.lb_Umedia_OcosE_alta_carga.TabIndex = 179
        Me.Panel6.Controls.Add(Me.Label51)
        Me.Panel6.Controls.Add(Me.ccf_PorcentaxeOcos_alta_E)
        Me.Panel6.Location = New System.Drawing.Point(248, 12)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(208, 144)
        Me.Panel6.TabIndex = 196
        Me.Label51.Location = New System.Drawing.Point(24, 88)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(152, 20)
        Me.Label51.TabIndex = 195
        Me.Label51.Text = "Porcentaje de huecos:"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ccf_PorcentaxeOcos_alta_E.BorderColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ccf_PorcentaxeOcos_alta_E.ButtonColor = System.Drawing.SystemColors.Control
        Me.ccf_PorcentaxeOcos_alta_E.Items.AddRange(New Object() {"de 0% a  10%", "de 10% a  20%", "de 20% a  30%", "de 30% a  40%", "de 40% a  50%", "de 50% a  60%"})
        Me.ccf_PorcentaxeOcos_alta_E.Location = New System.Drawing.Point(36, 116)
        Me.ccf_PorcentaxeOcos_alta_E.Name = "ccf_PorcentaxeOcos_alta_E"
        Me.ccf_PorcentaxeOcos_alta_E.Size = New System.Drawing.Size(124, 24)
        Me.ccf_PorcentaxeOcos_alta_E.TabIndex = 192
        Me.PictureBox20.Image = CType(resources.GetObject("PictureBox20.Image"), System.Drawing.Image)
        Me.PictureBox20.Location = New System.Drawing.Point(504, 104)
        Me.PictureBox20.Name = "PictureBox20"
        Me.PictureBox20.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox20.TabIndex = 217
        Me.PictureBox20.TabStop = False
        Me.Label296.BackColor = System.Drawing.Color.White
        Me.Label296.Font = New System.Drawing.Font("Tahoma", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label296.Location = New System.Drawing.Point(16, 92)
        Me.Label296.Name = "Label296"
        Me.Label296.Size = New System.Drawing.Size(124, 16)
        Me.Label296.TabIndex = 158
        Me.Label296.Text = "Orientación N"
        Me.Label296.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Groupb229.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb229.Controls.Add(Me.PictureBox19)
        Me.Groupb229.Controls.Add(Me.ctr_advertencia_alta_ocosN)
        Me.Groupb229.Controls.Add(Me.lb_Ulimite_OcosN_alta_carga)
        Me.Groupb229.Controls.Add(Me.Panel22)
        Me.Groupb229.Controls.Add(Me.Panel5)
        Me.Groupb229.Controls.Add(Me.lb_Umedia_OcosN_alta_carga)
        Me.Groupb229.Controls.Add(Me.Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga11)
        Me.Groupb229.Location = New System.Drawing.Point(8, 92)
        Me.Groupb229.Name = "Groupb229"
        Me.Groupb229.Size = New System.Drawing.Size(572, 108)
        Me.Groupb229.TabIndex = 222
        Me.Groupb229.TabStop = False
        Me.Groupb229.Text = Nothing
        Me.PictureBox19.Image = CType(resources.GetObject("PictureBox19.Image"), System.Drawing.Image)
        Me.PictureBox19.Location = New System.Drawing.Point(504, 48)
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox19.TabIndex = 216
        Me.PictureBox19.TabStop = False
        Me.ctr_advertencia_alta_ocosN.BackColor = System.Drawing.Color.White
        Me.ctr_advertencia_alta_ocosN.CorDeFondo = System.Drawing.Color.White
        Me.ctr_advertencia_alta_ocosN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ctr_advertencia_alta_ocosN.Location = New System.Drawing.Point(460, 72)
        Me.ctr_advertencia_alta_ocosN.mensaxe = "La transmitancia límite deberá ser mayor o igual a la transmitancia media"
        Me.ctr_advertencia_alta_ocosN.Name = "ctr_advertencia_alta_ocosN"
        Me.ctr_advertencia_alta_ocosN.Size = New System.Drawing.Size(24, 24)
        Me.ctr_advertencia_alta_ocosN.TabIndex = 221
        Me.lb_Ulimite_OcosN_alta_carga.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lb_Ulimite_OcosN_alta_carga.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Ulimite_OcosN_alta_carga.Location = New System.Drawing.Point(524, 44)
        Me.lb_Ulimite_OcosN_alta_carga.Name = "lb_Ulimite_OcosN_alta_carga"
        Me.lb_Ulimite_OcosN_alta_carga.Size = New System.Drawing.Size(44, 24)
        Me.lb_Ulimite_OcosN_alta_carga.TabIndex = 174
        Me.Panel22.Controls.Add(Me.Label27)
        Me.Panel22.Controls.Add(Me.Label42)
        Me.Panel22.Controls.Add(Me.Label47)
        Me.Panel22.Controls.Add(Me.Label81)
        Me.Panel22.Location = New System.Drawing.Point(452, 16)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(116, 28)
        Me.Panel22.TabIndex = 209
        Me.Label27.Font = New System.Drawing.Font("Tahoma", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(72, 4)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(16, 23)
        Me.Label27.TabIndex = 204
        Me.Label27.Tag = "U_media_limite"
        Me.Label27.Text = "U"
        Me.Label42.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(88, 8)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(32, 20)
        Me.Label42.TabIndex = 205
        Me.Label42.Tag = "U_media_limite"
        Me.Label42.Text = "Hlim"
        Me.Label47.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(24, 8)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(24, 20)
        Me.Label47.TabIndex = 203
        Me.Label47.Tag = "U_media_huecos_norte"
        Me.Label47.Text = "Hm"
        Me.Label81.Font = New System.Drawing.Font("Tahoma", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.Location = New System.Drawing.Point(8, 4)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(14, 23)
        Me.Label81.TabIndex = 202
        Me.Label81.Tag = "U_media_huecos_norte"
        Me.Label81.Text = "U"
        Me.Panel5.Controls.Add(Me.Label31)
        Me.Panel5.Controls.Add(Me.ccf_PorcentaxeOcos_alta_N)
        Me.Panel5.Location = New System.Drawing.Point(248, 12)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(208, 92)
        Me.Panel5.TabIndex = 195
        Me.Label31.Location = New System.Drawing.Point(24, 36)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(152, 20)
        Me.Label31.TabIndex = 194
        Me.Label31.Text = "Porcentaje de huecos:"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ccf_PorcentaxeOcos_alta_N.BorderColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ccf_PorcentaxeOcos_alta_N.ButtonColor = System.Drawing.SystemColors.Control
        Me.ccf_PorcentaxeOcos_alta_N.Items.AddRange(New Object() {"de 0% a  10%", "de 10% a  20%", "de 20% a  30%", "de 30% a  40%", "de 40% a  50%", "de 50% a  60%"})
        Me.ccf_PorcentaxeOcos_alta_N.Location = New System.Drawing.Point(36, 64)
        Me.ccf_PorcentaxeOcos_alta_N.Name = "ccf_PorcentaxeOcos_alta_N"
        Me.ccf_PorcentaxeOcos_alta_N.Size = New System.Drawing.Size(124, 24)
        Me.ccf_PorcentaxeOcos_alta_N.TabIndex = 193
        Me.lb_Umedia_OcosN_alta_carga.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lb_Umedia_OcosN_alta_carga.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Umedia_OcosN_alta_carga.Location = New System.Drawing.Point(456, 44)
        Me.lb_Umedia_OcosN_alta_carga.Name = "lb_Umedia_OcosN_alta_carga"
        Me.lb_Umedia_OcosN_alta_carga.Size = New System.Drawing.Size(44, 24)
        Me.lb_Umedia_OcosN_alta_carga.TabIndex = 173
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga11.arrayTiposPeches = New String() {"Huecos"}
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga11.BackColor = System.Drawing.Color.White
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga11.label_izda = True
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga11.Location = New System.Drawing.Point(4, 16)
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga11.Name = "Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga11"
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga11.PorcentaxeOcos = ""
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga11.Size = New System.Drawing.Size(452, 88)
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga11.TabIndex = 188
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga11.TipoEnvolvente = Tipos_de_datos.Enumerados.Tipo_Paramento_Peche.Piar_complexo
        Me.Label297.BackColor = System.Drawing.Color.White
        Me.Label297.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label297.Location = New System.Drawing.Point(16, 80)
        Me.Label297.Name = "Label297"
        Me.Label297.Size = New System.Drawing.Size(116, 12)
        Me.Label297.TabIndex = 149
        Me.Label297.Text = "Nome"
        Me.Label297.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label298.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label298.Location = New System.Drawing.Point(20, 64)
        Me.Label298.Name = "Label298"
        Me.Label298.Size = New System.Drawing.Size(448, 16)
        Me.Label298.TabIndex = 145
        Me.Label298.Text = "HUECOS."
        Me.Label299.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label299.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label299.Location = New System.Drawing.Point(12, 8)
        Me.Label299.Name = "Label299"
        Me.Label299.Size = New System.Drawing.Size(780, 28)
        Me.Label299.TabIndex = 120
        Me.Label299.Text = "Sección HE 1. Limitación de demanda energética"
        Me.Label299.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label300.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label300.Location = New System.Drawing.Point(16, 40)
        Me.Label300.Name = "Label300"
        Me.Label300.Size = New System.Drawing.Size(608, 24)
        Me.Label300.TabIndex = 51
        Me.Label300.Text = "Ficha justificativa de la opción simplificada . Zonas de alta carga térmica"
        Me.Label302.BackColor = System.Drawing.Color.White
        Me.Label302.Font = New System.Drawing.Font("Tahoma", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label302.Location = New System.Drawing.Point(136, 80)
        Me.Label302.Name = "Label302"
        Me.Label302.Size = New System.Drawing.Size(92, 12)
        Me.Label302.TabIndex = 122
        Me.Label302.Text = "Tipos"
        Me.Label302.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TPanel_Caracteristicas4_AltaCarga.Alto_fijo = 388
        Me.TPanel_Caracteristicas4_AltaCarga.Ancho_fijo = 212
        Me.TPanel_Caracteristicas4_AltaCarga.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_Caracteristicas4_AltaCarga.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TPanel_Caracteristicas4_AltaCarga.Controls.Add(Me.Panel_car_OcosE_alta)
        Me.TPanel_Caracteristicas4_AltaCarga.Controls.Add(Me.Panel_car_OcosN_alta)
        Me.TPanel_Caracteristicas4_AltaCarga.DATO10 = Nothing
        Me.TPanel_Caracteristicas4_AltaCarga.DATO11 = Nothing
        Me.TPanel_Caracteristicas4_AltaCarga.DATO11a = Nothing
        Me.TPanel_Caracteristicas4_AltaCarga.DATO12 = Nothing
        Me.TPanel_Caracteristicas4_AltaCarga.DATO3 = Nothing
        Me.TPanel_Caracteristicas4_AltaCarga.DATO8 = Nothing
        Me.TPanel_Caracteristicas4_AltaCarga.DATO9 = Nothing
        Me.TPanel_Caracteristicas4_AltaCarga.Location = New System.Drawing.Point(580, 100)
        Me.TPanel_Caracteristicas4_AltaCarga.Name = "TPanel_Caracteristicas4_AltaCarga"
        Me.TPanel_Caracteristicas4_AltaCarga.Size = New System.Drawing.Size(212, 412)
        Me.TPanel_Caracteristicas4_AltaCarga.TabIndex = 176
        Me.Panel_car_OcosE_alta.Controls.Add(Me.tbSumFactorSolarHuecosOtros_alta)
        Me.Panel_car_OcosE_alta.Controls.Add(Me.tbFactorSolarHuecosOtros_alta)
        Me.Panel_car_OcosE_alta.Controls.Add(Me.Label281)
        Me.Panel_car_OcosE_alta.Controls.Add(Me.Label282)
        Me.Panel_car_OcosE_alta.Controls.Add(Me.lb_nome_peche_4b_alta)
        Me.Panel_car_OcosE_alta.Controls.Add(Me.link_nome_peche_4b_alta)
        Me.Panel_car_OcosE_alta.Controls.Add(Me.tbSumTransmitanciasHuecosOtros_alta)
        Me.Panel_car_OcosE_alta.Controls.Add(Me.tbTransmitanciasHuecosOtros_alta)
        Me.Panel_car_OcosE_alta.Controls.Add(Me.Label284)
        Me.Panel_car_OcosE_alta.Controls.Add(Me.Label285)
        Me.Panel_car_OcosE_alta.Controls.Add(Me.Label286)
        Me.Panel_car_OcosE_alta.Controls.Add(Me.Label287)
        Me.Panel_car_OcosE_alta.Controls.Add(Me.tbAreaHuecosOtros_alta)
        Me.Panel_car_OcosE_alta.Location = New System.Drawing.Point(4, 28)
        Me.Panel_car_OcosE_alta.Name = "Panel_car_OcosE_alta"
        Me.Panel_car_OcosE_alta.Size = New System.Drawing.Size(204, 264)
        Me.Panel_car_OcosE_alta.TabIndex = 128
        Me.tbSumFactorSolarHuecosOtros_alta.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.tbSumFactorSolarHuecosOtros_alta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbSumFactorSolarHuecosOtros_alta.Location = New System.Drawing.Point(112, 228)
        Me.tbSumFactorSolarHuecosOtros_alta.Name = "tbSumFactorSolarHuecosOtros_alta"
        Me.tbSumFactorSolarHuecosOtros_alta.ReadOnly = True
        Me.tbSumFactorSolarHuecosOtros_alta.Size = New System.Drawing.Size(88, 24)
        Me.tbSumFactorSolarHuecosOtros_alta.TabIndex = 128
        Me.tbSumFactorSolarHuecosOtros_alta.Text = ""
        Me.tbFactorSolarHuecosOtros_alta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbFactorSolarHuecosOtros_alta.Location = New System.Drawing.Point(8, 228)
        Me.tbFactorSolarHuecosOtros_alta.Name = "tbFactorSolarHuecosOtros_alta"
        Me.tbFactorSolarHuecosOtros_alta.Size = New System.Drawing.Size(88, 24)
        Me.tbFactorSolarHuecosOtros_alta.TabIndex = 127
        Me.tbFactorSolarHuecosOtros_alta.Text = ""
        Me.Label281.BackColor = System.Drawing.Color.Transparent
        Me.Label281.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label281.Location = New System.Drawing.Point(116, 204)
        Me.Label281.Name = "Label281"
        Me.Label281.Size = New System.Drawing.Size(84, 24)
        Me.Label281.TabIndex = 130
        Me.Label281.Text = "A·F (m²)"
        Me.Label281.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label282.BackColor = System.Drawing.Color.Transparent
        Me.Label282.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label282.Location = New System.Drawing.Point(12, 204)
        Me.Label282.Name = "Label282"
        Me.Label282.Size = New System.Drawing.Size(84, 20)
        Me.Label282.TabIndex = 129
        Me.Label282.Text = "F"
        Me.Label282.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb_nome_peche_4b_alta.Location = New System.Drawing.Point(4, 28)
        Me.lb_nome_peche_4b_alta.Name = "lb_nome_peche_4b_alta"
        Me.lb_nome_peche_4b_alta.Size = New System.Drawing.Size(196, 44)
        Me.lb_nome_peche_4b_alta.TabIndex = 22
        Me.link_nome_peche_4b_alta.Location = New System.Drawing.Point(96, 8)
        Me.link_nome_peche_4b_alta.Name = "link_nome_peche_4b_alta"
        Me.link_nome_peche_4b_alta.Size = New System.Drawing.Size(100, 16)
        Me.link_nome_peche_4b_alta.TabIndex = 20
        Me.link_nome_peche_4b_alta.TabStop = True
        Me.link_nome_peche_4b_alta.Text = "Seleccionar"
        Me.tbSumTransmitanciasHuecosOtros_alta.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.tbSumTransmitanciasHuecosOtros_alta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbSumTransmitanciasHuecosOtros_alta.Location = New System.Drawing.Point(112, 164)
        Me.tbSumTransmitanciasHuecosOtros_alta.Name = "tbSumTransmitanciasHuecosOtros_alta"
        Me.tbSumTransmitanciasHuecosOtros_alta.ReadOnly = True
        Me.tbSumTransmitanciasHuecosOtros_alta.Size = New System.Drawing.Size(88, 24)
        Me.tbSumTransmitanciasHuecosOtros_alta.TabIndex = 19
        Me.tbSumTransmitanciasHuecosOtros_alta.Text = ""
        Me.tbTransmitanciasHuecosOtros_alta.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.tbTransmitanciasHuecosOtros_alta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbTransmitanciasHuecosOtros_alta.Location = New System.Drawing.Point(8, 164)
        Me.tbTransmitanciasHuecosOtros_alta.Name = "tbTransmitanciasHuecosOtros_alta"
        Me.tbTransmitanciasHuecosOtros_alta.Size = New System.Drawing.Size(88, 24)
        Me.tbTransmitanciasHuecosOtros_alta.TabIndex = 18
        Me.tbTransmitanciasHuecosOtros_alta.Text = ""
        Me.Label284.BackColor = System.Drawing.Color.Transparent
        Me.Label284.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label284.Location = New System.Drawing.Point(116, 140)
        Me.Label284.Name = "Label284"
        Me.Label284.Size = New System.Drawing.Size(84, 24)
        Me.Label284.TabIndex = 126
        Me.Label284.Text = "A·U (W/ºK)"
        Me.Label284.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label285.BackColor = System.Drawing.Color.Transparent
        Me.Label285.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label285.Location = New System.Drawing.Point(12, 140)
        Me.Label285.Name = "Label285"
        Me.Label285.Size = New System.Drawing.Size(84, 20)
        Me.Label285.TabIndex = 125
        Me.Label285.Text = "U"
        Me.Label285.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label286.BackColor = System.Drawing.Color.Transparent
        Me.Label286.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label286.Location = New System.Drawing.Point(4, 4)
        Me.Label286.Name = "Label286"
        Me.Label286.Size = New System.Drawing.Size(96, 24)
        Me.Label286.TabIndex = 124
        Me.Label286.Text = "Cerramiento"
        Me.Label286.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label287.BackColor = System.Drawing.Color.Transparent
        Me.Label287.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label287.Location = New System.Drawing.Point(8, 84)
        Me.Label287.Name = "Label287"
        Me.Label287.Size = New System.Drawing.Size(88, 24)
        Me.Label287.TabIndex = 123
        Me.Label287.Text = "A (m²)"
        Me.Label287.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tbAreaHuecosOtros_alta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbAreaHuecosOtros_alta.Location = New System.Drawing.Point(8, 108)
        Me.tbAreaHuecosOtros_alta.Name = "tbAreaHuecosOtros_alta"
        Me.tbAreaHuecosOtros_alta.Size = New System.Drawing.Size(88, 24)
        Me.tbAreaHuecosOtros_alta.TabIndex = 17
        Me.tbAreaHuecosOtros_alta.Text = ""
        Me.Panel_car_OcosN_alta.Controls.Add(Me.lb_nome_peche_4_alta)
        Me.Panel_car_OcosN_alta.Controls.Add(Me.link_nome_peche_4_alta)
        Me.Panel_car_OcosN_alta.Controls.Add(Me.tbSumTransmitanciasHuecosN_alta)
        Me.Panel_car_OcosN_alta.Controls.Add(Me.tbTransmitanciaHuecosN_alta)
        Me.Panel_car_OcosN_alta.Controls.Add(Me.Label289)
        Me.Panel_car_OcosN_alta.Controls.Add(Me.Label290)
        Me.Panel_car_OcosN_alta.Controls.Add(Me.Label291)
        Me.Panel_car_OcosN_alta.Controls.Add(Me.Label292)
        Me.Panel_car_OcosN_alta.Controls.Add(Me.tbAreaHuecosN_alta)
        Me.Panel_car_OcosN_alta.Location = New System.Drawing.Point(4, 28)
        Me.Panel_car_OcosN_alta.Name = "Panel_car_OcosN_alta"
        Me.Panel_car_OcosN_alta.Size = New System.Drawing.Size(204, 264)
        Me.Panel_car_OcosN_alta.TabIndex = 127
        Me.lb_nome_peche_4_alta.Location = New System.Drawing.Point(4, 28)
        Me.lb_nome_peche_4_alta.Name = "lb_nome_peche_4_alta"
        Me.lb_nome_peche_4_alta.Size = New System.Drawing.Size(196, 44)
        Me.lb_nome_peche_4_alta.TabIndex = 22
        Me.link_nome_peche_4_alta.Location = New System.Drawing.Point(96, 8)
        Me.link_nome_peche_4_alta.Name = "link_nome_peche_4_alta"
        Me.link_nome_peche_4_alta.Size = New System.Drawing.Size(100, 16)
        Me.link_nome_peche_4_alta.TabIndex = 20
        Me.link_nome_peche_4_alta.TabStop = True
        Me.link_nome_peche_4_alta.Text = "Seleccionar"
        Me.tbSumTransmitanciasHuecosN_alta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbSumTransmitanciasHuecosN_alta.Location = New System.Drawing.Point(4, 208)
        Me.tbSumTransmitanciasHuecosN_alta.Name = "tbSumTransmitanciasHuecosN_alta"
        Me.tbSumTransmitanciasHuecosN_alta.ReadOnly = True
        Me.tbSumTransmitanciasHuecosN_alta.Size = New System.Drawing.Size(88, 24)
        Me.tbSumTransmitanciasHuecosN_alta.TabIndex = 19
        Me.tbSumTransmitanciasHuecosN_alta.Text = ""
        Me.tbTransmitanciaHuecosN_alta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbTransmitanciaHuecosN_alta.Location = New System.Drawing.Point(4, 152)
        Me.tbTransmitanciaHuecosN_alta.Name = "tbTransmitanciaHuecosN_alta"
        Me.tbTransmitanciaHuecosN_alta.Size = New System.Drawing.Size(88, 24)
        Me.tbTransmitanciaHuecosN_alta.TabIndex = 18
        Me.tbTransmitanciaHuecosN_alta.Text = ""
        Me.Label289.BackColor = System.Drawing.Color.Transparent
        Me.Label289.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label289.Location = New System.Drawing.Point(8, 184)
        Me.Label289.Name = "Label289"
        Me.Label289.Size = New System.Drawing.Size(88, 24)
        Me.Label289.TabIndex = 126
        Me.Label289.Text = "A·U (W/ºK)"
        Me.Label289.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label290.BackColor = System.Drawing.Color.Transparent
        Me.Label290.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label290.Location = New System.Drawing.Point(4, 128)
        Me.Label290.Name = "Label290"
        Me.Label290.Size = New System.Drawing.Size(100, 20)
        Me.Label290.TabIndex = 125
        Me.Label290.Text = "U (W/m²ºK)"
        Me.Label290.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label291.BackColor = System.Drawing.Color.Transparent
        Me.Label291.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label291.Location = New System.Drawing.Point(4, 4)
        Me.Label291.Name = "Label291"
        Me.Label291.Size = New System.Drawing.Size(96, 24)
        Me.Label291.TabIndex = 124
        Me.Label291.Text = "Cerramiento"
        Me.Label291.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label292.BackColor = System.Drawing.Color.Transparent
        Me.Label292.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label292.Location = New System.Drawing.Point(4, 72)
        Me.Label292.Name = "Label292"
        Me.Label292.Size = New System.Drawing.Size(88, 24)
        Me.Label292.TabIndex = 123
        Me.Label292.Text = "A (m²)"
    End Sub


End Class
