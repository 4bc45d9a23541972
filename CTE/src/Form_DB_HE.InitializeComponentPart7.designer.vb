Partial Public Class Form_DB_HE
    Inherits formulario_resx.form_resx

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_DB_HE))
        '
        'Groupb237
        '
        Me.Groupb237.TabIndex = 224
        Me.Groupb237.TabStop = False
        Me.Groupb237.Text = Nothing
        '
        'lb_Ulimite_murosCTer_alta_carga
        '
        Me.lb_Ulimite_murosCTer_alta_carga.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lb_Ulimite_murosCTer_alta_carga.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Ulimite_murosCTer_alta_carga.Location = New System.Drawing.Point(532, 44)
        Me.lb_Ulimite_murosCTer_alta_carga.Name = "lb_Ulimite_murosCTer_alta_carga"
        Me.lb_Ulimite_murosCTer_alta_carga.Size = New System.Drawing.Size(44, 24)
        Me.lb_Ulimite_murosCTer_alta_carga.TabIndex = 180
        '
        'PictureBox15
        '
        Me.PictureBox15.Image = CType(resources.GetObject("PictureBox15.Image"), System.Drawing.Image)
        Me.PictureBox15.Location = New System.Drawing.Point(512, 48)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox15.TabIndex = 218
        Me.PictureBox15.TabStop = False
        '
        'Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga7
        '
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga7.arrayTiposPeches = New String() {"Muro en contacto con el terreno", "Cubiertas enterradas", "Suelos a una profundidad mayor de 0.5m"}
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga7.BackColor = System.Drawing.Color.White
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga7.label_izda = False
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga7.Location = New System.Drawing.Point(4, 16)
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga7.Name = "Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga7"
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga7.PorcentaxeOcos = ""
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga7.Size = New System.Drawing.Size(452, 88)
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga7.TabIndex = 187
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga7.TipoEnvolvente = Tipos_de_datos.Enumerados.Tipo_Paramento_Peche.CTerrenoSuperior
        '
        'Panel49
        '
        Me.Panel49.Controls.Add(Me.Label417)
        Me.Panel49.Controls.Add(Me.Label418)
        Me.Panel49.Controls.Add(Me.Label419)
        Me.Panel49.Controls.Add(Me.Label420)
        Me.Panel49.Location = New System.Drawing.Point(460, 16)
        Me.Panel49.Name = "Panel49"
        Me.Panel49.Size = New System.Drawing.Size(116, 28)
        Me.Panel49.TabIndex = 211
        '
        'Label417
        '
        Me.Label417.Font = New System.Drawing.Font("Tahoma", 11.25!, (System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label417.Location = New System.Drawing.Point(72, 4)
        Me.Label417.Name = "Label417"
        Me.Label417.Size = New System.Drawing.Size(16, 23)
        Me.Label417.TabIndex = 204
        Me.Label417.Tag = "U_media_limite"
        Me.Label417.Text = "U"
        '
        'Label418
        '
        Me.Label418.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label418.Location = New System.Drawing.Point(88, 8)
        Me.Label418.Name = "Label418"
        Me.Label418.Size = New System.Drawing.Size(32, 20)
        Me.Label418.TabIndex = 205
        Me.Label418.Tag = "U_media_limite"
        Me.Label418.Text = "Tlim"
        '
        'Label419
        '
        Me.Label419.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label419.Location = New System.Drawing.Point(24, 8)
        Me.Label419.Name = "Label419"
        Me.Label419.Size = New System.Drawing.Size(24, 20)
        Me.Label419.TabIndex = 203
        Me.Label419.Tag = "U_media_terreno"
        Me.Label419.Text = "Tm"
        '
        'Label420
        '
        Me.Label420.Font = New System.Drawing.Font("Tahoma", 11.25!, (System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label420.Location = New System.Drawing.Point(8, 4)
        Me.Label420.Name = "Label420"
        Me.Label420.Size = New System.Drawing.Size(14, 23)
        Me.Label420.TabIndex = 202
        Me.Label420.Tag = "U_media_terreno"
        Me.Label420.Text = "U"
        '
        'lb_Umedia_murosCTer_alta_carga
        '
        Me.lb_Umedia_murosCTer_alta_carga.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lb_Umedia_murosCTer_alta_carga.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Umedia_murosCTer_alta_carga.Location = New System.Drawing.Point(468, 44)
        Me.lb_Umedia_murosCTer_alta_carga.Name = "lb_Umedia_murosCTer_alta_carga"
        Me.lb_Umedia_murosCTer_alta_carga.Size = New System.Drawing.Size(44, 24)
        Me.lb_Umedia_murosCTer_alta_carga.TabIndex = 179
        '
        'ctr_advertencia_alta_murosCTer
        '
        Me.ctr_advertencia_alta_murosCTer.BackColor = System.Drawing.Color.White
        Me.ctr_advertencia_alta_murosCTer.CorDeFondo = System.Drawing.Color.White
        Me.ctr_advertencia_alta_murosCTer.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ctr_advertencia_alta_murosCTer.Location = New System.Drawing.Point(464, 72)
        Me.ctr_advertencia_alta_murosCTer.mensaxe = "La transmitancia límite deberá ser mayor o igual a la transmitancia media"
        Me.ctr_advertencia_alta_murosCTer.Name = "ctr_advertencia_alta_murosCTer"
        Me.ctr_advertencia_alta_murosCTer.Size = New System.Drawing.Size(24, 24)
        Me.ctr_advertencia_alta_murosCTer.TabIndex = 219
        '
        'Label212
        '
        Me.Label212.BackColor = System.Drawing.Color.White
        Me.Label212.Font = New System.Drawing.Font("Tahoma", 9.75!, (System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label212.Location = New System.Drawing.Point(24, 224)
        Me.Label212.Name = "Label212"
        Me.Label212.Size = New System.Drawing.Size(120, 16)
        Me.Label212.TabIndex = 184
        Me.Label212.Text = "Orientación SO"
        Me.Label212.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Groupb236
        '
        Me.Groupb236.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb236.Controls.Add(Me.lb_Ulimite_murosSO_alta_carga)
        Me.Groupb236.Controls.Add(Me.lb_Umedia_murosSO_alta_carga)
        Me.Groupb236.Controls.Add(Me.PictureBox14)
        Me.Groupb236.Controls.Add(Me.Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga6)
        Me.Groupb236.Controls.Add(Me.ctr_advertencia_alta_murosSO)
        Me.Groupb236.Controls.Add(Me.Panel48)
        Me.Groupb236.Location = New System.Drawing.Point(8, 224)
        Me.Groupb236.Name = "Groupb236"
        Me.Groupb236.Size = New System.Drawing.Size(580, 108)
        Me.Groupb236.TabIndex = 223
        Me.Groupb236.TabStop = False
        Me.Groupb236.Text = Nothing
        '
        'lb_Ulimite_murosSO_alta_carga
        '
        Me.lb_Ulimite_murosSO_alta_carga.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lb_Ulimite_murosSO_alta_carga.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Ulimite_murosSO_alta_carga.Location = New System.Drawing.Point(532, 44)
        Me.lb_Ulimite_murosSO_alta_carga.Name = "lb_Ulimite_murosSO_alta_carga"
        Me.lb_Ulimite_murosSO_alta_carga.Size = New System.Drawing.Size(44, 24)
        Me.lb_Ulimite_murosSO_alta_carga.TabIndex = 177
        '
        'lb_Umedia_murosSO_alta_carga
        '
        Me.lb_Umedia_murosSO_alta_carga.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lb_Umedia_murosSO_alta_carga.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Umedia_murosSO_alta_carga.Location = New System.Drawing.Point(468, 44)
        Me.lb_Umedia_murosSO_alta_carga.Name = "lb_Umedia_murosSO_alta_carga"
        Me.lb_Umedia_murosSO_alta_carga.Size = New System.Drawing.Size(44, 24)
        Me.lb_Umedia_murosSO_alta_carga.TabIndex = 176
        '
        'PictureBox14
        '
        Me.PictureBox14.Image = CType(resources.GetObject("PictureBox14.Image"), System.Drawing.Image)
        Me.PictureBox14.Location = New System.Drawing.Point(512, 48)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox14.TabIndex = 217
        Me.PictureBox14.TabStop = False
        '
        'Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga6
        '
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga6.arrayTiposPeches = New String() {"Muro en contacto con el aire", "Muro en contacto con espacios no habitables", "Puente térmico (contorno de huecos > 0.5 m²)", "Puente térmico (pilares en fachada > 0.5 m²)", "Puente térmico (caja de persianas > 0.5 m²)"}
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga6.BackColor = System.Drawing.Color.White
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga6.label_izda = False
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga6.Location = New System.Drawing.Point(4, 16)
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga6.Name = "Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga6"
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga6.PorcentaxeOcos = ""
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga6.Size = New System.Drawing.Size(452, 88)
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga6.TabIndex = 185
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga6.TipoEnvolvente = Tipos_de_datos.Enumerados.Tipo_Paramento_Peche.Puente_Termico
        '
        'ctr_advertencia_alta_murosSO
        '
        Me.ctr_advertencia_alta_murosSO.BackColor = System.Drawing.Color.White
        Me.ctr_advertencia_alta_murosSO.CorDeFondo = System.Drawing.Color.White
        Me.ctr_advertencia_alta_murosSO.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ctr_advertencia_alta_murosSO.Location = New System.Drawing.Point(464, 72)
        Me.ctr_advertencia_alta_murosSO.mensaxe = "La transmitancia límite deberá ser mayor o igual a la transmitancia media"
        Me.ctr_advertencia_alta_murosSO.Name = "ctr_advertencia_alta_murosSO"
        Me.ctr_advertencia_alta_murosSO.Size = New System.Drawing.Size(24, 24)
        Me.ctr_advertencia_alta_murosSO.TabIndex = 220
        '
        'Panel48
        '
        Me.Panel48.Controls.Add(Me.Label413)
        Me.Panel48.Controls.Add(Me.Label414)
        Me.Panel48.Controls.Add(Me.Label415)
        Me.Panel48.Controls.Add(Me.Label416)
        Me.Panel48.Location = New System.Drawing.Point(460, 16)
        Me.Panel48.Name = "Panel48"
        Me.Panel48.Size = New System.Drawing.Size(116, 28)
        Me.Panel48.TabIndex = 210
        '
        'Label413
        '
        Me.Label413.Font = New System.Drawing.Font("Tahoma", 11.25!, (System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label413.Location = New System.Drawing.Point(72, 4)
        Me.Label413.Name = "Label413"
        Me.Label413.Size = New System.Drawing.Size(16, 23)
        Me.Label413.TabIndex = 204
        Me.Label413.Tag = "U_media_limite"
        Me.Label413.Text = "U"
        '
        'Label414
        '
        Me.Label414.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label414.Location = New System.Drawing.Point(88, 8)
        Me.Label414.Name = "Label414"
        Me.Label414.Size = New System.Drawing.Size(32, 20)
        Me.Label414.TabIndex = 205
        Me.Label414.Tag = "U_media_limite"
        Me.Label414.Text = "Mlim"
        '
        'Label415
        '
        Me.Label415.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label415.Location = New System.Drawing.Point(24, 8)
        Me.Label415.Name = "Label415"
        Me.Label415.Size = New System.Drawing.Size(24, 20)
        Me.Label415.TabIndex = 203
        Me.Label415.Tag = "U_media_muros_suroeste"
        Me.Label415.Text = "Mm"
        '
        'Label416
        '
        Me.Label416.Font = New System.Drawing.Font("Tahoma", 11.25!, (System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label416.Location = New System.Drawing.Point(8, 4)
        Me.Label416.Name = "Label416"
        Me.Label416.Size = New System.Drawing.Size(14, 23)
        Me.Label416.TabIndex = 202
        Me.Label416.Tag = "U_media_muros_suroeste"
        Me.Label416.Text = "U"
        '
        'Label211
        '
        Me.Label211.BackColor = System.Drawing.Color.White
        Me.Label211.Font = New System.Drawing.Font("Tahoma", 9.75!, (System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label211.Location = New System.Drawing.Point(20, 112)
        Me.Label211.Name = "Label211"
        Me.Label211.Size = New System.Drawing.Size(120, 16)
        Me.Label211.TabIndex = 182
        Me.Label211.Text = "Orientación SE"
        Me.Label211.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Groupb235
        '
        Me.Groupb235.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb235.Controls.Add(Me.lb_Ulimite_murosSE_alta_carga)
        Me.Groupb235.Controls.Add(Me.lb_Umedia_murosSE_alta_carga)
        Me.Groupb235.Controls.Add(Me.PictureBox13)
        Me.Groupb235.Controls.Add(Me.ctr_advertencia_alta_murosSE)
        Me.Groupb235.Controls.Add(Me.Panel47)
        Me.Groupb235.Controls.Add(Me.Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga5)
        Me.Groupb235.Location = New System.Drawing.Point(8, 112)
        Me.Groupb235.Name = "Groupb235"
        Me.Groupb235.Size = New System.Drawing.Size(580, 108)
        Me.Groupb235.TabIndex = 222
        Me.Groupb235.TabStop = False
        Me.Groupb235.Text = Nothing
        '
        'lb_Ulimite_murosSE_alta_carga
        '
        Me.lb_Ulimite_murosSE_alta_carga.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lb_Ulimite_murosSE_alta_carga.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Ulimite_murosSE_alta_carga.Location = New System.Drawing.Point(528, 44)
        Me.lb_Ulimite_murosSE_alta_carga.Name = "lb_Ulimite_murosSE_alta_carga"
        Me.lb_Ulimite_murosSE_alta_carga.Size = New System.Drawing.Size(44, 24)
        Me.lb_Ulimite_murosSE_alta_carga.TabIndex = 174
        '
        'lb_Umedia_murosSE_alta_carga
        '
        Me.lb_Umedia_murosSE_alta_carga.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lb_Umedia_murosSE_alta_carga.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Umedia_murosSE_alta_carga.Location = New System.Drawing.Point(464, 44)
        Me.lb_Umedia_murosSE_alta_carga.Name = "lb_Umedia_murosSE_alta_carga"
        Me.lb_Umedia_murosSE_alta_carga.Size = New System.Drawing.Size(44, 24)
        Me.lb_Umedia_murosSE_alta_carga.TabIndex = 173
        '
        'PictureBox13
        '
        Me.PictureBox13.Image = CType(resources.GetObject("PictureBox13.Image"), System.Drawing.Image)
        Me.PictureBox13.Location = New System.Drawing.Point(508, 48)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox13.TabIndex = 216
        Me.PictureBox13.TabStop = False
        '
        'ctr_advertencia_alta_murosSE
        '
        Me.ctr_advertencia_alta_murosSE.BackColor = System.Drawing.Color.White
        Me.ctr_advertencia_alta_murosSE.CorDeFondo = System.Drawing.Color.White
        Me.ctr_advertencia_alta_murosSE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ctr_advertencia_alta_murosSE.Location = New System.Drawing.Point(464, 72)
        Me.ctr_advertencia_alta_murosSE.mensaxe = "La transmitancia límite deberá ser mayor o igual a la transmitancia media"
        Me.ctr_advertencia_alta_murosSE.Name = "ctr_advertencia_alta_murosSE"
        Me.ctr_advertencia_alta_murosSE.Size = New System.Drawing.Size(24, 24)
        Me.ctr_advertencia_alta_murosSE.TabIndex = 221
        '
        'Panel47
        '
        Me.Panel47.Controls.Add(Me.Label398)
        Me.Panel47.Controls.Add(Me.Label410)
        Me.Panel47.Controls.Add(Me.Label411)
        Me.Panel47.Controls.Add(Me.Label412)
        Me.Panel47.Location = New System.Drawing.Point(460, 16)
        Me.Panel47.Name = "Panel47"
        Me.Panel47.Size = New System.Drawing.Size(116, 28)
        Me.Panel47.TabIndex = 209
        '
        'Label398
        '
        Me.Label398.Font = New System.Drawing.Font("Tahoma", 11.25!, (System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label398.Location = New System.Drawing.Point(72, 4)
        Me.Label398.Name = "Label398"
        Me.Label398.Size = New System.Drawing.Size(16, 23)
        Me.Label398.TabIndex = 204
        Me.Label398.Tag = "U_media_limite"
        Me.Label398.Text = "U"
        '
        'Label410
        '
        Me.Label410.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label410.Location = New System.Drawing.Point(88, 8)
        Me.Label410.Name = "Label410"
        Me.Label410.Size = New System.Drawing.Size(32, 20)
        Me.Label410.TabIndex = 205
        Me.Label410.Tag = "U_media_limite"
        Me.Label410.Text = "Mlim"
        '
        'Label411
        '
        Me.Label411.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label411.Location = New System.Drawing.Point(24, 8)
        Me.Label411.Name = "Label411"
        Me.Label411.Size = New System.Drawing.Size(24, 20)
        Me.Label411.TabIndex = 203
        Me.Label411.Tag = "U_media_muros_sureste"
        Me.Label411.Text = "Mm"
        '
        'Label412
        '
        Me.Label412.Font = New System.Drawing.Font("Tahoma", 11.25!, (System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label412.Location = New System.Drawing.Point(8, 4)
        Me.Label412.Name = "Label412"
        Me.Label412.Size = New System.Drawing.Size(14, 23)
        Me.Label412.TabIndex = 202
        Me.Label412.Tag = "U_media_muros_sureste"
        Me.Label412.Text = "U"
        '
        'Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga5
        '
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga5.arrayTiposPeches = New String() {"Muro en contacto con el aire", "Muro en contacto con espacios no habitables", "Puente térmico (contorno de huecos > 0.5 m²)", "Puente térmico (pilares en fachada > 0.5 m²)", "Puente térmico (caja de persianas > 0.5 m²)"}
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga5.BackColor = System.Drawing.Color.White
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga5.label_izda = False
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga5.Location = New System.Drawing.Point(4, 16)
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga5.Name = "Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga5"
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga5.PorcentaxeOcos = ""
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga5.Size = New System.Drawing.Size(452, 88)
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga5.TabIndex = 183
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga5.TipoEnvolvente = Tipos_de_datos.Enumerados.Tipo_Paramento_Peche.Pechos_Verticales_aire
        '
        'TPanel_Caracteristicas2_AltaCarga
        '
        Me.TPanel_Caracteristicas2_AltaCarga.Alto_fijo = 300
        Me.TPanel_Caracteristicas2_AltaCarga.Ancho_fijo = 212
        Me.TPanel_Caracteristicas2_AltaCarga.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_Caracteristicas2_AltaCarga.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TPanel_Caracteristicas2_AltaCarga.Controls.Add(Me.lb_nome_peche_2_alta)
        Me.TPanel_Caracteristicas2_AltaCarga.Controls.Add(Me.link_nome_peche_2_alta)
        Me.TPanel_Caracteristicas2_AltaCarga.Controls.Add(Me.tbSumTransmitancias2_alta)
        Me.TPanel_Caracteristicas2_AltaCarga.Controls.Add(Me.tbTransmitancia2_alta)
        Me.TPanel_Caracteristicas2_AltaCarga.Controls.Add(Me.tbArea2_alta)
        Me.TPanel_Caracteristicas2_AltaCarga.Controls.Add(Me.Label207)
        Me.TPanel_Caracteristicas2_AltaCarga.Controls.Add(Me.Label208)
        Me.TPanel_Caracteristicas2_AltaCarga.Controls.Add(Me.Label209)
        Me.TPanel_Caracteristicas2_AltaCarga.Controls.Add(Me.Label210)
        Me.TPanel_Caracteristicas2_AltaCarga.DATO10 = Nothing
        Me.TPanel_Caracteristicas2_AltaCarga.DATO11 = Nothing
        Me.TPanel_Caracteristicas2_AltaCarga.DATO11a = Nothing
        Me.TPanel_Caracteristicas2_AltaCarga.DATO12 = Nothing
        Me.TPanel_Caracteristicas2_AltaCarga.DATO3 = Nothing
        Me.TPanel_Caracteristicas2_AltaCarga.DATO8 = Nothing
        Me.TPanel_Caracteristicas2_AltaCarga.DATO9 = Nothing
        Me.TPanel_Caracteristicas2_AltaCarga.Location = New System.Drawing.Point(592, 120)
        Me.TPanel_Caracteristicas2_AltaCarga.Name = "TPanel_Caracteristicas2_AltaCarga"
        Me.TPanel_Caracteristicas2_AltaCarga.Size = New System.Drawing.Size(212, 320)
        Me.TPanel_Caracteristicas2_AltaCarga.TabIndex = 172
        '
        'lb_nome_peche_2_alta
        '
        Me.lb_nome_peche_2_alta.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_nome_peche_2_alta.Location = New System.Drawing.Point(8, 28)
        Me.lb_nome_peche_2_alta.Name = "lb_nome_peche_2_alta"
        Me.lb_nome_peche_2_alta.Size = New System.Drawing.Size(196, 44)
        Me.lb_nome_peche_2_alta.TabIndex = 22
        '
        'link_nome_peche_2_alta
        '
        Me.link_nome_peche_2_alta.Location = New System.Drawing.Point(112, 4)
        Me.link_nome_peche_2_alta.Name = "link_nome_peche_2_alta"
        Me.link_nome_peche_2_alta.Size = New System.Drawing.Size(96, 24)
        Me.link_nome_peche_2_alta.TabIndex = 20
        Me.link_nome_peche_2_alta.TabStop = True
        Me.link_nome_peche_2_alta.Text = "Seleccionar"
        Me.link_nome_peche_2_alta.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbSumTransmitancias2_alta
        '
        Me.tbSumTransmitancias2_alta.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.tbSumTransmitancias2_alta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbSumTransmitancias2_alta.Location = New System.Drawing.Point(8, 220)
        Me.tbSumTransmitancias2_alta.Name = "tbSumTransmitancias2_alta"
        Me.tbSumTransmitancias2_alta.ReadOnly = True
        Me.tbSumTransmitancias2_alta.Size = New System.Drawing.Size(88, 24)
        Me.tbSumTransmitancias2_alta.TabIndex = 19
        Me.tbSumTransmitancias2_alta.Text = ""
        '
        'tbTransmitancia2_alta
        '
        Me.tbTransmitancia2_alta.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.tbTransmitancia2_alta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbTransmitancia2_alta.Location = New System.Drawing.Point(8, 164)
        Me.tbTransmitancia2_alta.Name = "tbTransmitancia2_alta"
        Me.tbTransmitancia2_alta.ReadOnly = True
        Me.tbTransmitancia2_alta.Size = New System.Drawing.Size(88, 24)
        Me.tbTransmitancia2_alta.TabIndex = 18
        Me.tbTransmitancia2_alta.Text = ""
        '
        'tbArea2_alta
        '
        Me.tbArea2_alta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbArea2_alta.Location = New System.Drawing.Point(8, 108)
        Me.tbArea2_alta.Name = "tbArea2_alta"
        Me.tbArea2_alta.Size = New System.Drawing.Size(88, 24)
        Me.tbArea2_alta.TabIndex = 17
        Me.tbArea2_alta.Text = ""
        '
        'Label207
        '
        Me.Label207.BackColor = System.Drawing.Color.Transparent
        Me.Label207.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label207.Location = New System.Drawing.Point(8, 84)
        Me.Label207.Name = "Label207"
        Me.Label207.Size = New System.Drawing.Size(88, 24)
        Me.Label207.TabIndex = 123
        Me.Label207.Text = "A (m²)"
        Me.Label207.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label208
        '
        Me.Label208.BackColor = System.Drawing.Color.Transparent
        Me.Label208.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label208.Location = New System.Drawing.Point(8, 4)
        Me.Label208.Name = "Label208"
        Me.Label208.Size = New System.Drawing.Size(96, 24)
        Me.Label208.TabIndex = 124
        Me.Label208.Text = "Cerramiento"
        Me.Label208.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label209
        '
        Me.Label209.BackColor = System.Drawing.Color.Transparent
        Me.Label209.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label209.Location = New System.Drawing.Point(-4, 140)
        Me.Label209.Name = "Label209"
        Me.Label209.Size = New System.Drawing.Size(104, 20)
        Me.Label209.TabIndex = 125
        Me.Label209.Text = "U (W/m²ºK)"
        Me.Label209.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label210
        '
        Me.Label210.BackColor = System.Drawing.Color.Transparent
        Me.Label210.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label210.Location = New System.Drawing.Point(12, 196)
        Me.Label210.Name = "Label210"
        Me.Label210.Size = New System.Drawing.Size(88, 24)
        Me.Label210.TabIndex = 126
        Me.Label210.Text = "A·U (W/ºK)"
        Me.Label210.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label190
        '
        Me.Label190.BackColor = System.Drawing.Color.White
        Me.Label190.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label190.Location = New System.Drawing.Point(24, 84)
        Me.Label190.Name = "Label190"
        Me.Label190.Size = New System.Drawing.Size(164, 24)
        Me.Label190.TabIndex = 156
        Me.Label190.Text = "Nome"
        Me.Label190.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label191
        '
        Me.Label191.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label191.Location = New System.Drawing.Point(16, 64)
        Me.Label191.Name = "Label191"
        Me.Label191.Size = New System.Drawing.Size(448, 24)
        Me.Label191.TabIndex = 155
        Me.Label191.Text = "MUROS."
        '
        'Label192
        '
        Me.Label192.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label192.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label192.Location = New System.Drawing.Point(8, 8)
        Me.Label192.Name = "Label192"
        Me.Label192.Size = New System.Drawing.Size(780, 28)
        Me.Label192.TabIndex = 151
        Me.Label192.Text = "Sección HE 1. Limitación de demanda energética"
        Me.Label192.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label193
        '
        Me.Label193.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label193.Location = New System.Drawing.Point(12, 40)
        Me.Label193.Name = "Label193"
        Me.Label193.Size = New System.Drawing.Size(644, 24)
        Me.Label193.TabIndex = 150
        Me.Label193.Text = "Ficha justificativa de la opción simplificada . Zonas de alta carga térmica"
        '
        'Label195
        '
        Me.Label195.BackColor = System.Drawing.Color.White
        Me.Label195.Font = New System.Drawing.Font("Tahoma", 9.75!, (System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label195.Location = New System.Drawing.Point(204, 84)
        Me.Label195.Name = "Label195"
        Me.Label195.Size = New System.Drawing.Size(172, 20)
        Me.Label195.TabIndex = 152
        Me.Label195.Text = "Tipos"
        Me.Label195.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnl_HE_Seccion1_8
        '
        Me.pnl_HE_Seccion1_8.Controls.Add(Me.Label114)
        Me.pnl_HE_Seccion1_8.Controls.Add(Me.Groupb217)
        Me.pnl_HE_Seccion1_8.Controls.Add(Me.Label68)
        Me.pnl_HE_Seccion1_8.Controls.Add(Me.Groupb216)
        Me.pnl_HE_Seccion1_8.Controls.Add(Me.Label25)
        Me.pnl_HE_Seccion1_8.Controls.Add(Me.Groupb215)
        Me.pnl_HE_Seccion1_8.Controls.Add(Me.Label61)
        Me.pnl_HE_Seccion1_8.Controls.Add(Me.Label62)
        Me.pnl_HE_Seccion1_8.Controls.Add(Me.Label63)
        Me.pnl_HE_Seccion1_8.Controls.Add(Me.Label64)
        Me.pnl_HE_Seccion1_8.Controls.Add(Me.Label66)
        Me.pnl_HE_Seccion1_8.Controls.Add(Me.Label67)
        Me.pnl_HE_Seccion1_8.Controls.Add(Me.TPanel_Caracteristicas4)
        Me.pnl_HE_Seccion1_8.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.pnl_HE_Seccion1_8.Location = New System.Drawing.Point(20, 32)
        Me.pnl_HE_Seccion1_8.Name = "pnl_HE_Seccion1_8"
        Me.pnl_HE_Seccion1_8.Size = New System.Drawing.Size(808, 528)
        Me.pnl_HE_Seccion1_8.TabIndex = 449
        Me.pnl_HE_Seccion1_8.Visible = False
        '
        'Label114
        '
        Me.Label114.BackColor = System.Drawing.Color.White
        Me.Label114.Font = New System.Drawing.Font("Tahoma", 9.75!, (System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label114.Location = New System.Drawing.Point(16, 368)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(144, 16)
        Me.Label114.TabIndex = 183
        Me.Label114.Text = "Orientación O"
        Me.Label114.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Groupb217
        '
        Me.Groupb217.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb217.Controls.Add(Me.lb_Umedia_OcosO_baja_carga)
        Me.Groupb217.Controls.Add(Me.lb_Ulimite_OcosO_baja_carga)
        Me.Groupb217.Controls.Add(Me.PictureBox37)
        Me.Groupb217.Controls.Add(Me.Panel20)
        Me.Groupb217.Controls.Add(Me.Panel35)
        Me.Groupb217.Controls.Add(Me.ctr_advertencia_baja_huecosO)
        Me.Groupb217.Controls.Add(Me.Control_DB_HE_ficha_peches_tipos_envolvente_5elem_baja_carga2)
        Me.Groupb217.Location = New System.Drawing.Point(8, 368)
        Me.Groupb217.Name = "Groupb217"
        Me.Groupb217.Size = New System.Drawing.Size(572, 160)
        Me.Groupb217.TabIndex = 226
        Me.Groupb217.TabStop = False
        Me.Groupb217.Text = Nothing
        '
        'lb_Umedia_OcosO_baja_carga
        '
        Me.lb_Umedia_OcosO_baja_carga.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lb_Umedia_OcosO_baja_carga.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Umedia_OcosO_baja_carga.Location = New System.Drawing.Point(456, 64)
        Me.lb_Umedia_OcosO_baja_carga.Name = "lb_Umedia_OcosO_baja_carga"
        Me.lb_Umedia_OcosO_baja_carga.Size = New System.Drawing.Size(44, 24)
        Me.lb_Umedia_OcosO_baja_carga.TabIndex = 184
        '
        'lb_Ulimite_OcosO_baja_carga
        '
        Me.lb_Ulimite_OcosO_baja_carga.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lb_Ulimite_OcosO_baja_carga.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Ulimite_OcosO_baja_carga.Location = New System.Drawing.Point(524, 64)
        Me.lb_Ulimite_OcosO_baja_carga.Name = "lb_Ulimite_OcosO_baja_carga"
        Me.lb_Ulimite_OcosO_baja_carga.Size = New System.Drawing.Size(44, 24)
        Me.lb_Ulimite_OcosO_baja_carga.TabIndex = 186
        '
        'PictureBox37
        '
        Me.PictureBox37.Image = CType(resources.GetObject("PictureBox37.Image"), System.Drawing.Image)
        Me.PictureBox37.Location = New System.Drawing.Point(504, 64)
        Me.PictureBox37.Name = "PictureBox37"
        Me.PictureBox37.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox37.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox37.TabIndex = 218
        Me.PictureBox37.TabStop = False
        '
        'Panel20
        '
        Me.Panel20.Controls.Add(Me.ccf_PorcentaxeOcos_baixa_O)
        Me.Panel20.Controls.Add(Me.Label72)
        Me.Panel20.Location = New System.Drawing.Point(224, 24)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(228, 116)
        Me.Panel20.TabIndex = 203
        '
        'ccf_PorcentaxeOcos_baixa_O
        '
        Me.ccf_PorcentaxeOcos_baixa_O.BorderColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ccf_PorcentaxeOcos_baixa_O.ButtonColor = System.Drawing.SystemColors.Control
        Me.ccf_PorcentaxeOcos_baixa_O.Items.AddRange(New Object() {"de 0% a  10%", "de 10% a  20%", "de 20% a  30%", "de 30% a  40%", "de 40% a  50%", "de 50% a  60%"})
        Me.ccf_PorcentaxeOcos_baixa_O.Location = New System.Drawing.Point(56, 88)
        Me.ccf_PorcentaxeOcos_baixa_O.Name = "ccf_PorcentaxeOcos_baixa_O"
        Me.ccf_PorcentaxeOcos_baixa_O.Size = New System.Drawing.Size(140, 24)
        Me.ccf_PorcentaxeOcos_baixa_O.TabIndex = 196
        '
        'Label72
        '
        Me.Label72.Location = New System.Drawing.Point(44, 68)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(156, 20)
        Me.Label72.TabIndex = 194
        Me.Label72.Text = "Porcentaje de huecos:"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel35
        '
        Me.Panel35.Controls.Add(Me.Label202)
        Me.Panel35.Controls.Add(Me.Label203)
        Me.Panel35.Controls.Add(Me.Label205)
        Me.Panel35.Controls.Add(Me.Label214)
        Me.Panel35.Location = New System.Drawing.Point(452, 32)
        Me.Panel35.Name = "Panel35"
        Me.Panel35.Size = New System.Drawing.Size(116, 28)
        Me.Panel35.TabIndex = 210
        '
        'Label202
        '
        Me.Label202.Font = New System.Drawing.Font("Tahoma", 11.25!, (System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label202.Location = New System.Drawing.Point(72, 4)
        Me.Label202.Name = "Label202"
        Me.Label202.Size = New System.Drawing.Size(16, 23)
        Me.Label202.TabIndex = 204
        Me.Label202.Tag = "U_media_limite"
        Me.Label202.Text = "U"
        '
        'Label203
        '
        Me.Label203.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label203.Location = New System.Drawing.Point(88, 8)
        Me.Label203.Name = "Label203"
        Me.Label203.Size = New System.Drawing.Size(32, 20)
        Me.Label203.TabIndex = 205
        Me.Label203.Tag = "U_media_limite"
        Me.Label203.Text = "Hlim"
        '
        'Label205
        '
        Me.Label205.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label205.Location = New System.Drawing.Point(24, 8)
        Me.Label205.Name = "Label205"
        Me.Label205.Size = New System.Drawing.Size(24, 20)
        Me.Label205.TabIndex = 203
        Me.Label205.Tag = "U_media_huecos_oeste"
        Me.Label205.Text = "Hm"
        '
        'Label214
        '
        Me.Label214.Font = New System.Drawing.Font("Tahoma", 11.25!, (System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label214.Location = New System.Drawing.Point(8, 4)
        Me.Label214.Name = "Label214"
        Me.Label214.Size = New System.Drawing.Size(14, 23)
        Me.Label214.TabIndex = 202
        Me.Label214.Tag = "U_media_huecos_oeste"
        Me.Label214.Text = "U"
        '
        'ctr_advertencia_baja_huecosO
        '
        Me.ctr_advertencia_baja_huecosO.BackColor = System.Drawing.Color.White
        Me.ctr_advertencia_baja_huecosO.CorDeFondo = System.Drawing.Color.White
        Me.ctr_advertencia_baja_huecosO.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ctr_advertencia_baja_huecosO.Location = New System.Drawing.Point(456, 88)
        Me.ctr_advertencia_baja_huecosO.mensaxe = "La transmitancia límite deberá ser mayor o igual a la transmitancia media"
        Me.ctr_advertencia_baja_huecosO.Name = "ctr_advertencia_baja_huecosO"
        Me.ctr_advertencia_baja_huecosO.Size = New System.Drawing.Size(24, 24)
        Me.ctr_advertencia_baja_huecosO.TabIndex = 223
        Me.ctr_advertencia_baja_huecosO.Visible = False
        '
        'Control_DB_HE_ficha_peches_tipos_envolvente_5elem_baja_carga2
        '
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_5elem_baja_carga2.arrayTiposPeches = New String() {"Huecos"}
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_5elem_baja_carga2.BackColor = System.Drawing.Color.White
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_5elem_baja_carga2.label_izda = True
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_5elem_baja_carga2.Location = New System.Drawing.Point(4, 16)
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_5elem_baja_carga2.Name = "Control_DB_HE_ficha_peches_tipos_envolvente_5elem_baja_carga2"
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_5elem_baja_carga2.PorcentaxeOcos = Nothing
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_5elem_baja_carga2.Size = New System.Drawing.Size(220, 140)
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_5elem_baja_carga2.TabIndex = 190
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_5elem_baja_carga2.TipoEnvolvente = Tipos_de_datos.Enumerados.Tipo_Paramento_Peche.HuecosBajaCarga
        '
        'Label68
        '
        Me.Label68.BackColor = System.Drawing.Color.White
        Me.Label68.Font = New System.Drawing.Font("Tahoma", 9.75!, (System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.Location = New System.Drawing.Point(16, 204)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(120, 16)
        Me.Label68.TabIndex = 178
        Me.Label68.Text = "Orientación E"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleLeft

    End Sub

End Class
