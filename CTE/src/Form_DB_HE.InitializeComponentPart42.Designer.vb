Partial Class Form_DB_HE
    Inherits formulario_resx.form_resx

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart42()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_DB_HE))
        '
        'Label328
        '
        Me.Label328.Size = New System.Drawing.Size(116, 16)
        Me.Label328.TabIndex = 149
        Me.Label328.Text = "Nombre"
        Me.Label328.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label330
        '
        Me.Label330.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label330.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label330.Location = New System.Drawing.Point(12, 8)
        Me.Label330.Name = "Label330"
        Me.Label330.Size = New System.Drawing.Size(780, 28)
        Me.Label330.TabIndex = 120
        Me.Label330.Text = "Sección HE 1. Limitación de demanda energética"
        Me.Label330.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label331
        '
        Me.Label331.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label331.Location = New System.Drawing.Point(16, 40)
        Me.Label331.Name = "Label331"
        Me.Label331.Size = New System.Drawing.Size(608, 24)
        Me.Label331.TabIndex = 51
        Me.Label331.Text = "Ficha justificativa de la opción simplificada . Zonas de alta carga térmica"
        '
        'Label333
        '
        Me.Label333.BackColor = System.Drawing.Color.White
        Me.Label333.Font = New System.Drawing.Font("Tahoma", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label333.Location = New System.Drawing.Point(116, 68)
        Me.Label333.Name = "Label333"
        Me.Label333.Size = New System.Drawing.Size(112, 16)
        Me.Label333.TabIndex = 122
        Me.Label333.Text = "Tipos"
        Me.Label333.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnl_HE_Seccion1_10
        '
        Me.pnl_HE_Seccion1_10.Controls.Add(Me.Label386)
        Me.pnl_HE_Seccion1_10.Controls.Add(Me.Groupb218)
        Me.pnl_HE_Seccion1_10.Controls.Add(Me.Label406)
        Me.pnl_HE_Seccion1_10.Controls.Add(Me.TPanel_Caracteristicas6)
        Me.pnl_HE_Seccion1_10.Controls.Add(Me.Label399)
        Me.pnl_HE_Seccion1_10.Controls.Add(Me.Label400)
        Me.pnl_HE_Seccion1_10.Controls.Add(Me.Label401)
        Me.pnl_HE_Seccion1_10.Controls.Add(Me.Label403)
        Me.pnl_HE_Seccion1_10.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.pnl_HE_Seccion1_10.Location = New System.Drawing.Point(20, 32)
        Me.pnl_HE_Seccion1_10.Name = "pnl_HE_Seccion1_10"
        Me.pnl_HE_Seccion1_10.Size = New System.Drawing.Size(808, 524)
        Me.pnl_HE_Seccion1_10.TabIndex = 459
        Me.pnl_HE_Seccion1_10.Visible = False
        '
        'Label386
        '
        Me.Label386.BackColor = System.Drawing.Color.White
        Me.Label386.Font = New System.Drawing.Font("Tahoma", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label386.Location = New System.Drawing.Point(16, 116)
        Me.Label386.Name = "Label386"
        Me.Label386.Size = New System.Drawing.Size(124, 16)
        Me.Label386.TabIndex = 183
        Me.Label386.Text = "Orientación SO"
        Me.Label386.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Groupb218
        '
        Me.Groupb218.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb218.Controls.Add(Me.lb_Ulimite_OcosSO_baja_carga)
        Me.Groupb218.Controls.Add(Me.Panel16)
        Me.Groupb218.Controls.Add(Me.Control_DB_HE_ficha_peches_tipos_envolvente_5elem_baja_carga5)
        Me.Groupb218.Controls.Add(Me.ctr_advertencia_baja_huecosSO)
        Me.Groupb218.Controls.Add(Me.PictureBox40)
        Me.Groupb218.Controls.Add(Me.Panel38)
        Me.Groupb218.Controls.Add(Me.lb_Umedia_OcosSO_baja_carga)
        Me.Groupb218.Location = New System.Drawing.Point(4, 116)
        Me.Groupb218.Name = "Groupb218"
        Me.Groupb218.Size = New System.Drawing.Size(576, 160)
        Me.Groupb218.TabIndex = 218
        Me.Groupb218.TabStop = False
        Me.Groupb218.Text = Nothing
        '
        'lb_Ulimite_OcosSO_baja_carga
        '
        Me.lb_Ulimite_OcosSO_baja_carga.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lb_Ulimite_OcosSO_baja_carga.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Ulimite_OcosSO_baja_carga.Location = New System.Drawing.Point(528, 44)
        Me.lb_Ulimite_OcosSO_baja_carga.Name = "lb_Ulimite_OcosSO_baja_carga"
        Me.lb_Ulimite_OcosSO_baja_carga.Size = New System.Drawing.Size(44, 24)
        Me.lb_Ulimite_OcosSO_baja_carga.TabIndex = 186
        '
        'Panel16
        '
        Me.Panel16.Controls.Add(Me.Label35)
        Me.Panel16.Controls.Add(Me.ccf_PorcentaxeOcos_baixa_SO)
        Me.Panel16.Location = New System.Drawing.Point(224, 12)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(228, 136)
        Me.Panel16.TabIndex = 200
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(48, 8)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(156, 20)
        Me.Label35.TabIndex = 194
        Me.Label35.Text = "Porcentaje de huecos:"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ccf_PorcentaxeOcos_baixa_SO
        '
        Me.ccf_PorcentaxeOcos_baixa_SO.BorderColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ccf_PorcentaxeOcos_baixa_SO.ButtonColor = System.Drawing.SystemColors.Control
        Me.ccf_PorcentaxeOcos_baixa_SO.Items.AddRange(New Object() {"de 0% a  10%", "de 10% a  20%", "de 20% a  30%", "de 30% a  40%", "de 40% a  50%", "de 50% a  60%"})
        Me.ccf_PorcentaxeOcos_baixa_SO.Location = New System.Drawing.Point(56, 32)
        Me.ccf_PorcentaxeOcos_baixa_SO.Name = "ccf_PorcentaxeOcos_baixa_SO"
        Me.ccf_PorcentaxeOcos_baixa_SO.Size = New System.Drawing.Size(140, 24)
        Me.ccf_PorcentaxeOcos_baixa_SO.TabIndex = 201
        '
        'Control_DB_HE_ficha_peches_tipos_envolvente_5elem_baja_carga5
        '
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_5elem_baja_carga5.arrayTiposPeches = New String() {"Huecos"}
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_5elem_baja_carga5.BackColor = System.Drawing.Color.White
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_5elem_baja_carga5.label_izda = True
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_5elem_baja_carga5.Location = New System.Drawing.Point(4, 16)
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_5elem_baja_carga5.Name = "Control_DB_HE_ficha_peches_tipos_envolvente_5elem_baja_carga5"
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_5elem_baja_carga5.PorcentaxeOcos = Nothing
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_5elem_baja_carga5.Size = New System.Drawing.Size(220, 142)
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_5elem_baja_carga5.TabIndex = 190
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_5elem_baja_carga5.TipoEnvolvente = Tipos_de_datos.Enumerados.Tipo_Paramento_Peche.HUECOS_VIDRIO
        '
        'ctr_advertencia_baja_huecosSO
        '
        Me.ctr_advertencia_baja_huecosSO.BackColor = System.Drawing.Color.White
        Me.ctr_advertencia_baja_huecosSO.CorDeFondo = System.Drawing.Color.White
        Me.ctr_advertencia_baja_huecosSO.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ctr_advertencia_baja_huecosSO.Location = New System.Drawing.Point(456, 68)
        Me.ctr_advertencia_baja_huecosSO.mensaxe = "La transmitancia límite deberá ser mayor o igual a la transmitancia media"
        Me.ctr_advertencia_baja_huecosSO.Name = "ctr_advertencia_baja_huecosSO"
        Me.ctr_advertencia_baja_huecosSO.Size = New System.Drawing.Size(24, 24)
        Me.ctr_advertencia_baja_huecosSO.TabIndex = 217
        Me.ctr_advertencia_baja_huecosSO.Visible = False
        '
        'PictureBox40
        '
        Me.PictureBox40.Image = CType(resources.GetObject("PictureBox40.Image"), System.Drawing.Image)
        Me.PictureBox40.Location = New System.Drawing.Point(504, 44)
        Me.PictureBox40.Name = "PictureBox40"
        Me.PictureBox40.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox40.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox40.TabIndex = 216
        Me.PictureBox40.TabStop = False
        '
        'Panel38
        '
        Me.Panel38.Controls.Add(Me.Label261)
        Me.Panel38.Controls.Add(Me.Label272)
        Me.Panel38.Controls.Add(Me.Label273)
        Me.Panel38.Controls.Add(Me.Label275)
        Me.Panel38.Location = New System.Drawing.Point(452, 12)
        Me.Panel38.Name = "Panel38"
        Me.Panel38.Size = New System.Drawing.Size(116, 28)
        Me.Panel38.TabIndex = 212
        '
        'Label261
        '
        Me.Label261.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label261.Location = New System.Drawing.Point(72, 4)
        Me.Label261.Name = "Label261"
        Me.Label261.Size = New System.Drawing.Size(16, 23)
        Me.Label261.TabIndex = 204
        Me.Label261.Tag = "U_media_limite"
        Me.Label261.Text = "U"
        '
        'Label272
        '
        Me.Label272.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label272.Location = New System.Drawing.Point(88, 8)
        Me.Label272.Name = "Label272"
        Me.Label272.Size = New System.Drawing.Size(32, 20)
        Me.Label272.TabIndex = 205
        Me.Label272.Tag = "U_media_limite"
        Me.Label272.Text = "Hlim"
        '
        'Label273
        '
        Me.Label273.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label273.Location = New System.Drawing.Point(24, 8)
        Me.Label273.Name = "Label273"
        Me.Label273.Size = New System.Drawing.Size(24, 20)
        Me.Label273.TabIndex = 203
        Me.Label273.Tag = "U_media_huecos_suroeste"
        Me.Label273.Text = "Hm"
        '
        'Label275
        '
        Me.Label275.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label275.Location = New System.Drawing.Point(8, 4)
        Me.Label275.Name = "Label275"
        Me.Label275.Size = New System.Drawing.Size(14, 23)
        Me.Label275.TabIndex = 202
        Me.Label275.Tag = "U_media_huecos_suroeste"
        Me.Label275.Text = "U"
        '
        'lb_Umedia_OcosSO_baja_carga
        '
        Me.lb_Umedia_OcosSO_baja_carga.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lb_Umedia_OcosSO_baja_carga.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Umedia_OcosSO_baja_carga.Location = New System.Drawing.Point(460, 44)
        Me.lb_Umedia_OcosSO_baja_carga.Name = "lb_Umedia_OcosSO_baja_carga"
        Me.lb_Umedia_OcosSO_baja_carga.Size = New System.Drawing.Size(44, 24)
        Me.lb_Umedia_OcosSO_baja_carga.TabIndex = 184
        '
        'Label406
        '
        Me.Label406.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label406.Location = New System.Drawing.Point(12, 64)
        Me.Label406.Name = "Label406"
        Me.Label406.Size = New System.Drawing.Size(448, 24)
        Me.Label406.TabIndex = 191
        Me.Label406.Text = "HUECOS."
        '
        'TPanel_Caracteristicas6
        '
        Me.TPanel_Caracteristicas6.Alto_fijo = 388
        Me.TPanel_Caracteristicas6.Ancho_fijo = 212
        Me.TPanel_Caracteristicas6.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_Caracteristicas6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TPanel_Caracteristicas6.Controls.Add(Me.Panel15)
        Me.TPanel_Caracteristicas6.DATO10 = Nothing
        Me.TPanel_Caracteristicas6.DATO11 = Nothing
        Me.TPanel_Caracteristicas6.DATO11a = Nothing
        Me.TPanel_Caracteristicas6.DATO12 = Nothing
        Me.TPanel_Caracteristicas6.DATO3 = Nothing
        Me.TPanel_Caracteristicas6.DATO8 = Nothing
        Me.TPanel_Caracteristicas6.DATO9 = Nothing
        Me.TPanel_Caracteristicas6.Location = New System.Drawing.Point(584, 124)
        Me.TPanel_Caracteristicas6.Name = "TPanel_Caracteristicas6"
        Me.TPanel_Caracteristicas6.Size = New System.Drawing.Size(212, 388)
        Me.TPanel_Caracteristicas6.TabIndex = 176
        '
        'Panel15
        '
        Me.Panel15.Controls.Add(Me.tbSumFactorSolarHuecosSO)
        Me.Panel15.Controls.Add(Me.tbFactorSolarHuecosSO)
        Me.Panel15.Controls.Add(Me.Label387)
        Me.Panel15.Controls.Add(Me.Label388)
        Me.Panel15.Controls.Add(Me.lb_nome_peche_6_baja)
        Me.Panel15.Controls.Add(Me.link_nome_peche_6_baja)
        Me.Panel15.Controls.Add(Me.tbSumTransmitanciasHuecosSO)
        Me.Panel15.Controls.Add(Me.tbTransmitanciaHuecosSO)
        Me.Panel15.Controls.Add(Me.Label390)
        Me.Panel15.Controls.Add(Me.Label391)
        Me.Panel15.Controls.Add(Me.Label392)
        Me.Panel15.Controls.Add(Me.Label393)
        Me.Panel15.Controls.Add(Me.tbAreaHuecosSO)
        Me.Panel15.Location = New System.Drawing.Point(4, 28)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(204, 264)
        Me.Panel15.TabIndex = 128
        '
        'tbSumFactorSolarHuecosSO
        '
        Me.tbSumFactorSolarHuecosSO.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.tbSumFactorSolarHuecosSO.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbSumFactorSolarHuecosSO.Location = New System.Drawing.Point(112, 228)
        Me.tbSumFactorSolarHuecosSO.Name = "tbSumFactorSolarHuecosSO"
        Me.tbSumFactorSolarHuecosSO.ReadOnly = True
        Me.tbSumFactorSolarHuecosSO.Size = New System.Drawing.Size(88, 24)
        Me.tbSumFactorSolarHuecosSO.TabIndex = 128
        Me.tbSumFactorSolarHuecosSO.Text = ""
        '
        'tbFactorSolarHuecosSO
        '
        Me.tbFactorSolarHuecosSO.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.tbFactorSolarHuecosSO.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbFactorSolarHuecosSO.Location = New System.Drawing.Point(8, 228)
        Me.tbFactorSolarHuecosSO.Name = "tbFactorSolarHuecosSO"
        Me.tbFactorSolarHuecosSO.ReadOnly = True
        Me.tbFactorSolarHuecosSO.Size = New System.Drawing.Size(88, 24)
        Me.tbFactorSolarHuecosSO.TabIndex = 127
        Me.tbFactorSolarHuecosSO.Text = ""
        '
        'Label387
        '
        Me.Label387.BackColor = System.Drawing.Color.Transparent
        Me.Label387.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label387.Location = New System.Drawing.Point(116, 204)
        Me.Label387.Name = "Label387"
        Me.Label387.Size = New System.Drawing.Size(84, 24)
        Me.Label387.TabIndex = 130
        Me.Label387.Text = "A·F (m²)"
        Me.Label387.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label388
        '
        Me.Label388.BackColor = System.Drawing.Color.Transparent
        Me.Label388.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label388.Location = New System.Drawing.Point(12, 204)
        Me.Label388.Name = "Label388"
        Me.Label388.Size = New System.Drawing.Size(84, 20)
        Me.Label388.TabIndex = 129
        Me.Label388.Text = "F"
        Me.Label388.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb_nome_peche_6_baja
        '
        Me.lb_nome_peche_6_baja.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_nome_peche_6_baja.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_nome_peche_6_baja.Location = New System.Drawing.Point(4, 28)
        Me.lb_nome_peche_6_baja.Name = "lb_nome_peche_6_baja"
        Me.lb_nome_peche_6_baja.Size = New System.Drawing.Size(196, 56)
        Me.lb_nome_peche_6_baja.TabIndex = 22
        Me.ToolTip_peches.SetToolTip(Me.lb_nome_peche_6_baja, "Haga click para editar el cerramiento actual")
        '
        'link_nome_peche_6_baja
        '
        Me.link_nome_peche_6_baja.Location = New System.Drawing.Point(96, 8)
        Me.link_nome_peche_6_baja.Name = "link_nome_peche_6_baja"
        Me.link_nome_peche_6_baja.Size = New System.Drawing.Size(100, 16)
        Me.link_nome_peche_6_baja.TabIndex = 20
        Me.link_nome_peche_6_baja.TabStop = True
        Me.link_nome_peche_6_baja.Text = "Seleccionar"
        '
        'tbSumTransmitanciasHuecosSO
        '
        Me.tbSumTransmitanciasHuecosSO.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.tbSumTransmitanciasHuecosSO.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbSumTransmitanciasHuecosSO.Location = New System.Drawing.Point(112, 164)
        Me.tbSumTransmitanciasHuecosSO.Name = "tbSumTransmitanciasHuecosSO"
        Me.tbSumTransmitanciasHuecosSO.ReadOnly = True
        Me.tbSumTransmitanciasHuecosSO.Size = New System.Drawing.Size(88, 24)
        Me.tbSumTransmitanciasHuecosSO.TabIndex = 19
        Me.tbSumTransmitanciasHuecosSO.Text = ""
        '
        'tbTransmitanciaHuecosSO
        '
        Me.tbTransmitanciaHuecosSO.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.tbTransmitanciaHuecosSO.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbTransmitanciaHuecosSO.Location = New System.Drawing.Point(8, 164)
        Me.tbTransmitanciaHuecosSO.Name = "tbTransmitanciaHuecosSO"
        Me.tbTransmitanciaHuecosSO.ReadOnly = True
        Me.tbTransmitanciaHuecosSO.Size = New System.Drawing.Size(88, 24)
        Me.tbTransmitanciaHuecosSO.TabIndex = 18
        Me.tbTransmitanciaHuecosSO.Text = ""
        '
        'Label390
        '
        Me.Label390.BackColor = System.Drawing.Color.Transparent
        Me.Label390.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label390.Location = New System.Drawing.Point(116, 140)
        Me.Label390.Name = "Label390"
        Me.Label390.Size = New System.Drawing.Size(84, 24)
        Me.Label390.TabIndex = 126
        Me.Label390.Text = "A·U (W/ºK)"
        Me.Label390.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label391
        '
        Me.Label391.BackColor = System.Drawing.Color.Transparent
        Me.Label391.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label391.Location = New System.Drawing.Point(12, 140)
        Me.Label391.Name = "Label391"
        Me.Label391.Size = New System.Drawing.Size(84, 20)
        Me.Label391.TabIndex = 125
        Me.Label391.Text = "U"
        Me.Label391.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label392
        '
        Me.Label392.BackColor = System.Drawing.Color.Transparent
        Me.Label392.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label392.Location = New System.Drawing.Point(4, 4)
        Me.Label392.Name = "Label392"
        Me.Label392.Size = New System.Drawing.Size(96, 24)
        Me.Label392.TabIndex = 124
        Me.Label392.Text = "Cerramiento"
        Me.Label392.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label393
        '
        Me.Label393.BackColor = System.Drawing.Color.Transparent
        Me.Label393.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label393.Location = New System.Drawing.Point(8, 84)
        Me.Label393.Name = "Label393"
        Me.Label393.Size = New System.Drawing.Size(88, 24)
        Me.Label393.TabIndex = 123
        Me.Label393.Text = "A (m²)"
        Me.Label393.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tbAreaHuecosSO
        '
        Me.tbAreaHuecosSO.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbAreaHuecosSO.Location = New System.Drawing.Point(8, 108)
        Me.tbAreaHuecosSO.Name = "tbAreaHuecosSO"
        Me.tbAreaHuecosSO.Size = New System.Drawing.Size(88, 24)
        Me.tbAreaHuecosSO.TabIndex = 17
        Me.tbAreaHuecosSO.Text = ""
        '
        'Label399
        '
        Me.Label399.BackColor = System.Drawing.Color.White
        Me.Label399.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label399.Location = New System.Drawing.Point(12, 96)
        Me.Label399.Name = "Label399"
        Me.Label399.Size = New System.Drawing.Size(112, 16)
        Me.Label399.TabIndex = 149
        Me.Label399.Text = "Nome"
        Me.Label399.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label400
        '
        Me.Label400.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label400.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label400.Location = New System.Drawing.Point(12, 8)
        Me.Label400.Name = "Label400"
        Me.Label400.Size = New System.Drawing.Size(780, 28)
        Me.Label400.TabIndex = 120
        Me.Label400.Text = "Sección HE 1. Limitación de demanda energética"
        Me.Label400.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label401
        '
        Me.Label401.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label401.Location = New System.Drawing.Point(16, 40)
        Me.Label401.Name = "Label401"
        Me.Label401.Size = New System.Drawing.Size(608, 24)
        Me.Label401.TabIndex = 51
        Me.Label401.Text = "Ficha justificativa de la opción simplificada . Zonas de baja carga térmica"
        '
        'Label403
        '
        Me.Label403.BackColor = System.Drawing.Color.White
        Me.Label403.Font = New System.Drawing.Font("Tahoma", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label403.Location = New System.Drawing.Point(128, 96)
        Me.Label403.Name = "Label403"
        Me.Label403.Size = New System.Drawing.Size(96, 16)
        Me.Label403.TabIndex = 122
        Me.Label403.Text = "Tipos"
        Me.Label403.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnl_HE_Seccion3_5_3
        '
        Me.pnl_HE_Seccion3_5_3.Controls.Add(Me.Label198)
        Me.pnl_HE_Seccion3_5_3.Controls.Add(Me.gb_periodicidad_limpieza_zona_iluminada)
        Me.pnl_HE_Seccion3_5_3.Controls.Add(Me.gb_limpieza_zona_iluminada)
        Me.pnl_HE_Seccion3_5_3.Controls.Add(Me.Label201)
        Me.pnl_HE_Seccion3_5_3.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.pnl_HE_Seccion3_5_3.Location = New System.Drawing.Point(16, 32)
        Me.pnl_HE_Seccion3_5_3.Name = "pnl_HE_Seccion3_5_3"
        Me.pnl_HE_Seccion3_5_3.Size = New System.Drawing.Size(808, 520)
        Me.pnl_HE_Seccion3_5_3.TabIndex = 470
        Me.pnl_HE_Seccion3_5_3.Visible = False
        '
        'Label198
        '
        Me.Label198.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label198.Location = New System.Drawing.Point(16, 40)
        Me.Label198.Name = "Label198"
        Me.Label198.Size = New System.Drawing.Size(592, 16)
        Me.Label198.TabIndex = 123
        Me.Label198.Text = "Plan de mantenimiento y conservación (Apartado 3.5)"
        '
        'gb_periodicidad_limpieza_zona_iluminada
        '
        Me.gb_periodicidad_limpieza_zona_iluminada.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.gb_periodicidad_limpieza_zona_iluminada.Controls.Add(Me.rtb_periodicidad_limpieza_zona_iluminada)
        Me.gb_periodicidad_limpieza_zona_iluminada.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gb_periodicidad_limpieza_zona_iluminada.Location = New System.Drawing.Point(16, 280)
        Me.gb_periodicidad_limpieza_zona_iluminada.Name = "gb_periodicidad_limpieza_zona_iluminada"
        Me.gb_periodicidad_limpieza_zona_iluminada.Size = New System.Drawing.Size(776, 224)
        Me.gb_periodicidad_limpieza_zona_iluminada.TabIndex = 122
        Me.gb_periodicidad_limpieza_zona_iluminada.TabStop = False
        Me.gb_periodicidad_limpieza_zona_iluminada.Text = "Periodicidad de la limpieza de la zona iluminada"
        '
        'rtb_periodicidad_limpieza_zona_iluminada
        '
        Me.rtb_periodicidad_limpieza_zona_iluminada.AcceptsTab = True
        Me.rtb_periodicidad_limpieza_zona_iluminada.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.rtb_periodicidad_limpieza_zona_iluminada.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtb_periodicidad_limpieza_zona_iluminada.Location = New System.Drawing.Point(8, 20)
        Me.rtb_periodicidad_limpieza_zona_iluminada.Name = "rtb_periodicidad_limpieza_zona_iluminada"
        Me.rtb_periodicidad_limpieza_zona_iluminada.Size = New System.Drawing.Size(760, 196)
        Me.rtb_periodicidad_limpieza_zona_iluminada.TabIndex = 1
        Me.rtb_periodicidad_limpieza_zona_iluminada.Text = ""
        '
        'gb_limpieza_zona_iluminada
        '
        Me.gb_limpieza_zona_iluminada.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.gb_limpieza_zona_iluminada.Controls.Add(Me.rtb_limpieza_zona_iluminada)
        Me.gb_limpieza_zona_iluminada.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gb_limpieza_zona_iluminada.Location = New System.Drawing.Point(16, 72)
        Me.gb_limpieza_zona_iluminada.Name = "gb_limpieza_zona_iluminada"
        Me.gb_limpieza_zona_iluminada.Size = New System.Drawing.Size(776, 208)
        Me.gb_limpieza_zona_iluminada.TabIndex = 121
        Me.gb_limpieza_zona_iluminada.TabStop = False
        Me.gb_limpieza_zona_iluminada.Text = "Limpieza de la zona iluminada"
        '
        'rtb_limpieza_zona_iluminada
        '
        Me.rtb_limpieza_zona_iluminada.AcceptsTab = True
        Me.rtb_limpieza_zona_iluminada.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.rtb_limpieza_zona_iluminada.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtb_limpieza_zona_iluminada.Location = New System.Drawing.Point(8, 24)
        Me.rtb_limpieza_zona_iluminada.Name = "rtb_limpieza_zona_iluminada"
        Me.rtb_limpieza_zona_iluminada.Size = New System.Drawing.Size(760, 176)
        Me.rtb_limpieza_zona_iluminada.TabIndex = 0
        Me.rtb_limpieza_zona_iluminada.Text = ""
        '
        'Label201
        '
        Me.Label201.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label201.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label201.Location = New System.Drawing.Point(12, 8)
        Me.Label201.Name = "Label201"
        Me.Label201.Size = New System.Drawing.Size(780, 28)
        Me.Label201.TabIndex = 120
        Me.Label201.Text = "Sección HE3 . Eficiencia energética de las instalaciones de iluminación"
        Me.Label201.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'WinRoundPanel1
        '
        Me.WinRoundPanel1.AnchoBorde = 1
        Me.WinRoundPanel1.BackColor = System.Drawing.Color.Transparent
        Me.WinRoundPanel1.Controls.Add(Me.btn_Rematar)
        Me.WinRoundPanel1.Controls.Add(Me.btn_Visualizar)
        Me.WinRoundPanel1.Controls.Add(Me.btn_Grabar)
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
        Me.WinRoundPanel1.TabIndex = 441
        '
        'btn_Rematar
        '
        Me.btn_Rematar.BackColor = System.Drawing.Color.White
        Me.btn_Rematar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_Rematar.Location = New System.Drawing.Point(6, 6)
        Me.btn_Rematar.Name = "btn_Rematar"
        Me.btn_Rematar.Size = New System.Drawing.Size(120, 24)
        Me.btn_Rematar.TabIndex = 44
        Me.btn_Rematar.Text = "Finalizar"
        '
        'btn_Visualizar
        '
        Me.btn_Visualizar.BackColor = System.Drawing.Color.White
        Me.btn_Visualizar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_Visualizar.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.btn_Visualizar.Location = New System.Drawing.Point(130, 6)
        Me.btn_Visualizar.Name = "btn_Visualizar"
        Me.btn_Visualizar.Size = New System.Drawing.Size(120, 24)
        Me.btn_Visualizar.TabIndex = 41
        Me.btn_Visualizar.Text = "Visualizar"
        '
        'btn_Grabar
        '
        Me.btn_Grabar.BackColor = System.Drawing.Color.White
        Me.btn_Grabar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_Grabar.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.btn_Grabar.Location = New System.Drawing.Point(254, 6)
        Me.btn_Grabar.Name = "btn_Grabar"
        Me.btn_Grabar.Size = New System.Drawing.Size(120, 24)
        Me.btn_Grabar.TabIndex = 43
        Me.btn_Grabar.Text = "Grabar"
        '
        'link_siguiente
        '
        Me.link_siguiente.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.link_siguiente.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.link_siguiente.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.link_siguiente.Location = New System.Drawing.Point(130, 596)
        Me.link_siguiente.Name = "link_siguiente"
        Me.link_siguiente.TabIndex = 440
        Me.link_siguiente.TabStop = True
        Me.link_siguiente.Text = "Siguiente"
        Me.link_siguiente.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'link_anterior
        '
        Me.link_anterior.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.link_anterior.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.link_anterior.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.link_anterior.Location = New System.Drawing.Point(14, 596)
        Me.link_anterior.Name = "link_anterior"
        Me.link_anterior.Size = New System.Drawing.Size(112, 16)
        Me.link_anterior.TabIndex = 439
        Me.link_anterior.TabStop = True
        Me.link_anterior.Text = "Anterior"
        '
        'lb_cierra_form
        '
        Me.lb_cierra_form.Image = CType(resources.GetObject("lb_cierra_form.Image"), System.Drawing.Image)
        Me.lb_cierra_form.Location = New System.Drawing.Point(704, 12)
        Me.lb_cierra_form.Name = "lb_cierra_form"
        Me.lb_cierra_form.Size = New System.Drawing.Size(120, 16)
        Me.lb_cierra_form.TabIndex = 437
        '
        'lb_titulo
        '
        Me.lb_titulo.BackColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.lb_titulo.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_titulo.ForeColor = System.Drawing.Color.White
        Me.lb_titulo.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lb_titulo.Location = New System.Drawing.Point(8, 8)
        Me.lb_titulo.Name = "lb_titulo"
        Me.lb_titulo.Size = New System.Drawing.Size(820, 24)
        Me.lb_titulo.TabIndex = 436
        Me.lb_titulo.Text = "Memoria justificativa del cumplimiento del DB-HE (Ahorro de energía)"
        Me.lb_titulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnl_HE_Titulo_seccion3
        '
        Me.pnl_HE_Titulo_seccion3.Controls.Add(Me.Label288)
        Me.pnl_HE_Titulo_seccion3.Controls.Add(Me.Label283)
        Me.pnl_HE_Titulo_seccion3.Controls.Add(Me.Label77)
        Me.pnl_HE_Titulo_seccion3.Controls.Add(Me.Panel54)
        Me.pnl_HE_Titulo_seccion3.Controls.Add(Me.Label37)
        Me.pnl_HE_Titulo_seccion3.Controls.Add(Me.Label34)
        Me.pnl_HE_Titulo_seccion3.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.pnl_HE_Titulo_seccion3.Location = New System.Drawing.Point(16, 36)
        Me.pnl_HE_Titulo_seccion3.Name = "pnl_HE_Titulo_seccion3"
        Me.pnl_HE_Titulo_seccion3.Size = New System.Drawing.Size(808, 520)
        Me.pnl_HE_Titulo_seccion3.TabIndex = 473
        Me.pnl_HE_Titulo_seccion3.Visible = False
        '
        'Label288
        '
        Me.Label288.Location = New System.Drawing.Point(680, 116)
        Me.Label288.Name = "Label288"
        Me.Label288.Size = New System.Drawing.Size(20, 32)
        Me.Label288.TabIndex = 132
        '
        'Label283
        '
        Me.Label283.Location = New System.Drawing.Point(108, 116)
        Me.Label283.Name = "Label283"
        Me.Label283.Size = New System.Drawing.Size(20, 32)
        Me.Label283.TabIndex = 131
        '
        'Label77
        '
        Me.Label77.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label77.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.Location = New System.Drawing.Point(124, 116)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(560, 32)
        Me.Label77.TabIndex = 122
        Me.Label77.Text = "Ahorro de energía"
        '
        'Panel54
        '
        Me.Panel54.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel54.Controls.Add(Me.Label206)
        Me.Panel54.Controls.Add(Me.Label219)
        Me.Panel54.Controls.Add(Me.Label103)
        Me.Panel54.Controls.Add(Me.Label95)
        Me.Panel54.Controls.Add(Me.Label90)
        Me.Panel54.Location = New System.Drawing.Point(128, 148)
        Me.Panel54.Name = "Panel54"
        Me.Panel54.Size = New System.Drawing.Size(552, 316)
        Me.Panel54.TabIndex = 123
        '
        'Label206
        '
        Me.Label206.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label206.ForeColor = System.Drawing.Color.Gray
        Me.Label206.Location = New System.Drawing.Point(4, 144)
        Me.Label206.Name = "Label206"
        Me.Label206.Size = New System.Drawing.Size(540, 32)
        Me.Label206.TabIndex = 4
        Me.Label206.Text = "HE 5 Contribución fotovoltaica mínina de energía eléctrica"
        '
        'Label219
        '
        Me.Label219.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label219.ForeColor = System.Drawing.Color.Gray
        Me.Label219.Location = New System.Drawing.Point(4, 112)
        Me.Label219.Name = "Label219"
        Me.Label219.Size = New System.Drawing.Size(540, 32)
        Me.Label219.TabIndex = 3
        Me.Label219.Text = "HE 4 Contribución solar mínima de agua caliente sanitaria"
        '
        'Label103
        '
        Me.Label103.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label103.Location = New System.Drawing.Point(4, 80)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(540, 32)
        Me.Label103.TabIndex = 2
        Me.Label103.Text = "HE 3 Eficiencia energética de las instalaciones de iluminación"
        '
        'Label95
        '
        Me.Label95.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label95.ForeColor = System.Drawing.Color.Gray
        Me.Label95.Location = New System.Drawing.Point(4, 48)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(540, 32)
        Me.Label95.TabIndex = 1
        Me.Label95.Text = "HE 2 Rendimiento de las instalaciones térmicas"
        '
        'Label90
        '
        Me.Label90.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label90.ForeColor = System.Drawing.Color.Gray
        Me.Label90.Location = New System.Drawing.Point(4, 16)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(540, 32)
        Me.Label90.TabIndex = 0
        Me.Label90.Text = "HE 1 Limitación de demanda energética"
        '
        'Label37
        '
        Me.Label37.Font = New System.Drawing.Font("Tahoma", 50.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(524, 60)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(168, 56)
        Me.Label37.TabIndex = 121
        Me.Label37.Text = "HE"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label34
        '
        Me.Label34.Font = New System.Drawing.Font("Tahoma", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(120, 64)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(428, 56)
        Me.Label34.TabIndex = 120
        Me.Label34.Text = "Documento Básico "
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnl_HE_Titulo_seccion4
        '
        Me.pnl_HE_Titulo_seccion4.Controls.Add(Me.Label374)
        Me.pnl_HE_Titulo_seccion4.Controls.Add(Me.Label454)
        Me.pnl_HE_Titulo_seccion4.Controls.Add(Me.Label455)
        Me.pnl_HE_Titulo_seccion4.Controls.Add(Me.Panel57)
        Me.pnl_HE_Titulo_seccion4.Controls.Add(Me.Label461)
    End Sub

End Class
