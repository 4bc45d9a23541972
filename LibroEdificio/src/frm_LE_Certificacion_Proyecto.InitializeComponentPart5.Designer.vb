Partial Class frm_LE_Certificacion_Proyecto
    Inherits formulario_resx.form_resx

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart5()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frm_LE_Certificacion_Proyecto))

        '
        'lb_Panel1_opcion1_6
        '
        Me.lb_Panel1_opcion1_6.Size = New System.Drawing.Size(100, 31)
        Me.lb_Panel1_opcion1_6.TabIndex = 22
        Me.lb_Panel1_opcion1_6.Text = "G.N.             ****"
        Me.lb_Panel1_opcion1_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb_Panel1_opcion1_7
        '
        Me.lb_Panel1_opcion1_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Panel1_opcion1_7.Location = New System.Drawing.Point(0, 240)
        Me.lb_Panel1_opcion1_7.Name = "lb_Panel1_opcion1_7"
        Me.lb_Panel1_opcion1_7.Size = New System.Drawing.Size(100, 31)
        Me.lb_Panel1_opcion1_7.TabIndex = 23
        Me.lb_Panel1_opcion1_7.Text = "-"
        Me.lb_Panel1_opcion1_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb_Panel1_opcion1_8
        '
        Me.lb_Panel1_opcion1_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Panel1_opcion1_8.Location = New System.Drawing.Point(0, 270)
        Me.lb_Panel1_opcion1_8.Name = "lb_Panel1_opcion1_8"
        Me.lb_Panel1_opcion1_8.Size = New System.Drawing.Size(100, 31)
        Me.lb_Panel1_opcion1_8.TabIndex = 24
        Me.lb_Panel1_opcion1_8.Text = "-"
        Me.lb_Panel1_opcion1_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb_Panel1_opcion1_9
        '
        Me.lb_Panel1_opcion1_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Panel1_opcion1_9.Location = New System.Drawing.Point(0, 300)
        Me.lb_Panel1_opcion1_9.Name = "lb_Panel1_opcion1_9"
        Me.lb_Panel1_opcion1_9.Size = New System.Drawing.Size(100, 31)
        Me.lb_Panel1_opcion1_9.TabIndex = 25
        Me.lb_Panel1_opcion1_9.Text = "Todos"
        Me.lb_Panel1_opcion1_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb_Panel1_opcion1_10
        '
        Me.lb_Panel1_opcion1_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Panel1_opcion1_10.Location = New System.Drawing.Point(0, 330)
        Me.lb_Panel1_opcion1_10.Name = "lb_Panel1_opcion1_10"
        Me.lb_Panel1_opcion1_10.Size = New System.Drawing.Size(100, 31)
        Me.lb_Panel1_opcion1_10.TabIndex = 26
        Me.lb_Panel1_opcion1_10.Text = "Todos"
        Me.lb_Panel1_opcion1_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb_Panel1_opcion1_11
        '
        Me.lb_Panel1_opcion1_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Panel1_opcion1_11.Location = New System.Drawing.Point(0, 360)
        Me.lb_Panel1_opcion1_11.Name = "lb_Panel1_opcion1_11"
        Me.lb_Panel1_opcion1_11.Size = New System.Drawing.Size(100, 31)
        Me.lb_Panel1_opcion1_11.TabIndex = 27
        Me.lb_Panel1_opcion1_11.Text = "Todos"
        Me.lb_Panel1_opcion1_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb_Panel1_opcion1_12
        '
        Me.lb_Panel1_opcion1_12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Panel1_opcion1_12.Location = New System.Drawing.Point(0, 390)
        Me.lb_Panel1_opcion1_12.Name = "lb_Panel1_opcion1_12"
        Me.lb_Panel1_opcion1_12.Size = New System.Drawing.Size(100, 31)
        Me.lb_Panel1_opcion1_12.TabIndex = 28
        Me.lb_Panel1_opcion1_12.Text = "Todas"
        Me.lb_Panel1_opcion1_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb_Panel1_opcion1_13
        '
        Me.lb_Panel1_opcion1_13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Panel1_opcion1_13.Location = New System.Drawing.Point(0, 420)
        Me.lb_Panel1_opcion1_13.Name = "lb_Panel1_opcion1_13"
        Me.lb_Panel1_opcion1_13.Size = New System.Drawing.Size(100, 31)
        Me.lb_Panel1_opcion1_13.TabIndex = 29
        Me.lb_Panel1_opcion1_13.Text = "Todas"
        Me.lb_Panel1_opcion1_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb_Panel1_opcion1_14
        '
        Me.lb_Panel1_opcion1_14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_Panel1_opcion1_14.Location = New System.Drawing.Point(0, 450)
        Me.lb_Panel1_opcion1_14.Name = "lb_Panel1_opcion1_14"
        Me.lb_Panel1_opcion1_14.Size = New System.Drawing.Size(100, 31)
        Me.lb_Panel1_opcion1_14.TabIndex = 30
        Me.lb_Panel1_opcion1_14.Text = "Todas"
        Me.lb_Panel1_opcion1_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Location = New System.Drawing.Point(2, 76)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(124, 23)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Envolvente térmica"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1_zona_vivienda
        '
        Me.Label1_zona_vivienda.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1_zona_vivienda.Location = New System.Drawing.Point(4, 16)
        Me.Label1_zona_vivienda.Name = "Label1_zona_vivienda"
        Me.Label1_zona_vivienda.Size = New System.Drawing.Size(428, 32)
        Me.Label1_zona_vivienda.TabIndex = 0
        Me.Label1_zona_vivienda.Text = "Tabla 1.- Opciones de obtención de clase D para viviendas unifamiliares en las zon" & _
            "as A3, A4, B4, C3 y C4"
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
        Me.progressCaracteristicas.Location = New System.Drawing.Point(16, 572)
        Me.progressCaracteristicas.Name = "progressCaracteristicas"
        Me.progressCaracteristicas.PasosTotales = 3
        Me.progressCaracteristicas.PosicionActual = 1
        Me.progressCaracteristicas.RadioDeLaEsquina = CType(4, Byte)
        Me.progressCaracteristicas.Size = New System.Drawing.Size(809, 20)
        Me.progressCaracteristicas.TabIndex = 385
        Me.progressCaracteristicas.Visible = False
        '
        'Lkl_seguinte
        '
        Me.Lkl_seguinte.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Lkl_seguinte.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Lkl_seguinte.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Lkl_seguinte.Location = New System.Drawing.Point(156, 600)
        Me.Lkl_seguinte.Name = "Lkl_seguinte"
        Me.Lkl_seguinte.Size = New System.Drawing.Size(112, 16)
        Me.Lkl_seguinte.TabIndex = 387
        Me.Lkl_seguinte.TabStop = True
        Me.Lkl_seguinte.Text = "Siguiente"
        Me.Lkl_seguinte.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lkl_seguinte.Visible = False
        '
        'Lkl_anterior
        '
        Me.Lkl_anterior.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Lkl_anterior.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Lkl_anterior.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Lkl_anterior.Location = New System.Drawing.Point(20, 600)
        Me.Lkl_anterior.Name = "Lkl_anterior"
        Me.Lkl_anterior.Size = New System.Drawing.Size(112, 16)
        Me.Lkl_anterior.TabIndex = 386
        Me.Lkl_anterior.TabStop = True
        Me.Lkl_anterior.Text = "Anterior"
        Me.Lkl_anterior.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lkl_anterior.Visible = False
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Control_advertencia_FECHA)
        Me.Panel2.Controls.Add(Me.lb_img_data2)
        Me.Panel2.Controls.Add(Me.lb_etiqueta_eficiencia_lugar_fecha)
        Me.Panel2.Controls.Add(Me.Panel_etiqueta_eficiencia)
        Me.Panel2.Controls.Add(Me.Label44)
        Me.Panel2.Controls.Add(Me.Label39)
        Me.Panel2.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel2.Location = New System.Drawing.Point(8, 30)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(817, 542)
        Me.Panel2.TabIndex = 388
        Me.Panel2.Tag = ""
        '
        'Control_advertencia_FECHA
        '
        Me.Control_advertencia_FECHA.BackColor = System.Drawing.Color.White
        Me.Control_advertencia_FECHA.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia_FECHA.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_FECHA.Location = New System.Drawing.Point(606, 508)
        Me.Control_advertencia_FECHA.mensaxe = "Es necesario incorporar la fecha. "
        Me.Control_advertencia_FECHA.Name = "Control_advertencia_FECHA"
        Me.Control_advertencia_FECHA.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_FECHA.TabIndex = 369
        '
        'lb_img_data2
        '
        Me.lb_img_data2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_img_data2.Image = CType(resources.GetObject("lb_img_data2.Image"), System.Drawing.Image)
        Me.lb_img_data2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lb_img_data2.Location = New System.Drawing.Point(564, 506)
        Me.lb_img_data2.Name = "lb_img_data2"
        Me.lb_img_data2.Size = New System.Drawing.Size(28, 23)
        Me.lb_img_data2.TabIndex = 367
        Me.lb_img_data2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb_etiqueta_eficiencia_lugar_fecha
        '
        Me.lb_etiqueta_eficiencia_lugar_fecha.BackColor = System.Drawing.Color.White
        Me.lb_etiqueta_eficiencia_lugar_fecha.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_etiqueta_eficiencia_lugar_fecha.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_etiqueta_eficiencia_lugar_fecha.Location = New System.Drawing.Point(254, 506)
        Me.lb_etiqueta_eficiencia_lugar_fecha.Name = "lb_etiqueta_eficiencia_lugar_fecha"
        Me.lb_etiqueta_eficiencia_lugar_fecha.ReadOnly = True
        Me.lb_etiqueta_eficiencia_lugar_fecha.Size = New System.Drawing.Size(304, 22)
        Me.lb_etiqueta_eficiencia_lugar_fecha.TabIndex = 9
        Me.lb_etiqueta_eficiencia_lugar_fecha.Tag = "11"
        Me.lb_etiqueta_eficiencia_lugar_fecha.Text = ""
        Me.lb_etiqueta_eficiencia_lugar_fecha.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel_etiqueta_eficiencia
        '
        Me.Panel_etiqueta_eficiencia.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_etiqueta_eficiencia.Controls.Add(Me.lb_etiqueta_eficiencia_proyecto)
        Me.Panel_etiqueta_eficiencia.Controls.Add(Me.lb_img_data1)
        Me.Panel_etiqueta_eficiencia.Controls.Add(Me.tb_etiqueta_eficiencia_validez)
        Me.Panel_etiqueta_eficiencia.Controls.Add(Me.Label40)
        Me.Panel_etiqueta_eficiencia.Controls.Add(Me.lb_etiqueta_eficiencia_uso_edificio)
        Me.Panel_etiqueta_eficiencia.Controls.Add(Me.Label38)
        Me.Panel_etiqueta_eficiencia.Controls.Add(Me.lb_etiqueta_eficiencia_localidad_zona)
        Me.Panel_etiqueta_eficiencia.Controls.Add(Me.Label36)
        Me.Panel_etiqueta_eficiencia.Controls.Add(Me.lb_etiqueta_eficiencia_edificio)
        Me.Panel_etiqueta_eficiencia.Controls.Add(Me.PB_etiqueta_certificado)
        Me.Panel_etiqueta_eficiencia.Controls.Add(Me.Label31)
        Me.Panel_etiqueta_eficiencia.Controls.Add(Me.Label32)
        Me.Panel_etiqueta_eficiencia.Controls.Add(Me.Label30)
        Me.Panel_etiqueta_eficiencia.Controls.Add(Me.Label26)
        Me.Panel_etiqueta_eficiencia.Controls.Add(Me.Label28)
        Me.Panel_etiqueta_eficiencia.Controls.Add(Me.Label24)
        Me.Panel_etiqueta_eficiencia.Controls.Add(Me.Label33)
        Me.Panel_etiqueta_eficiencia.Controls.Add(Me.Label34)
        Me.Panel_etiqueta_eficiencia.Controls.Add(Me.Label35)
        Me.Panel_etiqueta_eficiencia.Location = New System.Drawing.Point(86, 18)
        Me.Panel_etiqueta_eficiencia.Name = "Panel_etiqueta_eficiencia"
        Me.Panel_etiqueta_eficiencia.Size = New System.Drawing.Size(560, 486)
        Me.Panel_etiqueta_eficiencia.TabIndex = 7
        Me.Panel_etiqueta_eficiencia.Tag = "7"
        '
        'lb_etiqueta_eficiencia_proyecto
        '
        Me.lb_etiqueta_eficiencia_proyecto.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lb_etiqueta_eficiencia_proyecto.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_etiqueta_eficiencia_proyecto.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_etiqueta_eficiencia_proyecto.Location = New System.Drawing.Point(80, 30)
        Me.lb_etiqueta_eficiencia_proyecto.Name = "lb_etiqueta_eficiencia_proyecto"
        Me.lb_etiqueta_eficiencia_proyecto.Size = New System.Drawing.Size(208, 24)
        Me.lb_etiqueta_eficiencia_proyecto.TabIndex = 3
        '
        'lb_img_data1
        '
        Me.lb_img_data1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_img_data1.Image = CType(resources.GetObject("lb_img_data1.Image"), System.Drawing.Image)
        Me.lb_img_data1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lb_img_data1.Location = New System.Drawing.Point(472, 30)
        Me.lb_img_data1.Name = "lb_img_data1"
        Me.lb_img_data1.Size = New System.Drawing.Size(28, 23)
        Me.lb_img_data1.TabIndex = 366
        Me.lb_img_data1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lb_img_data1.Visible = False
        '
        'tb_etiqueta_eficiencia_validez
        '
        Me.tb_etiqueta_eficiencia_validez.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.tb_etiqueta_eficiencia_validez.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb_etiqueta_eficiencia_validez.Location = New System.Drawing.Point(380, 30)
        Me.tb_etiqueta_eficiencia_validez.Name = "tb_etiqueta_eficiencia_validez"
        Me.tb_etiqueta_eficiencia_validez.ReadOnly = True
        Me.tb_etiqueta_eficiencia_validez.Size = New System.Drawing.Size(88, 24)
        Me.tb_etiqueta_eficiencia_validez.TabIndex = 18
        Me.tb_etiqueta_eficiencia_validez.Tag = "8"
        Me.tb_etiqueta_eficiencia_validez.Text = "DD/MM/AAAA"
        Me.tb_etiqueta_eficiencia_validez.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label40
        '
        Me.Label40.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(6, 462)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(160, 18)
        Me.Label40.TabIndex = 16
        Me.Label40.Text = "Uso edificio"
        '
        'lb_etiqueta_eficiencia_uso_edificio
        '
        Me.lb_etiqueta_eficiencia_uso_edificio.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lb_etiqueta_eficiencia_uso_edificio.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_etiqueta_eficiencia_uso_edificio.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_etiqueta_eficiencia_uso_edificio.Location = New System.Drawing.Point(168, 462)
        Me.lb_etiqueta_eficiencia_uso_edificio.Name = "lb_etiqueta_eficiencia_uso_edificio"
        Me.lb_etiqueta_eficiencia_uso_edificio.Size = New System.Drawing.Size(304, 18)
        Me.lb_etiqueta_eficiencia_uso_edificio.TabIndex = 17
        Me.lb_etiqueta_eficiencia_uso_edificio.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label38
        '
        Me.Label38.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(6, 442)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(160, 18)
        Me.Label38.TabIndex = 14
        Me.Label38.Text = "Localidad / Zona climática"
        '
        'lb_etiqueta_eficiencia_localidad_zona
        '
        Me.lb_etiqueta_eficiencia_localidad_zona.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lb_etiqueta_eficiencia_localidad_zona.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_etiqueta_eficiencia_localidad_zona.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_etiqueta_eficiencia_localidad_zona.Location = New System.Drawing.Point(168, 442)
        Me.lb_etiqueta_eficiencia_localidad_zona.Name = "lb_etiqueta_eficiencia_localidad_zona"
        Me.lb_etiqueta_eficiencia_localidad_zona.Size = New System.Drawing.Size(304, 18)
        Me.lb_etiqueta_eficiencia_localidad_zona.TabIndex = 15
        Me.lb_etiqueta_eficiencia_localidad_zona.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label36
        '
        Me.Label36.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(6, 422)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(160, 18)
        Me.Label36.TabIndex = 12
        Me.Label36.Text = "Edificio"
        '
        'lb_etiqueta_eficiencia_edificio
        '
        Me.lb_etiqueta_eficiencia_edificio.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lb_etiqueta_eficiencia_edificio.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_etiqueta_eficiencia_edificio.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_etiqueta_eficiencia_edificio.Location = New System.Drawing.Point(168, 422)
        Me.lb_etiqueta_eficiencia_edificio.Name = "lb_etiqueta_eficiencia_edificio"
        Me.lb_etiqueta_eficiencia_edificio.Size = New System.Drawing.Size(304, 18)
        Me.lb_etiqueta_eficiencia_edificio.TabIndex = 13
        Me.lb_etiqueta_eficiencia_edificio.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'PB_etiqueta_certificado
        '
        Me.PB_etiqueta_certificado.Location = New System.Drawing.Point(4, 76)
        Me.PB_etiqueta_certificado.Name = "PB_etiqueta_certificado"
        Me.PB_etiqueta_certificado.Size = New System.Drawing.Size(551, 322)
        Me.PB_etiqueta_certificado.TabIndex = 0
        Me.PB_etiqueta_certificado.TabStop = False
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(4, 56)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(4, 23)
        Me.Label31.TabIndex = 7
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(472, 56)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(4, 23)
        Me.Label32.TabIndex = 8
        '
        'Label30
        '
        Me.Label30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label30.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(6, 56)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(470, 23)
        Me.Label30.TabIndex = 6
        Me.Label30.Text = "  Más"
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(6, 34)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(74, 23)
        Me.Label26.TabIndex = 2
        Me.Label26.Text = "PROYECTO:"
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(290, 34)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(92, 23)
        Me.Label28.TabIndex = 4
        Me.Label28.Text = "VÁLIDA HASTA:"
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(4, 4)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(464, 30)
        Me.Label24.TabIndex = 1
        Me.Label24.Text = "CALIFICACIÓN DE EFICIENCIA ENERGÉTICA DE EDIFICIOS"
        '
        'Label33
        '
        Me.Label33.Location = New System.Drawing.Point(4, 396)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(4, 23)
        Me.Label33.TabIndex = 10
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(472, 396)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(4, 23)
        Me.Label34.TabIndex = 11
        '
        'Label35
        '
        Me.Label35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label35.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(6, 396)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(470, 23)
        Me.Label35.TabIndex = 9
        Me.Label35.Text = "  Menos"
        '
        'Label44
        '
        Me.Label44.Location = New System.Drawing.Point(90, 2)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(518, 18)
        Me.Label44.TabIndex = 8
        Me.Label44.Text = "Etiqueta de Eficiencia Energética del Edificio según Anexo II del R.D. 47/2007"
        '
        'Label39
        '
        Me.Label39.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(94, 508)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(98, 20)
        Me.Label39.TabIndex = 368
        Me.Label39.Text = "FECHA:"
        '
        'TextControl_08_invisible
        '
        Me.TextControl_08_invisible.Location = New System.Drawing.Point(56, 60)
        Me.TextControl_08_invisible.Name = "TextControl_08_invisible"
        Me.TextControl_08_invisible.Size = New System.Drawing.Size(712, 472)
        Me.TextControl_08_invisible.TabIndex = 389
        '
        'Panel0
        '
        Me.Panel0.Controls.Add(Me.Control_informacion1)
        Me.Panel0.Controls.Add(Me.TPanel_P00_01)
        Me.Panel0.Controls.Add(Me.Gb_P00_01)
        Me.Panel0.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel0.Location = New System.Drawing.Point(10, 30)
        Me.Panel0.Name = "Panel0"
        Me.Panel0.Size = New System.Drawing.Size(817, 540)
        Me.Panel0.TabIndex = 390
        '
        'Control_informacion1
        '
        Me.Control_informacion1.BackColor = System.Drawing.Color.White
        Me.Control_informacion1.CorDeFondo = System.Drawing.Color.White
        Me.Control_informacion1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion1.Location = New System.Drawing.Point(456, 30)
        Me.Control_informacion1.Name = "Control_informacion1"
        Me.Control_informacion1.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion1.TabIndex = 387
        '
        'TPanel_P00_01
        '
        Me.TPanel_P00_01.Alto_fijo = 303
        Me.TPanel_P00_01.Ancho_fijo = 760
        Me.TPanel_P00_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P00_01.Controls.Add(Me.Groupb4)
        Me.TPanel_P00_01.DATO10 = Nothing
        Me.TPanel_P00_01.DATO11 = Nothing
        Me.TPanel_P00_01.DATO11a = Nothing
        Me.TPanel_P00_01.DATO12 = Nothing
        Me.TPanel_P00_01.DATO3 = Nothing
        Me.TPanel_P00_01.DATO8 = Nothing
        Me.TPanel_P00_01.DATO9 = Nothing
        Me.TPanel_P00_01.Location = New System.Drawing.Point(12, 204)
        Me.TPanel_P00_01.Name = "TPanel_P00_01"
        Me.TPanel_P00_01.Size = New System.Drawing.Size(760, 303)
        Me.TPanel_P00_01.TabIndex = 386
        Me.TPanel_P00_01.Tag = "1"
        Me.TPanel_P00_01.Visible = False
        '
        'Groupb4
        '
        Me.Groupb4.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb4.Controls.Add(Me.Control_lista_axentes_arquitecto)
        Me.Groupb4.Controls.Add(Me.Control_lista_axentes_cliente)
        Me.Groupb4.Controls.Add(Me.Label46)
        Me.Groupb4.Controls.Add(Me.Label47)
        Me.Groupb4.Controls.Add(Me.Control_advertencia_simplificada)
        Me.Groupb4.Controls.Add(Me.Control_informacion5)
        Me.Groupb4.Controls.Add(Me.Control_informacion4)
        Me.Groupb4.Controls.Add(Me.Control_informacion3)
        Me.Groupb4.Controls.Add(Me.Radio_P00_01_Si_A)
        Me.Groupb4.Controls.Add(Me.Radio_P00_01_Si_B)
        Me.Groupb4.Controls.Add(Me.Label4)
        Me.Groupb4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb4.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb4.Name = "Groupb4"
        Me.Groupb4.Size = New System.Drawing.Size(761, 312)
        Me.Groupb4.TabIndex = 137
        Me.Groupb4.TabStop = False
        Me.Groupb4.Text = Nothing
        '
        'Control_lista_axentes_arquitecto
        '
        Me.Control_lista_axentes_arquitecto.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_lista_axentes_arquitecto.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_lista_axentes_arquitecto.Idioma = Idiomas.IdiomasUtilidades.Idiomas.espanol
        Me.Control_lista_axentes_arquitecto.Localizacion_Lkl_eliminar = New System.Drawing.Point(440, 26)
        Me.Control_lista_axentes_arquitecto.Localizacion_Lkl_engadir = New System.Drawing.Point(350, 26)
        Me.Control_lista_axentes_arquitecto.Location = New System.Drawing.Point(216, 174)
        Me.Control_lista_axentes_arquitecto.Modificado = False
        Me.Control_lista_axentes_arquitecto.Name = "Control_lista_axentes_arquitecto"
        Me.Control_lista_axentes_arquitecto.Size = New System.Drawing.Size(528, 42)
        Me.Control_lista_axentes_arquitecto.Size_panel = New System.Drawing.Size(528, 24)
        Me.Control_lista_axentes_arquitecto.TabIndex = 396
        '
        'Control_lista_axentes_cliente
        '
        Me.Control_lista_axentes_cliente.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_lista_axentes_cliente.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_lista_axentes_cliente.Idioma = Idiomas.IdiomasUtilidades.Idiomas.espanol
        Me.Control_lista_axentes_cliente.Localizacion_Lkl_eliminar = New System.Drawing.Point(440, 26)
        Me.Control_lista_axentes_cliente.Localizacion_Lkl_engadir = New System.Drawing.Point(350, 26)
        Me.Control_lista_axentes_cliente.Location = New System.Drawing.Point(216, 254)
        Me.Control_lista_axentes_cliente.Modificado = False
        Me.Control_lista_axentes_cliente.Name = "Control_lista_axentes_cliente"
        Me.Control_lista_axentes_cliente.Size = New System.Drawing.Size(528, 42)
        Me.Control_lista_axentes_cliente.Size_panel = New System.Drawing.Size(528, 26)
        Me.Control_lista_axentes_cliente.TabIndex = 397
        '
        'Label46
        '
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(19, 174)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(168, 24)
        Me.Label46.TabIndex = 395
        Me.Label46.Text = "Arquitecto, proyectista"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label47
        '
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(19, 254)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(168, 24)
        Me.Label47.TabIndex = 394
        Me.Label47.Text = "Promotor"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Control_advertencia_simplificada
        '
        Me.Control_advertencia_simplificada.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_simplificada.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_simplificada.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_simplificada.Location = New System.Drawing.Point(528, 100)
        Me.Control_advertencia_simplificada.mensaxe = "La opción simplificada sólo se puede seleccionar en el caso de viviendas y edifici" & _
            "os de viviendas."
        Me.Control_advertencia_simplificada.Name = "Control_advertencia_simplificada"
        Me.Control_advertencia_simplificada.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_simplificada.TabIndex = 388
        Me.Control_advertencia_simplificada.Visible = False
        '
        'Control_informacion5
        '
        Me.Control_informacion5.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion5.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion5.Location = New System.Drawing.Point(444, 102)
        Me.Control_informacion5.Name = "Control_informacion5"
        Me.Control_informacion5.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion5.TabIndex = 387
        '
        'Control_informacion4
        '
        Me.Control_informacion4.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion4.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion4.Location = New System.Drawing.Point(444, 130)
        Me.Control_informacion4.Name = "Control_informacion4"
        Me.Control_informacion4.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion4.TabIndex = 386
        '
        'Control_informacion3
        '
        Me.Control_informacion3.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion3.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion3.Location = New System.Drawing.Point(444, 44)
        Me.Control_informacion3.Name = "Control_informacion3"
        Me.Control_informacion3.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion3.TabIndex = 385
        '
        'Radio_P00_01_Si_A
        '
        Me.Radio_P00_01_Si_A.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P00_01_Si_A.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P00_01_Si_A.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P00_01_Si_A.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P00_01_Si_A.Location = New System.Drawing.Point(26, 134)
        Me.Radio_P00_01_Si_A.Name = "Radio_P00_01_Si_A"
        Me.Radio_P00_01_Si_A.Size = New System.Drawing.Size(398, 23)
        Me.Radio_P00_01_Si_A.TabIndex = 382
        Me.Radio_P00_01_Si_A.Tag = "1"
        Me.Radio_P00_01_Si_A.Text = "b) Opción general, de carácter prestacional."
        '
        'Radio_P00_01_Si_B
        '
        Me.Radio_P00_01_Si_B.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P00_01_Si_B.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P00_01_Si_B.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P00_01_Si_B.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P00_01_Si_B.Location = New System.Drawing.Point(26, 100)
        Me.Radio_P00_01_Si_B.Name = "Radio_P00_01_Si_B"
        Me.Radio_P00_01_Si_B.Size = New System.Drawing.Size(392, 23)
        Me.Radio_P00_01_Si_B.TabIndex = 383
        Me.Radio_P00_01_Si_B.Tag = "2"
        Me.Radio_P00_01_Si_B.Text = "a) Opción simplificada, de carácter prescriptivo."
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(16, 38)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(426, 40)
        Me.Label4.TabIndex = 64
        Me.Label4.Text = "¿Cuál es la opción elegida para la obtención de la calificación de eficiencia ene" & _
            "rgética del edificio?"
        '
        'Gb_P00_01
        '
        Me.Gb_P00_01.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Gb_P00_01.Controls.Add(Me.Control_informacion2)
        Me.Gb_P00_01.Controls.Add(Me.Radio_P00_01_Si)
        Me.Gb_P00_01.Controls.Add(Me.Radio_P00_01_No)
        Me.Gb_P00_01.Controls.Add(Me.Label5)
        Me.Gb_P00_01.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Gb_P00_01.Location = New System.Drawing.Point(12, 32)
        Me.Gb_P00_01.Name = "Gb_P00_01"
        Me.Gb_P00_01.Size = New System.Drawing.Size(760, 148)
        Me.Gb_P00_01.TabIndex = 383
        Me.Gb_P00_01.TabStop = False
        Me.Gb_P00_01.Text = "Certificación de eficiencia energética de proyecto.       ."
        '
        'Control_informacion2
        '
        Me.Control_informacion2.BackColor = System.Drawing.Color.White
        Me.Control_informacion2.CorDeFondo = System.Drawing.Color.White
        Me.Control_informacion2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion2.Location = New System.Drawing.Point(444, 46)
        Me.Control_informacion2.Name = "Control_informacion2"
        Me.Control_informacion2.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion2.TabIndex = 382
        '
        'Radio_P00_01_Si
        '
        Me.Radio_P00_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P00_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P00_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P00_01_Si.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P00_01_Si.Location = New System.Drawing.Point(32, 84)
        Me.Radio_P00_01_Si.Name = "Radio_P00_01_Si"
        Me.Radio_P00_01_Si.Size = New System.Drawing.Size(358, 23)
        Me.Radio_P00_01_Si.TabIndex = 380
        Me.Radio_P00_01_Si.Tag = "1"
        Me.Radio_P00_01_Si.Text = "Sí"
        '
        'Radio_P00_01_No
        '
        Me.Radio_P00_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P00_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P00_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P00_01_No.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P00_01_No.Location = New System.Drawing.Point(32, 108)
        Me.Radio_P00_01_No.Name = "Radio_P00_01_No"
        Me.Radio_P00_01_No.Size = New System.Drawing.Size(358, 23)
        Me.Radio_P00_01_No.TabIndex = 381
        Me.Radio_P00_01_No.Tag = "2"
        Me.Radio_P00_01_No.Text = "No"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(14, 44)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(426, 40)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "¿Es de aplicación el procedimiento básico para la certificación de eficiencia ene" & _
            "rgética de edificios?"
        '
        'Panel1_b
        '
        Me.Panel1_b.Controls.Add(Me.Groupb1)
        Me.Panel1_b.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel1_b.Location = New System.Drawing.Point(8, 30)
        Me.Panel1_b.Name = "Panel1_b"
        Me.Panel1_b.Size = New System.Drawing.Size(817, 540)
        Me.Panel1_b.TabIndex = 391
        '
        'Groupb1
        '
        Me.Groupb1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb1.Controls.Add(Me.Control_informacion6)
        Me.Groupb1.Controls.Add(Me.Label1)
        Me.Groupb1.Controls.Add(Me.Groupb3)
        Me.Groupb1.Controls.Add(Me.lb_valor_C2)
        Me.Groupb1.Controls.Add(Me.lb_valor_C1)
        Me.Groupb1.Controls.Add(Me.PictureBox3)
        Me.Groupb1.Controls.Add(Me.Label15)
        Me.Groupb1.Controls.Add(Me.Label12)
        Me.Groupb1.Controls.Add(Me.Label11)
        Me.Groupb1.Controls.Add(Me.PictureBox2)
        Me.Groupb1.Controls.Add(Me.PictureBox1)
        Me.Groupb1.Controls.Add(Me.Groupb2)
        Me.Groupb1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub

End Class
