Partial Public Class Form_Codigo_Tecnico_DB_HS_S3
    Inherits formulario_resx.form_resx

   <System.Diagnostics.DebuggerStepThrough()> _
   Private Sub InitializeComponentPart22()

      Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_Codigo_Tecnico_DB_HS_S3))

      '
      'Groupb186
      '
      Me.Groupb186.Location = New System.Drawing.Point(4, 60)
      Me.Groupb186.Name = "Groupb186"
      Me.Groupb186.Size = New System.Drawing.Size(809, 456)
      Me.Groupb186.TabIndex = 139
      Me.Groupb186.TabStop = False
      Me.Groupb186.Text = "Conductos de extracción (artículo 4.2)"
      '
      'Groupb187
      '
      Me.Groupb187.BackColor = System.Drawing.Color.White
      Me.Groupb187.BorderColor = System.Drawing.Color.Black
      Me.Groupb187.Controls.Add(Me.Ctrl_cond_extraccion_mec_HS3)
      Me.Groupb187.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.Groupb187.Location = New System.Drawing.Point(4, 22)
      Me.Groupb187.Name = "Groupb187"
      Me.Groupb187.Size = New System.Drawing.Size(801, 430)
      Me.Groupb187.TabIndex = 192
      Me.Groupb187.TabStop = False
      Me.Groupb187.Text = "Conductos de extracción para ventilación mecánica (4.2.2)"
      '
      'Ctrl_cond_extraccion_mec_HS3
      '
      Me.Ctrl_cond_extraccion_mec_HS3.BackColor = System.Drawing.Color.White
      Me.Ctrl_cond_extraccion_mec_HS3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.Ctrl_cond_extraccion_mec_HS3.Idioma = Idiomas.IdiomasUtilidades.Idiomas.espanol
      Me.Ctrl_cond_extraccion_mec_HS3.Location = New System.Drawing.Point(8, 28)
      Me.Ctrl_cond_extraccion_mec_HS3.Modificado = False
      Me.Ctrl_cond_extraccion_mec_HS3.Name = "Ctrl_cond_extraccion_mec_HS3"
      Me.Ctrl_cond_extraccion_mec_HS3.Size = New System.Drawing.Size(786, 398)
      Me.Ctrl_cond_extraccion_mec_HS3.TabIndex = 0
      Me.Ctrl_cond_extraccion_mec_HS3.Tipo_de_obra = Tipos_de_datos.Enumerados.Tipo_de_obras.Obra_existente
      '
      'Panel_DB_HS3_39
      '
      Me.Panel_DB_HS3_39.BackColor = System.Drawing.Color.White
      Me.Panel_DB_HS3_39.Controls.Add(Me.Label195)
      Me.Panel_DB_HS3_39.Controls.Add(Me.Groupb188)
      Me.Panel_DB_HS3_39.Font = New System.Drawing.Font("Tahoma", 10.0!)
      Me.Panel_DB_HS3_39.Location = New System.Drawing.Point(8, 32)
      Me.Panel_DB_HS3_39.Name = "Panel_DB_HS3_39"
      Me.Panel_DB_HS3_39.Size = New System.Drawing.Size(817, 520)
      Me.Panel_DB_HS3_39.TabIndex = 548
      '
      'Label195
      '
      Me.Label195.BackColor = System.Drawing.Color.White
      Me.Label195.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
      Me.Label195.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.Label195.ForeColor = System.Drawing.Color.Black
      Me.Label195.Location = New System.Drawing.Point(5, 8)
      Me.Label195.Name = "Label195"
      Me.Label195.Size = New System.Drawing.Size(807, 40)
      Me.Label195.TabIndex = 128
      Me.Label195.Text = "Dimensionado (artículo 4). Sección HS 3 Calidad del aire interior"
      Me.Label195.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
      '
      'Groupb188
      '
      Me.Groupb188.BackColor = System.Drawing.Color.White
      Me.Groupb188.BorderColor = System.Drawing.Color.Black
      Me.Groupb188.Controls.Add(Me.Panel3)
      Me.Groupb188.Controls.Add(Me.TPanel_P39_01)
      Me.Groupb188.Controls.Add(Me.TPanel_P39_02)
      Me.Groupb188.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.Groupb188.Location = New System.Drawing.Point(4, 60)
      Me.Groupb188.Name = "Groupb188"
      Me.Groupb188.Size = New System.Drawing.Size(809, 456)
      Me.Groupb188.TabIndex = 139
      Me.Groupb188.TabStop = False
      Me.Groupb188.Text = "Aspiradores híbridos, aspiradores mecánicos y extractores (artículo 4.3)"
      '
      'Panel3
      '
      Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
      Me.Panel3.Controls.Add(Me.Pct_P39_01)
      Me.Panel3.Location = New System.Drawing.Point(8, 124)
      Me.Panel3.Name = "Panel3"
      Me.Panel3.Size = New System.Drawing.Size(793, 324)
      Me.Panel3.TabIndex = 195
      '
      'Pct_P39_01
      '
      Me.Pct_P39_01.Dock = System.Windows.Forms.DockStyle.Fill
      Me.Pct_P39_01.Image = CType(resources.GetObject("Pct_P39_01.Image"), System.Drawing.Image)
      Me.Pct_P39_01.Location = New System.Drawing.Point(0, 0)
      Me.Pct_P39_01.Name = "Pct_P39_01"
      Me.Pct_P39_01.Size = New System.Drawing.Size(791, 322)
      Me.Pct_P39_01.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
      Me.Pct_P39_01.TabIndex = 1
      Me.Pct_P39_01.TabStop = False
      '
      'TPanel_P39_01
      '
      Me.TPanel_P39_01.Alto_fijo = 91
      Me.TPanel_P39_01.Ancho_fijo = 378
      Me.TPanel_P39_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
      Me.TPanel_P39_01.Controls.Add(Me.Groupb189)
      Me.TPanel_P39_01.DATO10 = Nothing
      Me.TPanel_P39_01.DATO11 = Nothing
      Me.TPanel_P39_01.DATO11a = Nothing
      Me.TPanel_P39_01.DATO12 = Nothing
      Me.TPanel_P39_01.DATO3 = Nothing
      Me.TPanel_P39_01.DATO8 = Nothing
      Me.TPanel_P39_01.DATO9 = Nothing
      Me.TPanel_P39_01.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.TPanel_P39_01.Location = New System.Drawing.Point(8, 28)
      Me.TPanel_P39_01.Name = "TPanel_P39_01"
      Me.TPanel_P39_01.Size = New System.Drawing.Size(378, 91)
      Me.TPanel_P39_01.TabIndex = 194
      '
      'Groupb189
      '
      Me.Groupb189.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
      Me.Groupb189.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
      Me.Groupb189.Controls.Add(Me.Control_advertencia_P39_01)
      Me.Groupb189.Controls.Add(Me.Radio_P39_01_Si)
      Me.Groupb189.Controls.Add(Me.Radio_p39_01_No)
      Me.Groupb189.Controls.Add(Me.Label196)
      Me.Groupb189.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.Groupb189.ForeColor = System.Drawing.Color.Black
      Me.Groupb189.Location = New System.Drawing.Point(-1, -8)
      Me.Groupb189.Name = "Groupb189"
      Me.Groupb189.Size = New System.Drawing.Size(380, 100)
      Me.Groupb189.TabIndex = 187
      Me.Groupb189.TabStop = False
      Me.Groupb189.Text = Nothing
      '
      'Control_advertencia_P39_01
      '
      Me.Control_advertencia_P39_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
      Me.Control_advertencia_P39_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
      Me.Control_advertencia_P39_01.Cursor = System.Windows.Forms.Cursors.Hand
      Me.Control_advertencia_P39_01.Location = New System.Drawing.Point(352, 72)
      Me.Control_advertencia_P39_01.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones""."
      Me.Control_advertencia_P39_01.Name = "Control_advertencia_P39_01"
      Me.Control_advertencia_P39_01.Size = New System.Drawing.Size(24, 24)
      Me.Control_advertencia_P39_01.TabIndex = 76
      Me.Control_advertencia_P39_01.Visible = False
      '
      'Radio_P39_01_Si
      '
      Me.Radio_P39_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
      Me.Radio_P39_01_Si.ButtonColor = System.Drawing.SystemColors.Control
      Me.Radio_P39_01_Si.Checked = True
      Me.Radio_P39_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
      Me.Radio_P39_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.Radio_P39_01_Si.Location = New System.Drawing.Point(16, 60)
      Me.Radio_P39_01_Si.Name = "Radio_P39_01_Si"
      Me.Radio_P39_01_Si.Size = New System.Drawing.Size(305, 19)
      Me.Radio_P39_01_Si.TabIndex = 74
      Me.Radio_P39_01_Si.TabStop = True
      Me.Radio_P39_01_Si.Tag = "1"
      Me.Radio_P39_01_Si.Text = "Si"
      '
      'Radio_p39_01_No
      '
      Me.Radio_p39_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
      Me.Radio_p39_01_No.ButtonColor = System.Drawing.SystemColors.Control
      Me.Radio_p39_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
      Me.Radio_p39_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.Radio_p39_01_No.Location = New System.Drawing.Point(16, 76)
      Me.Radio_p39_01_No.Name = "Radio_p39_01_No"
      Me.Radio_p39_01_No.sAdvertencia = "Control_advertencia_P39_01"
      Me.Radio_p39_01_No.Size = New System.Drawing.Size(305, 19)
      Me.Radio_p39_01_No.TabIndex = 75
      Me.Radio_p39_01_No.Tag = "2"
      Me.Radio_p39_01_No.Text = "No"
      '
      'Label196
      '
      Me.Label196.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.Label196.Location = New System.Drawing.Point(8, 12)
      Me.Label196.Name = "Label196"
      Me.Label196.Size = New System.Drawing.Size(342, 44)
      Me.Label196.TabIndex = 73
      Me.Label196.Text = "¿Se dimensionarán de acuerdo con el caudal extraído y para una depresión suficien" & _
          "te para contrarrestar las pérdidas de presión previstas del sistema? (apartado 4" & _
          ".2.1 HS3)"
      '
      'TPanel_P39_02
      '
      Me.TPanel_P39_02.Alto_fijo = 91
      Me.TPanel_P39_02.Ancho_fijo = 378
      Me.TPanel_P39_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
      Me.TPanel_P39_02.Controls.Add(Me.Groupb190)
      Me.TPanel_P39_02.DATO10 = Nothing
      Me.TPanel_P39_02.DATO11 = Nothing
      Me.TPanel_P39_02.DATO11a = Nothing
      Me.TPanel_P39_02.DATO12 = Nothing
      Me.TPanel_P39_02.DATO3 = Nothing
      Me.TPanel_P39_02.DATO8 = Nothing
      Me.TPanel_P39_02.DATO9 = Nothing
      Me.TPanel_P39_02.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.TPanel_P39_02.Location = New System.Drawing.Point(423, 28)
      Me.TPanel_P39_02.Name = "TPanel_P39_02"
      Me.TPanel_P39_02.Size = New System.Drawing.Size(378, 91)
      Me.TPanel_P39_02.TabIndex = 193
      '
      'Groupb190
      '
      Me.Groupb190.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
      Me.Groupb190.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
      Me.Groupb190.Controls.Add(Me.Control_advertencia_P39_02)
      Me.Groupb190.Controls.Add(Me.Radio_P39_02_Si)
      Me.Groupb190.Controls.Add(Me.Radio_P39_02_No)
      Me.Groupb190.Controls.Add(Me.Label197)
      Me.Groupb190.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.Groupb190.Location = New System.Drawing.Point(-1, -8)
      Me.Groupb190.Name = "Groupb190"
      Me.Groupb190.Size = New System.Drawing.Size(380, 100)
      Me.Groupb190.TabIndex = 186
      Me.Groupb190.TabStop = False
      Me.Groupb190.Text = Nothing
      '
      'Control_advertencia_P39_02
      '
      Me.Control_advertencia_P39_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
      Me.Control_advertencia_P39_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
      Me.Control_advertencia_P39_02.Cursor = System.Windows.Forms.Cursors.Hand
      Me.Control_advertencia_P39_02.Location = New System.Drawing.Point(352, 72)
      Me.Control_advertencia_P39_02.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones""."
      Me.Control_advertencia_P39_02.Name = "Control_advertencia_P39_02"
      Me.Control_advertencia_P39_02.Size = New System.Drawing.Size(24, 24)
      Me.Control_advertencia_P39_02.TabIndex = 76
      Me.Control_advertencia_P39_02.Visible = False
      '
      'Radio_P39_02_Si
      '
      Me.Radio_P39_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
      Me.Radio_P39_02_Si.ButtonColor = System.Drawing.SystemColors.Control
      Me.Radio_P39_02_Si.Checked = True
      Me.Radio_P39_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
      Me.Radio_P39_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.Radio_P39_02_Si.Location = New System.Drawing.Point(16, 60)
      Me.Radio_P39_02_Si.Name = "Radio_P39_02_Si"
      Me.Radio_P39_02_Si.Size = New System.Drawing.Size(305, 19)
      Me.Radio_P39_02_Si.TabIndex = 74
      Me.Radio_P39_02_Si.TabStop = True
      Me.Radio_P39_02_Si.Tag = "1"
      Me.Radio_P39_02_Si.Text = "Si"
      '
      'Radio_P39_02_No
      '
      Me.Radio_P39_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
      Me.Radio_P39_02_No.ButtonColor = System.Drawing.SystemColors.Control
      Me.Radio_P39_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
      Me.Radio_P39_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.Radio_P39_02_No.Location = New System.Drawing.Point(16, 76)
      Me.Radio_P39_02_No.Name = "Radio_P39_02_No"
      Me.Radio_P39_02_No.sAdvertencia = "Control_advertencia_P39_02"
      Me.Radio_P39_02_No.Size = New System.Drawing.Size(305, 19)
      Me.Radio_P39_02_No.TabIndex = 75
      Me.Radio_P39_02_No.Tag = "2"
      Me.Radio_P39_02_No.Text = "No"
      '
      'Label197
      '
      Me.Label197.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.Label197.Location = New System.Drawing.Point(8, 12)
      Me.Label197.Name = "Label197"
      Me.Label197.Size = New System.Drawing.Size(342, 44)
      Me.Label197.TabIndex = 73
      Me.Label197.Text = "¿Los extractores se dimensionarán  de acuerdo con el caudal mínimo para cada coci" & _
          "na indicado en la tabla para la ventilación adicional de las mismas?"
      '
      'Panel_DB_HS3_40
      '
      Me.Panel_DB_HS3_40.BackColor = System.Drawing.Color.White
      Me.Panel_DB_HS3_40.Controls.Add(Me.Label198)
      Me.Panel_DB_HS3_40.Controls.Add(Me.Groupb191)
      Me.Panel_DB_HS3_40.Font = New System.Drawing.Font("Tahoma", 10.0!)
      Me.Panel_DB_HS3_40.Location = New System.Drawing.Point(8, 32)
      Me.Panel_DB_HS3_40.Name = "Panel_DB_HS3_40"
      Me.Panel_DB_HS3_40.Size = New System.Drawing.Size(817, 520)
      Me.Panel_DB_HS3_40.TabIndex = 549
      '
      'Label198
      '
      Me.Label198.BackColor = System.Drawing.Color.White
      Me.Label198.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
      Me.Label198.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.Label198.ForeColor = System.Drawing.Color.Black
      Me.Label198.Location = New System.Drawing.Point(5, 8)
      Me.Label198.Name = "Label198"
      Me.Label198.Size = New System.Drawing.Size(807, 40)
      Me.Label198.TabIndex = 128
      Me.Label198.Text = "Dimensionado (artículo 4). Sección HS 3 Calidad del aire interior"
      Me.Label198.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
      '
      'Groupb191
      '
      Me.Groupb191.BackColor = System.Drawing.Color.White
      Me.Groupb191.BorderColor = System.Drawing.Color.Black
      Me.Groupb191.Controls.Add(Me.Ctrl_locais_ventas_portas_HS3)
      Me.Groupb191.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.Groupb191.Location = New System.Drawing.Point(4, 60)
      Me.Groupb191.Name = "Groupb191"
      Me.Groupb191.Size = New System.Drawing.Size(809, 456)
      Me.Groupb191.TabIndex = 139
      Me.Groupb191.TabStop = False
      Me.Groupb191.Text = "Ventanas y puertas exteriores (artículo 4.4)"
      '
      'Ctrl_locais_ventas_portas_HS3
      '
      Me.Ctrl_locais_ventas_portas_HS3.BackColor = System.Drawing.Color.White
      Me.Ctrl_locais_ventas_portas_HS3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.Ctrl_locais_ventas_portas_HS3.Idioma = Idiomas.IdiomasUtilidades.Idiomas.espanol
      Me.Ctrl_locais_ventas_portas_HS3.Locais_programa_de_necesidades = Nothing
      Me.Ctrl_locais_ventas_portas_HS3.Location = New System.Drawing.Point(10, 28)
      Me.Ctrl_locais_ventas_portas_HS3.Modificado = False
      Me.Ctrl_locais_ventas_portas_HS3.Name = "Ctrl_locais_ventas_portas_HS3"
      Me.Ctrl_locais_ventas_portas_HS3.Size = New System.Drawing.Size(794, 416)
      Me.Ctrl_locais_ventas_portas_HS3.TabIndex = 0
      Me.Ctrl_locais_ventas_portas_HS3.Tipo_de_obra = Tipos_de_datos.Enumerados.Tipo_de_obras.Obra_existente
      '
      'Panel_DB_HS3_41
      '
      Me.Panel_DB_HS3_41.BackColor = System.Drawing.Color.White
      Me.Panel_DB_HS3_41.Controls.Add(Me.Label199)
      Me.Panel_DB_HS3_41.Controls.Add(Me.Groupb192)
      Me.Panel_DB_HS3_41.Font = New System.Drawing.Font("Tahoma", 10.0!)
      Me.Panel_DB_HS3_41.Location = New System.Drawing.Point(8, 32)
      Me.Panel_DB_HS3_41.Name = "Panel_DB_HS3_41"
      Me.Panel_DB_HS3_41.Size = New System.Drawing.Size(817, 520)
      Me.Panel_DB_HS3_41.TabIndex = 550
      '
      'Label199
      '
      Me.Label199.BackColor = System.Drawing.Color.White
      Me.Label199.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
      Me.Label199.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.Label199.ForeColor = System.Drawing.Color.Black
      Me.Label199.Location = New System.Drawing.Point(5, 8)
      Me.Label199.Name = "Label199"
      Me.Label199.Size = New System.Drawing.Size(807, 40)
      Me.Label199.TabIndex = 128
      Me.Label199.Text = "Productos de construcción  (artículo 5). Sección HS 3 Calidad del aire interior"
      Me.Label199.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
      '
      'Groupb192
      '
      Me.Groupb192.BackColor = System.Drawing.Color.White
      Me.Groupb192.BorderColor = System.Drawing.Color.Black
      Me.Groupb192.Controls.Add(Me.Groupb198)
      Me.Groupb192.Controls.Add(Me.TPanel_P41_01)
      Me.Groupb192.Controls.Add(Me.Groupb195)
      Me.Groupb192.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.Groupb192.Location = New System.Drawing.Point(4, 60)
      Me.Groupb192.Name = "Groupb192"
      Me.Groupb192.Size = New System.Drawing.Size(809, 456)
      Me.Groupb192.TabIndex = 139
      Me.Groupb192.TabStop = False
      Me.Groupb192.Text = "Características exigibles a los productos (artículo 5.1)"
      '
      'Groupb198
      '
      Me.Groupb198.BackColor = System.Drawing.Color.White
      Me.Groupb198.BorderColor = System.Drawing.Color.Black
      Me.Groupb198.Controls.Add(Me.Label207)
      Me.Groupb198.Controls.Add(Me.Label208)
      Me.Groupb198.Controls.Add(Me.Label202)
      Me.Groupb198.Controls.Add(Me.Label204)
      Me.Groupb198.Controls.Add(Me.Label205)
      Me.Groupb198.Controls.Add(Me.Label206)
      Me.Groupb198.Controls.Add(Me.Radio_P41_01_Si)
      Me.Groupb198.Controls.Add(Me.Radio_P41_01_No)
      Me.Groupb198.Controls.Add(Me.Label203)
      Me.Groupb198.Controls.Add(Me.Control_advertencia_P41_01)
      Me.Groupb198.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.Groupb198.Location = New System.Drawing.Point(8, 20)
      Me.Groupb198.Name = "Groupb198"
      Me.Groupb198.Size = New System.Drawing.Size(380, 156)
      Me.Groupb198.TabIndex = 194
      Me.Groupb198.TabStop = False
      Me.Groupb198.Text = Nothing
      '
      'Label207
      '
      Me.Label207.BackColor = System.Drawing.Color.White
      Me.Label207.Font = New System.Drawing.Font("Tahoma", 9.0!)
      Me.Label207.Location = New System.Drawing.Point(30, 82)
      Me.Label207.Name = "Label207"
      Me.Label207.Size = New System.Drawing.Size(346, 30)
      Me.Label207.TabIndex = 111
      Me.Label207.Text = "Que sean capaces de funcionar eficazmente en las condiciones previstas de servici" & _
          "o."
      '
      'Label208
      '
      Me.Label208.BackColor = System.Drawing.Color.White
      Me.Label208.Font = New System.Drawing.Font("Tahoma", 9.0!)
      Me.Label208.Location = New System.Drawing.Point(14, 82)
      Me.Label208.Name = "Label208"
      Me.Label208.Size = New System.Drawing.Size(16, 16)
      Me.Label208.TabIndex = 110
      Me.Label208.Text = "c)"
      '
      'Label202
      '
      Me.Label202.BackColor = System.Drawing.Color.White
      Me.Label202.Font = New System.Drawing.Font("Tahoma", 9.0!)
      Me.Label202.Location = New System.Drawing.Point(30, 64)
      Me.Label202.Name = "Label202"
      Me.Label202.Size = New System.Drawing.Size(346, 16)
      Me.Label202.TabIndex = 109
      Me.Label202.Text = "Lo especificado en la legislación vigente."
      '
      'Label204
      '
      Me.Label204.BackColor = System.Drawing.Color.White
      Me.Label204.Font = New System.Drawing.Font("Tahoma", 9.0!)
      Me.Label204.Location = New System.Drawing.Point(14, 64)
      Me.Label204.Name = "Label204"
      Me.Label204.Size = New System.Drawing.Size(16, 16)
      Me.Label204.TabIndex = 108
      Me.Label204.Text = "b)"
      '
      'Label205
      '
      Me.Label205.Font = New System.Drawing.Font("Tahoma", 9.0!)
      Me.Label205.Location = New System.Drawing.Point(30, 46)
      Me.Label205.Name = "Label205"
      Me.Label205.Size = New System.Drawing.Size(346, 16)
      Me.Label205.TabIndex = 107
      Me.Label205.Text = "Lo especificado en los apartados anteriores."
      '
      'Label206
      '
      Me.Label206.Font = New System.Drawing.Font("Tahoma", 9.0!)
      Me.Label206.Location = New System.Drawing.Point(14, 46)
      Me.Label206.Name = "Label206"
      Me.Label206.Size = New System.Drawing.Size(16, 16)
      Me.Label206.TabIndex = 106
      Me.Label206.Text = "a)"
      '
      'Radio_P41_01_Si
      '
      Me.Radio_P41_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
      Me.Radio_P41_01_Si.ButtonColor = System.Drawing.SystemColors.Control
      Me.Radio_P41_01_Si.Checked = True
      Me.Radio_P41_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
      Me.Radio_P41_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.Radio_P41_01_Si.Location = New System.Drawing.Point(16, 116)
      Me.Radio_P41_01_Si.Name = "Radio_P41_01_Si"
      Me.Radio_P41_01_Si.Size = New System.Drawing.Size(305, 19)
      Me.Radio_P41_01_Si.TabIndex = 74
      Me.Radio_P41_01_Si.TabStop = True
      Me.Radio_P41_01_Si.Tag = "1"
      Me.Radio_P41_01_Si.Text = "Si"
      '
      'Radio_P41_01_No
      '
      Me.Radio_P41_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
      Me.Radio_P41_01_No.ButtonColor = System.Drawing.SystemColors.Control
      Me.Radio_P41_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
      Me.Radio_P41_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.Radio_P41_01_No.Location = New System.Drawing.Point(16, 132)
      Me.Radio_P41_01_No.Name = "Radio_P41_01_No"
      Me.Radio_P41_01_No.sAdvertencia = "Control_advertencia_P41_01"
      Me.Radio_P41_01_No.Size = New System.Drawing.Size(305, 19)
      Me.Radio_P41_01_No.TabIndex = 75
      Me.Radio_P41_01_No.Tag = "2"
      Me.Radio_P41_01_No.Text = "No"
      '
      'Label203
      '
      Me.Label203.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.Label203.Location = New System.Drawing.Point(8, 12)
      Me.Label203.Name = "Label203"
      Me.Label203.Size = New System.Drawing.Size(342, 30)
      Me.Label203.TabIndex = 73
      Me.Label203.Text = "¿Todos los materiales que se vayan a utilizar en los sistemas de ventilación cump" & _
          "lirán las siguientes condiciones:?"
      '
      'Control_advertencia_P41_01
      '
      Me.Control_advertencia_P41_01.BackColor = System.Drawing.Color.White
      Me.Control_advertencia_P41_01.CorDeFondo = System.Drawing.Color.White
      Me.Control_advertencia_P41_01.Cursor = System.Windows.Forms.Cursors.Hand
      Me.Control_advertencia_P41_01.Location = New System.Drawing.Point(352, 128)
      Me.Control_advertencia_P41_01.mensaxe = "ADVERTENCIA: ""Deben cumplirse de forma general, las condiciones anteriores""."
      Me.Control_advertencia_P41_01.Name = "Control_advertencia_P41_01"
      Me.Control_advertencia_P41_01.Size = New System.Drawing.Size(24, 24)
      Me.Control_advertencia_P41_01.TabIndex = 76
      Me.Control_advertencia_P41_01.Visible = False
      '
      'TPanel_P41_01
      '
      Me.TPanel_P41_01.Alto_fijo = 77
      Me.TPanel_P41_01.Ancho_fijo = 378
      Me.TPanel_P41_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
      Me.TPanel_P41_01.Controls.Add(Me.Groupb194)
      Me.TPanel_P41_01.DATO10 = Nothing
      Me.TPanel_P41_01.DATO11 = Nothing
      Me.TPanel_P41_01.DATO11a = Nothing
      Me.TPanel_P41_01.DATO12 = Nothing
      Me.TPanel_P41_01.DATO3 = Nothing
      Me.TPanel_P41_01.DATO8 = Nothing
      Me.TPanel_P41_01.DATO9 = Nothing
      Me.TPanel_P41_01.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.TPanel_P41_01.Location = New System.Drawing.Point(422, 184)
      Me.TPanel_P41_01.Name = "TPanel_P41_01"
      Me.TPanel_P41_01.Size = New System.Drawing.Size(378, 77)
      Me.TPanel_P41_01.TabIndex = 190
      Me.TPanel_P41_01.Visible = False
      '
      'Groupb194
      '
      Me.Groupb194.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
      Me.Groupb194.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
      Me.Groupb194.Controls.Add(Me.Radio_P41_02_Si_01_Si)
      Me.Groupb194.Controls.Add(Me.Radio_P41_02_Si_01_No)
      Me.Groupb194.Controls.Add(Me.Label200)
      Me.Groupb194.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.Groupb194.ForeColor = System.Drawing.Color.Black
      Me.Groupb194.Location = New System.Drawing.Point(-1, -8)
      Me.Groupb194.Name = "Groupb194"
      Me.Groupb194.Size = New System.Drawing.Size(380, 86)
      Me.Groupb194.TabIndex = 187
      Me.Groupb194.TabStop = False
      Me.Groupb194.Text = Nothing
      '
      'Radio_P41_02_Si_01_Si
      '
      Me.Radio_P41_02_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
      Me.Radio_P41_02_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
      Me.Radio_P41_02_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
      Me.Radio_P41_02_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.Radio_P41_02_Si_01_Si.Location = New System.Drawing.Point(16, 46)
      Me.Radio_P41_02_Si_01_Si.Name = "Radio_P41_02_Si_01_Si"
      Me.Radio_P41_02_Si_01_Si.Size = New System.Drawing.Size(305, 19)
      Me.Radio_P41_02_Si_01_Si.TabIndex = 74
      Me.Radio_P41_02_Si_01_Si.Tag = "1"
      Me.Radio_P41_02_Si_01_Si.Text = "Si"
      '
      'Radio_P41_02_Si_01_No
      '
      Me.Radio_P41_02_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
      Me.Radio_P41_02_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
      Me.Radio_P41_02_Si_01_No.Checked = True
      Me.Radio_P41_02_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
      Me.Radio_P41_02_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.Radio_P41_02_Si_01_No.Location = New System.Drawing.Point(16, 62)
      Me.Radio_P41_02_Si_01_No.Name = "Radio_P41_02_Si_01_No"
      Me.Radio_P41_02_Si_01_No.sAdvertencia = "Control_advertencia_P41_02"
      Me.Radio_P41_02_Si_01_No.Size = New System.Drawing.Size(305, 19)
      Me.Radio_P41_02_Si_01_No.TabIndex = 75
      Me.Radio_P41_02_Si_01_No.TabStop = True
      Me.Radio_P41_02_Si_01_No.Tag = "2"
      Me.Radio_P41_02_Si_01_No.Text = "No"
      '
      'Label200
      '
      Me.Label200.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.Label200.Location = New System.Drawing.Point(8, 12)
      Me.Label200.Name = "Label200"
      Me.Label200.Size = New System.Drawing.Size(342, 30)
      Me.Label200.TabIndex = 73
      Me.Label200.Text = "¿Se han fabricado de acuerdo con las condiciones de la norma UNE 100 102:1988? (a" & _
          "partado 5.1.2)"
      '
      'Groupb195
      '
      Me.Groupb195.BackColor = System.Drawing.Color.White
      Me.Groupb195.BorderColor = System.Drawing.Color.Black
      Me.Groupb195.Controls.Add(Me.Radio_P41_02_Si)
      Me.Groupb195.Controls.Add(Me.Radio_P41_02_No)
      Me.Groupb195.Controls.Add(Me.Label201)
      Me.Groupb195.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.Groupb195.Location = New System.Drawing.Point(8, 176)
      Me.Groupb195.Name = "Groupb195"
      Me.Groupb195.Size = New System.Drawing.Size(380, 86)
      Me.Groupb195.TabIndex = 189
      Me.Groupb195.TabStop = False
      Me.Groupb195.Text = Nothing
      '
      'Radio_P41_02_Si
      '
      Me.Radio_P41_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
      Me.Radio_P41_02_Si.ButtonColor = System.Drawing.SystemColors.Control
      Me.Radio_P41_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
      Me.Radio_P41_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.Radio_P41_02_Si.Location = New System.Drawing.Point(16, 46)
      Me.Radio_P41_02_Si.Name = "Radio_P41_02_Si"
      Me.Radio_P41_02_Si.Size = New System.Drawing.Size(305, 19)
      Me.Radio_P41_02_Si.sPanel = "TPanel_P41_01"
      Me.Radio_P41_02_Si.TabIndex = 74
      Me.Radio_P41_02_Si.Tag = "1"
      Me.Radio_P41_02_Si.Text = "Si"
      '
      'Radio_P41_02_No
      '
      Me.Radio_P41_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
      Me.Radio_P41_02_No.ButtonColor = System.Drawing.SystemColors.Control
      Me.Radio_P41_02_No.Checked = True
      Me.Radio_P41_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
      Me.Radio_P41_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.Radio_P41_02_No.Location = New System.Drawing.Point(16, 62)
      Me.Radio_P41_02_No.Name = "Radio_P41_02_No"
      Me.Radio_P41_02_No.Size = New System.Drawing.Size(305, 19)
      Me.Radio_P41_02_No.TabIndex = 75
      Me.Radio_P41_02_No.TabStop = True
      Me.Radio_P41_02_No.Tag = "2"
      Me.Radio_P41_02_No.Text = "No"
      '
      'Label201
      '
      Me.Label201.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.Label201.Location = New System.Drawing.Point(8, 12)
      Me.Label201.Name = "Label201"
      Me.Label201.Size = New System.Drawing.Size(342, 30)
      Me.Label201.TabIndex = 73
      Me.Label201.Text = "¿Existen conductos de chapa?"
      '
      'Panel_DB_HS3_42
      '
      Me.Panel_DB_HS3_42.BackColor = System.Drawing.Color.White
      Me.Panel_DB_HS3_42.Controls.Add(Me.Label209)
      Me.Panel_DB_HS3_42.Controls.Add(Me.Groupb193)
      Me.Panel_DB_HS3_42.Font = New System.Drawing.Font("Tahoma", 10.0!)
      Me.Panel_DB_HS3_42.Location = New System.Drawing.Point(8, 32)
      Me.Panel_DB_HS3_42.Name = "Panel_DB_HS3_42"
      Me.Panel_DB_HS3_42.Size = New System.Drawing.Size(817, 520)
      Me.Panel_DB_HS3_42.TabIndex = 551
      '
      'Label209
      '
      Me.Label209.BackColor = System.Drawing.Color.White
      Me.Label209.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
      Me.Label209.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.Label209.ForeColor = System.Drawing.Color.Black
      Me.Label209.Location = New System.Drawing.Point(5, 8)
      Me.Label209.Name = "Label209"
      Me.Label209.Size = New System.Drawing.Size(807, 40)
      Me.Label209.TabIndex = 128
      Me.Label209.Text = "Productos de construcción  (artículo 5). Sección HS 3 Calidad del aire interior"
      Me.Label209.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
      '
      'Groupb193
      '
      Me.Groupb193.BackColor = System.Drawing.Color.White
      Me.Groupb193.BorderColor = System.Drawing.Color.Black
      Me.Groupb193.Controls.Add(Me.Groupb196)
      Me.Groupb193.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.Groupb193.Location = New System.Drawing.Point(4, 60)
      Me.Groupb193.Name = "Groupb193"
      Me.Groupb193.Size = New System.Drawing.Size(809, 456)
      Me.Groupb193.TabIndex = 139
      Me.Groupb193.TabStop = False
      Me.Groupb193.Text = "Control de recepción en obra de productos (artículo 5.2)"
      '
      'Groupb196
      '
      Me.Groupb196.BackColor = System.Drawing.Color.White
      Me.Groupb196.BorderColor = System.Drawing.Color.Black
      Me.Groupb196.Controls.Add(Me.Label223)
      Me.Groupb196.Controls.Add(Me.Label224)
      Me.Groupb196.Controls.Add(Me.Label217)
      Me.Groupb196.Controls.Add(Me.Label218)
      Me.Groupb196.Controls.Add(Me.Label219)
      Me.Groupb196.Controls.Add(Me.Label220)
      Me.Groupb196.Controls.Add(Me.Label221)
      Me.Groupb196.Controls.Add(Me.Label222)
      Me.Groupb196.Controls.Add(Me.Label210)
      Me.Groupb196.Controls.Add(Me.Label211)
      Me.Groupb196.Controls.Add(Me.Label212)
      Me.Groupb196.Controls.Add(Me.Label213)
      Me.Groupb196.Controls.Add(Me.Label214)
      Me.Groupb196.Controls.Add(Me.Label215)
      Me.Groupb196.Controls.Add(Me.Label216)
      Me.Groupb196.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.Groupb196.Location = New System.Drawing.Point(8, 20)
      Me.Groupb196.Name = "Groupb196"
      Me.Groupb196.Size = New System.Drawing.Size(793, 192)
      Me.Groupb196.TabIndex = 194
      Me.Groupb196.TabStop = False
      Me.Groupb196.Text = Nothing
      '
      'Label223
      '
      Me.Label223.BackColor = System.Drawing.Color.White
      Me.Label223.Font = New System.Drawing.Font("Tahoma", 9.0!)
      Me.Label223.Location = New System.Drawing.Point(48, 138)
      Me.Label223.Name = "Label223"
      Me.Label223.Size = New System.Drawing.Size(732, 30)
      Me.Label223.TabIndex = 119
      Me.Label223.Text = "Han sido ensayados, cuando así se establezca en el pliego de condiciones o lo det" & _
          "ermine el director de la ejecución de la obra con el visto bueno del director de" & _
          " obra, con la frecuencia establecida."
      '
      'Label224
      '
      Me.Label224.BackColor = System.Drawing.Color.White
      Me.Label224.Font = New System.Drawing.Font("Tahoma", 9.0!)
      Me.Label224.Location = New System.Drawing.Point(32, 138)
      Me.Label224.Name = "Label224"
      Me.Label224.Size = New System.Drawing.Size(16, 16)
      Me.Label224.TabIndex = 118
      Me.Label224.Text = "d)"
      '
      'Label217
      '
      Me.Label217.BackColor = System.Drawing.Color.White
      Me.Label217.Font = New System.Drawing.Font("Tahoma", 9.0!)
      Me.Label217.Location = New System.Drawing.Point(48, 120)
      Me.Label217.Name = "Label217"
      Me.Label217.Size = New System.Drawing.Size(732, 16)
      Me.Label217.TabIndex = 117
      Me.Label217.Text = "Están caracterizados por las propiedades exigidas."
      '
      'Label218
      '
      Me.Label218.BackColor = System.Drawing.Color.White
      Me.Label218.Font = New System.Drawing.Font("Tahoma", 9.0!)
      Me.Label218.Location = New System.Drawing.Point(32, 120)
      Me.Label218.Name = "Label218"
      Me.Label218.Size = New System.Drawing.Size(16, 16)
      Me.Label218.TabIndex = 116
      Me.Label218.Text = "c)"
      '
      'Label219
      '
      Me.Label219.BackColor = System.Drawing.Color.White
      Me.Label219.Font = New System.Drawing.Font("Tahoma", 9.0!)
      Me.Label219.Location = New System.Drawing.Point(48, 102)
      Me.Label219.Name = "Label219"
      Me.Label219.Size = New System.Drawing.Size(732, 16)
      Me.Label219.TabIndex = 115
      Me.Label219.Text = "Disponen de la documentación exigida."
      '
      'Label220
      '
      Me.Label220.BackColor = System.Drawing.Color.White
      Me.Label220.Font = New System.Drawing.Font("Tahoma", 9.0!)
      Me.Label220.Location = New System.Drawing.Point(32, 102)
      Me.Label220.Name = "Label220"
   End Sub

End Class
