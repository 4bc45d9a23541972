Partial Public Class Form_Codigo_Tecnico_DB_SI
    Inherits formulario_resx.form_resx

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_Codigo_Tecnico_DB_SI))
        '
        'Label65
        '
        Me.Label65.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label65.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.ForeColor = System.Drawing.Color.Black
        Me.Label65.Location = New System.Drawing.Point(5, 8)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(807, 40)
        Me.Label65.TabIndex = 28
        Me.Label65.Text = "Dimensionado de los medios de evacuación (artículo 4). Sección SI 3 Evacuación de" &
    " ocupantes"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel09
        '
        Me.Panel09.BackColor = System.Drawing.Color.White
        Me.Panel09.Controls.Add(Me.Label68)
        Me.Panel09.Controls.Add(Me.Groupb18)
        Me.Panel09.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel09.ForeColor = System.Drawing.Color.Black
        Me.Panel09.Location = New System.Drawing.Point(8, 32)
        Me.Panel09.Name = "Panel09"
        Me.Panel09.Size = New System.Drawing.Size(817, 520)
        Me.Panel09.TabIndex = 352
        '
        'Label68
        '
        Me.Label68.BackColor = System.Drawing.Color.White
        Me.Label68.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label68.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.ForeColor = System.Drawing.Color.Black
        Me.Label68.Location = New System.Drawing.Point(5, 8)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(807, 40)
        Me.Label68.TabIndex = 28
        Me.Label68.Text = "Cubiertas (artículo 2). Sección SI 2 Propagación Exterior"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb18
        '
        Me.Groupb18.BackColor = System.Drawing.Color.White
        Me.Groupb18.BorderColor = System.Drawing.Color.Black
        Me.Groupb18.Controls.Add(Me.Pnl_P09_01)
        Me.Groupb18.Controls.Add(Me.Groupb20)
        Me.Groupb18.Controls.Add(Me.Label31)
        Me.Groupb18.Controls.Add(Me.Pnl_Jus_Inc_Ext_Cub_Enc_Rie)
        Me.Groupb18.Controls.Add(Me.Control_advertencia10)
        Me.Groupb18.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb18.Location = New System.Drawing.Point(4, 60)
        Me.Groupb18.Name = "Groupb18"
        Me.Groupb18.Size = New System.Drawing.Size(809, 456)
        Me.Groupb18.TabIndex = 156
        Me.Groupb18.TabStop = False
        Me.Groupb18.Text = Nothing
        '
        'Pnl_P09_01
        '
        Me.Pnl_P09_01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pnl_P09_01.Controls.Add(Me.Lbl_P09_titulo_imaxe)
        Me.Pnl_P09_01.Controls.Add(Me.Pct_P09_01)
        Me.Pnl_P09_01.Location = New System.Drawing.Point(9, 158)
        Me.Pnl_P09_01.Name = "Pnl_P09_01"
        Me.Pnl_P09_01.Size = New System.Drawing.Size(378, 251)
        Me.Pnl_P09_01.TabIndex = 143
        Me.Pnl_P09_01.Visible = False
        '
        'Lbl_P09_titulo_imaxe
        '
        Me.Lbl_P09_titulo_imaxe.Location = New System.Drawing.Point(0, -1)
        Me.Lbl_P09_titulo_imaxe.Name = "Lbl_P09_titulo_imaxe"
        Me.Lbl_P09_titulo_imaxe.Size = New System.Drawing.Size(376, 20)
        Me.Lbl_P09_titulo_imaxe.TabIndex = 141
        Me.Lbl_P09_titulo_imaxe.Text = "Encuentro cubierta - fachada"
        Me.Lbl_P09_titulo_imaxe.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Pct_P09_01
        '
        Me.Pct_P09_01.Image = CType(resources.GetObject("Pct_P09_01.Image"), System.Drawing.Image)
        Me.Pct_P09_01.Location = New System.Drawing.Point(-1, 20)
        Me.Pct_P09_01.Name = "Pct_P09_01"
        Me.Pct_P09_01.Size = New System.Drawing.Size(378, VALOR_MENSAXE_ADVERTENCIA_7)
        Me.Pct_P09_01.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.Pct_P09_01.TabIndex = 140
        Me.Pct_P09_01.TabStop = False
        '
        'Groupb20
        '
        Me.Groupb20.BackColor = System.Drawing.Color.White
        Me.Groupb20.BorderColor = System.Drawing.Color.Black
        Me.Groupb20.Controls.Add(Me.Label28)
        Me.Groupb20.Controls.Add(Me.Control_radio_flat23)
        Me.Groupb20.Controls.Add(Me.Control_radio_flat22)
        Me.Groupb20.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb20.ForeColor = System.Drawing.Color.Black
        Me.Groupb20.Location = New System.Drawing.Point(8, 42)
        Me.Groupb20.Name = "Groupb20"
        Me.Groupb20.Size = New System.Drawing.Size(380, 106)
        Me.Groupb20.TabIndex = 139
        Me.Groupb20.TabStop = False
        Me.Groupb20.Text = Nothing
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.White
        Me.Label28.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Black
        Me.Label28.Location = New System.Drawing.Point(8, 12)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(VALOR_INTERROGACION_1, 48)
        Me.Label28.TabIndex = 80
        Me.Label28.Text = "¿Existe encuentro entre una cubierta y una fachada que pertenezcan a sectores de " &
    "incendio o a edificios diferentes?"
        '
        'Control_radio_flat23
        '
        Me.Control_radio_flat23.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Control_radio_flat23.ButtonColor = System.Drawing.SystemColors.Control
        Me.Control_radio_flat23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Control_radio_flat23.Location = New System.Drawing.Point(16, 64)
        Me.Control_radio_flat23.Name = "Control_radio_flat23"
        Me.Control_radio_flat23.Size = New System.Drawing.Size(300, 17)
        Me.Control_radio_flat23.TabIndex = 0
        Me.Control_radio_flat23.Tag = "1"
        Me.Control_radio_flat23.Text = "Si"
        '
        'Control_radio_flat22
        '
        Me.Control_radio_flat22.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Control_radio_flat22.ButtonColor = System.Drawing.SystemColors.Control
        Me.Control_radio_flat22.Checked = True
        Me.Control_radio_flat22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Control_radio_flat22.Location = New System.Drawing.Point(16, 81)
        Me.Control_radio_flat22.Name = "Control_radio_flat22"
        Me.Control_radio_flat22.Size = New System.Drawing.Size(300, 17)
        Me.Control_radio_flat22.TabIndex = 1
        Me.Control_radio_flat22.TabStop = True
        Me.Control_radio_flat22.Tag = "2"
        Me.Control_radio_flat22.Text = "No"
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.White
        Me.Label31.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(VALOR_INTERROGACION_4_1_6, 14)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(360, 32)
        Me.Label31.TabIndex = 78
        Me.Label31.Text = "Riesgo de propagación exterior del incendio por la cubierta  (apartado 2.2 de la s" &
    "ección  2 del DB-SI)"
        '
        'Pnl_Jus_Inc_Ext_Cub_Enc_Rie
        '
        Me.Pnl_Jus_Inc_Ext_Cub_Enc_Rie.Alto_fijo = 359
        Me.Pnl_Jus_Inc_Ext_Cub_Enc_Rie.Ancho_fijo = 408
        Me.Pnl_Jus_Inc_Ext_Cub_Enc_Rie.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Pnl_Jus_Inc_Ext_Cub_Enc_Rie.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pnl_Jus_Inc_Ext_Cub_Enc_Rie.Controls.Add(Me.Ctrl_risco_propagacion_por_cuberta)
        Me.Pnl_Jus_Inc_Ext_Cub_Enc_Rie.Controls.Add(Me.Label38)
        Me.Pnl_Jus_Inc_Ext_Cub_Enc_Rie.Controls.Add(Me.Label32)
        Me.Pnl_Jus_Inc_Ext_Cub_Enc_Rie.Controls.Add(Me.Label33)
        Me.Pnl_Jus_Inc_Ext_Cub_Enc_Rie.Controls.Add(Me.Label34)
        Me.Pnl_Jus_Inc_Ext_Cub_Enc_Rie.Controls.Add(Me.Label35)
        Me.Pnl_Jus_Inc_Ext_Cub_Enc_Rie.DATO10 = Nothing
        Me.Pnl_Jus_Inc_Ext_Cub_Enc_Rie.DATO11 = Nothing
        Me.Pnl_Jus_Inc_Ext_Cub_Enc_Rie.DATO11a = Nothing
        Me.Pnl_Jus_Inc_Ext_Cub_Enc_Rie.DATO12 = Nothing
        Me.Pnl_Jus_Inc_Ext_Cub_Enc_Rie.DATO3 = Nothing
        Me.Pnl_Jus_Inc_Ext_Cub_Enc_Rie.DATO8 = Nothing
        Me.Pnl_Jus_Inc_Ext_Cub_Enc_Rie.DATO9 = Nothing
        Me.Pnl_Jus_Inc_Ext_Cub_Enc_Rie.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pnl_Jus_Inc_Ext_Cub_Enc_Rie.ForeColor = System.Drawing.Color.Black
        Me.Pnl_Jus_Inc_Ext_Cub_Enc_Rie.Location = New System.Drawing.Point(VALOR_INTERROGACION_4_1_2, 50)
        Me.Pnl_Jus_Inc_Ext_Cub_Enc_Rie.Name = "Pnl_Jus_Inc_Ext_Cub_Enc_Rie"
        Me.Pnl_Jus_Inc_Ext_Cub_Enc_Rie.Size = New System.Drawing.Size(408, 359)
        Me.Pnl_Jus_Inc_Ext_Cub_Enc_Rie.TabIndex = 77
        '
        'Ctrl_risco_propagacion_por_cuberta
        '
        Me.Ctrl_risco_propagacion_por_cuberta.BackColor = System.Drawing.Color.White
        Me.Ctrl_risco_propagacion_por_cuberta.Color_no_seleccionado = System.Drawing.Color.White
        Me.Ctrl_risco_propagacion_por_cuberta.Color_seleccionado = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Ctrl_risco_propagacion_por_cuberta.Cumpre_requisitos = True
        Me.Ctrl_risco_propagacion_por_cuberta.Imaxe = CType(resources.GetObject("Ctrl_risco_propagacion_por_cuberta.Imaxe"), System.Drawing.Image)
        Me.Ctrl_risco_propagacion_por_cuberta.Imaxe_do_rato = CType(resources.GetObject("Ctrl_risco_propagacion_por_cuberta.Imaxe_do_rato"), System.Drawing.Image)
        Me.Ctrl_risco_propagacion_por_cuberta.Location = New System.Drawing.Point(-1, 62)
        Me.Ctrl_risco_propagacion_por_cuberta.Name = "Ctrl_risco_propagacion_por_cuberta"
        Me.Ctrl_risco_propagacion_por_cuberta.Opcion_Seleccionada = -1
        Me.Ctrl_risco_propagacion_por_cuberta.Size = New System.Drawing.Size(408, 296)
        Me.Ctrl_risco_propagacion_por_cuberta.TabIndex = 7
        Me.Ctrl_risco_propagacion_por_cuberta.Titulo_grafico = "Encuentro cubierta - fachada"
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label38.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.Black
        Me.Label38.Location = New System.Drawing.Point(124, -1)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(55, 64)
        Me.Label38.TabIndex = 5
        Me.Label38.Text = "Altura h (m) mínima"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label32.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.Black
        Me.Label32.Location = New System.Drawing.Point(70, -1)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(55, 64)
        Me.Label32.TabIndex = 2
        Me.Label32.Text = "D (m)"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label33.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.Black
        Me.Label33.Location = New System.Drawing.Point(337, -1)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(70, 64)
        Me.Label33.TabIndex = 4
        Me.Label33.Text = "¿Se cumplen los requisitos?"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label34.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.Black
        Me.Label34.Location = New System.Drawing.Point(178, -1)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(160, 64)
        Me.Label34.TabIndex = 1
        Me.Label34.Text = "Gráfico"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label35.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.Black
        Me.Label35.Location = New System.Drawing.Point(-1, -1)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(72, 64)
        Me.Label35.TabIndex = 0
        Me.Label35.Text = "Marque una situación"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Control_advertencia10
        '
        Me.Control_advertencia10.BackColor = System.Drawing.Color.White
        Me.Control_advertencia10.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia10.Location = New System.Drawing.Point(768, 20)
        Me.Control_advertencia10.mensaxe = ""
        Me.Control_advertencia10.Name = "Control_advertencia10"
        Me.Control_advertencia10.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia10.TabIndex = 81
        '
        'Panel13
        '
        Me.Panel13.BackColor = System.Drawing.Color.White
        Me.Panel13.Controls.Add(Me.Label42)
        Me.Panel13.Controls.Add(Me.Groupb23)
        Me.Panel13.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel13.ForeColor = System.Drawing.Color.Black
        Me.Panel13.Location = New System.Drawing.Point(8, 32)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(817, 520)
        Me.Panel13.TabIndex = 353
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.Color.White
        Me.Label42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label42.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.Black
        Me.Label42.Location = New System.Drawing.Point(5, 8)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(807, 40)
        Me.Label42.TabIndex = 28
        Me.Label42.Text = " Protección de las escaleras (artículo 5). Sección SI 3 Evacuación de ocupantes"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb23
        '
        Me.Groupb23.BackColor = System.Drawing.Color.White
        Me.Groupb23.BorderColor = System.Drawing.Color.Black
        Me.Groupb23.Controls.Add(Me.Groupb24)
        Me.Groupb23.Controls.Add(Me.Pnl_Jus_Inc_Eva_Pro_Esc_Si)
        Me.Groupb23.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb23.Location = New System.Drawing.Point(4, 60)
        Me.Groupb23.Name = "Groupb23"
        Me.Groupb23.Size = New System.Drawing.Size(809, 456)
        Me.Groupb23.TabIndex = 355
        Me.Groupb23.TabStop = False
        Me.Groupb23.Text = Nothing
        '
        'Groupb24
        '
        Me.Groupb24.BackColor = System.Drawing.Color.White
        Me.Groupb24.BorderColor = System.Drawing.Color.Black
        Me.Groupb24.Controls.Add(Me.Label41)
        Me.Groupb24.Controls.Add(Me.Control_radio_flat45)
        Me.Groupb24.Controls.Add(Me.Control_radio_flat44)
        Me.Groupb24.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb24.ForeColor = System.Drawing.Color.Black
        Me.Groupb24.Location = New System.Drawing.Point(8, 20)
        Me.Groupb24.Name = "Groupb24"
        Me.Groupb24.Size = New System.Drawing.Size(380, 78)
        Me.Groupb24.TabIndex = 140
        Me.Groupb24.TabStop = False
        Me.Groupb24.Text = Nothing
        '
        'Label41
        '
        Me.Label41.BackColor = System.Drawing.Color.White
        Me.Label41.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.Black
        Me.Label41.Location = New System.Drawing.Point(8, 12)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(320, 20)
        Me.Label41.TabIndex = 66
        Me.Label41.Text = "¿Existen escaleras de evacuación?"
        '
        'Control_radio_flat45
        '
        Me.Control_radio_flat45.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Control_radio_flat45.ButtonColor = System.Drawing.SystemColors.Control
        Me.Control_radio_flat45.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Control_radio_flat45.Location = New System.Drawing.Point(16, 36)
        Me.Control_radio_flat45.Name = "Control_radio_flat45"
        Me.Control_radio_flat45.Size = New System.Drawing.Size(272, 17)
        Me.Control_radio_flat45.TabIndex = 0
        Me.Control_radio_flat45.Tag = "1"
        Me.Control_radio_flat45.Text = "Si"
        '
        'Control_radio_flat44
        '
        Me.Control_radio_flat44.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Control_radio_flat44.ButtonColor = System.Drawing.SystemColors.Control
        Me.Control_radio_flat44.Checked = True
        Me.Control_radio_flat44.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Control_radio_flat44.Location = New System.Drawing.Point(16, 53)
        Me.Control_radio_flat44.Name = "Control_radio_flat44"
        Me.Control_radio_flat44.Size = New System.Drawing.Size(273, 17)
        Me.Control_radio_flat44.TabIndex = 1
        Me.Control_radio_flat44.TabStop = True
        Me.Control_radio_flat44.Tag = "2"
        Me.Control_radio_flat44.Text = "No"
        '
        'Pnl_Jus_Inc_Eva_Pro_Esc_Si
        '
        Me.Pnl_Jus_Inc_Eva_Pro_Esc_Si.Alto_fijo = 345
        Me.Pnl_Jus_Inc_Eva_Pro_Esc_Si.Ancho_fijo = 792
        Me.Pnl_Jus_Inc_Eva_Pro_Esc_Si.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Pnl_Jus_Inc_Eva_Pro_Esc_Si.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pnl_Jus_Inc_Eva_Pro_Esc_Si.Controls.Add(Me.Ctrl_escaleiras)
        Me.Pnl_Jus_Inc_Eva_Pro_Esc_Si.DATO10 = Nothing
        Me.Pnl_Jus_Inc_Eva_Pro_Esc_Si.DATO11 = Nothing
        Me.Pnl_Jus_Inc_Eva_Pro_Esc_Si.DATO11a = Nothing
        Me.Pnl_Jus_Inc_Eva_Pro_Esc_Si.DATO12 = Nothing
        Me.Pnl_Jus_Inc_Eva_Pro_Esc_Si.DATO3 = Nothing
        Me.Pnl_Jus_Inc_Eva_Pro_Esc_Si.DATO8 = Nothing
        Me.Pnl_Jus_Inc_Eva_Pro_Esc_Si.DATO9 = Nothing
        Me.Pnl_Jus_Inc_Eva_Pro_Esc_Si.Location = New System.Drawing.Point(9, 102)
        Me.Pnl_Jus_Inc_Eva_Pro_Esc_Si.Name = "Pnl_Jus_Inc_Eva_Pro_Esc_Si"
        Me.Pnl_Jus_Inc_Eva_Pro_Esc_Si.Size = New System.Drawing.Size(792, 345)
        Me.Pnl_Jus_Inc_Eva_Pro_Esc_Si.TabIndex = 67
        '
        'Ctrl_escaleiras
        '
        Me.Ctrl_escaleiras.BackColor = System.Drawing.Color.White
        Me.Ctrl_escaleiras.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ctrl_escaleiras.Idioma = Idiomas.IdiomasUtilidades.Idiomas.Galego
        Me.Ctrl_escaleiras.Location = New System.Drawing.Point(0, 0)
        Me.Ctrl_escaleiras.Modificado = False
        Me.Ctrl_escaleiras.Name = "Ctrl_escaleiras"
        Me.Ctrl_escaleiras.Size = New System.Drawing.Size(792, 345)
        Me.Ctrl_escaleiras.TabIndex = 0
        Me.Ctrl_escaleiras.Tipo_de_obra = Tipos_de_datos.Enumerados.Tipo_de_obras.Rehabilitar
        '
        'Panel15
        '
        Me.Panel15.BackColor = System.Drawing.Color.White
        Me.Panel15.Controls.Add(Me.Groupb26)
        Me.Panel15.Controls.Add(Me.Label43)
        Me.Panel15.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel15.ForeColor = System.Drawing.Color.Black
        Me.Panel15.Location = New System.Drawing.Point(8, 32)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(817, 520)
        Me.Panel15.TabIndex = 354
        '
        'Groupb26
        '
        Me.Groupb26.BackColor = System.Drawing.Color.White
        Me.Groupb26.BorderColor = System.Drawing.Color.Black
        Me.Groupb26.Controls.Add(Me.Groupb33)
        Me.Groupb26.Controls.Add(Me.Groupb30)
        Me.Groupb26.Controls.Add(Me.Groupb31)
        Me.Groupb26.Controls.Add(Me.Groupb29)
        Me.Groupb26.Controls.Add(Me.Groupb28)
        Me.Groupb26.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb26.Location = New System.Drawing.Point(4, 60)
        Me.Groupb26.Name = "Groupb26"
        Me.Groupb26.Size = New System.Drawing.Size(809, 456)
        Me.Groupb26.TabIndex = 155
        Me.Groupb26.TabStop = False
        Me.Groupb26.Text = Nothing
        '
        'Groupb33
        '
        Me.Groupb33.BackColor = System.Drawing.Color.White
        Me.Groupb33.BorderColor = System.Drawing.Color.Black
        Me.Groupb33.Controls.Add(Me.Label63)
        Me.Groupb33.Controls.Add(Me.Radio_P15_03_Si)
        Me.Groupb33.Controls.Add(Me.Radio_P15_03_No)
        Me.Groupb33.Controls.Add(Me.Control_advertencia_P15_03)
        Me.Groupb33.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb33.ForeColor = System.Drawing.Color.Black
        Me.Groupb33.Location = New System.Drawing.Point(8, 142)
        Me.Groupb33.Name = "Groupb33"
        Me.Groupb33.Size = New System.Drawing.Size(380, 154)
        Me.Groupb33.TabIndex = 143
        Me.Groupb33.TabStop = False
        Me.Groupb33.Text = Nothing
        '
        'Label63
        '
        Me.Label63.BackColor = System.Drawing.Color.White
        Me.Label63.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.ForeColor = System.Drawing.Color.Black
        Me.Label63.Location = New System.Drawing.Point(8, 12)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(352, 96)
        Me.Label63.TabIndex = 70
        Me.Label63.Text = "¿Se dispondrán señales indicativas de dirección de los recorridos, visibles desde" &
    " todo origen de evacuación desde el que no se perciban directamente las salidas o" &
    " sus señales indicativas y, en particular, frente a toda salida de un recinto con" &
    " ocupación mayor que 100 personas que acceda lateralmente a un pasillo?  "
        '
        'Radio_P15_03_Si
        '
        Me.Radio_P15_03_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P15_03_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P15_03_Si.Checked = True
        Me.Radio_P15_03_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P15_03_Si.Location = New System.Drawing.Point(16, 112)
        Me.Radio_P15_03_Si.Name = "Radio_P15_03_Si"
        Me.Radio_P15_03_Si.Size = New System.Drawing.Size(306, 17)
        Me.Radio_P15_03_Si.TabIndex = 0
        Me.Radio_P15_03_Si.TabStop = True
        Me.Radio_P15_03_Si.Tag = "1"
        Me.Radio_P15_03_Si.Text = "Si"
        '
        'Radio_P15_03_No
        '
        Me.Radio_P15_03_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P15_03_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P15_03_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P15_03_No.Location = New System.Drawing.Point(16, 129)
        Me.Radio_P15_03_No.Name = "Radio_P15_03_No"
        Me.Radio_P15_03_No.Size = New System.Drawing.Size(305, 17)
        Me.Radio_P15_03_No.TabIndex = 1
        Me.Radio_P15_03_No.Tag = "2"
        Me.Radio_P15_03_No.Text = "No"
        '
        'Control_advertencia_P15_03
        '
        Me.Control_advertencia_P15_03.BackColor = System.Drawing.Color.White
        Me.Control_advertencia_P15_03.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia_P15_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P15_03.Location = New System.Drawing.Point(VALOR_INTERROGACION_1, 125)
        Me.Control_advertencia_P15_03.mensaxe = ""
        Me.Control_advertencia_P15_03.Name = "Control_advertencia_P15_03"
        Me.Control_advertencia_P15_03.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P15_03.TabIndex = 346
        Me.Control_advertencia_P15_03.Visible = False
        '
        'Groupb30
        '
        Me.Groupb30.BackColor = System.Drawing.Color.White
        Me.Groupb30.BorderColor = System.Drawing.Color.Black
        Me.Groupb30.Controls.Add(Me.Label64)
        Me.Groupb30.Controls.Add(Me.Radio_P15_05_Si)
        Me.Groupb30.Controls.Add(Me.Control_advertencia_P15_05)
        Me.Groupb30.Controls.Add(Me.Radio_P15_05_No)
        Me.Groupb30.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb30.ForeColor = System.Drawing.Color.Black
        Me.Groupb30.Location = New System.Drawing.Point(421, 20)
        Me.Groupb30.Name = "Groupb30"
        Me.Groupb30.Size = New System.Drawing.Size(380, 122)
        Me.Groupb30.TabIndex = 142
        Me.Groupb30.TabStop = False
        Me.Groupb30.Text = Nothing
        '
        'Label64
        '
        Me.Label64.BackColor = System.Drawing.Color.White
        Me.Label64.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.ForeColor = System.Drawing.Color.Black
        Me.Label64.Location = New System.Drawing.Point(8, 12)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(352, 64)
        Me.Label64.TabIndex = 76
        Me.Label64.Text = "¿Las señales se dispondrán de forma coherente con la asignación de ocupantes que " &
    "se pretenda hacer a cada salida, conforme a lo establecido en el capítulo de ""Di" &
    "mensionado de los medios de evacuación""?"
        '
        'Radio_P15_05_Si
        '
        Me.Radio_P15_05_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P15_05_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P15_05_Si.Checked = True
        Me.Radio_P15_05_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P15_05_Si.Location = New System.Drawing.Point(16, 80)
        Me.Radio_P15_05_Si.Name = "Radio_P15_05_Si"
        Me.Radio_P15_05_Si.Size = New System.Drawing.Size(304, 17)
        Me.Radio_P15_05_Si.TabIndex = 0
        Me.Radio_P15_05_Si.TabStop = True
        Me.Radio_P15_05_Si.Tag = "1"
        Me.Radio_P15_05_Si.Text = "Si"
        '
        'Control_advertencia_P15_05
        '
        Me.Control_advertencia_P15_05.BackColor = System.Drawing.Color.White
        Me.Control_advertencia_P15_05.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia_P15_05.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P15_05.Location = New System.Drawing.Point(VALOR_INTERROGACION_1, 93)
        Me.Control_advertencia_P15_05.mensaxe = "ADVERTENCIA: ""Esta opción no cumple el DB-SI (punto f, sección SI 3, apartado 7)""" &
    "."
        Me.Control_advertencia_P15_05.Name = "Control_advertencia_P15_05"
        Me.Control_advertencia_P15_05.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P15_05.TabIndex = 346
        Me.Control_advertencia_P15_05.Visible = False
        '
        'Radio_P15_05_No
        '
        Me.Radio_P15_05_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P15_05_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P15_05_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P15_05_No.Location = New System.Drawing.Point(16, 97)
        Me.Radio_P15_05_No.Name = "Radio_P15_05_No"
        Me.Radio_P15_05_No.Size = New System.Drawing.Size(305, 17)
        Me.Radio_P15_05_No.TabIndex = 1
        Me.Radio_P15_05_No.Tag = "2"
        Me.Radio_P15_05_No.Text = "No"
        '
        'Groupb31
        '
        Me.Groupb31.BackColor = System.Drawing.Color.White
        Me.Groupb31.BorderColor = System.Drawing.Color.Black
        Me.Groupb31.Controls.Add(Me.Label62)
        Me.Groupb31.Controls.Add(Me.Radio_P15_02_Si)
        Me.Groupb31.Controls.Add(Me.Control_advertencia_P15_02)
        Me.Groupb31.Controls.Add(Me.Radio_P15_02_No)
        Me.Groupb31.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb31.ForeColor = System.Drawing.Color.Black
        Me.Groupb31.Location = New System.Drawing.Point(8, 20)
        Me.Groupb31.Name = "Groupb31"
        Me.Groupb31.Size = New System.Drawing.Size(380, 122)
        Me.Groupb31.TabIndex = 141
        Me.Groupb31.TabStop = False
        Me.Groupb31.Text = Nothing
        '
        'Label62
        '
        Me.Label62.BackColor = System.Drawing.Color.White
        Me.Label62.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.ForeColor = System.Drawing.Color.Black
        Me.Label62.Location = New System.Drawing.Point(8, 12)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(366, 48)
        Me.Label62.TabIndex = 68
        Me.Label62.Text = "¿Se utilizará en toda salida prevista para uso exclusivo en caso de emergencia la" &
    " señal con el rótulo ""Salida de emergencia""?"
        '
        'Radio_P15_02_Si
        '
        Me.Radio_P15_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P15_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P15_02_Si.Checked = True
        Me.Radio_P15_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P15_02_Si.Location = New System.Drawing.Point(16, 80)
        Me.Radio_P15_02_Si.Name = "Radio_P15_02_Si"
        Me.Radio_P15_02_Si.Size = New System.Drawing.Size(304, 17)
        Me.Radio_P15_02_Si.TabIndex = 0
        Me.Radio_P15_02_Si.TabStop = True
        Me.Radio_P15_02_Si.Tag = "1"
        Me.Radio_P15_02_Si.Text = "Si"
        '
        'Control_advertencia_P15_02
        '
        Me.Control_advertencia_P15_02.BackColor = System.Drawing.Color.White
        Me.Control_advertencia_P15_02.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia_P15_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P15_02.Location = New System.Drawing.Point(VALOR_INTERROGACION_1, 93)
        Me.Control_advertencia_P15_02.mensaxe = ""
        Me.Control_advertencia_P15_02.Name = "Control_advertencia_P15_02"
        Me.Control_advertencia_P15_02.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P15_02.TabIndex = 346
        Me.Control_advertencia_P15_02.Visible = False
        '
        'Radio_P15_02_No
        '
        Me.Radio_P15_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P15_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P15_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P15_02_No.Location = New System.Drawing.Point(16, 97)
        Me.Radio_P15_02_No.Name = "Radio_P15_02_No"
        Me.Radio_P15_02_No.Size = New System.Drawing.Size(305, 17)
        Me.Radio_P15_02_No.TabIndex = 1
        Me.Radio_P15_02_No.Tag = "2"
        Me.Radio_P15_02_No.Text = "No"
        '
        'Groupb29
        '
        Me.Groupb29.BackColor = System.Drawing.Color.White
        Me.Groupb29.BorderColor = System.Drawing.Color.Black
        Me.Groupb29.Controls.Add(Me.Label71)
        Me.Groupb29.Controls.Add(Me.Radio_P15_04_Si)
        Me.Groupb29.Controls.Add(Me.Radio_P15_04_No)
        Me.Groupb29.Controls.Add(Me.Control_advertencia_P15_04)
        Me.Groupb29.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb29.ForeColor = System.Drawing.Color.Black
        Me.Groupb29.Location = New System.Drawing.Point(421, 142)
        Me.Groupb29.Name = "Groupb29"
        Me.Groupb29.Size = New System.Drawing.Size(380, 154)
        Me.Groupb29.TabIndex = 140
        Me.Groupb29.TabStop = False
        Me.Groupb29.Text = Nothing
        '
        'Label71
        '
        Me.Label71.BackColor = System.Drawing.Color.White
        Me.Label71.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.ForeColor = System.Drawing.Color.Black
        Me.Label71.Location = New System.Drawing.Point(8, 16)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(358, 90)
        Me.Label71.TabIndex = 78
        Me.Label71.Text = "¿Las señales serán visibles incluso en caso de fallo en el suministro al alumbrado" &
    " normal?. Cuando sean fotoluminiscentes, sus características de emisión luminosa" &
    " deben cumplir lo establecido en la norma UNE 23035-4:2003."
        '
        'Radio_P15_04_Si
        '
        Me.Radio_P15_04_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P15_04_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P15_04_Si.Checked = True
        Me.Radio_P15_04_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P15_04_Si.Location = New System.Drawing.Point(16, 112)
        Me.Radio_P15_04_Si.Name = "Radio_P15_04_Si"
        Me.Radio_P15_04_Si.Size = New System.Drawing.Size(306, 17)
        Me.Radio_P15_04_Si.TabIndex = 0
        Me.Radio_P15_04_Si.TabStop = True
        Me.Radio_P15_04_Si.Tag = "1"
        Me.Radio_P15_04_Si.Text = "Si"
        '
        'Radio_P15_04_No
        '
        Me.Radio_P15_04_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P15_04_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P15_04_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P15_04_No.Location = New System.Drawing.Point(16, 128)
        Me.Radio_P15_04_No.Name = "Radio_P15_04_No"
        Me.Radio_P15_04_No.Size = New System.Drawing.Size(305, 17)
        Me.Radio_P15_04_No.TabIndex = 1
        Me.Radio_P15_04_No.Tag = "2"
        Me.Radio_P15_04_No.Text = "No"
        '
        'Control_advertencia_P15_04
        '
        Me.Control_advertencia_P15_04.BackColor = System.Drawing.Color.White
        Me.Control_advertencia_P15_04.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia_P15_04.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P15_04.Location = New System.Drawing.Point(VALOR_INTERROGACION_1, 126)
        Me.Control_advertencia_P15_04.mensaxe = "ADVERTENCIA: ""Esta opción no cumple el DB-SI (punto g, sección SI 3, apartado 7)""" &
    "."
        Me.Control_advertencia_P15_04.Name = "Control_advertencia_P15_04"
        Me.Control_advertencia_P15_04.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P15_04.TabIndex = 346
        Me.Control_advertencia_P15_04.Tag = ""
        Me.Control_advertencia_P15_04.Visible = False
        '
        'Groupb28
        '
        Me.Groupb28.BackColor = System.Drawing.Color.White
        Me.Groupb28.BorderColor = System.Drawing.Color.Black
        Me.Groupb28.Controls.Add(Me.Label11)
        Me.Groupb28.Controls.Add(Me.Radio_P15_01_Si)
        Me.Groupb28.Controls.Add(Me.Radio_P15_01_No)
        Me.Groupb28.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb28.ForeColor = System.Drawing.Color.Black
        Me.Groupb28.Location = New System.Drawing.Point(8, 296)
        Me.Groupb28.Name = "Groupb28"
        Me.Groupb28.Size = New System.Drawing.Size(380, 92)
        Me.Groupb28.TabIndex = 139
        Me.Groupb28.TabStop = False
        Me.Groupb28.Text = Nothing
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.White
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(8, 12)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(352, 32)
        Me.Label11.TabIndex = 66
        Me.Label11.Text = "¿Las salidas de recinto, planta o edificio tendrán una señal con el rótulo ""SALID" &
    "A""?  "
        '
        'Radio_P15_01_Si
        '
        Me.Radio_P15_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P15_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P15_01_Si.Checked = True
        Me.Radio_P15_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P15_01_Si.Location = New System.Drawing.Point(16, 50)
        Me.Radio_P15_01_Si.Name = "Radio_P15_01_Si"
        Me.Radio_P15_01_Si.Size = New System.Drawing.Size(306, 17)
        Me.Radio_P15_01_Si.TabIndex = 0
        Me.Radio_P15_01_Si.TabStop = True
        Me.Radio_P15_01_Si.Tag = "1"
        Me.Radio_P15_01_Si.Text = "Si"
        '
        'Radio_P15_01_No
        '
        Me.Radio_P15_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
    End Sub

End Class
