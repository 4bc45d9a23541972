Partial Class Form_DB_HE
    Inherits formulario_resx.form_resx

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart41()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_DB_HE))
        Me.Label74.Location = New System.Drawing.Point(8, 116)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(88, 24)
        Me.Label74.TabIndex = 123
        Me.Label74.Text = "A (m²)"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label75.BackColor = System.Drawing.Color.Transparent
        Me.Label75.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.Location = New System.Drawing.Point(8, 4)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(96, 24)
        Me.Label75.TabIndex = 124
        Me.Label75.Text = "Cerramiento"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label76.BackColor = System.Drawing.Color.Transparent
        Me.Label76.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.Location = New System.Drawing.Point(-4, 172)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(104, 20)
        Me.Label76.TabIndex = 125
        Me.Label76.Text = "U (W/m²ºK)"
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label78.BackColor = System.Drawing.Color.Transparent
        Me.Label78.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.Location = New System.Drawing.Point(12, 228)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(88, 24)
        Me.Label78.TabIndex = 126
        Me.Label78.Text = "A·U (W/ºK)"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label41.BackColor = System.Drawing.Color.White
        Me.Label41.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(28, 84)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(164, 24)
        Me.Label41.TabIndex = 149
        Me.Label41.Text = "Nome"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label40.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(20, 64)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(448, 24)
        Me.Label40.TabIndex = 145
        Me.Label40.Text = "MUROS."
        Me.Label165.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label165.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label165.Location = New System.Drawing.Point(12, 8)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(780, 28)
        Me.Label165.TabIndex = 120
        Me.Label165.Text = "Sección HE 1. Limitación de demanda energética"
        Me.Label165.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label166.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label166.Location = New System.Drawing.Point(16, 40)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(644, 24)
        Me.Label166.TabIndex = 51
        Me.Label166.Text = "Ficha justificativa de la opción simplificada . Zonas de baja carga térmica"
        Me.Label160.BackColor = System.Drawing.Color.White
        Me.Label160.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label160.Location = New System.Drawing.Point(208, 84)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(172, 20)
        Me.Label160.TabIndex = 122
        Me.Label160.Text = "Tipos"
        Me.Label160.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Groupb245.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb245.Controls.Add(Me.PictureBox30)
        Me.Groupb245.Controls.Add(Me.Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga6)
        Me.Groupb245.Controls.Add(Me.lb_Umedia_murosSO_baja_carga)
        Me.Groupb245.Controls.Add(Me.ctr_advertencia_baja_murosSO)
        Me.Groupb245.Controls.Add(Me.Panel28)
        Me.Groupb245.Controls.Add(Me.lb_Ulimite_murosSO_baja_carga)
        Me.Groupb245.Location = New System.Drawing.Point(8, 232)
        Me.Groupb245.Name = "Groupb245"
        Me.Groupb245.Size = New System.Drawing.Size(576, 112)
        Me.Groupb245.TabIndex = 225
        Me.Groupb245.TabStop = False
        Me.Groupb245.Text = Nothing
        Me.PictureBox30.Image = CType(resources.GetObject("PictureBox30.Image"), System.Drawing.Image)
        Me.PictureBox30.Location = New System.Drawing.Point(504, 56)
        Me.PictureBox30.Name = "PictureBox30"
        Me.PictureBox30.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox30.TabIndex = 217
        Me.PictureBox30.TabStop = False
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga6.arrayTiposPeches = New String() {"Muro en contacto con el aire", "Muro en contacto con espacios no habitables", "Puente térmico (contorno de huecos > 0.5 m²)", "Puente térmico (pilares en fachada > 0.5 m²)", "Puente térmico (caja de persianas > 0.5 m²)"}
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga6.BackColor = System.Drawing.Color.White
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga6.label_izda = False
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga6.Location = New System.Drawing.Point(4, 20)
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga6.Name = "Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga6"
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga6.PorcentaxeOcos = ""
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga6.Size = New System.Drawing.Size(452, 88)
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga6.TabIndex = 173
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga6.TipoEnvolvente = Tipos_de_datos.Enumerados.Tipo_Paramento_Peche.muro_ambiente_sup_ponte_termico_caixa_de_persiana
        Me.lb_Umedia_murosSO_baja_carga.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lb_Umedia_murosSO_baja_carga.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Umedia_murosSO_baja_carga.Location = New System.Drawing.Point(460, 52)
        Me.lb_Umedia_murosSO_baja_carga.Name = "lb_Umedia_murosSO_baja_carga"
        Me.lb_Umedia_murosSO_baja_carga.Size = New System.Drawing.Size(44, 24)
        Me.lb_Umedia_murosSO_baja_carga.TabIndex = 166
        Me.ctr_advertencia_baja_murosSO.BackColor = System.Drawing.Color.White
        Me.ctr_advertencia_baja_murosSO.CorDeFondo = System.Drawing.Color.White
        Me.ctr_advertencia_baja_murosSO.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ctr_advertencia_baja_murosSO.Location = New System.Drawing.Point(460, 80)
        Me.ctr_advertencia_baja_murosSO.mensaxe = "La transmitancia límite deberá ser mayor o igual a la transmitancia media"
        Me.ctr_advertencia_baja_murosSO.Name = "ctr_advertencia_baja_murosSO"
        Me.ctr_advertencia_baja_murosSO.Size = New System.Drawing.Size(24, 24)
        Me.ctr_advertencia_baja_murosSO.TabIndex = 222
        Me.ctr_advertencia_baja_murosSO.Visible = False
        Me.Panel28.Controls.Add(Me.Label142)
        Me.Panel28.Controls.Add(Me.Label144)
        Me.Panel28.Controls.Add(Me.Label147)
        Me.Panel28.Controls.Add(Me.Label149)
        Me.Panel28.Location = New System.Drawing.Point(456, 24)
        Me.Panel28.Name = "Panel28"
        Me.Panel28.Size = New System.Drawing.Size(116, 28)
        Me.Panel28.TabIndex = 205
        Me.Label142.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label142.Location = New System.Drawing.Point(72, 5)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(16, 23)
        Me.Label142.TabIndex = 204
        Me.Label142.Tag = "U_media_limite"
        Me.Label142.Text = "U"
        Me.Label144.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label144.Location = New System.Drawing.Point(88, 8)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(32, 20)
        Me.Label144.TabIndex = 205
        Me.Label144.Tag = "U_media_limite"
        Me.Label144.Text = "Mlim"
        Me.Label147.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label147.Location = New System.Drawing.Point(24, 8)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(24, 20)
        Me.Label147.TabIndex = 203
        Me.Label147.Tag = "U_media_muros_suroeste"
        Me.Label147.Text = "Mm"
        Me.Label149.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label149.Location = New System.Drawing.Point(8, 5)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(14, 23)
        Me.Label149.TabIndex = 202
        Me.Label149.Tag = "U_media_muros_suroeste"
        Me.Label149.Text = "U"
        Me.lb_Ulimite_murosSO_baja_carga.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lb_Ulimite_murosSO_baja_carga.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Ulimite_murosSO_baja_carga.Location = New System.Drawing.Point(528, 52)
        Me.lb_Ulimite_murosSO_baja_carga.Name = "lb_Ulimite_murosSO_baja_carga"
        Me.lb_Ulimite_murosSO_baja_carga.Size = New System.Drawing.Size(44, 24)
        Me.lb_Ulimite_murosSO_baja_carga.TabIndex = 167
        Me.pnl_HE_Seccion1_17.Controls.Add(Me.Label311)
        Me.pnl_HE_Seccion1_17.Controls.Add(Me.Groupb228)
        Me.pnl_HE_Seccion1_17.Controls.Add(Me.Label327)
        Me.pnl_HE_Seccion1_17.Controls.Add(Me.Groupb227)
        Me.pnl_HE_Seccion1_17.Controls.Add(Me.Label409)
        Me.pnl_HE_Seccion1_17.Controls.Add(Me.TPanel_Caracteristicas5_AltaCarga)
        Me.pnl_HE_Seccion1_17.Controls.Add(Me.Label328)
        Me.pnl_HE_Seccion1_17.Controls.Add(Me.Label330)
        Me.pnl_HE_Seccion1_17.Controls.Add(Me.Label331)
        Me.pnl_HE_Seccion1_17.Controls.Add(Me.Label333)
        Me.pnl_HE_Seccion1_17.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.pnl_HE_Seccion1_17.Location = New System.Drawing.Point(20, 32)
        Me.pnl_HE_Seccion1_17.Name = "pnl_HE_Seccion1_17"
        Me.pnl_HE_Seccion1_17.Size = New System.Drawing.Size(808, 524)
        Me.pnl_HE_Seccion1_17.TabIndex = 456
        Me.pnl_HE_Seccion1_17.Visible = False
        Me.Label311.BackColor = System.Drawing.Color.White
        Me.Label311.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label311.Location = New System.Drawing.Point(20, 320)
        Me.Label311.Name = "Label311"
        Me.Label311.Size = New System.Drawing.Size(124, 16)
        Me.Label311.TabIndex = 178
        Me.Label311.Text = "Orientación SE"
        Me.Label311.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Groupb228.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb228.Controls.Add(Me.PictureBox23)
        Me.Groupb228.Controls.Add(Me.Panel42)
        Me.Groupb228.Controls.Add(Me.lb_Umedia_OcosSE_alta_carga)
        Me.Groupb228.Controls.Add(Me.ctr_advertencia_alta_ocosSE)
        Me.Groupb228.Controls.Add(Me.Control_DB_HE_ficha_peches_tipos_envolvente_5elem_alta_carga4)
        Me.Groupb228.Controls.Add(Me.lb_Ulimite_OcosSE_alta_carga)
        Me.Groupb228.Controls.Add(Me.Panel10)
        Me.Groupb228.Location = New System.Drawing.Point(8, 320)
        Me.Groupb228.Name = "Groupb228"
        Me.Groupb228.Size = New System.Drawing.Size(572, 164)
        Me.Groupb228.TabIndex = 221
        Me.Groupb228.TabStop = False
        Me.Groupb228.Text = Nothing
        Me.PictureBox23.Image = CType(resources.GetObject("PictureBox23.Image"), System.Drawing.Image)
        Me.PictureBox23.Location = New System.Drawing.Point(504, 48)
        Me.PictureBox23.Name = "PictureBox23"
        Me.PictureBox23.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox23.TabIndex = 217
        Me.PictureBox23.TabStop = False
        Me.Panel42.Controls.Add(Me.Label322)
        Me.Panel42.Controls.Add(Me.Label323)
        Me.Panel42.Controls.Add(Me.Label324)
        Me.Panel42.Controls.Add(Me.Label326)
        Me.Panel42.Location = New System.Drawing.Point(452, 16)
        Me.Panel42.Name = "Panel42"
        Me.Panel42.Size = New System.Drawing.Size(116, 28)
        Me.Panel42.TabIndex = 210
        Me.Label322.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label322.Location = New System.Drawing.Point(72, 4)
        Me.Label322.Name = "Label322"
        Me.Label322.Size = New System.Drawing.Size(16, 23)
        Me.Label322.TabIndex = 204
        Me.Label322.Tag = "U_media_limite"
        Me.Label322.Text = "U"
        Me.Label323.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label323.Location = New System.Drawing.Point(88, 8)
        Me.Label323.Name = "Label323"
        Me.Label323.Size = New System.Drawing.Size(32, 20)
        Me.Label323.TabIndex = 205
        Me.Label323.Tag = "U_media_limite"
        Me.Label323.Text = "Hlim"
        Me.Label324.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label324.Location = New System.Drawing.Point(22, 8)
        Me.Label324.Name = "Label324"
        Me.Label324.Size = New System.Drawing.Size(24, 20)
        Me.Label324.TabIndex = 203
        Me.Label324.Tag = "U_media_huecos_sureste"
        Me.Label324.Text = "Hm"
        Me.Label326.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label326.Location = New System.Drawing.Point(8, 4)
        Me.Label326.Name = "Label326"
        Me.Label326.Size = New System.Drawing.Size(14, 23)
        Me.Label326.TabIndex = 202
        Me.Label326.Tag = "U_media_huecos_sureste"
        Me.Label326.Text = "U"
        Me.lb_Umedia_OcosSE_alta_carga.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lb_Umedia_OcosSE_alta_carga.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Umedia_OcosSE_alta_carga.Location = New System.Drawing.Point(456, 44)
        Me.lb_Umedia_OcosSE_alta_carga.Name = "lb_Umedia_OcosSE_alta_carga"
        Me.lb_Umedia_OcosSE_alta_carga.Size = New System.Drawing.Size(44, 24)
        Me.lb_Umedia_OcosSE_alta_carga.TabIndex = 179
        Me.ctr_advertencia_alta_ocosSE.BackColor = System.Drawing.Color.White
        Me.ctr_advertencia_alta_ocosSE.CorDeFondo = System.Drawing.Color.White
        Me.ctr_advertencia_alta_ocosSE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ctr_advertencia_alta_ocosSE.Location = New System.Drawing.Point(456, 72)
        Me.ctr_advertencia_alta_ocosSE.mensaxe = "La transmitancia límite deberá ser mayor o igual a la transmitancia media"
        Me.ctr_advertencia_alta_ocosSE.Name = "ctr_advertencia_alta_ocosSE"
        Me.ctr_advertencia_alta_ocosSE.Size = New System.Drawing.Size(24, 24)
        Me.ctr_advertencia_alta_ocosSE.TabIndex = 219
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_5elem_alta_carga4.arrayTiposPeches = New String() {"Huecos"}
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_5elem_alta_carga4.BackColor = System.Drawing.Color.White
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_5elem_alta_carga4.label_izda = True
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_5elem_alta_carga4.Location = New System.Drawing.Point(4, 16)
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_5elem_alta_carga4.Name = "Control_DB_HE_ficha_peches_tipos_envolvente_5elem_alta_carga4"
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_5elem_alta_carga4.PorcentaxeOcos = Nothing
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_5elem_alta_carga4.Size = New System.Drawing.Size(224, 142)
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_5elem_alta_carga4.TabIndex = 189
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_5elem_alta_carga4.TipoEnvolvente = Tipos_de_datos.Enumerados.Tipo_Paramento_Peche.HuecosSureste
        Me.lb_Ulimite_OcosSE_alta_carga.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lb_Ulimite_OcosSE_alta_carga.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Ulimite_OcosSE_alta_carga.Location = New System.Drawing.Point(524, 44)
        Me.lb_Ulimite_OcosSE_alta_carga.Name = "lb_Ulimite_OcosSE_alta_carga"
        Me.lb_Ulimite_OcosSE_alta_carga.Size = New System.Drawing.Size(44, 24)
        Me.lb_Ulimite_OcosSE_alta_carga.TabIndex = 181
        Me.Panel10.Controls.Add(Me.Label56)
        Me.Panel10.Controls.Add(Me.ccf_PorcentaxeOcos_alta_SE)
        Me.Panel10.Location = New System.Drawing.Point(228, 12)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(224, 144)
        Me.Panel10.TabIndex = 199
        Me.Label56.Location = New System.Drawing.Point(48, 88)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(140, 24)
        Me.Label56.TabIndex = 198
        Me.Label56.Text = "Porcentaje de huecos:"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ccf_PorcentaxeOcos_alta_SE.BorderColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ccf_PorcentaxeOcos_alta_SE.ButtonColor = System.Drawing.SystemColors.Control
        Me.ccf_PorcentaxeOcos_alta_SE.Items.AddRange(New Object() {"de 0% a  10%", "de 10% a  20%", "de 20% a  30%", "de 30% a  40%", "de 40% a  50%", "de 50% a  60%"})
        Me.ccf_PorcentaxeOcos_alta_SE.Location = New System.Drawing.Point(52, 116)
        Me.ccf_PorcentaxeOcos_alta_SE.Name = "ccf_PorcentaxeOcos_alta_SE"
        Me.ccf_PorcentaxeOcos_alta_SE.Size = New System.Drawing.Size(124, 24)
        Me.ccf_PorcentaxeOcos_alta_SE.TabIndex = 197
        Me.Label327.BackColor = System.Drawing.Color.White
        Me.Label327.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label327.Location = New System.Drawing.Point(20, 116)
        Me.Label327.Name = "Label327"
        Me.Label327.Size = New System.Drawing.Size(120, 16)
        Me.Label327.TabIndex = 158
        Me.Label327.Text = "Orientación S"
        Me.Label327.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Groupb227.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb227.Controls.Add(Me.Panel8)
        Me.Groupb227.Controls.Add(Me.PictureBox22)
        Me.Groupb227.Controls.Add(Me.Panel41)
        Me.Groupb227.Controls.Add(Me.lb_Ulimite_OcosS_alta_carga)
        Me.Groupb227.Controls.Add(Me.lb_Umedia_OcosS_alta_carga)
        Me.Groupb227.Controls.Add(Me.Control_DB_HE_ficha_peches_tipos_envolvente_5elem_alta_carga3)
        Me.Groupb227.Controls.Add(Me.ctr_advertencia_alta_ocosS)
        Me.Groupb227.Location = New System.Drawing.Point(8, 116)
        Me.Groupb227.Name = "Groupb227"
        Me.Groupb227.Size = New System.Drawing.Size(572, 164)
        Me.Groupb227.TabIndex = 220
        Me.Groupb227.TabStop = False
        Me.Groupb227.Text = Nothing
        Me.Panel8.Controls.Add(Me.Label54)
        Me.Panel8.Controls.Add(Me.ccf_PorcentaxeOcos_alta_S)
        Me.Panel8.Location = New System.Drawing.Point(228, 16)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(224, 128)
        Me.Panel8.TabIndex = 198
        Me.Label54.Location = New System.Drawing.Point(52, 68)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(140, 24)
        Me.Label54.TabIndex = 194
        Me.Label54.Text = "Porcentaje de huecos:"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ccf_PorcentaxeOcos_alta_S.BorderColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ccf_PorcentaxeOcos_alta_S.ButtonColor = System.Drawing.SystemColors.Control
        Me.ccf_PorcentaxeOcos_alta_S.Items.AddRange(New Object() {"de 0% a  10%", "de 10% a  20%", "de 20% a  30%", "de 30% a  40%", "de 40% a  50%", "de 50% a  60%"})
        Me.ccf_PorcentaxeOcos_alta_S.Location = New System.Drawing.Point(56, 96)
        Me.ccf_PorcentaxeOcos_alta_S.Name = "ccf_PorcentaxeOcos_alta_S"
        Me.ccf_PorcentaxeOcos_alta_S.Size = New System.Drawing.Size(124, 24)
        Me.ccf_PorcentaxeOcos_alta_S.TabIndex = 196
        Me.PictureBox22.Image = CType(resources.GetObject("PictureBox22.Image"), System.Drawing.Image)
        Me.PictureBox22.Location = New System.Drawing.Point(504, 48)
        Me.PictureBox22.Name = "PictureBox22"
        Me.PictureBox22.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox22.TabIndex = 216
        Me.PictureBox22.TabStop = False
        Me.Panel41.Controls.Add(Me.Label310)
        Me.Panel41.Controls.Add(Me.Label319)
        Me.Panel41.Controls.Add(Me.Label320)
        Me.Panel41.Controls.Add(Me.Label321)
        Me.Panel41.Location = New System.Drawing.Point(452, 16)
        Me.Panel41.Name = "Panel41"
        Me.Panel41.Size = New System.Drawing.Size(116, 28)
        Me.Panel41.TabIndex = 209
        Me.Label310.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label310.Location = New System.Drawing.Point(72, 4)
        Me.Label310.Name = "Label310"
        Me.Label310.Size = New System.Drawing.Size(16, 23)
        Me.Label310.TabIndex = 204
        Me.Label310.Tag = "U_media_limite"
        Me.Label310.Text = "U"
        Me.Label319.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label319.Location = New System.Drawing.Point(88, 8)
        Me.Label319.Name = "Label319"
        Me.Label319.Size = New System.Drawing.Size(32, 20)
        Me.Label319.TabIndex = 205
        Me.Label319.Tag = "U_media_limite"
        Me.Label319.Text = "Hlim"
        Me.Label320.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label320.Location = New System.Drawing.Point(22, 8)
        Me.Label320.Name = "Label320"
        Me.Label320.Size = New System.Drawing.Size(24, 20)
        Me.Label320.TabIndex = 203
        Me.Label320.Tag = "U_media_huecos_sur"
        Me.Label320.Text = "Hm"
        Me.Label321.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label321.Location = New System.Drawing.Point(8, 4)
        Me.Label321.Name = "Label321"
        Me.Label321.Size = New System.Drawing.Size(14, 23)
        Me.Label321.TabIndex = 202
        Me.Label321.Tag = "U_media_huecos_sur"
        Me.Label321.Text = "U"
        Me.lb_Ulimite_OcosS_alta_carga.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lb_Ulimite_OcosS_alta_carga.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Ulimite_OcosS_alta_carga.Location = New System.Drawing.Point(524, 44)
        Me.lb_Ulimite_OcosS_alta_carga.Name = "lb_Ulimite_OcosS_alta_carga"
        Me.lb_Ulimite_OcosS_alta_carga.Size = New System.Drawing.Size(44, 24)
        Me.lb_Ulimite_OcosS_alta_carga.TabIndex = 174
        Me.lb_Umedia_OcosS_alta_carga.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lb_Umedia_OcosS_alta_carga.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Umedia_OcosS_alta_carga.Location = New System.Drawing.Point(456, 44)
        Me.lb_Umedia_OcosS_alta_carga.Name = "lb_Umedia_OcosS_alta_carga"
        Me.lb_Umedia_OcosS_alta_carga.Size = New System.Drawing.Size(44, 24)
        Me.lb_Umedia_OcosS_alta_carga.TabIndex = 173
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_5elem_alta_carga3.arrayTiposPeches = New String() {"Huecos"}
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_5elem_alta_carga3.BackColor = System.Drawing.Color.White
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_5elem_alta_carga3.label_izda = True
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_5elem_alta_carga3.Location = New System.Drawing.Point(4, 16)
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_5elem_alta_carga3.Name = "Control_DB_HE_ficha_peches_tipos_envolvente_5elem_alta_carga3"
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_5elem_alta_carga3.PorcentaxeOcos = Nothing
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_5elem_alta_carga3.Size = New System.Drawing.Size(452, 142)
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_5elem_alta_carga3.TabIndex = 193
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_5elem_alta_carga3.TipoEnvolvente = Tipos_de_datos.Enumerados.Tipo_Paramento_Peche.hueco_fachada
        Me.ctr_advertencia_alta_ocosS.BackColor = System.Drawing.Color.White
        Me.ctr_advertencia_alta_ocosS.CorDeFondo = System.Drawing.Color.White
        Me.ctr_advertencia_alta_ocosS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ctr_advertencia_alta_ocosS.Location = New System.Drawing.Point(460, 72)
        Me.ctr_advertencia_alta_ocosS.mensaxe = "La transmitancia límite deberá ser mayor o igual a la transmitancia media"
        Me.ctr_advertencia_alta_ocosS.Name = "ctr_advertencia_alta_ocosS"
        Me.ctr_advertencia_alta_ocosS.Size = New System.Drawing.Size(24, 24)
        Me.ctr_advertencia_alta_ocosS.TabIndex = 218
        Me.Label409.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label409.Location = New System.Drawing.Point(12, 96)
        Me.Label409.Name = "Label409"
        Me.Label409.Size = New System.Drawing.Size(80, 20)
        Me.Label409.TabIndex = 194
        Me.Label409.Text = "HUECOS."
        Me.TPanel_Caracteristicas5_AltaCarga.Alto_fijo = 360
        Me.TPanel_Caracteristicas5_AltaCarga.Ancho_fijo = 212
        Me.TPanel_Caracteristicas5_AltaCarga.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_Caracteristicas5_AltaCarga.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TPanel_Caracteristicas5_AltaCarga.Controls.Add(Me.Panel9)
        Me.TPanel_Caracteristicas5_AltaCarga.DATO10 = Nothing
        Me.TPanel_Caracteristicas5_AltaCarga.DATO11 = Nothing
        Me.TPanel_Caracteristicas5_AltaCarga.DATO11a = Nothing
        Me.TPanel_Caracteristicas5_AltaCarga.DATO12 = Nothing
        Me.TPanel_Caracteristicas5_AltaCarga.DATO3 = Nothing
        Me.TPanel_Caracteristicas5_AltaCarga.DATO8 = Nothing
        Me.TPanel_Caracteristicas5_AltaCarga.DATO9 = Nothing
        Me.TPanel_Caracteristicas5_AltaCarga.Location = New System.Drawing.Point(580, 124)
        Me.TPanel_Caracteristicas5_AltaCarga.Name = "TPanel_Caracteristicas5_AltaCarga"
        Me.TPanel_Caracteristicas5_AltaCarga.Size = New System.Drawing.Size(212, 360)
        Me.TPanel_Caracteristicas5_AltaCarga.TabIndex = 176
        Me.Panel9.Controls.Add(Me.tbSumFactorSolarHuecosS_alta)
        Me.Panel9.Controls.Add(Me.tbFactorSolarHuecosS_alta)
        Me.Panel9.Controls.Add(Me.Label312)
        Me.Panel9.Controls.Add(Me.Label313)
        Me.Panel9.Controls.Add(Me.lb_nome_peche_5_alta)
        Me.Panel9.Controls.Add(Me.link_nome_peche_5_alta)
        Me.Panel9.Controls.Add(Me.tbSumTransmitanciaHuecosS_alta)
        Me.Panel9.Controls.Add(Me.tbTransmitanciaHuecosS_alta)
        Me.Panel9.Controls.Add(Me.Label315)
        Me.Panel9.Controls.Add(Me.Label316)
        Me.Panel9.Controls.Add(Me.Label317)
        Me.Panel9.Controls.Add(Me.Label318)
        Me.Panel9.Controls.Add(Me.tbAreaHuecosS_alta)
        Me.Panel9.Location = New System.Drawing.Point(4, 28)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(204, 264)
        Me.Panel9.TabIndex = 128
        Me.tbSumFactorSolarHuecosS_alta.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.tbSumFactorSolarHuecosS_alta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbSumFactorSolarHuecosS_alta.Location = New System.Drawing.Point(112, 228)
        Me.tbSumFactorSolarHuecosS_alta.Name = "tbSumFactorSolarHuecosS_alta"
        Me.tbSumFactorSolarHuecosS_alta.ReadOnly = True
        Me.tbSumFactorSolarHuecosS_alta.Size = New System.Drawing.Size(88, 24)
        Me.tbSumFactorSolarHuecosS_alta.TabIndex = 128
        Me.tbSumFactorSolarHuecosS_alta.Text = ""
        Me.tbFactorSolarHuecosS_alta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbFactorSolarHuecosS_alta.Location = New System.Drawing.Point(8, 228)
        Me.tbFactorSolarHuecosS_alta.Name = "tbFactorSolarHuecosS_alta"
        Me.tbFactorSolarHuecosS_alta.Size = New System.Drawing.Size(88, 24)
        Me.tbFactorSolarHuecosS_alta.TabIndex = 127
        Me.tbFactorSolarHuecosS_alta.Text = ""
        Me.Label312.BackColor = System.Drawing.Color.Transparent
        Me.Label312.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label312.Location = New System.Drawing.Point(116, 204)
        Me.Label312.Name = "Label312"
        Me.Label312.Size = New System.Drawing.Size(84, 24)
        Me.Label312.TabIndex = 130
        Me.Label312.Text = "A·F (m²)"
        Me.Label312.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label313.BackColor = System.Drawing.Color.Transparent
        Me.Label313.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label313.Location = New System.Drawing.Point(12, 204)
        Me.Label313.Name = "Label313"
        Me.Label313.Size = New System.Drawing.Size(84, 20)
        Me.Label313.TabIndex = 129
        Me.Label313.Text = "F"
        Me.Label313.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb_nome_peche_5_alta.Location = New System.Drawing.Point(4, 28)
        Me.lb_nome_peche_5_alta.Name = "lb_nome_peche_5_alta"
        Me.lb_nome_peche_5_alta.Size = New System.Drawing.Size(196, 44)
        Me.lb_nome_peche_5_alta.TabIndex = 22
        Me.link_nome_peche_5_alta.Location = New System.Drawing.Point(96, 8)
        Me.link_nome_peche_5_alta.Name = "link_nome_peche_5_alta"
        Me.link_nome_peche_5_alta.Size = New System.Drawing.Size(100, 16)
        Me.link_nome_peche_5_alta.TabIndex = 20
        Me.link_nome_peche_5_alta.TabStop = True
        Me.link_nome_peche_5_alta.Text = "Seleccionar"
        Me.tbSumTransmitanciaHuecosS_alta.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.tbSumTransmitanciaHuecosS_alta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbSumTransmitanciaHuecosS_alta.Location = New System.Drawing.Point(112, 164)
        Me.tbSumTransmitanciaHuecosS_alta.Name = "tbSumTransmitanciaHuecosS_alta"
        Me.tbSumTransmitanciaHuecosS_alta.ReadOnly = True
        Me.tbSumTransmitanciaHuecosS_alta.Size = New System.Drawing.Size(88, 24)
        Me.tbSumTransmitanciaHuecosS_alta.TabIndex = 19
        Me.tbSumTransmitanciaHuecosS_alta.Text = ""
        Me.tbTransmitanciaHuecosS_alta.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.tbTransmitanciaHuecosS_alta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbTransmitanciaHuecosS_alta.Location = New System.Drawing.Point(8, 164)
        Me.tbTransmitanciaHuecosS_alta.Name = "tbTransmitanciaHuecosS_alta"
        Me.tbTransmitanciaHuecosS_alta.Size = New System.Drawing.Size(88, 24)
        Me.tbTransmitanciaHuecosS_alta.TabIndex = 18
        Me.tbTransmitanciaHuecosS_alta.Text = ""
        Me.Label315.BackColor = System.Drawing.Color.Transparent
        Me.Label315.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label315.Location = New System.Drawing.Point(116, 140)
        Me.Label315.Name = "Label315"
        Me.Label315.Size = New System.Drawing.Size(84, 24)
        Me.Label315.TabIndex = 126
        Me.Label315.Text = "A·U (W/ºK)"
        Me.Label315.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label316.BackColor = System.Drawing.Color.Transparent
        Me.Label316.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label316.Location = New System.Drawing.Point(12, 140)
        Me.Label316.Name = "Label316"
        Me.Label316.Size = New System.Drawing.Size(84, 20)
        Me.Label316.TabIndex = 125
        Me.Label316.Text = "U"
        Me.Label316.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label317.BackColor = System.Drawing.Color.Transparent
        Me.Label317.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label317.Location = New System.Drawing.Point(4, 4)
        Me.Label317.Name = "Label317"
        Me.Label317.Size = New System.Drawing.Size(96, 24)
        Me.Label317.TabIndex = 124
        Me.Label317.Text = "Cerramiento"
        Me.Label317.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label318.BackColor = System.Drawing.Color.Transparent
        Me.Label318.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label318.Location = New System.Drawing.Point(8, 80)
        Me.Label318.Name = "Label318"
        Me.Label318.Size = New System.Drawing.Size(88, 24)
        Me.Label318.TabIndex = 123
        Me.Label318.Text = "A (m²)"
        Me.Label318.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tbAreaHuecosS_alta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbAreaHuecosS_alta.Location = New System.Drawing.Point(8, 104)
        Me.tbAreaHuecosS_alta.Name = "tbAreaHuecosS_alta"
        Me.tbAreaHuecosS_alta.Size = New System.Drawing.Size(88, 24)
        Me.tbAreaHuecosS_alta.TabIndex = 17
        Me.tbAreaHuecosS_alta.Text = ""
        Me.Label328.BackColor = System.Drawing.Color.White
        Me.Label328.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label328.Location = New System.Drawing.Point(24, 68)
        Me.Label328.Name = "Label328"
    End Sub

End Class
