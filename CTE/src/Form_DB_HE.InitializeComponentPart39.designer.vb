Partial Public Class Form_DB_HE
    Inherits formulario_resx.form_resx

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart39()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_DB_HE))
        ' 
        'Label376
        ' 
        Me.Label376.Location = New System.Drawing.Point(16, 100)
        Me.Label376.Name = "Label376"
        Me.Label376.Size = New System.Drawing.Size(120, 16)
        Me.Label376.TabIndex = 158
        Me.Label376.Text = "Orientación S"
        Me.Label376.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        ' 
        'Groupb242
        ' 
        Me.Groupb242.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb242.Controls.Add(Me.Panel36)
        Me.Groupb242.Controls.Add(Me.ctr_advertencia_baja_huecosS)
        Me.Groupb242.Controls.Add(Me.Control_DB_HE_ficha_peches_tipos_envolvente_5elem_baja_carga3)
        Me.Groupb242.Controls.Add(Me.PictureBox38)
        Me.Groupb242.Controls.Add(Me.lb_Ulimite_OcosS_baja_carga)
        Me.Groupb242.Controls.Add(Me.lb_Umedia_OcosS_baja_carga)
        Me.Groupb242.Controls.Add(Me.Panel17)
        Me.Groupb242.Location = New System.Drawing.Point(4, 100)
        Me.Groupb242.Name = "Groupb242"
        Me.Groupb242.Size = New System.Drawing.Size(564, 164)
        Me.Groupb242.TabIndex = 223
        Me.Groupb242.TabStop = False
        Me.Groupb242.Text = Nothing
        ' 
        'Panel36
        ' 
        Me.Panel36.Controls.Add(Me.Label217)
        Me.Panel36.Controls.Add(Me.Label235)
        Me.Panel36.Controls.Add(Me.Label237)
        Me.Panel36.Controls.Add(Me.Label242)
        Me.Panel36.Location = New System.Drawing.Point(444, 20)
        Me.Panel36.Name = "Panel36"
        Me.Panel36.Size = New System.Drawing.Size(116, 28)
        Me.Panel36.TabIndex = 210
        ' 
        'Label217
        ' 
        Me.Label217.Font = New System.Drawing.Font("Tahoma", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, (CType(0, Byte)))
        Me.Label217.Location = New System.Drawing.Point(72, 4)
        Me.Label217.Name = "Label217"
        Me.Label217.Size = New System.Drawing.Size(16, 23)
        Me.Label217.TabIndex = 204
        Me.Label217.Tag = "U_media_limite"
        Me.Label217.Text = "U"
        ' 
        'Label235
        ' 
        Me.Label235.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, (CType(0, Byte)))
        Me.Label235.Location = New System.Drawing.Point(88, 8)
        Me.Label235.Name = "Label235"
        Me.Label235.Size = New System.Drawing.Size(32, 20)
        Me.Label235.TabIndex = 205
        Me.Label235.Tag = "U_media_limite"
        Me.Label235.Text = "Hlim"
        ' 
        'Label237
        ' 
        Me.Label237.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, (CType(0, Byte)))
        Me.Label237.Location = New System.Drawing.Point(24, 8)
        Me.Label237.Name = "Label237"
        Me.Label237.Size = New System.Drawing.Size(24, 20)
        Me.Label237.TabIndex = 203
        Me.Label237.Tag = "U_media_huecos_sur"
        Me.Label237.Text = "Hm"
        ' 
        'Label242
        ' 
        Me.Label242.Font = New System.Drawing.Font("Tahoma", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, (CType(0, Byte)))
        Me.Label242.Location = New System.Drawing.Point(8, 4)
        Me.Label242.Name = "Label242"
        Me.Label242.Size = New System.Drawing.Size(14, 23)
        Me.Label242.TabIndex = 202
        Me.Label242.Tag = "U_media_huecos_sur"
        Me.Label242.Text = "U"
        ' 
        'ctr_advertencia_baja_huecosS
        ' 
        Me.ctr_advertencia_baja_huecosS.BackColor = System.Drawing.Color.White
        Me.ctr_advertencia_baja_huecosS.CorDeFondo = System.Drawing.Color.White
        Me.ctr_advertencia_baja_huecosS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ctr_advertencia_baja_huecosS.Location = New System.Drawing.Point(448, 76)
        Me.ctr_advertencia_baja_huecosS.mensaxe = "La transmitancia límite deberá ser mayor o igual a la transmitancia media"
        Me.ctr_advertencia_baja_huecosS.Name = "ctr_advertencia_baja_huecosS"
        Me.ctr_advertencia_baja_huecosS.Size = New System.Drawing.Size(24, 24)
        Me.ctr_advertencia_baja_huecosS.TabIndex = 221
        Me.ctr_advertencia_baja_huecosS.Visible = False
        ' 
        'Control_DB_HE_ficha_peches_tipos_envolvente_5elem_baja_carga3
        ' 
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_5elem_baja_carga3.arrayTiposPeches = New String() {"Huecos"}
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_5elem_baja_carga3.BackColor = System.Drawing.Color.White
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_5elem_baja_carga3.label_izda = True
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_5elem_baja_carga3.Location = New System.Drawing.Point(4, 16)
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_5elem_baja_carga3.Name = "Control_DB_HE_ficha_peches_tipos_envolvente_5elem_baja_carga3"
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_5elem_baja_carga3.PorcentaxeOcos = Nothing
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_5elem_baja_carga3.Size = New System.Drawing.Size(220, 142)
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_5elem_baja_carga3.TabIndex = 193
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_5elem_baja_carga3.TipoEnvolvente = Tipos_de_datos.Enumerados.Tipo_Paramento_Peche.Huecos
        ' 
        'PictureBox38
        ' 
        Me.PictureBox38.Image = DirectCast((resources.GetObject("PictureBox38.Image")), System.Drawing.Image)
        Me.PictureBox38.Location = New System.Drawing.Point(492, 52)
        Me.PictureBox38.Name = "PictureBox38"
        Me.PictureBox38.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox38.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox38.TabIndex = 216
        Me.PictureBox38.TabStop = False
        ' 
        'lb_Ulimite_OcosS_baja_carga
        ' 
        Me.lb_Ulimite_OcosS_baja_carga.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lb_Ulimite_OcosS_baja_carga.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Ulimite_OcosS_baja_carga.Location = New System.Drawing.Point(516, 48)
        Me.lb_Ulimite_OcosS_baja_carga.Name = "lb_Ulimite_OcosS_baja_carga"
        Me.lb_Ulimite_OcosS_baja_carga.Size = New System.Drawing.Size(44, 24)
        Me.lb_Ulimite_OcosS_baja_carga.TabIndex = 174
        ' 
        'lb_Umedia_OcosS_baja_carga
        ' 
        Me.lb_Umedia_OcosS_baja_carga.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lb_Umedia_OcosS_baja_carga.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Umedia_OcosS_baja_carga.Location = New System.Drawing.Point(448, 48)
        Me.lb_Umedia_OcosS_baja_carga.Name = "lb_Umedia_OcosS_baja_carga"
        Me.lb_Umedia_OcosS_baja_carga.Size = New System.Drawing.Size(44, 24)
        Me.lb_Umedia_OcosS_baja_carga.TabIndex = 173
        ' 
        'Panel17
        ' 
        Me.Panel17.Controls.Add(Me.ccf_PorcentaxeOcos_baixa_S)
        Me.Panel17.Controls.Add(Me.Label59)
        Me.Panel17.Location = New System.Drawing.Point(212, 24)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(228, 132)
        Me.Panel17.TabIndex = 201
        ' 
        'ccf_PorcentaxeOcos_baixa_S
        ' 
        Me.ccf_PorcentaxeOcos_baixa_S.BorderColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ccf_PorcentaxeOcos_baixa_S.ButtonColor = System.Drawing.SystemColors.Control
        Me.ccf_PorcentaxeOcos_baixa_S.Items.AddRange(New Object() {"de 0% a  10%", "de 10% a  20%", "de 20% a  30%", "de 30% a  40%", "de 40% a  50%", "de 50% a  60%"})
        Me.ccf_PorcentaxeOcos_baixa_S.Location = New System.Drawing.Point(60, 104)
        Me.ccf_PorcentaxeOcos_baixa_S.Name = "ccf_PorcentaxeOcos_baixa_S"
        Me.ccf_PorcentaxeOcos_baixa_S.Size = New System.Drawing.Size(140, 24)
        Me.ccf_PorcentaxeOcos_baixa_S.TabIndex = 196
        ' 
        'Label59
        ' 
        Me.Label59.Location = New System.Drawing.Point(48, 84)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(156, 20)
        Me.Label59.TabIndex = 194
        Me.Label59.Text = "Porcentaje de huecos:"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ' 
        'Label408
        ' 
        Me.Label408.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, (CType(0, Byte)))
        Me.Label408.Location = New System.Drawing.Point(16, 84)
        Me.Label408.Name = "Label408"
        Me.Label408.Size = New System.Drawing.Size(96, 20)
        Me.Label408.TabIndex = 194
        Me.Label408.Text = "HUECOS."
        ' 
        'TPanel_Caracteristicas5
        ' 
        Me.TPanel_Caracteristicas5.Alto_fijo = 376
        Me.TPanel_Caracteristicas5.Ancho_fijo = 212
        Me.TPanel_Caracteristicas5.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_Caracteristicas5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TPanel_Caracteristicas5.Controls.Add(Me.Panel13)
        Me.TPanel_Caracteristicas5.Controls.Add(Me.Panel14)
        Me.TPanel_Caracteristicas5.DATO10 = Nothing
        Me.TPanel_Caracteristicas5.DATO11 = Nothing
        Me.TPanel_Caracteristicas5.DATO11a = Nothing
        Me.TPanel_Caracteristicas5.DATO12 = Nothing
        Me.TPanel_Caracteristicas5.DATO3 = Nothing
        Me.TPanel_Caracteristicas5.DATO8 = Nothing
        Me.TPanel_Caracteristicas5.DATO9 = Nothing
        Me.TPanel_Caracteristicas5.Location = New System.Drawing.Point(576, 108)
        Me.TPanel_Caracteristicas5.Name = "TPanel_Caracteristicas5"
        Me.TPanel_Caracteristicas5.Size = New System.Drawing.Size(212, 376)
        Me.TPanel_Caracteristicas5.TabIndex = 176
        ' 
        'Panel13
        ' 
        Me.Panel13.Controls.Add(Me.tbSumFactorSolarHuecosS)
        Me.Panel13.Controls.Add(Me.tbFactorSolarHuecosS)
        Me.Panel13.Controls.Add(Me.Label355)
        Me.Panel13.Controls.Add(Me.Label356)
        Me.Panel13.Controls.Add(Me.lb_nome_peche_5_baja)
        Me.Panel13.Controls.Add(Me.link_nome_peche_5_baja)
        Me.Panel13.Controls.Add(Me.tbSumTransmitanciaHuecosS)
        Me.Panel13.Controls.Add(Me.tbTransmitanciaHuecosS)
        Me.Panel13.Controls.Add(Me.Label364)
        Me.Panel13.Controls.Add(Me.Label365)
        Me.Panel13.Controls.Add(Me.Label366)
        Me.Panel13.Controls.Add(Me.Label367)
        Me.Panel13.Controls.Add(Me.tbAreaHuecosS)
        Me.Panel13.Location = New System.Drawing.Point(4, 28)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(204, 264)
        Me.Panel13.TabIndex = 128
        ' 
        'tbSumFactorSolarHuecosS
        ' 
        Me.tbSumFactorSolarHuecosS.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.tbSumFactorSolarHuecosS.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbSumFactorSolarHuecosS.Location = New System.Drawing.Point(112, 228)
        Me.tbSumFactorSolarHuecosS.Name = "tbSumFactorSolarHuecosS"
        Me.tbSumFactorSolarHuecosS.ReadOnly = True
        Me.tbSumFactorSolarHuecosS.Size = New System.Drawing.Size(88, 24)
        Me.tbSumFactorSolarHuecosS.TabIndex = 128
        Me.tbSumFactorSolarHuecosS.Text = ""
        ' 
        'tbFactorSolarHuecosS
        ' 
        Me.tbFactorSolarHuecosS.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.tbFactorSolarHuecosS.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbFactorSolarHuecosS.Location = New System.Drawing.Point(8, 228)
        Me.tbFactorSolarHuecosS.Name = "tbFactorSolarHuecosS"
        Me.tbFactorSolarHuecosS.ReadOnly = True
        Me.tbFactorSolarHuecosS.Size = New System.Drawing.Size(88, 24)
        Me.tbFactorSolarHuecosS.TabIndex = 127
        Me.tbFactorSolarHuecosS.Text = ""
        ' 
        'Label355
        ' 
        Me.Label355.BackColor = System.Drawing.Color.Transparent
        Me.Label355.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, (CType(0, Byte)))
        Me.Label355.Location = New System.Drawing.Point(116, 204)
        Me.Label355.Name = "Label355"
        Me.Label355.Size = New System.Drawing.Size(84, 24)
        Me.Label355.TabIndex = 130
        Me.Label355.Text = "A·F (m²)"
        Me.Label355.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ' 
        'Label356
        ' 
        Me.Label356.BackColor = System.Drawing.Color.Transparent
        Me.Label356.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, (CType(0, Byte)))
        Me.Label356.Location = New System.Drawing.Point(12, 204)
        Me.Label356.Name = "Label356"
        Me.Label356.Size = New System.Drawing.Size(84, 20)
        Me.Label356.TabIndex = 129
        Me.Label356.Text = "F"
        Me.Label356.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ' 
        'lb_nome_peche_5_baja
        ' 
        Me.lb_nome_peche_5_baja.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_nome_peche_5_baja.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, (CType(0, Byte)))
        Me.lb_nome_peche_5_baja.Location = New System.Drawing.Point(4, 28)
        Me.lb_nome_peche_5_baja.Name = "lb_nome_peche_5_baja"
        Me.lb_nome_peche_5_baja.Size = New System.Drawing.Size(196, 48)
        Me.lb_nome_peche_5_baja.TabIndex = 22
        Me.ToolTip_peches.SetToolTip(Me.lb_nome_peche_5_baja, "Haga click para editar el cerramiento actual")
        ' 
        'link_nome_peche_5_baja
        ' 
        Me.link_nome_peche_5_baja.Location = New System.Drawing.Point(96, 8)
        Me.link_nome_peche_5_baja.Name = "link_nome_peche_5_baja"
        Me.link_nome_peche_5_baja.Size = New System.Drawing.Size(100, 16)
        Me.link_nome_peche_5_baja.TabIndex = 20
        Me.link_nome_peche_5_baja.TabStop = True
        Me.link_nome_peche_5_baja.Text = "Seleccionar"
        ' 
        'tbSumTransmitanciaHuecosS
        ' 
        Me.tbSumTransmitanciaHuecosS.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.tbSumTransmitanciaHuecosS.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbSumTransmitanciaHuecosS.Location = New System.Drawing.Point(112, 164)
        Me.tbSumTransmitanciaHuecosS.Name = "tbSumTransmitanciaHuecosS"
        Me.tbSumTransmitanciaHuecosS.ReadOnly = True
        Me.tbSumTransmitanciaHuecosS.Size = New System.Drawing.Size(88, 24)
        Me.tbSumTransmitanciaHuecosS.TabIndex = 19
        Me.tbSumTransmitanciaHuecosS.Text = ""
        ' 
        'tbTransmitanciaHuecosS
        ' 
        Me.tbTransmitanciaHuecosS.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.tbTransmitanciaHuecosS.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbTransmitanciaHuecosS.Location = New System.Drawing.Point(8, 164)
        Me.tbTransmitanciaHuecosS.Name = "tbTransmitanciaHuecosS"
        Me.tbTransmitanciaHuecosS.ReadOnly = True
        Me.tbTransmitanciaHuecosS.Size = New System.Drawing.Size(88, 24)
        Me.tbTransmitanciaHuecosS.TabIndex = 18
        Me.tbTransmitanciaHuecosS.Text = ""
        ' 
        'Label364
        ' 
        Me.Label364.BackColor = System.Drawing.Color.Transparent
        Me.Label364.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, (CType(0, Byte)))
        Me.Label364.Location = New System.Drawing.Point(116, 140)
        Me.Label364.Name = "Label364"
        Me.Label364.Size = New System.Drawing.Size(84, 24)
        Me.Label364.TabIndex = 126
        Me.Label364.Text = "A·U (W/ºK)"
        Me.Label364.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ' 
        'Label365
        ' 
        Me.Label365.BackColor = System.Drawing.Color.Transparent
        Me.Label365.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, (CType(0, Byte)))
        Me.Label365.Location = New System.Drawing.Point(12, 140)
        Me.Label365.Name = "Label365"
        Me.Label365.Size = New System.Drawing.Size(84, 20)
        Me.Label365.TabIndex = 125
        Me.Label365.Text = "U"
        Me.Label365.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ' 
        'Label366
        ' 
        Me.Label366.BackColor = System.Drawing.Color.Transparent
        Me.Label366.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, (CType(0, Byte)))
        Me.Label366.Location = New System.Drawing.Point(4, 4)
        Me.Label366.Name = "Label366"
        Me.Label366.Size = New System.Drawing.Size(96, 24)
        Me.Label366.TabIndex = 124
        Me.Label366.Text = "Cerramiento"
        Me.Label366.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ' 
        'Label367
        ' 
        Me.Label367.BackColor = System.Drawing.Color.Transparent
        Me.Label367.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, (CType(0, Byte)))
        Me.Label367.Location = New System.Drawing.Point(8, 80)
        Me.Label367.Name = "Label367"
        Me.Label367.Size = New System.Drawing.Size(88, 24)
        Me.Label367.TabIndex = 123
        Me.Label367.Text = "A (m²)"
        Me.Label367.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ' 
        'tbAreaHuecosS
        ' 
        Me.tbAreaHuecosS.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbAreaHuecosS.Location = New System.Drawing.Point(8, 104)
        Me.tbAreaHuecosS.Name = "tbAreaHuecosS"
        Me.tbAreaHuecosS.Size = New System.Drawing.Size(88, 24)
        Me.tbAreaHuecosS.TabIndex = 17
        Me.tbAreaHuecosS.Text = ""
        ' 
        'Panel14
        ' 
        Me.Panel14.Controls.Add(Me.Label368)
        Me.Panel14.Controls.Add(Me.LinkLabel18)
        Me.Panel14.Controls.Add(Me.TextBox31)
        Me.Panel14.Controls.Add(Me.TextBox32)
        Me.Panel14.Controls.Add(Me.Label369)
        Me.Panel14.Controls.Add(Me.Label370)
        Me.Panel14.Controls.Add(Me.Label371)
        Me.Panel14.Controls.Add(Me.Label372)
        Me.Panel14.Controls.Add(Me.Textbox_num13)
        Me.Panel14.Location = New System.Drawing.Point(4, 28)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(204, 264)
        Me.Panel14.TabIndex = 127
        ' 
        'Label368
        ' 
        Me.Label368.Location = New System.Drawing.Point(4, 28)
        Me.Label368.Name = "Label368"
        Me.Label368.Size = New System.Drawing.Size(196, 44)
        Me.Label368.TabIndex = 22
        ' 
        'LinkLabel18
        ' 
        Me.LinkLabel18.Location = New System.Drawing.Point(96, 8)
        Me.LinkLabel18.Name = "LinkLabel18"
        Me.LinkLabel18.Size = New System.Drawing.Size(100, 16)
        Me.LinkLabel18.TabIndex = 20
        Me.LinkLabel18.TabStop = True
        Me.LinkLabel18.Text = "Seleccionar"
        ' 
        'TextBox31
        ' 
        Me.TextBox31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox31.Location = New System.Drawing.Point(4, 220)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New System.Drawing.Size(88, 24)
        Me.TextBox31.TabIndex = 19
        Me.TextBox31.Text = ""
        ' 
        'TextBox32
        ' 
        Me.TextBox32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox32.Location = New System.Drawing.Point(4, 164)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New System.Drawing.Size(88, 24)
        Me.TextBox32.TabIndex = 18
        Me.TextBox32.Text = ""
        ' 
        'Label369
        ' 
        Me.Label369.BackColor = System.Drawing.Color.Transparent
        Me.Label369.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, (CType(0, Byte)))
        Me.Label369.Location = New System.Drawing.Point(8, 196)
        Me.Label369.Name = "Label369"
        Me.Label369.Size = New System.Drawing.Size(88, 24)
        Me.Label369.TabIndex = 126
        Me.Label369.Text = "A·U (W/ºK)"
        Me.Label369.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ' 
        'Label370
        ' 
        Me.Label370.BackColor = System.Drawing.Color.Transparent
        Me.Label370.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, (CType(0, Byte)))
        Me.Label370.Location = New System.Drawing.Point(4, 140)
        Me.Label370.Name = "Label370"
        Me.Label370.Size = New System.Drawing.Size(100, 20)
        Me.Label370.TabIndex = 125
        Me.Label370.Text = "U (W/m²ºK)"
        Me.Label370.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ' 
        'Label371
        ' 
        Me.Label371.BackColor = System.Drawing.Color.Transparent
        Me.Label371.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, (CType(0, Byte)))
        Me.Label371.Location = New System.Drawing.Point(4, 4)
        Me.Label371.Name = "Label371"
        Me.Label371.Size = New System.Drawing.Size(96, 24)
        Me.Label371.TabIndex = 124
        Me.Label371.Text = "Cerramiento"
        Me.Label371.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ' 
        'Label372
        ' 
        Me.Label372.BackColor = System.Drawing.Color.Transparent
        Me.Label372.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, (CType(0, Byte)))
        Me.Label372.Location = New System.Drawing.Point(4, 84)
        Me.Label372.Name = "Label372"
        Me.Label372.Size = New System.Drawing.Size(88, 24)
        Me.Label372.TabIndex = 123
        Me.Label372.Text = "A (m²)"
        Me.Label372.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ' 
        'Textbox_num13
        ' 
        Me.Textbox_num13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Textbox_num13.Location = New System.Drawing.Point(4, 108)
        Me.Textbox_num13.Name = "Textbox_num13"
        Me.Textbox_num13.Size = New System.Drawing.Size(88, 24)
        Me.Textbox_num13.TabIndex = 17
        Me.Textbox_num13.Text = ""
        ' 
        'Label377
        ' 
        Me.Label377.BackColor = System.Drawing.Color.White
        Me.Label377.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, (CType(0, Byte)))
        Me.Label377.Location = New System.Drawing.Point(12, 64)
        Me.Label377.Name = "Label377"
        Me.Label377.Size = New System.Drawing.Size(112, 16)
        Me.Label377.TabIndex = 149
        Me.Label377.Text = "Nome"
        Me.Label377.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ' 
        'Label378
        ' 
        Me.Label378.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label378.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, (CType(0, Byte)))
        Me.Label378.Location = New System.Drawing.Point(12, 8)
        Me.Label378.Name = "Label378"
        Me.Label378.Size = New System.Drawing.Size(780, 28)
        Me.Label378.TabIndex = 120
        Me.Label378.Text = "Sección HE 1. Limitación de demanda energética"
        Me.Label378.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ' 
        'Label379
        ' 
        Me.Label379.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, (CType(0, Byte)))
        Me.Label379.Location = New System.Drawing.Point(16, 40)
        Me.Label379.Name = "Label379"
        Me.Label379.Size = New System.Drawing.Size(608, 24)
        Me.Label379.TabIndex = 51
        Me.Label379.Text = "Ficha justificativa de la opción simplificada . Zonas de baja carga térmica"
        ' 
        'Label381
        ' 
        Me.Label381.BackColor = System.Drawing.Color.White
        Me.Label381.Font = New System.Drawing.Font("Tahoma", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, (CType(0, Byte)))
        Me.Label381.Location = New System.Drawing.Point(132, 64)
        Me.Label381.Name = "Label381"
        Me.Label381.Size = New System.Drawing.Size(112, 16)
        Me.Label381.TabIndex = 122
        Me.Label381.Text = "Tipos"
        Me.Label381.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ' 
        'pnl_HE_Seccion1_4
        ' 
        Me.pnl_HE_Seccion1_4.Controls.Add(Me.pnl_procedimiento_comprobacion)
        Me.pnl_HE_Seccion1_4.Controls.Add(Me.Label5)
        Me.pnl_HE_Seccion1_4.Controls.Add(Me.lb_procedimiento_comprobacion)
        Me.pnl_HE_Seccion1_4.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.pnl_HE_Seccion1_4.Location = New System.Drawing.Point(20, 32)
        Me.pnl_HE_Seccion1_4.Name = "pnl_HE_Seccion1_4"
        Me.pnl_HE_Seccion1_4.Size = New System.Drawing.Size(808, 520)
        Me.pnl_HE_Seccion1_4.TabIndex = 445
        Me.pnl_HE_Seccion1_4.Visible = False
        ' 
        'pnl_procedimiento_comprobacion
        ' 
        Me.pnl_procedimiento_comprobacion.Controls.Add(Me.Control_informacion_HE1_9)
        Me.pnl_procedimiento_comprobacion.Controls.Add(Me.Tpnl_condiciones_aplicabilidad_simplificada)
        Me.pnl_procedimiento_comprobacion.Controls.Add(Me.radio_comprobacion_simplificada)
        Me.pnl_procedimiento_comprobacion.Controls.Add(Me.radio_comprobacion_general)
        Me.pnl_procedimiento_comprobacion.Controls.Add(Me.Control_informacion_HE1_8)
        Me.pnl_procedimiento_comprobacion.DATO10 = Nothing
        Me.pnl_procedimiento_comprobacion.DATO11 = Nothing
        Me.pnl_procedimiento_comprobacion.DATO11a = Nothing
        Me.pnl_procedimiento_comprobacion.DATO12 = Nothing
        Me.pnl_procedimiento_comprobacion.DATO3 = Nothing
        Me.pnl_procedimiento_comprobacion.DATO8 = Nothing
        Me.pnl_procedimiento_comprobacion.DATO9 = Nothing
        Me.pnl_procedimiento_comprobacion.Location = New System.Drawing.Point(16, 68)
        Me.pnl_procedimiento_comprobacion.Name = "pnl_procedimiento_comprobacion"
        Me.pnl_procedimiento_comprobacion.Size = New System.Drawing.Size(472, 152)
        Me.pnl_procedimiento_comprobacion.TabIndex = 121
        ' 
        'Control_informacion_HE1_9
        ' 
        Me.Control_informacion_HE1_9.BackColor = System.Drawing.Color.White
        Me.Control_informacion_HE1_9.CorDeFondo = System.Drawing.Color.White
        Me.Control_informacion_HE1_9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_HE1_9.Location = New System.Drawing.Point(424, 36)
        Me.Control_informacion_HE1_9.Name = "Control_informacion_HE1_9"
        Me.Control_informacion_HE1_9.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_HE1_9.TabIndex = 137
        ' 
        'Tpnl_condiciones_aplicabilidad_simplificada
        ' 
        Me.Tpnl_condiciones_aplicabilidad_simplificada.Alto_fijo = 72
        Me.Tpnl_condiciones_aplicabilidad_simplificada.Ancho_fijo = 452
        Me.Tpnl_condiciones_aplicabilidad_simplificada.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Tpnl_condiciones_aplicabilidad_simplificada.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tpnl_condiciones_aplicabilidad_simplificada.Controls.Add(Me.Control_informacion_HE1_10)
        Me.Tpnl_condiciones_aplicabilidad_simplificada.Controls.Add(Me.Label7)
        Me.Tpnl_condiciones_aplicabilidad_simplificada.Controls.Add(Me.radio_comprobacion_simplificada_si)
        Me.Tpnl_condiciones_aplicabilidad_simplificada.Controls.Add(Me.radio_comprobacion_simplificada_no)
        Me.Tpnl_condiciones_aplicabilidad_simplificada.DATO10 = Nothing
        Me.Tpnl_condiciones_aplicabilidad_simplificada.DATO11 = Nothing
        Me.Tpnl_condiciones_aplicabilidad_simplificada.DATO11a = Nothing
        Me.Tpnl_condiciones_aplicabilidad_simplificada.DATO12 = Nothing
        Me.Tpnl_condiciones_aplicabilidad_simplificada.DATO3 = Nothing
        Me.Tpnl_condiciones_aplicabilidad_simplificada.DATO8 = Nothing
        Me.Tpnl_condiciones_aplicabilidad_simplificada.DATO9 = Nothing
        Me.Tpnl_condiciones_aplicabilidad_simplificada.Location = New System.Drawing.Point(8, 72)
        Me.Tpnl_condiciones_aplicabilidad_simplificada.Name = "Tpnl_condiciones_aplicabilidad_simplificada"
        Me.Tpnl_condiciones_aplicabilidad_simplificada.Size = New System.Drawing.Size(452, 72)
        Me.Tpnl_condiciones_aplicabilidad_simplificada.TabIndex = 121
        ' 
        'Control_informacion_HE1_10
        ' 
        Me.Control_informacion_HE1_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_HE1_10.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_HE1_10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_HE1_10.Location = New System.Drawing.Point(416, 4)
        Me.Control_informacion_HE1_10.Name = "Control_informacion_HE1_10"
        Me.Control_informacion_HE1_10.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_HE1_10.TabIndex = 136
        ' 
        'Label7
        ' 
        Me.Label7.Location = New System.Drawing.Point(4, 4)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(412, 24)
        Me.Label7.TabIndex = 124
        Me.Label7.Text = "¿Se cumplen las condiciones de aplicabilidad para esta opción?"
        ' 
        'radio_comprobacion_simplificada_si
        ' 
        Me.radio_comprobacion_simplificada_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_comprobacion_simplificada_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_comprobacion_simplificada_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_comprobacion_simplificada_si.Location = New System.Drawing.Point(8, 28)
        Me.radio_comprobacion_simplificada_si.Name = "radio_comprobacion_simplificada_si"
        Me.radio_comprobacion_simplificada_si.Size = New System.Drawing.Size(328, 17)
        Me.radio_comprobacion_simplificada_si.TabIndex = 123
        Me.radio_comprobacion_simplificada_si.Tag = "1"
        Me.radio_comprobacion_simplificada_si.Text = "Si"
        ' 
        'radio_comprobacion_simplificada_no
        ' 
        Me.radio_comprobacion_simplificada_no.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_comprobacion_simplificada_no.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_comprobacion_simplificada_no.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_comprobacion_simplificada_no.Location = New System.Drawing.Point(8, 48)
        Me.radio_comprobacion_simplificada_no.Name = "radio_comprobacion_simplificada_no"
        Me.radio_comprobacion_simplificada_no.Size = New System.Drawing.Size(328, 17)
        Me.radio_comprobacion_simplificada_no.TabIndex = 122
        Me.radio_comprobacion_simplificada_no.Tag = "2"
        Me.radio_comprobacion_simplificada_no.Text = "No"
        ' 
        'radio_comprobacion_simplificada
        ' 
        Me.radio_comprobacion_simplificada.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_comprobacion_simplificada.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_comprobacion_simplificada.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_comprobacion_simplificada.Location = New System.Drawing.Point(16, 40)
        Me.radio_comprobacion_simplificada.Name = "radio_comprobacion_simplificada"
        Me.radio_comprobacion_simplificada.Size = New System.Drawing.Size(328, 17)
        Me.radio_comprobacion_simplificada.TabIndex = 1
        Me.radio_comprobacion_simplificada.Tag = "1"
        Me.radio_comprobacion_simplificada.Text = "Opción simplificada"
        ' 
        'radio_comprobacion_general
        ' 
        Me.radio_comprobacion_general.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_comprobacion_general.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_comprobacion_general.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_comprobacion_general.Location = New System.Drawing.Point(16, 8)
        Me.radio_comprobacion_general.Name = "radio_comprobacion_general"
        Me.radio_comprobacion_general.Size = New System.Drawing.Size(328, 17)
        Me.radio_comprobacion_general.TabIndex = 0
        Me.radio_comprobacion_general.Tag = "2"
        Me.radio_comprobacion_general.Text = "Opción general"
        ' 
        'Control_informacion_HE1_8
        ' 
        Me.Control_informacion_HE1_8.BackColor = System.Drawing.Color.White
        Me.Control_informacion_HE1_8.CorDeFondo = System.Drawing.Color.White
        Me.Control_informacion_HE1_8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_HE1_8.Location = New System.Drawing.Point(424, 4)
        Me.Control_informacion_HE1_8.Name = "Control_informacion_HE1_8"
        Me.Control_informacion_HE1_8.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_HE1_8.TabIndex = 136
        ' 
        'Label5
        ' 
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, (CType(0, Byte)))
        Me.Label5.Location = New System.Drawing.Point(12, 8)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(780, 28)
        Me.Label5.TabIndex = 120
        Me.Label5.Text = "Sección HE 1. Limitación de demanda energética"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ' 
        'lb_procedimiento_comprobacion
        ' 
        Me.lb_procedimiento_comprobacion.Location = New System.Drawing.Point(16, 44)
        Me.lb_procedimiento_comprobacion.Name = "lb_procedimiento_comprobacion"
        Me.lb_procedimiento_comprobacion.Size = New System.Drawing.Size(352, 24)
        Me.lb_procedimiento_comprobacion.TabIndex = 51
        Me.lb_procedimiento_comprobacion.Text = "¿Qué procedimiento de comprobación desea utilizar?"
        ' 
        'pnl_HE_Seccion1_3
        ' 
        Me.pnl_HE_Seccion1_3.Controls.Add(Me.lb_valor_permeabilidad_aire)
        Me.pnl_HE_Seccion1_3.Controls.Add(Me.Control_informacion_HE1_7)
        Me.pnl_HE_Seccion1_3.Controls.Add(Me.Control_informacion_HE1_6)
        Me.pnl_HE_Seccion1_3.Controls.Add(Me.Label4)
        Me.pnl_HE_Seccion1_3.Controls.Add(Me.TransPanel3)
        Me.pnl_HE_Seccion1_3.Controls.Add(Me.Label6)
        Me.pnl_HE_Seccion1_3.Controls.Add(Me.Label3)
        Me.pnl_HE_Seccion1_3.Controls.Add(Me.TransPanel4)
        Me.pnl_HE_Seccion1_3.Controls.Add(Me.Label2)
        Me.pnl_HE_Seccion1_3.Controls.Add(Me.Label1)
        Me.pnl_HE_Seccion1_3.Controls.Add(Me.TransPanel2)
        Me.pnl_HE_Seccion1_3.Controls.Add(Me.lb_titulo_HE1_3)
        Me.pnl_HE_Seccion1_3.Controls.Add(Me.lb_condensaciones)
        Me.pnl_HE_Seccion1_3.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.pnl_HE_Seccion1_3.Location = New System.Drawing.Point(16, 32)
        Me.pnl_HE_Seccion1_3.Name = "pnl_HE_Seccion1_3"
        Me.pnl_HE_Seccion1_3.Size = New System.Drawing.Size(808, 520)
        Me.pnl_HE_Seccion1_3.TabIndex = 444
        Me.pnl_HE_Seccion1_3.Visible = False
        ' 
        'lb_valor_permeabilidad_aire
        ' 
        Me.lb_valor_permeabilidad_aire.Location = New System.Drawing.Point(28, 428)
        Me.lb_valor_permeabilidad_aire.Name = "lb_valor_permeabilidad_aire"
        Me.lb_valor_permeabilidad_aire.Size = New System.Drawing.Size(620, 23)
        Me.lb_valor_permeabilidad_aire.TabIndex = 135
        ' 
        'Control_informacion_HE1_7
        ' 
        Me.Control_informacion_HE1_7.BackColor = System.Drawing.Color.White
        Me.Control_informacion_HE1_7.CorDeFondo = System.Drawing.Color.White
        Me.Control_informacion_HE1_7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_HE1_7.Location = New System.Drawing.Point(768, 276)
        Me.Control_informacion_HE1_7.Name = "Control_informacion_HE1_7"
        Me.Control_informacion_HE1_7.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_HE1_7.TabIndex = 134
        ' 
        'Control_informacion_HE1_6
        ' 
        Me.Control_informacion_HE1_6.BackColor = System.Drawing.Color.White
        Me.Control_informacion_HE1_6.CorDeFondo = System.Drawing.Color.White
        Me.Control_informacion_HE1_6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_HE1_6.Location = New System.Drawing.Point(768, 120)
        Me.Control_informacion_HE1_6.Name = "Control_informacion_HE1_6"
        Me.Control_informacion_HE1_6.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_HE1_6.TabIndex = 133
        ' 
        'Label4
        ' 
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, (CType(0, Byte)))
        Me.Label4.Location = New System.Drawing.Point(20, 380)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(280, 23)
        Me.Label4.TabIndex = 129
        Me.Label4.Text = "Permeabilidad al aire"
        ' 
        'TransPanel3
        ' 
        Me.TransPanel3.Controls.Add(Me.Groupb249)
        Me.TransPanel3.DATO10 = Nothing
        Me.TransPanel3.DATO11 = Nothing
        Me.TransPanel3.DATO11a = Nothing
        Me.TransPanel3.DATO12 = Nothing
        Me.TransPanel3.DATO3 = Nothing
        Me.TransPanel3.DATO8 = Nothing
        Me.TransPanel3.DATO9 = Nothing
        Me.TransPanel3.Location = New System.Drawing.Point(16, 448)
        Me.TransPanel3.Name = "TransPanel3"
        Me.TransPanel3.Size = New System.Drawing.Size(472, 60)
        Me.TransPanel3.TabIndex = 127
        ' 
        'Groupb249
        ' 
        Me.Groupb249.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb249.Controls.Add(Me.radio_permeabilidad_aire_no)
        Me.Groupb249.Controls.Add(Me.radio_permeabilidad_aire_si)
        Me.Groupb249.Location = New System.Drawing.Point(8, -4)
        Me.Groupb249.Name = "Groupb249"
        Me.Groupb249.Size = New System.Drawing.Size(364, 60)
        Me.Groupb249.TabIndex = 2
        Me.Groupb249.TabStop = False
        Me.Groupb249.Text = Nothing
        ' 
        'radio_permeabilidad_aire_no
        ' 
        Me.radio_permeabilidad_aire_no.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_permeabilidad_aire_no.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_permeabilidad_aire_no.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_permeabilidad_aire_no.Location = New System.Drawing.Point(12, 36)
        Me.radio_permeabilidad_aire_no.Name = "radio_permeabilidad_aire_no"
    End Sub
End Class
