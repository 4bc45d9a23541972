Partial Public Class Form_DB_HE
    Inherits formulario_resx.form_resx

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_DB_HE))
        Label292.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tbAreaHuecosN_alta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbAreaHuecosN_alta.Location = New System.Drawing.Point(4, 96)
        Me.tbAreaHuecosN_alta.Name = "tbAreaHuecosN_alta"
        Me.tbAreaHuecosN_alta.Size = New System.Drawing.Size(88, 24)
        Me.tbAreaHuecosN_alta.TabIndex = 17
        Me.tbAreaHuecosN_alta.Text = ""
        Me.pnl_HE_Seccion1_15.Controls.Add(Me.Label264)
        Me.pnl_HE_Seccion1_15.Controls.Add(Me.Groupb234)
        Me.pnl_HE_Seccion1_15.Controls.Add(Me.Label265)
        Me.pnl_HE_Seccion1_15.Controls.Add(Me.Groupb233)
        Me.pnl_HE_Seccion1_15.Controls.Add(Me.Label267)
        Me.pnl_HE_Seccion1_15.Controls.Add(Me.Groupb232)
        Me.pnl_HE_Seccion1_15.Controls.Add(Me.TPanel_Caracteristicas3_AltaCarga)
        Me.pnl_HE_Seccion1_15.Controls.Add(Me.Label266)
        Me.pnl_HE_Seccion1_15.Controls.Add(Me.Label268)
        Me.pnl_HE_Seccion1_15.Controls.Add(Me.Label270)
        Me.pnl_HE_Seccion1_15.Controls.Add(Me.Label243)
        Me.pnl_HE_Seccion1_15.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.pnl_HE_Seccion1_15.Location = New System.Drawing.Point(16, 32)
        Me.pnl_HE_Seccion1_15.Name = "pnl_HE_Seccion1_15"
        Me.pnl_HE_Seccion1_15.Size = New System.Drawing.Size(808, 520)
        Me.pnl_HE_Seccion1_15.TabIndex = 454
        Me.pnl_HE_Seccion1_15.Visible = False
        Me.Label264.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label264.Location = New System.Drawing.Point(20, 364)
        Me.Label264.Name = "Label264"
        Me.Label264.Size = New System.Drawing.Size(360, 16)
        Me.Label264.TabIndex = 187
        Me.Label264.Text = "LUCERNARIOS (factor solar modificado medio)"
        Me.Groupb234.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb234.Controls.Add(Me.lb_Ulimite_Lucernario_alta_carga)
        Me.Groupb234.Controls.Add(Me.Panel44)
        Me.Groupb234.Controls.Add(Me.Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga10)
        Me.Groupb234.Controls.Add(Me.ctr_advertencia_alta_lucernarios)
        Me.Groupb234.Controls.Add(Me.PictureBox18)
        Me.Groupb234.Controls.Add(Me.lb_Umedia_Lucernario_alta_carga)
        Me.Groupb234.Location = New System.Drawing.Point(8, 368)
        Me.Groupb234.Name = "Groupb234"
        Me.Groupb234.Size = New System.Drawing.Size(572, 108)
        Me.Groupb234.TabIndex = 224
        Me.Groupb234.TabStop = False
        Me.Groupb234.Text = Nothing
        Me.lb_Ulimite_Lucernario_alta_carga.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lb_Ulimite_Lucernario_alta_carga.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Ulimite_Lucernario_alta_carga.Location = New System.Drawing.Point(520, 44)
        Me.lb_Ulimite_Lucernario_alta_carga.Name = "lb_Ulimite_Lucernario_alta_carga"
        Me.lb_Ulimite_Lucernario_alta_carga.Size = New System.Drawing.Size(44, 24)
        Me.lb_Ulimite_Lucernario_alta_carga.TabIndex = 198
        Me.Panel44.Controls.Add(Me.Label350)
        Me.Panel44.Controls.Add(Me.Label351)
        Me.Panel44.Controls.Add(Me.Label352)
        Me.Panel44.Controls.Add(Me.Label353)
        Me.Panel44.Location = New System.Drawing.Point(452, 16)
        Me.Panel44.Name = "Panel44"
        Me.Panel44.Size = New System.Drawing.Size(116, 28)
        Me.Panel44.TabIndex = 209
        Me.Label350.Font = New System.Drawing.Font("Tahoma", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label350.Location = New System.Drawing.Point(72, 4)
        Me.Label350.Name = "Label350"
        Me.Label350.Size = New System.Drawing.Size(16, 23)
        Me.Label350.TabIndex = 204
        Me.Label350.Tag = "U_media_limite"
        Me.Label350.Text = "F"
        Me.Label351.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label351.Location = New System.Drawing.Point(88, 8)
        Me.Label351.Name = "Label351"
        Me.Label351.Size = New System.Drawing.Size(32, 20)
        Me.Label351.TabIndex = 205
        Me.Label351.Tag = "U_media_limite"
        Me.Label351.Text = "Llim"
        Me.Label352.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label352.Location = New System.Drawing.Point(22, 8)
        Me.Label352.Name = "Label352"
        Me.Label352.Size = New System.Drawing.Size(24, 20)
        Me.Label352.TabIndex = 203
        Me.Label352.Tag = "F_media_lucernarios"
        Me.Label352.Text = "Lm"
        Me.Label353.Font = New System.Drawing.Font("Tahoma", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label353.Location = New System.Drawing.Point(8, 4)
        Me.Label353.Name = "Label353"
        Me.Label353.Size = New System.Drawing.Size(14, 23)
        Me.Label353.TabIndex = 202
        Me.Label353.Tag = "F_media_lucernarios"
        Me.Label353.Text = "F"
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga10.arrayTiposPeches = New String() {"Lucernarios"}
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga10.BackColor = System.Drawing.Color.White
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga10.label_izda = False
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga10.Location = New System.Drawing.Point(4, 16)
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga10.Name = "Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga10"
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga10.PorcentaxeOcos = ""
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga10.Size = New System.Drawing.Size(440, 88)
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga10.TabIndex = 202
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga10.TipoEnvolvente = Tipos_de_datos.Enumerados.Tipo_Paramento_Peche.paramento_solar
        Me.ctr_advertencia_alta_lucernarios.BackColor = System.Drawing.Color.White
        Me.ctr_advertencia_alta_lucernarios.CorDeFondo = System.Drawing.Color.White
        Me.ctr_advertencia_alta_lucernarios.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ctr_advertencia_alta_lucernarios.Location = New System.Drawing.Point(460, 72)
        Me.ctr_advertencia_alta_lucernarios.mensaxe = "La transmitancia límite deberá ser mayor o igual a la transmitancia media"
        Me.ctr_advertencia_alta_lucernarios.Name = "ctr_advertencia_alta_lucernarios"
        Me.ctr_advertencia_alta_lucernarios.Size = New System.Drawing.Size(24, 24)
        Me.ctr_advertencia_alta_lucernarios.TabIndex = 219
        Me.PictureBox18.Image = CType(resources.GetObject("PictureBox18.Image"), System.Drawing.Image)
        Me.PictureBox18.Location = New System.Drawing.Point(500, 48)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox18.TabIndex = 218
        Me.PictureBox18.TabStop = False
        Me.lb_Umedia_Lucernario_alta_carga.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lb_Umedia_Lucernario_alta_carga.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Umedia_Lucernario_alta_carga.Location = New System.Drawing.Point(456, 44)
        Me.lb_Umedia_Lucernario_alta_carga.Name = "lb_Umedia_Lucernario_alta_carga"
        Me.lb_Umedia_Lucernario_alta_carga.Size = New System.Drawing.Size(44, 24)
        Me.lb_Umedia_Lucernario_alta_carga.TabIndex = 197
        Me.Label265.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label265.Location = New System.Drawing.Point(20, 228)
        Me.Label265.Name = "Label265"
        Me.Label265.Size = New System.Drawing.Size(356, 20)
        Me.Label265.TabIndex = 186
        Me.Label265.Text = "CUBIERTAS"
        Me.Groupb233.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb233.Controls.Add(Me.lb_Umedia_Cuberta_alta_carga)
        Me.Groupb233.Controls.Add(Me.ctr_advertencia_alta_cubertas)
        Me.Groupb233.Controls.Add(Me.Panel45)
        Me.Groupb233.Controls.Add(Me.Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga9)
        Me.Groupb233.Controls.Add(Me.PictureBox17)
        Me.Groupb233.Controls.Add(Me.lb_Ulimite_Cuberta_alta_carga)
        Me.Groupb233.Location = New System.Drawing.Point(8, 232)
        Me.Groupb233.Name = "Groupb233"
        Me.Groupb233.Size = New System.Drawing.Size(572, 108)
        Me.Groupb233.TabIndex = 223
        Me.Groupb233.TabStop = False
        Me.Groupb233.Text = Nothing
        Me.lb_Umedia_Cuberta_alta_carga.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lb_Umedia_Cuberta_alta_carga.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Umedia_Cuberta_alta_carga.Location = New System.Drawing.Point(456, 44)
        Me.lb_Umedia_Cuberta_alta_carga.Name = "lb_Umedia_Cuberta_alta_carga"
        Me.lb_Umedia_Cuberta_alta_carga.Size = New System.Drawing.Size(44, 24)
        Me.lb_Umedia_Cuberta_alta_carga.TabIndex = 193
        Me.ctr_advertencia_alta_cubertas.BackColor = System.Drawing.Color.White
        Me.ctr_advertencia_alta_cubertas.CorDeFondo = System.Drawing.Color.White
        Me.ctr_advertencia_alta_cubertas.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ctr_advertencia_alta_cubertas.Location = New System.Drawing.Point(460, 72)
        Me.ctr_advertencia_alta_cubertas.mensaxe = "La transmitancia límite deberá ser mayor o igual a la transmitancia media"
        Me.ctr_advertencia_alta_cubertas.Name = "ctr_advertencia_alta_cubertas"
        Me.ctr_advertencia_alta_cubertas.Size = New System.Drawing.Size(24, 24)
        Me.ctr_advertencia_alta_cubertas.TabIndex = 220
        Me.Panel45.Controls.Add(Me.Label373)
        Me.Panel45.Controls.Add(Me.Label375)
        Me.Panel45.Controls.Add(Me.Label383)
        Me.Panel45.Controls.Add(Me.Label385)
        Me.Panel45.Location = New System.Drawing.Point(452, 16)
        Me.Panel45.Name = "Panel45"
        Me.Panel45.Size = New System.Drawing.Size(116, 28)
        Me.Panel45.TabIndex = 210
        Me.Label373.Font = New System.Drawing.Font("Tahoma", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label373.Location = New System.Drawing.Point(72, 4)
        Me.Label373.Name = "Label373"
        Me.Label373.Size = New System.Drawing.Size(16, 23)
        Me.Label373.TabIndex = 204
        Me.Label373.Tag = "U_media_limite"
        Me.Label373.Text = "U"
        Me.Label375.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label375.Location = New System.Drawing.Point(88, 8)
        Me.Label375.Name = "Label375"
        Me.Label375.Size = New System.Drawing.Size(32, 20)
        Me.Label375.TabIndex = 205
        Me.Label375.Tag = "U_media_limite"
        Me.Label375.Text = "Clim"
        Me.Label383.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label383.Location = New System.Drawing.Point(22, 8)
        Me.Label383.Name = "Label383"
        Me.Label383.Size = New System.Drawing.Size(24, 20)
        Me.Label383.TabIndex = 203
        Me.Label383.Tag = "U_media_cubiertas"
        Me.Label383.Text = "Cm"
        Me.Label385.Font = New System.Drawing.Font("Tahoma", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label385.Location = New System.Drawing.Point(8, 4)
        Me.Label385.Name = "Label385"
        Me.Label385.Size = New System.Drawing.Size(14, 23)
        Me.Label385.TabIndex = 202
        Me.Label385.Tag = "U_media_cubiertas"
        Me.Label385.Text = "U"
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga9.arrayTiposPeches = New String() {"En contacto con el aire", "En contacto con un espacio no habitable", "Puente térmico (contorno de lucernario > 0.5 m²)", "Lucernario"}
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga9.BackColor = System.Drawing.Color.White
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga9.label_izda = False
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga9.Location = New System.Drawing.Point(4, 16)
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga9.Name = "Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga9"
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga9.PorcentaxeOcos = ""
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga9.Size = New System.Drawing.Size(452, 88)
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga9.TabIndex = 201
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga9.TipoEnvolvente = Tipos_de_datos.Enumerados.Tipo_Paramento_Peche.coberta
        Me.PictureBox17.Image = CType(resources.GetObject("PictureBox17.Image"), System.Drawing.Image)
        Me.PictureBox17.Location = New System.Drawing.Point(500, 48)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox17.TabIndex = 217
        Me.PictureBox17.TabStop = False
        Me.lb_Ulimite_Cuberta_alta_carga.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lb_Ulimite_Cuberta_alta_carga.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Ulimite_Cuberta_alta_carga.Location = New System.Drawing.Point(520, 44)
        Me.lb_Ulimite_Cuberta_alta_carga.Name = "lb_Ulimite_Cuberta_alta_carga"
        Me.lb_Ulimite_Cuberta_alta_carga.Size = New System.Drawing.Size(44, 24)
        Me.lb_Ulimite_Cuberta_alta_carga.TabIndex = 194
        Me.Label267.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label267.Location = New System.Drawing.Point(24, 92)
        Me.Label267.Name = "Label267"
        Me.Label267.Size = New System.Drawing.Size(124, 16)
        Me.Label267.TabIndex = 184
        Me.Label267.Text = "SUELOS."
        Me.Groupb232.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb232.Controls.Add(Me.Panel46)
        Me.Groupb232.Controls.Add(Me.lb_Umedia_Solo_alta_carga)
        Me.Groupb232.Controls.Add(Me.Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga8)
        Me.Groupb232.Controls.Add(Me.lb_Ulimite_Solo_alta_carga)
        Me.Groupb232.Controls.Add(Me.PictureBox16)
        Me.Groupb232.Controls.Add(Me.ctr_advertencia_alta_suelos)
        Me.Groupb232.Location = New System.Drawing.Point(8, 96)
        Me.Groupb232.Name = "Groupb232"
        Me.Groupb232.Size = New System.Drawing.Size(572, 108)
        Me.Groupb232.TabIndex = 222
        Me.Groupb232.TabStop = False
        Me.Groupb232.Text = Nothing
        Me.Panel46.Controls.Add(Me.Label394)
        Me.Panel46.Controls.Add(Me.Label395)
        Me.Panel46.Controls.Add(Me.Label396)
        Me.Panel46.Controls.Add(Me.Label397)
        Me.Panel46.Location = New System.Drawing.Point(452, 16)
        Me.Panel46.Name = "Panel46"
        Me.Panel46.Size = New System.Drawing.Size(116, 28)
        Me.Panel46.TabIndex = 211
        Me.Label394.Font = New System.Drawing.Font("Tahoma", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label394.Location = New System.Drawing.Point(72, 4)
        Me.Label394.Name = "Label394"
        Me.Label394.Size = New System.Drawing.Size(16, 23)
        Me.Label394.TabIndex = 204
        Me.Label394.Tag = "U_media_limite"
        Me.Label394.Text = "U"
        Me.Label395.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label395.Location = New System.Drawing.Point(88, 8)
        Me.Label395.Name = "Label395"
        Me.Label395.Size = New System.Drawing.Size(32, 20)
        Me.Label395.TabIndex = 205
        Me.Label395.Tag = "U_media_limite"
        Me.Label395.Text = "Slim"
        Me.Label396.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label396.Location = New System.Drawing.Point(22, 8)
        Me.Label396.Name = "Label396"
        Me.Label396.Size = New System.Drawing.Size(24, 20)
        Me.Label396.TabIndex = 203
        Me.Label396.Tag = "U_media_suelos"
        Me.Label396.Text = "Sm"
        Me.Label397.Font = New System.Drawing.Font("Tahoma", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label397.Location = New System.Drawing.Point(8, 4)
        Me.Label397.Name = "Label397"
        Me.Label397.Size = New System.Drawing.Size(14, 23)
        Me.Label397.TabIndex = 202
        Me.Label397.Tag = "U_media_suelos"
        Me.Label397.Text = "U"
        Me.lb_Umedia_Solo_alta_carga.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lb_Umedia_Solo_alta_carga.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Umedia_Solo_alta_carga.Location = New System.Drawing.Point(456, 44)
        Me.lb_Umedia_Solo_alta_carga.Name = "lb_Umedia_Solo_alta_carga"
        Me.lb_Umedia_Solo_alta_carga.Size = New System.Drawing.Size(44, 24)
        Me.lb_Umedia_Solo_alta_carga.TabIndex = 190
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga8.arrayTiposPeches = New String() {"Apoyados sobre el terreno", "En contacto con espacios no habitables", "En contacto con el espacio exterior"}
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga8.BackColor = System.Drawing.Color.White
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga8.label_izda = False
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga8.Location = New System.Drawing.Point(4, 16)
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga8.Name = "Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga8"
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga8.PorcentaxeOcos = ""
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga8.Size = New System.Drawing.Size(452, 88)
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga8.TabIndex = 200
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga8.TipoEnvolvente = Tipos_de_datos.Enumerados.Tipo_Paramento_Peche.soleira
        Me.lb_Ulimite_Solo_alta_carga.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lb_Ulimite_Solo_alta_carga.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Ulimite_Solo_alta_carga.Location = New System.Drawing.Point(520, 44)
        Me.lb_Ulimite_Solo_alta_carga.Name = "lb_Ulimite_Solo_alta_carga"
        Me.lb_Ulimite_Solo_alta_carga.Size = New System.Drawing.Size(44, 24)
        Me.lb_Ulimite_Solo_alta_carga.TabIndex = 191
        Me.PictureBox16.Image = CType(resources.GetObject("PictureBox16.Image"), System.Drawing.Image)
        Me.PictureBox16.Location = New System.Drawing.Point(500, 48)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox16.TabIndex = 216
        Me.PictureBox16.TabStop = False
        Me.ctr_advertencia_alta_suelos.BackColor = System.Drawing.Color.White
        Me.ctr_advertencia_alta_suelos.CorDeFondo = System.Drawing.Color.White
        Me.ctr_advertencia_alta_suelos.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ctr_advertencia_alta_suelos.Location = New System.Drawing.Point(460, 72)
        Me.ctr_advertencia_alta_suelos.mensaxe = "La transmitancia límite deberá ser mayor o igual a la transmitancia media"
        Me.ctr_advertencia_alta_suelos.Name = "ctr_advertencia_alta_suelos"
        Me.ctr_advertencia_alta_suelos.Size = New System.Drawing.Size(24, 24)
        Me.ctr_advertencia_alta_suelos.TabIndex = 221
        Me.TPanel_Caracteristicas3_AltaCarga.Alto_fijo = 388
        Me.TPanel_Caracteristicas3_AltaCarga.Ancho_fijo = 212
        Me.TPanel_Caracteristicas3_AltaCarga.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_Caracteristicas3_AltaCarga.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TPanel_Caracteristicas3_AltaCarga.Controls.Add(Me.Panel_car_suelos_altaCarga)
        Me.TPanel_Caracteristicas3_AltaCarga.Controls.Add(Me.Panel_car_lucernarios_altaCarga)
        Me.TPanel_Caracteristicas3_AltaCarga.DATO10 = Nothing
        Me.TPanel_Caracteristicas3_AltaCarga.DATO11 = Nothing
        Me.TPanel_Caracteristicas3_AltaCarga.DATO11a = Nothing
        Me.TPanel_Caracteristicas3_AltaCarga.DATO12 = CType(Nothing, controles.control_combo_flat)
        Me.TPanel_Caracteristicas3_AltaCarga.DATO3 = Nothing
        Me.TPanel_Caracteristicas3_AltaCarga.DATO8 = CType(Nothing, controles.control_combo_flat)
        Me.TPanel_Caracteristicas3_AltaCarga.DATO9 = Nothing
        Me.TPanel_Caracteristicas3_AltaCarga.Location = New System.Drawing.Point(584, 104)
        Me.TPanel_Caracteristicas3_AltaCarga.Name = "TPanel_Caracteristicas3_AltaCarga"
        Me.TPanel_Caracteristicas3_AltaCarga.Size = New System.Drawing.Size(212, 396)
        Me.TPanel_Caracteristicas3_AltaCarga.TabIndex = 196
        Me.Panel_car_suelos_altaCarga.Controls.Add(Me.lb_nome_peche_3b_alta)
        Me.Panel_car_suelos_altaCarga.Controls.Add(Me.link_nome_peche_3b_alta)
        Me.Panel_car_suelos_altaCarga.Controls.Add(Me.tbSumTransmitancias3_alta)
        Me.Panel_car_suelos_altaCarga.Controls.Add(Me.tbTransmitancias3_alta)
        Me.Panel_car_suelos_altaCarga.Controls.Add(Me.Label247)
        Me.Panel_car_suelos_altaCarga.Controls.Add(Me.Label248)
        Me.Panel_car_suelos_altaCarga.Controls.Add(Me.Label249)
        Me.Panel_car_suelos_altaCarga.Controls.Add(Me.Label250)
        Me.Panel_car_suelos_altaCarga.Controls.Add(Me.tbArea3_alta)
        Me.Panel_car_suelos_altaCarga.Location = New System.Drawing.Point(4, 28)
        Me.Panel_car_suelos_altaCarga.Name = "Panel_car_suelos_altaCarga"
        Me.Panel_car_suelos_altaCarga.Size = New System.Drawing.Size(204, 264)
        Me.Panel_car_suelos_altaCarga.TabIndex = 127
        Me.lb_nome_peche_3b_alta.Location = New System.Drawing.Point(4, 28)
        Me.lb_nome_peche_3b_alta.Name = "lb_nome_peche_3b_alta"
        Me.lb_nome_peche_3b_alta.Size = New System.Drawing.Size(196, 44)
        Me.lb_nome_peche_3b_alta.TabIndex = 22
        Me.link_nome_peche_3b_alta.Location = New System.Drawing.Point(96, 8)
        Me.link_nome_peche_3b_alta.Name = "link_nome_peche_3b_alta"
        Me.link_nome_peche_3b_alta.Size = New System.Drawing.Size(100, 16)
        Me.link_nome_peche_3b_alta.TabIndex = 20
        Me.link_nome_peche_3b_alta.TabStop = True
        Me.link_nome_peche_3b_alta.Text = "Seleccionar"
        Me.tbSumTransmitancias3_alta.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.tbSumTransmitancias3_alta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbSumTransmitancias3_alta.Location = New System.Drawing.Point(4, 220)
        Me.tbSumTransmitancias3_alta.Name = "tbSumTransmitancias3_alta"
        Me.tbSumTransmitancias3_alta.ReadOnly = True
        Me.tbSumTransmitancias3_alta.Size = New System.Drawing.Size(88, 24)
        Me.tbSumTransmitancias3_alta.TabIndex = 19
        Me.tbSumTransmitancias3_alta.Text = ""
        Me.tbTransmitancias3_alta.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.tbTransmitancias3_alta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbTransmitancias3_alta.Location = New System.Drawing.Point(4, 164)
        Me.tbTransmitancias3_alta.Name = "tbTransmitancias3_alta"
        Me.tbTransmitancias3_alta.Size = New System.Drawing.Size(88, 24)
        Me.tbTransmitancias3_alta.TabIndex = 18
        Me.tbTransmitancias3_alta.Text = ""
        Me.Label247.BackColor = System.Drawing.Color.Transparent
        Me.Label247.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label247.Location = New System.Drawing.Point(8, 196)
        Me.Label247.Name = "Label247"
        Me.Label247.Size = New System.Drawing.Size(88, 24)
        Me.Label247.TabIndex = 126
        Me.Label247.Text = "A·U (W/ºK)"
        Me.Label247.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label248.BackColor = System.Drawing.Color.Transparent
        Me.Label248.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label248.Location = New System.Drawing.Point(4, 140)
        Me.Label248.Name = "Label248"
        Me.Label248.Size = New System.Drawing.Size(100, 20)
        Me.Label248.TabIndex = 125
        Me.Label248.Text = "U (W/m²ºK)"
        Me.Label248.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label249.BackColor = System.Drawing.Color.Transparent
        Me.Label249.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label249.Location = New System.Drawing.Point(4, 4)
        Me.Label249.Name = "Label249"
        Me.Label249.Size = New System.Drawing.Size(96, 24)
        Me.Label249.TabIndex = 124
        Me.Label249.Text = "Cerramiento"
        Me.Label249.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label250.BackColor = System.Drawing.Color.Transparent
        Me.Label250.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label250.Location = New System.Drawing.Point(4, 84)
        Me.Label250.Name = "Label250"
        Me.Label250.Size = New System.Drawing.Size(88, 24)
        Me.Label250.TabIndex = 123
        Me.Label250.Text = "A (m²)"
        Me.Label250.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tbArea3_alta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbArea3_alta.Location = New System.Drawing.Point(4, 108)
        Me.tbArea3_alta.Name = "tbArea3_alta"
        Me.tbArea3_alta.Size = New System.Drawing.Size(88, 24)
        Me.tbArea3_alta.TabIndex = 17
        Me.tbArea3_alta.Text = ""
        Me.Panel_car_lucernarios_altaCarga.Controls.Add(Me.lb_nome_peche_3_alta)
        Me.Panel_car_lucernarios_altaCarga.Controls.Add(Me.link_nome_peche_3_alta)
        Me.Panel_car_lucernarios_altaCarga.Controls.Add(Me.tbSumFactorSolar3_alta)
        Me.Panel_car_lucernarios_altaCarga.Controls.Add(Me.tbFactorSolar3_alta)
        Me.Panel_car_lucernarios_altaCarga.Controls.Add(Me.Label252)
        Me.Panel_car_lucernarios_altaCarga.Controls.Add(Me.Label253)
        Me.Panel_car_lucernarios_altaCarga.Controls.Add(Me.Label254)
        Me.Panel_car_lucernarios_altaCarga.Controls.Add(Me.Label255)
        Me.Panel_car_lucernarios_altaCarga.Controls.Add(Me.tbArea3_otros_alta)
        Me.Panel_car_lucernarios_altaCarga.Location = New System.Drawing.Point(4, 28)
        Me.Panel_car_lucernarios_altaCarga.Name = "Panel_car_lucernarios_altaCarga"
        Me.Panel_car_lucernarios_altaCarga.Size = New System.Drawing.Size(204, 264)
        Me.Panel_car_lucernarios_altaCarga.TabIndex = 128
        Me.lb_nome_peche_3_alta.Location = New System.Drawing.Point(4, 28)
        Me.lb_nome_peche_3_alta.Name = "lb_nome_peche_3_alta"
        Me.lb_nome_peche_3_alta.Size = New System.Drawing.Size(196, 44)
        Me.lb_nome_peche_3_alta.TabIndex = 22
        Me.link_nome_peche_3_alta.Location = New System.Drawing.Point(96, 8)
        Me.link_nome_peche_3_alta.Name = "link_nome_peche_3_alta"
        Me.link_nome_peche_3_alta.Size = New System.Drawing.Size(100, 16)
        Me.link_nome_peche_3_alta.TabIndex = 20
        Me.link_nome_peche_3_alta.TabStop = True
        Me.link_nome_peche_3_alta.Text = "Seleccionar"
        Me.tbSumFactorSolar3_alta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbSumFactorSolar3_alta.Location = New System.Drawing.Point(8, 220)
        Me.tbSumFactorSolar3_alta.Name = "tbSumFactorSolar3_alta"
        Me.tbSumFactorSolar3_alta.ReadOnly = True
        Me.tbSumFactorSolar3_alta.Size = New System.Drawing.Size(88, 24)
        Me.tbSumFactorSolar3_alta.TabIndex = 19
        Me.tbSumFactorSolar3_alta.Text = ""
        Me.tbFactorSolar3_alta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbFactorSolar3_alta.Location = New System.Drawing.Point(8, 164)
        Me.tbFactorSolar3_alta.Name = "tbFactorSolar3_alta"
        Me.tbFactorSolar3_alta.Size = New System.Drawing.Size(88, 24)
        Me.tbFactorSolar3_alta.TabIndex = 18
        Me.tbFactorSolar3_alta.Text = ""
        Me.Label252.BackColor = System.Drawing.Color.Transparent
        Me.Label252.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label252.Location = New System.Drawing.Point(12, 196)
        Me.Label252.Name = "Label252"
        Me.Label252.Size = New System.Drawing.Size(84, 24)
        Me.Label252.TabIndex = 126
        Me.Label252.Text = "A·F (m²)"
        Me.Label252.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label253.BackColor = System.Drawing.Color.Transparent
        Me.Label253.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label253.Location = New System.Drawing.Point(12, 140)
        Me.Label253.Name = "Label253"
        Me.Label253.Size = New System.Drawing.Size(84, 20)
        Me.Label253.TabIndex = 125
        Me.Label253.Text = "F"
        Me.Label253.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label254.BackColor = System.Drawing.Color.Transparent
        Me.Label254.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label254.Location = New System.Drawing.Point(4, 4)
        Me.Label254.Name = "Label254"
        Me.Label254.Size = New System.Drawing.Size(96, 24)
        Me.Label254.TabIndex = 124
        Me.Label254.Text = "Cerramiento"
        Me.Label254.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label255.BackColor = System.Drawing.Color.Transparent
        Me.Label255.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label255.Location = New System.Drawing.Point(8, 84)
        Me.Label255.Name = "Label255"
        Me.Label255.Size = New System.Drawing.Size(88, 24)
        Me.Label255.TabIndex = 123
        Me.Label255.Text = "A (m²)"
        Me.Label255.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tbArea3_otros_alta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbArea3_otros_alta.Location = New System.Drawing.Point(8, 108)
        Me.tbArea3_otros_alta.Name = "tbArea3_otros_alta"
        Me.tbArea3_otros_alta.Size = New System.Drawing.Size(88, 24)
        Me.tbArea3_otros_alta.TabIndex = 17
        Me.tbArea3_otros_alta.Text = ""
        Me.Label266.BackColor = System.Drawing.Color.White
        Me.Label266.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label266.Location = New System.Drawing.Point(12, 64)
        Me.Label266.Name = "Label266"
        Me.Label266.Size = New System.Drawing.Size(132, 16)
        Me.Label266.TabIndex = 185
        Me.Label266.Text = "Nome"
        Me.Label266.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label268.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label268.Location = New System.Drawing.Point(20, 36)
        Me.Label268.Name = "Label268"
        Me.Label268.Size = New System.Drawing.Size(608, 24)
        Me.Label268.TabIndex = 180
        Me.Label268.Text = "Ficha justificativa de la opción simplificada . Zonas de alta carga térmica"
        Me.Label270.BackColor = System.Drawing.Color.White
        Me.Label270.Font = New System.Drawing.Font("Tahoma", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label270.Location = New System.Drawing.Point(192, 64)
        Me.Label270.Name = "Label270"
        Me.Label270.Size = New System.Drawing.Size(180, 16)
        Me.Label270.TabIndex = 181
        Me.Label270.Text = "Tipos"
        Me.Label270.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label243.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label243.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label243.Location = New System.Drawing.Point(12, 8)
        Me.Label243.Name = "Label243"
        Me.Label243.Size = New System.Drawing.Size(780, 28)
        Me.Label243.TabIndex = 120
        Me.Label243.Text = "Sección HE 1. Limitación de demanda energética"
        Me.Label243.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pnl_HE_Seccion1_14.Controls.Add(Me.Label213)
        Me.pnl_HE_Seccion1_14.Controls.Add(Me.Groupb237)
        Me.pnl_HE_Seccion1_14.Controls.Add(Me.Label212)
        Me.pnl_HE_Seccion1_14.Controls.Add(Me.Groupb236)
        Me.pnl_HE_Seccion1_14.Controls.Add(Me.Label211)
        Me.pnl_HE_Seccion1_14.Controls.Add(Me.Groupb235)
        Me.pnl_HE_Seccion1_14.Controls.Add(Me.TPanel_Caracteristicas2_AltaCarga)
        Me.pnl_HE_Seccion1_14.Controls.Add(Me.Label190)
        Me.pnl_HE_Seccion1_14.Controls.Add(Me.Label191)
        Me.pnl_HE_Seccion1_14.Controls.Add(Me.Label192)
        Me.pnl_HE_Seccion1_14.Controls.Add(Me.Label193)
        Me.pnl_HE_Seccion1_14.Controls.Add(Me.Label195)
        Me.pnl_HE_Seccion1_14.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.pnl_HE_Seccion1_14.Location = New System.Drawing.Point(16, 32)
        Me.pnl_HE_Seccion1_14.Name = "pnl_HE_Seccion1_14"
        Me.pnl_HE_Seccion1_14.Size = New System.Drawing.Size(808, 520)
        Me.pnl_HE_Seccion1_14.TabIndex = 452
        Me.pnl_HE_Seccion1_14.Visible = False
        Me.Label213.BackColor = System.Drawing.Color.White
        Me.Label213.Font = New System.Drawing.Font("Tahoma", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label213.Location = New System.Drawing.Point(20, 332)
        Me.Label213.Name = "Label213"
        Me.Label213.Size = New System.Drawing.Size(128, 16)
        Me.Label213.TabIndex = 186
        Me.Label213.Text = "Orientación C-TER"
        Me.Label213.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Groupb237.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb237.Controls.Add(Me.lb_Ulimite_murosCTer_alta_carga)
        Me.Groupb237.Controls.Add(Me.PictureBox15)
        Me.Groupb237.Controls.Add(Me.Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga7)
        Me.Groupb237.Controls.Add(Me.Panel49)
        Me.Groupb237.Controls.Add(Me.lb_Umedia_murosCTer_alta_carga)
        Me.Groupb237.Controls.Add(Me.ctr_advertencia_alta_murosCTer)
        Me.Groupb237.Location = New System.Drawing.Point(8, 332)
        Me.Groupb237.Name = "Groupb237"
        Me.Groupb237.Size = New System.Drawing.Size(580, 108)
    End Sub

End Class
