Partial Public Class Form_Proy_Ejecucion_sistema_estructural
    Inherits formulario_resx.form_resx

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.lbNivelControlEjecucion.BackColor = System.Drawing.Color.Transparent
        Me.lbNivelControlEjecucion.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbNivelControlEjecucion.Location = New System.Drawing.Point(20, 372)
        Me.lbNivelControlEjecucion.Name = "lbNivelControlEjecucion"
        Me.lbNivelControlEjecucion.Size = New System.Drawing.Size(240, 16)
        Me.lbNivelControlEjecucion.TabIndex = 86
        Me.lbNivelControlEjecucion.Text = "Nivel de control"
        '
        'lb_Ejecucion_Hormigon
        '
        Me.lb_Ejecucion_Hormigon.BackColor = System.Drawing.Color.White
        Me.lb_Ejecucion_Hormigon.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Ejecucion_Hormigon.Location = New System.Drawing.Point(4, 344)
        Me.lb_Ejecucion_Hormigon.Name = "lb_Ejecucion_Hormigon"
        Me.lb_Ejecucion_Hormigon.Size = New System.Drawing.Size(240, 16)
        Me.lb_Ejecucion_Hormigon.TabIndex = 82
        Me.lb_Ejecucion_Hormigon.Text = "Ejecución"
        '
        'lbNivelControlAcero
        '
        Me.lbNivelControlAcero.BackColor = System.Drawing.Color.Transparent
        Me.lbNivelControlAcero.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbNivelControlAcero.Location = New System.Drawing.Point(20, 328)
        Me.lbNivelControlAcero.Name = "lbNivelControlAcero"
        Me.lbNivelControlAcero.Size = New System.Drawing.Size(240, 16)
        Me.lbNivelControlAcero.TabIndex = 81
        Me.lbNivelControlAcero.Text = "Nivel de control"
        '
        'lb_AceroArmaduras
        '
        Me.lb_AceroArmaduras.BackColor = System.Drawing.Color.White
        Me.lb_AceroArmaduras.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_AceroArmaduras.Location = New System.Drawing.Point(4, 276)
        Me.lb_AceroArmaduras.Name = "lb_AceroArmaduras"
        Me.lb_AceroArmaduras.Size = New System.Drawing.Size(240, 16)
        Me.lb_AceroArmaduras.TabIndex = 77
        Me.lb_AceroArmaduras.Text = "Acero en armaduras"
        '
        'lbDesignacionAceroArmaduras
        '
        Me.lbDesignacionAceroArmaduras.BackColor = System.Drawing.Color.Transparent
        Me.lbDesignacionAceroArmaduras.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbDesignacionAceroArmaduras.Location = New System.Drawing.Point(20, 304)
        Me.lbDesignacionAceroArmaduras.Name = "lbDesignacionAceroArmaduras"
        Me.lbDesignacionAceroArmaduras.Size = New System.Drawing.Size(240, 16)
        Me.lbDesignacionAceroArmaduras.TabIndex = 79
        Me.lbDesignacionAceroArmaduras.Text = "Designación"
        '
        'rd_situacion_accidental
        '
        Me.rd_situacion_accidental.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.rd_situacion_accidental.ButtonColor = System.Drawing.SystemColors.Control
        Me.rd_situacion_accidental.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rd_situacion_accidental.Location = New System.Drawing.Point(16, 256)
        Me.rd_situacion_accidental.Name = "rd_situacion_accidental"
        Me.rd_situacion_accidental.Size = New System.Drawing.Size(236, 17)
        Me.rd_situacion_accidental.TabIndex = 76
        Me.rd_situacion_accidental.Text = "Accidental"
        '
        'rd_situacion_persistente
        '
        Me.rd_situacion_persistente.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.rd_situacion_persistente.ButtonColor = System.Drawing.SystemColors.Control
        Me.rd_situacion_persistente.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rd_situacion_persistente.Location = New System.Drawing.Point(16, 232)
        Me.rd_situacion_persistente.Name = "rd_situacion_persistente"
        Me.rd_situacion_persistente.Size = New System.Drawing.Size(236, 17)
        Me.rd_situacion_persistente.TabIndex = 75
        Me.rd_situacion_persistente.Text = "Persistente o transitoria"
        '
        'lb_situacion_proy_Hormigon
        '
        Me.lb_situacion_proy_Hormigon.BackColor = System.Drawing.Color.White
        Me.lb_situacion_proy_Hormigon.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_situacion_proy_Hormigon.Location = New System.Drawing.Point(4, 212)
        Me.lb_situacion_proy_Hormigon.Name = "lb_situacion_proy_Hormigon"
        Me.lb_situacion_proy_Hormigon.Size = New System.Drawing.Size(240, 16)
        Me.lb_situacion_proy_Hormigon.TabIndex = 74
        Me.lb_situacion_proy_Hormigon.Text = "Situación de la obra"
        '
        'lb_nivel_control
        '
        Me.lb_nivel_control.BackColor = System.Drawing.Color.Transparent
        Me.lb_nivel_control.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_nivel_control.Location = New System.Drawing.Point(448, 84)
        Me.lb_nivel_control.Name = "lb_nivel_control"
        Me.lb_nivel_control.Size = New System.Drawing.Size(156, 16)
        Me.lb_nivel_control.TabIndex = 73
        Me.lb_nivel_control.Text = "Nivel de control"
        '
        'cb_nivel_control
        '
        Me.cb_nivel_control.BorderColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.cb_nivel_control.ButtonColor = System.Drawing.SystemColors.Control
        Me.cb_nivel_control.Location = New System.Drawing.Point(616, 76)
        Me.cb_nivel_control.Name = "cb_nivel_control"
        Me.cb_nivel_control.Size = New System.Drawing.Size(148, 24)
        Me.cb_nivel_control.TabIndex = 72
        '
        'lb_Consistencia
        '
        Me.lb_Consistencia.BackColor = System.Drawing.Color.Transparent
        Me.lb_Consistencia.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Consistencia.Location = New System.Drawing.Point(8, 84)
        Me.lb_Consistencia.Name = "lb_Consistencia"
        Me.lb_Consistencia.Size = New System.Drawing.Size(240, 16)
        Me.lb_Consistencia.TabIndex = 71
        Me.lb_Consistencia.Text = "Consistencia"
        '
        'cb_consistencia
        '
        Me.cb_consistencia.BorderColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.cb_consistencia.ButtonColor = System.Drawing.SystemColors.Control
        Me.cb_consistencia.Items.AddRange(New Object() {"20", "25", "30", "35", "40", "45", "50"})
        Me.cb_consistencia.Location = New System.Drawing.Point(284, 76)
        Me.cb_consistencia.Name = "cb_consistencia"
        Me.cb_consistencia.Size = New System.Drawing.Size(148, 24)
        Me.cb_consistencia.TabIndex = 70
        '
        'lb_tipo_cemento
        '
        Me.lb_tipo_cemento.BackColor = System.Drawing.Color.Transparent
        Me.lb_tipo_cemento.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_tipo_cemento.Location = New System.Drawing.Point(448, 60)
        Me.lb_tipo_cemento.Name = "lb_tipo_cemento"
        Me.lb_tipo_cemento.Size = New System.Drawing.Size(140, 16)
        Me.lb_tipo_cemento.TabIndex = 69
        Me.lb_tipo_cemento.Text = "Tipo cemento"
        '
        'cb_tipo_cemento
        '
        Me.cb_tipo_cemento.BorderColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.cb_tipo_cemento.ButtonColor = System.Drawing.SystemColors.Control
        Me.cb_tipo_cemento.Items.AddRange(New Object() {"20", "25", "30", "35", "40", "45", "50"})
        Me.cb_tipo_cemento.Location = New System.Drawing.Point(616, 52)
        Me.cb_tipo_cemento.Name = "cb_tipo_cemento"
        Me.cb_tipo_cemento.Size = New System.Drawing.Size(148, 24)
        Me.cb_tipo_cemento.TabIndex = 68
        '
        'lb_caracteristicas_hormigon
        '
        Me.lb_caracteristicas_hormigon.BackColor = System.Drawing.Color.White
        Me.lb_caracteristicas_hormigon.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_caracteristicas_hormigon.Location = New System.Drawing.Point(4, 32)
        Me.lb_caracteristicas_hormigon.Name = "lb_caracteristicas_hormigon"
        Me.lb_caracteristicas_hormigon.Size = New System.Drawing.Size(240, 16)
        Me.lb_caracteristicas_hormigon.TabIndex = 64
        Me.lb_caracteristicas_hormigon.Text = "Características hormigón"
        '
        'lb_resist_car28
        '
        Me.lb_resist_car28.BackColor = System.Drawing.Color.Transparent
        Me.lb_resist_car28.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_resist_car28.Location = New System.Drawing.Point(8, 52)
        Me.lb_resist_car28.Name = "lb_resist_car28"
        Me.lb_resist_car28.Size = New System.Drawing.Size(276, 28)
        Me.lb_resist_car28.TabIndex = 66
        Me.lb_resist_car28.Text = "Resistencia característica ós 28 días"
        Me.lb_resist_car28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cb_resis_car_Formigon
        '
        Me.cb_resis_car_Formigon.BorderColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.cb_resis_car_Formigon.ButtonColor = System.Drawing.SystemColors.Control
        Me.cb_resis_car_Formigon.Items.AddRange(New Object() {"25", "30", "35", "40", "45", "50"})
        Me.cb_resis_car_Formigon.Location = New System.Drawing.Point(284, 52)
        Me.cb_resis_car_Formigon.Name = "cb_resis_car_Formigon"
        Me.cb_resis_car_Formigon.Size = New System.Drawing.Size(148, 24)
        Me.cb_resis_car_Formigon.TabIndex = 65
        '
        'Panel_fabrica
        '
        Me.Panel_fabrica.Controls.Add(Me.lb_titulo_fabrica)
        Me.Panel_fabrica.Controls.Add(Me.lb_calculo_fabrica)
        Me.Panel_fabrica.Controls.Add(Me.Panel_calculo_fabrica)
        Me.Panel_fabrica.Controls.Add(Me.lb_aviso_fab)
        Me.Panel_fabrica.Controls.Add(Me.tb_otros_fabrica)
        Me.Panel_fabrica.Controls.Add(Me.panel_fabricaladrillo)
        Me.Panel_fabrica.Controls.Add(Me.panel_fabricaotros)
        Me.Panel_fabrica.Controls.Add(Me.lb_car_TipoFab)
        Me.Panel_fabrica.Controls.Add(Me.lb_TipoFab)
        Me.Panel_fabrica.Controls.Add(Me.cb_TipoFabrica)
        Me.Panel_fabrica.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_fabrica.Location = New System.Drawing.Point(8, 32)
        Me.Panel_fabrica.Name = "Panel_fabrica"
        Me.Panel_fabrica.Size = New System.Drawing.Size(816, 532)
        Me.Panel_fabrica.TabIndex = 344
        Me.Panel_fabrica.Visible = False
        '
        'lb_titulo_fabrica
        '
        Me.lb_titulo_fabrica.BackColor = System.Drawing.Color.White
        Me.lb_titulo_fabrica.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_titulo_fabrica.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_titulo_fabrica.Location = New System.Drawing.Point(8, 8)
        Me.lb_titulo_fabrica.Name = "lb_titulo_fabrica"
        Me.lb_titulo_fabrica.Size = New System.Drawing.Size(428, 24)
        Me.lb_titulo_fabrica.TabIndex = 102
        Me.lb_titulo_fabrica.Text = "Estructura de fábrica"
        '
        'lb_calculo_fabrica
        '
        Me.lb_calculo_fabrica.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_calculo_fabrica.Location = New System.Drawing.Point(8, 260)
        Me.lb_calculo_fabrica.Name = "lb_calculo_fabrica"
        Me.lb_calculo_fabrica.Size = New System.Drawing.Size(548, 16)
        Me.lb_calculo_fabrica.TabIndex = 66
        Me.lb_calculo_fabrica.Text = "Tipo de cálculo utilizado:"
        '
        'Panel_calculo_fabrica
        '
        Me.Panel_calculo_fabrica.AutoScroll = True
        Me.Panel_calculo_fabrica.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_calculo_fabrica.Controls.Add(Me.tipo_calculo_fab4)
        Me.Panel_calculo_fabrica.Controls.Add(Me.tipo_calculo_fab3)
        Me.Panel_calculo_fabrica.Controls.Add(Me.tipo_calculo_fab2)
        Me.Panel_calculo_fabrica.Controls.Add(Me.tipo_calculo_fab1)
        Me.Panel_calculo_fabrica.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_calculo_fabrica.Location = New System.Drawing.Point(8, 276)
        Me.Panel_calculo_fabrica.Name = "Panel_calculo_fabrica"
        Me.Panel_calculo_fabrica.Size = New System.Drawing.Size(424, 100)
        Me.Panel_calculo_fabrica.TabIndex = 65
        '
        'tipo_calculo_fab4
        '
        Me.tipo_calculo_fab4.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.tipo_calculo_fab4.ButtonColor = System.Drawing.SystemColors.Control
        Me.tipo_calculo_fab4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tipo_calculo_fab4.Location = New System.Drawing.Point(8, 68)
        Me.tipo_calculo_fab4.Name = "tipo_calculo_fab4"
        Me.tipo_calculo_fab4.Size = New System.Drawing.Size(380, 17)
        Me.tipo_calculo_fab4.TabIndex = 22
        Me.tipo_calculo_fab4.Tag = "4"
        Me.tipo_calculo_fab4.Text = "Otros"
        '
        'tipo_calculo_fab3
        '
        Me.tipo_calculo_fab3.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.tipo_calculo_fab3.ButtonColor = System.Drawing.SystemColors.Control
        Me.tipo_calculo_fab3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tipo_calculo_fab3.Location = New System.Drawing.Point(8, 48)
        Me.tipo_calculo_fab3.Name = "tipo_calculo_fab3"
        Me.tipo_calculo_fab3.Size = New System.Drawing.Size(380, 17)
        Me.tipo_calculo_fab3.TabIndex = 21
        Me.tipo_calculo_fab3.Tag = "3"
        Me.tipo_calculo_fab3.Text = "TRICALC"
        '
        'tipo_calculo_fab2
        '
        Me.tipo_calculo_fab2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.tipo_calculo_fab2.ButtonColor = System.Drawing.SystemColors.Control
        Me.tipo_calculo_fab2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tipo_calculo_fab2.Location = New System.Drawing.Point(8, 28)
        Me.tipo_calculo_fab2.Name = "tipo_calculo_fab2"
        Me.tipo_calculo_fab2.Size = New System.Drawing.Size(380, 17)
        Me.tipo_calculo_fab2.TabIndex = 20
        Me.tipo_calculo_fab2.Tag = "2"
        Me.tipo_calculo_fab2.Text = "CYPE"
        '
        'tipo_calculo_fab1
        '
        Me.tipo_calculo_fab1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.tipo_calculo_fab1.ButtonColor = System.Drawing.SystemColors.Control
        Me.tipo_calculo_fab1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tipo_calculo_fab1.Location = New System.Drawing.Point(8, 8)
        Me.tipo_calculo_fab1.Name = "tipo_calculo_fab1"
        Me.tipo_calculo_fab1.Size = New System.Drawing.Size(380, 17)
        Me.tipo_calculo_fab1.TabIndex = 19
        Me.tipo_calculo_fab1.Tag = "1"
        Me.tipo_calculo_fab1.Text = "Manual"
        '
        'lb_aviso_fab
        '
        Me.lb_aviso_fab.BackColor = System.Drawing.Color.FromArgb(CType(CType(121, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.lb_aviso_fab.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_aviso_fab.ForeColor = System.Drawing.Color.White
        Me.lb_aviso_fab.Location = New System.Drawing.Point(456, 52)
        Me.lb_aviso_fab.Name = "lb_aviso_fab"
        Me.lb_aviso_fab.Size = New System.Drawing.Size(296, 52)
        Me.lb_aviso_fab.TabIndex = 64
        Me.lb_aviso_fab.Text = "AVISO:  Actualmente la única norma válida se refiere EXCLUSIVAMENTE a fábrica de l" & _
            "adrillo"
        Me.lb_aviso_fab.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tb_otros_fabrica
        '
        Me.tb_otros_fabrica.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_otros_fabrica.Location = New System.Drawing.Point(328, 80)
        Me.tb_otros_fabrica.Name = "tb_otros_fabrica"
        Me.tb_otros_fabrica.TabIndex = 63
        Me.tb_otros_fabrica.Text = ""
        Me.tb_otros_fabrica.Visible = False
        '
        'panel_fabricaladrillo
        '
        Me.panel_fabricaladrillo.Alto_fijo = 116
        Me.panel_fabricaladrillo.Ancho_fijo = 428
        Me.panel_fabricaladrillo.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.panel_fabricaladrillo.Controls.Add(Me.cb_espesor_juntas)
        Me.panel_fabricaladrillo.Controls.Add(Me.cb_resist_matfab)
        Me.panel_fabricaladrillo.Controls.Add(Me.lb_PlasMor_ladrillo)
        Me.panel_fabricaladrillo.Controls.Add(Me.cb_plast_morterofab)
        Me.panel_fabricaladrillo.Controls.Add(Me.cb_tipo_morterofab)
        Me.panel_fabricaladrillo.Controls.Add(Me.lb_EspesorJunFab_ladrillo)
        Me.panel_fabricaladrillo.Controls.Add(Me.lb_ResMorFab_ladrillo)
        Me.panel_fabricaladrillo.Controls.Add(Me.lb_ResMatFab_ladrillo)
        Me.panel_fabricaladrillo.DATO10 = Nothing
        Me.panel_fabricaladrillo.DATO11 = Nothing
        Me.panel_fabricaladrillo.DATO11a = Nothing
        Me.panel_fabricaladrillo.DATO12 = Nothing
        Me.panel_fabricaladrillo.DATO3 = Nothing
        Me.panel_fabricaladrillo.DATO8 = Nothing
        Me.panel_fabricaladrillo.DATO9 = Nothing
        Me.panel_fabricaladrillo.Location = New System.Drawing.Point(284, 152)
        Me.panel_fabricaladrillo.Name = "panel_fabricaladrillo"
        Me.panel_fabricaladrillo.Size = New System.Drawing.Size(436, 116)
        Me.panel_fabricaladrillo.TabIndex = 62
        '
        'cb_espesor_juntas
        '
        Me.cb_espesor_juntas.BorderColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.cb_espesor_juntas.ButtonColor = System.Drawing.SystemColors.Control
        Me.cb_espesor_juntas.Items.AddRange(New Object() {" < 1", "1< espesor < 1,5", ">1,5"})
        Me.cb_espesor_juntas.Location = New System.Drawing.Point(260, 80)
        Me.cb_espesor_juntas.Name = "cb_espesor_juntas"
        Me.cb_espesor_juntas.Size = New System.Drawing.Size(148, 24)
        Me.cb_espesor_juntas.TabIndex = 68
        '
        'cb_resist_matfab
        '
        Me.cb_resist_matfab.BorderColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.cb_resist_matfab.ButtonColor = System.Drawing.SystemColors.Control
        Me.cb_resist_matfab.Items.AddRange(New Object() {"100", "150", "200", "300"})
        Me.cb_resist_matfab.Location = New System.Drawing.Point(260, 8)
        Me.cb_resist_matfab.Name = "cb_resist_matfab"
        Me.cb_resist_matfab.Size = New System.Drawing.Size(148, 24)
        Me.cb_resist_matfab.TabIndex = 67
        '
        'lb_PlasMor_ladrillo
        '
        Me.lb_PlasMor_ladrillo.BackColor = System.Drawing.Color.Transparent
        Me.lb_PlasMor_ladrillo.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_PlasMor_ladrillo.Location = New System.Drawing.Point(12, 60)
        Me.lb_PlasMor_ladrillo.Name = "lb_PlasMor_ladrillo"
        Me.lb_PlasMor_ladrillo.Size = New System.Drawing.Size(236, 16)
        Me.lb_PlasMor_ladrillo.TabIndex = 66
        Me.lb_PlasMor_ladrillo.Text = "Plasticidad del mortero"
        '
        'cb_plast_morterofab
        '
        Me.cb_plast_morterofab.BorderColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.cb_plast_morterofab.ButtonColor = System.Drawing.SystemColors.Control
        Me.cb_plast_morterofab.Items.AddRange(New Object() {"Grasa", "Sograsa", "Magra"})
        Me.cb_plast_morterofab.Location = New System.Drawing.Point(260, 56)
        Me.cb_plast_morterofab.Name = "cb_plast_morterofab"
        Me.cb_plast_morterofab.Size = New System.Drawing.Size(148, 24)
        Me.cb_plast_morterofab.TabIndex = 65
        '
        'cb_tipo_morterofab
        '
        Me.cb_tipo_morterofab.BorderColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.cb_tipo_morterofab.ButtonColor = System.Drawing.SystemColors.Control
        Me.cb_tipo_morterofab.Items.AddRange(New Object() {"M-20", "M-40", "M-80", "M-160"})
        Me.cb_tipo_morterofab.Location = New System.Drawing.Point(260, 32)
        Me.cb_tipo_morterofab.Name = "cb_tipo_morterofab"
        Me.cb_tipo_morterofab.Size = New System.Drawing.Size(148, 24)
        Me.cb_tipo_morterofab.TabIndex = 64
        '
        'lb_EspesorJunFab_ladrillo
        '
        Me.lb_EspesorJunFab_ladrillo.BackColor = System.Drawing.Color.Transparent
        Me.lb_EspesorJunFab_ladrillo.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_EspesorJunFab_ladrillo.Location = New System.Drawing.Point(12, 84)
        Me.lb_EspesorJunFab_ladrillo.Name = "lb_EspesorJunFab_ladrillo"
        Me.lb_EspesorJunFab_ladrillo.Size = New System.Drawing.Size(236, 16)
        Me.lb_EspesorJunFab_ladrillo.TabIndex = 63
        Me.lb_EspesorJunFab_ladrillo.Text = "Espesor de las juntas (cm)"
        '
        'lb_ResMorFab_ladrillo
        '
        Me.lb_ResMorFab_ladrillo.BackColor = System.Drawing.Color.Transparent
        Me.lb_ResMorFab_ladrillo.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_ResMorFab_ladrillo.Location = New System.Drawing.Point(12, 36)
        Me.lb_ResMorFab_ladrillo.Name = "lb_ResMorFab_ladrillo"
        Me.lb_ResMorFab_ladrillo.Size = New System.Drawing.Size(236, 16)
        Me.lb_ResMorFab_ladrillo.TabIndex = 61
        Me.lb_ResMorFab_ladrillo.Text = "Tipo de mortero"
        '
        'lb_ResMatFab_ladrillo
        '
        Me.lb_ResMatFab_ladrillo.BackColor = System.Drawing.Color.Transparent
        Me.lb_ResMatFab_ladrillo.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_ResMatFab_ladrillo.Location = New System.Drawing.Point(12, 12)
        Me.lb_ResMatFab_ladrillo.Name = "lb_ResMatFab_ladrillo"
        Me.lb_ResMatFab_ladrillo.Size = New System.Drawing.Size(236, 16)
        Me.lb_ResMatFab_ladrillo.TabIndex = 58
        Me.lb_ResMatFab_ladrillo.Text = "Resistencia del material base (kg/cm²)"
        '
        'panel_fabricaotros
        '
        Me.panel_fabricaotros.Alto_fijo = 116
        Me.panel_fabricaotros.Ancho_fijo = 428
        Me.panel_fabricaotros.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.panel_fabricaotros.Controls.Add(Me.lb_ResMorFab)
        Me.panel_fabricaotros.Controls.Add(Me.tb_resist_matfab)
        Me.panel_fabricaotros.Controls.Add(Me.lb_ResMatFab)
        Me.panel_fabricaotros.Controls.Add(Me.tb_espesor_juntas)
        Me.panel_fabricaotros.Controls.Add(Me.lb_EspesorJunFab)
        Me.panel_fabricaotros.Controls.Add(Me.tb_resist_morfab)
        Me.panel_fabricaotros.DATO10 = Nothing
        Me.panel_fabricaotros.DATO11 = Nothing
        Me.panel_fabricaotros.DATO11a = Nothing
        Me.panel_fabricaotros.DATO12 = Nothing
        Me.panel_fabricaotros.DATO3 = Nothing
        Me.panel_fabricaotros.DATO8 = Nothing
        Me.panel_fabricaotros.DATO9 = Nothing
        Me.panel_fabricaotros.Location = New System.Drawing.Point(8, 112)
        Me.panel_fabricaotros.Name = "panel_fabricaotros"
        Me.panel_fabricaotros.Size = New System.Drawing.Size(428, 116)
        Me.panel_fabricaotros.TabIndex = 61
        '
        'lb_ResMorFab
        '
        Me.lb_ResMorFab.BackColor = System.Drawing.Color.Transparent
        Me.lb_ResMorFab.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_ResMorFab.Location = New System.Drawing.Point(12, 40)
        Me.lb_ResMorFab.Name = "lb_ResMorFab"
        Me.lb_ResMorFab.Size = New System.Drawing.Size(236, 16)
        Me.lb_ResMorFab.TabIndex = 61
        Me.lb_ResMorFab.Text = "Resistencia del mortero (kg/cm²)"
        '
        'tb_resist_matfab
        '
        Me.tb_resist_matfab.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_resist_matfab.Location = New System.Drawing.Point(256, 12)
        Me.tb_resist_matfab.Name = "tb_resist_matfab"
        Me.tb_resist_matfab.Size = New System.Drawing.Size(164, 24)
        Me.tb_resist_matfab.TabIndex = 60
        Me.tb_resist_matfab.Text = ""
        '
        'lb_ResMatFab
        '
        Me.lb_ResMatFab.BackColor = System.Drawing.Color.Transparent
        Me.lb_ResMatFab.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_ResMatFab.Location = New System.Drawing.Point(12, 16)
        Me.lb_ResMatFab.Name = "lb_ResMatFab"
        Me.lb_ResMatFab.Size = New System.Drawing.Size(236, 16)
        Me.lb_ResMatFab.TabIndex = 58
        Me.lb_ResMatFab.Text = "Resistencia del material base (kg/cm²)"
        '
        'tb_espesor_juntas
        '
        Me.tb_espesor_juntas.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_espesor_juntas.Location = New System.Drawing.Point(256, 60)
        Me.tb_espesor_juntas.Name = "tb_espesor_juntas"
        Me.tb_espesor_juntas.Size = New System.Drawing.Size(164, 24)
        Me.tb_espesor_juntas.TabIndex = 64
        Me.tb_espesor_juntas.Text = ""
        '
        'lb_EspesorJunFab
        '
        Me.lb_EspesorJunFab.BackColor = System.Drawing.Color.Transparent
        Me.lb_EspesorJunFab.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_EspesorJunFab.Location = New System.Drawing.Point(12, 64)
        Me.lb_EspesorJunFab.Name = "lb_EspesorJunFab"
        Me.lb_EspesorJunFab.Size = New System.Drawing.Size(236, 16)
        Me.lb_EspesorJunFab.TabIndex = 63
        Me.lb_EspesorJunFab.Text = "Espesor de las juntas (cm)"
        '
        'tb_resist_morfab
        '
        Me.tb_resist_morfab.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_resist_morfab.Location = New System.Drawing.Point(256, 36)
        Me.tb_resist_morfab.Name = "tb_resist_morfab"
        Me.tb_resist_morfab.Size = New System.Drawing.Size(164, 24)
        Me.tb_resist_morfab.TabIndex = 62
        Me.tb_resist_morfab.Text = ""
        '
        'lb_car_TipoFab
        '
        Me.lb_car_TipoFab.BackColor = System.Drawing.Color.White
        Me.lb_car_TipoFab.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_car_TipoFab.Location = New System.Drawing.Point(8, 36)
        Me.lb_car_TipoFab.Name = "lb_car_TipoFab"
        Me.lb_car_TipoFab.Size = New System.Drawing.Size(240, 16)
        Me.lb_car_TipoFab.TabIndex = 52
        Me.lb_car_TipoFab.Text = "Características tipo de  fábrica"
        '
        'lb_TipoFab
        '
        Me.lb_TipoFab.BackColor = System.Drawing.Color.Transparent
        Me.lb_TipoFab.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_TipoFab.Location = New System.Drawing.Point(16, 60)
        Me.lb_TipoFab.Name = "lb_TipoFab"
        Me.lb_TipoFab.Size = New System.Drawing.Size(164, 16)
        Me.lb_TipoFab.TabIndex = 59
        Me.lb_TipoFab.Text = "Tipo de Fábrica"
        '
        'cb_TipoFabrica
        '
        Me.cb_TipoFabrica.BorderColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.cb_TipoFabrica.ButtonColor = System.Drawing.SystemColors.Control
        Me.cb_TipoFabrica.Location = New System.Drawing.Point(284, 52)
        Me.cb_TipoFabrica.Name = "cb_TipoFabrica"
        Me.cb_TipoFabrica.Size = New System.Drawing.Size(148, 24)
        Me.cb_TipoFabrica.TabIndex = 57
        '
        'Panel_acero
        '
        Me.Panel_acero.Controls.Add(Me.Control_ir_a1)
        Me.Panel_acero.Controls.Add(Me.lb_info_aceiros)
        Me.Panel_acero.Controls.Add(Me.lb_titulo_acero)
        Me.Panel_acero.Controls.Add(Me.lb_calculo_acero)
        Me.Panel_acero.Controls.Add(Me.Panel_calculo_acero)
        Me.Panel_acero.Controls.Add(Me.Panel_Tipoacero)
        Me.Panel_acero.Controls.Add(Me.lb_tipo_acero)
        Me.Panel_acero.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_acero.Location = New System.Drawing.Point(8, 32)
        Me.Panel_acero.Name = "Panel_acero"
        Me.Panel_acero.Size = New System.Drawing.Size(816, 532)
        Me.Panel_acero.TabIndex = 345
        Me.Panel_acero.Visible = False
        '
        'Control_ir_a1
        '
        Me.Control_ir_a1.BackColor = System.Drawing.Color.White
        Me.Control_ir_a1.CorDeFondo = System.Drawing.Color.White
        Me.Control_ir_a1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_ir_a1.Location = New System.Drawing.Point(440, 96)
        Me.Control_ir_a1.Name = "Control_ir_a1"
        Me.Control_ir_a1.Size = New System.Drawing.Size(30, 30)
        Me.Control_ir_a1.TabIndex = 346
        '
        'lb_info_aceiros
        '
        Me.lb_info_aceiros.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_info_aceiros.Location = New System.Drawing.Point(472, 88)
        Me.lb_info_aceiros.Name = "lb_info_aceiros"
        Me.lb_info_aceiros.Size = New System.Drawing.Size(264, 40)
        Me.lb_info_aceiros.TabIndex = 345
        Me.lb_info_aceiros.Text = "Los datos de la aceleración eólica y sísmica se han obtenido de los datos general" & _
            "es, para modificarlos pulse en la imagen"
        Me.lb_info_aceiros.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb_titulo_acero
        '
        Me.lb_titulo_acero.BackColor = System.Drawing.Color.White
        Me.lb_titulo_acero.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_titulo_acero.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_titulo_acero.Location = New System.Drawing.Point(16, 16)
        Me.lb_titulo_acero.Name = "lb_titulo_acero"
        Me.lb_titulo_acero.Size = New System.Drawing.Size(416, 24)
        Me.lb_titulo_acero.TabIndex = 102
        Me.lb_titulo_acero.Text = "Estructura de acero"
        '
        'lb_calculo_acero
        '
        Me.lb_calculo_acero.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_calculo_acero.Location = New System.Drawing.Point(16, 184)
        Me.lb_calculo_acero.Name = "lb_calculo_acero"
        Me.lb_calculo_acero.Size = New System.Drawing.Size(496, 16)
        Me.lb_calculo_acero.TabIndex = 68
        Me.lb_calculo_acero.Text = "Tipo de cálculo utilizado:"
        '
        'Panel_calculo_acero
        '
        Me.Panel_calculo_acero.AutoScroll = True
        Me.Panel_calculo_acero.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_calculo_acero.Controls.Add(Me.tipo_calculo_ace4)
        Me.Panel_calculo_acero.Controls.Add(Me.tipo_calculo_ace5)
        Me.Panel_calculo_acero.Controls.Add(Me.tipo_calculo_ace3)
        Me.Panel_calculo_acero.Controls.Add(Me.tipo_calculo_ace2)
        Me.Panel_calculo_acero.Controls.Add(Me.tipo_calculo_ace1)
        Me.Panel_calculo_acero.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_calculo_acero.Location = New System.Drawing.Point(16, 200)
        Me.Panel_calculo_acero.Name = "Panel_calculo_acero"
        Me.Panel_calculo_acero.Size = New System.Drawing.Size(416, 112)
        Me.Panel_calculo_acero.TabIndex = 67
        '
        'tipo_calculo_ace4
        '
        Me.tipo_calculo_ace4.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.tipo_calculo_ace4.ButtonColor = System.Drawing.SystemColors.Control
        Me.tipo_calculo_ace4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tipo_calculo_ace4.Location = New System.Drawing.Point(9, 84)
        Me.tipo_calculo_ace4.Name = "tipo_calculo_ace4"
        Me.tipo_calculo_ace4.Size = New System.Drawing.Size(380, 17)
        Me.tipo_calculo_ace4.TabIndex = 23
        Me.tipo_calculo_ace4.Tag = "4"
        Me.tipo_calculo_ace4.Text = "Otros"
        '
        'tipo_calculo_ace5
        '
        Me.tipo_calculo_ace5.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.tipo_calculo_ace5.ButtonColor = System.Drawing.SystemColors.Control
        Me.tipo_calculo_ace5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tipo_calculo_ace5.Location = New System.Drawing.Point(9, 64)
        Me.tipo_calculo_ace5.Name = "tipo_calculo_ace5"
        Me.tipo_calculo_ace5.Size = New System.Drawing.Size(380, 17)
        Me.tipo_calculo_ace5.TabIndex = 22
        Me.tipo_calculo_ace5.Tag = "5"
        Me.tipo_calculo_ace5.Text = "CYPE Metal 3D"
        '
        'tipo_calculo_ace3
        '
        Me.tipo_calculo_ace3.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.tipo_calculo_ace3.ButtonColor = System.Drawing.SystemColors.Control
        Me.tipo_calculo_ace3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tipo_calculo_ace3.Location = New System.Drawing.Point(9, 44)
        Me.tipo_calculo_ace3.Name = "tipo_calculo_ace3"
        Me.tipo_calculo_ace3.Size = New System.Drawing.Size(380, 17)
        Me.tipo_calculo_ace3.TabIndex = 21
        Me.tipo_calculo_ace3.Tag = "3"
        Me.tipo_calculo_ace3.Text = "TRICALC"
        '
        'tipo_calculo_ace2
        '
        Me.tipo_calculo_ace2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.tipo_calculo_ace2.ButtonColor = System.Drawing.SystemColors.Control
        Me.tipo_calculo_ace2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tipo_calculo_ace2.Location = New System.Drawing.Point(9, 24)
        Me.tipo_calculo_ace2.Name = "tipo_calculo_ace2"
        Me.tipo_calculo_ace2.Size = New System.Drawing.Size(380, 17)
        Me.tipo_calculo_ace2.TabIndex = 20
        Me.tipo_calculo_ace2.Tag = "2"
        Me.tipo_calculo_ace2.Text = "CYPE"
        '
        'tipo_calculo_ace1
        '
        Me.tipo_calculo_ace1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.tipo_calculo_ace1.ButtonColor = System.Drawing.SystemColors.Control
        Me.tipo_calculo_ace1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tipo_calculo_ace1.Location = New System.Drawing.Point(9, 4)
        Me.tipo_calculo_ace1.Name = "tipo_calculo_ace1"
        Me.tipo_calculo_ace1.Size = New System.Drawing.Size(380, 17)
        Me.tipo_calculo_ace1.TabIndex = 19
        Me.tipo_calculo_ace1.Tag = "1"
        Me.tipo_calculo_ace1.Text = "Manual"
        '
        'Panel_Tipoacero
        '
        Me.Panel_Tipoacero.Alto_fijo = 88
        Me.Panel_Tipoacero.Ancho_fijo = 448
        Me.Panel_Tipoacero.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Panel_Tipoacero.Controls.Add(Me.lb_Caracteristica_aceiro)
        Me.Panel_Tipoacero.Controls.Add(Me.cb_tipo_aceiro)
        Me.Panel_Tipoacero.Controls.Add(Me.lb_caract_aceiro)
        Me.Panel_Tipoacero.Controls.Add(Me.lb_clase_aceiro)
        Me.Panel_Tipoacero.DATO10 = Nothing
        Me.Panel_Tipoacero.DATO11 = Nothing
        Me.Panel_Tipoacero.DATO11a = Nothing
        Me.Panel_Tipoacero.DATO12 = Nothing
        Me.Panel_Tipoacero.DATO3 = Nothing
        Me.Panel_Tipoacero.DATO8 = Nothing
        Me.Panel_Tipoacero.DATO9 = Nothing
        Me.Panel_Tipoacero.Location = New System.Drawing.Point(16, 80)
        Me.Panel_Tipoacero.Name = "Panel_Tipoacero"
        Me.Panel_Tipoacero.Size = New System.Drawing.Size(416, 88)
        Me.Panel_Tipoacero.TabIndex = 55
        '
        'lb_Caracteristica_aceiro
        '
        Me.lb_Caracteristica_aceiro.BackColor = System.Drawing.Color.White
        Me.lb_Caracteristica_aceiro.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Caracteristica_aceiro.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lb_Caracteristica_aceiro.Location = New System.Drawing.Point(164, 48)
        Me.lb_Caracteristica_aceiro.Name = "lb_Caracteristica_aceiro"
        Me.lb_Caracteristica_aceiro.Size = New System.Drawing.Size(244, 36)
        Me.lb_Caracteristica_aceiro.TabIndex = 55
        '
        'cb_tipo_aceiro
        '
        Me.cb_tipo_aceiro.BorderColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.cb_tipo_aceiro.ButtonColor = System.Drawing.SystemColors.Control
        Me.cb_tipo_aceiro.Location = New System.Drawing.Point(260, 16)
        Me.cb_tipo_aceiro.Name = "cb_tipo_aceiro"
        Me.cb_tipo_aceiro.Size = New System.Drawing.Size(148, 24)
        Me.cb_tipo_aceiro.TabIndex = 54
        '
        'lb_caract_aceiro
        '
        Me.lb_caract_aceiro.BackColor = System.Drawing.Color.Transparent
        Me.lb_caract_aceiro.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_caract_aceiro.Location = New System.Drawing.Point(8, 48)
        Me.lb_caract_aceiro.Name = "lb_caract_aceiro"
        Me.lb_caract_aceiro.Size = New System.Drawing.Size(164, 16)
        Me.lb_caract_aceiro.TabIndex = 52
        Me.lb_caract_aceiro.Text = "Caracteristicas"
        '
        'lb_clase_aceiro
        '
        Me.lb_clase_aceiro.BackColor = System.Drawing.Color.Transparent
        Me.lb_clase_aceiro.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_clase_aceiro.Location = New System.Drawing.Point(12, 16)
        Me.lb_clase_aceiro.Name = "lb_clase_aceiro"
        Me.lb_clase_aceiro.Size = New System.Drawing.Size(164, 16)
        Me.lb_clase_aceiro.TabIndex = 51
        Me.lb_clase_aceiro.Text = "Clase de aceiro"
        '
        'lb_tipo_acero
        '
        Me.lb_tipo_acero.BackColor = System.Drawing.Color.White
        Me.lb_tipo_acero.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_tipo_acero.Location = New System.Drawing.Point(16, 48)
        Me.lb_tipo_acero.Name = "lb_tipo_acero"
        Me.lb_tipo_acero.Size = New System.Drawing.Size(240, 16)
        Me.lb_tipo_acero.TabIndex = 53
        Me.lb_tipo_acero.Text = "Tipo de aceiro empregado"
        '
        'Panel_madera
        '
        Me.Panel_madera.Controls.Add(Me.lb_titulo_madera)
        Me.Panel_madera.Controls.Add(Me.lb_calculo_madera)
        Me.Panel_madera.Controls.Add(Me.Panel_calculo_madera)
        Me.Panel_madera.Controls.Add(Me.Panel_escuadrada)
        Me.Panel_madera.Controls.Add(Me.lb_metodo_calculo_lume)

    End Sub

End Class
