Partial Public Class Form_DB_HE
    Inherits formulario_resx.form_resx
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart32()
        Me.pnl_HE_Seccion3_6.Controls.Add(Me.Label153)
        Me.pnl_HE_Seccion3_6.Controls.Add(Me.Label156)
        Me.pnl_HE_Seccion3_6.Controls.Add(Me.Groupb222)
        Me.pnl_HE_Seccion3_6.Controls.Add(Me.Groupb223)
        Me.pnl_HE_Seccion3_6.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.pnl_HE_Seccion3_6.Location = New System.Drawing.Point(20, 36)
        Me.pnl_HE_Seccion3_6.Name = "pnl_HE_Seccion3_6"
        Me.pnl_HE_Seccion3_6.Size = New System.Drawing.Size(808, 520)
        Me.pnl_HE_Seccion3_6.TabIndex = 468
        Me.pnl_HE_Seccion3_6.Visible = False
        '
        'Label157
        '
        Me.Label157.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label157.Location = New System.Drawing.Point(22, 192)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(468, 14)
        Me.Label157.TabIndex = 122
        Me.Label157.Text = "¿ Desea incorporar el apéndice de terminología de la sección HE 3?"
        '
        'Label153
        '
        Me.Label153.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label153.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label153.Location = New System.Drawing.Point(12, 8)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(780, 28)
        Me.Label153.TabIndex = 120
        Me.Label153.Text = "Sección HE3 . Eficiencia energética de las instalaciones de iluminación"
        Me.Label153.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label156
        '
        Me.Label156.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label156.Location = New System.Drawing.Point(24, 64)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(448, 16)
        Me.Label156.TabIndex = 51
        Me.Label156.Text = "¿Se cumplen las características de los productos de construcción?"
        '
        'Groupb222
        '
        Me.Groupb222.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb222.Controls.Add(Me.TransPanel8)
        Me.Groupb222.Controls.Add(Me.Control_informacion9)
        Me.Groupb222.Location = New System.Drawing.Point(16, 64)
        Me.Groupb222.Name = "Groupb222"
        Me.Groupb222.Size = New System.Drawing.Size(536, 96)
        Me.Groupb222.TabIndex = 124
        Me.Groupb222.TabStop = False
        Me.Groupb222.text = Nothing
        '
        'TransPanel8
        '
        Me.TransPanel8.Controls.Add(Me.radio_caracteristicas_productos_construccion_no)
        Me.TransPanel8.Controls.Add(Me.radio_caracteristicas_productos_construccion_si)
        Me.TransPanel8.DATO10 = Nothing
        Me.TransPanel8.DATO11 = Nothing
        Me.TransPanel8.DATO11a = Nothing
        Me.TransPanel8.DATO12 = Nothing
        Me.TransPanel8.DATO3 = Nothing
        Me.TransPanel8.DATO8 = Nothing
        Me.TransPanel8.DATO9 = Nothing
        Me.TransPanel8.Location = New System.Drawing.Point(8, 18)
        Me.TransPanel8.Name = "TransPanel8"
        Me.TransPanel8.Size = New System.Drawing.Size(472, 60)
        Me.TransPanel8.TabIndex = 121
        '
        'radio_caracteristicas_productos_construccion_no
        '
        Me.radio_caracteristicas_productos_construccion_no.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_caracteristicas_productos_construccion_no.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_caracteristicas_productos_construccion_no.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_caracteristicas_productos_construccion_no.Location = New System.Drawing.Point(12, 32)
        Me.radio_caracteristicas_productos_construccion_no.Name = "radio_caracteristicas_productos_construccion_no"
        Me.radio_caracteristicas_productos_construccion_no.Size = New System.Drawing.Size(328, 17)
        Me.radio_caracteristicas_productos_construccion_no.TabIndex = 0
        Me.radio_caracteristicas_productos_construccion_no.Tag = "2"
        Me.radio_caracteristicas_productos_construccion_no.text = "No"
        '
        'radio_caracteristicas_productos_construccion_si
        '
        Me.radio_caracteristicas_productos_construccion_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_caracteristicas_productos_construccion_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_caracteristicas_productos_construccion_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_caracteristicas_productos_construccion_si.Location = New System.Drawing.Point(12, 8)
        Me.radio_caracteristicas_productos_construccion_si.Name = "radio_caracteristicas_productos_construccion_si"
        Me.radio_caracteristicas_productos_construccion_si.Size = New System.Drawing.Size(328, 17)
        Me.radio_caracteristicas_productos_construccion_si.TabIndex = 1
        Me.radio_caracteristicas_productos_construccion_si.Tag = "1"
        Me.radio_caracteristicas_productos_construccion_si.text = "Si"
        '
        'Control_informacion9
        '
        Me.Control_informacion9.BackColor = System.Drawing.Color.White
        Me.Control_informacion9.CorDeFondo = System.Drawing.Color.White
        Me.Control_informacion9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion9.Location = New System.Drawing.Point(484, 16)
        Me.Control_informacion9.Name = "Control_informacion9"
        Me.Control_informacion9.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion9.TabIndex = 132
        '
        'Groupb223
        '
        Me.Groupb223.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb223.Controls.Add(Me.TransPanel9)
        Me.Groupb223.Location = New System.Drawing.Point(16, 196)
        Me.Groupb223.Name = "Groupb223"
        Me.Groupb223.Size = New System.Drawing.Size(538, 100)
        Me.Groupb223.TabIndex = 125
        Me.Groupb223.TabStop = False
        Me.Groupb223.text = Nothing
        '
        'TransPanel9
        '
        Me.TransPanel9.Controls.Add(Me.radio_apendice_terminologia_HE3_no)
        Me.TransPanel9.Controls.Add(Me.radio_apendice_terminologia_HE3_si)
        Me.TransPanel9.DATO10 = Nothing
        Me.TransPanel9.DATO11 = Nothing
        Me.TransPanel9.DATO11a = Nothing
        Me.TransPanel9.DATO12 = Nothing
        Me.TransPanel9.DATO3 = Nothing
        Me.TransPanel9.DATO8 = Nothing
        Me.TransPanel9.DATO9 = Nothing
        Me.TransPanel9.Location = New System.Drawing.Point(8, 18)
        Me.TransPanel9.Name = "TransPanel9"
        Me.TransPanel9.Size = New System.Drawing.Size(472, 60)
        Me.TransPanel9.TabIndex = 123
        '
        'radio_apendice_terminologia_HE3_no
        '
        Me.radio_apendice_terminologia_HE3_no.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_apendice_terminologia_HE3_no.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_apendice_terminologia_HE3_no.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_apendice_terminologia_HE3_no.Location = New System.Drawing.Point(12, 32)
        Me.radio_apendice_terminologia_HE3_no.Name = "radio_apendice_terminologia_HE3_no"
        Me.radio_apendice_terminologia_HE3_no.Size = New System.Drawing.Size(328, 17)
        Me.radio_apendice_terminologia_HE3_no.TabIndex = 0
        Me.radio_apendice_terminologia_HE3_no.Tag = "2"
        Me.radio_apendice_terminologia_HE3_no.text = "No"
        '
        'radio_apendice_terminologia_HE3_si
        '
        Me.radio_apendice_terminologia_HE3_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_apendice_terminologia_HE3_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_apendice_terminologia_HE3_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_apendice_terminologia_HE3_si.Location = New System.Drawing.Point(12, 8)
        Me.radio_apendice_terminologia_HE3_si.Name = "radio_apendice_terminologia_HE3_si"
        Me.radio_apendice_terminologia_HE3_si.Size = New System.Drawing.Size(328, 17)
        Me.radio_apendice_terminologia_HE3_si.TabIndex = 1
        Me.radio_apendice_terminologia_HE3_si.Tag = "1"
        Me.radio_apendice_terminologia_HE3_si.text = "Si"
        '
        'pnl_HE_Seccion1_1
        '
        Me.pnl_HE_Seccion1_1.Controls.Add(Me.TPanel_Determinacion_zona_climatica_valores_tabulados)
        Me.pnl_HE_Seccion1_1.Controls.Add(Me.Tpanel_aplicacion_limitacion_demanda_energetica)
        Me.pnl_HE_Seccion1_1.Controls.Add(Me.lb_titulo_HE1_1)
        Me.pnl_HE_Seccion1_1.Controls.Add(Me.lb_aplicacion_limitacion_demanda_energetica)
        Me.pnl_HE_Seccion1_1.Controls.Add(Me.TPanel_Determinacion_zona_climatica)
        Me.pnl_HE_Seccion1_1.Controls.Add(Me.TPanel_Determinacion_zona_climatica_registros_climaticos)
        Me.pnl_HE_Seccion1_1.Controls.Add(Me.Control_informacion_HE1_1)
        Me.pnl_HE_Seccion1_1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.pnl_HE_Seccion1_1.Location = New System.Drawing.Point(16, 32)
        Me.pnl_HE_Seccion1_1.Name = "pnl_HE_Seccion1_1"
        Me.pnl_HE_Seccion1_1.Size = New System.Drawing.Size(808, 520)
        Me.pnl_HE_Seccion1_1.TabIndex = 442
        Me.pnl_HE_Seccion1_1.Visible = False
        '
        'TPanel_Determinacion_zona_climatica_valores_tabulados
        '
        Me.TPanel_Determinacion_zona_climatica_valores_tabulados.Alto_fijo = 220
        Me.TPanel_Determinacion_zona_climatica_valores_tabulados.Ancho_fijo = 472
        Me.TPanel_Determinacion_zona_climatica_valores_tabulados.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_Determinacion_zona_climatica_valores_tabulados.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TPanel_Determinacion_zona_climatica_valores_tabulados.Controls.Add(Me.tb_altura_localidad)
        Me.TPanel_Determinacion_zona_climatica_valores_tabulados.Controls.Add(Me.lb_localidad_valor_valores_tabulados)
        Me.TPanel_Determinacion_zona_climatica_valores_tabulados.Controls.Add(Me.lb_localidad_valores_tabulados)
        Me.TPanel_Determinacion_zona_climatica_valores_tabulados.Controls.Add(Me.lb_provincia_valor_valores_tabulados)
        Me.TPanel_Determinacion_zona_climatica_valores_tabulados.Controls.Add(Me.lb_provincia_valores_tabulados)
        Me.TPanel_Determinacion_zona_climatica_valores_tabulados.Controls.Add(Me.lb_altura_referencia_valor_valores_tabulados)
        Me.TPanel_Determinacion_zona_climatica_valores_tabulados.Controls.Add(Me.lb_altura_referencia_valores_tabulados)
        Me.TPanel_Determinacion_zona_climatica_valores_tabulados.Controls.Add(Me.lb_valor_zona_climatica_valores_tabulados)
        Me.TPanel_Determinacion_zona_climatica_valores_tabulados.Controls.Add(Me.ccf_zona_climatica_valores_tabulados)
        Me.TPanel_Determinacion_zona_climatica_valores_tabulados.Controls.Add(Me.lb_zona_climatica_desnivel_valores_tabulados)
        Me.TPanel_Determinacion_zona_climatica_valores_tabulados.Controls.Add(Me.lb_zona_climatica_valores_tabulados)
        Me.TPanel_Determinacion_zona_climatica_valores_tabulados.DATO10 = Nothing
        Me.TPanel_Determinacion_zona_climatica_valores_tabulados.DATO11 = Nothing
        Me.TPanel_Determinacion_zona_climatica_valores_tabulados.DATO11a = Nothing
        Me.TPanel_Determinacion_zona_climatica_valores_tabulados.DATO12 = Nothing
        Me.TPanel_Determinacion_zona_climatica_valores_tabulados.DATO3 = Nothing
        Me.TPanel_Determinacion_zona_climatica_valores_tabulados.DATO8 = Nothing
        Me.TPanel_Determinacion_zona_climatica_valores_tabulados.DATO9 = Nothing
        Me.TPanel_Determinacion_zona_climatica_valores_tabulados.Location = New System.Drawing.Point(16, 232)
        Me.TPanel_Determinacion_zona_climatica_valores_tabulados.Name = "TPanel_Determinacion_zona_climatica_valores_tabulados"
        Me.TPanel_Determinacion_zona_climatica_valores_tabulados.Size = New System.Drawing.Size(472, 220)
        Me.TPanel_Determinacion_zona_climatica_valores_tabulados.TabIndex = 125
        '
        'tb_altura_localidad
        '
        Me.tb_altura_localidad.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_altura_localidad.Location = New System.Drawing.Point(304, 124)
        Me.tb_altura_localidad.Name = "tb_altura_localidad"
        Me.tb_altura_localidad.Size = New System.Drawing.Size(156, 24)
        Me.tb_altura_localidad.TabIndex = 291
        Me.tb_altura_localidad.Text = "0"
        Me.tb_altura_localidad.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lb_localidad_valor_valores_tabulados
        '
        Me.lb_localidad_valor_valores_tabulados.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lb_localidad_valor_valores_tabulados.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_localidad_valor_valores_tabulados.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_localidad_valor_valores_tabulados.Location = New System.Drawing.Point(304, 84)
        Me.lb_localidad_valor_valores_tabulados.Name = "lb_localidad_valor_valores_tabulados"
        Me.lb_localidad_valor_valores_tabulados.Size = New System.Drawing.Size(156, 24)
        Me.lb_localidad_valor_valores_tabulados.TabIndex = 290
        Me.lb_localidad_valor_valores_tabulados.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb_localidad_valores_tabulados
        '
        Me.lb_localidad_valores_tabulados.Location = New System.Drawing.Point(12, 88)
        Me.lb_localidad_valores_tabulados.Name = "lb_localidad_valores_tabulados"
        Me.lb_localidad_valores_tabulados.Size = New System.Drawing.Size(204, 24)
        Me.lb_localidad_valores_tabulados.TabIndex = 289
        Me.lb_localidad_valores_tabulados.Text = "Localidad"
        '
        'lb_provincia_valor_valores_tabulados
        '
        Me.lb_provincia_valor_valores_tabulados.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lb_provincia_valor_valores_tabulados.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_provincia_valor_valores_tabulados.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_provincia_valor_valores_tabulados.Location = New System.Drawing.Point(304, 8)
        Me.lb_provincia_valor_valores_tabulados.Name = "lb_provincia_valor_valores_tabulados"
        Me.lb_provincia_valor_valores_tabulados.Size = New System.Drawing.Size(156, 24)
        Me.lb_provincia_valor_valores_tabulados.TabIndex = 288
        Me.lb_provincia_valor_valores_tabulados.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb_provincia_valores_tabulados
        '
        Me.lb_provincia_valores_tabulados.Location = New System.Drawing.Point(12, 12)
        Me.lb_provincia_valores_tabulados.Name = "lb_provincia_valores_tabulados"
        Me.lb_provincia_valores_tabulados.Size = New System.Drawing.Size(204, 24)
        Me.lb_provincia_valores_tabulados.TabIndex = 287
        Me.lb_provincia_valores_tabulados.Text = "Provincia"
        '
        'lb_altura_referencia_valor_valores_tabulados
        '
        Me.lb_altura_referencia_valor_valores_tabulados.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lb_altura_referencia_valor_valores_tabulados.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_altura_referencia_valor_valores_tabulados.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_altura_referencia_valor_valores_tabulados.Location = New System.Drawing.Point(304, 48)
        Me.lb_altura_referencia_valor_valores_tabulados.Name = "lb_altura_referencia_valor_valores_tabulados"
        Me.lb_altura_referencia_valor_valores_tabulados.Size = New System.Drawing.Size(156, 24)
        Me.lb_altura_referencia_valor_valores_tabulados.TabIndex = 286
        Me.lb_altura_referencia_valor_valores_tabulados.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb_altura_referencia_valores_tabulados
        '
        Me.lb_altura_referencia_valores_tabulados.Location = New System.Drawing.Point(12, 52)
        Me.lb_altura_referencia_valores_tabulados.Name = "lb_altura_referencia_valores_tabulados"
        Me.lb_altura_referencia_valores_tabulados.Size = New System.Drawing.Size(332, 24)
        Me.lb_altura_referencia_valores_tabulados.TabIndex = 285
        Me.lb_altura_referencia_valores_tabulados.Text = "Altura de referencia de la capital de provincia:"
        '
        'lb_valor_zona_climatica_valores_tabulados
        '
        Me.lb_valor_zona_climatica_valores_tabulados.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lb_valor_zona_climatica_valores_tabulados.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_valor_zona_climatica_valores_tabulados.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_valor_zona_climatica_valores_tabulados.Location = New System.Drawing.Point(304, 172)
        Me.lb_valor_zona_climatica_valores_tabulados.Name = "lb_valor_zona_climatica_valores_tabulados"
        Me.lb_valor_zona_climatica_valores_tabulados.Size = New System.Drawing.Size(156, 24)
        Me.lb_valor_zona_climatica_valores_tabulados.TabIndex = 284
        Me.lb_valor_zona_climatica_valores_tabulados.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ccf_zona_climatica_valores_tabulados
        '
        Me.ccf_zona_climatica_valores_tabulados.BorderColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ccf_zona_climatica_valores_tabulados.ButtonColor = System.Drawing.SystemColors.Control
        Me.ccf_zona_climatica_valores_tabulados.Items.AddRange(New Object() {"<200", "200<400", "400<600", "600<800", "800<1000", ">1000"})
        Me.ccf_zona_climatica_valores_tabulados.Location = New System.Drawing.Point(304, 124)
        Me.ccf_zona_climatica_valores_tabulados.Name = "ccf_zona_climatica_valores_tabulados"
        Me.ccf_zona_climatica_valores_tabulados.Size = New System.Drawing.Size(156, 24)
        Me.ccf_zona_climatica_valores_tabulados.TabIndex = 283
        Me.ccf_zona_climatica_valores_tabulados.Visible = False
        '
        'lb_zona_climatica_desnivel_valores_tabulados
        '
        Me.lb_zona_climatica_desnivel_valores_tabulados.Location = New System.Drawing.Point(8, 128)
        Me.lb_zona_climatica_desnivel_valores_tabulados.Name = "lb_zona_climatica_desnivel_valores_tabulados"
        Me.lb_zona_climatica_desnivel_valores_tabulados.Size = New System.Drawing.Size(284, 24)
        Me.lb_zona_climatica_desnivel_valores_tabulados.TabIndex = 282
        Me.lb_zona_climatica_desnivel_valores_tabulados.Text = "¿A que altitud se encuentra la localidad?"
        '
        'lb_zona_climatica_valores_tabulados
        '
        Me.lb_zona_climatica_valores_tabulados.Location = New System.Drawing.Point(8, 176)
        Me.lb_zona_climatica_valores_tabulados.Name = "lb_zona_climatica_valores_tabulados"
        Me.lb_zona_climatica_valores_tabulados.Size = New System.Drawing.Size(296, 20)
        Me.lb_zona_climatica_valores_tabulados.TabIndex = 61
        Me.lb_zona_climatica_valores_tabulados.Text = "Zona climática de la localidad según DB-HE : "
        '
        'Tpanel_aplicacion_limitacion_demanda_energetica
        '
        Me.Tpanel_aplicacion_limitacion_demanda_energetica.Controls.Add(Me.radio_aplicacion_limitacion_demanda_energetica_no)
        Me.Tpanel_aplicacion_limitacion_demanda_energetica.Controls.Add(Me.radio_aplicacion_limitacion_demanda_energetica_si)
        Me.Tpanel_aplicacion_limitacion_demanda_energetica.DATO10 = Nothing
        Me.Tpanel_aplicacion_limitacion_demanda_energetica.DATO11 = Nothing
        Me.Tpanel_aplicacion_limitacion_demanda_energetica.DATO11a = Nothing
        Me.Tpanel_aplicacion_limitacion_demanda_energetica.DATO12 = Nothing
        Me.Tpanel_aplicacion_limitacion_demanda_energetica.DATO3 = Nothing
        Me.Tpanel_aplicacion_limitacion_demanda_energetica.DATO8 = Nothing
        Me.Tpanel_aplicacion_limitacion_demanda_energetica.DATO9 = Nothing
        Me.Tpanel_aplicacion_limitacion_demanda_energetica.Location = New System.Drawing.Point(16, 68)
        Me.Tpanel_aplicacion_limitacion_demanda_energetica.Name = "Tpanel_aplicacion_limitacion_demanda_energetica"
        Me.Tpanel_aplicacion_limitacion_demanda_energetica.Size = New System.Drawing.Size(472, 60)
        Me.Tpanel_aplicacion_limitacion_demanda_energetica.TabIndex = 121
        '
        'radio_aplicacion_limitacion_demanda_energetica_no
        '
        Me.radio_aplicacion_limitacion_demanda_energetica_no.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_aplicacion_limitacion_demanda_energetica_no.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_aplicacion_limitacion_demanda_energetica_no.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_aplicacion_limitacion_demanda_energetica_no.Location = New System.Drawing.Point(12, 32)
        Me.radio_aplicacion_limitacion_demanda_energetica_no.Name = "radio_aplicacion_limitacion_demanda_energetica_no"
        Me.radio_aplicacion_limitacion_demanda_energetica_no.Size = New System.Drawing.Size(328, 17)
        Me.radio_aplicacion_limitacion_demanda_energetica_no.TabIndex = 0
        Me.radio_aplicacion_limitacion_demanda_energetica_no.Tag = "2"
        Me.radio_aplicacion_limitacion_demanda_energetica_no.text = "No"
        '
        'radio_aplicacion_limitacion_demanda_energetica_si
        '
        Me.radio_aplicacion_limitacion_demanda_energetica_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_aplicacion_limitacion_demanda_energetica_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_aplicacion_limitacion_demanda_energetica_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_aplicacion_limitacion_demanda_energetica_si.Location = New System.Drawing.Point(12, 8)
        Me.radio_aplicacion_limitacion_demanda_energetica_si.Name = "radio_aplicacion_limitacion_demanda_energetica_si"
        Me.radio_aplicacion_limitacion_demanda_energetica_si.Size = New System.Drawing.Size(328, 17)
        Me.radio_aplicacion_limitacion_demanda_energetica_si.TabIndex = 1
        Me.radio_aplicacion_limitacion_demanda_energetica_si.Tag = "1"
        Me.radio_aplicacion_limitacion_demanda_energetica_si.text = "Si"
        '
        'lb_titulo_HE1_1
        '
        Me.lb_titulo_HE1_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_titulo_HE1_1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_titulo_HE1_1.Location = New System.Drawing.Point(12, 8)
        Me.lb_titulo_HE1_1.Name = "lb_titulo_HE1_1"
        Me.lb_titulo_HE1_1.Size = New System.Drawing.Size(780, 28)
        Me.lb_titulo_HE1_1.TabIndex = 120
        Me.lb_titulo_HE1_1.Text = "Sección HE 1. Limitación de demanda energética"
        Me.lb_titulo_HE1_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb_aplicacion_limitacion_demanda_energetica
        '
        Me.lb_aplicacion_limitacion_demanda_energetica.Location = New System.Drawing.Point(16, 44)
        Me.lb_aplicacion_limitacion_demanda_energetica.Name = "lb_aplicacion_limitacion_demanda_energetica"
        Me.lb_aplicacion_limitacion_demanda_energetica.Size = New System.Drawing.Size(352, 24)
        Me.lb_aplicacion_limitacion_demanda_energetica.TabIndex = 51
        Me.lb_aplicacion_limitacion_demanda_energetica.Text = "¿Es de aplicación la limitación de la demanda energética?"
        '
        'TPanel_Determinacion_zona_climatica
        '
        Me.TPanel_Determinacion_zona_climatica.Alto_fijo = 88
        Me.TPanel_Determinacion_zona_climatica.Ancho_fijo = 472
        Me.TPanel_Determinacion_zona_climatica.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_Determinacion_zona_climatica.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TPanel_Determinacion_zona_climatica.Controls.Add(Me.radio_zona_climatica_valores_tabulados)
        Me.TPanel_Determinacion_zona_climatica.Controls.Add(Me.radio_zona_climatica_registros_climaticos)
        Me.TPanel_Determinacion_zona_climatica.Controls.Add(Me.lb_metodo_determinacion_zona_climatica)
        Me.TPanel_Determinacion_zona_climatica.Controls.Add(Me.Control_informacion_HE1_3)
        Me.TPanel_Determinacion_zona_climatica.DATO10 = Nothing
        Me.TPanel_Determinacion_zona_climatica.DATO11 = Nothing
        Me.TPanel_Determinacion_zona_climatica.DATO11a = Nothing
        Me.TPanel_Determinacion_zona_climatica.DATO12 = Nothing
        Me.TPanel_Determinacion_zona_climatica.DATO3 = Nothing
        Me.TPanel_Determinacion_zona_climatica.DATO8 = Nothing
        Me.TPanel_Determinacion_zona_climatica.DATO9 = Nothing
        Me.TPanel_Determinacion_zona_climatica.Location = New System.Drawing.Point(16, 136)
        Me.TPanel_Determinacion_zona_climatica.Name = "TPanel_Determinacion_zona_climatica"
        Me.TPanel_Determinacion_zona_climatica.Size = New System.Drawing.Size(472, 88)
        Me.TPanel_Determinacion_zona_climatica.TabIndex = 57
        '
        'radio_zona_climatica_valores_tabulados
        '
        Me.radio_zona_climatica_valores_tabulados.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_zona_climatica_valores_tabulados.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_zona_climatica_valores_tabulados.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_zona_climatica_valores_tabulados.Location = New System.Drawing.Point(12, 36)
        Me.radio_zona_climatica_valores_tabulados.Name = "radio_zona_climatica_valores_tabulados"
        Me.radio_zona_climatica_valores_tabulados.Size = New System.Drawing.Size(328, 17)
        Me.radio_zona_climatica_valores_tabulados.TabIndex = 3
        Me.radio_zona_climatica_valores_tabulados.Tag = "1"
        Me.radio_zona_climatica_valores_tabulados.text = "A partir de valores tabulados"
        '
        'radio_zona_climatica_registros_climaticos
        '
        Me.radio_zona_climatica_registros_climaticos.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_zona_climatica_registros_climaticos.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_zona_climatica_registros_climaticos.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_zona_climatica_registros_climaticos.Location = New System.Drawing.Point(12, 56)
        Me.radio_zona_climatica_registros_climaticos.Name = "radio_zona_climatica_registros_climaticos"
        Me.radio_zona_climatica_registros_climaticos.Size = New System.Drawing.Size(328, 17)
        Me.radio_zona_climatica_registros_climaticos.TabIndex = 2
        Me.radio_zona_climatica_registros_climaticos.Tag = "2"
        Me.radio_zona_climatica_registros_climaticos.text = "A partir de registros climáticos"
        '
        'lb_metodo_determinacion_zona_climatica
        '
        Me.lb_metodo_determinacion_zona_climatica.Location = New System.Drawing.Point(4, 8)
        Me.lb_metodo_determinacion_zona_climatica.Name = "lb_metodo_determinacion_zona_climatica"
        Me.lb_metodo_determinacion_zona_climatica.Size = New System.Drawing.Size(432, 20)
        Me.lb_metodo_determinacion_zona_climatica.TabIndex = 61
        Me.lb_metodo_determinacion_zona_climatica.Text = "¿Que método de determinación de la zona climática desea utilizar?"
        '
        'Control_informacion_HE1_3
        '
        Me.Control_informacion_HE1_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_HE1_3.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_HE1_3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_HE1_3.Location = New System.Drawing.Point(432, 52)
        Me.Control_informacion_HE1_3.Name = "Control_informacion_HE1_3"
        Me.Control_informacion_HE1_3.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_HE1_3.TabIndex = 291
        '
        'TPanel_Determinacion_zona_climatica_registros_climaticos
        '
        Me.TPanel_Determinacion_zona_climatica_registros_climaticos.Alto_fijo = 108
        Me.TPanel_Determinacion_zona_climatica_registros_climaticos.Ancho_fijo = 472
        Me.TPanel_Determinacion_zona_climatica_registros_climaticos.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_Determinacion_zona_climatica_registros_climaticos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TPanel_Determinacion_zona_climatica_registros_climaticos.Controls.Add(Me.lb_valor_zona_climatica_registros_climaticos)
        Me.TPanel_Determinacion_zona_climatica_registros_climaticos.Controls.Add(Me.Label222)
        Me.TPanel_Determinacion_zona_climatica_registros_climaticos.Controls.Add(Me.ccf_zona_climatica_registros_climaticos)
        Me.TPanel_Determinacion_zona_climatica_registros_climaticos.Controls.Add(Me.lb_zona_climatica)
        Me.TPanel_Determinacion_zona_climatica_registros_climaticos.DATO10 = Nothing
        Me.TPanel_Determinacion_zona_climatica_registros_climaticos.DATO11 = Nothing
        Me.TPanel_Determinacion_zona_climatica_registros_climaticos.DATO11a = Nothing
        Me.TPanel_Determinacion_zona_climatica_registros_climaticos.DATO12 = Nothing
        Me.TPanel_Determinacion_zona_climatica_registros_climaticos.DATO3 = Nothing
        Me.TPanel_Determinacion_zona_climatica_registros_climaticos.DATO8 = Nothing
        Me.TPanel_Determinacion_zona_climatica_registros_climaticos.DATO9 = Nothing
        Me.TPanel_Determinacion_zona_climatica_registros_climaticos.Location = New System.Drawing.Point(16, 232)
        Me.TPanel_Determinacion_zona_climatica_registros_climaticos.Name = "TPanel_Determinacion_zona_climatica_registros_climaticos"
        Me.TPanel_Determinacion_zona_climatica_registros_climaticos.Size = New System.Drawing.Size(472, 108)
        Me.TPanel_Determinacion_zona_climatica_registros_climaticos.TabIndex = 126
        '
        'lb_valor_zona_climatica_registros_climaticos
        '
        Me.lb_valor_zona_climatica_registros_climaticos.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lb_valor_zona_climatica_registros_climaticos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_valor_zona_climatica_registros_climaticos.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_valor_zona_climatica_registros_climaticos.Location = New System.Drawing.Point(384, 72)
        Me.lb_valor_zona_climatica_registros_climaticos.Name = "lb_valor_zona_climatica_registros_climaticos"
        Me.lb_valor_zona_climatica_registros_climaticos.Size = New System.Drawing.Size(76, 24)
        Me.lb_valor_zona_climatica_registros_climaticos.TabIndex = 286
        Me.lb_valor_zona_climatica_registros_climaticos.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label222
        '
        Me.Label222.Location = New System.Drawing.Point(8, 76)
        Me.Label222.Name = "Label222"
        Me.Label222.Size = New System.Drawing.Size(296, 20)
        Me.Label222.TabIndex = 285
        Me.Label222.text = "Zona climática de la localidad según DB-HE : "
        '
        'ccf_zona_climatica_registros_climaticos
        '
        Me.ccf_zona_climatica_registros_climaticos.BorderColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ccf_zona_climatica_registros_climaticos.ButtonColor = System.Drawing.SystemColors.Control
        Me.ccf_zona_climatica_registros_climaticos.Items.AddRange(New Object() {"A3", "A4", "B3", "B4", "C1", "C2", "C3", "C4", "D1", "D2", "D3", "E1"})
        Me.ccf_zona_climatica_registros_climaticos.Location = New System.Drawing.Point(8, 36)
        Me.ccf_zona_climatica_registros_climaticos.Name = "ccf_zona_climatica_registros_climaticos"
        Me.ccf_zona_climatica_registros_climaticos.Size = New System.Drawing.Size(172, 24)
        Me.ccf_zona_climatica_registros_climaticos.TabIndex = 122
        '
        'lb_zona_climatica
        '
        Me.lb_zona_climatica.Location = New System.Drawing.Point(4, 8)
        Me.lb_zona_climatica.Name = "lb_zona_climatica"
        Me.lb_zona_climatica.Size = New System.Drawing.Size(436, 24)
        Me.lb_zona_climatica.TabIndex = 61
        Me.lb_zona_climatica.Text = "¿Cuál es la zona climática determinada a partir de registros climáticos?"
        '
        'Control_informacion_HE1_1
        '
        Me.Control_informacion_HE1_1.BackColor = System.Drawing.Color.White
        Me.Control_informacion_HE1_1.CorDeFondo = System.Drawing.Color.White
        Me.Control_informacion_HE1_1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_HE1_1.Location = New System.Drawing.Point(452, 40)
        Me.Control_informacion_HE1_1.Name = "Control_informacion_HE1_1"
        Me.Control_informacion_HE1_1.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_HE1_1.TabIndex = 131
        '
        'pnl_HE_Seccion3_5_1
        '
        Me.pnl_HE_Seccion3_5_1.Controls.Add(Me.Label158)
        Me.pnl_HE_Seccion3_5_1.Controls.Add(Me.gb_frecuencia_reposicion_lamparas)
        Me.pnl_HE_Seccion3_5_1.Controls.Add(Me.gb_reposicion_lamparas)
        Me.pnl_HE_Seccion3_5_1.Controls.Add(Me.Label151)
        Me.pnl_HE_Seccion3_5_1.Controls.Add(Me.Label152)
        Me.pnl_HE_Seccion3_5_1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.pnl_HE_Seccion3_5_1.Location = New System.Drawing.Point(16, 32)
        Me.pnl_HE_Seccion3_5_1.Name = "pnl_HE_Seccion3_5_1"
        Me.pnl_HE_Seccion3_5_1.Size = New System.Drawing.Size(808, 520)
        Me.pnl_HE_Seccion3_5_1.TabIndex = 467
        Me.pnl_HE_Seccion3_5_1.Visible = False
        '
        'Label158
        '
        Me.Label158.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label158.Location = New System.Drawing.Point(16, 40)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(592, 16)
        Me.Label158.TabIndex = 123
        Me.Label158.Text = "Plan de mantenimiento y conservación (Apartado 3.5)"
        '
        'gb_frecuencia_reposicion_lamparas
        '
        Me.gb_frecuencia_reposicion_lamparas.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.gb_frecuencia_reposicion_lamparas.Controls.Add(Me.rtb_frecuencia_reposicion_lamparas)
        Me.gb_frecuencia_reposicion_lamparas.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gb_frecuencia_reposicion_lamparas.Location = New System.Drawing.Point(16, 280)
        Me.gb_frecuencia_reposicion_lamparas.Name = "gb_frecuencia_reposicion_lamparas"
        Me.gb_frecuencia_reposicion_lamparas.Size = New System.Drawing.Size(776, 224)
        Me.gb_frecuencia_reposicion_lamparas.TabIndex = 122
        Me.gb_frecuencia_reposicion_lamparas.TabStop = False
        Me.gb_frecuencia_reposicion_lamparas.text = "Frecuencia de reeplazamiento de lámparas"
        '
        'rtb_frecuencia_reposicion_lamparas
        '
        Me.rtb_frecuencia_reposicion_lamparas.AcceptsTab = True
        Me.rtb_frecuencia_reposicion_lamparas.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.rtb_frecuencia_reposicion_lamparas.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtb_frecuencia_reposicion_lamparas.Location = New System.Drawing.Point(8, 20)
        Me.rtb_frecuencia_reposicion_lamparas.Name = "rtb_frecuencia_reposicion_lamparas"
        Me.rtb_frecuencia_reposicion_lamparas.Size = New System.Drawing.Size(760, 196)
        Me.rtb_frecuencia_reposicion_lamparas.TabIndex = 1
        Me.rtb_frecuencia_reposicion_lamparas.Text = ""
        '
        'gb_reposicion_lamparas
        '
        Me.gb_reposicion_lamparas.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.gb_reposicion_lamparas.Controls.Add(Me.rtb_reposicion_lamparas)
        Me.gb_reposicion_lamparas.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gb_reposicion_lamparas.Location = New System.Drawing.Point(16, 72)
        Me.gb_reposicion_lamparas.Name = "gb_reposicion_lamparas"
        Me.gb_reposicion_lamparas.Size = New System.Drawing.Size(776, 208)
        Me.gb_reposicion_lamparas.TabIndex = 121
        Me.gb_reposicion_lamparas.TabStop = False
        Me.gb_reposicion_lamparas.text = "Operaciones de reposición de lámparas"
        '
        'rtb_reposicion_lamparas
        '
        Me.rtb_reposicion_lamparas.AcceptsTab = True
        Me.rtb_reposicion_lamparas.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.rtb_reposicion_lamparas.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtb_reposicion_lamparas.Location = New System.Drawing.Point(8, 24)
        Me.rtb_reposicion_lamparas.Name = "rtb_reposicion_lamparas"
        Me.rtb_reposicion_lamparas.Size = New System.Drawing.Size(760, 176)
        Me.rtb_reposicion_lamparas.TabIndex = 0
        Me.rtb_reposicion_lamparas.Text = ""
        '
        'Label151
        '
        Me.Label151.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label151.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label151.Location = New System.Drawing.Point(12, 8)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(780, 28)
        Me.Label151.TabIndex = 120
        Me.Label151.Text = "Sección HE3 . Eficiencia energética de las instalaciones de iluminación"
        Me.Label151.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label152
        '
        Me.Label152.Location = New System.Drawing.Point(16, 56)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(592, 16)
        Me.Label152.TabIndex = 51
        Me.Label152.Text = "El plan de mantenimiento y conservación establece las siguientes pautas:"
        '
        'pnl_HE_Seccion3_4
        '
        Me.pnl_HE_Seccion3_4.Controls.Add(Me.Label57)
        Me.pnl_HE_Seccion3_4.Controls.Add(Me.TPanel_locais_iluminacion_SistemaControl)
        Me.pnl_HE_Seccion3_4.Controls.Add(Me.lb_titulo_HE3_4)
        Me.pnl_HE_Seccion3_4.Controls.Add(Me.TPanel_Local_caracteristicas_SistemasControl)
        Me.pnl_HE_Seccion3_4.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.pnl_HE_Seccion3_4.Location = New System.Drawing.Point(16, 32)
        Me.pnl_HE_Seccion3_4.Name = "pnl_HE_Seccion3_4"
        Me.pnl_HE_Seccion3_4.Size = New System.Drawing.Size(808, 520)
        Me.pnl_HE_Seccion3_4.TabIndex = 466
        Me.pnl_HE_Seccion3_4.Visible = False
        '
        'Label57
        '
        Me.Label57.BackColor = System.Drawing.Color.White
        Me.Label57.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.Location = New System.Drawing.Point(24, 40)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(760, 32)
        Me.Label57.TabIndex = 124
        Me.Label57.Text = "Comprobación de la existencia de un sistema de control y, en su caso,  de regulaci" & _
            "ón que optimice el aprovechamiento de la luz natural, cumpliento lo dispuesto en" & _
            " el apartado 2.2 de la sección HE 3"
        '
        'TPanel_locais_iluminacion_SistemaControl
        '
        Me.TPanel_locais_iluminacion_SistemaControl.Alto_fijo = 452
        Me.TPanel_locais_iluminacion_SistemaControl.Ancho_fijo = 302
        Me.TPanel_locais_iluminacion_SistemaControl.AutoScroll = True
        Me.TPanel_locais_iluminacion_SistemaControl.Controls.Add(Me.Label751)
        Me.TPanel_locais_iluminacion_SistemaControl.DATO10 = Nothing
        Me.TPanel_locais_iluminacion_SistemaControl.DATO11 = Nothing
        Me.TPanel_locais_iluminacion_SistemaControl.DATO11a = Nothing
        Me.TPanel_locais_iluminacion_SistemaControl.DATO12 = Nothing
        Me.TPanel_locais_iluminacion_SistemaControl.DATO3 = Nothing
        Me.TPanel_locais_iluminacion_SistemaControl.DATO8 = Nothing
        Me.TPanel_locais_iluminacion_SistemaControl.DATO9 = Nothing
        Me.TPanel_locais_iluminacion_SistemaControl.Location = New System.Drawing.Point(28, 72)
        Me.TPanel_locais_iluminacion_SistemaControl.Name = "TPanel_locais_iluminacion_SistemaControl"
        Me.TPanel_locais_iluminacion_SistemaControl.Size = New System.Drawing.Size(302, 432)
        Me.TPanel_locais_iluminacion_SistemaControl.TabIndex = 122
        '
        'Label751
        '
        Me.Label751.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label751.Location = New System.Drawing.Point(32, 8)
        Me.Label751.Name = "Label751"
        Me.Label751.Size = New System.Drawing.Size(228, 36)
        Me.Label751.TabIndex = 1
        Me.Label751.Text = "Defina locales en el programa de necesidades y superficies útiles"
        '
        'lb_titulo_HE3_4
        '
        Me.lb_titulo_HE3_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_titulo_HE3_4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_titulo_HE3_4.Location = New System.Drawing.Point(12, 8)
        Me.lb_titulo_HE3_4.Name = "lb_titulo_HE3_4"
        Me.lb_titulo_HE3_4.Size = New System.Drawing.Size(780, 28)
        Me.lb_titulo_HE3_4.TabIndex = 120
        Me.lb_titulo_HE3_4.Text = "Sección HE31. Eficiencia energética de las instalaciones de iluminación"
        Me.lb_titulo_HE3_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TPanel_Local_caracteristicas_SistemasControl
        '
        Me.TPanel_Local_caracteristicas_SistemasControl.Alto_fijo = 444
        Me.TPanel_Local_caracteristicas_SistemasControl.Ancho_fijo = 448
        Me.TPanel_Local_caracteristicas_SistemasControl.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_Local_caracteristicas_SistemasControl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TPanel_Local_caracteristicas_SistemasControl.Controls.Add(Me.Groupb23)
    End Sub

End Class
