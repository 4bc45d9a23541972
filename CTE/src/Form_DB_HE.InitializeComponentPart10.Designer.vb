Partial Public Class Form_DB_HE
    Inherits formulario_resx.form_resx

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_DB_HE))
        Me.Label134.Text = "U"
        Me.Label135.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label135.Location = New System.Drawing.Point(88, 8)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(32, 20)
        Me.Label135.TabIndex = 205
        Me.Label135.Tag = "U_media_limite"
        Me.Label135.Text = "Mlim"
        Me.Label136.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label136.Location = New System.Drawing.Point(20, 8)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(24, 20)
        Me.Label136.TabIndex = 203
        Me.Label136.Tag = "U_media_muros_sur"
        Me.Label136.Text = "Mm"
        Me.Label137.Font = New System.Drawing.Font("Tahoma", 11.25!, CType(System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline, System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label137.Location = New System.Drawing.Point(8, 5)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(14, 23)
        Me.Label137.TabIndex = 202
        Me.Label137.Tag = "U_media_muros_sur"
        Me.Label137.Text = "U"
        Me.Label49.BackColor = System.Drawing.Color.White
        Me.Label49.Font = New System.Drawing.Font("Tahoma", 9.75!, CType(System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline, System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(20, 212)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(124, 16)
        Me.Label49.TabIndex = 154
        Me.Label49.Text = "Orientación E"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Groupb212.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb212.Controls.Add(Me.Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga2)
        Me.Groupb212.Controls.Add(Me.ctr_advertencia_baja_murosE)
        Me.Groupb212.Controls.Add(Me.lb_Umedia_murosE_baja_carga)
        Me.Groupb212.Controls.Add(Me.PictureBox27)
        Me.Groupb212.Controls.Add(Me.lb_Ulimite_murosE_baja_carga)
        Me.Groupb212.Controls.Add(Me.Panel24)
        Me.Groupb212.Location = New System.Drawing.Point(8, 212)
        Me.Groupb212.Name = "Groupb212"
        Me.Groupb212.Size = New System.Drawing.Size(580, 108)
        Me.Groupb212.TabIndex = 225
        Me.Groupb212.TabStop = False
        Me.Groupb212.Text = Nothing
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga2.arrayTiposPeches = New String() {"Muro en contacto con el aire", "Muro en contacto con espacios no habitables", "Puente térmico (contorno de huecos > 0.5 m²)", "Puente térmico (pilares en fachada > 0.5 m²)", "Puente térmico (caja de persianas > 0.5 m²)"}
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga2.BackColor = System.Drawing.Color.White
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga2.label_izda = False
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga2.Location = New System.Drawing.Point(4, 16)
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga2.Name = "Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga2"
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga2.PorcentaxeOcos = ""
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga2.Size = New System.Drawing.Size(452, 88)
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga2.TabIndex = 175
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga2.TipoEnvolvente = Tipos_de_datos.Enumerados.Tipo_Paramento_Peche.Muro_exterior
        Me.ctr_advertencia_baja_murosE.BackColor = System.Drawing.Color.White
        Me.ctr_advertencia_baja_murosE.CorDeFondo = System.Drawing.Color.White
        Me.ctr_advertencia_baja_murosE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ctr_advertencia_baja_murosE.Location = New System.Drawing.Point(460, 72)
        Me.ctr_advertencia_baja_murosE.mensaxe = "La transmitancia límite deberá ser mayor o igual a la transmitancia media"
        Me.ctr_advertencia_baja_murosE.Name = "ctr_advertencia_baja_murosE"
        Me.ctr_advertencia_baja_murosE.Size = New System.Drawing.Size(24, 24)
        Me.ctr_advertencia_baja_murosE.TabIndex = 221
        Me.ctr_advertencia_baja_murosE.Visible = False
        Me.lb_Umedia_murosE_baja_carga.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lb_Umedia_murosE_baja_carga.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Umedia_murosE_baja_carga.Location = New System.Drawing.Point(456, 48)
        Me.lb_Umedia_murosE_baja_carga.Name = "lb_Umedia_murosE_baja_carga"
        Me.lb_Umedia_murosE_baja_carga.Size = New System.Drawing.Size(44, 24)
        Me.lb_Umedia_murosE_baja_carga.TabIndex = 166
        Me.PictureBox27.Image = CType(resources.GetObject("PictureBox27.Image"), System.Drawing.Image)
        Me.PictureBox27.Location = New System.Drawing.Point(504, 48)
        Me.PictureBox27.Name = "PictureBox27"
        Me.PictureBox27.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox27.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox27.TabIndex = 218
        Me.PictureBox27.TabStop = False
        Me.lb_Ulimite_murosE_baja_carga.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lb_Ulimite_murosE_baja_carga.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Ulimite_murosE_baja_carga.Location = New System.Drawing.Point(524, 48)
        Me.lb_Ulimite_murosE_baja_carga.Name = "lb_Ulimite_murosE_baja_carga"
        Me.lb_Ulimite_murosE_baja_carga.Size = New System.Drawing.Size(44, 24)
        Me.lb_Ulimite_murosE_baja_carga.TabIndex = 167
        Me.Panel24.Controls.Add(Me.Label89)
        Me.Panel24.Controls.Add(Me.Label108)
        Me.Panel24.Controls.Add(Me.Label110)
        Me.Panel24.Controls.Add(Me.Label112)
        Me.Panel24.Location = New System.Drawing.Point(456, 16)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(116, 28)
        Me.Panel24.TabIndex = 203
        Me.Label89.Font = New System.Drawing.Font("Tahoma", 11.25!, CType(System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline, System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label89.Location = New System.Drawing.Point(72, 5)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(16, 23)
        Me.Label89.TabIndex = 204
        Me.Label89.Tag = "U_media_limite"
        Me.Label89.Text = "U"
        Me.Label108.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label108.Location = New System.Drawing.Point(88, 8)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(32, 20)
        Me.Label108.TabIndex = 205
        Me.Label108.Tag = "U_media_limite"
        Me.Label108.Text = "Mlim"
        Me.Label110.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label110.Location = New System.Drawing.Point(24, 8)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(24, 20)
        Me.Label110.TabIndex = 203
        Me.Label110.Tag = "U_media_muros_este"
        Me.Label110.Text = "Mm"
        Me.Label112.Font = New System.Drawing.Font("Tahoma", 11.25!, CType(System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline, System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label112.Location = New System.Drawing.Point(8, 5)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(14, 23)
        Me.Label112.TabIndex = 202
        Me.Label112.Tag = "U_media_muros_este"
        Me.Label112.Text = "U"
        Me.Label46.BackColor = System.Drawing.Color.White
        Me.Label46.Font = New System.Drawing.Font("Tahoma", 9.75!, CType(System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline, System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(20, 108)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(124, 16)
        Me.Label46.TabIndex = 152
        Me.Label46.Text = "Orientación N"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TPanel_Caracteristicas1.Alto_fijo = 416
        Me.TPanel_Caracteristicas1.Ancho_fijo = 212
        Me.TPanel_Caracteristicas1.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_Caracteristicas1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TPanel_Caracteristicas1.Controls.Add(Me.lb_nome_peche_1_baja)
        Me.TPanel_Caracteristicas1.Controls.Add(Me.link_nome_peche_1_baja)
        Me.TPanel_Caracteristicas1.Controls.Add(Me.tbSumTransmitancias)
        Me.TPanel_Caracteristicas1.Controls.Add(Me.tbTransmitancia)
        Me.TPanel_Caracteristicas1.Controls.Add(Me.tbArea)
        Me.TPanel_Caracteristicas1.Controls.Add(Me.Label12)
        Me.TPanel_Caracteristicas1.Controls.Add(Me.Label13)
        Me.TPanel_Caracteristicas1.Controls.Add(Me.Label17)
        Me.TPanel_Caracteristicas1.Controls.Add(Me.Label18)
        Me.TPanel_Caracteristicas1.DATO10 = Nothing
        Me.TPanel_Caracteristicas1.DATO11 = Nothing
        Me.TPanel_Caracteristicas1.DATO11a = Nothing
        Me.TPanel_Caracteristicas1.DATO12 = Nothing
        Me.TPanel_Caracteristicas1.DATO3 = Nothing
        Me.TPanel_Caracteristicas1.DATO8 = Nothing
        Me.TPanel_Caracteristicas1.DATO9 = Nothing
        Me.TPanel_Caracteristicas1.Location = New System.Drawing.Point(588, 116)
        Me.TPanel_Caracteristicas1.Name = "TPanel_Caracteristicas1"
        Me.TPanel_Caracteristicas1.Size = New System.Drawing.Size(212, 416)
        Me.TPanel_Caracteristicas1.TabIndex = 161
        Me.lb_nome_peche_1_baja.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_nome_peche_1_baja.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_nome_peche_1_baja.Location = New System.Drawing.Point(8, 28)
        Me.lb_nome_peche_1_baja.Name = "lb_nome_peche_1_baja"
        Me.lb_nome_peche_1_baja.Size = New System.Drawing.Size(196, 76)
        Me.lb_nome_peche_1_baja.TabIndex = 22
        Me.ToolTip_peches.SetToolTip(Me.lb_nome_peche_1_baja, "Haga click para editar el cerramiento actual")
        Me.link_nome_peche_1_baja.Location = New System.Drawing.Point(104, 4)
        Me.link_nome_peche_1_baja.Name = "link_nome_peche_1_baja"
        Me.link_nome_peche_1_baja.Size = New System.Drawing.Size(100, 20)
        Me.link_nome_peche_1_baja.TabIndex = 20
        Me.link_nome_peche_1_baja.TabStop = True
        Me.link_nome_peche_1_baja.Text = "Seleccionar"
        Me.link_nome_peche_1_baja.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.tbSumTransmitancias.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.tbSumTransmitancias.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbSumTransmitancias.Location = New System.Drawing.Point(8, 248)
        Me.tbSumTransmitancias.Name = "tbSumTransmitancias"
        Me.tbSumTransmitancias.ReadOnly = True
        Me.tbSumTransmitancias.Size = New System.Drawing.Size(88, 24)
        Me.tbSumTransmitancias.TabIndex = 19
        Me.tbSumTransmitancias.Text = ""
        Me.tbTransmitancia.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.tbTransmitancia.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbTransmitancia.Location = New System.Drawing.Point(8, 192)
        Me.tbTransmitancia.Name = "tbTransmitancia"
        Me.tbTransmitancia.ReadOnly = True
        Me.tbTransmitancia.Size = New System.Drawing.Size(88, 24)
        Me.tbTransmitancia.TabIndex = 18
        Me.tbTransmitancia.Text = ""
        Me.tbArea.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbArea.Location = New System.Drawing.Point(8, 136)
        Me.tbArea.Name = "tbArea"
        Me.tbArea.Size = New System.Drawing.Size(88, 24)
        Me.tbArea.TabIndex = 17
        Me.tbArea.Text = ""
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(8, 112)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(88, 24)
        Me.Label12.TabIndex = 123
        Me.Label12.Text = "A (m²)"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(8, 4)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(96, 24)
        Me.Label13.TabIndex = 124
        Me.Label13.Text = "Cerramiento"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(-4, 168)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(104, 20)
        Me.Label17.TabIndex = 125
        Me.Label17.Text = "U (W/m²ºK)"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(12, 224)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(88, 24)
        Me.Label18.TabIndex = 126
        Me.Label18.Text = "A·U (W/ºK)"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label50.BackColor = System.Drawing.Color.White
        Me.Label50.Font = New System.Drawing.Font("Tahoma", 9.75!, CType(System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline, System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(20, 320)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(120, 16)
        Me.Label50.TabIndex = 155
        Me.Label50.Text = "Orientación O"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(36, 84)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(88, 24)
        Me.Label8.TabIndex = 153
        Me.Label8.Text = "Nome"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label36.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(20, 60)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(448, 24)
        Me.Label36.TabIndex = 144
        Me.Label36.Text = "MUROS. "
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(12, 8)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(780, 28)
        Me.Label9.TabIndex = 120
        Me.Label9.Text = "Sección HE 1. Limitación de demanda energética"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(16, 40)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(676, 24)
        Me.Label10.TabIndex = 51
        Me.Label10.Text = "Ficha justificativa de la opción simplificada . Zonas de baja carga térmica"
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 9.75!, CType(System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline, System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(252, 84)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(96, 24)
        Me.Label11.TabIndex = 122
        Me.Label11.Text = "Tipos"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Groupb211.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb211.Controls.Add(Me.Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga1)
        Me.Groupb211.Controls.Add(Me.lb_Ulimite_murosN_baja_carga)
        Me.Groupb211.Controls.Add(Me.ctr_advertencia_baja_murosN)
        Me.Groupb211.Controls.Add(Me.Panel23)
        Me.Groupb211.Controls.Add(Me.PictureBox28)
        Me.Groupb211.Controls.Add(Me.lb_Umedia_murosN_baja_carga)
        Me.Groupb211.Location = New System.Drawing.Point(8, 108)
        Me.Groupb211.Name = "Groupb211"
        Me.Groupb211.Size = New System.Drawing.Size(580, 104)
        Me.Groupb211.TabIndex = 224
        Me.Groupb211.TabStop = False
        Me.Groupb211.Text = Nothing
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga1.arrayTiposPeches = New String() {"Muro en contacto con el aire", "Muro en contacto con espacios no habitables", "Puente térmico (contorno de huecos > 0.5 m²)", "Puente térmico (pilares en fachada > 0.5 m²)", "Puente térmico (caja de persianas > 0.5 m²)"}
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga1.BackColor = System.Drawing.Color.White
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga1.label_izda = False
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga1.Location = New System.Drawing.Point(4, 16)
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga1.Name = "Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga1"
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga1.PorcentaxeOcos = ""
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga1.Size = New System.Drawing.Size(452, 84)
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga1.TabIndex = 174
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga1.TipoEnvolvente = Tipos_de_datos.Enumerados.Tipo_Paramento_Peche.Muro_en_contacto_espacio_non_habitable_ven
        Me.lb_Ulimite_murosN_baja_carga.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lb_Ulimite_murosN_baja_carga.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Ulimite_murosN_baja_carga.Location = New System.Drawing.Point(528, 44)
        Me.lb_Ulimite_murosN_baja_carga.Name = "lb_Ulimite_murosN_baja_carga"
        Me.lb_Ulimite_murosN_baja_carga.Size = New System.Drawing.Size(44, 24)
        Me.lb_Ulimite_murosN_baja_carga.TabIndex = 10
        Me.ctr_advertencia_baja_murosN.BackColor = System.Drawing.Color.White
        Me.ctr_advertencia_baja_murosN.CorDeFondo = System.Drawing.Color.White
        Me.ctr_advertencia_baja_murosN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ctr_advertencia_baja_murosN.Location = New System.Drawing.Point(464, 72)
        Me.ctr_advertencia_baja_murosN.mensaxe = "La transmitancia límite deberá ser mayor o igual a la transmitancia media"
        Me.ctr_advertencia_baja_murosN.Name = "ctr_advertencia_baja_murosN"
        Me.ctr_advertencia_baja_murosN.Size = New System.Drawing.Size(24, 24)
        Me.ctr_advertencia_baja_murosN.TabIndex = 220
        Me.ctr_advertencia_baja_murosN.Visible = False
        Me.Panel23.Controls.Add(Me.Label82)
        Me.Panel23.Controls.Add(Me.Label84)
        Me.Panel23.Controls.Add(Me.Label85)
        Me.Panel23.Controls.Add(Me.Label87)
        Me.Panel23.Location = New System.Drawing.Point(460, 16)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(116, 28)
        Me.Panel23.TabIndex = 202
        Me.Label82.Font = New System.Drawing.Font("Tahoma", 11.25!, CType(System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline, System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.Location = New System.Drawing.Point(72, 5)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(16, 23)
        Me.Label82.TabIndex = 204
        Me.Label82.Tag = "U_media_limite"
        Me.Label82.Text = "U"
        Me.Label84.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.Location = New System.Drawing.Point(88, 8)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(32, 20)
        Me.Label84.TabIndex = 205
        Me.Label84.Tag = "U_media_limite"
        Me.Label84.Text = "Mlim"
        Me.Label85.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.Location = New System.Drawing.Point(20, 8)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(24, 20)
        Me.Label85.TabIndex = 203
        Me.Label85.Tag = "U_media_muros_norte"
        Me.Label85.Text = "Mm"
        Me.Label87.Font = New System.Drawing.Font("Tahoma", 11.25!, CType(System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline, System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label87.Location = New System.Drawing.Point(8, 5)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(14, 23)
        Me.Label87.TabIndex = 202
        Me.Label87.Tag = "U_media_muros_norte"
        Me.Label87.Text = "U"
        Me.PictureBox28.Image = CType(resources.GetObject("PictureBox28.Image"), System.Drawing.Image)
        Me.PictureBox28.Location = New System.Drawing.Point(508, 48)
        Me.PictureBox28.Name = "PictureBox28"
        Me.PictureBox28.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox28.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox28.TabIndex = 219
        Me.PictureBox28.TabStop = False
        Me.lb_Umedia_murosN_baja_carga.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lb_Umedia_murosN_baja_carga.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Umedia_murosN_baja_carga.Location = New System.Drawing.Point(460, 44)
        Me.lb_Umedia_murosN_baja_carga.Name = "lb_Umedia_murosN_baja_carga"
        Me.lb_Umedia_murosN_baja_carga.Size = New System.Drawing.Size(44, 24)
        Me.lb_Umedia_murosN_baja_carga.TabIndex = 9
        Me.Groupb213.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb213.Controls.Add(Me.ctr_advertencia_baja_murosO)
        Me.Groupb213.Controls.Add(Me.Panel25)
        Me.Groupb213.Controls.Add(Me.lb_Umedia_murosO_baja_carga)
        Me.Groupb213.Controls.Add(Me.Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga3)
        Me.Groupb213.Controls.Add(Me.PictureBox26)
        Me.Groupb213.Controls.Add(Me.lb_Ulimite_murosO_baja_carga)
        Me.Groupb213.Location = New System.Drawing.Point(8, 320)
        Me.Groupb213.Name = "Groupb213"
        Me.Groupb213.Size = New System.Drawing.Size(580, 104)
        Me.Groupb213.TabIndex = 226
        Me.Groupb213.TabStop = False
        Me.Groupb213.Text = Nothing
        Me.ctr_advertencia_baja_murosO.BackColor = System.Drawing.Color.White
        Me.ctr_advertencia_baja_murosO.CorDeFondo = System.Drawing.Color.White
        Me.ctr_advertencia_baja_murosO.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ctr_advertencia_baja_murosO.Location = New System.Drawing.Point(460, 72)
        Me.ctr_advertencia_baja_murosO.mensaxe = "La transmitancia límite deberá ser mayor o igual a la transmitancia media"
        Me.ctr_advertencia_baja_murosO.Name = "ctr_advertencia_baja_murosO"
        Me.ctr_advertencia_baja_murosO.Size = New System.Drawing.Size(24, 24)
        Me.ctr_advertencia_baja_murosO.TabIndex = 222
        Me.ctr_advertencia_baja_murosO.Visible = False
        Me.Panel25.Controls.Add(Me.Label113)
        Me.Panel25.Controls.Add(Me.Label131)
        Me.Panel25.Controls.Add(Me.Label132)
        Me.Panel25.Controls.Add(Me.Label133)
        Me.Panel25.Location = New System.Drawing.Point(456, 16)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Size = New System.Drawing.Size(116, 28)
        Me.Panel25.TabIndex = 204
        Me.Label113.Font = New System.Drawing.Font("Tahoma", 11.25!, CType(System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline, System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label113.Location = New System.Drawing.Point(72, 5)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(16, 23)
        Me.Label113.TabIndex = 204
        Me.Label113.Tag = "U_media_limite"
        Me.Label113.Text = "U"
        Me.Label131.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label131.Location = New System.Drawing.Point(88, 8)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(32, 20)
        Me.Label131.TabIndex = 205
        Me.Label131.Tag = "U_media_limite"
        Me.Label131.Text = "Mlim"
        Me.Label132.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label132.Location = New System.Drawing.Point(24, 8)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(24, 20)
        Me.Label132.TabIndex = 203
        Me.Label132.Tag = "U_media_muros_oeste"
        Me.Label132.Text = "Mm"
        Me.Label133.Font = New System.Drawing.Font("Tahoma", 11.25!, CType(System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline, System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label133.Location = New System.Drawing.Point(8, 5)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(14, 23)
        Me.Label133.TabIndex = 202
        Me.Label133.Tag = "U_media_muros_oeste"
        Me.Label133.Text = "U"
        Me.lb_Umedia_murosO_baja_carga.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lb_Umedia_murosO_baja_carga.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Umedia_murosO_baja_carga.Location = New System.Drawing.Point(460, 44)
        Me.lb_Umedia_murosO_baja_carga.Name = "lb_Umedia_murosO_baja_carga"
        Me.lb_Umedia_murosO_baja_carga.Size = New System.Drawing.Size(44, 24)
        Me.lb_Umedia_murosO_baja_carga.TabIndex = 169
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga3.arrayTiposPeches = New String() {"Muro en contacto con el aire", "Muro en contacto con espacios no habitables", "Puente térmico (contorno de huecos > 0.5 m²)", "Puente térmico (pilares en fachada > 0.5 m²)", "Puente térmico (caja de persianas > 0.5 m²)"}
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga3.BackColor = System.Drawing.Color.White
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga3.label_izda = False
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga3.Location = New System.Drawing.Point(4, 16)
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga3.Name = "Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga3"
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga3.PorcentaxeOcos = ""
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga3.Size = New System.Drawing.Size(452, 84)
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga3.TabIndex = 176
        Me.Control_DB_HE_ficha_peches_tipos_envolvente_baja_carga3.TipoEnvolvente = Tipos_de_datos.Enumerados.Tipo_Paramento_Peche.Muro_con_espacio_non_habitable
        Me.PictureBox26.Image = CType(resources.GetObject("PictureBox26.Image"), System.Drawing.Image)
        Me.PictureBox26.Location = New System.Drawing.Point(504, 48)
        Me.PictureBox26.Name = "PictureBox26"
        Me.PictureBox26.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox26.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox26.TabIndex = 217
        Me.PictureBox26.TabStop = False
        Me.lb_Ulimite_murosO_baja_carga.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lb_Ulimite_murosO_baja_carga.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Ulimite_murosO_baja_carga.Location = New System.Drawing.Point(528, 44)
        Me.lb_Ulimite_murosO_baja_carga.Name = "lb_Ulimite_murosO_baja_carga"
        Me.lb_Ulimite_murosO_baja_carga.Size = New System.Drawing.Size(44, 24)
        Me.lb_Ulimite_murosO_baja_carga.TabIndex = 170
        Me.pnl_HE_Seccion4_46.Controls.Add(Me.Groupb143)
        Me.pnl_HE_Seccion4_46.Controls.Add(Me.Groupb120)
        Me.pnl_HE_Seccion4_46.Controls.Add(Me.Label735)
        Me.pnl_HE_Seccion4_46.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.pnl_HE_Seccion4_46.Location = New System.Drawing.Point(16, 32)
        Me.pnl_HE_Seccion4_46.Name = "pnl_HE_Seccion4_46"
        Me.pnl_HE_Seccion4_46.Size = New System.Drawing.Size(808, 520)
        Me.pnl_HE_Seccion4_46.TabIndex = 521
        Me.pnl_HE_Seccion4_46.Visible = False
        Me.Groupb143.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb143.Controls.Add(Me.Control_advertencia109)
        Me.Groupb143.Controls.Add(Me.Label761)
        Me.Groupb143.Controls.Add(Me.radio_sistema_electrico_sondas_union_no)
        Me.Groupb143.Controls.Add(Me.radio_sistema_electrico_sondas_union_si)
        Me.Groupb143.Location = New System.Drawing.Point(16, 220)
        Me.Groupb143.Name = "Groupb143"
        Me.Groupb143.Size = New System.Drawing.Size(400, 96)
        Me.Groupb143.TabIndex = 142
        Me.Groupb143.TabStop = False
        Me.Groupb143.Text = Nothing
        Me.Control_advertencia109.BackColor = System.Drawing.Color.White
        Me.Control_advertencia109.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia109.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia109.Location = New System.Drawing.Point(346, 60)
        Me.Control_advertencia109.mensaxe = "Se debe tener especial cuidado en asegurar lo que se expone. (apartado 3.4.10.3 –" & _
            " HE4)"
        Me.Control_advertencia109.Name = "Control_advertencia109"
        Me.Control_advertencia109.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia109.TabIndex = 213
        Me.Control_advertencia109.Visible = False
        Me.Label761.Location = New System.Drawing.Point(8, 16)
        Me.Label761.Name = "Label761"
        Me.Label761.Size = New System.Drawing.Size(376, 32)
        Me.Label761.TabIndex = 51
        Me.Label761.Text = "¿Se tendrá especial cuidado en asegurar una adecuada unión entre las sondas de co" & _
            "ntactos y la superficie metálica?"
        Me.radio_sistema_electrico_sondas_union_no.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.radio_sistema_electrico_sondas_union_no.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistema_electrico_sondas_union_no.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistema_electrico_sondas_union_no.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistema_electrico_sondas_union_no.Location = New System.Drawing.Point(16, 70)
        Me.radio_sistema_electrico_sondas_union_no.Name = "radio_sistema_electrico_sondas_union_no"
        Me.radio_sistema_electrico_sondas_union_no.sAdvertencia = "Control_advertencia109"
        Me.radio_sistema_electrico_sondas_union_no.Size = New System.Drawing.Size(128, 17)
        Me.radio_sistema_electrico_sondas_union_no.TabIndex = 0
        Me.radio_sistema_electrico_sondas_union_no.Tag = "2"
        Me.radio_sistema_electrico_sondas_union_no.Text = "No"
        Me.radio_sistema_electrico_sondas_union_si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.radio_sistema_electrico_sondas_union_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistema_electrico_sondas_union_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistema_electrico_sondas_union_si.Checked = True
        Me.radio_sistema_electrico_sondas_union_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistema_electrico_sondas_union_si.Location = New System.Drawing.Point(16, 54)
        Me.radio_sistema_electrico_sondas_union_si.Name = "radio_sistema_electrico_sondas_union_si"
        Me.radio_sistema_electrico_sondas_union_si.Size = New System.Drawing.Size(128, 17)
        Me.radio_sistema_electrico_sondas_union_si.TabIndex = 1
        Me.radio_sistema_electrico_sondas_union_si.TabStop = True
        Me.radio_sistema_electrico_sondas_union_si.Tag = "1"
        Me.radio_sistema_electrico_sondas_union_si.Text = "Si"
        Me.Groupb120.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb120.Controls.Add(Me.Control_advertencia108)
        Me.Groupb120.Controls.Add(Me.Label733)
        Me.Groupb120.Controls.Add(Me.radio_sistema_electrico_sondas_ubicacion_no)
        Me.Groupb120.Controls.Add(Me.radio_sistema_electrico_sondas_ubicacion_si)
        Me.Groupb120.Location = New System.Drawing.Point(16, 58)
        Me.Groupb120.Name = "Groupb120"
        Me.Groupb120.Size = New System.Drawing.Size(400, 154)
        Me.Groupb120.TabIndex = 141
        Me.Groupb120.TabStop = False
        Me.Groupb120.Text = Nothing
        Me.Control_advertencia108.BackColor = System.Drawing.Color.White
        Me.Control_advertencia108.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia108.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia108.Location = New System.Drawing.Point(346, 120)
        Me.Control_advertencia108.mensaxe = "Deben ubicarse es esas condiciones. (apartado 3.4.10.2 – HE4)"
        Me.Control_advertencia108.Name = "Control_advertencia108"
        Me.Control_advertencia108.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia108.TabIndex = 213
        Me.Control_advertencia108.Visible = False
        Me.Label733.Location = New System.Drawing.Point(8, 16)
        Me.Label733.Name = "Label733"
        Me.Label733.Size = New System.Drawing.Size(376, 88)
        Me.Label733.TabIndex = 51
        Me.Label733.Text = "¿ La ubicación de las sondas se realiza de forma que éstas miden exactamente las " & _
            "temperaturas que se desean controlar, instalándose los sensores en el interior d" & _
            "e vainas y evitando las tuberías separadas de la salida de los captadores y las " & _
            "zonas de estancamiento en los depósitos.?"
        Me.radio_sistema_electrico_sondas_ubicacion_no.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.radio_sistema_electrico_sondas_ubicacion_no.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistema_electrico_sondas_ubicacion_no.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistema_electrico_sondas_ubicacion_no.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistema_electrico_sondas_ubicacion_no.Location = New System.Drawing.Point(16, 128)
        Me.radio_sistema_electrico_sondas_ubicacion_no.Name = "radio_sistema_electrico_sondas_ubicacion_no"
        Me.radio_sistema_electrico_sondas_ubicacion_no.sAdvertencia = "Control_advertencia108"
        Me.radio_sistema_electrico_sondas_ubicacion_no.Size = New System.Drawing.Size(120, 17)
        Me.radio_sistema_electrico_sondas_ubicacion_no.TabIndex = 0
        Me.radio_sistema_electrico_sondas_ubicacion_no.Tag = "2"
        Me.radio_sistema_electrico_sondas_ubicacion_no.Text = "No"
        Me.radio_sistema_electrico_sondas_ubicacion_si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.radio_sistema_electrico_sondas_ubicacion_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistema_electrico_sondas_ubicacion_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistema_electrico_sondas_ubicacion_si.Checked = True
        Me.radio_sistema_electrico_sondas_ubicacion_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistema_electrico_sondas_ubicacion_si.Location = New System.Drawing.Point(16, 112)
        Me.radio_sistema_electrico_sondas_ubicacion_si.Name = "radio_sistema_electrico_sondas_ubicacion_si"
    End Sub

End Class
