Partial Public Class Form_DB_HE
    Inherits formulario_resx.form_resx

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar utilizando el Diseñador de Windows Forms. 
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_DB_HE))
        '
        'Groupb216
        '
        Me.Groupb216.BorderColor = System.Drawing.Color.FromArgb(CType(92, Byte), CType(120, Byte), CType(143, Byte))
        Me.Groupb216.Controls.Add(Me.Control_DB_HE_ficha_peches_tipos_envolvente_5elem_baja_carga1)
        Me.Groupb216.Controls.Add(Me.ctr_advertencia_baja_huecosE)
        Me.Groupb216.Controls.Add(Me.PictureBox36)
        Me.Groupb216.Controls.Add(Me.lb_Umedia_OcosE_baja_carga)
        Me.Groupb216.Controls.Add(Me.lb_Ulimite_OcosE_baja_carga)
        Me.Groupb216.Controls.Add(Me.Panel19)
        Me.Groupb216.Controls.Add(Me.Panel34)
        Me.Groupb216.Location = New System.Drawing.Point(8, 204)
        Me.Groupb216.Name = "Groupb216"
        Me.Groupb216.Size = New System.Drawing.Size(572, 160)
        Me.Groupb216.TabIndex = 225
        Me.Groupb216.TabStop = False
        Me.Groupb216.Text = Nothing
        '
        'Control_DB_HE_ficha_peches_tipos_envolvente_5elem_baja_carga1
        '
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_5elem_baja_carga1.arrayTiposPeches = New String() {"Huecos"}
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_5elem_baja_carga1.BackColor = System.Drawing.Color.White
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_5elem_baja_carga1.label_izda = True
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_5elem_baja_carga1.Location = New System.Drawing.Point(4, 16)
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_5elem_baja_carga1.Name = "Control_DB_HE_ficha_peches_tipos_envolvente_5elem_baja_carga1"
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_5elem_baja_carga1.PorcentaxeOcos = Nothing
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_5elem_baja_carga1.Size = New System.Drawing.Size(220, 140)
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_5elem_baja_carga1.TabIndex = 189
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_5elem_baja_carga1.TipoEnvolvente = Tipos_de_datos.Enumerados.Tipo_Paramento_Peche.Fachada_con_cámara
        '
        'ctr_advertencia_baja_huecosE
        '
        Me.ctr_advertencia_baja_huecosE.BackColor = System.Drawing.Color.White
        Me.ctr_advertencia_baja_huecosE.CorDeFondo = System.Drawing.Color.White
        Me.ctr_advertencia_baja_huecosE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ctr_advertencia_baja_huecosE.Location = New System.Drawing.Point(456, 84)
        Me.ctr_advertencia_baja_huecosE.mensaxe = "La transmitancia límite deberá ser mayor o igual a la transmitancia media"
        Me.ctr_advertencia_baja_huecosE.Name = "ctr_advertencia_baja_huecosE"
        Me.ctr_advertencia_baja_huecosE.Size = New System.Drawing.Size(24, 24)
        Me.ctr_advertencia_baja_huecosE.TabIndex = 222
        Me.ctr_advertencia_baja_huecosE.Visible = False
        '
        'PictureBox36
        '
        Me.PictureBox36.Image = CType(resources.GetObject("PictureBox36.Image"), System.Drawing.Image)
        Me.PictureBox36.Location = New System.Drawing.Point(504, 60)
        Me.PictureBox36.Name = "PictureBox36"
        Me.PictureBox36.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox36.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox36.TabIndex = 217
        Me.PictureBox36.TabStop = False
        '
        'lb_Umedia_OcosE_baja_carga
        '
        Me.lb_Umedia_OcosE_baja_carga.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lb_Umedia_OcosE_baja_carga.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Umedia_OcosE_baja_carga.Location = New System.Drawing.Point(456, 56)
        Me.lb_Umedia_OcosE_baja_carga.Name = "lb_Umedia_OcosE_baja_carga"
        Me.lb_Umedia_OcosE_baja_carga.Size = New System.Drawing.Size(44, 24)
        Me.lb_Umedia_OcosE_baja_carga.TabIndex = 179
        '
        'lb_Ulimite_OcosE_baja_carga
        '
        Me.lb_Ulimite_OcosE_baja_carga.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lb_Ulimite_OcosE_baja_carga.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Ulimite_OcosE_baja_carga.Location = New System.Drawing.Point(524, 56)
        Me.lb_Ulimite_OcosE_baja_carga.Name = "lb_Ulimite_OcosE_baja_carga"
        Me.lb_Ulimite_OcosE_baja_carga.Size = New System.Drawing.Size(44, 24)
        Me.lb_Ulimite_OcosE_baja_carga.TabIndex = 181
        '
        'Panel19
        '
        Me.Panel19.Controls.Add(Me.ccf_PorcentaxeOcos_baixa_E)
        Me.Panel19.Controls.Add(Me.Label71)
        Me.Panel19.Location = New System.Drawing.Point(224, 20)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(228, 132)
        Me.Panel19.TabIndex = 202
        '
        'ccf_PorcentaxeOcos_baixa_E
        '
        Me.ccf_PorcentaxeOcos_baixa_E.BorderColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ccf_PorcentaxeOcos_baixa_E.ButtonColor = System.Drawing.SystemColors.Control
        Me.ccf_PorcentaxeOcos_baixa_E.Items.AddRange(New Object() {"de 0% a  10%", "de 10% a  20%", "de 20% a  30%", "de 30% a  40%", "de 40% a  50%", "de 50% a  60%"})
        Me.ccf_PorcentaxeOcos_baixa_E.Location = New System.Drawing.Point(60, 100)
        Me.ccf_PorcentaxeOcos_baixa_E.Name = "ccf_PorcentaxeOcos_baixa_E"
        Me.ccf_PorcentaxeOcos_baixa_E.Size = New System.Drawing.Size(140, 24)
        Me.ccf_PorcentaxeOcos_baixa_E.TabIndex = 196
        '
        'Label71
        '
        Me.Label71.Location = New System.Drawing.Point(48, 80)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(156, 20)
        Me.Label71.TabIndex = 194
        Me.Label71.Text = "Porcentaje de huecos:"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel34
        '
        Me.Panel34.Controls.Add(Me.Label185)
        Me.Panel34.Controls.Add(Me.Label197)
        Me.Panel34.Controls.Add(Me.Label199)
        Me.Panel34.Controls.Add(Me.Label200)
        Me.Panel34.Location = New System.Drawing.Point(452, 28)
        Me.Panel34.Name = "Panel34"
        Me.Panel34.Size = New System.Drawing.Size(116, 28)
        Me.Panel34.TabIndex = 209
        '
        'Label185
        '
        Me.Label185.Font = New System.Drawing.Font("Tahoma", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label185.Location = New System.Drawing.Point(72, 4)
        Me.Label185.Name = "Label185"
        Me.Label185.Size = New System.Drawing.Size(16, 23)
        Me.Label185.TabIndex = 204
        Me.Label185.Tag = "U_media_limite"
        Me.Label185.Text = "U"
        '
        'Label197
        '
        Me.Label197.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label197.Location = New System.Drawing.Point(88, 8)
        Me.Label197.Name = "Label197"
        Me.Label197.Size = New System.Drawing.Size(32, 20)
        Me.Label197.TabIndex = 205
        Me.Label197.Tag = "U_media_limite"
        Me.Label197.Text = "Hlim"
        '
        'Label199
        '
        Me.Label199.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label199.Location = New System.Drawing.Point(24, 8)
        Me.Label199.Name = "Label199"
        Me.Label199.Size = New System.Drawing.Size(24, 20)
        Me.Label199.TabIndex = 203
        Me.Label199.Tag = "U_media_huecos_este"
        Me.Label199.Text = "Hm"
        '
        'Label200
        '
        Me.Label200.Font = New System.Drawing.Font("Tahoma", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label200.Location = New System.Drawing.Point(8, 4)
        Me.Label200.Name = "Label200"
        Me.Label200.Size = New System.Drawing.Size(14, 23)
        Me.Label200.TabIndex = 202
        Me.Label200.Tag = "U_media_huecos_este"
        Me.Label200.Text = "U"
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.White
        Me.Label25.Font = New System.Drawing.Font("Tahoma", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(20, 96)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(116, 16)
        Me.Label25.TabIndex = 158
        Me.Label25.Text = "Orientación N"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Groupb215
        '
        Me.Groupb215.BorderColor = System.Drawing.Color.FromArgb(CType(92, Byte), CType(120, Byte), CType(143, Byte))
        Me.Groupb215.Controls.Add(Me.Panel33)
        Me.Groupb215.Controls.Add(Me.Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga11)
        Me.Groupb215.Controls.Add(Me.lb_Ulimite_OcosN_baja_carga)
        Me.Groupb215.Controls.Add(Me.PictureBox35)
        Me.Groupb215.Controls.Add(Me.lb_Umedia_OcosN_baja_carga)
        Me.Groupb215.Controls.Add(Me.Panel21)
        Me.Groupb215.Controls.Add(Me.ctr_advertencia_baja_huecosN)
        Me.Groupb215.Location = New System.Drawing.Point(8, 96)
        Me.Groupb215.Name = "Groupb215"
        Me.Groupb215.Size = New System.Drawing.Size(572, 108)
        Me.Groupb215.TabIndex = 224
        Me.Groupb215.TabStop = False
        Me.Groupb215.Text = Nothing
        '
        'Panel33
        '
        Me.Panel33.Controls.Add(Me.Label181)
        Me.Panel33.Controls.Add(Me.Label182)
        Me.Panel33.Controls.Add(Me.Label183)
        Me.Panel33.Controls.Add(Me.Label184)
        Me.Panel33.Location = New System.Drawing.Point(452, 12)
        Me.Panel33.Name = "Panel33"
        Me.Panel33.Size = New System.Drawing.Size(116, 28)
        Me.Panel33.TabIndex = 208
        '
        'Label181
        '
        Me.Label181.Font = New System.Drawing.Font("Tahoma", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label181.Location = New System.Drawing.Point(72, 4)
        Me.Label181.Name = "Label181"
        Me.Label181.Size = New System.Drawing.Size(16, 23)
        Me.Label181.TabIndex = 204
        Me.Label181.Tag = "U_media_limite"
        Me.Label181.Text = "U"
        '
        'Label182
        '
        Me.Label182.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label182.Location = New System.Drawing.Point(88, 8)
        Me.Label182.Name = "Label182"
        Me.Label182.Size = New System.Drawing.Size(32, 16)
        Me.Label182.TabIndex = 205
        Me.Label182.Tag = "U_media_limite"
        Me.Label182.Text = "Hlim"
        '
        'Label183
        '
        Me.Label183.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label183.Location = New System.Drawing.Point(24, 8)
        Me.Label183.Name = "Label183"
        Me.Label183.Size = New System.Drawing.Size(24, 16)
        Me.Label183.TabIndex = 203
        Me.Label183.Tag = "U_media_huecos_norte"
        Me.Label183.Text = "Hm"
        '
        'Label184
        '
        Me.Label184.Font = New System.Drawing.Font("Tahoma", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label184.Location = New System.Drawing.Point(8, 4)
        Me.Label184.Name = "Label184"
        Me.Label184.Size = New System.Drawing.Size(14, 23)
        Me.Label184.TabIndex = 202
        Me.Label184.Tag = "U_media_huecos_norte"
        Me.Label184.Text = "U"
        '
        'Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga11
        '
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga11.arrayTiposPeches = New String() {"Huecos"}
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga11.BackColor = System.Drawing.Color.White
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga11.label_izda = True
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga11.Location = New System.Drawing.Point(4, 16)
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga11.Name = "Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga11"
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga11.PorcentaxeOcos = ""
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga11.Size = New System.Drawing.Size(220, 88)
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga11.TabIndex = 188
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga11.TipoEnvolvente = Tipos_de_datos.Enumerados.Tipo_Paramento_Peche.Lucernario_o_claraboya
        '
        'lb_Ulimite_OcosN_baja_carga
        '
        Me.lb_Ulimite_OcosN_baja_carga.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lb_Ulimite_OcosN_baja_carga.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Ulimite_OcosN_baja_carga.Location = New System.Drawing.Point(524, 40)
        Me.lb_Ulimite_OcosN_baja_carga.Name = "lb_Ulimite_OcosN_baja_carga"
        Me.lb_Ulimite_OcosN_baja_carga.Size = New System.Drawing.Size(44, 24)
        Me.lb_Ulimite_OcosN_baja_carga.TabIndex = 174
        '
        'PictureBox35
        '
        Me.PictureBox35.Image = CType(resources.GetObject("PictureBox35.Image"), System.Drawing.Image)
        Me.PictureBox35.Location = New System.Drawing.Point(504, 44)
        Me.PictureBox35.Name = "PictureBox35"
        Me.PictureBox35.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox35.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox35.TabIndex = 216
        Me.PictureBox35.TabStop = False
        '
        'lb_Umedia_OcosN_baja_carga
        '
        Me.lb_Umedia_OcosN_baja_carga.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lb_Umedia_OcosN_baja_carga.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Umedia_OcosN_baja_carga.Location = New System.Drawing.Point(456, 40)
        Me.lb_Umedia_OcosN_baja_carga.Name = "lb_Umedia_OcosN_baja_carga"
        Me.lb_Umedia_OcosN_baja_carga.Size = New System.Drawing.Size(44, 24)
        Me.lb_Umedia_OcosN_baja_carga.TabIndex = 173
        '
        'Panel21
        '
        Me.Panel21.Controls.Add(Me.ccf_PorcentaxeOcos_baixa_N)
        Me.Panel21.Controls.Add(Me.Label79)
        Me.Panel21.Location = New System.Drawing.Point(224, 16)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(228, 84)
        Me.Panel21.TabIndex = 204
        '
        'ccf_PorcentaxeOcos_baixa_N
        '
        Me.ccf_PorcentaxeOcos_baixa_N.BorderColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ccf_PorcentaxeOcos_baixa_N.ButtonColor = System.Drawing.SystemColors.Control
        Me.ccf_PorcentaxeOcos_baixa_N.Items.AddRange(New Object() {"de 0% a  10%", "de 10% a  20%", "de 20% a  30%", "de 30% a  40%", "de 40% a  50%", "de 50% a  60%"})
        Me.ccf_PorcentaxeOcos_baixa_N.Location = New System.Drawing.Point(60, 56)
        Me.ccf_PorcentaxeOcos_baixa_N.Name = "ccf_PorcentaxeOcos_baixa_N"
        Me.ccf_PorcentaxeOcos_baixa_N.Size = New System.Drawing.Size(140, 24)
        Me.ccf_PorcentaxeOcos_baixa_N.TabIndex = 196
        '
        'Label79
        '
        Me.Label79.Location = New System.Drawing.Point(48, 32)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(156, 20)
        Me.Label79.TabIndex = 194
        Me.Label79.Text = "Porcentaje de huecos:"
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ctr_advertencia_baja_huecosN
        '
        Me.ctr_advertencia_baja_huecosN.BackColor = System.Drawing.Color.White
        Me.ctr_advertencia_baja_huecosN.CorDeFondo = System.Drawing.Color.White
        Me.ctr_advertencia_baja_huecosN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ctr_advertencia_baja_huecosN.Location = New System.Drawing.Point(456, 68)
        Me.ctr_advertencia_baja_huecosN.mensaxe = "La transmitancia límite deberá ser mayor o igual a la transmitancia media"
        Me.ctr_advertencia_baja_huecosN.Name = "ctr_advertencia_baja_huecosN"
        Me.ctr_advertencia_baja_huecosN.Size = New System.Drawing.Size(24, 24)
        Me.ctr_advertencia_baja_huecosN.TabIndex = 221
        Me.ctr_advertencia_baja_huecosN.Visible = False
        '
        'Label61
        '
        Me.Label61.BackColor = System.Drawing.Color.White
        Me.Label61.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.Location = New System.Drawing.Point(16, 80)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(112, 16)
        Me.Label61.TabIndex = 149
        Me.Label61.Text = "Nome"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label62
        '
        Me.Label62.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.Location = New System.Drawing.Point(20, 64)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(448, 16)
        Me.Label62.TabIndex = 145
        Me.Label62.Text = "HUECOS."
        '
        'Label63
        '
        Me.Label63.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label63.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.Location = New System.Drawing.Point(12, 8)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(780, 28)
        Me.Label63.TabIndex = 120
        Me.Label63.Text = "Sección HE 1. Limitación de demanda energética"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label64
        '
        Me.Label64.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.Location = New System.Drawing.Point(16, 40)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(608, 24)
        Me.Label64.TabIndex = 51
        Me.Label64.Text = "Ficha justificativa de la opción simplificada . Zonas de baja carga térmica"
        '
        'Label66
        '
        Me.Label66.BackColor = System.Drawing.Color.White
        Me.Label66.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.Location = New System.Drawing.Point(132, 236)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(88, 80)
        Me.Label66.TabIndex = 127
        Me.Label66.Text = "Resultados"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label67
        '
        Me.Label67.BackColor = System.Drawing.Color.White
        Me.Label67.Font = New System.Drawing.Font("Tahoma", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.Location = New System.Drawing.Point(124, 80)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(104, 16)
        Me.Label67.TabIndex = 122
        Me.Label67.Text = "Tipos"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TPanel_Caracteristicas4
        '
        Me.TPanel_Caracteristicas4.Alto_fijo = 424
        Me.TPanel_Caracteristicas4.Ancho_fijo = 212
        Me.TPanel_Caracteristicas4.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_Caracteristicas4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TPanel_Caracteristicas4.Controls.Add(Me.Panel4)
        Me.TPanel_Caracteristicas4.Controls.Add(Me.Panel3)
        Me.TPanel_Caracteristicas4.DATO10 = Nothing
        Me.TPanel_Caracteristicas4.DATO11 = Nothing
        Me.TPanel_Caracteristicas4.DATO11a = Nothing
        Me.TPanel_Caracteristicas4.DATO12 = Nothing
        Me.TPanel_Caracteristicas4.DATO3 = Nothing
        Me.TPanel_Caracteristicas4.DATO8 = Nothing
        Me.TPanel_Caracteristicas4.DATO9 = Nothing
        Me.TPanel_Caracteristicas4.Location = New System.Drawing.Point(580, 104)
        Me.TPanel_Caracteristicas4.Name = "TPanel_Caracteristicas4"
        Me.TPanel_Caracteristicas4.Size = New System.Drawing.Size(212, 424)
        Me.TPanel_Caracteristicas4.TabIndex = 176
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.tbSumFactorSolarHuecosOtros)
        Me.Panel4.Controls.Add(Me.tbFactorSolarHuecosOtros)
        Me.Panel4.Controls.Add(Me.Label115)
        Me.Panel4.Controls.Add(Me.Label116)
        Me.Panel4.Controls.Add(Me.lb_nome_peche_4_baja)
        Me.Panel4.Controls.Add(Me.link_nome_peche_4_baja)
        Me.Panel4.Controls.Add(Me.tbSumTransmitanciasHuecosOtros)
        Me.Panel4.Controls.Add(Me.tbTransmitanciaHuecosOtros)
        Me.Panel4.Controls.Add(Me.Label104)
        Me.Panel4.Controls.Add(Me.Label105)
        Me.Panel4.Controls.Add(Me.Label106)
        Me.Panel4.Controls.Add(Me.Label107)
        Me.Panel4.Controls.Add(Me.tbAreaHuecosOtros)
        Me.Panel4.Location = New System.Drawing.Point(4, 28)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(204, 264)
        Me.Panel4.TabIndex = 128
        '
        'tbSumFactorSolarHuecosOtros
        '
        Me.tbSumFactorSolarHuecosOtros.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.tbSumFactorSolarHuecosOtros.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbSumFactorSolarHuecosOtros.Location = New System.Drawing.Point(112, 228)
        Me.tbSumFactorSolarHuecosOtros.Name = "tbSumFactorSolarHuecosOtros"
        Me.tbSumFactorSolarHuecosOtros.ReadOnly = True
        Me.tbSumFactorSolarHuecosOtros.Size = New System.Drawing.Size(88, 24)
        Me.tbSumFactorSolarHuecosOtros.TabIndex = 128
        Me.tbSumFactorSolarHuecosOtros.Text = ""
        '
        'tbFactorSolarHuecosOtros
        '
        Me.tbFactorSolarHuecosOtros.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.tbFactorSolarHuecosOtros.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbFactorSolarHuecosOtros.Location = New System.Drawing.Point(8, 228)
        Me.tbFactorSolarHuecosOtros.Name = "tbFactorSolarHuecosOtros"
        Me.tbFactorSolarHuecosOtros.ReadOnly = True
        Me.tbFactorSolarHuecosOtros.Size = New System.Drawing.Size(88, 24)
        Me.tbFactorSolarHuecosOtros.TabIndex = 127
        Me.tbFactorSolarHuecosOtros.Text = ""
        '
        'Label115
        '
        Me.Label115.BackColor = System.Drawing.Color.Transparent
        Me.Label115.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label115.Location = New System.Drawing.Point(116, 204)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(84, 24)
        Me.Label115.TabIndex = 130
        Me.Label115.Text = "A·F (m²)"
        Me.Label115.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label116
        '
        Me.Label116.BackColor = System.Drawing.Color.Transparent
        Me.Label116.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label116.Location = New System.Drawing.Point(12, 204)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(84, 20)
        Me.Label116.TabIndex = 129
        Me.Label116.Text = "F"
        Me.Label116.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb_nome_peche_4_baja
        '
        Me.lb_nome_peche_4_baja.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_nome_peche_4_baja.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_nome_peche_4_baja.Location = New System.Drawing.Point(4, 28)
        Me.lb_nome_peche_4_baja.Name = "lb_nome_peche_4_baja"
        Me.lb_nome_peche_4_baja.Size = New System.Drawing.Size(196, 52)
        Me.lb_nome_peche_4_baja.TabIndex = 22
        Me.ToolTip_peches.SetToolTip(Me.lb_nome_peche_4_baja, "Haga click para editar el cerramiento actual")
        '
        'link_nome_peche_4_baja
        '
        Me.link_nome_peche_4_baja.Location = New System.Drawing.Point(96, 8)
        Me.link_nome_peche_4_baja.Name = "link_nome_peche_4_baja"
        Me.link_nome_peche_4_baja.Size = New System.Drawing.Size(100, 16)
        Me.link_nome_peche_4_baja.TabIndex = 20
        Me.link_nome_peche_4_baja.TabStop = True
        Me.link_nome_peche_4_baja.Text = "Seleccionar"
        '
        'tbSumTransmitanciasHuecosOtros
        '
        Me.tbSumTransmitanciasHuecosOtros.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.tbSumTransmitanciasHuecosOtros.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbSumTransmitanciasHuecosOtros.Location = New System.Drawing.Point(112, 164)
        Me.tbSumTransmitanciasHuecosOtros.Name = "tbSumTransmitanciasHuecosOtros"
        Me.tbSumTransmitanciasHuecosOtros.ReadOnly = True
        Me.tbSumTransmitanciasHuecosOtros.Size = New System.Drawing.Size(88, 24)
        Me.tbSumTransmitanciasHuecosOtros.TabIndex = 19
        Me.tbSumTransmitanciasHuecosOtros.Text = ""
        '
        'tbTransmitanciaHuecosOtros
        '
        Me.tbTransmitanciaHuecosOtros.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.tbTransmitanciaHuecosOtros.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbTransmitanciaHuecosOtros.Location = New System.Drawing.Point(8, 164)
        Me.tbTransmitanciaHuecosOtros.Name = "tbTransmitanciaHuecosOtros"
        Me.tbTransmitanciaHuecosOtros.ReadOnly = True
        Me.tbTransmitanciaHuecosOtros.Size = New System.Drawing.Size(88, 24)
        Me.tbTransmitanciaHuecosOtros.TabIndex = 18
        Me.tbTransmitanciaHuecosOtros.Text = ""
        '
        'Label104
        '
        Me.Label104.BackColor = System.Drawing.Color.Transparent
        Me.Label104.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label104.Location = New System.Drawing.Point(116, 140)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(84, 24)
        Me.Label104.TabIndex = 126
        Me.Label104.Text = "A·U (W/ºK)"
        Me.Label104.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label105
        '
        Me.Label105.BackColor = System.Drawing.Color.Transparent
        Me.Label105.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label105.Location = New System.Drawing.Point(12, 140)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(84, 20)
        Me.Label105.TabIndex = 125
        Me.Label105.Text = "U"
        Me.Label105.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label106
        '
        Me.Label106.BackColor = System.Drawing.Color.Transparent
        Me.Label106.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label106.Location = New System.Drawing.Point(4, 4)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(96, 24)
        Me.Label106.TabIndex = 124
        Me.Label106.Text = "Cerramiento"
        Me.Label106.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label107
        '
        Me.Label107.BackColor = System.Drawing.Color.Transparent
        Me.Label107.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label107.Location = New System.Drawing.Point(8, 84)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(88, 24)
        Me.Label107.TabIndex = 123
        Me.Label107.Text = "A (m²)"
        Me.Label107.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tbAreaHuecosOtros
        '
        Me.tbAreaHuecosOtros.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbAreaHuecosOtros.Location = New System.Drawing.Point(8, 108)
        Me.tbAreaHuecosOtros.Name = "tbAreaHuecosOtros"
        Me.tbAreaHuecosOtros.Size = New System.Drawing.Size(88, 24)
        Me.tbAreaHuecosOtros.TabIndex = 17
        Me.tbAreaHuecosOtros.Text = ""
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.lb_nome_peche_4b_baja)
        Me.Panel3.Controls.Add(Me.link_nome_peche_4b_baja)
        Me.Panel3.Controls.Add(Me.tbSumTransmitanciasHuecosN)
        Me.Panel3.Controls.Add(Me.tbTransmitanciaHuecosN)
        Me.Panel3.Controls.Add(Me.Label44)
        Me.Panel3.Controls.Add(Me.Label100)
        Me.Panel3.Controls.Add(Me.Label101)
        Me.Panel3.Controls.Add(Me.Label102)
        Me.Panel3.Controls.Add(Me.tbAreaHuecosN)
        Me.Panel3.Location = New System.Drawing.Point(4, 28)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(204, 264)
        Me.Panel3.TabIndex = 127
        '
        'lb_nome_peche_4b_baja
        '
        Me.lb_nome_peche_4b_baja.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_nome_peche_4b_baja.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_nome_peche_4b_baja.Location = New System.Drawing.Point(4, 28)
        Me.lb_nome_peche_4b_baja.Name = "lb_nome_peche_4b_baja"
        Me.lb_nome_peche_4b_baja.Size = New System.Drawing.Size(196, 52)
        Me.lb_nome_peche_4b_baja.TabIndex = 22
        Me.ToolTip_peches.SetToolTip(Me.lb_nome_peche_4b_baja, "Haga click para editar el cerramiento actual")
        '
        'link_nome_peche_4b_baja
        '
        Me.link_nome_peche_4b_baja.Location = New System.Drawing.Point(96, 8)
        Me.link_nome_peche_4b_baja.Name = "link_nome_peche_4b_baja"
        Me.link_nome_peche_4b_baja.Size = New System.Drawing.Size(100, 16)
        Me.link_nome_peche_4b_baja.TabIndex = 20
        Me.link_nome_peche_4b_baja.TabStop = True
        Me.link_nome_peche_4b_baja.Text = "Seleccionar"
        '
        'tbSumTransmitanciasHuecosN
        '
        Me.tbSumTransmitanciasHuecosN.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.tbSumTransmitanciasHuecosN.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbSumTransmitanciasHuecosN.Location = New System.Drawing.Point(4, 220)
        Me.tbSumTransmitanciasHuecosN.Name = "tbSumTransmitanciasHuecosN"
        Me.tbSumTransmitanciasHuecosN.ReadOnly = True
        Me.tbSumTransmitanciasHuecosN.Size = New System.Drawing.Size(88, 24)
        Me.tbSumTransmitanciasHuecosN.TabIndex = 19
        Me.tbSumTransmitanciasHuecosN.Text = ""
        '
        'tbTransmitanciaHuecosN
        '
        Me.tbTransmitanciaHuecosN.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.tbTransmitanciaHuecosN.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbTransmitanciaHuecosN.Location = New System.Drawing.Point(4, 164)
        Me.tbTransmitanciaHuecosN.Name = "tbTransmitanciaHuecosN"
        Me.tbTransmitanciaHuecosN.ReadOnly = True
        Me.tbTransmitanciaHuecosN.Size = New System.Drawing.Size(88, 24)
        Me.tbTransmitanciaHuecosN.TabIndex = 18
        Me.tbTransmitanciaHuecosN.Text = ""
        '
        'Label44
        '
        Me.Label44.BackColor = System.Drawing.Color.Transparent
        Me.Label44.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(8, 196)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(88, 24)
        Me.Label44.TabIndex = 126
        Me.Label44.Text = "A·U (W/ºK)"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label100
        '
        Me.Label100.BackColor = System.Drawing.Color.Transparent
        Me.Label100.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label100.Location = New System.Drawing.Point(4, 140)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(100, 20)
        Me.Label100.TabIndex = 125
        Me.Label100.Text = "U (W/m²ºK)"
        Me.Label100.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label101
        '
        Me.Label101.BackColor = System.Drawing.Color.Transparent
        Me.Label101.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label101.Location = New System.Drawing.Point(4, 4)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(96, 24)
        Me.Label101.TabIndex = 124
        Me.Label101.Text = "Cerramiento"
        Me.Label101.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label102
        '
        Me.Label102.BackColor = System.Drawing.Color.Transparent
        Me.Label102.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label102.Location = New System.Drawing.Point(4, 84)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(88, 24)
        Me.Label102.TabIndex = 123
        Me.Label102.Text = "A (m²)"
        Me.Label102.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tbAreaHuecosN
        '
        Me.tbAreaHuecosN.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbAreaHuecosN.Location = New System.Drawing.Point(4, 108)
        Me.tbAreaHuecosN.Name = "tbAreaHuecosN"
        Me.tbAreaHuecosN.Size = New System.Drawing.Size(88, 24)
        Me.tbAreaHuecosN.TabIndex = 17
        Me.tbAreaHuecosN.Text = ""
        Me.tbAreaHuecosN.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'pnl_HE_Seccion1_7
        '
        Me.pnl_HE_Seccion1_7.Controls.Add(Me.Label22)
        Me.pnl_HE_Seccion1_7.Controls.Add(Me.Groupb226)
        Me.pnl_HE_Seccion1_7.Controls.Add(Me.Label21)
        Me.pnl_HE_Seccion1_7.Controls.Add(Me.Groupb225)
        Me.pnl_HE_Seccion1_7.Controls.Add(Me.Label24)
        Me.pnl_HE_Seccion1_7.Controls.Add(Me.Groupb224)
        Me.pnl_HE_Seccion1_7.Controls.Add(Me.Label405)
        Me.pnl_HE_Seccion1_7.Controls.Add(Me.TPanel_Caracteristicas3)
        Me.pnl_HE_Seccion1_7.Controls.Add(Me.Label23)
        Me.pnl_HE_Seccion1_7.Controls.Add(Me.Label26)
        Me.pnl_HE_Seccion1_7.Controls.Add(Me.Label29)
        Me.pnl_HE_Seccion1_7.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.pnl_HE_Seccion1_7.Location = New System.Drawing.Point(16, 32)
        Me.pnl_HE_Seccion1_7.Name = "pnl_HE_Seccion1_7"
        Me.pnl_HE_Seccion1_7.Size = New System.Drawing.Size(808, 524)
        Me.pnl_HE_Seccion1_7.TabIndex = 448
        Me.pnl_HE_Seccion1_7.Visible = False
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(18, 360)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(328, 18)
        Me.Label22.TabIndex = 153
        Me.Label22.Text = "LUCERNARIOS (factor solar modificado medio)"
        '
        'Groupb226
        '
        Me.Groupb226.BorderColor = System.Drawing.Color.FromArgb(CType(92, Byte), CType(120, Byte), CType(143, Byte))
        Me.Groupb226.Controls.Add(Me.lb_Umedia_Lucernario_baja_carga)
        Me.Groupb226.Controls.Add(Me.lb_Ulimite_Lucernario_baja_carga)
        Me.Groupb226.Controls.Add(Me.Panel32)
        Me.Groupb226.Controls.Add(Me.PictureBox32)
        Me.Groupb226.Controls.Add(Me.ctr_advertencia_baja_lucernarios)
        Me.Groupb226.Controls.Add(Me.Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga10)
        Me.Groupb226.Location = New System.Drawing.Point(8, 362)
        Me.Groupb226.Name = "Groupb226"
        Me.Groupb226.Size = New System.Drawing.Size(576, 106)
        Me.Groupb226.TabIndex = 226
        Me.Groupb226.TabStop = False
        Me.Groupb226.Text = Nothing
        '
        'lb_Umedia_Lucernario_baja_carga
        '
        Me.lb_Umedia_Lucernario_baja_carga.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lb_Umedia_Lucernario_baja_carga.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Umedia_Lucernario_baja_carga.Location = New System.Drawing.Point(456, 38)
        Me.lb_Umedia_Lucernario_baja_carga.Name = "lb_Umedia_Lucernario_baja_carga"
        Me.lb_Umedia_Lucernario_baja_carga.Size = New System.Drawing.Size(44, 24)
        Me.lb_Umedia_Lucernario_baja_carga.TabIndex = 174
        '
        'lb_Ulimite_Lucernario_baja_carga
        '
        Me.lb_Ulimite_Lucernario_baja_carga.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lb_Ulimite_Lucernario_baja_carga.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Ulimite_Lucernario_baja_carga.Location = New System.Drawing.Point(524, 38)
        Me.lb_Ulimite_Lucernario_baja_carga.Name = "lb_Ulimite_Lucernario_baja_carga"
        Me.lb_Ulimite_Lucernario_baja_carga.Size = New System.Drawing.Size(44, 24)
        Me.lb_Ulimite_Lucernario_baja_carga.TabIndex = 175
        '
        'Panel32
        '
        Me.Panel32.Controls.Add(Me.Label177)
        Me.Panel32.Controls.Add(Me.Label178)
        Me.Panel32.Controls.Add(Me.Label179)
        Me.Panel32.Controls.Add(Me.Label180)
        Me.Panel32.Location = New System.Drawing.Point(454, 10)
        Me.Panel32.Name = "Panel32"
        Me.Panel32.Size = New System.Drawing.Size(116, 28)
        Me.Panel32.TabIndex = 208
        '
        'Label177
        '
        Me.Label177.Font = New System.Drawing.Font("Tahoma", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label177.Location = New System.Drawing.Point(72, 5)
        Me.Label177.Name = "Label177"
    End Sub

End Class
