Partial Class Form_DB_HE
    Inherits formulario_resx.form_resx

    'NOTA: El Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart43()
        Me.pnl_HE_Titulo_seccion4.Controls.Add(Me.Label462)
        Me.pnl_HE_Titulo_seccion4.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.pnl_HE_Titulo_seccion4.Location = New System.Drawing.Point(12, 32)
        Me.pnl_HE_Titulo_seccion4.Name = "pnl_HE_Titulo_seccion4"
        Me.pnl_HE_Titulo_seccion4.Size = New System.Drawing.Size(808, 520)
        Me.pnl_HE_Titulo_seccion4.TabIndex = 476
        Me.pnl_HE_Titulo_seccion4.Visible = False
        '
        'Label374
        '
        Me.Label374.Location = New System.Drawing.Point(680, 116)
        Me.Label374.Name = "Label374"
        Me.Label374.Size = New System.Drawing.Size(20, 32)
        Me.Label374.TabIndex = 131
        '
        'Label454
        '
        Me.Label454.Location = New System.Drawing.Point(108, 116)
        Me.Label454.Name = "Label454"
        Me.Label454.Size = New System.Drawing.Size(20, 32)
        Me.Label454.TabIndex = 130
        '
        'Label455
        '
        Me.Label455.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label455.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label455.Location = New System.Drawing.Point(124, 116)
        Me.Label455.Name = "Label455"
        Me.Label455.Size = New System.Drawing.Size(560, 32)
        Me.Label455.TabIndex = 126
        Me.Label455.Text = "Ahorro de energía"
        '
        'Panel57
        '
        Me.Panel57.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel57.Controls.Add(Me.Label456)
        Me.Panel57.Controls.Add(Me.Label457)
        Me.Panel57.Controls.Add(Me.Label458)
        Me.Panel57.Controls.Add(Me.Label459)
        Me.Panel57.Controls.Add(Me.Label460)
        Me.Panel57.Location = New System.Drawing.Point(128, 144)
        Me.Panel57.Name = "Panel57"
        Me.Panel57.Size = New System.Drawing.Size(552, 316)
        Me.Panel57.TabIndex = 127
        '
        'Label456
        '
        Me.Label456.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label456.ForeColor = System.Drawing.Color.Gray
        Me.Label456.Location = New System.Drawing.Point(4, 144)
        Me.Label456.Name = "Label456"
        Me.Label456.Size = New System.Drawing.Size(540, 32)
        Me.Label456.TabIndex = 4
        Me.Label456.Text = "HE 5 Contribución fotovoltaica mínina de energía eléctrica"
        '
        'Label457
        '
        Me.Label457.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label457.ForeColor = System.Drawing.Color.Black
        Me.Label457.Location = New System.Drawing.Point(4, 112)
        Me.Label457.Name = "Label457"
        Me.Label457.Size = New System.Drawing.Size(540, 32)
        Me.Label457.TabIndex = 3
        Me.Label457.Text = "HE 4 Contribución solar mínima de agua caliente sanitaria"
        '
        'Label458
        '
        Me.Label458.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label458.ForeColor = System.Drawing.Color.Gray
        Me.Label458.Location = New System.Drawing.Point(4, 80)
        Me.Label458.Name = "Label458"
        Me.Label458.Size = New System.Drawing.Size(540, 32)
        Me.Label458.TabIndex = 2
        Me.Label458.Text = "HE 3 Eficiencia energética de las instalaciones de iluminación"
        '
        'Label459
        '
        Me.Label459.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label459.ForeColor = System.Drawing.Color.Gray
        Me.Label459.Location = New System.Drawing.Point(4, 48)
        Me.Label459.Name = "Label459"
        Me.Label459.Size = New System.Drawing.Size(540, 32)
        Me.Label459.TabIndex = 1
        Me.Label459.Text = "HE 2 Rendimiento de las instalaciones térmicas"
        '
        'Label460
        '
        Me.Label460.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label460.ForeColor = System.Drawing.Color.Gray
        Me.Label460.Location = New System.Drawing.Point(4, 16)
        Me.Label460.Name = "Label460"
        Me.Label460.Size = New System.Drawing.Size(540, 32)
        Me.Label460.TabIndex = 0
        Me.Label460.Text = "HE 1 Limitación de demanda energética"
        '
        'Label461
        '
        Me.Label461.Font = New System.Drawing.Font("Tahoma", 50.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label461.Location = New System.Drawing.Point(524, 60)
        Me.Label461.Name = "Label461"
        Me.Label461.Size = New System.Drawing.Size(168, 56)
        Me.Label461.TabIndex = 129
        Me.Label461.Text = "HE"
        Me.Label461.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label462
        '
        Me.Label462.Font = New System.Drawing.Font("Tahoma", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label462.Location = New System.Drawing.Point(120, 64)
        Me.Label462.Name = "Label462"
        Me.Label462.Size = New System.Drawing.Size(428, 56)
        Me.Label462.TabIndex = 128
        Me.Label462.Text = "Documento Básico "
        Me.Label462.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnl_HE_Titulo_seccion5
        '
        Me.pnl_HE_Titulo_seccion5.Controls.Add(Me.Label621)
        Me.pnl_HE_Titulo_seccion5.Controls.Add(Me.Label622)
        Me.pnl_HE_Titulo_seccion5.Controls.Add(Me.Label623)
        Me.pnl_HE_Titulo_seccion5.Controls.Add(Me.Panel56)
        Me.pnl_HE_Titulo_seccion5.Controls.Add(Me.Label629)
        Me.pnl_HE_Titulo_seccion5.Controls.Add(Me.Label630)
        Me.pnl_HE_Titulo_seccion5.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.pnl_HE_Titulo_seccion5.Location = New System.Drawing.Point(20, 36)
        Me.pnl_HE_Titulo_seccion5.Name = "pnl_HE_Titulo_seccion5"
        Me.pnl_HE_Titulo_seccion5.Size = New System.Drawing.Size(808, 520)
        Me.pnl_HE_Titulo_seccion5.TabIndex = 504
        Me.pnl_HE_Titulo_seccion5.Visible = False
        '
        'Label621
        '
        Me.Label621.Location = New System.Drawing.Point(680, 116)
        Me.Label621.Name = "Label621"
        Me.Label621.Size = New System.Drawing.Size(20, 32)
        Me.Label621.TabIndex = 131
        '
        'Label622
        '
        Me.Label622.Location = New System.Drawing.Point(108, 116)
        Me.Label622.Name = "Label622"
        Me.Label622.Size = New System.Drawing.Size(20, 32)
        Me.Label622.TabIndex = 130
        '
        'Label623
        '
        Me.Label623.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label623.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label623.Location = New System.Drawing.Point(124, 116)
        Me.Label623.Name = "Label623"
        Me.Label623.Size = New System.Drawing.Size(560, 32)
        Me.Label623.TabIndex = 126
        Me.Label623.Text = "Ahorro de energía"
        '
        'Panel56
        '
        Me.Panel56.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel56.Controls.Add(Me.Label301)
        Me.Panel56.Controls.Add(Me.Label624)
        Me.Panel56.Controls.Add(Me.Label625)
        Me.Panel56.Controls.Add(Me.Label626)
        Me.Panel56.Controls.Add(Me.Label628)
        Me.Panel56.Location = New System.Drawing.Point(128, 144)
        Me.Panel56.Name = "Panel56"
        Me.Panel56.Size = New System.Drawing.Size(552, 316)
        Me.Panel56.TabIndex = 127
        '
        'Label301
        '
        Me.Label301.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label301.ForeColor = System.Drawing.Color.Gray
        Me.Label301.Location = New System.Drawing.Point(4, 48)
        Me.Label301.Name = "Label301"
        Me.Label301.Size = New System.Drawing.Size(540, 32)
        Me.Label301.TabIndex = 5
        Me.Label301.Text = "HE 2 Rendimiento de las instalaciones térmicas"
        '
        'Label624
        '
        Me.Label624.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label624.ForeColor = System.Drawing.Color.Black
        Me.Label624.Location = New System.Drawing.Point(4, 144)
        Me.Label624.Name = "Label624"
        Me.Label624.Size = New System.Drawing.Size(540, 32)
        Me.Label624.TabIndex = 4
        Me.Label624.Text = "HE 5 Contribución fotovoltaica mínina de energía eléctrica"
        '
        'Label625
        '
        Me.Label625.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label625.ForeColor = System.Drawing.Color.Gray
        Me.Label625.Location = New System.Drawing.Point(4, 112)
        Me.Label625.Name = "Label625"
        Me.Label625.Size = New System.Drawing.Size(540, 32)
        Me.Label625.TabIndex = 3
        Me.Label625.Text = "HE 4 Contribución solar mínima de agua caliente sanitaria"
        '
        'Label626
        '
        Me.Label626.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label626.ForeColor = System.Drawing.Color.Gray
        Me.Label626.Location = New System.Drawing.Point(4, 80)
        Me.Label626.Name = "Label626"
        Me.Label626.Size = New System.Drawing.Size(540, 32)
        Me.Label626.TabIndex = 2
        Me.Label626.Text = "HE 3 Eficiencia energética de las instalaciones de iluminación"
        '
        'Label628
        '
        Me.Label628.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label628.ForeColor = System.Drawing.Color.Gray
        Me.Label628.Location = New System.Drawing.Point(4, 16)
        Me.Label628.Name = "Label628"
        Me.Label628.Size = New System.Drawing.Size(540, 32)
        Me.Label628.TabIndex = 0
        Me.Label628.Text = "HE 1 Limitación de demanda energética"
        '
        'Label629
        '
        Me.Label629.Font = New System.Drawing.Font("Tahoma", 50.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label629.Location = New System.Drawing.Point(524, 60)
        Me.Label629.Name = "Label629"
        Me.Label629.Size = New System.Drawing.Size(168, 56)
        Me.Label629.TabIndex = 129
        Me.Label629.Text = "HE"
        Me.Label629.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label630
        '
        Me.Label630.Font = New System.Drawing.Font("Tahoma", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label630.Location = New System.Drawing.Point(120, 64)
        Me.Label630.Name = "Label630"
        Me.Label630.Size = New System.Drawing.Size(428, 56)
        Me.Label630.TabIndex = 128
        Me.Label630.Text = "Documento Básico "
        Me.Label630.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnl_HE_Seccion3_5_4
        '
        Me.pnl_HE_Seccion3_5_4.Controls.Add(Me.Label204)
        Me.pnl_HE_Seccion3_5_4.Controls.Add(Me.gb_mantenimiento_sistemas_regulacion)
        Me.pnl_HE_Seccion3_5_4.Controls.Add(Me.Label216)
        Me.pnl_HE_Seccion3_5_4.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.pnl_HE_Seccion3_5_4.Location = New System.Drawing.Point(16, 32)
        Me.pnl_HE_Seccion3_5_4.Name = "pnl_HE_Seccion3_5_4"
        Me.pnl_HE_Seccion3_5_4.Size = New System.Drawing.Size(808, 520)
        Me.pnl_HE_Seccion3_5_4.TabIndex = 471
        Me.pnl_HE_Seccion3_5_4.Visible = False
        '
        'Label204
        '
        Me.Label204.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label204.Location = New System.Drawing.Point(16, 40)
        Me.Label204.Name = "Label204"
        Me.Label204.Size = New System.Drawing.Size(592, 16)
        Me.Label204.TabIndex = 123
        Me.Label204.Text = "Plan de mantenimiento y conservación (Apartado 3.5)"
        '
        'gb_mantenimiento_sistemas_regulacion
        '
        Me.gb_mantenimiento_sistemas_regulacion.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.gb_mantenimiento_sistemas_regulacion.Controls.Add(Me.rtb_mantenimiento_sistemas_regulacion)
        Me.gb_mantenimiento_sistemas_regulacion.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gb_mantenimiento_sistemas_regulacion.Location = New System.Drawing.Point(16, 72)
        Me.gb_mantenimiento_sistemas_regulacion.Name = "gb_mantenimiento_sistemas_regulacion"
        Me.gb_mantenimiento_sistemas_regulacion.Size = New System.Drawing.Size(776, 208)
        Me.gb_mantenimiento_sistemas_regulacion.TabIndex = 121
        Me.gb_mantenimiento_sistemas_regulacion.TabStop = False
        Me.gb_mantenimiento_sistemas_regulacion.Text = "Mantenimiento y conservación de los sistemas de regulación y control utilizados e" & _
            "n diferentes zonas"
        '
        'rtb_mantenimiento_sistemas_regulacion
        '
        Me.rtb_mantenimiento_sistemas_regulacion.AcceptsTab = True
        Me.rtb_mantenimiento_sistemas_regulacion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.rtb_mantenimiento_sistemas_regulacion.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtb_mantenimiento_sistemas_regulacion.Location = New System.Drawing.Point(8, 24)
        Me.rtb_mantenimiento_sistemas_regulacion.Name = "rtb_mantenimiento_sistemas_regulacion"
        Me.rtb_mantenimiento_sistemas_regulacion.Size = New System.Drawing.Size(760, 176)
        Me.rtb_mantenimiento_sistemas_regulacion.TabIndex = 0
        Me.rtb_mantenimiento_sistemas_regulacion.Text = ""
        '
        'Label216
        '
        Me.Label216.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label216.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label216.Location = New System.Drawing.Point(12, 8)
        Me.Label216.Name = "Label216"
        Me.Label216.Size = New System.Drawing.Size(780, 28)
        Me.Label216.TabIndex = 120
        Me.Label216.Text = "Sección HE3 . Eficiencia energética de las instalaciones de iluminación"
        Me.Label216.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnl_HE_Seccion3_5_2
        '
        Me.pnl_HE_Seccion3_5_2.Controls.Add(Me.Label159)
        Me.pnl_HE_Seccion3_5_2.Controls.Add(Me.gb_periodicidad_metodologia_limpieza_luminarias)
        Me.pnl_HE_Seccion3_5_2.Controls.Add(Me.gb_metodologia_limpieza_luminarias)
        Me.pnl_HE_Seccion3_5_2.Controls.Add(Me.Label161)
        Me.pnl_HE_Seccion3_5_2.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.pnl_HE_Seccion3_5_2.Location = New System.Drawing.Point(16, 36)
        Me.pnl_HE_Seccion3_5_2.Name = "pnl_HE_Seccion3_5_2"
        Me.pnl_HE_Seccion3_5_2.Size = New System.Drawing.Size(808, 520)
        Me.pnl_HE_Seccion3_5_2.TabIndex = 469
        Me.pnl_HE_Seccion3_5_2.Visible = False
        '
        'Label159
        '
        Me.Label159.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label159.Location = New System.Drawing.Point(16, 40)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(592, 16)
        Me.Label159.TabIndex = 123
        Me.Label159.Text = "Plan de mantenimiento y conservación (Apartado 3.5)"
        '
        'gb_periodicidad_metodologia_limpieza_luminarias
        '
        Me.gb_periodicidad_metodologia_limpieza_luminarias.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.gb_periodicidad_metodologia_limpieza_luminarias.Controls.Add(Me.rtb_periodicidad_metodologia_limpieza_luminarias)
        Me.gb_periodicidad_metodologia_limpieza_luminarias.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gb_periodicidad_metodologia_limpieza_luminarias.Location = New System.Drawing.Point(16, 280)
        Me.gb_periodicidad_metodologia_limpieza_luminarias.Name = "gb_periodicidad_metodologia_limpieza_luminarias"
        Me.gb_periodicidad_metodologia_limpieza_luminarias.Size = New System.Drawing.Size(776, 224)
        Me.gb_periodicidad_metodologia_limpieza_luminarias.TabIndex = 122
        Me.gb_periodicidad_metodologia_limpieza_luminarias.TabStop = False
        Me.gb_periodicidad_metodologia_limpieza_luminarias.Text = "Periodicidad de la metodología prevista de la limpieza de luminarias"
        '
        'rtb_periodicidad_metodologia_limpieza_luminarias
        '
        Me.rtb_periodicidad_metodologia_limpieza_luminarias.AcceptsTab = True
        Me.rtb_periodicidad_metodologia_limpieza_luminarias.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.rtb_periodicidad_metodologia_limpieza_luminarias.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtb_periodicidad_metodologia_limpieza_luminarias.Location = New System.Drawing.Point(8, 20)
        Me.rtb_periodicidad_metodologia_limpieza_luminarias.Name = "rtb_periodicidad_metodologia_limpieza_luminarias"
        Me.rtb_periodicidad_metodologia_limpieza_luminarias.Size = New System.Drawing.Size(760, 196)
        Me.rtb_periodicidad_metodologia_limpieza_luminarias.TabIndex = 1
        Me.rtb_periodicidad_metodologia_limpieza_luminarias.Text = ""
        '
        'gb_metodologia_limpieza_luminarias
        '
        Me.gb_metodologia_limpieza_luminarias.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.gb_metodologia_limpieza_luminarias.Controls.Add(Me.rtb_metodologia_limpieza_luminarias)
        Me.gb_metodologia_limpieza_luminarias.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gb_metodologia_limpieza_luminarias.Location = New System.Drawing.Point(16, 72)
        Me.gb_metodologia_limpieza_luminarias.Name = "gb_metodologia_limpieza_luminarias"
        Me.gb_metodologia_limpieza_luminarias.Size = New System.Drawing.Size(776, 208)
        Me.gb_metodologia_limpieza_luminarias.TabIndex = 121
        Me.gb_metodologia_limpieza_luminarias.TabStop = False
        Me.gb_metodologia_limpieza_luminarias.Text = "Metodología prevista de limpieza de luminarias"
        '
        'rtb_metodologia_limpieza_luminarias
        '
        Me.rtb_metodologia_limpieza_luminarias.AcceptsTab = True
        Me.rtb_metodologia_limpieza_luminarias.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.rtb_metodologia_limpieza_luminarias.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtb_metodologia_limpieza_luminarias.Location = New System.Drawing.Point(8, 24)
        Me.rtb_metodologia_limpieza_luminarias.Name = "rtb_metodologia_limpieza_luminarias"
        Me.rtb_metodologia_limpieza_luminarias.Size = New System.Drawing.Size(760, 176)
        Me.rtb_metodologia_limpieza_luminarias.TabIndex = 0
        Me.rtb_metodologia_limpieza_luminarias.Text = ""
        '
        'Label161
        '
        Me.Label161.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label161.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label161.Location = New System.Drawing.Point(12, 8)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(780, 28)
        Me.Label161.TabIndex = 120
        Me.Label161.Text = "Sección HE3 . Eficiencia energética de las instalaciones de iluminación"
        Me.Label161.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'progressCaracteristicas
        '
        Me.progressCaracteristicas.AccessibleDescription = ""
        Me.progressCaracteristicas.AnchoDelBorde = CType(1, Byte)
        Me.progressCaracteristicas.BackColor = System.Drawing.Color.White
        Me.progressCaracteristicas.ColorDeFondo = System.Drawing.Color.White
        Me.progressCaracteristicas.ColorDelBorde = System.Drawing.Color.FromArgb(CType(CType(121, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.progressCaracteristicas.ColorPrimerPaso = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.progressCaracteristicas.ColorUltimoPaso = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.progressCaracteristicas.Cursor = System.Windows.Forms.Cursors.Default
        Me.progressCaracteristicas.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.progressCaracteristicas.Location = New System.Drawing.Point(12, 568)
        Me.progressCaracteristicas.Name = "progressCaracteristicas"
        Me.progressCaracteristicas.PasosTotales = 4
        Me.progressCaracteristicas.PosicionActual = 1
        Me.progressCaracteristicas.RadioDeLaEsquina = CType(4, Byte)
        Me.progressCaracteristicas.Size = New System.Drawing.Size(809, 20)
        Me.progressCaracteristicas.TabIndex = 438
        '
        'pnl_HE_Titulo_seccion2
        '
        Me.pnl_HE_Titulo_seccion2.Controls.Add(Me.Label80)
        Me.pnl_HE_Titulo_seccion2.Controls.Add(Me.Label86)
        Me.pnl_HE_Titulo_seccion2.Controls.Add(Me.Label162)
        Me.pnl_HE_Titulo_seccion2.Controls.Add(Me.Panel61)
        Me.pnl_HE_Titulo_seccion2.Controls.Add(Me.Label_titulo2_titulo_HE)
        Me.pnl_HE_Titulo_seccion2.Controls.Add(Me.Label271)
        Me.pnl_HE_Titulo_seccion2.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.pnl_HE_Titulo_seccion2.Location = New System.Drawing.Point(12, 32)
        Me.pnl_HE_Titulo_seccion2.Name = "pnl_HE_Titulo_seccion2"
        Me.pnl_HE_Titulo_seccion2.Size = New System.Drawing.Size(808, 520)
        Me.pnl_HE_Titulo_seccion2.TabIndex = 529
        Me.pnl_HE_Titulo_seccion2.Visible = False
        '
        'Label80
        '
        Me.Label80.Location = New System.Drawing.Point(680, 116)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(20, 32)
        Me.Label80.TabIndex = 131
        '
        'Label86
        '
        Me.Label86.Location = New System.Drawing.Point(108, 116)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(20, 32)
        Me.Label86.TabIndex = 130
        '
        'Label162
        '
        Me.Label162.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label162.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label162.Location = New System.Drawing.Point(124, 116)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(560, 32)
        Me.Label162.TabIndex = 126
        Me.Label162.Text = "Ahorro de energía"
        '
        'Panel61
        '
        Me.Panel61.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel61.Controls.Add(Me.Label233)
        Me.Panel61.Controls.Add(Me.Label262)
        Me.Panel61.Controls.Add(Me.Label263)
        Me.Panel61.Controls.Add(Me.Label_titulo2_he2)
        Me.Panel61.Controls.Add(Me.Label269)
        Me.Panel61.Location = New System.Drawing.Point(128, 144)
        Me.Panel61.Name = "Panel61"
        Me.Panel61.Size = New System.Drawing.Size(552, 316)
        Me.Panel61.TabIndex = 127
        '
        'Label233
        '
        Me.Label233.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label233.ForeColor = System.Drawing.Color.Gray
        Me.Label233.Location = New System.Drawing.Point(4, 144)
        Me.Label233.Name = "Label233"
        Me.Label233.Size = New System.Drawing.Size(540, 32)
        Me.Label233.TabIndex = 4
        Me.Label233.Text = "HE 5 Contribución fotovoltaica mínina de energía eléctrica"
        '
        'Label262
        '
        Me.Label262.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label262.ForeColor = System.Drawing.Color.Gray
        Me.Label262.Location = New System.Drawing.Point(4, 112)
        Me.Label262.Name = "Label262"
        Me.Label262.Size = New System.Drawing.Size(540, 32)
        Me.Label262.TabIndex = 3
        Me.Label262.Text = "HE 4 Contribución solar mínima de agua caliente sanitaria"
        '
        'Label263
        '
        Me.Label263.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label263.ForeColor = System.Drawing.Color.Gray
        Me.Label263.Location = New System.Drawing.Point(4, 80)
        Me.Label263.Name = "Label263"
        Me.Label263.Size = New System.Drawing.Size(540, 32)
        Me.Label263.TabIndex = 2
        Me.Label263.Text = "HE 3 Eficiencia energética de las instalaciones de iluminación"
        '
        'Label_titulo2_he2
        '
        Me.Label_titulo2_he2.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_titulo2_he2.ForeColor = System.Drawing.Color.Black
        Me.Label_titulo2_he2.Location = New System.Drawing.Point(4, 48)
        Me.Label_titulo2_he2.Name = "Label_titulo2_he2"
        Me.Label_titulo2_he2.Size = New System.Drawing.Size(540, 32)
        Me.Label_titulo2_he2.TabIndex = 1
        Me.Label_titulo2_he2.Text = "HE 2 Rendimiento de las instalaciones térmicas"
        '
        'Label269
        '
        Me.Label269.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label269.ForeColor = System.Drawing.Color.Gray
        Me.Label269.Location = New System.Drawing.Point(4, 16)
        Me.Label269.Name = "Label269"
        Me.Label269.Size = New System.Drawing.Size(540, 32)
        Me.Label269.TabIndex = 0
        Me.Label269.Text = "HE 1 Limitación de demanda energética"
        '
        'Label_titulo2_titulo_HE
        '
        Me.Label_titulo2_titulo_HE.Font = New System.Drawing.Font("Tahoma", 50.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_titulo2_titulo_HE.Location = New System.Drawing.Point(524, 60)
        Me.Label_titulo2_titulo_HE.Name = "Label_titulo2_titulo_HE"
        Me.Label_titulo2_titulo_HE.Size = New System.Drawing.Size(168, 56)
        Me.Label_titulo2_titulo_HE.TabIndex = 129
        Me.Label_titulo2_titulo_HE.Text = "HE"
        Me.Label_titulo2_titulo_HE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label271
        '
        Me.Label271.Font = New System.Drawing.Font("Tahoma", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label271.Location = New System.Drawing.Point(120, 64)
        Me.Label271.Name = "Label271"
        Me.Label271.Size = New System.Drawing.Size(428, 56)
        Me.Label271.TabIndex = 128
        Me.Label271.Text = "Documento Básico "
        Me.Label271.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnl_HE_Seccion2_1
        '
        Me.pnl_HE_Seccion2_1.BackColor = System.Drawing.Color.White
        Me.pnl_HE_Seccion2_1.Controls.Add(Me.Label232)
        Me.pnl_HE_Seccion2_1.Controls.Add(Me.RichTextBox_seccion2)
        Me.pnl_HE_Seccion2_1.Controls.Add(Me.Label163)
        Me.pnl_HE_Seccion2_1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.pnl_HE_Seccion2_1.Location = New System.Drawing.Point(12, 32)
        Me.pnl_HE_Seccion2_1.Name = "pnl_HE_Seccion2_1"
        Me.pnl_HE_Seccion2_1.Size = New System.Drawing.Size(808, 520)
        Me.pnl_HE_Seccion2_1.TabIndex = 530
        Me.pnl_HE_Seccion2_1.Visible = False
        '
        'Label232
        '
        Me.Label232.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label232.Location = New System.Drawing.Point(72, 96)
        Me.Label232.Name = "Label232"
        Me.Label232.Size = New System.Drawing.Size(464, 23)
        Me.Label232.TabIndex = 133
        Me.Label232.Text = "Exigencia básica HE 2: Rendimiento de las instalaciones térmicas."
        '
        'RichTextBox_seccion2
        '
        Me.RichTextBox_seccion2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox_seccion2.Location = New System.Drawing.Point(72, 128)
        Me.RichTextBox_seccion2.Name = "RichTextBox_seccion2"
        Me.RichTextBox_seccion2.ReadOnly = True
        Me.RichTextBox_seccion2.Size = New System.Drawing.Size(680, 96)
        Me.RichTextBox_seccion2.TabIndex = 132
        Me.RichTextBox_seccion2.Text = "Los edificios dispondrán de instalaciones térmicas apropiadas destinadas a propor" & _
            "cionar el bienestar térmico de sus ocupantes, regulando el rendimiento de las mi" & _
            "smas y de sus equipos. Esta exigencia se desarrolla actualmente en el vigente Re" & _
            "glamento de Instalaciones Térmicas en los Edificios, RITE, y su aplicación queda" & _
            "rá definida en el proyecto del edificio. (Ver ""Instalaciones de climatización"")"
        '
        'Label163
        '
        Me.Label163.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label163.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label163.Location = New System.Drawing.Point(16, 16)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(780, 28)
        Me.Label163.TabIndex = 131
        Me.Label163.Text = "Sección HE 2 . Rendimiento de las instalaciones térmicas"
        Me.Label163.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Form_DB_HE
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(833, 632)
        Me.Controls.Add(Me.pnl_HE_Seccion1_19)
        Me.Controls.Add(Me.pnl_HE_Seccion1_14)
        Me.Controls.Add(Me.pnl_HE_Seccion1_13)
        Me.Controls.Add(Me.pnl_HE_Seccion1_5)
        Me.Controls.Add(Me.pnl_HE_Seccion1_10)
        Me.Controls.Add(Me.pnl_HE_Seccion1_9)
        Me.Controls.Add(Me.pnl_HE_Seccion1_8)
        Me.Controls.Add(Me.pnl_HE_Seccion1_7)
        Me.Controls.Add(Me.pnl_HE_Seccion1_6)
        Me.Controls.Add(Me.pnl_HE_Seccion5_1)
        Me.Controls.Add(Me.pnl_HE_Titulo_seccion4)
        Me.Controls.Add(Me.pnl_HE_Titulo_seccion5)
        Me.Controls.Add(Me.pnl_HE_Seccion2_1)
        Me.Controls.Add(Me.pnl_HE_Titulo_seccion2)
        Me.Controls.Add(Me.pnl_HE_Seccion1_titulo_alta_carga)
        Me.Controls.Add(Me.pnl_HE_Seccion1_titulo_baja_carga)
        Me.Controls.Add(Me.pnl_HE_Titulo_seccion1)
        Me.Controls.Add(Me.pnl_HE_Seccion1_16)
        Me.Controls.Add(Me.pnl_HE_Seccion1_15)
        Me.Controls.Add(Me.pnl_HE_Seccion4_46)
        Me.Controls.Add(Me.pnl_HE_Seccion4_45)
        Me.Controls.Add(Me.pnl_HE_Seccion4_44)
        Me.Controls.Add(Me.pnl_HE_Seccion4_43)
        Me.Controls.Add(Me.pnl_HE_Seccion4_42)
        Me.Controls.Add(Me.pnl_HE_Seccion4_41)
        Me.Controls.Add(Me.pnl_HE_Seccion4_40)
        Me.Controls.Add(Me.pnl_HE_Seccion4_39)
        Me.Controls.Add(Me.pnl_HE_Seccion4_38)
        Me.Controls.Add(Me.pnl_HE_Seccion4_37)
        Me.Controls.Add(Me.pnl_HE_Seccion4_36)
        Me.Controls.Add(Me.pnl_HE_Seccion4_35)
        Me.Controls.Add(Me.pnl_HE_Seccion4_34)
        Me.Controls.Add(Me.pnl_HE_Seccion4_33)
        Me.Controls.Add(Me.pnl_HE_Seccion4_32)
        Me.Controls.Add(Me.pnl_HE_Seccion4_31)
        Me.Controls.Add(Me.pnl_HE_Seccion4_30)
        Me.Controls.Add(Me.pnl_HE_Seccion4_29)
        Me.Controls.Add(Me.pnl_HE_Seccion4_28)
        Me.Controls.Add(Me.pnl_HE_Seccion4_27)
        Me.Controls.Add(Me.pnl_HE_Seccion4_26)
        Me.Controls.Add(Me.pnl_HE_Seccion4_25)
        Me.Controls.Add(Me.pnl_HE_Seccion4_24)
        Me.Controls.Add(Me.pnl_HE_Seccion4_23)
        Me.Controls.Add(Me.pnl_HE_Seccion4_22)
        Me.Controls.Add(Me.pnl_HE_Seccion4_21)
        Me.Controls.Add(Me.pnl_HE_Seccion4_20)
        Me.Controls.Add(Me.pnl_HE_Seccion4_19)
        Me.Controls.Add(Me.pnl_HE_Seccion4_18)
        Me.Controls.Add(Me.pnl_HE_Seccion4_17)
        Me.Controls.Add(Me.pnl_HE_Seccion4_16)
        Me.Controls.Add(Me.pnl_HE_Seccion4_15)
        Me.Controls.Add(Me.pnl_HE_Seccion4_14)
        Me.Controls.Add(Me.pnl_HE_Seccion4_13)
        Me.Controls.Add(Me.pnl_HE_Seccion4_12)
        Me.Controls.Add(Me.pnl_HE_Seccion4_11)
        Me.Controls.Add(Me.pnl_HE_Seccion4_10)
        Me.Controls.Add(Me.pnl_HE_Seccion4_9)
        Me.Controls.Add(Me.pnl_HE_Seccion4_8)
        Me.Controls.Add(Me.pnl_HE_Seccion4_7)
        Me.Controls.Add(Me.pnl_HE_Seccion4_6)
        Me.Controls.Add(Me.pnl_HE_Seccion4_5)
        Me.Controls.Add(Me.pnl_HE_Seccion4_4)
        Me.Controls.Add(Me.pnl_HE_Seccion4_3)
        Me.Controls.Add(Me.pnl_HE_Seccion4_2)
        Me.Controls.Add(Me.pnl_HE_Seccion4_1)
        Me.Controls.Add(Me.pnl_HE_Seccion4_final3)
        Me.Controls.Add(Me.pnl_HE_Seccion4_final2)
        Me.Controls.Add(Me.pnl_HE_Seccion4_final1)
        Me.Controls.Add(Me.pnl_HE_Seccion4_opcion_condiciones_generales)
        Me.Controls.Add(Me.pnl_HE_Seccion3_6)
        Me.Controls.Add(Me.pnl_HE_Seccion1_1)
        Me.Controls.Add(Me.pnl_HE_Seccion3_5_1)
        Me.Controls.Add(Me.pnl_HE_Seccion3_4)
        Me.Controls.Add(Me.pnl_HE_Seccion3_3)
        Me.Controls.Add(Me.pnl_HE_Seccion3_2)
        Me.Controls.Add(Me.pnl_HE_Seccion3_1)
        Me.Controls.Add(Me.pnl_HE_Seccion1_21)
        Me.Controls.Add(Me.pnl_HE_Seccion1_20)
        Me.Controls.Add(Me.pnl_HE_Seccion1_18)
        Me.Controls.Add(Me.pnl_HE_Seccion1_12)
        Me.Controls.Add(Me.pnl_HE_Seccion1_11)
        Me.Controls.Add(Me.pnl_HE_Seccion1_4)
        Me.Controls.Add(Me.pnl_HE_Seccion1_3)
        Me.Controls.Add(Me.pnl_HE_Seccion1_2)
        Me.Controls.Add(Me.pnl_HE_Seccion1_17)
        Me.Controls.Add(Me.pnl_HE_Seccion3_5_3)
        Me.Controls.Add(Me.WinRoundPanel1)
        Me.Controls.Add(Me.link_siguiente)
        Me.Controls.Add(Me.link_anterior)
        Me.Controls.Add(Me.lb_cierra_form)
        Me.Controls.Add(Me.lb_titulo)
        Me.Controls.Add(Me.pnl_HE_Titulo_seccion3)
        Me.Controls.Add(Me.pnl_HE_Seccion3_5_4)
        Me.Controls.Add(Me.pnl_HE_Seccion3_5_2)
        Me.Controls.Add(Me.progressCaracteristicas)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Id_Form = 69
        Me.Location = New System.Drawing.Point(100, 186)
        Me.Name = "Form_DB_HE"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Form_DB_HE"
        Me.pnl_HE_Seccion1_titulo_alta_carga.ResumeLayout(False)
        Me.Panel59.ResumeLayout(False)
        Me.pnl_HE_Seccion1_titulo_baja_carga.ResumeLayout(False)
        Me.Panel60.ResumeLayout(False)
        Me.pnl_HE_Titulo_seccion1.ResumeLayout(False)
        Me.Panel55.ResumeLayout(False)
        Me.pnl_HE_Seccion1_16.ResumeLayout(False)
        Me.Groupb231.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel40.ResumeLayout(False)
        Me.Groupb230.ResumeLayout(False)
        Me.Panel39.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Groupb229.ResumeLayout(False)
        Me.Panel22.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.TPanel_Caracteristicas4_AltaCarga.ResumeLayout(False)
        Me.Panel_car_OcosE_alta.ResumeLayout(False)
        Me.Panel_car_OcosN_alta.ResumeLayout(False)
        Me.pnl_HE_Seccion1_15.ResumeLayout(False)
        Me.Groupb234.ResumeLayout(False)
        Me.Panel44.ResumeLayout(False)
        Me.Groupb233.ResumeLayout(False)
        Me.Panel45.ResumeLayout(False)
        Me.Groupb232.ResumeLayout(False)
        Me.Panel46.ResumeLayout(False)
        Me.TPanel_Caracteristicas3_AltaCarga.ResumeLayout(False)
        Me.Panel_car_suelos_altaCarga.ResumeLayout(False)
        Me.Panel_car_lucernarios_altaCarga.ResumeLayout(False)
        Me.pnl_HE_Seccion1_14.ResumeLayout(False)
        Me.Groupb237.ResumeLayout(False)
        Me.Panel49.ResumeLayout(False)
        Me.Groupb236.ResumeLayout(False)
        Me.Panel48.ResumeLayout(False)
        Me.Groupb235.ResumeLayout(False)
        Me.Panel47.ResumeLayout(False)
        Me.TPanel_Caracteristicas2_AltaCarga.ResumeLayout(False)
        Me.pnl_HE_Seccion1_8.ResumeLayout(False)
        Me.Groupb217.ResumeLayout(False)
        Me.Panel20.ResumeLayout(False)
        Me.Panel35.ResumeLayout(False)
        Me.Groupb216.ResumeLayout(False)
        Me.Panel19.ResumeLayout(False)
        Me.Panel34.ResumeLayout(False)
        Me.Groupb215.ResumeLayout(False)
        Me.Panel33.ResumeLayout(False)
        Me.Panel21.ResumeLayout(False)
        Me.TPanel_Caracteristicas4.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.pnl_HE_Seccion1_7.ResumeLayout(False)
        Me.Groupb226.ResumeLayout(False)
        Me.Panel32.ResumeLayout(False)
        Me.Groupb225.ResumeLayout(False)
        Me.Panel31.ResumeLayout(False)
        Me.Groupb224.ResumeLayout(False)
        Me.Panel30.ResumeLayout(False)
        Me.TPanel_Caracteristicas3.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.pnl_HE_Seccion1_5.ResumeLayout(False)
        Me.Groupb214.ResumeLayout(False)
        Me.Panel26.ResumeLayout(False)
        Me.Groupb212.ResumeLayout(False)
        Me.Panel24.ResumeLayout(False)
        Me.TPanel_Caracteristicas1.ResumeLayout(False)
        Me.Groupb211.ResumeLayout(False)
        Me.Panel23.ResumeLayout(False)
        Me.Groupb213.ResumeLayout(False)
        Me.Panel25.ResumeLayout(False)
        Me.pnl_HE_Seccion4_46.ResumeLayout(False)
        Me.Groupb143.ResumeLayout(False)
        Me.Groupb120.ResumeLayout(False)
        Me.pnl_HE_Seccion4_45.ResumeLayout(False)
        Me.Groupb142.ResumeLayout(False)
        Me.Groupb141.ResumeLayout(False)

    End Sub
End Class
