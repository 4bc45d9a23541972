Partial Class Form_Proy_Ejecucion_sistema_estructural
    Inherits formulario_resx.form_resx

#Region "Código generado por el Diseñador de Windows Forms "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart5()

        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_Proy_Ejecucion_sistema_estructural))
        Me.Panel_madera.Controls.Add(Me.Panel_calculo_lume)
        Me.Panel_madera.Controls.Add(Me.Panel_Laminada)
        Me.Panel_madera.Controls.Add(Me.Panel_tipo_madera)
        Me.Panel_madera.Controls.Add(Me.lb_TipoMadera)
        Me.Panel_madera.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_madera.Location = New System.Drawing.Point(8, 32)
        Me.Panel_madera.Name = "Panel_madera"
        Me.Panel_madera.Size = New System.Drawing.Size(816, 532)
        Me.Panel_madera.TabIndex = 346
        Me.Panel_madera.Visible = False
        '
        'lb_titulo_madera
        '
        Me.lb_titulo_madera.BackColor = System.Drawing.Color.White
        Me.lb_titulo_madera.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_titulo_madera.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_titulo_madera.Location = New System.Drawing.Point(8, 8)
        Me.lb_titulo_madera.Name = "lb_titulo_madera"
        Me.lb_titulo_madera.Size = New System.Drawing.Size(400, 24)
        Me.lb_titulo_madera.TabIndex = 101
        Me.lb_titulo_madera.Text = "Estructura de madera"
        '
        'lb_calculo_madera
        '
        Me.lb_calculo_madera.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_calculo_madera.Location = New System.Drawing.Point(8, 340)
        Me.lb_calculo_madera.Name = "lb_calculo_madera"
        Me.lb_calculo_madera.Size = New System.Drawing.Size(572, 16)
        Me.lb_calculo_madera.TabIndex = 100
        Me.lb_calculo_madera.Text = "Tipo de cálculo utilizado:"
        '
        'Panel_calculo_madera
        '
        Me.Panel_calculo_madera.AutoScroll = True
        Me.Panel_calculo_madera.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_calculo_madera.Controls.Add(Me.tipo_calculo_mad4)
        Me.Panel_calculo_madera.Controls.Add(Me.tipo_calculo_mad3)
        Me.Panel_calculo_madera.Controls.Add(Me.tipo_calculo_mad5)
        Me.Panel_calculo_madera.Controls.Add(Me.tipo_calculo_mad1)
        Me.Panel_calculo_madera.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_calculo_madera.Location = New System.Drawing.Point(8, 356)
        Me.Panel_calculo_madera.Name = "Panel_calculo_madera"
        Me.Panel_calculo_madera.Size = New System.Drawing.Size(396, 92)
        Me.Panel_calculo_madera.TabIndex = 99
        '
        'tipo_calculo_mad4
        '
        Me.tipo_calculo_mad4.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.tipo_calculo_mad4.ButtonColor = System.Drawing.SystemColors.Control
        Me.tipo_calculo_mad4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tipo_calculo_mad4.Location = New System.Drawing.Point(8, 64)
        Me.tipo_calculo_mad4.Name = "tipo_calculo_mad4"
        Me.tipo_calculo_mad4.Size = New System.Drawing.Size(380, 17)
        Me.tipo_calculo_mad4.TabIndex = 22
        Me.tipo_calculo_mad4.Tag = "4"
        Me.tipo_calculo_mad4.Text = "Otros"
        '
        'tipo_calculo_mad3
        '
        Me.tipo_calculo_mad3.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.tipo_calculo_mad3.ButtonColor = System.Drawing.SystemColors.Control
        Me.tipo_calculo_mad3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tipo_calculo_mad3.Location = New System.Drawing.Point(8, 24)
        Me.tipo_calculo_mad3.Name = "tipo_calculo_mad3"
        Me.tipo_calculo_mad3.Size = New System.Drawing.Size(380, 17)
        Me.tipo_calculo_mad3.TabIndex = 21
        Me.tipo_calculo_mad3.Tag = "3"
        Me.tipo_calculo_mad3.Text = "TRICALC"
        '
        'tipo_calculo_mad5
        '
        Me.tipo_calculo_mad5.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.tipo_calculo_mad5.ButtonColor = System.Drawing.SystemColors.Control
        Me.tipo_calculo_mad5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tipo_calculo_mad5.Location = New System.Drawing.Point(8, 44)
        Me.tipo_calculo_mad5.Name = "tipo_calculo_mad5"
        Me.tipo_calculo_mad5.Size = New System.Drawing.Size(380, 17)
        Me.tipo_calculo_mad5.TabIndex = 20
        Me.tipo_calculo_mad5.Tag = "5"
        Me.tipo_calculo_mad5.Text = "CYPE Metal 3D"
        '
        'tipo_calculo_mad1
        '
        Me.tipo_calculo_mad1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.tipo_calculo_mad1.ButtonColor = System.Drawing.SystemColors.Control
        Me.tipo_calculo_mad1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tipo_calculo_mad1.Location = New System.Drawing.Point(8, 4)
        Me.tipo_calculo_mad1.Name = "tipo_calculo_mad1"
        Me.tipo_calculo_mad1.Size = New System.Drawing.Size(380, 17)
        Me.tipo_calculo_mad1.TabIndex = 19
        Me.tipo_calculo_mad1.Tag = "1"
        Me.tipo_calculo_mad1.Text = "Manual"
        '
        'Panel_escuadrada
        '
        Me.Panel_escuadrada.Alto_fijo = 88
        Me.Panel_escuadrada.Ancho_fijo = 396
        Me.Panel_escuadrada.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Panel_escuadrada.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_escuadrada.Controls.Add(Me.cb_escuadrada)
        Me.Panel_escuadrada.Controls.Add(Me.tbEspecieArborea_esc)
        Me.Panel_escuadrada.Controls.Add(Me.lb_claseResistMadera_esc)
        Me.Panel_escuadrada.Controls.Add(Me.lb_especieArborea_esc)
        Me.Panel_escuadrada.DATO10 = Nothing
        Me.Panel_escuadrada.DATO11 = Nothing
        Me.Panel_escuadrada.DATO11a = Nothing
        Me.Panel_escuadrada.DATO12 = Nothing
        Me.Panel_escuadrada.DATO3 = Nothing
        Me.Panel_escuadrada.DATO8 = Nothing
        Me.Panel_escuadrada.DATO9 = Nothing
        Me.Panel_escuadrada.Location = New System.Drawing.Point(8, 136)
        Me.Panel_escuadrada.Name = "Panel_escuadrada"
        Me.Panel_escuadrada.Size = New System.Drawing.Size(396, 88)
        Me.Panel_escuadrada.TabIndex = 52
        '
        'cb_escuadrada
        '
        Me.cb_escuadrada.BorderColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.cb_escuadrada.ButtonColor = System.Drawing.SystemColors.Control
        Me.cb_escuadrada.Location = New System.Drawing.Point(240, 48)
        Me.cb_escuadrada.Name = "cb_escuadrada"
        Me.cb_escuadrada.Size = New System.Drawing.Size(148, 24)
        Me.cb_escuadrada.TabIndex = 54
        '
        'tbEspecieArborea_esc
        '
        Me.tbEspecieArborea_esc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbEspecieArborea_esc.Location = New System.Drawing.Point(176, 12)
        Me.tbEspecieArborea_esc.Name = "tbEspecieArborea_esc"
        Me.tbEspecieArborea_esc.Size = New System.Drawing.Size(212, 24)
        Me.tbEspecieArborea_esc.TabIndex = 53
        Me.tbEspecieArborea_esc.Text = ""
        '
        'lb_claseResistMadera_esc
        '
        Me.lb_claseResistMadera_esc.BackColor = System.Drawing.Color.Transparent
        Me.lb_claseResistMadera_esc.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_claseResistMadera_esc.Location = New System.Drawing.Point(20, 52)
        Me.lb_claseResistMadera_esc.Name = "lb_claseResistMadera_esc"
        Me.lb_claseResistMadera_esc.Size = New System.Drawing.Size(164, 16)
        Me.lb_claseResistMadera_esc.TabIndex = 52
        Me.lb_claseResistMadera_esc.Text = "Clase resistente"
        '
        'lb_especieArborea_esc
        '
        Me.lb_especieArborea_esc.BackColor = System.Drawing.Color.Transparent
        Me.lb_especieArborea_esc.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_especieArborea_esc.Location = New System.Drawing.Point(20, 16)
        Me.lb_especieArborea_esc.Name = "lb_especieArborea_esc"
        Me.lb_especieArborea_esc.Size = New System.Drawing.Size(164, 16)
        Me.lb_especieArborea_esc.TabIndex = 51
        Me.lb_especieArborea_esc.Text = "Especie arbórea"
        '
        'lb_metodo_calculo_lume
        '
        Me.lb_metodo_calculo_lume.BackColor = System.Drawing.Color.White
        Me.lb_metodo_calculo_lume.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_metodo_calculo_lume.Location = New System.Drawing.Point(8, 240)
        Me.lb_metodo_calculo_lume.Name = "lb_metodo_calculo_lume"
        Me.lb_metodo_calculo_lume.Size = New System.Drawing.Size(240, 16)
        Me.lb_metodo_calculo_lume.TabIndex = 55
        Me.lb_metodo_calculo_lume.Text = "Método de cálculo o lume"
        '
        'Panel_calculo_lume
        '
        Me.Panel_calculo_lume.BackColor = System.Drawing.Color.White
        Me.Panel_calculo_lume.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_calculo_lume.Controls.Add(Me.rd_ControlLume2)
        Me.Panel_calculo_lume.Controls.Add(Me.rd_ControlLume1)
        Me.Panel_calculo_lume.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_calculo_lume.Location = New System.Drawing.Point(8, 264)
        Me.Panel_calculo_lume.Name = "Panel_calculo_lume"
        Me.Panel_calculo_lume.Size = New System.Drawing.Size(396, 64)
        Me.Panel_calculo_lume.TabIndex = 54
        '
        'rd_ControlLume2
        '
        Me.rd_ControlLume2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.rd_ControlLume2.ButtonColor = System.Drawing.SystemColors.Control
        Me.rd_ControlLume2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rd_ControlLume2.Location = New System.Drawing.Point(8, 36)
        Me.rd_ControlLume2.Name = "rd_ControlLume2"
        Me.rd_ControlLume2.Size = New System.Drawing.Size(376, 17)
        Me.rd_ControlLume2.TabIndex = 1
        Me.rd_ControlLume2.Tag = "1"
        Me.rd_ControlLume2.Text = "Método de resistencia e rixidez reducidas"
        '
        'rd_ControlLume1
        '
        Me.rd_ControlLume1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.rd_ControlLume1.ButtonColor = System.Drawing.SystemColors.Control
        Me.rd_ControlLume1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rd_ControlLume1.Location = New System.Drawing.Point(8, 8)
        Me.rd_ControlLume1.Name = "rd_ControlLume1"
        Me.rd_ControlLume1.Size = New System.Drawing.Size(376, 17)
        Me.rd_ControlLume1.TabIndex = 0
        Me.rd_ControlLume1.Tag = "0"
        Me.rd_ControlLume1.Text = "Método da sección eficaz"
        '
        'Panel_Laminada
        '
        Me.Panel_Laminada.Alto_fijo = 88
        Me.Panel_Laminada.Ancho_fijo = 396
        Me.Panel_Laminada.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Panel_Laminada.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_Laminada.Controls.Add(Me.tbEspecieArborea_lam)
        Me.Panel_Laminada.Controls.Add(Me.lb_claseResistMadera_lam)
        Me.Panel_Laminada.Controls.Add(Me.lb_especieArborea_lam)
        Me.Panel_Laminada.Controls.Add(Me.cb_laminada)
        Me.Panel_Laminada.DATO10 = Nothing
        Me.Panel_Laminada.DATO11 = Nothing
        Me.Panel_Laminada.DATO11a = Nothing
        Me.Panel_Laminada.DATO12 = Nothing
        Me.Panel_Laminada.DATO3 = Nothing
        Me.Panel_Laminada.DATO8 = Nothing
        Me.Panel_Laminada.DATO9 = Nothing
        Me.Panel_Laminada.Location = New System.Drawing.Point(280, 136)
        Me.Panel_Laminada.Name = "Panel_Laminada"
        Me.Panel_Laminada.Size = New System.Drawing.Size(396, 88)
        Me.Panel_Laminada.TabIndex = 53
        '
        'tbEspecieArborea_lam
        '
        Me.tbEspecieArborea_lam.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbEspecieArborea_lam.Location = New System.Drawing.Point(176, 12)
        Me.tbEspecieArborea_lam.Name = "tbEspecieArborea_lam"
        Me.tbEspecieArborea_lam.Size = New System.Drawing.Size(212, 24)
        Me.tbEspecieArborea_lam.TabIndex = 56
        Me.tbEspecieArborea_lam.Text = ""
        '
        'lb_claseResistMadera_lam
        '
        Me.lb_claseResistMadera_lam.BackColor = System.Drawing.Color.Transparent
        Me.lb_claseResistMadera_lam.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_claseResistMadera_lam.Location = New System.Drawing.Point(16, 52)
        Me.lb_claseResistMadera_lam.Name = "lb_claseResistMadera_lam"
        Me.lb_claseResistMadera_lam.Size = New System.Drawing.Size(164, 16)
        Me.lb_claseResistMadera_lam.TabIndex = 55
        Me.lb_claseResistMadera_lam.Text = "Clase resistente"
        '
        'lb_especieArborea_lam
        '
        Me.lb_especieArborea_lam.BackColor = System.Drawing.Color.Transparent
        Me.lb_especieArborea_lam.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_especieArborea_lam.Location = New System.Drawing.Point(16, 16)
        Me.lb_especieArborea_lam.Name = "lb_especieArborea_lam"
        Me.lb_especieArborea_lam.Size = New System.Drawing.Size(164, 16)
        Me.lb_especieArborea_lam.TabIndex = 54
        Me.lb_especieArborea_lam.Text = "Especie arbórea"
        '
        'cb_laminada
        '
        Me.cb_laminada.BorderColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.cb_laminada.ButtonColor = System.Drawing.SystemColors.Control
        Me.cb_laminada.Location = New System.Drawing.Point(240, 44)
        Me.cb_laminada.Name = "cb_laminada"
        Me.cb_laminada.Size = New System.Drawing.Size(148, 24)
        Me.cb_laminada.TabIndex = 1
        '
        'Panel_tipo_madera
        '
        Me.Panel_tipo_madera.BackColor = System.Drawing.Color.White
        Me.Panel_tipo_madera.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_tipo_madera.Controls.Add(Me.radio_MaderaLam)
        Me.Panel_tipo_madera.Controls.Add(Me.radio_MaderaEsc)
        Me.Panel_tipo_madera.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_tipo_madera.Location = New System.Drawing.Point(8, 64)
        Me.Panel_tipo_madera.Name = "Panel_tipo_madera"
        Me.Panel_tipo_madera.Size = New System.Drawing.Size(396, 64)
        Me.Panel_tipo_madera.TabIndex = 51
        '
        'radio_MaderaLam
        '
        Me.radio_MaderaLam.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_MaderaLam.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_MaderaLam.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_MaderaLam.Location = New System.Drawing.Point(8, 32)
        Me.radio_MaderaLam.Name = "radio_MaderaLam"
        Me.radio_MaderaLam.Size = New System.Drawing.Size(256, 17)
        Me.radio_MaderaLam.TabIndex = 1
        Me.radio_MaderaLam.Tag = "1"
        Me.radio_MaderaLam.Text = "Madeira laminada"
        '
        'radio_MaderaEsc
        '
        Me.radio_MaderaEsc.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_MaderaEsc.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_MaderaEsc.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_MaderaEsc.Location = New System.Drawing.Point(8, 8)
        Me.radio_MaderaEsc.Name = "radio_MaderaEsc"
        Me.radio_MaderaEsc.Size = New System.Drawing.Size(256, 17)
        Me.radio_MaderaEsc.TabIndex = 0
        Me.radio_MaderaEsc.Tag = "0"
        Me.radio_MaderaEsc.Text = "Madeira escuadrada"
        '
        'lb_TipoMadera
        '
        Me.lb_TipoMadera.BackColor = System.Drawing.Color.White
        Me.lb_TipoMadera.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_TipoMadera.Location = New System.Drawing.Point(8, 40)
        Me.lb_TipoMadera.Name = "lb_TipoMadera"
        Me.lb_TipoMadera.Size = New System.Drawing.Size(240, 16)
        Me.lb_TipoMadera.TabIndex = 50
        Me.lb_TipoMadera.Text = "Tipo de madeira empregada"
        '
        'Panel_formigon_cim
        '
        Me.Panel_formigon_cim.Controls.Add(Me.rd_situacion_accidental_cim)
        Me.Panel_formigon_cim.Controls.Add(Me.rd_situacion_persistente_cim)
        Me.Panel_formigon_cim.Controls.Add(Me.lb_SituacionObra_cim)
        Me.Panel_formigon_cim.Controls.Add(Me.Label20)
        Me.Panel_formigon_cim.Controls.Add(Me.lb_avisoArido1_cim)
        Me.Panel_formigon_cim.Controls.Add(Me.tb_tam_arido_cim1)
        Me.Panel_formigon_cim.Controls.Add(Me.lb_TamArido_cim)
        Me.Panel_formigon_cim.Controls.Add(Me.lb_NivelControl_cim)
        Me.Panel_formigon_cim.Controls.Add(Me.cb_nivel_control_cim)
        Me.Panel_formigon_cim.Controls.Add(Me.lb_consistencia_cim)
        Me.Panel_formigon_cim.Controls.Add(Me.cb_consistencia_cim)
        Me.Panel_formigon_cim.Controls.Add(Me.lb_TipoCemento_cim)
        Me.Panel_formigon_cim.Controls.Add(Me.cb_tipo_cemento_cim)
        Me.Panel_formigon_cim.Controls.Add(Me.lb_CarHor_cim)
        Me.Panel_formigon_cim.Controls.Add(Me.lb_Res28_cim)
        Me.Panel_formigon_cim.Controls.Add(Me.cb_res_cemento_cim)
        Me.Panel_formigon_cim.Controls.Add(Me.lb_avisoArido2_cim)
        Me.Panel_formigon_cim.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_formigon_cim.Location = New System.Drawing.Point(8, 32)
        Me.Panel_formigon_cim.Name = "Panel_formigon_cim"
        Me.Panel_formigon_cim.Size = New System.Drawing.Size(816, 532)
        Me.Panel_formigon_cim.TabIndex = 347
        Me.Panel_formigon_cim.Visible = False
        '
        'rd_situacion_accidental_cim
        '
        Me.rd_situacion_accidental_cim.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.rd_situacion_accidental_cim.ButtonColor = System.Drawing.SystemColors.Control
        Me.rd_situacion_accidental_cim.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rd_situacion_accidental_cim.Location = New System.Drawing.Point(20, 296)
        Me.rd_situacion_accidental_cim.Name = "rd_situacion_accidental_cim"
        Me.rd_situacion_accidental_cim.Size = New System.Drawing.Size(236, 17)
        Me.rd_situacion_accidental_cim.TabIndex = 96
        Me.rd_situacion_accidental_cim.Text = "Accidental"
        '
        'rd_situacion_persistente_cim
        '
        Me.rd_situacion_persistente_cim.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.rd_situacion_persistente_cim.ButtonColor = System.Drawing.SystemColors.Control
        Me.rd_situacion_persistente_cim.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rd_situacion_persistente_cim.Location = New System.Drawing.Point(20, 272)
        Me.rd_situacion_persistente_cim.Name = "rd_situacion_persistente_cim"
        Me.rd_situacion_persistente_cim.Size = New System.Drawing.Size(236, 17)
        Me.rd_situacion_persistente_cim.TabIndex = 95
        Me.rd_situacion_persistente_cim.Text = "Persistente o transitoria"
        '
        'lb_SituacionObra_cim
        '
        Me.lb_SituacionObra_cim.BackColor = System.Drawing.Color.White
        Me.lb_SituacionObra_cim.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_SituacionObra_cim.Location = New System.Drawing.Point(16, 248)
        Me.lb_SituacionObra_cim.Name = "lb_SituacionObra_cim"
        Me.lb_SituacionObra_cim.Size = New System.Drawing.Size(240, 16)
        Me.lb_SituacionObra_cim.TabIndex = 94
        Me.lb_SituacionObra_cim.Text = "Situación de la obra"
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.White
        Me.Label20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label20.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(16, 12)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(368, 24)
        Me.Label20.TabIndex = 93
        Me.Label20.Text = "Cimentación"
        '
        'lb_avisoArido1_cim
        '
        Me.lb_avisoArido1_cim.BackColor = System.Drawing.Color.FromArgb(CType(CType(121, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.lb_avisoArido1_cim.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_avisoArido1_cim.ForeColor = System.Drawing.Color.White
        Me.lb_avisoArido1_cim.Location = New System.Drawing.Point(456, 188)
        Me.lb_avisoArido1_cim.Name = "lb_avisoArido1_cim"
        Me.lb_avisoArido1_cim.Size = New System.Drawing.Size(296, 52)
        Me.lb_avisoArido1_cim.TabIndex = 89
        Me.lb_avisoArido1_cim.Text = "Aviso: Por debajo de 4 mm se considera arido fino. (EHE, Art. 28.2 ) Introduzca u" & _
        "n tamaño  de arido mayor."
        Me.lb_avisoArido1_cim.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb_avisoArido1_cim.Visible = False
        '
        'tb_tam_arido_cim1
        '
        Me.tb_tam_arido_cim1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_tam_arido_cim1.Location = New System.Drawing.Point(300, 176)
        Me.tb_tam_arido_cim1.Name = "tb_tam_arido_cim1"
        Me.tb_tam_arido_cim1.Size = New System.Drawing.Size(140, 24)
        Me.tb_tam_arido_cim1.TabIndex = 88
        Me.tb_tam_arido_cim1.Text = "0"
        Me.tb_tam_arido_cim1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lb_TamArido_cim
        '
        Me.lb_TamArido_cim.BackColor = System.Drawing.Color.Transparent
        Me.lb_TamArido_cim.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_TamArido_cim.Location = New System.Drawing.Point(20, 180)
        Me.lb_TamArido_cim.Name = "lb_TamArido_cim"
        Me.lb_TamArido_cim.Size = New System.Drawing.Size(240, 32)
        Me.lb_TamArido_cim.TabIndex = 87
        Me.lb_TamArido_cim.Text = "Tamaño máximo do árido  "
        '
        'lb_NivelControl_cim
        '
        Me.lb_NivelControl_cim.BackColor = System.Drawing.Color.Transparent
        Me.lb_NivelControl_cim.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_NivelControl_cim.Location = New System.Drawing.Point(20, 152)
        Me.lb_NivelControl_cim.Name = "lb_NivelControl_cim"
        Me.lb_NivelControl_cim.Size = New System.Drawing.Size(240, 16)
        Me.lb_NivelControl_cim.TabIndex = 73
        Me.lb_NivelControl_cim.Text = "Nivel de control"
        '
        'cb_nivel_control_cim
        '
        Me.cb_nivel_control_cim.BorderColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.cb_nivel_control_cim.ButtonColor = System.Drawing.SystemColors.Control
        Me.cb_nivel_control_cim.Location = New System.Drawing.Point(296, 144)
        Me.cb_nivel_control_cim.Name = "cb_nivel_control_cim"
        Me.cb_nivel_control_cim.Size = New System.Drawing.Size(148, 24)
        Me.cb_nivel_control_cim.TabIndex = 72
        '
        'lb_consistencia_cim
        '
        Me.lb_consistencia_cim.BackColor = System.Drawing.Color.Transparent
        Me.lb_consistencia_cim.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_consistencia_cim.Location = New System.Drawing.Point(20, 128)
        Me.lb_consistencia_cim.Name = "lb_consistencia_cim"
        Me.lb_consistencia_cim.Size = New System.Drawing.Size(240, 16)
        Me.lb_consistencia_cim.TabIndex = 71
        Me.lb_consistencia_cim.Text = "Consistencia"
        '
        'cb_consistencia_cim
        '
        Me.cb_consistencia_cim.BorderColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.cb_consistencia_cim.ButtonColor = System.Drawing.SystemColors.Control
        Me.cb_consistencia_cim.Items.AddRange(New Object() {"20", "25", "30", "35", "40", "45", "50"})
        Me.cb_consistencia_cim.Location = New System.Drawing.Point(296, 120)
        Me.cb_consistencia_cim.Name = "cb_consistencia_cim"
        Me.cb_consistencia_cim.Size = New System.Drawing.Size(148, 24)
        Me.cb_consistencia_cim.TabIndex = 70
        '
        'lb_TipoCemento_cim
        '
        Me.lb_TipoCemento_cim.BackColor = System.Drawing.Color.Transparent
        Me.lb_TipoCemento_cim.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_TipoCemento_cim.Location = New System.Drawing.Point(20, 104)
        Me.lb_TipoCemento_cim.Name = "lb_TipoCemento_cim"
        Me.lb_TipoCemento_cim.Size = New System.Drawing.Size(240, 16)
        Me.lb_TipoCemento_cim.TabIndex = 69
        Me.lb_TipoCemento_cim.Text = "Tipo cemento"
        '
        'cb_tipo_cemento_cim
        '
        Me.cb_tipo_cemento_cim.BorderColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.cb_tipo_cemento_cim.ButtonColor = System.Drawing.SystemColors.Control
        Me.cb_tipo_cemento_cim.Items.AddRange(New Object() {"20", "25", "30", "35", "40", "45", "50"})
        Me.cb_tipo_cemento_cim.Location = New System.Drawing.Point(296, 96)
        Me.cb_tipo_cemento_cim.Name = "cb_tipo_cemento_cim"
        Me.cb_tipo_cemento_cim.Size = New System.Drawing.Size(148, 24)
        Me.cb_tipo_cemento_cim.TabIndex = 68
        '
        'lb_CarHor_cim
        '
        Me.lb_CarHor_cim.BackColor = System.Drawing.Color.White
        Me.lb_CarHor_cim.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_CarHor_cim.Location = New System.Drawing.Point(16, 52)
        Me.lb_CarHor_cim.Name = "lb_CarHor_cim"
        Me.lb_CarHor_cim.Size = New System.Drawing.Size(464, 16)
        Me.lb_CarHor_cim.TabIndex = 64
        Me.lb_CarHor_cim.Text = "Características hormigón cimentación"
        '
        'lb_Res28_cim
        '
        Me.lb_Res28_cim.BackColor = System.Drawing.Color.Transparent
        Me.lb_Res28_cim.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Res28_cim.Location = New System.Drawing.Point(20, 68)
        Me.lb_Res28_cim.Name = "lb_Res28_cim"
        Me.lb_Res28_cim.Size = New System.Drawing.Size(276, 32)
        Me.lb_Res28_cim.TabIndex = 66
        Me.lb_Res28_cim.Text = "Resistencia característica ós 28 días"
        Me.lb_Res28_cim.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cb_res_cemento_cim
        '
        Me.cb_res_cemento_cim.BorderColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.cb_res_cemento_cim.ButtonColor = System.Drawing.SystemColors.Control
        Me.cb_res_cemento_cim.Items.AddRange(New Object() {"25", "30", "35", "40", "45", "50"})
        Me.cb_res_cemento_cim.Location = New System.Drawing.Point(296, 72)
        Me.cb_res_cemento_cim.Name = "cb_res_cemento_cim"
        Me.cb_res_cemento_cim.Size = New System.Drawing.Size(148, 24)
        Me.cb_res_cemento_cim.TabIndex = 65
        '
        'lb_avisoArido2_cim
        '
        Me.lb_avisoArido2_cim.BackColor = System.Drawing.Color.FromArgb(CType(CType(121, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.lb_avisoArido2_cim.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_avisoArido2_cim.ForeColor = System.Drawing.Color.White
        Me.lb_avisoArido2_cim.Location = New System.Drawing.Point(456, 244)
        Me.lb_avisoArido2_cim.Name = "lb_avisoArido2_cim"
        Me.lb_avisoArido2_cim.Size = New System.Drawing.Size(296, 52)
        Me.lb_avisoArido2_cim.TabIndex = 90
        Me.lb_avisoArido2_cim.Text = "Aviso: Los áridos cuyo tamaño sea > 40 mm no están incluidos em la serie complemen" & _
        "taria  R-20 de la UNE-EN 933-2:96, habituales en España."
        Me.lb_avisoArido2_cim.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb_avisoArido2_cim.Visible = False
        '
        'Pnl_08_invisible
        '
        Me.Pnl_08_invisible.Controls.Add(Me.TextControl_invisible)
        Me.Pnl_08_invisible.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Pnl_08_invisible.Location = New System.Drawing.Point(8, 62)
        Me.Pnl_08_invisible.Name = "Pnl_08_invisible"
        Me.Pnl_08_invisible.Size = New System.Drawing.Size(817, 378)
        Me.Pnl_08_invisible.TabIndex = 369
        '
        'TextControl_invisible
        '
        Me.TextControl_invisible.Location = New System.Drawing.Point(16, 32)
        Me.TextControl_invisible.Name = "TextControl_invisible"
        Me.TextControl_invisible.Size = New System.Drawing.Size(784, 312)
        Me.TextControl_invisible.TabIndex = 0
        '
        'Panel0
        '
        Me.Panel0.Controls.Add(Me.TPanel)
        Me.Panel0.Controls.Add(Me.Gbx_tipo_justificacion)
        Me.Panel0.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Panel0.Location = New System.Drawing.Point(8, 32)
        Me.Panel0.Name = "Panel0"
        Me.Panel0.Size = New System.Drawing.Size(816, 532)
        Me.Panel0.TabIndex = 370
        '
        'TPanel
        '
        Me.TPanel.Alto_fijo = 384
        Me.TPanel.Ancho_fijo = 725
        Me.TPanel.Controls.Add(Me.TextControl_011)
        Me.TPanel.DATO10 = Nothing
        Me.TPanel.DATO11 = Nothing
        Me.TPanel.DATO11a = Nothing
        Me.TPanel.DATO12 = Nothing
        Me.TPanel.DATO3 = Nothing
        Me.TPanel.DATO8 = Nothing
        Me.TPanel.DATO9 = Nothing
        Me.TPanel.Location = New System.Drawing.Point(45, 120)
        Me.TPanel.Name = "TPanel"
        Me.TPanel.Size = New System.Drawing.Size(725, 384)
        Me.TPanel.TabIndex = 319
        Me.TPanel.Visible = False
        '
        'TextControl_011
        '
        Me.TextControl_011.Location = New System.Drawing.Point(0, 0)
        Me.TextControl_011.Name = "TextControl_011"
        Me.TextControl_011.Size = New System.Drawing.Size(725, 384)
        Me.TextControl_011.TabIndex = 0
        '
        'Gbx_tipo_justificacion
        '
        Me.Gbx_tipo_justificacion.BorderColor = System.Drawing.Color.Black
        Me.Gbx_tipo_justificacion.Controls.Add(Me.Label1)
        Me.Gbx_tipo_justificacion.Controls.Add(Me.Radio_01_asistencia)
        Me.Gbx_tipo_justificacion.Controls.Add(Me.Radio_01_texto)
        Me.Gbx_tipo_justificacion.Location = New System.Drawing.Point(44, 24)
        Me.Gbx_tipo_justificacion.Name = "Gbx_tipo_justificacion"
        Me.Gbx_tipo_justificacion.Size = New System.Drawing.Size(724, 79)
        Me.Gbx_tipo_justificacion.TabIndex = 318
        Me.Gbx_tipo_justificacion.TabStop = False
        Me.Gbx_tipo_justificacion.Text = Nothing
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(8, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(560, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "¿De que manera desea describir y justificar esta instalación?"
        '
        'Radio_01_asistencia
        '
        Me.Radio_01_asistencia.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_01_asistencia.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_01_asistencia.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_01_asistencia.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_01_asistencia.Location = New System.Drawing.Point(16, 30)
        Me.Radio_01_asistencia.Name = "Radio_01_asistencia"
        Me.Radio_01_asistencia.Size = New System.Drawing.Size(680, 20)
        Me.Radio_01_asistencia.TabIndex = 3
        Me.Radio_01_asistencia.Tag = "1"
        Me.Radio_01_asistencia.Text = "Mediante asistencia del programa"
        '
        'Radio_01_texto
        '
        Me.Radio_01_texto.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_01_texto.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_01_texto.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_01_texto.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_01_texto.Location = New System.Drawing.Point(16, 47)
        Me.Radio_01_texto.Name = "Radio_01_texto"
        Me.Radio_01_texto.Size = New System.Drawing.Size(656, 20)
        Me.Radio_01_texto.TabIndex = 2
        Me.Radio_01_texto.Tag = "2"
        Me.Radio_01_texto.Text = "Mediante texto personalizado"
        '
        'Form_Proy_Ejecucion_sistema_estructural
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(833, 640)
        Me.Controls.Add(Me.WinRoundPanel1)
        Me.Controls.Add(Me.progressCaracteristicas)
        Me.Controls.Add(Me.lb_cierra_form)
        Me.Controls.Add(Me.Lkl_siguiente)
        Me.Controls.Add(Me.Lkl_anterior)
        Me.Controls.Add(Me.lb_titulo)
        Me.Controls.Add(Me.Pnl_08_invisible)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.Panel_madera)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel9)
        Me.Controls.Add(Me.Panel8)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Panel0)
        Me.Controls.Add(Me.Panel_fabrica)
        Me.Controls.Add(Me.Panel_acero)
        Me.Controls.Add(Me.Panel_formigon_cim)
        Me.Controls.Add(Me.Panel_formigon)
        Me.Controls.Add(Me.Panel3)
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Id_Form = 30
        Me.Location = New System.Drawing.Point(100, 186)
        Me.Name = "Form_Proy_Ejecucion_sistema_estructural"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Panel1.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.Panel_accion_sismica.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel_estruct_resist_comp_tip.ResumeLayout(False)
        Me.Panel_estruct_resist_comp.ResumeLayout(False)
        Me.Panel_estruct_resist.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.WinPanel5.ResumeLayout(False)
        Me.WinPanel4.ResumeLayout(False)
        Me.WinPanel3.ResumeLayout(False)
        Me.WinPanel2.ResumeLayout(False)
        Me.WinRoundPanel1.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.dibujo_estructuras_forjado.ResumeLayout(False)
        Me.TransPanel3.ResumeLayout(False)
        Me.TransPanel5.ResumeLayout(False)
        Me.TransPanel1.ResumeLayout(False)
        Me.TransPanel6.ResumeLayout(False)
        Me.TransPanel2.ResumeLayout(False)
        Me.TransPanel4.ResumeLayout(False)
        Me.Panel_formigon.ResumeLayout(False)
        Me.Panel_calculo_hormigon.ResumeLayout(False)
        Me.Panel_fabrica.ResumeLayout(False)
        Me.Panel_calculo_fabrica.ResumeLayout(False)
        Me.panel_fabricaladrillo.ResumeLayout(False)
        Me.panel_fabricaotros.ResumeLayout(False)
        Me.Panel_acero.ResumeLayout(False)
        Me.Panel_calculo_acero.ResumeLayout(False)
        Me.Panel_Tipoacero.ResumeLayout(False)
        Me.Panel_madera.ResumeLayout(False)
        Me.Panel_calculo_madera.ResumeLayout(False)
        Me.Panel_escuadrada.ResumeLayout(False)
        Me.Panel_calculo_lume.ResumeLayout(False)
        Me.Panel_Laminada.ResumeLayout(False)
        Me.Panel_tipo_madera.ResumeLayout(False)
        Me.Panel_formigon_cim.ResumeLayout(False)
        Me.Pnl_08_invisible.ResumeLayout(False)
        Me.Panel0.ResumeLayout(False)
        Me.TPanel.ResumeLayout(False)
        Me.Gbx_tipo_justificacion.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
#End Region

End Class
