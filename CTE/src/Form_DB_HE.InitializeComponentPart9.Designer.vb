Partial Class Form_DB_HE
    Inherits formulario_resx.form_resx

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart9()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_DB_HE))
        Me.Label177.Size = New System.Drawing.Size(16, 23)
        Me.Label177.TabIndex = 204
        Me.Label177.Tag = "U_media_limite"
        Me.Label177.Text = "F"
        Me.Label178.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label178.Location = New System.Drawing.Point(88, 8)
        Me.Label178.Name = "Label178"
        Me.Label178.Size = New System.Drawing.Size(32, 20)
        Me.Label178.TabIndex = 205
        Me.Label178.Tag = "U_media_limite"
        Me.Label178.Text = "Llim"
        Me.Label179.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label179.Location = New System.Drawing.Point(20, 8)
        Me.Label179.Name = "Label179"
        Me.Label179.Size = New System.Drawing.Size(24, 20)
        Me.Label179.TabIndex = 203
        Me.Label179.Tag = "F_media_lucernarios"
        Me.Label179.Text = "Lm"
        Me.Label180.Font = New System.Drawing.Font("Tahoma", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label180.Location = New System.Drawing.Point(8, 5)
        Me.Label180.Name = "Label180"
        Me.Label180.Size = New System.Drawing.Size(14, 23)
        Me.Label180.TabIndex = 202
        Me.Label180.Tag = "F_media_lucernarios"
        Me.Label180.Text = "F"
        Me.PictureBox32.Image = CType(resources.GetObject("PictureBox32.Image"), System.Drawing.Image)
        Me.PictureBox32.Location = New System.Drawing.Point(502, 42)
        Me.PictureBox32.Name = "PictureBox32"
        Me.PictureBox32.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox32.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox32.TabIndex = 216
        Me.PictureBox32.TabStop = False
        Me.ctr_advertencia_baja_lucernarios.BackColor = System.Drawing.Color.White
        Me.ctr_advertencia_baja_lucernarios.CorDeFondo = System.Drawing.Color.White
        Me.ctr_advertencia_baja_lucernarios.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ctr_advertencia_baja_lucernarios.Location = New System.Drawing.Point(458, 66)
        Me.ctr_advertencia_baja_lucernarios.mensaxe = "La transmitancia límite deberá ser mayor o igual a la transmitancia media"
        Me.ctr_advertencia_baja_lucernarios.Name = "ctr_advertencia_baja_lucernarios"
        Me.ctr_advertencia_baja_lucernarios.Size = New System.Drawing.Size(24, 24)
        Me.ctr_advertencia_baja_lucernarios.TabIndex = 223
        Me.ctr_advertencia_baja_lucernarios.Visible = False
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga10.arrayTiposPeches() = New String() {"Lucernarios"}
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga10.BackColor = System.Drawing.Color.White
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga10.label_izda = False
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga10.Location = New System.Drawing.Point(2, 14)
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga10.Name = "Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga10"
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga10.PorcentaxeOcos = ""
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga10.Size = New System.Drawing.Size(452, 84)
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga10.TabIndex = 179
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga10.TipoEnvolvente = Tipos_de_datos.Enumerados.Tipo_Paramento_Peche.Lucernarios
        Me.Label21.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(18, 222)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(356, 18)
        Me.Label21.TabIndex = 151
        Me.Label21.Text = "CUBIERTAS Y LUCERNARIOS(transmitancia media)"
        Me.Groupb225.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb225.Controls.Add(Me.Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga9)
        Me.Groupb225.Controls.Add(Me.PictureBox33)
        Me.Groupb225.Controls.Add(Me.lb_Ulimite_Cuberta_baja_carga)
        Me.Groupb225.Controls.Add(Me.ctr_advertencia_baja_cubiertas)
        Me.Groupb225.Controls.Add(Me.lb_Umedia_Cuberta_baja_carga)
        Me.Groupb225.Controls.Add(Me.Panel31)
        Me.Groupb225.Location = New System.Drawing.Point(8, 222)
        Me.Groupb225.Name = "Groupb225"
        Me.Groupb225.Size = New System.Drawing.Size(578, 112)
        Me.Groupb225.TabIndex = 225
        Me.Groupb225.TabStop = False
        Me.Groupb225.Text = Nothing
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga9.arrayTiposPeches() = New String() {"En contacto con el aire", "En contacto con un espacio no habitable", "Puente térmico (contorno de lucernario > 0.5 m²)", "Lucernario"}
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga9.BackColor = System.Drawing.Color.White
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga9.label_izda = False
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga9.Location = New System.Drawing.Point(2, 18)
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga9.Name = "Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga9"
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga9.PorcentaxeOcos = ""
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga9.Size = New System.Drawing.Size(452, 88)
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga9.TabIndex = 178
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga9.TipoEnvolvente = Tipos_de_datos.Enumerados.Tipo_Paramento_Peche.Cuberta
        Me.PictureBox33.Image = CType(resources.GetObject("PictureBox33.Image"), System.Drawing.Image)
        Me.PictureBox33.Location = New System.Drawing.Point(502, 50)
        Me.PictureBox33.Name = "PictureBox33"
        Me.PictureBox33.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox33.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox33.TabIndex = 217
        Me.PictureBox33.TabStop = False
        Me.lb_Ulimite_Cuberta_baja_carga.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lb_Ulimite_Cuberta_baja_carga.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Ulimite_Cuberta_baja_carga.Location = New System.Drawing.Point(526, 48)
        Me.lb_Ulimite_Cuberta_baja_carga.Name = "lb_Ulimite_Cuberta_baja_carga"
        Me.lb_Ulimite_Cuberta_baja_carga.Size = New System.Drawing.Size(44, 24)
        Me.lb_Ulimite_Cuberta_baja_carga.TabIndex = 170
        Me.ctr_advertencia_baja_cubiertas.BackColor = System.Drawing.Color.White
        Me.ctr_advertencia_baja_cubiertas.CorDeFondo = System.Drawing.Color.White
        Me.ctr_advertencia_baja_cubiertas.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ctr_advertencia_baja_cubiertas.Location = New System.Drawing.Point(458, 74)
        Me.ctr_advertencia_baja_cubiertas.mensaxe = "La transmitancia límite deberá ser mayor o igual a la transmitancia media"
        Me.ctr_advertencia_baja_cubiertas.Name = "ctr_advertencia_baja_cubiertas"
        Me.ctr_advertencia_baja_cubiertas.Size = New System.Drawing.Size(24, 24)
        Me.ctr_advertencia_baja_cubiertas.TabIndex = 222
        Me.ctr_advertencia_baja_cubiertas.Visible = False
        Me.lb_Umedia_Cuberta_baja_carga.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lb_Umedia_Cuberta_baja_carga.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Umedia_Cuberta_baja_carga.Location = New System.Drawing.Point(456, 48)
        Me.lb_Umedia_Cuberta_baja_carga.Name = "lb_Umedia_Cuberta_baja_carga"
        Me.lb_Umedia_Cuberta_baja_carga.Size = New System.Drawing.Size(44, 24)
        Me.lb_Umedia_Cuberta_baja_carga.TabIndex = 169
        Me.Panel31.Controls.Add(Me.Label173)
        Me.Panel31.Controls.Add(Me.Label174)
        Me.Panel31.Controls.Add(Me.Label175)
        Me.Panel31.Controls.Add(Me.Label176)
        Me.Panel31.Location = New System.Drawing.Point(454, 18)
        Me.Panel31.Name = "Panel31"
        Me.Panel31.Size = New System.Drawing.Size(116, 28)
        Me.Panel31.TabIndex = 207
        Me.Label173.Font = New System.Drawing.Font("Tahoma", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label173.Location = New System.Drawing.Point(72, 5)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(16, 23)
        Me.Label173.TabIndex = 204
        Me.Label173.Tag = "U_media_limite"
        Me.Label173.Text = "U"
        Me.Label174.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label174.Location = New System.Drawing.Point(88, 8)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(32, 20)
        Me.Label174.TabIndex = 205
        Me.Label174.Tag = "U_media_limite"
        Me.Label174.Text = "Clim"
        Me.Label175.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label175.Location = New System.Drawing.Point(20, 8)
        Me.Label175.Name = "Label175"
        Me.Label175.Size = New System.Drawing.Size(24, 20)
        Me.Label175.TabIndex = 203
        Me.Label175.Tag = "U_media_cubiertas"
        Me.Label175.Text = "Cm"
        Me.Label176.Font = New System.Drawing.Font("Tahoma", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label176.Location = New System.Drawing.Point(8, 5)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(14, 23)
        Me.Label176.TabIndex = 202
        Me.Label176.Tag = "U_media_cubiertas"
        Me.Label176.Text = "U"
        Me.Label24.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(22, 100)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(116, 16)
        Me.Label24.TabIndex = 145
        Me.Label24.Text = "SUELOS."
        Me.Groupb224.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb224.Controls.Add(Me.ctr_advertencia_baja_suelos)
        Me.Groupb224.Controls.Add(Me.lb_Umedia_Solo_baja_carga)
        Me.Groupb224.Controls.Add(Me.PictureBox34)
        Me.Groupb224.Controls.Add(Me.Panel30)
        Me.Groupb224.Controls.Add(Me.Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga8)
        Me.Groupb224.Controls.Add(Me.lb_Ulimite_Solo_baja_carga)
        Me.Groupb224.Location = New System.Drawing.Point(8, 100)
        Me.Groupb224.Name = "Groupb224"
        Me.Groupb224.Size = New System.Drawing.Size(578, 108)
        Me.Groupb224.TabIndex = 224
        Me.Groupb224.TabStop = False
        Me.Groupb224.Text = Nothing
        Me.ctr_advertencia_baja_suelos.BackColor = System.Drawing.Color.White
        Me.ctr_advertencia_baja_suelos.CorDeFondo = System.Drawing.Color.White
        Me.ctr_advertencia_baja_suelos.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ctr_advertencia_baja_suelos.Location = New System.Drawing.Point(458, 72)
        Me.ctr_advertencia_baja_suelos.mensaxe = "La transmitancia límite deberá ser mayor o igual a la transmitancia media"
        Me.ctr_advertencia_baja_suelos.Name = "ctr_advertencia_baja_suelos"
        Me.ctr_advertencia_baja_suelos.Size = New System.Drawing.Size(24, 24)
        Me.ctr_advertencia_baja_suelos.TabIndex = 221
        Me.ctr_advertencia_baja_suelos.Visible = False
        Me.lb_Umedia_Solo_baja_carga.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lb_Umedia_Solo_baja_carga.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Umedia_Solo_baja_carga.Location = New System.Drawing.Point(454, 44)
        Me.lb_Umedia_Solo_baja_carga.Name = "lb_Umedia_Solo_baja_carga"
        Me.lb_Umedia_Solo_baja_carga.Size = New System.Drawing.Size(44, 24)
        Me.lb_Umedia_Solo_baja_carga.TabIndex = 166
        Me.PictureBox34.Image = CType(resources.GetObject("PictureBox34.Image"), System.Drawing.Image)
        Me.PictureBox34.Location = New System.Drawing.Point(502, 48)
        Me.PictureBox34.Name = "PictureBox34"
        Me.PictureBox34.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox34.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox34.TabIndex = 218
        Me.PictureBox34.TabStop = False
        Me.Panel30.Controls.Add(Me.Label169)
        Me.Panel30.Controls.Add(Me.Label170)
        Me.Panel30.Controls.Add(Me.Label171)
        Me.Panel30.Controls.Add(Me.Label172)
        Me.Panel30.Location = New System.Drawing.Point(454, 16)
        Me.Panel30.Name = "Panel30"
        Me.Panel30.Size = New System.Drawing.Size(116, 28)
        Me.Panel30.TabIndex = 206
        Me.Label169.Font = New System.Drawing.Font("Tahoma", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label169.Location = New System.Drawing.Point(72, 5)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(16, 23)
        Me.Label169.TabIndex = 204
        Me.Label169.Tag = "U_media_limite"
        Me.Label169.Text = "U"
        Me.Label170.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label170.Location = New System.Drawing.Point(88, 8)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(32, 20)
        Me.Label170.TabIndex = 205
        Me.Label170.Tag = "U_media_limite"
        Me.Label170.Text = "Slim"
        Me.Label171.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label171.Location = New System.Drawing.Point(20, 8)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(24, 20)
        Me.Label171.TabIndex = 203
        Me.Label171.Tag = "U_media_suelos"
        Me.Label171.Text = "Sm"
        Me.Label172.Font = New System.Drawing.Font("Tahoma", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label172.Location = New System.Drawing.Point(8, 5)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(14, 23)
        Me.Label172.TabIndex = 202
        Me.Label172.Tag = "U_media_suelos"
        Me.Label172.Text = "U"
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga8.arrayTiposPeches() = New String() {"Apoyados sobre el terreno", "En contacto con espacios no habitables", "En contacto con el espacio exterior"}
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga8.BackColor = System.Drawing.Color.White
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga8.label_izda = False
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga8.Location = New System.Drawing.Point(2, 16)
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga8.Name = "Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga8"
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga8.PorcentaxeOcos = ""
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga8.Size = New System.Drawing.Size(452, 88)
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga8.TabIndex = 177
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga8.TipoEnvolvente = Tipos_de_datos.Enumerados.Tipo_Paramento_Peche.Solo
        Me.lb_Ulimite_Solo_baja_carga.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lb_Ulimite_Solo_baja_carga.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Ulimite_Solo_baja_carga.Location = New System.Drawing.Point(522, 44)
        Me.lb_Ulimite_Solo_baja_carga.Name = "lb_Ulimite_Solo_baja_carga"
        Me.lb_Ulimite_Solo_baja_carga.Size = New System.Drawing.Size(44, 24)
        Me.lb_Ulimite_Solo_baja_carga.TabIndex = 167
        Me.Label405.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label405.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label405.Location = New System.Drawing.Point(12, 8)
        Me.Label405.Name = "Label405"
        Me.Label405.Size = New System.Drawing.Size(780, 28)
        Me.Label405.TabIndex = 180
        Me.Label405.Text = "Sección HE 1. Limitación de demanda energética"
        Me.Label405.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TPanel_Caracteristicas3.Alto_fijo = 388
        Me.TPanel_Caracteristicas3.Ancho_fijo = 212
        Me.TPanel_Caracteristicas3.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_Caracteristicas3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TPanel_Caracteristicas3.Controls.Add(Me.Panel1)
        Me.TPanel_Caracteristicas3.Controls.Add(Me.Panel2)
        Me.TPanel_Caracteristicas3.DATO10 = Nothing
        Me.TPanel_Caracteristicas3.DATO11 = Nothing
        Me.TPanel_Caracteristicas3.DATO11a = Nothing
        Me.TPanel_Caracteristicas3.DATO12 = Nothing
        Me.TPanel_Caracteristicas3.DATO3 = Nothing
        Me.TPanel_Caracteristicas3.DATO8 = Nothing
        Me.TPanel_Caracteristicas3.DATO9 = Nothing
        Me.TPanel_Caracteristicas3.Location = New System.Drawing.Point(588, 108)
        Me.TPanel_Caracteristicas3.Name = "TPanel_Caracteristicas3"
        Me.TPanel_Caracteristicas3.Size = New System.Drawing.Size(212, 388)
        Me.TPanel_Caracteristicas3.TabIndex = 172
        Me.Panel1.Controls.Add(Me.lb_nome_peche_3_baja)
        Me.Panel1.Controls.Add(Me.link_nome_peche_3_baja)
        Me.Panel1.Controls.Add(Me.tbSumTransmitancias3)
        Me.Panel1.Controls.Add(Me.tbTransmitancia3)
        Me.Panel1.Controls.Add(Me.Label94)
        Me.Panel1.Controls.Add(Me.Label93)
        Me.Panel1.Controls.Add(Me.Label92)
        Me.Panel1.Controls.Add(Me.Label91)
        Me.Panel1.Controls.Add(Me.tbArea3)
        Me.Panel1.Location = New System.Drawing.Point(4, 28)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(204, 264)
        Me.Panel1.TabIndex = 127
        Me.lb_nome_peche_3_baja.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_nome_peche_3_baja.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_nome_peche_3_baja.Location = New System.Drawing.Point(4, 28)
        Me.lb_nome_peche_3_baja.Name = "lb_nome_peche_3_baja"
        Me.lb_nome_peche_3_baja.Size = New System.Drawing.Size(196, 68)
        Me.lb_nome_peche_3_baja.TabIndex = 22
        Me.ToolTip_peches.SetToolTip(Me.lb_nome_peche_3_baja, "Haga click para editar el cerramiento actual")
        Me.link_nome_peche_3_baja.Location = New System.Drawing.Point(96, 8)
        Me.link_nome_peche_3_baja.Name = "link_nome_peche_3_baja"
        Me.link_nome_peche_3_baja.Size = New System.Drawing.Size(100, 16)
        Me.link_nome_peche_3_baja.TabIndex = 20
        Me.link_nome_peche_3_baja.TabStop = True
        Me.link_nome_peche_3_baja.Text = "Selecccionar"
        Me.tbSumTransmitancias3.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.tbSumTransmitancias3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbSumTransmitancias3.Location = New System.Drawing.Point(4, 232)
        Me.tbSumTransmitancias3.Name = "tbSumTransmitancias3"
        Me.tbSumTransmitancias3.ReadOnly = True
        Me.tbSumTransmitancias3.Size = New System.Drawing.Size(88, 24)
        Me.tbSumTransmitancias3.TabIndex = 19
        Me.tbSumTransmitancias3.Text = ""
        Me.tbTransmitancia3.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.tbTransmitancia3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbTransmitancia3.Location = New System.Drawing.Point(4, 176)
        Me.tbTransmitancia3.Name = "tbTransmitancia3"
        Me.tbTransmitancia3.ReadOnly = True
        Me.tbTransmitancia3.Size = New System.Drawing.Size(88, 24)
        Me.tbTransmitancia3.TabIndex = 18
        Me.tbTransmitancia3.Text = ""
        Me.Label94.BackColor = System.Drawing.Color.Transparent
        Me.Label94.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label94.Location = New System.Drawing.Point(8, 208)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(88, 24)
        Me.Label94.TabIndex = 126
        Me.Label94.Text = "A·U (W/ºK)"
        Me.Label94.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label93.BackColor = System.Drawing.Color.Transparent
        Me.Label93.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label93.Location = New System.Drawing.Point(4, 152)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(100, 20)
        Me.Label93.TabIndex = 125
        Me.Label93.Text = "U (W/m²ºK)"
        Me.Label93.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label92.BackColor = System.Drawing.Color.Transparent
        Me.Label92.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.Location = New System.Drawing.Point(4, 4)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(96, 24)
        Me.Label92.TabIndex = 124
        Me.Label92.Text = "Cerramiento"
        Me.Label92.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label91.BackColor = System.Drawing.Color.Transparent
        Me.Label91.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label91.Location = New System.Drawing.Point(4, 96)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(88, 24)
        Me.Label91.TabIndex = 123
        Me.Label91.Text = "A (m²)"
        Me.Label91.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tbArea3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbArea3.Location = New System.Drawing.Point(4, 120)
        Me.tbArea3.Name = "tbArea3"
        Me.tbArea3.Size = New System.Drawing.Size(88, 24)
        Me.tbArea3.TabIndex = 17
        Me.tbArea3.Text = ""
        Me.Panel2.Controls.Add(Me.lb_nome_peche_3b_baja)
        Me.Panel2.Controls.Add(Me.link_nome_peche_3b_baja)
        Me.Panel2.Controls.Add(Me.tbSumTransmitancias3_lucernarios)
        Me.Panel2.Controls.Add(Me.tbTransmitancia3_lucernarios)
        Me.Panel2.Controls.Add(Me.Label96)
        Me.Panel2.Controls.Add(Me.Label97)
        Me.Panel2.Controls.Add(Me.Label98)
        Me.Panel2.Controls.Add(Me.Label99)
        Me.Panel2.Controls.Add(Me.tbArea3_lucernarios)
        Me.Panel2.Location = New System.Drawing.Point(4, 28)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(204, 264)
        Me.Panel2.TabIndex = 128
        Me.lb_nome_peche_3b_baja.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_nome_peche_3b_baja.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_nome_peche_3b_baja.Location = New System.Drawing.Point(4, 28)
        Me.lb_nome_peche_3b_baja.Name = "lb_nome_peche_3b_baja"
        Me.lb_nome_peche_3b_baja.Size = New System.Drawing.Size(196, 56)
        Me.lb_nome_peche_3b_baja.TabIndex = 22
        Me.ToolTip_peches.SetToolTip(Me.lb_nome_peche_3b_baja, "Haga click para editar el cerramiento actual")
        Me.link_nome_peche_3b_baja.Location = New System.Drawing.Point(96, 8)
        Me.link_nome_peche_3b_baja.Name = "link_nome_peche_3b_baja"
        Me.link_nome_peche_3b_baja.Size = New System.Drawing.Size(100, 16)
        Me.link_nome_peche_3b_baja.TabIndex = 20
        Me.link_nome_peche_3b_baja.TabStop = True
        Me.link_nome_peche_3b_baja.Text = "Seleccionar"
        Me.tbSumTransmitancias3_lucernarios.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.tbSumTransmitancias3_lucernarios.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbSumTransmitancias3_lucernarios.Location = New System.Drawing.Point(8, 220)
        Me.tbSumTransmitancias3_lucernarios.Name = "tbSumTransmitancias3_lucernarios"
        Me.tbSumTransmitancias3_lucernarios.ReadOnly = True
        Me.tbSumTransmitancias3_lucernarios.Size = New System.Drawing.Size(88, 24)
        Me.tbSumTransmitancias3_lucernarios.TabIndex = 19
        Me.tbSumTransmitancias3_lucernarios.Text = ""
        Me.tbTransmitancia3_lucernarios.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.tbTransmitancia3_lucernarios.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbTransmitancia3_lucernarios.Location = New System.Drawing.Point(8, 164)
        Me.tbTransmitancia3_lucernarios.Name = "tbTransmitancia3_lucernarios"
        Me.tbTransmitancia3_lucernarios.ReadOnly = True
        Me.tbTransmitancia3_lucernarios.Size = New System.Drawing.Size(88, 24)
        Me.tbTransmitancia3_lucernarios.TabIndex = 18
        Me.tbTransmitancia3_lucernarios.Text = ""
        Me.Label96.BackColor = System.Drawing.Color.Transparent
        Me.Label96.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label96.Location = New System.Drawing.Point(12, 196)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(84, 24)
        Me.Label96.TabIndex = 126
        Me.Label96.Text = "A·F (m²)"
        Me.Label96.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label97.BackColor = System.Drawing.Color.Transparent
        Me.Label97.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label97.Location = New System.Drawing.Point(12, 140)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(84, 20)
        Me.Label97.TabIndex = 125
        Me.Label97.Text = "F"
        Me.Label97.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label98.BackColor = System.Drawing.Color.Transparent
        Me.Label98.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label98.Location = New System.Drawing.Point(4, 4)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(96, 24)
        Me.Label98.TabIndex = 124
        Me.Label98.Text = "Cerramiento"
        Me.Label98.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label99.BackColor = System.Drawing.Color.Transparent
        Me.Label99.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label99.Location = New System.Drawing.Point(8, 84)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(88, 24)
        Me.Label99.TabIndex = 123
        Me.Label99.Text = "A (m²)"
        Me.Label99.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tbArea3_lucernarios.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbArea3_lucernarios.Location = New System.Drawing.Point(8, 108)
        Me.tbArea3_lucernarios.Name = "tbArea3_lucernarios"
        Me.tbArea3_lucernarios.Size = New System.Drawing.Size(88, 24)
        Me.tbArea3_lucernarios.TabIndex = 17
        Me.tbArea3_lucernarios.Text = ""
        Me.Label23.BackColor = System.Drawing.Color.White
        Me.Label23.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(10, 70)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(120, 20)
        Me.Label23.TabIndex = 149
        Me.Label23.Text = "Nome"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label26.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(16, 40)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(608, 24)
        Me.Label26.TabIndex = 51
        Me.Label26.Text = "Ficha justificativa de la opción simplificada . Zonas de baja carga térmica"
        Me.Label29.BackColor = System.Drawing.Color.White
        Me.Label29.Font = New System.Drawing.Font("Tahoma", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(198, 70)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(180, 20)
        Me.Label29.TabIndex = 122
        Me.Label29.Text = "Tipos"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pnl_HE_Seccion1_5.Controls.Add(Me.Label55)
        Me.pnl_HE_Seccion1_5.Controls.Add(Me.Groupb214)
        Me.pnl_HE_Seccion1_5.Controls.Add(Me.Label49)
        Me.pnl_HE_Seccion1_5.Controls.Add(Me.Groupb212)
        Me.pnl_HE_Seccion1_5.Controls.Add(Me.Label46)
        Me.pnl_HE_Seccion1_5.Controls.Add(Me.TPanel_Caracteristicas1)
        Me.pnl_HE_Seccion1_5.Controls.Add(Me.Label50)
        Me.pnl_HE_Seccion1_5.Controls.Add(Me.Label8)
        Me.pnl_HE_Seccion1_5.Controls.Add(Me.Label36)
        Me.pnl_HE_Seccion1_5.Controls.Add(Me.Label9)
        Me.pnl_HE_Seccion1_5.Controls.Add(Me.Label10)
        Me.pnl_HE_Seccion1_5.Controls.Add(Me.Label11)
        Me.pnl_HE_Seccion1_5.Controls.Add(Me.Groupb211)
        Me.pnl_HE_Seccion1_5.Controls.Add(Me.Groupb213)
        Me.pnl_HE_Seccion1_5.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.pnl_HE_Seccion1_5.Location = New System.Drawing.Point(16, 32)
        Me.pnl_HE_Seccion1_5.Name = "pnl_HE_Seccion1_5"
        Me.pnl_HE_Seccion1_5.Size = New System.Drawing.Size(808, 536)
        Me.pnl_HE_Seccion1_5.TabIndex = 446
        Me.pnl_HE_Seccion1_5.Visible = False
        Me.Label55.BackColor = System.Drawing.Color.White
        Me.Label55.Font = New System.Drawing.Font("Tahoma", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(20, 424)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(144, 16)
        Me.Label55.TabIndex = 156
        Me.Label55.Text = "Orientación S"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Groupb214.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb214.Controls.Add(Me.PictureBox25)
        Me.Groupb214.Controls.Add(Me.lb_Ulimite_murosS_baja_carga)
        Me.Groupb214.Controls.Add(Me.lb_Umedia_murosS_baja_carga)
        Me.Groupb214.Controls.Add(Me.Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga4)
        Me.Groupb214.Controls.Add(Me.ctr_advertencia_baja_murosS)
        Me.Groupb214.Controls.Add(Me.Panel26)
        Me.Groupb214.Location = New System.Drawing.Point(8, 424)
        Me.Groupb214.Name = "Groupb214"
        Me.Groupb214.Size = New System.Drawing.Size(580, 108)
        Me.Groupb214.TabIndex = 227
        Me.Groupb214.TabStop = False
        Me.Groupb214.Text = Nothing
        Me.PictureBox25.Image = CType(resources.GetObject("PictureBox25.Image"), System.Drawing.Image)
        Me.PictureBox25.Location = New System.Drawing.Point(504, 48)
        Me.PictureBox25.Name = "PictureBox25"
        Me.PictureBox25.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox25.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox25.TabIndex = 216
        Me.PictureBox25.TabStop = False
        Me.lb_Ulimite_murosS_baja_carga.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lb_Ulimite_murosS_baja_carga.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Ulimite_murosS_baja_carga.Location = New System.Drawing.Point(528, 44)
        Me.lb_Ulimite_murosS_baja_carga.Name = "lb_Ulimite_murosS_baja_carga"
        Me.lb_Ulimite_murosS_baja_carga.Size = New System.Drawing.Size(44, 24)
        Me.lb_Ulimite_murosS_baja_carga.TabIndex = 173
        Me.lb_Umedia_murosS_baja_carga.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lb_Umedia_murosS_baja_carga.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Umedia_murosS_baja_carga.Location = New System.Drawing.Point(460, 44)
        Me.lb_Umedia_murosS_baja_carga.Name = "lb_Umedia_murosS_baja_carga"
        Me.lb_Umedia_murosS_baja_carga.Size = New System.Drawing.Size(44, 24)
        Me.lb_Umedia_murosS_baja_carga.TabIndex = 178
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga4.arrayTiposPeches() = New String() {"Muro en contacto con el aire", "Muro en contacto con espacios no habitables", "Puente térmico (contorno de huecos > 0.5 m²)", "Puente térmico (pilares en fachada > 0.5 m²)", "Puente térmico (caja de persianas > 0.5 m²)"}
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga4.BackColor = System.Drawing.Color.White
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga4.label_izda = False
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga4.Location = New System.Drawing.Point(4, 16)
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga4.Name = "Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga4"
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga4.PorcentaxeOcos = ""
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga4.Size = New System.Drawing.Size(452, 88)
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga4.TabIndex = 177
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga4.TipoEnvolvente = Tipos_de_datos.Enumerados.Tipo_Paramento_Peche.Muro
        Me.ctr_advertencia_baja_murosS.BackColor = System.Drawing.Color.White
        Me.ctr_advertencia_baja_murosS.CorDeFondo = System.Drawing.Color.White
        Me.ctr_advertencia_baja_murosS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ctr_advertencia_baja_murosS.Location = New System.Drawing.Point(460, 72)
        Me.ctr_advertencia_baja_murosS.mensaxe = "La transmitancia límite deberá ser mayor o igual a la transmitancia media"
        Me.ctr_advertencia_baja_murosS.Name = "ctr_advertencia_baja_murosS"
        Me.ctr_advertencia_baja_murosS.Size = New System.Drawing.Size(24, 24)
        Me.ctr_advertencia_baja_murosS.TabIndex = 223
        Me.ctr_advertencia_baja_murosS.Visible = False
        Me.Panel26.Controls.Add(Me.Label134)
        Me.Panel26.Controls.Add(Me.Label135)
        Me.Panel26.Controls.Add(Me.Label136)
        Me.Panel26.Controls.Add(Me.Label137)
        Me.Panel26.Location = New System.Drawing.Point(456, 16)
        Me.Panel26.Name = "Panel26"
        Me.Panel26.Size = New System.Drawing.Size(116, 28)
        Me.Panel26.TabIndex = 205
        Me.Label134.Font = New System.Drawing.Font("Tahoma", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label134.Location = New System.Drawing.Point(72, 5)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(16, 23)
        Me.Label134.TabIndex = 204
        Me.Label134.Tag = "U_media_limite"

    End Sub
End Class
