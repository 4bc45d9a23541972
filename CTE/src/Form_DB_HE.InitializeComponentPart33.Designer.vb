Partial Public Class Form_DB_HE
    Inherits formulario_resx.form_resx

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart33()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_DB_HE))
        Me.TPanel_Local_caracteristicas_SistemasControl.Controls.Add(Me.lb_iluminacion_sistema_control)
        Me.TPanel_Local_caracteristicas_SistemasControl.DATO10 = Nothing
        Me.TPanel_Local_caracteristicas_SistemasControl.DATO11 = Nothing
        Me.TPanel_Local_caracteristicas_SistemasControl.DATO11a = Nothing
        Me.TPanel_Local_caracteristicas_SistemasControl.DATO12 = Nothing
        Me.TPanel_Local_caracteristicas_SistemasControl.DATO3 = Nothing
        Me.TPanel_Local_caracteristicas_SistemasControl.DATO8 = Nothing
        Me.TPanel_Local_caracteristicas_SistemasControl.DATO9 = Nothing
        Me.TPanel_Local_caracteristicas_SistemasControl.Location = New System.Drawing.Point(344, 72)
        Me.TPanel_Local_caracteristicas_SistemasControl.Name = "TPanel_Local_caracteristicas_SistemasControl"
        Me.TPanel_Local_caracteristicas_SistemasControl.Size = New System.Drawing.Size(448, 432)
        Me.TPanel_Local_caracteristicas_SistemasControl.TabIndex = 123
        Me.TPanel_Local_caracteristicas_SistemasControl.Visible = False
        Me.Groupb23.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb23.Controls.Add(Me.ck_SistemaControl_luz_3)
        Me.Groupb23.Controls.Add(Me.ck_SistemaControl_luz_4)
        Me.Groupb23.Controls.Add(Me.ck_SistemaControl_luz_2)
        Me.Groupb23.Controls.Add(Me.ck_SistemaControl_luz_1)
        Me.Groupb23.Location = New System.Drawing.Point(8, 48)
        Me.Groupb23.Name = "Groupb23"
        Me.Groupb23.Size = New System.Drawing.Size(432, 272)
        Me.Groupb23.TabIndex = 17
        Me.Groupb23.TabStop = False
        Me.Groupb23.Text = Nothing
        Me.ck_SistemaControl_luz_3.Location = New System.Drawing.Point(32, 140)
        Me.ck_SistemaControl_luz_3.Name = "ck_SistemaControl_luz_3"
        Me.ck_SistemaControl_luz_3.Size = New System.Drawing.Size(360, 56)
        Me.ck_SistemaControl_luz_3.TabIndex = 38
        Me.ck_SistemaControl_luz_3.Tag = "3"
        Me.ck_SistemaControl_luz_3.Text = "Control de encendido y apagado según presencia en la zona"
        Me.ck_SistemaControl_luz_4.Location = New System.Drawing.Point(32, 196)
        Me.ck_SistemaControl_luz_4.Name = "ck_SistemaControl_luz_4"
        Me.ck_SistemaControl_luz_4.Size = New System.Drawing.Size(360, 56)
        Me.ck_SistemaControl_luz_4.TabIndex = 37
        Me.ck_SistemaControl_luz_4.Tag = "4"
        Me.ck_SistemaControl_luz_4.Text = "Regulación y control por sistema centralizado de gestión"
        Me.ck_SistemaControl_luz_2.Location = New System.Drawing.Point(32, 84)
        Me.ck_SistemaControl_luz_2.Name = "ck_SistemaControl_luz_2"
        Me.ck_SistemaControl_luz_2.Size = New System.Drawing.Size(360, 56)
        Me.ck_SistemaControl_luz_2.TabIndex = 35
        Me.ck_SistemaControl_luz_2.Tag = "2"
        Me.ck_SistemaControl_luz_2.Text = "Regulación de iluminación artificial según aporte de luz natural por ventanas, cr" & _
            "istaleras, lucernario o claraboyas"
        Me.ck_SistemaControl_luz_1.Location = New System.Drawing.Point(32, 32)
        Me.ck_SistemaControl_luz_1.Name = "ck_SistemaControl_luz_1"
        Me.ck_SistemaControl_luz_1.Size = New System.Drawing.Size(360, 56)
        Me.ck_SistemaControl_luz_1.TabIndex = 34
        Me.ck_SistemaControl_luz_1.Tag = "1"
        Me.ck_SistemaControl_luz_1.Text = "Regulación y control bajo demanda del usuario,por interruptor manual, pulsador, p" & _
            "otenciómetro o mando a distancia"
        Me.lb_iluminacion_sistema_control.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lb_iluminacion_sistema_control.Font = New System.Drawing.Font("Tahoma", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_iluminacion_sistema_control.Location = New System.Drawing.Point(16, 24)
        Me.lb_iluminacion_sistema_control.Name = "lb_iluminacion_sistema_control"
        Me.lb_iluminacion_sistema_control.Size = New System.Drawing.Size(272, 16)
        Me.lb_iluminacion_sistema_control.TabIndex = 14
        Me.lb_iluminacion_sistema_control.Text = "Sistema de control y regulación"
        Me.pnl_HE_Seccion3_3.Controls.Add(Me.Label83)
        Me.pnl_HE_Seccion3_3.Controls.Add(Me.TPanel_locais_iluminacion_calculo)
        Me.pnl_HE_Seccion3_3.Controls.Add(Me.lb_titulo_HE3_3)
        Me.pnl_HE_Seccion3_3.Controls.Add(Me.TPanel_Local_caracteristicas_calculo)
        Me.pnl_HE_Seccion3_3.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.pnl_HE_Seccion3_3.Location = New System.Drawing.Point(20, 32)
        Me.pnl_HE_Seccion3_3.Name = "pnl_HE_Seccion3_3"
        Me.pnl_HE_Seccion3_3.Size = New System.Drawing.Size(808, 520)
        Me.pnl_HE_Seccion3_3.TabIndex = 465
        Me.pnl_HE_Seccion3_3.Visible = False
        Me.Label83.BackColor = System.Drawing.Color.White
        Me.Label83.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.Location = New System.Drawing.Point(24, 40)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(760, 16)
        Me.Label83.TabIndex = 125
        Me.Label83.Text = "Cálculo del valor de eficiencia energética de la instalación VEEI en cada zona (Cá" & _
            "lculo e índices)"
        Me.TPanel_locais_iluminacion_calculo.Alto_fijo = 452
        Me.TPanel_locais_iluminacion_calculo.Ancho_fijo = 302
        Me.TPanel_locais_iluminacion_calculo.AutoScroll = True
        Me.TPanel_locais_iluminacion_calculo.Controls.Add(Me.Label763)
        Me.TPanel_locais_iluminacion_calculo.DATO10 = Nothing
        Me.TPanel_locais_iluminacion_calculo.DATO11 = Nothing
        Me.TPanel_locais_iluminacion_calculo.DATO11a = Nothing
        Me.TPanel_locais_iluminacion_calculo.DATO12 = Nothing
        Me.TPanel_locais_iluminacion_calculo.DATO3 = Nothing
        Me.TPanel_locais_iluminacion_calculo.DATO8 = Nothing
        Me.TPanel_locais_iluminacion_calculo.DATO9 = Nothing
        Me.TPanel_locais_iluminacion_calculo.Location = New System.Drawing.Point(28, 56)
        Me.TPanel_locais_iluminacion_calculo.Name = "TPanel_locais_iluminacion_calculo"
        Me.TPanel_locais_iluminacion_calculo.Size = New System.Drawing.Size(302, 452)
        Me.TPanel_locais_iluminacion_calculo.TabIndex = 122
        Me.Label763.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label763.Location = New System.Drawing.Point(32, 8)
        Me.Label763.Name = "Label763"
        Me.Label763.Size = New System.Drawing.Size(228, 36)
        Me.Label763.TabIndex = 1
        Me.Label763.Text = "Defina locales en el programa de necesidades y superficies útiles"
        Me.lb_titulo_HE3_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_titulo_HE3_3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_titulo_HE3_3.Location = New System.Drawing.Point(12, 8)
        Me.lb_titulo_HE3_3.Name = "lb_titulo_HE3_3"
        Me.lb_titulo_HE3_3.Size = New System.Drawing.Size(780, 28)
        Me.lb_titulo_HE3_3.TabIndex = 120
        Me.lb_titulo_HE3_3.Text = "Sección HE31. Eficiencia energética de las instalaciones de iluminación"
        Me.lb_titulo_HE3_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TPanel_Local_caracteristicas_calculo.Alto_fijo = 444
        Me.TPanel_Local_caracteristicas_calculo.Ancho_fijo = 448
        Me.TPanel_Local_caracteristicas_calculo.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_Local_caracteristicas_calculo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TPanel_Local_caracteristicas_calculo.Controls.Add(Me.Groupb22)
        Me.TPanel_Local_caracteristicas_calculo.DATO10 = Nothing
        Me.TPanel_Local_caracteristicas_calculo.DATO11 = Nothing
        Me.TPanel_Local_caracteristicas_calculo.DATO11a = Nothing
        Me.TPanel_Local_caracteristicas_calculo.DATO12 = Nothing
        Me.TPanel_Local_caracteristicas_calculo.DATO3 = Nothing
        Me.TPanel_Local_caracteristicas_calculo.DATO8 = Nothing
        Me.TPanel_Local_caracteristicas_calculo.DATO9 = Nothing
        Me.TPanel_Local_caracteristicas_calculo.Location = New System.Drawing.Point(344, 60)
        Me.TPanel_Local_caracteristicas_calculo.Name = "TPanel_Local_caracteristicas_calculo"
        Me.TPanel_Local_caracteristicas_calculo.Size = New System.Drawing.Size(448, 444)
        Me.TPanel_Local_caracteristicas_calculo.TabIndex = 123
        Me.TPanel_Local_caracteristicas_calculo.Visible = False
        Me.Groupb22.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb22.Controls.Add(Me.tb_Potencia_total)
        Me.Groupb22.Controls.Add(Me.tb_Ra)
        Me.Groupb22.Controls.Add(Me.tb_UGR)
        Me.Groupb22.Controls.Add(Me.tb_FM)
        Me.Groupb22.Controls.Add(Me.lb_numero_puntos_valor)
        Me.Groupb22.Controls.Add(Me.tb_Em)
        Me.Groupb22.Controls.Add(Me.Advertencia_VEEI)
        Me.Groupb22.Controls.Add(Me.Label111)
        Me.Groupb22.Controls.Add(Me.lb_VEEIlimite)
        Me.Groupb22.Controls.Add(Me.lb_iluminacion_VEEI_limit)
        Me.Groupb22.Controls.Add(Me.lb_VEEI)
        Me.Groupb22.Controls.Add(Me.lb_iluminacion_VEEI)
        Me.Groupb22.Controls.Add(Me.lb_iluminacion_P)
        Me.Groupb22.Controls.Add(Me.lb_iluminacion_Ra)
        Me.Groupb22.Controls.Add(Me.lb_UGR)
        Me.Groupb22.Controls.Add(Me.lb_iluminacion_Em)
        Me.Groupb22.Controls.Add(Me.lb_iluminacion_FM)
        Me.Groupb22.Controls.Add(Me.lb_numero_puntos)
        Me.Groupb22.Location = New System.Drawing.Point(8, 8)
        Me.Groupb22.Name = "Groupb22"
        Me.Groupb22.Size = New System.Drawing.Size(432, 424)
        Me.Groupb22.TabIndex = 17
        Me.Groupb22.TabStop = False
        Me.Groupb22.Text = "Características do local"
        Me.tb_Potencia_total.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_Potencia_total.Location = New System.Drawing.Point(328, 204)
        Me.tb_Potencia_total.Name = "tb_Potencia_total"
        Me.tb_Potencia_total.Size = New System.Drawing.Size(64, 24)
        Me.tb_Potencia_total.TabIndex = 27
        Me.tb_Potencia_total.Text = ""
        Me.tb_Potencia_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.tb_Ra.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_Ra.Location = New System.Drawing.Point(328, 172)
        Me.tb_Ra.Name = "tb_Ra"
        Me.tb_Ra.Size = New System.Drawing.Size(64, 24)
        Me.tb_Ra.TabIndex = 25
        Me.tb_Ra.Text = ""
        Me.tb_Ra.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.tb_UGR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_UGR.Location = New System.Drawing.Point(328, 140)
        Me.tb_UGR.Name = "tb_UGR"
        Me.tb_UGR.Size = New System.Drawing.Size(64, 24)
        Me.tb_UGR.TabIndex = 23
        Me.tb_UGR.Text = ""
        Me.tb_UGR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.tb_FM.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_FM.Location = New System.Drawing.Point(328, 76)
        Me.tb_FM.Name = "tb_FM"
        Me.tb_FM.Size = New System.Drawing.Size(64, 24)
        Me.tb_FM.TabIndex = 7
        Me.tb_FM.Text = ""
        Me.tb_FM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.lb_numero_puntos_valor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_numero_puntos_valor.Location = New System.Drawing.Point(328, 16)
        Me.lb_numero_puntos_valor.Name = "lb_numero_puntos_valor"
        Me.lb_numero_puntos_valor.Size = New System.Drawing.Size(64, 24)
        Me.lb_numero_puntos_valor.TabIndex = 15
        Me.lb_numero_puntos_valor.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.tb_Em.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_Em.Location = New System.Drawing.Point(328, 108)
        Me.tb_Em.Name = "tb_Em"
        Me.tb_Em.Size = New System.Drawing.Size(64, 24)
        Me.tb_Em.TabIndex = 8
        Me.tb_Em.Text = ""
        Me.tb_Em.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Advertencia_VEEI.BackColor = System.Drawing.Color.White
        Me.Advertencia_VEEI.CorDeFondo = System.Drawing.Color.White
        Me.Advertencia_VEEI.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Advertencia_VEEI.Location = New System.Drawing.Point(396, 288)
        Me.Advertencia_VEEI.mensaxe = "El valor VEEI debe ser menor  que VEEI limit"
        Me.Advertencia_VEEI.Name = "Advertencia_VEEI"
        Me.Advertencia_VEEI.Size = New System.Drawing.Size(24, 24)
        Me.Advertencia_VEEI.TabIndex = 33
        Me.Advertencia_VEEI.Visible = False
        Me.Label111.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label111.Location = New System.Drawing.Point(180, 288)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(32, 24)
        Me.Label111.TabIndex = 32
        Me.Label111.Text = "<"
        Me.lb_VEEIlimite.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_VEEIlimite.Location = New System.Drawing.Point(328, 288)
        Me.lb_VEEIlimite.Name = "lb_VEEIlimite"
        Me.lb_VEEIlimite.Size = New System.Drawing.Size(64, 24)
        Me.lb_VEEIlimite.TabIndex = 31
        Me.lb_VEEIlimite.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lb_iluminacion_VEEI_limit.Font = New System.Drawing.Font("Tahoma", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_iluminacion_VEEI_limit.Location = New System.Drawing.Point(212, 292)
        Me.lb_iluminacion_VEEI_limit.Name = "lb_iluminacion_VEEI_limit"
        Me.lb_iluminacion_VEEI_limit.Size = New System.Drawing.Size(136, 16)
        Me.lb_iluminacion_VEEI_limit.TabIndex = 30
        Me.lb_iluminacion_VEEI_limit.Text = "VEEI  limit(W/m²)"
        Me.lb_VEEI.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_VEEI.Location = New System.Drawing.Point(108, 288)
        Me.lb_VEEI.Name = "lb_VEEI"
        Me.lb_VEEI.Size = New System.Drawing.Size(64, 24)
        Me.lb_VEEI.TabIndex = 29
        Me.lb_VEEI.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lb_iluminacion_VEEI.Font = New System.Drawing.Font("Tahoma", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_iluminacion_VEEI.Location = New System.Drawing.Point(12, 292)
        Me.lb_iluminacion_VEEI.Name = "lb_iluminacion_VEEI"
        Me.lb_iluminacion_VEEI.Size = New System.Drawing.Size(136, 16)
        Me.lb_iluminacion_VEEI.TabIndex = 28
        Me.lb_iluminacion_VEEI.Text = "VEEI (W/m²)"
        Me.lb_iluminacion_P.Font = New System.Drawing.Font("Tahoma", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_iluminacion_P.Location = New System.Drawing.Point(16, 212)
        Me.lb_iluminacion_P.Name = "lb_iluminacion_P"
        Me.lb_iluminacion_P.Size = New System.Drawing.Size(320, 24)
        Me.lb_iluminacion_P.TabIndex = 26
        Me.lb_iluminacion_P.Text = "Potencia ( W )"
        Me.lb_iluminacion_Ra.Font = New System.Drawing.Font("Tahoma", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_iluminacion_Ra.Location = New System.Drawing.Point(16, 180)
        Me.lb_iluminacion_Ra.Name = "lb_iluminacion_Ra"
        Me.lb_iluminacion_Ra.Size = New System.Drawing.Size(320, 24)
        Me.lb_iluminacion_Ra.TabIndex = 24
        Me.lb_iluminacion_Ra.Text = "Ra    : Índice de rendimiento de color "
        Me.lb_UGR.Font = New System.Drawing.Font("Tahoma", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_UGR.Location = New System.Drawing.Point(16, 148)
        Me.lb_UGR.Name = "lb_UGR"
        Me.lb_UGR.Size = New System.Drawing.Size(320, 24)
        Me.lb_UGR.TabIndex = 18
        Me.lb_UGR.Text = "UGR : Índice de deslumbramiento unificado "
        Me.lb_iluminacion_Em.Font = New System.Drawing.Font("Tahoma", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_iluminacion_Em.Location = New System.Drawing.Point(16, 116)
        Me.lb_iluminacion_Em.Name = "lb_iluminacion_Em"
        Me.lb_iluminacion_Em.Size = New System.Drawing.Size(320, 24)
        Me.lb_iluminacion_Em.TabIndex = 17
        Me.lb_iluminacion_Em.Text = "Em  : Iluminancia media horizontal mantenida "
        Me.lb_iluminacion_FM.Font = New System.Drawing.Font("Tahoma", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_iluminacion_FM.Location = New System.Drawing.Point(16, 84)
        Me.lb_iluminacion_FM.Name = "lb_iluminacion_FM"
        Me.lb_iluminacion_FM.Size = New System.Drawing.Size(320, 24)
        Me.lb_iluminacion_FM.TabIndex = 16
        Me.lb_iluminacion_FM.Text = "Fm   : Factor de mantenimiento"
        Me.lb_numero_puntos.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_numero_puntos.Location = New System.Drawing.Point(16, 20)
        Me.lb_numero_puntos.Name = "lb_numero_puntos"
        Me.lb_numero_puntos.Size = New System.Drawing.Size(300, 16)
        Me.lb_numero_puntos.TabIndex = 14
        Me.lb_numero_puntos.Text = "Nº de puntos de cálculo mínimo según DB-HE:"
        Me.pnl_HE_Seccion3_2.Controls.Add(Me.Label88)
        Me.pnl_HE_Seccion3_2.Controls.Add(Me.lb_titulo_HE3_2)
        Me.pnl_HE_Seccion3_2.Controls.Add(Me.TPanel_locais_iluminacion)
        Me.pnl_HE_Seccion3_2.Controls.Add(Me.TPanel_Local_caracteristicas)
        Me.pnl_HE_Seccion3_2.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.pnl_HE_Seccion3_2.Location = New System.Drawing.Point(16, 32)
        Me.pnl_HE_Seccion3_2.Name = "pnl_HE_Seccion3_2"
        Me.pnl_HE_Seccion3_2.Size = New System.Drawing.Size(808, 520)
        Me.pnl_HE_Seccion3_2.TabIndex = 464
        Me.pnl_HE_Seccion3_2.Visible = False
        Me.Label88.BackColor = System.Drawing.Color.White
        Me.Label88.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.Location = New System.Drawing.Point(16, 40)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(760, 16)
        Me.Label88.TabIndex = 126
        Me.Label88.Text = "Cálculo del valor de eficiencia energética de la instalación VEEI en cada zona (D" & _
            "escripción de los locales)"
        Me.lb_titulo_HE3_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_titulo_HE3_2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_titulo_HE3_2.Location = New System.Drawing.Point(12, 8)
        Me.lb_titulo_HE3_2.Name = "lb_titulo_HE3_2"
        Me.lb_titulo_HE3_2.Size = New System.Drawing.Size(780, 28)
        Me.lb_titulo_HE3_2.TabIndex = 120
        Me.lb_titulo_HE3_2.Text = "Sección HE31. Eficiencia energética de las instalaciones de iluminación"
        Me.lb_titulo_HE3_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TPanel_locais_iluminacion.Alto_fijo = 452
        Me.TPanel_locais_iluminacion.Ancho_fijo = 302
        Me.TPanel_locais_iluminacion.AutoScroll = True
        Me.TPanel_locais_iluminacion.Controls.Add(Me.Label749)
        Me.TPanel_locais_iluminacion.DATO10 = Nothing
        Me.TPanel_locais_iluminacion.DATO11 = Nothing
        Me.TPanel_locais_iluminacion.DATO11a = Nothing
        Me.TPanel_locais_iluminacion.DATO12 = Nothing
        Me.TPanel_locais_iluminacion.DATO3 = Nothing
        Me.TPanel_locais_iluminacion.DATO8 = Nothing
        Me.TPanel_locais_iluminacion.DATO9 = Nothing
        Me.TPanel_locais_iluminacion.Location = New System.Drawing.Point(28, 56)
        Me.TPanel_locais_iluminacion.Name = "TPanel_locais_iluminacion"
        Me.TPanel_locais_iluminacion.Size = New System.Drawing.Size(302, 452)
        Me.TPanel_locais_iluminacion.TabIndex = 122
        Me.Label749.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label749.Location = New System.Drawing.Point(32, 12)
        Me.Label749.Name = "Label749"
        Me.Label749.Size = New System.Drawing.Size(228, 36)
        Me.Label749.TabIndex = 0
        Me.Label749.Text = "Defina locales en el programa de necesidades y superficies útiles"
        Me.TPanel_Local_caracteristicas.Alto_fijo = 444
        Me.TPanel_Local_caracteristicas.Ancho_fijo = 448
        Me.TPanel_Local_caracteristicas.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_Local_caracteristicas.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TPanel_Local_caracteristicas.Controls.Add(Me.lb_tipo_local_iluminacion)
        Me.TPanel_Local_caracteristicas.Controls.Add(Me.Gb_CaracteristicasLocal)
        Me.TPanel_Local_caracteristicas.Controls.Add(Me.Gb_tipoZonaLocal)
        Me.TPanel_Local_caracteristicas.Controls.Add(Me.ccf_local_TipoActividad)
        Me.TPanel_Local_caracteristicas.Controls.Add(Me.Label16)
        Me.TPanel_Local_caracteristicas.DATO10 = Nothing
        Me.TPanel_Local_caracteristicas.DATO11 = Nothing
        Me.TPanel_Local_caracteristicas.DATO11a = Nothing
        Me.TPanel_Local_caracteristicas.DATO12 = Nothing
        Me.TPanel_Local_caracteristicas.DATO3 = Nothing
        Me.TPanel_Local_caracteristicas.DATO8 = Nothing
        Me.TPanel_Local_caracteristicas.DATO9 = Nothing
        Me.TPanel_Local_caracteristicas.Location = New System.Drawing.Point(344, 60)
        Me.TPanel_Local_caracteristicas.Name = "TPanel_Local_caracteristicas"
        Me.TPanel_Local_caracteristicas.Size = New System.Drawing.Size(448, 444)
        Me.TPanel_Local_caracteristicas.TabIndex = 123
        Me.TPanel_Local_caracteristicas.Visible = False
        Me.lb_tipo_local_iluminacion.Font = New System.Drawing.Font("Tahoma", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_tipo_local_iluminacion.Location = New System.Drawing.Point(16, 8)
        Me.lb_tipo_local_iluminacion.Name = "lb_tipo_local_iluminacion"
        Me.lb_tipo_local_iluminacion.Size = New System.Drawing.Size(184, 23)
        Me.lb_tipo_local_iluminacion.TabIndex = 18
        Me.lb_tipo_local_iluminacion.Text = "Tipo de zona del local"
        Me.Gb_CaracteristicasLocal.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Gb_CaracteristicasLocal.Controls.Add(Me.Label30)
        Me.Gb_CaracteristicasLocal.Controls.Add(Me.Label39)
        Me.Gb_CaracteristicasLocal.Controls.Add(Me.tb_Lonxitude)
        Me.Gb_CaracteristicasLocal.Controls.Add(Me.lb_KLocal)
        Me.Gb_CaracteristicasLocal.Controls.Add(Me.Label69)
        Me.Gb_CaracteristicasLocal.Controls.Add(Me.lb_SuperficieLocal)
        Me.Gb_CaracteristicasLocal.Controls.Add(Me.tb_distanciaLuminarias)
        Me.Gb_CaracteristicasLocal.Controls.Add(Me.Label53)
        Me.Gb_CaracteristicasLocal.Controls.Add(Me.Label48)
        Me.Gb_CaracteristicasLocal.Controls.Add(Me.tb_Anchura)
        Me.Gb_CaracteristicasLocal.Location = New System.Drawing.Point(8, 192)
        Me.Gb_CaracteristicasLocal.Name = "Gb_CaracteristicasLocal"
        Me.Gb_CaracteristicasLocal.Size = New System.Drawing.Size(432, 200)
        Me.Gb_CaracteristicasLocal.TabIndex = 17
        Me.Gb_CaracteristicasLocal.TabStop = False
        Me.Gb_CaracteristicasLocal.Text = "Características do local"
        Me.Label30.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(8, 32)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(128, 23)
        Me.Label30.TabIndex = 5
        Me.Label30.Text = "Longitud (m)"
        Me.Label39.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(232, 32)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(112, 23)
        Me.Label39.TabIndex = 6
        Me.Label39.Text = "Anchura (m)"
        Me.tb_Lonxitude.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_Lonxitude.Location = New System.Drawing.Point(152, 32)
        Me.tb_Lonxitude.Name = "tb_Lonxitude"
        Me.tb_Lonxitude.Size = New System.Drawing.Size(64, 24)
        Me.tb_Lonxitude.TabIndex = 7
        Me.tb_Lonxitude.Text = ""
        Me.tb_Lonxitude.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.lb_KLocal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_KLocal.Location = New System.Drawing.Point(152, 160)
        Me.lb_KLocal.Name = "lb_KLocal"
        Me.lb_KLocal.Size = New System.Drawing.Size(64, 24)
        Me.lb_KLocal.TabIndex = 15
        Me.lb_KLocal.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label69.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.Location = New System.Drawing.Point(8, 160)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(136, 16)
        Me.Label69.TabIndex = 14
        Me.Label69.Text = "K (Índice del local)"
        Me.lb_SuperficieLocal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_SuperficieLocal.Location = New System.Drawing.Point(152, 96)
        Me.lb_SuperficieLocal.Name = "lb_SuperficieLocal"
        Me.lb_SuperficieLocal.Size = New System.Drawing.Size(64, 24)
        Me.lb_SuperficieLocal.TabIndex = 13
        Me.lb_SuperficieLocal.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.tb_distanciaLuminarias.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_distanciaLuminarias.Location = New System.Drawing.Point(352, 96)
        Me.tb_distanciaLuminarias.Name = "tb_distanciaLuminarias"
        Me.tb_distanciaLuminarias.Size = New System.Drawing.Size(64, 24)
        Me.tb_distanciaLuminarias.TabIndex = 12
        Me.tb_distanciaLuminarias.Text = ""
        Me.tb_distanciaLuminarias.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Label53.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(8, 96)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(184, 23)
        Me.Label53.TabIndex = 9
        Me.Label53.Text = "Superficie (m²)"
        Me.Label48.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(232, 88)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(120, 64)
        Me.Label48.TabIndex = 10
        Me.Label48.Text = "Distancia del plano de trabajo de las luminarias (m)"
        Me.tb_Anchura.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_Anchura.Location = New System.Drawing.Point(352, 32)
        Me.tb_Anchura.Name = "tb_Anchura"
        Me.tb_Anchura.Size = New System.Drawing.Size(64, 24)
        Me.tb_Anchura.TabIndex = 8
        Me.tb_Anchura.Text = ""
        Me.tb_Anchura.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Gb_tipoZonaLocal.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Gb_tipoZonaLocal.Controls.Add(Me.radio_ZonaRepresentacion)
        Me.Gb_tipoZonaLocal.Controls.Add(Me.radio_ZonaNoRepresentacion)
        Me.Gb_tipoZonaLocal.Location = New System.Drawing.Point(8, 8)
        Me.Gb_tipoZonaLocal.Name = "Gb_tipoZonaLocal"
        Me.Gb_tipoZonaLocal.Size = New System.Drawing.Size(432, 100)
        Me.Gb_tipoZonaLocal.TabIndex = 16
        Me.Gb_tipoZonaLocal.TabStop = False
        Me.Gb_tipoZonaLocal.Text = Nothing
        Me.radio_ZonaRepresentacion.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_ZonaRepresentacion.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_ZonaRepresentacion.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_ZonaRepresentacion.Location = New System.Drawing.Point(16, 64)
        Me.radio_ZonaRepresentacion.Name = "radio_ZonaRepresentacion"
        Me.radio_ZonaRepresentacion.Size = New System.Drawing.Size(216, 17)
        Me.radio_ZonaRepresentacion.TabIndex = 2
        Me.radio_ZonaRepresentacion.Text = "Zona de representacion"
        Me.radio_ZonaNoRepresentacion.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_ZonaNoRepresentacion.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_ZonaNoRepresentacion.Checked = True
        Me.radio_ZonaNoRepresentacion.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_ZonaNoRepresentacion.Location = New System.Drawing.Point(16, 32)
        Me.radio_ZonaNoRepresentacion.Name = "radio_ZonaNoRepresentacion"
        Me.radio_ZonaNoRepresentacion.Size = New System.Drawing.Size(216, 17)
        Me.radio_ZonaNoRepresentacion.TabIndex = 1
        Me.radio_ZonaNoRepresentacion.TabStop = True
        Me.radio_ZonaNoRepresentacion.Text = "Zona de no representación"
        Me.ccf_local_TipoActividad.BorderColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ccf_local_TipoActividad.ButtonColor = System.Drawing.SystemColors.Control
        Me.ccf_local_TipoActividad.Location = New System.Drawing.Point(16, 144)
        Me.ccf_local_TipoActividad.Name = "ccf_local_TipoActividad"
        Me.ccf_local_TipoActividad.Size = New System.Drawing.Size(424, 24)
        Me.ccf_local_TipoActividad.TabIndex = 4
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(16, 120)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(184, 23)
        Me.Label16.TabIndex = 3
        Me.Label16.Text = "Tipo de actividad"
        Me.pnl_HE_Seccion3_1.Controls.Add(Me.Groupb221)
        Me.pnl_HE_Seccion3_1.Controls.Add(Me.lb_titulo_HE3_1)
        Me.pnl_HE_Seccion3_1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.pnl_HE_Seccion3_1.Location = New System.Drawing.Point(16, 32)
        Me.pnl_HE_Seccion3_1.Name = "pnl_HE_Seccion3_1"
        Me.pnl_HE_Seccion3_1.Size = New System.Drawing.Size(808, 520)
        Me.pnl_HE_Seccion3_1.TabIndex = 463
        Me.pnl_HE_Seccion3_1.Visible = False
        Me.Groupb221.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb221.Controls.Add(Me.PictureBox59)
        Me.Groupb221.Controls.Add(Me.lb_aplicacion_limitacion_eficiencia_iluminacion)
        Me.Groupb221.Controls.Add(Me.Tpanel_aplicacion_eficiencia_iluminacion)
        Me.Groupb221.Location = New System.Drawing.Point(12, 52)
        Me.Groupb221.Name = "Groupb221"
        Me.Groupb221.Size = New System.Drawing.Size(564, 144)
        Me.Groupb221.TabIndex = 122
        Me.Groupb221.TabStop = False
        Me.Groupb221.Text = Nothing
        Me.PictureBox59.Image = CType(resources.GetObject("PictureBox59.Image"), System.Drawing.Image)
        Me.PictureBox59.Location = New System.Drawing.Point(456, 24)
        Me.PictureBox59.Name = "PictureBox59"
        Me.PictureBox59.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox59.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox59.TabIndex = 119
        Me.PictureBox59.TabStop = False
        Me.lb_aplicacion_limitacion_eficiencia_iluminacion.Location = New System.Drawing.Point(12, 24)
        Me.lb_aplicacion_limitacion_eficiencia_iluminacion.Name = "lb_aplicacion_limitacion_eficiencia_iluminacion"
        Me.lb_aplicacion_limitacion_eficiencia_iluminacion.Size = New System.Drawing.Size(428, 32)
        Me.lb_aplicacion_limitacion_eficiencia_iluminacion.TabIndex = 51
        Me.lb_aplicacion_limitacion_eficiencia_iluminacion.Text = "¿Es de aplicación la sección HE 3  ""Eficiencia energética de las instalaciones de" & _
            " iluminación""?"
        Me.Tpanel_aplicacion_eficiencia_iluminacion.Controls.Add(Me.radio_aplicacion_limitacion_eficiencia_iluminacion_no)
        Me.Tpanel_aplicacion_eficiencia_iluminacion.Controls.Add(Me.radio_aplicacion_limitacion_eficiencia_iluminacion_si)
        Me.Tpanel_aplicacion_eficiencia_iluminacion.DATO10 = Nothing
        Me.Tpanel_aplicacion_eficiencia_iluminacion.DATO11 = Nothing
        Me.Tpanel_aplicacion_eficiencia_iluminacion.DATO11a = Nothing
        Me.Tpanel_aplicacion_eficiencia_iluminacion.DATO12 = Nothing
        Me.Tpanel_aplicacion_eficiencia_iluminacion.DATO3 = Nothing
        Me.Tpanel_aplicacion_eficiencia_iluminacion.DATO8 = Nothing
        Me.Tpanel_aplicacion_eficiencia_iluminacion.DATO9 = Nothing
        Me.Tpanel_aplicacion_eficiencia_iluminacion.Location = New System.Drawing.Point(12, 72)
        Me.Tpanel_aplicacion_eficiencia_iluminacion.Name = "Tpanel_aplicacion_eficiencia_iluminacion"
        Me.Tpanel_aplicacion_eficiencia_iluminacion.Size = New System.Drawing.Size(472, 60)
        Me.Tpanel_aplicacion_eficiencia_iluminacion.TabIndex = 121
        Me.radio_aplicacion_limitacion_eficiencia_iluminacion_no.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_aplicacion_limitacion_eficiencia_iluminacion_no.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_aplicacion_limitacion_eficiencia_iluminacion_no.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_aplicacion_limitacion_eficiencia_iluminacion_no.Location = New System.Drawing.Point(12, 32)
        Me.radio_aplicacion_limitacion_eficiencia_iluminacion_no.Name = "radio_aplicacion_limitacion_eficiencia_iluminacion_no"
        Me.radio_aplicacion_limitacion_eficiencia_iluminacion_no.Size = New System.Drawing.Size(328, 17)
        Me.radio_aplicacion_limitacion_eficiencia_iluminacion_no.TabIndex = 0
        Me.radio_aplicacion_limitacion_eficiencia_iluminacion_no.Tag = "2"
        Me.radio_aplicacion_limitacion_eficiencia_iluminacion_no.Text = "No"
        Me.radio_aplicacion_limitacion_eficiencia_iluminacion_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_aplicacion_limitacion_eficiencia_iluminacion_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_aplicacion_limitacion_eficiencia_iluminacion_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_aplicacion_limitacion_eficiencia_iluminacion_si.Location = New System.Drawing.Point(12, 8)
        Me.radio_aplicacion_limitacion_eficiencia_iluminacion_si.Name = "radio_aplicacion_limitacion_eficiencia_iluminacion_si"
        Me.radio_aplicacion_limitacion_eficiencia_iluminacion_si.Size = New System.Drawing.Size(328, 17)
        Me.radio_aplicacion_limitacion_eficiencia_iluminacion_si.TabIndex = 1
        Me.radio_aplicacion_limitacion_eficiencia_iluminacion_si.Tag = "1"
        Me.radio_aplicacion_limitacion_eficiencia_iluminacion_si.Text = "Si"
        Me.lb_titulo_HE3_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_titulo_HE3_1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_titulo_HE3_1.Location = New System.Drawing.Point(12, 8)
        Me.lb_titulo_HE3_1.Name = "lb_titulo_HE3_1"
        Me.lb_titulo_HE3_1.Size = New System.Drawing.Size(780, 28)
        Me.lb_titulo_HE3_1.TabIndex = 120
        Me.lb_titulo_HE3_1.Text = "Sección HE3. Eficiencia energética de las instalaciones de iluminación"
        Me.lb_titulo_HE3_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pnl_HE_Seccion1_21.Controls.Add(Me.Groupb3)
        Me.pnl_HE_Seccion1_21.Controls.Add(Me.Groupb2)
        Me.pnl_HE_Seccion1_21.Controls.Add(Me.Groupb1)
        Me.pnl_HE_Seccion1_21.Controls.Add(Me.Label337)
        Me.pnl_HE_Seccion1_21.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.pnl_HE_Seccion1_21.Location = New System.Drawing.Point(16, 32)
        Me.pnl_HE_Seccion1_21.Name = "pnl_HE_Seccion1_21"
        Me.pnl_HE_Seccion1_21.Size = New System.Drawing.Size(808, 520)
        Me.pnl_HE_Seccion1_21.TabIndex = 462
        Me.pnl_HE_Seccion1_21.Visible = False
        Me.Groupb3.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb3.Controls.Add(Me.PictureBox7)
    End Sub

End Class
