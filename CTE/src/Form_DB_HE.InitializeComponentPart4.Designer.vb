Partial Class Form_DB_HE
    Inherits formulario_resx.form_resx

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.pnl_HE_Seccion4_4.SuspendLayout()
        Me.Groupb209.SuspendLayout()
        Me.Groupb207.SuspendLayout()
        Me.Groupb205.SuspendLayout()
        Me.TPanel_contribucion_110.SuspendLayout()
        Me.Groupb208.SuspendLayout()
        Me.TransPanel1.SuspendLayout()
        Me.Groupb206.SuspendLayout()
        Me.pnl_HE_Seccion4_3.SuspendLayout()
        Me.TPanel_imposibilidad_contribucion_solar.SuspendLayout()
        Me.Gb_piscina_cubierta.SuspendLayout()
        Me.Groupb24.SuspendLayout()
        Me.pnl_HE_Seccion4_2.SuspendLayout()
        Me.Panel_indicar_temperatura_demanda.SuspendLayout()
        Me.Panel_calculo_criterios_demanda.SuspendLayout()
        Me.Panel_DB_HE4_criterios_60_grados.SuspendLayout()
        Me.Panel_DB_HE4_criterios_diferencia_60_grados.SuspendLayout()
        Me.pnl_HE_Seccion4_1.SuspendLayout()
        Me.Tpanel_contribucion_solar_minima_si.SuspendLayout()
        Me.Groupb251.SuspendLayout()
        Me.TransPanel10.SuspendLayout()
        Me.Groupb250.SuspendLayout()
        Me.pnl_HE_Seccion5_1.SuspendLayout()
        Me.TransPanel113.SuspendLayout()
        Me.Groupb131.SuspendLayout()
        Me.pnl_HE_Seccion4_final3.SuspendLayout()
        Me.Groupb53.SuspendLayout()
        Me.Groupb51.SuspendLayout()
        Me.Groupb50.SuspendLayout()
        Me.pnl_HE_Seccion4_final2.SuspendLayout()
        Me.Groupb52.SuspendLayout()
        Me.pnl_HE_Seccion4_final1.SuspendLayout()
        Me.Groupb49.SuspendLayout()
        Me.Groupb48.SuspendLayout()
        Me.Groupb47.SuspendLayout()
        Me.pnl_HE_Seccion4_opcion_condiciones_generales.SuspendLayout()
        Me.Gb_condiciones_genrales_y_componentes.SuspendLayout()
        Me.pnl_HE_Seccion3_6.SuspendLayout()
        Me.Groupb222.SuspendLayout()
        Me.TransPanel8.SuspendLayout()
        Me.Groupb223.SuspendLayout()
        Me.TransPanel9.SuspendLayout()
        Me.pnl_HE_Seccion1_1.SuspendLayout()
        Me.TPanel_Determinacion_zona_climatica_valores_tabulados.SuspendLayout()
        Me.Tpanel_aplicacion_limitacion_demanda_energetica.SuspendLayout()
        Me.TPanel_Determinacion_zona_climatica.SuspendLayout()
        Me.TPanel_Determinacion_zona_climatica_registros_climaticos.SuspendLayout()
        Me.pnl_HE_Seccion3_5_1.SuspendLayout()
        Me.gb_frecuencia_reposicion_lamparas.SuspendLayout()
        Me.gb_reposicion_lamparas.SuspendLayout()
        Me.pnl_HE_Seccion3_4.SuspendLayout()
        Me.TPanel_locais_iluminacion_SistemaControl.SuspendLayout()
        Me.TPanel_Local_caracteristicas_SistemasControl.SuspendLayout()
        Me.Groupb23.SuspendLayout()
        Me.pnl_HE_Seccion3_3.SuspendLayout()
        Me.TPanel_locais_iluminacion_calculo.SuspendLayout()
        Me.TPanel_Local_caracteristicas_calculo.SuspendLayout()
        Me.Groupb22.SuspendLayout()
        Me.pnl_HE_Seccion3_2.SuspendLayout()
        Me.TPanel_locais_iluminacion.SuspendLayout()
        Me.TPanel_Local_caracteristicas.SuspendLayout()
        Me.Gb_CaracteristicasLocal.SuspendLayout()
        Me.Gb_tipoZonaLocal.SuspendLayout()
        Me.pnl_HE_Seccion3_1.SuspendLayout()
        Me.Groupb221.SuspendLayout()
        Me.Tpanel_aplicacion_eficiencia_iluminacion.SuspendLayout()
        Me.pnl_HE_Seccion1_21.SuspendLayout()
        Me.Groupb3.SuspendLayout()
        Me.Groupb2.SuspendLayout()
        Me.Groupb1.SuspendLayout()
        Me.pnl_HE_Seccion1_20.SuspendLayout()
        Me.TransPanel7.SuspendLayout()
        Me.pnl_HE_Seccion1_19.SuspendLayout()
        Me.TransPanel16.SuspendLayout()
        Me.Groupb13.SuspendLayout()
        Me.Groupb14.SuspendLayout()
        Me.Groupb15.SuspendLayout()
        Me.Groupb16.SuspendLayout()
        Me.Groupb17.SuspendLayout()
        Me.Groupb18.SuspendLayout()
        Me.Groupb19.SuspendLayout()
        Me.Groupb20.SuspendLayout()
        Me.Groupb21.SuspendLayout()
        Me.pnl_HE_Seccion1_18.SuspendLayout()
        Me.Groupb210.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.Panel43.SuspendLayout()
        Me.TPanel_Caracteristicas6_AltaCarga.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.pnl_HE_Seccion1_13.SuspendLayout()
        Me.Groupb241.SuspendLayout()
        Me.Panel53.SuspendLayout()
        Me.Groupb240.SuspendLayout()
        Me.Panel52.SuspendLayout()
        Me.Groupb239.SuspendLayout()
        Me.Panel51.SuspendLayout()
        Me.Groupb238.SuspendLayout()
        Me.Panel50.SuspendLayout()
        Me.TPanel_Caracteristicas1_AltaCarga.SuspendLayout()
        Me.pnl_HE_Seccion1_12.SuspendLayout()
        Me.TransPanel6.SuspendLayout()
        Me.pnl_HE_Seccion1_11.SuspendLayout()
        Me.TransPanel5.SuspendLayout()
        Me.Groupb4.SuspendLayout()
        Me.Groupb5.SuspendLayout()
        Me.Groupb6.SuspendLayout()
        Me.Groupb7.SuspendLayout()
        Me.Groupb8.SuspendLayout()
        Me.Groupb9.SuspendLayout()
        Me.Groupb10.SuspendLayout()
        Me.Groupb11.SuspendLayout()
        Me.Groupb12.SuspendLayout()
        Me.pnl_HE_Seccion1_9.SuspendLayout()
        Me.Groupb243.SuspendLayout()
        Me.Panel37.SuspendLayout()
        Me.Panel18.SuspendLayout()
        Me.Groupb242.SuspendLayout()
        Me.Panel36.SuspendLayout()
        Me.Panel17.SuspendLayout()
        Me.TPanel_Caracteristicas5.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.pnl_HE_Seccion1_4.SuspendLayout()
        Me.pnl_procedimiento_comprobacion.SuspendLayout()
        Me.Tpnl_condiciones_aplicabilidad_simplificada.SuspendLayout()
        Me.pnl_HE_Seccion1_3.SuspendLayout()
        Me.TransPanel3.SuspendLayout()
        Me.Groupb249.SuspendLayout()
        Me.TransPanel4.SuspendLayout()
        Me.Groupb248.SuspendLayout()
        Me.TransPanel2.SuspendLayout()
        Me.Groupb247.SuspendLayout()
        Me.pnl_HE_Seccion1_2.SuspendLayout()
        Me.TPanel_clasificacion_exceso_humedad_interior.SuspendLayout()
        Me.Groupb219.SuspendLayout()
        Me.TPanel_clasificacion_cantidad_calor_disipado.SuspendLayout()
        Me.Groupb220.SuspendLayout()
        Me.pnl_HE_Seccion1_6.SuspendLayout()
        Me.Groupb246.SuspendLayout()
        Me.Panel29.SuspendLayout()
        Me.Groupb244.SuspendLayout()
        Me.Panel27.SuspendLayout()
        Me.TPanel_Caracteristicas2.SuspendLayout()
        Me.Groupb245.SuspendLayout()
        Me.Panel28.SuspendLayout()
        Me.pnl_HE_Seccion1_17.SuspendLayout()
        Me.Groupb228.SuspendLayout()
        Me.Panel42.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Groupb227.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel41.SuspendLayout()
        Me.TPanel_Caracteristicas5_AltaCarga.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.pnl_HE_Seccion1_10.SuspendLayout()
        Me.Groupb218.SuspendLayout()
        Me.Panel16.SuspendLayout()
        Me.Panel38.SuspendLayout()
        Me.TPanel_Caracteristicas6.SuspendLayout()
        Me.Panel15.SuspendLayout()
        Me.pnl_HE_Seccion3_5_3.SuspendLayout()
        Me.gb_periodicidad_limpieza_zona_iluminada.SuspendLayout()
        Me.gb_limpieza_zona_iluminada.SuspendLayout()
        Me.WinRoundPanel1.SuspendLayout()
        Me.pnl_HE_Titulo_seccion3.SuspendLayout()
        Me.Panel54.SuspendLayout()
        Me.pnl_HE_Titulo_seccion4.SuspendLayout()
        Me.Panel57.SuspendLayout()
        Me.pnl_HE_Titulo_seccion5.SuspendLayout()
        Me.Panel56.SuspendLayout()
        Me.pnl_HE_Seccion3_5_4.SuspendLayout()
        Me.gb_mantenimiento_sistemas_regulacion.SuspendLayout()
        Me.pnl_HE_Seccion3_5_2.SuspendLayout()
        Me.gb_periodicidad_metodologia_limpieza_luminarias.SuspendLayout()
        Me.gb_metodologia_limpieza_luminarias.SuspendLayout()
        Me.pnl_HE_Titulo_seccion2.SuspendLayout()
        Me.Panel61.SuspendLayout()
        Me.pnl_HE_Seccion2_1.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnl_HE_Seccion1_titulo_alta_carga
        '
        Me.pnl_HE_Seccion1_titulo_alta_carga.Controls.Add(Me.Label19)
        Me.pnl_HE_Seccion1_titulo_alta_carga.Controls.Add(Me.Label32)
        Me.pnl_HE_Seccion1_titulo_alta_carga.Controls.Add(Me.Label33)
        Me.pnl_HE_Seccion1_titulo_alta_carga.Controls.Add(Me.Panel59)
        Me.pnl_HE_Seccion1_titulo_alta_carga.Controls.Add(Me.Label109)
        Me.pnl_HE_Seccion1_titulo_alta_carga.Controls.Add(Me.Label155)
        Me.pnl_HE_Seccion1_titulo_alta_carga.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.pnl_HE_Seccion1_titulo_alta_carga.Location = New System.Drawing.Point(12, 32)
        Me.pnl_HE_Seccion1_titulo_alta_carga.Name = "pnl_HE_Seccion1_titulo_alta_carga"
        Me.pnl_HE_Seccion1_titulo_alta_carga.Size = New System.Drawing.Size(808, 520)
        Me.pnl_HE_Seccion1_titulo_alta_carga.TabIndex = 527
        Me.pnl_HE_Seccion1_titulo_alta_carga.Visible = False
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(680, 116)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(20, 44)
        Me.Label19.TabIndex = 131
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(108, 116)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(20, 44)
        Me.Label32.TabIndex = 130
        '
        'Label33
        '
        Me.Label33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label33.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(124, 116)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(572, 44)
        Me.Label33.TabIndex = 126
        Me.Label33.Text = "Fichas justificativas de la opción simplificada"
        '
        'Panel59
        '
        Me.Panel59.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel59.Controls.Add(Me.lb_alta_zona_alta_carga_ficha3)
        Me.Panel59.Controls.Add(Me.lb_alta_zona_alta_carga_ficha2)
        Me.Panel59.Controls.Add(Me.lb_alta_zona_alta_carga_ficha1)
        Me.Panel59.Controls.Add(Me.lb_alta_zona_alta_carga_inicio)
        Me.Panel59.Controls.Add(Me.lb_alta_zona_baja_carga_ficha3)
        Me.Panel59.Controls.Add(Me.lb_alta_zona_baja_carga_ficha2)
        Me.Panel59.Controls.Add(Me.lb_alta_zona_baja_carga_ficha1)
        Me.Panel59.Controls.Add(Me.lb_alta_zona_baja_carga_inicio)
        Me.Panel59.Location = New System.Drawing.Point(128, 160)
        Me.Panel59.Name = "Panel59"
        Me.Panel59.Size = New System.Drawing.Size(552, 316)
        Me.Panel59.TabIndex = 127
        '
        'lb_alta_zona_alta_carga_ficha3
        '
        Me.lb_alta_zona_alta_carga_ficha3.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_alta_zona_alta_carga_ficha3.ForeColor = System.Drawing.Color.Black
        Me.lb_alta_zona_alta_carga_ficha3.Location = New System.Drawing.Point(24, 248)
        Me.lb_alta_zona_alta_carga_ficha3.Name = "lb_alta_zona_alta_carga_ficha3"
        Me.lb_alta_zona_alta_carga_ficha3.Size = New System.Drawing.Size(488, 32)
        Me.lb_alta_zona_alta_carga_ficha3.TabIndex = 17
        Me.lb_alta_zona_alta_carga_ficha3.Tag = "7"
        Me.lb_alta_zona_alta_carga_ficha3.Text = "FICHA 3 CONFORMIDAD - Condensaciones"
        '
        'lb_alta_zona_alta_carga_ficha2
        '
        Me.lb_alta_zona_alta_carga_ficha2.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_alta_zona_alta_carga_ficha2.ForeColor = System.Drawing.Color.Black
        Me.lb_alta_zona_alta_carga_ficha2.Location = New System.Drawing.Point(24, 216)
        Me.lb_alta_zona_alta_carga_ficha2.Name = "lb_alta_zona_alta_carga_ficha2"
        Me.lb_alta_zona_alta_carga_ficha2.Size = New System.Drawing.Size(488, 32)
        Me.lb_alta_zona_alta_carga_ficha2.TabIndex = 16
        Me.lb_alta_zona_alta_carga_ficha2.Tag = "6"
        Me.lb_alta_zona_alta_carga_ficha2.Text = "FICHA 2 CONFORMIDAD - Demanda energética"
        '
        'lb_alta_zona_alta_carga_ficha1
        '
        Me.lb_alta_zona_alta_carga_ficha1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_alta_zona_alta_carga_ficha1.ForeColor = System.Drawing.Color.Black
        Me.lb_alta_zona_alta_carga_ficha1.Location = New System.Drawing.Point(24, 184)
        Me.lb_alta_zona_alta_carga_ficha1.Name = "lb_alta_zona_alta_carga_ficha1"
        Me.lb_alta_zona_alta_carga_ficha1.Size = New System.Drawing.Size(488, 32)
        Me.lb_alta_zona_alta_carga_ficha1.TabIndex = 15
        Me.lb_alta_zona_alta_carga_ficha1.Tag = "5"
        Me.lb_alta_zona_alta_carga_ficha1.Text = "FICHA 1 Cálculo de los parámetros característicos medios"
        '
        'lb_alta_zona_alta_carga_inicio
        '
        Me.lb_alta_zona_alta_carga_inicio.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_alta_zona_alta_carga_inicio.ForeColor = System.Drawing.Color.Black
        Me.lb_alta_zona_alta_carga_inicio.Location = New System.Drawing.Point(24, 152)
        Me.lb_alta_zona_alta_carga_inicio.Name = "lb_alta_zona_alta_carga_inicio"
        Me.lb_alta_zona_alta_carga_inicio.Size = New System.Drawing.Size(512, 32)
        Me.lb_alta_zona_alta_carga_inicio.TabIndex = 14
        Me.lb_alta_zona_alta_carga_inicio.Tag = "4"
        Me.lb_alta_zona_alta_carga_inicio.Text = "ZONAS DE ALTA CARGA TÉRMICA"
        '
        'lb_alta_zona_baja_carga_ficha3
        '
        Me.lb_alta_zona_baja_carga_ficha3.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_alta_zona_baja_carga_ficha3.ForeColor = System.Drawing.Color.Gray
        Me.lb_alta_zona_baja_carga_ficha3.Location = New System.Drawing.Point(24, 112)
        Me.lb_alta_zona_baja_carga_ficha3.Name = "lb_alta_zona_baja_carga_ficha3"
        Me.lb_alta_zona_baja_carga_ficha3.Size = New System.Drawing.Size(488, 32)
        Me.lb_alta_zona_baja_carga_ficha3.TabIndex = 13
        Me.lb_alta_zona_baja_carga_ficha3.Tag = "3"
        Me.lb_alta_zona_baja_carga_ficha3.Text = "FICHA 3 CONFORMIDAD - Condensaciones"
        '
        'lb_alta_zona_baja_carga_ficha2
        '
        Me.lb_alta_zona_baja_carga_ficha2.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_alta_zona_baja_carga_ficha2.ForeColor = System.Drawing.Color.Gray
        Me.lb_alta_zona_baja_carga_ficha2.Location = New System.Drawing.Point(24, 80)
        Me.lb_alta_zona_baja_carga_ficha2.Name = "lb_alta_zona_baja_carga_ficha2"
        Me.lb_alta_zona_baja_carga_ficha2.Size = New System.Drawing.Size(488, 32)
        Me.lb_alta_zona_baja_carga_ficha2.TabIndex = 12
        Me.lb_alta_zona_baja_carga_ficha2.Tag = "2"
        Me.lb_alta_zona_baja_carga_ficha2.Text = "FICHA 2 CONFORMIDAD - Demanda energética"
        '
        'lb_alta_zona_baja_carga_ficha1
        '
        Me.lb_alta_zona_baja_carga_ficha1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_alta_zona_baja_carga_ficha1.ForeColor = System.Drawing.Color.Gray
        Me.lb_alta_zona_baja_carga_ficha1.Location = New System.Drawing.Point(24, 48)
        Me.lb_alta_zona_baja_carga_ficha1.Name = "lb_alta_zona_baja_carga_ficha1"
        Me.lb_alta_zona_baja_carga_ficha1.Size = New System.Drawing.Size(488, 32)
        Me.lb_alta_zona_baja_carga_ficha1.TabIndex = 11
        Me.lb_alta_zona_baja_carga_ficha1.Tag = "1"
        Me.lb_alta_zona_baja_carga_ficha1.Text = "FICHA 1 Cálculo de los parámetros característicos medios"
        '
        'lb_alta_zona_baja_carga_inicio
        '
        Me.lb_alta_zona_baja_carga_inicio.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_alta_zona_baja_carga_inicio.ForeColor = System.Drawing.Color.Gray
        Me.lb_alta_zona_baja_carga_inicio.Location = New System.Drawing.Point(24, 16)
        Me.lb_alta_zona_baja_carga_inicio.Name = "lb_alta_zona_baja_carga_inicio"
        Me.lb_alta_zona_baja_carga_inicio.Size = New System.Drawing.Size(512, 32)
        Me.lb_alta_zona_baja_carga_inicio.TabIndex = 10
        Me.lb_alta_zona_baja_carga_inicio.Tag = "0"
        Me.lb_alta_zona_baja_carga_inicio.Text = "ZONAS DE BAJA CARGA TÉRMICA"
        '
        'Label109
        '
        Me.Label109.Font = New System.Drawing.Font("Tahoma", 50.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label109.Location = New System.Drawing.Point(524, 60)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(168, 56)
        Me.Label109.TabIndex = 129
        Me.Label109.Text = "HE"
        Me.Label109.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label155
        '
        Me.Label155.Font = New System.Drawing.Font("Tahoma", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label155.Location = New System.Drawing.Point(120, 64)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(428, 56)
        Me.Label155.TabIndex = 128
        Me.Label155.Text = "Documento Básico "
        Me.Label155.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_00
        '
        Me.Panel_00.Location = New System.Drawing.Point(0, 0)
        Me.Panel_00.Name = "Panel_00"
        Me.Panel_00.TabIndex = 0
        '
        'Groupb_panel00
        '
        Me.Groupb_panel00.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb_panel00.Location = New System.Drawing.Point(0, 0)
        Me.Groupb_panel00.Name = "Groupb_panel00"
        Me.Groupb_panel00.TabIndex = 0
        Me.Groupb_panel00.TabStop = False
        Me.Groupb_panel00.Text = Nothing
        '
        'Rtb_P00_01
        '
        Me.Rtb_P00_01.Location = New System.Drawing.Point(0, 0)
        Me.Rtb_P00_01.Name = "Rtb_P00_01"
        Me.Rtb_P00_01.TabIndex = 0
        Me.Rtb_P00_01.Text = ""
        '
        'pnl_HE_Seccion1_titulo_baja_carga
        '
        Me.pnl_HE_Seccion1_titulo_baja_carga.Controls.Add(Me.Label38)
        Me.pnl_HE_Seccion1_titulo_baja_carga.Controls.Add(Me.Label60)
        Me.pnl_HE_Seccion1_titulo_baja_carga.Controls.Add(Me.Label70)
        Me.pnl_HE_Seccion1_titulo_baja_carga.Controls.Add(Me.Panel60)
        Me.pnl_HE_Seccion1_titulo_baja_carga.Controls.Add(Me.Label194)
        Me.pnl_HE_Seccion1_titulo_baja_carga.Controls.Add(Me.Label196)
        Me.pnl_HE_Seccion1_titulo_baja_carga.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.pnl_HE_Seccion1_titulo_baja_carga.Location = New System.Drawing.Point(12, 32)
        Me.pnl_HE_Seccion1_titulo_baja_carga.Name = "pnl_HE_Seccion1_titulo_baja_carga"
        Me.pnl_HE_Seccion1_titulo_baja_carga.Size = New System.Drawing.Size(808, 520)
        Me.pnl_HE_Seccion1_titulo_baja_carga.TabIndex = 528
        Me.pnl_HE_Seccion1_titulo_baja_carga.Visible = False
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(680, 116)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(20, 44)
        Me.Label38.TabIndex = 131
        '
        'Label60
        '
        Me.Label60.Location = New System.Drawing.Point(108, 116)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(20, 44)
        Me.Label60.TabIndex = 130
        '
        'Label70
        '
        Me.Label70.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label70.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.Location = New System.Drawing.Point(124, 116)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(572, 44)
        Me.Label70.TabIndex = 126
        Me.Label70.Text = "Fichas justificativas de la opción simplificada"
        '
        'Panel60
        '
        Me.Panel60.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel60.Controls.Add(Me.lb_baja_zona_alta_carga_ficha3)
        Me.Panel60.Controls.Add(Me.lb_baja_zona_alta_carga_ficha2)
        Me.Panel60.Controls.Add(Me.lb_baja_zona_alta_carga_ficha1)
        Me.Panel60.Controls.Add(Me.lb_baja_zona_alta_carga_inicio)
        Me.Panel60.Controls.Add(Me.lb_baja_zona_baja_carga_ficha3)
        Me.Panel60.Controls.Add(Me.lb_baja_zona_baja_carga_ficha2)
        Me.Panel60.Controls.Add(Me.lb_baja_zona_baja_carga_ficha1)
        Me.Panel60.Controls.Add(Me.lb_baja_zona_baja_carga_inicio)
        Me.Panel60.Location = New System.Drawing.Point(128, 160)
        Me.Panel60.Name = "Panel60"
        Me.Panel60.Size = New System.Drawing.Size(552, 296)
        Me.Panel60.TabIndex = 127
        '
        'lb_baja_zona_alta_carga_ficha3
        '
        Me.lb_baja_zona_alta_carga_ficha3.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_baja_zona_alta_carga_ficha3.ForeColor = System.Drawing.Color.Gray
        Me.lb_baja_zona_alta_carga_ficha3.Location = New System.Drawing.Point(20, 248)
        Me.lb_baja_zona_alta_carga_ficha3.Name = "lb_baja_zona_alta_carga_ficha3"
        Me.lb_baja_zona_alta_carga_ficha3.Size = New System.Drawing.Size(504, 32)
        Me.lb_baja_zona_alta_carga_ficha3.TabIndex = 9
        Me.lb_baja_zona_alta_carga_ficha3.Tag = "7"
        Me.lb_baja_zona_alta_carga_ficha3.Text = "FICHA 3 CONFORMIDAD - Condensaciones"
        '
        'lb_baja_zona_alta_carga_ficha2
        '
        Me.lb_baja_zona_alta_carga_ficha2.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_baja_zona_alta_carga_ficha2.ForeColor = System.Drawing.Color.Gray
        Me.lb_baja_zona_alta_carga_ficha2.Location = New System.Drawing.Point(20, 216)
        Me.lb_baja_zona_alta_carga_ficha2.Name = "lb_baja_zona_alta_carga_ficha2"
        Me.lb_baja_zona_alta_carga_ficha2.Size = New System.Drawing.Size(504, 32)
        Me.lb_baja_zona_alta_carga_ficha2.TabIndex = 8
        Me.lb_baja_zona_alta_carga_ficha2.Tag = "6"
        Me.lb_baja_zona_alta_carga_ficha2.Text = "FICHA 2 CONFORMIDAD - Demanda energética"
        '
        'lb_baja_zona_alta_carga_ficha1
        '
        Me.lb_baja_zona_alta_carga_ficha1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_baja_zona_alta_carga_ficha1.ForeColor = System.Drawing.Color.Gray
        Me.lb_baja_zona_alta_carga_ficha1.Location = New System.Drawing.Point(20, 184)
        Me.lb_baja_zona_alta_carga_ficha1.Name = "lb_baja_zona_alta_carga_ficha1"
        Me.lb_baja_zona_alta_carga_ficha1.Size = New System.Drawing.Size(512, 32)
        Me.lb_baja_zona_alta_carga_ficha1.TabIndex = 7
        Me.lb_baja_zona_alta_carga_ficha1.Tag = "5"
        Me.lb_baja_zona_alta_carga_ficha1.Text = "FICHA 1 Cálculo de los parámetros característicos medios"
        '
        'lb_baja_zona_alta_carga_inicio
        '
        Me.lb_baja_zona_alta_carga_inicio.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_baja_zona_alta_carga_inicio.ForeColor = System.Drawing.Color.Gray
        Me.lb_baja_zona_alta_carga_inicio.Location = New System.Drawing.Point(20, 152)
        Me.lb_baja_zona_alta_carga_inicio.Name = "lb_baja_zona_alta_carga_inicio"
        Me.lb_baja_zona_alta_carga_inicio.Size = New System.Drawing.Size(512, 32)
        Me.lb_baja_zona_alta_carga_inicio.TabIndex = 6
        Me.lb_baja_zona_alta_carga_inicio.Tag = "4"
        Me.lb_baja_zona_alta_carga_inicio.Text = "ZONAS DE ALTA CARGA TÉRMICA"
        '
        'lb_baja_zona_baja_carga_ficha3
        '
        Me.lb_baja_zona_baja_carga_ficha3.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_baja_zona_baja_carga_ficha3.ForeColor = System.Drawing.Color.Black
        Me.lb_baja_zona_baja_carga_ficha3.Location = New System.Drawing.Point(24, 112)
        Me.lb_baja_zona_baja_carga_ficha3.Name = "lb_baja_zona_baja_carga_ficha3"
        Me.lb_baja_zona_baja_carga_ficha3.Size = New System.Drawing.Size(504, 32)
        Me.lb_baja_zona_baja_carga_ficha3.TabIndex = 5
        Me.lb_baja_zona_baja_carga_ficha3.Tag = "3"
        Me.lb_baja_zona_baja_carga_ficha3.Text = "FICHA 3 CONFORMIDAD - Condensaciones"
        '
        'lb_baja_zona_baja_carga_ficha2
        '
        Me.lb_baja_zona_baja_carga_ficha2.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_baja_zona_baja_carga_ficha2.ForeColor = System.Drawing.Color.Black
        Me.lb_baja_zona_baja_carga_ficha2.Location = New System.Drawing.Point(24, 80)
        Me.lb_baja_zona_baja_carga_ficha2.Name = "lb_baja_zona_baja_carga_ficha2"
        Me.lb_baja_zona_baja_carga_ficha2.Size = New System.Drawing.Size(504, 32)
        Me.lb_baja_zona_baja_carga_ficha2.TabIndex = 3
        Me.lb_baja_zona_baja_carga_ficha2.Tag = "2"
        Me.lb_baja_zona_baja_carga_ficha2.Text = "FICHA 2 CONFORMIDAD - Demanda energética"
        '
        'lb_baja_zona_baja_carga_ficha1
        '
        Me.lb_baja_zona_baja_carga_ficha1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_baja_zona_baja_carga_ficha1.ForeColor = System.Drawing.Color.Black
        Me.lb_baja_zona_baja_carga_ficha1.Location = New System.Drawing.Point(24, 48)
        Me.lb_baja_zona_baja_carga_ficha1.Name = "lb_baja_zona_baja_carga_ficha1"
        Me.lb_baja_zona_baja_carga_ficha1.Size = New System.Drawing.Size(512, 32)
        Me.lb_baja_zona_baja_carga_ficha1.TabIndex = 1
        Me.lb_baja_zona_baja_carga_ficha1.Tag = "1"
        Me.lb_baja_zona_baja_carga_ficha1.Text = "FICHA 1 Cálculo de los parámetros característicos medios"
        '
        'lb_baja_zona_baja_carga_inicio
        '
        Me.lb_baja_zona_baja_carga_inicio.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_baja_zona_baja_carga_inicio.ForeColor = System.Drawing.Color.Black
        Me.lb_baja_zona_baja_carga_inicio.Location = New System.Drawing.Point(24, 16)
        Me.lb_baja_zona_baja_carga_inicio.Name = "lb_baja_zona_baja_carga_inicio"
        Me.lb_baja_zona_baja_carga_inicio.Size = New System.Drawing.Size(512, 32)
        Me.lb_baja_zona_baja_carga_inicio.TabIndex = 0
        Me.lb_baja_zona_baja_carga_inicio.Tag = "0"
        Me.lb_baja_zona_baja_carga_inicio.Text = "ZONAS DE BAJA CARGA TÉRMICA"
        '
        'Label194
        '
        Me.Label194.Font = New System.Drawing.Font("Tahoma", 50.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label194.Location = New System.Drawing.Point(524, 60)
        Me.Label194.Name = "Label194"
        Me.Label194.Size = New System.Drawing.Size(168, 56)
        Me.Label194.TabIndex = 129
        Me.Label194.Text = "HE"
        Me.Label194.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label196
        '
        Me.Label196.Font = New System.Drawing.Font("Tahoma", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label196.Location = New System.Drawing.Point(120, 64)
        Me.Label196.Name = "Label196"
        Me.Label196.Size = New System.Drawing.Size(428, 56)
        Me.Label196.TabIndex = 128
        Me.Label196.Text = "Documento Básico "
        Me.Label196.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnl_HE_Titulo_seccion1
        '
        Me.pnl_HE_Titulo_seccion1.Controls.Add(Me.Label260)
        Me.pnl_HE_Titulo_seccion1.Controls.Add(Me.Label257)
        Me.pnl_HE_Titulo_seccion1.Controls.Add(Me.Label251)
        Me.pnl_HE_Titulo_seccion1.Controls.Add(Me.Panel55)
        Me.pnl_HE_Titulo_seccion1.Controls.Add(Me.Label274)
        Me.pnl_HE_Titulo_seccion1.Controls.Add(Me.Label277)
        Me.pnl_HE_Titulo_seccion1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.pnl_HE_Titulo_seccion1.Location = New System.Drawing.Point(12, 32)
        Me.pnl_HE_Titulo_seccion1.Name = "pnl_HE_Titulo_seccion1"
        Me.pnl_HE_Titulo_seccion1.Size = New System.Drawing.Size(808, 520)
        Me.pnl_HE_Titulo_seccion1.TabIndex = 472
        Me.pnl_HE_Titulo_seccion1.Visible = False
        '
        'Label260
        '
        Me.Label260.Location = New System.Drawing.Point(680, 116)
        Me.Label260.Name = "Label260"
        Me.Label260.Size = New System.Drawing.Size(20, 32)
        Me.Label260.TabIndex = 131
        '
        'Label257
        '
        Me.Label257.Location = New System.Drawing.Point(108, 116)
        Me.Label257.Name = "Label257"
        Me.Label257.Size = New System.Drawing.Size(20, 32)
        Me.Label257.TabIndex = 130
        '
        'Label251
        '
        Me.Label251.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label251.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label251.Location = New System.Drawing.Point(124, 116)
        Me.Label251.Name = "Label251"
        Me.Label251.Size = New System.Drawing.Size(560, 32)
        Me.Label251.TabIndex = 126
        Me.Label251.Text = "Ahorro de energía"
        '
        'Panel55
        '
        Me.Panel55.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel55.Controls.Add(Me.Label73)
        Me.Panel55.Controls.Add(Me.Label224)
        Me.Panel55.Controls.Add(Me.Label236)
        Me.Panel55.Controls.Add(Me.Label244)
        Me.Panel55.Controls.Add(Me.Label246)
        Me.Panel55.Location = New System.Drawing.Point(128, 144)
        Me.Panel55.Name = "Panel55"
        Me.Panel55.Size = New System.Drawing.Size(552, 316)
        Me.Panel55.TabIndex = 127
        '
        'Label73
        '
        Me.Label73.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.ForeColor = System.Drawing.Color.Gray
        Me.Label73.Location = New System.Drawing.Point(4, 144)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(540, 32)
        Me.Label73.TabIndex = 4
        Me.Label73.Text = "HE 5 Contribución fotovoltaica mínina de energía eléctrica"
        '
        'Label224
        '
        Me.Label224.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label224.ForeColor = System.Drawing.Color.Gray
        Me.Label224.Location = New System.Drawing.Point(4, 112)
        Me.Label224.Name = "Label224"
        Me.Label224.Size = New System.Drawing.Size(540, 32)
        Me.Label224.TabIndex = 3
        Me.Label224.Text = "HE 4 Contribución solar mínima de agua caliente sanitaria"
        '
        'Label236
        '
        Me.Label236.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label236.ForeColor = System.Drawing.Color.Gray
        Me.Label236.Location = New System.Drawing.Point(4, 80)
        Me.Label236.Name = "Label236"
        Me.Label236.Size = New System.Drawing.Size(540, 32)
        Me.Label236.TabIndex = 2
        Me.Label236.Text = "HE 3 Eficiencia energética de las instalaciones de iluminación"
        '
        'Label244
        '
        Me.Label244.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label244.ForeColor = System.Drawing.Color.Gray
        Me.Label244.Location = New System.Drawing.Point(4, 48)
        Me.Label244.Name = "Label244"
        Me.Label244.Size = New System.Drawing.Size(540, 32)
        Me.Label244.TabIndex = 1
        Me.Label244.Text = "HE 2 Rendimiento de las instalaciones térmicas"
        '
        'Label246
        '
        Me.Label246.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label246.ForeColor = System.Drawing.Color.Black
        Me.Label246.Location = New System.Drawing.Point(4, 16)
        Me.Label246.Name = "Label246"
        Me.Label246.Size = New System.Drawing.Size(540, 32)
        Me.Label246.TabIndex = 0
        Me.Label246.Text = "HE 1 Limitación de demanda energética"
        '
        'Label274
        '
        Me.Label274.Font = New System.Drawing.Font("Tahoma", 50.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label274.Location = New System.Drawing.Point(524, 60)
        Me.Label274.Name = "Label274"
        Me.Label274.Size = New System.Drawing.Size(168, 56)
        Me.Label274.TabIndex = 129
        Me.Label274.Text = "HE"
        Me.Label274.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label277
        '
        Me.Label277.Font = New System.Drawing.Font("Tahoma", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label277.Location = New System.Drawing.Point(120, 64)
        Me.Label277.Name = "Label277"
        Me.Label277.Size = New System.Drawing.Size(428, 56)
        Me.Label277.TabIndex = 128
        Me.Label277.Text = "Documento Básico "
        Me.Label277.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnl_HE_Seccion1_16
        '
        Me.pnl_HE_Seccion1_16.Controls.Add(Me.Label276)
        Me.pnl_HE_Seccion1_16.Controls.Add(Me.Groupb231)
        Me.pnl_HE_Seccion1_16.Controls.Add(Me.Label280)
        Me.pnl_HE_Seccion1_16.Controls.Add(Me.Groupb230)
        Me.pnl_HE_Seccion1_16.Controls.Add(Me.Label296)
        Me.pnl_HE_Seccion1_16.Controls.Add(Me.Groupb229)
        Me.pnl_HE_Seccion1_16.Controls.Add(Me.Label297)
        Me.pnl_HE_Seccion1_16.Controls.Add(Me.Label298)
        Me.pnl_HE_Seccion1_16.Controls.Add(Me.Label299)
        Me.pnl_HE_Seccion1_16.Controls.Add(Me.Label300)
        Me.pnl_HE_Seccion1_16.Controls.Add(Me.Label302)
        Me.pnl_HE_Seccion1_16.Controls.Add(Me.TPanel_Caracteristicas4_AltaCarga)
        Me.pnl_HE_Seccion1_16.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.pnl_HE_Seccion1_16.Location = New System.Drawing.Point(12, 28)
        Me.pnl_HE_Seccion1_16.Name = "pnl_HE_Seccion1_16"
        Me.pnl_HE_Seccion1_16.Size = New System.Drawing.Size(808, 524)
        Me.pnl_HE_Seccion1_16.TabIndex = 455
        Me.pnl_HE_Seccion1_16.Visible = False
        '
        'Label276
        '
        Me.Label276.BackColor = System.Drawing.Color.White
        Me.Label276.Font = New System.Drawing.Font("Tahoma", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label276.Location = New System.Drawing.Point(20, 360)
        Me.Label276.Name = "Label276"
        Me.Label276.Size = New System.Drawing.Size(144, 16)
        Me.Label276.TabIndex = 183
        Me.Label276.Text = "Orientación O"
        Me.Label276.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Groupb231
        '
        Me.Groupb231.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb231.Controls.Add(Me.lb_Umedia_OcosO_alta_carga)
        Me.Groupb231.Controls.Add(Me.Panel7)
        Me.Groupb231.Controls.Add(Me.Panel40)
        Me.Groupb231.Controls.Add(Me.Control_DB_HE_ficha_peches_tipos_envolvente_5elem_alta_carga2)
        Me.Groupb231.Controls.Add(Me.ctr_advertencia_alta_ocosO)
        Me.Groupb231.Controls.Add(Me.PictureBox21)
        Me.Groupb231.Controls.Add(Me.lb_Ulimite_OcosO_alta_carga)
        Me.Groupb231.Location = New System.Drawing.Point(8, 360)
        Me.Groupb231.Name = "Groupb231"
        Me.Groupb231.Size = New System.Drawing.Size(572, 164)
        Me.Groupb231.TabIndex = 224
        Me.Groupb231.TabStop = False
        Me.Groupb231.Text = Nothing
        '
        'lb_Umedia_OcosO_alta_carga
        '
        Me.lb_Umedia_OcosO_alta_carga.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lb_Umedia_OcosO_alta_carga.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Umedia_OcosO_alta_carga.Location = New System.Drawing.Point(456, 96)
        Me.lb_Umedia_OcosO_alta_carga.Name = "lb_Umedia_OcosO_alta_carga"
        Me.lb_Umedia_OcosO_alta_carga.Size = New System.Drawing.Size(44, 24)
        Me.lb_Umedia_OcosO_alta_carga.TabIndex = 184
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.Label52)
        Me.Panel7.Controls.Add(Me.ccf_PorcentaxeOcos_alta_O)
        Me.Panel7.Location = New System.Drawing.Point(248, 12)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(208, 148)
        Me.Panel7.TabIndex = 197
        '
        'Label52
        '
        Me.Label52.Location = New System.Drawing.Point(24, 88)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(152, 20)
        Me.Label52.TabIndex = 195
        Me.Label52.Text = "Porcentaje de huecos:"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ccf_PorcentaxeOcos_alta_O
        '
        Me.ccf_PorcentaxeOcos_alta_O.BorderColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ccf_PorcentaxeOcos_alta_O.ButtonColor = System.Drawing.SystemColors.Control
        Me.ccf_PorcentaxeOcos_alta_O.Items.AddRange(New Object() {"de 0% a  10%", "de 10% a  20%", "de 20% a  30%", "de 30% a  40%", "de 40% a  50%", "de 50% a  60%"})
    End Sub

End Class
