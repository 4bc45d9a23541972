Partial Public Class Form_DB_HE
    Inherits formulario_resx.form_resx

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar mediante el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart36()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_DB_HE))
        Me.Panel11.Controls.Add(Me.Label342)
        Me.Panel11.Controls.Add(Me.lb_nome_peche_6_alta)
        Me.Panel11.Controls.Add(Me.link_nome_peche_6_alta)
        Me.Panel11.Controls.Add(Me.tbSumTransmitanciasHuecosSO_alta)
        Me.Panel11.Controls.Add(Me.tbTransmitanciaHuecosSO_alta)
        Me.Panel11.Controls.Add(Me.Label344)
        Me.Panel11.Controls.Add(Me.Label345)
        Me.Panel11.Controls.Add(Me.Label346)
        Me.Panel11.Controls.Add(Me.Label347)
        Me.Panel11.Controls.Add(Me.tbAreaHuecosSO_alta)
        Me.Panel11.Location = New System.Drawing.Point(4, 28)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(204, 264)
        Me.Panel11.TabIndex = 128
        '
        'tbSumFactorSolarHuecosSO_alta
        '
        Me.tbSumFactorSolarHuecosSO_alta.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.tbSumFactorSolarHuecosSO_alta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbSumFactorSolarHuecosSO_alta.Location = New System.Drawing.Point(112, 228)
        Me.tbSumFactorSolarHuecosSO_alta.Name = "tbSumFactorSolarHuecosSO_alta"
        Me.tbSumFactorSolarHuecosSO_alta.ReadOnly = True
        Me.tbSumFactorSolarHuecosSO_alta.Size = New System.Drawing.Size(88, 24)
        Me.tbSumFactorSolarHuecosSO_alta.TabIndex = 128
        Me.tbSumFactorSolarHuecosSO_alta.Text = ""
        '
        'tbFactorSolarHuecosSO_alta
        '
        Me.tbFactorSolarHuecosSO_alta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbFactorSolarHuecosSO_alta.Location = New System.Drawing.Point(8, 228)
        Me.tbFactorSolarHuecosSO_alta.Name = "tbFactorSolarHuecosSO_alta"
        Me.tbFactorSolarHuecosSO_alta.Size = New System.Drawing.Size(88, 24)
        Me.tbFactorSolarHuecosSO_alta.TabIndex = 127
        Me.tbFactorSolarHuecosSO_alta.Text = ""
        '
        'Label341
        '
        Me.Label341.BackColor = System.Drawing.Color.Transparent
        Me.Label341.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label341.Location = New System.Drawing.Point(116, 204)
        Me.Label341.Name = "Label341"
        Me.Label341.Size = New System.Drawing.Size(84, 24)
        Me.Label341.TabIndex = 130
        Me.Label341.Text = "A·F (m²)"
        Me.Label341.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label342
        '
        Me.Label342.BackColor = System.Drawing.Color.Transparent
        Me.Label342.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label342.Location = New System.Drawing.Point(12, 204)
        Me.Label342.Name = "Label342"
        Me.Label342.Size = New System.Drawing.Size(84, 20)
        Me.Label342.TabIndex = 129
        Me.Label342.Text = "F"
        Me.Label342.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb_nome_peche_6_alta
        '
        Me.lb_nome_peche_6_alta.Location = New System.Drawing.Point(4, 28)
        Me.lb_nome_peche_6_alta.Name = "lb_nome_peche_6_alta"
        Me.lb_nome_peche_6_alta.Size = New System.Drawing.Size(196, 44)
        Me.lb_nome_peche_6_alta.TabIndex = 22
        '
        'link_nome_peche_6_alta
        '
        Me.link_nome_peche_6_alta.Location = New System.Drawing.Point(96, 8)
        Me.link_nome_peche_6_alta.Name = "link_nome_peche_6_alta"
        Me.link_nome_peche_6_alta.Size = New System.Drawing.Size(100, 16)
        Me.link_nome_peche_6_alta.TabIndex = 20
        Me.link_nome_peche_6_alta.TabStop = True
        Me.link_nome_peche_6_alta.Text = "Seleccionar"
        '
        'tbSumTransmitanciasHuecosSO_alta
        '
        Me.tbSumTransmitanciasHuecosSO_alta.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.tbSumTransmitanciasHuecosSO_alta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbSumTransmitanciasHuecosSO_alta.Location = New System.Drawing.Point(112, 164)
        Me.tbSumTransmitanciasHuecosSO_alta.Name = "tbSumTransmitanciasHuecosSO_alta"
        Me.tbSumTransmitanciasHuecosSO_alta.ReadOnly = True
        Me.tbSumTransmitanciasHuecosSO_alta.Size = New System.Drawing.Size(88, 24)
        Me.tbSumTransmitanciasHuecosSO_alta.TabIndex = 19
        Me.tbSumTransmitanciasHuecosSO_alta.Text = ""
        '
        'tbTransmitanciaHuecosSO_alta
        '
        Me.tbTransmitanciaHuecosSO_alta.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.tbTransmitanciaHuecosSO_alta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbTransmitanciaHuecosSO_alta.Location = New System.Drawing.Point(8, 164)
        Me.tbTransmitanciaHuecosSO_alta.Name = "tbTransmitanciaHuecosSO_alta"
        Me.tbTransmitanciaHuecosSO_alta.Size = New System.Drawing.Size(88, 24)
        Me.tbTransmitanciaHuecosSO_alta.TabIndex = 18
        Me.tbTransmitanciaHuecosSO_alta.Text = ""
        '
        'Label344
        '
        Me.Label344.BackColor = System.Drawing.Color.Transparent
        Me.Label344.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label344.Location = New System.Drawing.Point(116, 140)
        Me.Label344.Name = "Label344"
        Me.Label344.Size = New System.Drawing.Size(84, 24)
        Me.Label344.TabIndex = 126
        Me.Label344.Text = "A·U (W/ºK)"
        Me.Label344.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label345
        '
        Me.Label345.BackColor = System.Drawing.Color.Transparent
        Me.Label345.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label345.Location = New System.Drawing.Point(12, 140)
        Me.Label345.Name = "Label345"
        Me.Label345.Size = New System.Drawing.Size(84, 20)
        Me.Label345.TabIndex = 125
        Me.Label345.Text = "U"
        Me.Label345.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label346
        '
        Me.Label346.BackColor = System.Drawing.Color.Transparent
        Me.Label346.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label346.Location = New System.Drawing.Point(4, 4)
        Me.Label346.Name = "Label346"
        Me.Label346.Size = New System.Drawing.Size(96, 24)
        Me.Label346.TabIndex = 124
        Me.Label346.Text = "Cerramiento"
        Me.Label346.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label347
        '
        Me.Label347.BackColor = System.Drawing.Color.Transparent
        Me.Label347.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label347.Location = New System.Drawing.Point(8, 84)
        Me.Label347.Name = "Label347"
        Me.Label347.Size = New System.Drawing.Size(88, 24)
        Me.Label347.TabIndex = 123
        Me.Label347.Text = "A (m²)"
        Me.Label347.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tbAreaHuecosSO_alta
        '
        Me.tbAreaHuecosSO_alta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbAreaHuecosSO_alta.Location = New System.Drawing.Point(8, 108)
        Me.tbAreaHuecosSO_alta.Name = "tbAreaHuecosSO_alta"
        Me.tbAreaHuecosSO_alta.Size = New System.Drawing.Size(88, 24)
        Me.tbAreaHuecosSO_alta.TabIndex = 17
        Me.tbAreaHuecosSO_alta.Text = ""
        '
        'Label357
        '
        Me.Label357.BackColor = System.Drawing.Color.White
        Me.Label357.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label357.Location = New System.Drawing.Point(12, 84)
        Me.Label357.Name = "Label357"
        Me.Label357.Size = New System.Drawing.Size(120, 16)
        Me.Label357.TabIndex = 149
        Me.Label357.Text = "Nombre"
        Me.Label357.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label358
        '
        Me.Label358.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label358.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label358.Location = New System.Drawing.Point(12, 8)
        Me.Label358.Name = "Label358"
        Me.Label358.Size = New System.Drawing.Size(780, 28)
        Me.Label358.TabIndex = 120
        Me.Label358.Text = "Sección HE 1. Limitación de demanda energética"
        Me.Label358.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label359
        '
        Me.Label359.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label359.Location = New System.Drawing.Point(16, 40)
        Me.Label359.Name = "Label359"
        Me.Label359.Size = New System.Drawing.Size(608, 24)
        Me.Label359.TabIndex = 51
        Me.Label359.Text = "Ficha justificativa de la opción simplificada . Zonas de alta carga térmica"
        '
        'Label361
        '
        Me.Label361.BackColor = System.Drawing.Color.White
        Me.Label361.Font = New System.Drawing.Font("Tahoma", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label361.Location = New System.Drawing.Point(144, 84)
        Me.Label361.Name = "Label361"
        Me.Label361.Size = New System.Drawing.Size(72, 16)
        Me.Label361.TabIndex = 122
        Me.Label361.Text = "Tipos"
        Me.Label361.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnl_HE_Seccion1_13
        '
        Me.pnl_HE_Seccion1_13.Controls.Add(Me.Label241)
        Me.pnl_HE_Seccion1_13.Controls.Add(Me.Groupb241)
        Me.pnl_HE_Seccion1_13.Controls.Add(Me.Label240)
        Me.pnl_HE_Seccion1_13.Controls.Add(Me.Groupb240)
        Me.pnl_HE_Seccion1_13.Controls.Add(Me.Label239)
        Me.pnl_HE_Seccion1_13.Controls.Add(Me.Groupb239)
        Me.pnl_HE_Seccion1_13.Controls.Add(Me.Label238)
        Me.pnl_HE_Seccion1_13.Controls.Add(Me.Groupb238)
        Me.pnl_HE_Seccion1_13.Controls.Add(Me.TPanel_Caracteristicas1_AltaCarga)
        Me.pnl_HE_Seccion1_13.Controls.Add(Me.Label229)
        Me.pnl_HE_Seccion1_13.Controls.Add(Me.Label230)
        Me.pnl_HE_Seccion1_13.Controls.Add(Me.Label231)
        Me.pnl_HE_Seccion1_13.Controls.Add(Me.Label234)
        Me.pnl_HE_Seccion1_13.Controls.Add(Me.Label215)
        Me.pnl_HE_Seccion1_13.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.pnl_HE_Seccion1_13.Location = New System.Drawing.Point(16, 32)
        Me.pnl_HE_Seccion1_13.Name = "pnl_HE_Seccion1_13"
        Me.pnl_HE_Seccion1_13.Size = New System.Drawing.Size(808, 528)
        Me.pnl_HE_Seccion1_13.TabIndex = 453
        Me.pnl_HE_Seccion1_13.Visible = False
        '
        'Label241
        '
        Me.Label241.BackColor = System.Drawing.Color.White
        Me.Label241.Font = New System.Drawing.Font("Tahoma", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label241.Location = New System.Drawing.Point(20, 424)
        Me.Label241.Name = "Label241"
        Me.Label241.Size = New System.Drawing.Size(144, 16)
        Me.Label241.TabIndex = 205
        Me.Label241.Text = "Orientación S"
        Me.Label241.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Groupb241
        '
        Me.Groupb241.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb241.Controls.Add(Me.ctr_advertencia_alta_murosS)
        Me.Groupb241.Controls.Add(Me.lb_Umedia_murosS_alta_carga)
        Me.Groupb241.Controls.Add(Me.Panel53)
        Me.Groupb241.Controls.Add(Me.lb_Ulimite_murosS_alta_carga)
        Me.Groupb241.Controls.Add(Me.Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga4)
        Me.Groupb241.Controls.Add(Me.PictureBox11)
        Me.Groupb241.Location = New System.Drawing.Point(8, 424)
        Me.Groupb241.Name = "Groupb241"
        Me.Groupb241.Size = New System.Drawing.Size(572, 104)
        Me.Groupb241.TabIndex = 226
        Me.Groupb241.TabStop = False
        Me.Groupb241.Text = Nothing
        '
        'ctr_advertencia_alta_murosS
        '
        Me.ctr_advertencia_alta_murosS.BackColor = System.Drawing.Color.White
        Me.ctr_advertencia_alta_murosS.CorDeFondo = System.Drawing.Color.White
        Me.ctr_advertencia_alta_murosS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ctr_advertencia_alta_murosS.Location = New System.Drawing.Point(460, 76)
        Me.ctr_advertencia_alta_murosS.mensaxe = "La transmitancia límite deberá ser mayor o igual a la transmitancia media"
        Me.ctr_advertencia_alta_murosS.Name = "ctr_advertencia_alta_murosS"
        Me.ctr_advertencia_alta_murosS.Size = New System.Drawing.Size(24, 24)
        Me.ctr_advertencia_alta_murosS.TabIndex = 222
        '
        'lb_Umedia_murosS_alta_carga
        '
        Me.lb_Umedia_murosS_alta_carga.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lb_Umedia_murosS_alta_carga.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Umedia_murosS_alta_carga.Location = New System.Drawing.Point(460, 48)
        Me.lb_Umedia_murosS_alta_carga.Name = "lb_Umedia_murosS_alta_carga"
        Me.lb_Umedia_murosS_alta_carga.Size = New System.Drawing.Size(44, 24)
        Me.lb_Umedia_murosS_alta_carga.TabIndex = 197
        '
        'Panel53
        '
        Me.Panel53.Controls.Add(Me.Label447)
        Me.Panel53.Controls.Add(Me.Label448)
        Me.Panel53.Controls.Add(Me.Label451)
        Me.Panel53.Controls.Add(Me.Label463)
        Me.Panel53.Location = New System.Drawing.Point(452, 20)
        Me.Panel53.Name = "Panel53"
        Me.Panel53.Size = New System.Drawing.Size(116, 28)
        Me.Panel53.TabIndex = 214
        '
        'Label447
        '
        Me.Label447.Font = New System.Drawing.Font("Tahoma", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label447.Location = New System.Drawing.Point(72, 4)
        Me.Label447.Name = "Label447"
        Me.Label447.Size = New System.Drawing.Size(16, 23)
        Me.Label447.TabIndex = 204
        Me.Label447.Tag = "U_media_limite"
        Me.Label447.Text = "U"
        '
        'Label448
        '
        Me.Label448.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label448.Location = New System.Drawing.Point(88, 8)
        Me.Label448.Name = "Label448"
        Me.Label448.Size = New System.Drawing.Size(32, 20)
        Me.Label448.TabIndex = 205
        Me.Label448.Tag = "U_media_limite"
        Me.Label448.Text = "Mlim"
        '
        'Label451
        '
        Me.Label451.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label451.Location = New System.Drawing.Point(24, 8)
        Me.Label451.Name = "Label451"
        Me.Label451.Size = New System.Drawing.Size(24, 20)
        Me.Label451.TabIndex = 203
        Me.Label451.Tag = "U_media_muros_sur"
        Me.Label451.Text = "Mm"
        '
        'Label463
        '
        Me.Label463.Font = New System.Drawing.Font("Tahoma", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label463.Location = New System.Drawing.Point(8, 4)
        Me.Label463.Name = "Label463"
        Me.Label463.Size = New System.Drawing.Size(14, 23)
        Me.Label463.TabIndex = 202
        Me.Label463.Tag = "U_media_muros_sur"
        Me.Label463.Text = "U"
        '
        'lb_Ulimite_murosS_alta_carga
        '
        Me.lb_Ulimite_murosS_alta_carga.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lb_Ulimite_murosS_alta_carga.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Ulimite_murosS_alta_carga.Location = New System.Drawing.Point(524, 48)
        Me.lb_Ulimite_murosS_alta_carga.Name = "lb_Ulimite_murosS_alta_carga"
        Me.lb_Ulimite_murosS_alta_carga.Size = New System.Drawing.Size(44, 24)
        Me.lb_Ulimite_murosS_alta_carga.TabIndex = 196
        '
        'Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga4
        '
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga4.arrayTiposPeches = New String() {"Muro en contacto con el aire", "Muro en contacto con espacios no habitables", "Puente térmico (contorno de huecos > 0.5 m²)", "Puente térmico (pilares en fachada > 0.5 m²)", "Puente térmico (caja de persianas > 0.5 m²)"}
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga4.BackColor = System.Drawing.Color.White
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga4.label_izda = False
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga4.Location = New System.Drawing.Point(4, 16)
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga4.Name = "Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga4"
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga4.PorcentaxeOcos = ""
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga4.Size = New System.Drawing.Size(452, 84)
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga4.TabIndex = 206
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga4.TipoEnvolvente = Tipos_de_datos.Enumerados.Tipo_Paramento_Peche.Muro
        '
        'PictureBox11
        '
        Me.PictureBox11.Image = CType(resources.GetObject("PictureBox11.Image"), System.Drawing.Image)
        Me.PictureBox11.Location = New System.Drawing.Point(500, 52)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox11.TabIndex = 218
        Me.PictureBox11.TabStop = False
        '
        'Label240
        '
        Me.Label240.BackColor = System.Drawing.Color.White
        Me.Label240.Font = New System.Drawing.Font("Tahoma", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label240.Location = New System.Drawing.Point(20, 316)
        Me.Label240.Name = "Label240"
        Me.Label240.Size = New System.Drawing.Size(144, 16)
        Me.Label240.TabIndex = 203
        Me.Label240.Text = "Orientación O"
        Me.Label240.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Groupb240
        '
        Me.Groupb240.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb240.Controls.Add(Me.PictureBox10)
        Me.Groupb240.Controls.Add(Me.ctr_advertencia_alta_murosO)
        Me.Groupb240.Controls.Add(Me.lb_Umedia_murosO_alta_carga)
        Me.Groupb240.Controls.Add(Me.lb_Ulimite_murosO_alta_carga)
        Me.Groupb240.Controls.Add(Me.Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga3)
        Me.Groupb240.Controls.Add(Me.Panel52)
        Me.Groupb240.Location = New System.Drawing.Point(8, 316)
        Me.Groupb240.Name = "Groupb240"
        Me.Groupb240.Size = New System.Drawing.Size(572, 108)
        Me.Groupb240.TabIndex = 225
        Me.Groupb240.TabStop = False
        Me.Groupb240.Text = Nothing
        '
        'PictureBox10
        '
        Me.PictureBox10.Image = CType(resources.GetObject("PictureBox10.Image"), System.Drawing.Image)
        Me.PictureBox10.Location = New System.Drawing.Point(500, 52)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox10.TabIndex = 217
        Me.PictureBox10.TabStop = False
        '
        'ctr_advertencia_alta_murosO
        '
        Me.ctr_advertencia_alta_murosO.BackColor = System.Drawing.Color.White
        Me.ctr_advertencia_alta_murosO.CorDeFondo = System.Drawing.Color.White
        Me.ctr_advertencia_alta_murosO.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ctr_advertencia_alta_murosO.Location = New System.Drawing.Point(460, 76)
        Me.ctr_advertencia_alta_murosO.mensaxe = "La transmitancia límite deberá ser mayor o igual a la transmitancia media"
        Me.ctr_advertencia_alta_murosO.Name = "ctr_advertencia_alta_murosO"
        Me.ctr_advertencia_alta_murosO.Size = New System.Drawing.Size(24, 24)
        Me.ctr_advertencia_alta_murosO.TabIndex = 221
        '
        'lb_Umedia_murosO_alta_carga
        '
        Me.lb_Umedia_murosO_alta_carga.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lb_Umedia_murosO_alta_carga.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Umedia_murosO_alta_carga.Location = New System.Drawing.Point(456, 48)
        Me.lb_Umedia_murosO_alta_carga.Name = "lb_Umedia_murosO_alta_carga"
        Me.lb_Umedia_murosO_alta_carga.Size = New System.Drawing.Size(44, 24)
        Me.lb_Umedia_murosO_alta_carga.TabIndex = 193
        '
        'lb_Ulimite_murosO_alta_carga
        '
        Me.lb_Ulimite_murosO_alta_carga.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lb_Ulimite_murosO_alta_carga.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Ulimite_murosO_alta_carga.Location = New System.Drawing.Point(520, 48)
        Me.lb_Ulimite_murosO_alta_carga.Name = "lb_Ulimite_murosO_alta_carga"
        Me.lb_Ulimite_murosO_alta_carga.Size = New System.Drawing.Size(44, 24)
        Me.lb_Ulimite_murosO_alta_carga.TabIndex = 194
        '
        'Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga3
        '
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga3.arrayTiposPeches = New String() {"Muro en contacto con el aire", "Muro en contacto con espacios no habitables", "Puente térmico (contorno de huecos > 0.5 m²)", "Puente térmico (pilares en fachada > 0.5 m²)", "Puente térmico (caja de persianas > 0.5 m²)"}
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga3.BackColor = System.Drawing.Color.White
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga3.label_izda = False
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga3.Location = New System.Drawing.Point(4, 16)
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga3.Name = "Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga3"
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga3.PorcentaxeOcos = ""
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga3.Size = New System.Drawing.Size(452, 88)
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga3.TabIndex = 204
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga3.TipoEnvolvente = Tipos_de_datos.Enumerados.Tipo_Paramento_Peche.MuroEspacioNo
        '
        'Panel52
        '
        Me.Panel52.Controls.Add(Me.Label429)
        Me.Panel52.Controls.Add(Me.Label444)
        Me.Panel52.Controls.Add(Me.Label445)
        Me.Panel52.Controls.Add(Me.Label446)
        Me.Panel52.Location = New System.Drawing.Point(452, 20)
        Me.Panel52.Name = "Panel52"
        Me.Panel52.Size = New System.Drawing.Size(116, 28)
        Me.Panel52.TabIndex = 213
        '
        'Label429
        '
        Me.Label429.Font = New System.Drawing.Font("Tahoma", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label429.Location = New System.Drawing.Point(72, 4)
        Me.Label429.Name = "Label429"
        Me.Label429.Size = New System.Drawing.Size(16, 23)
        Me.Label429.TabIndex = 204
        Me.Label429.Tag = "U_media_limite"
        Me.Label429.Text = "U"
        '
        'Label444
        '
        Me.Label444.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label444.Location = New System.Drawing.Point(88, 8)
        Me.Label444.Name = "Label444"
        Me.Label444.Size = New System.Drawing.Size(32, 20)
        Me.Label444.TabIndex = 205
        Me.Label444.Tag = "U_media_limite"
        Me.Label444.Text = "Mlim"
        '
        'Label445
        '
        Me.Label445.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label445.Location = New System.Drawing.Point(24, 8)
        Me.Label445.Name = "Label445"
        Me.Label445.Size = New System.Drawing.Size(24, 20)
        Me.Label445.TabIndex = 203
        Me.Label445.Tag = "U_media_muros_oeste"
        Me.Label445.Text = "Mm"
        '
        'Label446
        '
        Me.Label446.Font = New System.Drawing.Font("Tahoma", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label446.Location = New System.Drawing.Point(8, 4)
        Me.Label446.Name = "Label446"
        Me.Label446.Size = New System.Drawing.Size(14, 23)
        Me.Label446.TabIndex = 202
        Me.Label446.Tag = "U_media_muros_oeste"
        Me.Label446.Text = "U"
        '
        'Label239
        '
        Me.Label239.BackColor = System.Drawing.Color.White
        Me.Label239.Font = New System.Drawing.Font("Tahoma", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label239.Location = New System.Drawing.Point(20, 208)
        Me.Label239.Name = "Label239"
        Me.Label239.Size = New System.Drawing.Size(120, 16)
        Me.Label239.TabIndex = 201
        Me.Label239.Text = "Orientación E"
        Me.Label239.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Groupb239
        '
        Me.Groupb239.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb239.Controls.Add(Me.PictureBox9)
        Me.Groupb239.Controls.Add(Me.Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga2)
        Me.Groupb239.Controls.Add(Me.ctr_advertencia_alta_murosE)
        Me.Groupb239.Controls.Add(Me.lb_Umedia_murosE_alta_carga)
        Me.Groupb239.Controls.Add(Me.Panel51)
        Me.Groupb239.Controls.Add(Me.lb_Ulimite_murosE_alta_carga)
        Me.Groupb239.Location = New System.Drawing.Point(8, 208)
        Me.Groupb239.Name = "Groupb239"
        Me.Groupb239.Size = New System.Drawing.Size(572, 108)
        Me.Groupb239.TabIndex = 224
        Me.Groupb239.TabStop = False
        Me.Groupb239.Text = Nothing
        '
        'PictureBox9
        '
        Me.PictureBox9.Image = CType(resources.GetObject("PictureBox9.Image"), System.Drawing.Image)
        Me.PictureBox9.Location = New System.Drawing.Point(500, 52)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox9.TabIndex = 216
        Me.PictureBox9.TabStop = False
        '
        'Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga2
        '
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga2.arrayTiposPeches = New String() {"Muro en contacto con el aire", "Muro en contacto con espacios no habitables", "Puente térmico (contorno de huecos > 0.5 m²)", "Puente térmico (pilares en fachada > 0.5 m²)", "Puente térmico (caja de persianas > 0.5 m²)"}
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga2.BackColor = System.Drawing.Color.White
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga2.label_izda = False
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga2.Location = New System.Drawing.Point(4, 16)
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga2.Name = "Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga2"
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga2.PorcentaxeOcos = ""
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga2.Size = New System.Drawing.Size(452, 88)
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga2.TabIndex = 202
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga2.TipoEnvolvente = Tipos_de_datos.Enumerados.Tipo_Paramento_Peche.Paramento
        '
        'ctr_advertencia_alta_murosE
        '
        Me.ctr_advertencia_alta_murosE.BackColor = System.Drawing.Color.White
        Me.ctr_advertencia_alta_murosE.CorDeFondo = System.Drawing.Color.White
        Me.ctr_advertencia_alta_murosE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ctr_advertencia_alta_murosE.Location = New System.Drawing.Point(460, 76)
        Me.ctr_advertencia_alta_murosE.mensaxe = "La transmitancia límite deberá ser mayor o igual a la transmitancia media"
        Me.ctr_advertencia_alta_murosE.Name = "ctr_advertencia_alta_murosE"
        Me.ctr_advertencia_alta_murosE.Size = New System.Drawing.Size(24, 24)
        Me.ctr_advertencia_alta_murosE.TabIndex = 220
        '
        'lb_Umedia_murosE_alta_carga
        '
        Me.lb_Umedia_murosE_alta_carga.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lb_Umedia_murosE_alta_carga.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Umedia_murosE_alta_carga.Location = New System.Drawing.Point(456, 48)
        Me.lb_Umedia_murosE_alta_carga.Name = "lb_Umedia_murosE_alta_carga"
        Me.lb_Umedia_murosE_alta_carga.Size = New System.Drawing.Size(44, 24)
        Me.lb_Umedia_murosE_alta_carga.TabIndex = 190
        '
        'Panel51
        '
        Me.Panel51.Controls.Add(Me.Label425)
        Me.Panel51.Controls.Add(Me.Label426)
        Me.Panel51.Controls.Add(Me.Label427)
        Me.Panel51.Controls.Add(Me.Label428)
        Me.Panel51.Location = New System.Drawing.Point(452, 20)
        Me.Panel51.Name = "Panel51"
        Me.Panel51.Size = New System.Drawing.Size(116, 28)
        Me.Panel51.TabIndex = 212
        '
        'Label425
        '
        Me.Label425.Font = New System.Drawing.Font("Tahoma", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label425.Location = New System.Drawing.Point(72, 4)
        Me.Label425.Name = "Label425"
        Me.Label425.Size = New System.Drawing.Size(16, 23)
        Me.Label425.TabIndex = 204
        Me.Label425.Tag = "U_media_limite"
        Me.Label425.Text = "U"
        '
        'Label426
        '
        Me.Label426.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label426.Location = New System.Drawing.Point(88, 8)
        Me.Label426.Name = "Label426"
        Me.Label426.Size = New System.Drawing.Size(32, 20)
        Me.Label426.TabIndex = 205
        Me.Label426.Tag = "U_media_limite"
        Me.Label426.Text = "Mlim"
        '
        'Label427
        '
        Me.Label427.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label427.Location = New System.Drawing.Point(24, 8)
        Me.Label427.Name = "Label427"
        Me.Label427.Size = New System.Drawing.Size(24, 20)
        Me.Label427.TabIndex = 203
        Me.Label427.Tag = "U_media_muros_este"
        Me.Label427.Text = "Mm"
        '
        'Label428
        '
        Me.Label428.Font = New System.Drawing.Font("Tahoma", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label428.Location = New System.Drawing.Point(8, 4)
        Me.Label428.Name = "Label428"
        Me.Label428.Size = New System.Drawing.Size(14, 23)
        Me.Label428.TabIndex = 202
        Me.Label428.Tag = "U_media_muros_este"
        Me.Label428.Text = "U"
        '
        'lb_Ulimite_murosE_alta_carga
        '
        Me.lb_Ulimite_murosE_alta_carga.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lb_Ulimite_murosE_alta_carga.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Ulimite_murosE_alta_carga.Location = New System.Drawing.Point(520, 48)
        Me.lb_Ulimite_murosE_alta_carga.Name = "lb_Ulimite_murosE_alta_carga"
        Me.lb_Ulimite_murosE_alta_carga.Size = New System.Drawing.Size(44, 24)
        Me.lb_Ulimite_murosE_alta_carga.TabIndex = 191
        '
        'Label238
        '
        Me.Label238.BackColor = System.Drawing.Color.White
        Me.Label238.Font = New System.Drawing.Font("Tahoma", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label238.Location = New System.Drawing.Point(20, 100)
        Me.Label238.Name = "Label238"
        Me.Label238.Size = New System.Drawing.Size(124, 16)
        Me.Label238.TabIndex = 199
        Me.Label238.Text = "Orientación N"
        Me.Label238.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Groupb238
        '
        Me.Groupb238.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb238.Controls.Add(Me.Panel50)
        Me.Groupb238.Controls.Add(Me.PictureBox8)
        Me.Groupb238.Controls.Add(Me.Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga1)
        Me.Groupb238.Controls.Add(Me.lb_Ulimite_murosN_alta_carga)
        Me.Groupb238.Controls.Add(Me.lb_Umedia_murosN_alta_carga)
        Me.Groupb238.Controls.Add(Me.ctr_advertencia_alta_murosN)
        Me.Groupb238.Location = New System.Drawing.Point(8, 100)
        Me.Groupb238.Name = "Groupb238"
        Me.Groupb238.Size = New System.Drawing.Size(572, 108)
        Me.Groupb238.TabIndex = 223
        Me.Groupb238.TabStop = False
        Me.Groupb238.Text = Nothing
        '
        'Panel50
        '
        Me.Panel50.Controls.Add(Me.Label421)
        Me.Panel50.Controls.Add(Me.Label422)
        Me.Panel50.Controls.Add(Me.Label423)
        Me.Panel50.Controls.Add(Me.Label424)
        Me.Panel50.Location = New System.Drawing.Point(452, 16)
        Me.Panel50.Name = "Panel50"
        Me.Panel50.Size = New System.Drawing.Size(116, 28)
        Me.Panel50.TabIndex = 211
        '
        'Label421
        '
        Me.Label421.Font = New System.Drawing.Font("Tahoma", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label421.Location = New System.Drawing.Point(72, 4)
        Me.Label421.Name = "Label421"
        Me.Label421.Size = New System.Drawing.Size(16, 23)
        Me.Label421.TabIndex = 204
        Me.Label421.Tag = "U_media_limite"
        Me.Label421.Text = "U"
        '
        'Label422
        '
        Me.Label422.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label422.Location = New System.Drawing.Point(88, 8)
        Me.Label422.Name = "Label422"
        Me.Label422.Size = New System.Drawing.Size(32, 20)
        Me.Label422.TabIndex = 205
        Me.Label422.Tag = "U_media_limite"
        Me.Label422.Text = "Mlim"
        '
        'Label423
        '
        Me.Label423.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label423.Location = New System.Drawing.Point(24, 8)
        Me.Label423.Name = "Label423"
        Me.Label423.Size = New System.Drawing.Size(24, 20)
        Me.Label423.TabIndex = 203
        Me.Label423.Tag = "U_media_muros_norte"
        Me.Label423.Text = "Mm"
        '
        'Label424
        '
        Me.Label424.Font = New System.Drawing.Font("Tahoma", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label424.Location = New System.Drawing.Point(8, 4)
        Me.Label424.Name = "Label424"
        Me.Label424.Size = New System.Drawing.Size(14, 23)
        Me.Label424.TabIndex = 202
        Me.Label424.Tag = "U_media_muros_norte"
        Me.Label424.Text = "U"
        '
        'PictureBox8
        '
        Me.PictureBox8.Image = CType(resources.GetObject("PictureBox8.Image"), System.Drawing.Image)
        Me.PictureBox8.Location = New System.Drawing.Point(500, 48)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox8.TabIndex = 215
        Me.PictureBox8.TabStop = False
        '
        'Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga1
        '
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga1.arrayTiposPeches = New String() {"Muro en contacto con el aire", "Muro en contacto con espacios no habitables", "Puente térmico (contorno de huecos > 0.5 m²)", "Puente térmico (pilares en fachada > 0.5 m²)", "Puente térmico (caja de persianas > 0.5 m²)"}
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga1.BackColor = System.Drawing.Color.White
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga1.label_izda = False
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga1.Location = New System.Drawing.Point(4, 16)
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga1.Name = "Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga1"
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga1.PorcentaxeOcos = ""
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga1.Size = New System.Drawing.Size(452, 88)
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga1.TabIndex = 200
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_alta_carga1.TipoEnvolvente = Tipos_de_datos.Enumerados.Tipo_Paramento_Peche.MurosNorte
        '
        'lb_Ulimite_murosN_alta_carga
        '
        Me.lb_Ulimite_murosN_alta_carga.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lb_Ulimite_murosN_alta_carga.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Ulimite_murosN_alta_carga.Location = New System.Drawing.Point(520, 44)
        Me.lb_Ulimite_murosN_alta_carga.Name = "lb_Ulimite_murosN_alta_carga"
        Me.lb_Ulimite_murosN_alta_carga.Size = New System.Drawing.Size(44, 24)
        Me.lb_Ulimite_murosN_alta_carga.TabIndex = 181
        '
        'lb_Umedia_murosN_alta_carga
        '
        Me.lb_Umedia_murosN_alta_carga.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lb_Umedia_murosN_alta_carga.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Umedia_murosN_alta_carga.Location = New System.Drawing.Point(456, 44)
        Me.lb_Umedia_murosN_alta_carga.Name = "lb_Umedia_murosN_alta_carga"
        Me.lb_Umedia_murosN_alta_carga.Size = New System.Drawing.Size(44, 24)
        Me.lb_Umedia_murosN_alta_carga.TabIndex = 180
        '
        'ctr_advertencia_alta_murosN
        '
        Me.ctr_advertencia_alta_murosN.BackColor = System.Drawing.Color.White
        Me.ctr_advertencia_alta_murosN.CorDeFondo = System.Drawing.Color.White
        Me.ctr_advertencia_alta_murosN.Cursor = System.Windows.Forms.Cursors.Hand
    End Sub
End Class
