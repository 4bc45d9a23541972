Partial Public Class Form_Codigo_Tecnico_DB_HS
    Inherits formulario_resx.form_resx

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart31()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_Codigo_Tecnico_DB_HS))
        Me.Ctrl_imagen_P30_01.Imagen = CType(resources.GetObject("Ctrl_imagen_P30_01.Imagen"), System.Drawing.Image)
        Me.Ctrl_imagen_P30_01.Location = New System.Drawing.Point(409, 166)
        Me.Ctrl_imagen_P30_01.Modo_de_visualizacion_de_la_imagen = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ctrl_imagen_P30_01.Name = "Ctrl_imagen_P30_01"
        Me.Ctrl_imagen_P30_01.Size = New System.Drawing.Size(379, 228)
        Me.Ctrl_imagen_P30_01.TabIndex = 150
        Me.Ctrl_imagen_P30_01.Titulo = "Figura 2.14 Rebaje del soporte alrededor de los sumideros"
        Me.Ctrl_imagen_P30_01.ToolTip_mensaje = "Pulse para ver la imagen"
        Me.TPanel_P30_04.Alto_fijo = 120
        Me.TPanel_P30_04.Ancho_fijo = 378
        Me.TPanel_P30_04.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P30_04.Controls.Add(Me.Groupb355)
        Me.TPanel_P30_04.DATO10 = Nothing
        Me.TPanel_P30_04.DATO11 = Nothing
        Me.TPanel_P30_04.DATO11a = Nothing
        Me.TPanel_P30_04.DATO12 = Nothing
        Me.TPanel_P30_04.DATO3 = Nothing
        Me.TPanel_P30_04.DATO8 = Nothing
        Me.TPanel_P30_04.DATO9 = Nothing
        Me.TPanel_P30_04.Location = New System.Drawing.Point(5, 274)
        Me.TPanel_P30_04.Name = "TPanel_P30_04"
        Me.TPanel_P30_04.Size = New System.Drawing.Size(379, 120)
        Me.TPanel_P30_04.TabIndex = 149
        Me.Groupb355.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb355.Controls.Add(Me.Control_advertencia_P30_04)
        Me.Groupb355.Controls.Add(Me.Label357)
        Me.Groupb355.Controls.Add(Me.Radio_P30_04_Si)
        Me.Groupb355.Controls.Add(Me.Radio_P30_04_No)
        Me.Groupb355.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb355.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb355.Name = "Groupb355"
        Me.Groupb355.Size = New System.Drawing.Size(380, 128)
        Me.Groupb355.TabIndex = 136
        Me.Groupb355.TabStop = False
        Me.Groupb355.Text = Nothing
        Me.Control_advertencia_P30_04.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P30_04.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P30_04.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P30_04.Location = New System.Drawing.Point(352, 100)
        Me.Control_advertencia_P30_04.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones""."
        Me.Control_advertencia_P30_04.Name = "Control_advertencia_P30_04"
        Me.Control_advertencia_P30_04.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P30_04.TabIndex = 6
        Me.Control_advertencia_P30_04.Visible = False
        Me.Label357.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label357.Location = New System.Drawing.Point(8, 12)
        Me.Label357.Name = "Label357"
        Me.Label357.Size = New System.Drawing.Size(328, 74)
        Me.Label357.TabIndex = 0
        Me.Label357.Text = "¿Cuando el sumidero se dispone en la parte horizontal de la cubierta, se situará " & _
        "separado 50 cm como mínimo de los encuentros con los paramentos verticales o con " & _
        "cualquier otro elemento que sobresalga de la cubierta? (Apartado 2.4.4.1.4.6)"
        Me.Radio_P30_04_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P30_04_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P30_04_Si.Checked = True
        Me.Radio_P30_04_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P30_04_Si.Location = New System.Drawing.Point(16, 90)
        Me.Radio_P30_04_Si.Name = "Radio_P30_04_Si"
        Me.Radio_P30_04_Si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P30_04_Si.TabIndex = 3
        Me.Radio_P30_04_Si.TabStop = True
        Me.Radio_P30_04_Si.Tag = "1"
        Me.Radio_P30_04_Si.Text = "Si"
        Me.Radio_P30_04_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P30_04_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P30_04_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P30_04_No.Location = New System.Drawing.Point(16, 106)
        Me.Radio_P30_04_No.Name = "Radio_P30_04_No"
        Me.Radio_P30_04_No.sAdvertencia = "Control_advertencia_P30_04"
        Me.Radio_P30_04_No.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P30_04_No.TabIndex = 2
        Me.Radio_P30_04_No.Tag = "2"
        Me.Radio_P30_04_No.Text = "No"
        Me.TPanel_P30_03.Alto_fijo = 103
        Me.TPanel_P30_03.Ancho_fijo = 378
        Me.TPanel_P30_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P30_03.Controls.Add(Me.Groupb354)
        Me.TPanel_P30_03.DATO10 = Nothing
        Me.TPanel_P30_03.DATO11 = Nothing
        Me.TPanel_P30_03.DATO11a = Nothing
        Me.TPanel_P30_03.DATO12 = Nothing
        Me.TPanel_P30_03.DATO3 = Nothing
        Me.TPanel_P30_03.DATO8 = Nothing
        Me.TPanel_P30_03.DATO9 = Nothing
        Me.TPanel_P30_03.Location = New System.Drawing.Point(5, 166)
        Me.TPanel_P30_03.Name = "TPanel_P30_03"
        Me.TPanel_P30_03.Size = New System.Drawing.Size(379, 103)
        Me.TPanel_P30_03.TabIndex = 148
        Me.Groupb354.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb354.Controls.Add(Me.Control_advertencia_P30_03)
        Me.Groupb354.Controls.Add(Me.Label353)
        Me.Groupb354.Controls.Add(Me.Radio_P30_03_Si)
        Me.Groupb354.Controls.Add(Me.Radio_P30_03_No)
        Me.Groupb354.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb354.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb354.Name = "Groupb354"
        Me.Groupb354.Size = New System.Drawing.Size(380, 112)
        Me.Groupb354.TabIndex = 136
        Me.Groupb354.TabStop = False
        Me.Groupb354.Text = Nothing
        Me.Control_advertencia_P30_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P30_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P30_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P30_03.Location = New System.Drawing.Point(352, 84)
        Me.Control_advertencia_P30_03.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones""."
        Me.Control_advertencia_P30_03.Name = "Control_advertencia_P30_03"
        Me.Control_advertencia_P30_03.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P30_03.TabIndex = 6
        Me.Control_advertencia_P30_03.Visible = False
        Me.Label353.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label353.Location = New System.Drawing.Point(8, 12)
        Me.Label353.Name = "Label353"
        Me.Label353.Size = New System.Drawing.Size(328, 58)
        Me.Label353.TabIndex = 0
        Me.Label353.Text = "¿La impermeabilización se prolongará 10 cm como mínimo por encima de las alas? (" & _
        "Apartado 2.4.4.1.4.4)"
        Me.Radio_P30_03_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P30_03_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P30_03_Si.Checked = True
        Me.Radio_P30_03_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P30_03_Si.Location = New System.Drawing.Point(16, 74)
        Me.Radio_P30_03_Si.Name = "Radio_P30_03_Si"
        Me.Radio_P30_03_Si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P30_03_Si.TabIndex = 3
        Me.Radio_P30_03_Si.TabStop = True
        Me.Radio_P30_03_Si.Tag = "1"
        Me.Radio_P30_03_Si.Text = "Si"
        Me.Radio_P30_03_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P30_03_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P30_03_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P30_03_No.Location = New System.Drawing.Point(16, 90)
        Me.Radio_P30_03_No.Name = "Radio_P30_03_No"
        Me.Radio_P30_03_No.sAdvertencia = "Control_advertencia_P30_03"
        Me.Radio_P30_03_No.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P30_03_No.TabIndex = 2
        Me.Radio_P30_03_No.Tag = "2"
        Me.Radio_P30_03_No.Text = "No"
        Me.TPanel_P30_01.Alto_fijo = 133
        Me.TPanel_P30_01.Ancho_fijo = 378
        Me.TPanel_P30_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P30_01.Controls.Add(Me.Groupb352)
        Me.TPanel_P30_01.DATO10 = Nothing
        Me.TPanel_P30_01.DATO11 = Nothing
        Me.TPanel_P30_01.DATO11a = Nothing
        Me.TPanel_P30_01.DATO12 = Nothing
        Me.TPanel_P30_01.DATO3 = Nothing
        Me.TPanel_P30_01.DATO8 = Nothing
        Me.TPanel_P30_01.DATO9 = Nothing
        Me.TPanel_P30_01.Location = New System.Drawing.Point(5, 28)
        Me.TPanel_P30_01.Name = "TPanel_P30_01"
        Me.TPanel_P30_01.Size = New System.Drawing.Size(379, 133)
        Me.TPanel_P30_01.TabIndex = 147
        Me.Groupb352.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb352.Controls.Add(Me.Control_advertencia_P30_01)
        Me.Groupb352.Controls.Add(Me.Label351)
        Me.Groupb352.Controls.Add(Me.Radio_P30_01_Si)
        Me.Groupb352.Controls.Add(Me.Radio_P30_01_No)
        Me.Groupb352.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb352.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb352.Name = "Groupb352"
        Me.Groupb352.Size = New System.Drawing.Size(380, 142)
        Me.Groupb352.TabIndex = 136
        Me.Groupb352.TabStop = False
        Me.Groupb352.Text = Nothing
        Me.Control_advertencia_P30_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P30_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P30_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P30_01.Location = New System.Drawing.Point(352, 114)
        Me.Control_advertencia_P30_01.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones""."
        Me.Control_advertencia_P30_01.Name = "Control_advertencia_P30_01"
        Me.Control_advertencia_P30_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P30_01.TabIndex = 6
        Me.Control_advertencia_P30_01.Visible = False
        Me.Label351.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label351.Location = New System.Drawing.Point(8, 12)
        Me.Label351.Name = "Label351"
        Me.Label351.Size = New System.Drawing.Size(328, 88)
        Me.Label351.TabIndex = 0
        Me.Label351.Text = "¿El sumidero o el canalón estará provisto de un elemento de protección para reten" & _
        "er los sólidos que puedan obturar la bajante. En cubiertas transitables este elem" & _
        "ento estará enrasado con la capa de protección y en cubiertas no transitables, es" & _
        "te elemento sobresaldrá de la capa de protección? (Apartado 2.4.4.1.4.2)"
        Me.Radio_P30_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P30_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P30_01_Si.Checked = True
        Me.Radio_P30_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P30_01_Si.Location = New System.Drawing.Point(16, 104)
        Me.Radio_P30_01_Si.Name = "Radio_P30_01_Si"
        Me.Radio_P30_01_Si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P30_01_Si.TabIndex = 3
        Me.Radio_P30_01_Si.TabStop = True
        Me.Radio_P30_01_Si.Tag = "1"
        Me.Radio_P30_01_Si.Text = "Si"
        Me.Radio_P30_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P30_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P30_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P30_01_No.Location = New System.Drawing.Point(16, 120)
        Me.Radio_P30_01_No.Name = "Radio_P30_01_No"
        Me.Radio_P30_01_No.sAdvertencia = "Control_advertencia_P30_01"
        Me.Radio_P30_01_No.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P30_01_No.TabIndex = 2
        Me.Radio_P30_01_No.Tag = "2"
        Me.Radio_P30_01_No.Text = "No"
        Me.TPanel_P30_02.Alto_fijo = 133
        Me.TPanel_P30_02.Ancho_fijo = 378
        Me.TPanel_P30_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P30_02.Controls.Add(Me.Groupb353)
        Me.TPanel_P30_02.DATO10 = Nothing
        Me.TPanel_P30_02.DATO11 = Nothing
        Me.TPanel_P30_02.DATO11a = Nothing
        Me.TPanel_P30_02.DATO12 = Nothing
        Me.TPanel_P30_02.DATO3 = Nothing
        Me.TPanel_P30_02.DATO8 = Nothing
        Me.TPanel_P30_02.DATO9 = Nothing
        Me.TPanel_P30_02.Location = New System.Drawing.Point(409, 28)
        Me.TPanel_P30_02.Name = "TPanel_P30_02"
        Me.TPanel_P30_02.Size = New System.Drawing.Size(379, 133)
        Me.TPanel_P30_02.TabIndex = 145
        Me.Groupb353.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb353.Controls.Add(Me.Control_advertencia_P30_02)
        Me.Groupb353.Controls.Add(Me.Label352)
        Me.Groupb353.Controls.Add(Me.Radio_P30_02_Si)
        Me.Groupb353.Controls.Add(Me.Radio_P30_02_No)
        Me.Groupb353.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb353.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb353.Name = "Groupb353"
        Me.Groupb353.Size = New System.Drawing.Size(380, 142)
        Me.Groupb353.TabIndex = 136
        Me.Groupb353.TabStop = False
        Me.Groupb353.Text = Nothing
        Me.Control_advertencia_P30_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P30_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P30_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P30_02.Location = New System.Drawing.Point(350, 114)
        Me.Control_advertencia_P30_02.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones""."
        Me.Control_advertencia_P30_02.Name = "Control_advertencia_P30_02"
        Me.Control_advertencia_P30_02.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P30_02.TabIndex = 5
        Me.Control_advertencia_P30_02.Visible = False
        Me.Label352.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label352.Location = New System.Drawing.Point(8, 12)
        Me.Label352.Name = "Label352"
        Me.Label352.Size = New System.Drawing.Size(360, 88)
        Me.Label352.TabIndex = 0
        Me.Label352.Text = "¿El elemento que sirve de soporte de la impermeabilización se rebajará alrededor d" & _
        "e los sumideros o en todo el perímetro de los canalones (Véase la figura 2.14) lo" & _
        " suficiente para que después de haberse dispuesto el impermeabilizante siga exist" & _
        "iendo una pendiente adecuada en el sentido de la evacuación? (Apartado 2.4.4.1.4." & _
        "3)"
        Me.Radio_P30_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P30_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P30_02_Si.Checked = True
        Me.Radio_P30_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P30_02_Si.Location = New System.Drawing.Point(16, 104)
        Me.Radio_P30_02_Si.Name = "Radio_P30_02_Si"
        Me.Radio_P30_02_Si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P30_02_Si.TabIndex = 3
        Me.Radio_P30_02_Si.TabStop = True
        Me.Radio_P30_02_Si.Tag = "1"
        Me.Radio_P30_02_Si.Text = "Si"
        Me.Radio_P30_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P30_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P30_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P30_02_No.Location = New System.Drawing.Point(16, 120)
        Me.Radio_P30_02_No.Name = "Radio_P30_02_No"
        Me.Radio_P30_02_No.sAdvertencia = "Control_advertencia_P30_02"
        Me.Radio_P30_02_No.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P30_02_No.TabIndex = 2
        Me.Radio_P30_02_No.Tag = "2"
        Me.Radio_P30_02_No.Text = "No"
        Me.Panel_DB_HS_31.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS_31.Controls.Add(Me.Label358)
        Me.Panel_DB_HS_31.Controls.Add(Me.Groupb356)
        Me.Panel_DB_HS_31.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS_31.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS_31.Name = "Panel_DB_HS_31"
        Me.Panel_DB_HS_31.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS_31.TabIndex = 460
        Me.Label358.BackColor = System.Drawing.Color.White
        Me.Label358.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label358.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label358.ForeColor = System.Drawing.Color.Black
        Me.Label358.Location = New System.Drawing.Point(5, 8)
        Me.Label358.Name = "Label358"
        Me.Label358.Size = New System.Drawing.Size(807, 40)
        Me.Label358.TabIndex = 128
        Me.Label358.Text = "Diseño (artículo 2). Sección HS 1 Protección frente a la humedad"
        Me.Label358.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Groupb356.BackColor = System.Drawing.Color.White
        Me.Groupb356.BorderColor = System.Drawing.Color.Black
        Me.Groupb356.Controls.Add(Me.Groupb357)
        Me.Groupb356.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb356.Location = New System.Drawing.Point(4, 60)
        Me.Groupb356.Name = "Groupb356"
        Me.Groupb356.Size = New System.Drawing.Size(809, 456)
        Me.Groupb356.TabIndex = 139
        Me.Groupb356.TabStop = False
        Me.Groupb356.Text = "Cubiertas (artículo 2.4)"
        Me.Groupb357.BackColor = System.Drawing.Color.White
        Me.Groupb357.BorderColor = System.Drawing.Color.Black
        Me.Groupb357.Controls.Add(Me.Groupb358)
        Me.Groupb357.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb357.Location = New System.Drawing.Point(4, 22)
        Me.Groupb357.Name = "Groupb357"
        Me.Groupb357.Size = New System.Drawing.Size(801, 430)
        Me.Groupb357.TabIndex = 142
        Me.Groupb357.TabStop = False
        Me.Groupb357.Text = "Condiciones de los puntos singulares (artículo 2.4.4)"
        Me.Groupb358.BorderColor = System.Drawing.Color.Black
        Me.Groupb358.Controls.Add(Me.TPanel_P31_01)
        Me.Groupb358.Controls.Add(Me.TPanel_P31_02)
        Me.Groupb358.Controls.Add(Me.TPanel_P31_03)
        Me.Groupb358.Controls.Add(Me.TPanel_P31_03_01)
        Me.Groupb358.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb358.Location = New System.Drawing.Point(4, 22)
        Me.Groupb358.Name = "Groupb358"
        Me.Groupb358.Size = New System.Drawing.Size(792, 404)
        Me.Groupb358.TabIndex = 143
        Me.Groupb358.TabStop = False
        Me.Groupb358.Text = "Cubiertas planas (artículo 2.4.4.1)"
        Me.TPanel_P31_01.Alto_fijo = 75
        Me.TPanel_P31_01.Ancho_fijo = 378
        Me.TPanel_P31_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P31_01.Controls.Add(Me.Groupb359)
        Me.TPanel_P31_01.DATO10 = Nothing
        Me.TPanel_P31_01.DATO11 = Nothing
        Me.TPanel_P31_01.DATO11a = Nothing
        Me.TPanel_P31_01.DATO12 = Nothing
        Me.TPanel_P31_01.DATO3 = Nothing
        Me.TPanel_P31_01.DATO8 = Nothing
        Me.TPanel_P31_01.DATO9 = Nothing
        Me.TPanel_P31_01.Location = New System.Drawing.Point(5, 28)
        Me.TPanel_P31_01.Name = "TPanel_P31_01"
        Me.TPanel_P31_01.Size = New System.Drawing.Size(379, 75)
        Me.TPanel_P31_01.TabIndex = 149
        Me.Groupb359.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb359.Controls.Add(Me.Control_advertencia_P31_01)
        Me.Groupb359.Controls.Add(Me.Label359)
        Me.Groupb359.Controls.Add(Me.Radio_P31_01_Si)
        Me.Groupb359.Controls.Add(Me.Radio_P31_01_No)
        Me.Groupb359.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb359.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb359.Name = "Groupb359"
        Me.Groupb359.Size = New System.Drawing.Size(380, 84)
        Me.Groupb359.TabIndex = 136
        Me.Groupb359.TabStop = False
        Me.Groupb359.Text = Nothing
        Me.Control_advertencia_P31_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P31_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P31_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P31_01.Location = New System.Drawing.Point(352, 56)
        Me.Control_advertencia_P31_01.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones""."
        Me.Control_advertencia_P31_01.Name = "Control_advertencia_P31_01"
        Me.Control_advertencia_P31_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P31_01.TabIndex = 6
        Me.Control_advertencia_P31_01.Visible = False
        Me.Label359.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label359.Location = New System.Drawing.Point(8, 12)
        Me.Label359.Name = "Label359"
        Me.Label359.Size = New System.Drawing.Size(328, 30)
        Me.Label359.TabIndex = 0
        Me.Label359.Text = "¿La unión del impermeabilizante con el sumidero o el canalón será estanca? (Apart" & _
        "ado 2.4.4.1.4.5)"
        Me.Radio_P31_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P31_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P31_01_Si.Checked = True
        Me.Radio_P31_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P31_01_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P31_01_Si.Name = "Radio_P31_01_Si"
        Me.Radio_P31_01_Si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P31_01_Si.TabIndex = 3
        Me.Radio_P31_01_Si.TabStop = True
        Me.Radio_P31_01_Si.Tag = "1"
        Me.Radio_P31_01_Si.Text = "Si"
        Me.Radio_P31_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P31_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P31_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P31_01_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P31_01_No.Name = "Radio_P31_01_No"
        Me.Radio_P31_01_No.sAdvertencia = "Control_advertencia_P31_01"
        Me.Radio_P31_01_No.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P31_01_No.TabIndex = 2
        Me.Radio_P31_01_No.Tag = "2"
        Me.Radio_P31_01_No.Text = "No"
        Me.TPanel_P31_02.Alto_fijo = 75
        Me.TPanel_P31_02.Ancho_fijo = 378
        Me.TPanel_P31_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P31_02.Controls.Add(Me.Groupb360)
        Me.TPanel_P31_02.DATO10 = Nothing
        Me.TPanel_P31_02.DATO11 = Nothing
        Me.TPanel_P31_02.DATO11a = Nothing
        Me.TPanel_P31_02.DATO12 = Nothing
        Me.TPanel_P31_02.DATO3 = Nothing
        Me.TPanel_P31_02.DATO8 = Nothing
        Me.TPanel_P31_02.DATO9 = Nothing
        Me.TPanel_P31_02.Location = New System.Drawing.Point(5, 108)
        Me.TPanel_P31_02.Name = "TPanel_P31_02"
        Me.TPanel_P31_02.Size = New System.Drawing.Size(379, 75)
        Me.TPanel_P31_02.TabIndex = 148
        Me.Groupb360.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb360.Controls.Add(Me.Control_advertencia_P31_02)
        Me.Groupb360.Controls.Add(Me.Label360)
        Me.Groupb360.Controls.Add(Me.Radio_P31_02_Si)
        Me.Groupb360.Controls.Add(Me.Radio_P31_02_No)
        Me.Groupb360.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb360.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb360.Name = "Groupb360"
        Me.Groupb360.Size = New System.Drawing.Size(380, 84)
        Me.Groupb360.TabIndex = 136
        Me.Groupb360.TabStop = False
        Me.Groupb360.Text = Nothing
        Me.Control_advertencia_P31_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P31_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P31_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P31_02.Location = New System.Drawing.Point(352, 56)
        Me.Control_advertencia_P31_02.mensaxe = "ADVERTENCIA: ""La impermeabilización debe prolongarse como se indica""."
        Me.Control_advertencia_P31_02.Name = "Control_advertencia_P31_02"
        Me.Control_advertencia_P31_02.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P31_02.TabIndex = 6
        Me.Control_advertencia_P31_02.Visible = False
        Me.Label360.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label360.Location = New System.Drawing.Point(8, 12)
        Me.Label360.Name = "Label360"
        Me.Label360.Size = New System.Drawing.Size(328, 30)
        Me.Label360.TabIndex = 0
        Me.Label360.Text = "¿El borde superior del sumidero quedará por debajo del nivel de escorrentía de la" & _
        " cubierta? (Apartado 2.4.4.1.4.7)"
        Me.Radio_P31_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P31_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P31_02_Si.Checked = True
        Me.Radio_P31_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P31_02_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P31_02_Si.Name = "Radio_P31_02_Si"
        Me.Radio_P31_02_Si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P31_02_Si.TabIndex = 3
        Me.Radio_P31_02_Si.TabStop = True
        Me.Radio_P31_02_Si.Tag = "1"
        Me.Radio_P31_02_Si.Text = "Si"
        Me.Radio_P31_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P31_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P31_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P31_02_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P31_02_No.Name = "Radio_P31_02_No"
        Me.Radio_P31_02_No.sAdvertencia = "Control_advertencia_P31_02"
        Me.Radio_P31_02_No.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P31_02_No.TabIndex = 2
        Me.Radio_P31_02_No.Tag = "2"
        Me.Radio_P31_02_No.Text = "No"
        Me.TPanel_P31_03.Alto_fijo = 119
        Me.TPanel_P31_03.Ancho_fijo = 378
        Me.TPanel_P31_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P31_03.Controls.Add(Me.Groupb361)
        Me.TPanel_P31_03.DATO10 = Nothing
        Me.TPanel_P31_03.DATO11 = Nothing
        Me.TPanel_P31_03.DATO11a = Nothing
        Me.TPanel_P31_03.DATO12 = Nothing
        Me.TPanel_P31_03.DATO3 = Nothing
        Me.TPanel_P31_03.DATO8 = Nothing
        Me.TPanel_P31_03.DATO9 = Nothing
        Me.TPanel_P31_03.Location = New System.Drawing.Point(5, 188)
        Me.TPanel_P31_03.Name = "TPanel_P31_03"
        Me.TPanel_P31_03.Size = New System.Drawing.Size(379, 119)
        Me.TPanel_P31_03.TabIndex = 147
        Me.Groupb361.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb361.Controls.Add(Me.Label361)
        Me.Groupb361.Controls.Add(Me.Radio_P31_03_Si)
        Me.Groupb361.Controls.Add(Me.Radio_P31_03_No)
        Me.Groupb361.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb361.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb361.Name = "Groupb361"
        Me.Groupb361.Size = New System.Drawing.Size(380, 128)
        Me.Groupb361.TabIndex = 136
        Me.Groupb361.TabStop = False
        Me.Groupb361.Text = Nothing
        Me.Label361.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label361.Location = New System.Drawing.Point(8, 12)
        Me.Label361.Name = "Label361"
        Me.Label361.Size = New System.Drawing.Size(348, 74)
        Me.Label361.TabIndex = 0
        Me.Label361.Text = "¿Algún sumidero se dispone en un paramento vertical? (Apartado 2.4.4.1.4.8)"
        Me.Radio_P31_03_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P31_03_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P31_03_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P31_03_Si.Location = New System.Drawing.Point(16, 90)
        Me.Radio_P31_03_Si.Name = "Radio_P31_03_Si"
        Me.Radio_P31_03_Si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P31_03_Si.sPanel = "TPanel_P31_03_01"
        Me.Radio_P31_03_Si.TabIndex = 3
        Me.Radio_P31_03_Si.Tag = "1"
        Me.Radio_P31_03_Si.Text = "Si"
        Me.Radio_P31_03_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P31_03_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P31_03_No.Checked = True
        Me.Radio_P31_03_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P31_03_No.Location = New System.Drawing.Point(16, 106)
        Me.Radio_P31_03_No.Name = "Radio_P31_03_No"
        Me.Radio_P31_03_No.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P31_03_No.TabIndex = 2
        Me.Radio_P31_03_No.TabStop = True
        Me.Radio_P31_03_No.Tag = "2"
        Me.Radio_P31_03_No.Text = "No"
        Me.TPanel_P31_03_01.Alto_fijo = 119
        Me.TPanel_P31_03_01.Ancho_fijo = 378
        Me.TPanel_P31_03_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P31_03_01.Controls.Add(Me.Groupb362)
        Me.TPanel_P31_03_01.DATO10 = Nothing
        Me.TPanel_P31_03_01.DATO11 = Nothing
        Me.TPanel_P31_03_01.DATO11a = Nothing
        Me.TPanel_P31_03_01.DATO12 = Nothing
        Me.TPanel_P31_03_01.DATO3 = Nothing
        Me.TPanel_P31_03_01.DATO8 = Nothing
        Me.TPanel_P31_03_01.DATO9 = Nothing
        Me.TPanel_P31_03_01.Location = New System.Drawing.Point(409, 188)
        Me.TPanel_P31_03_01.Name = "TPanel_P31_03_01"
        Me.TPanel_P31_03_01.Size = New System.Drawing.Size(379, 119)
        Me.TPanel_P31_03_01.TabIndex = 145
        Me.TPanel_P31_03_01.Visible = False
        Me.Groupb362.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb362.Controls.Add(Me.Control_advertencia_P31_03)
        Me.Groupb362.Controls.Add(Me.Label362)
        Me.Groupb362.Controls.Add(Me.Radio_P31_03_Si_01_Si)
        Me.Groupb362.Controls.Add(Me.Radio_P31_03_Si_01_No)
        Me.Groupb362.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb362.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb362.Name = "Groupb362"
        Me.Groupb362.Size = New System.Drawing.Size(380, 128)
        Me.Groupb362.TabIndex = 136
        Me.Groupb362.TabStop = False
        Me.Groupb362.Text = Nothing
        Me.Control_advertencia_P31_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P31_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P31_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P31_03.Location = New System.Drawing.Point(352, 100)
        Me.Control_advertencia_P31_03.mensaxe = "ADVERTENCIA: ""La impermeabilización debe prolongarse como se indica""."
        Me.Control_advertencia_P31_03.Name = "Control_advertencia_P31_03"
        Me.Control_advertencia_P31_03.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P31_03.TabIndex = 5
        Me.Control_advertencia_P31_03.Visible = False
        Me.Label362.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label362.Location = New System.Drawing.Point(8, 12)
        Me.Label362.Name = "Label362"
        Me.Label362.Size = New System.Drawing.Size(360, 74)
        Me.Label362.TabIndex = 0
        Me.Label362.Text = "¿Los sumideros dispuestos en un paramento vertical tendrán una sección rectangular" & _
        " y se dispondrá un impermeabilizante que cubra el ala vertical, que se extienda h" & _
        "asta 20 cm como mínimo por encima de la protección de la cubierta y cuyo remate s" & _
        "uperior se haga según lo descrito en el apartado 2.4.4.1.2?"
        Me.Radio_P31_03_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P31_03_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P31_03_Si_01_Si.Checked = True
        Me.Radio_P31_03_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P31_03_Si_01_Si.Location = New System.Drawing.Point(16, 90)
        Me.Radio_P31_03_Si_01_Si.Name = "Radio_P31_03_Si_01_Si"
        Me.Radio_P31_03_Si_01_Si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P31_03_Si_01_Si.TabIndex = 3
        Me.Radio_P31_03_Si_01_Si.TabStop = True
        Me.Radio_P31_03_Si_01_Si.Tag = "1"
        Me.Radio_P31_03_Si_01_Si.Text = "Si"
        Me.Radio_P31_03_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P31_03_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P31_03_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P31_03_Si_01_No.Location = New System.Drawing.Point(16, 106)
        Me.Radio_P31_03_Si_01_No.Name = "Radio_P31_03_Si_01_No"
        Me.Radio_P31_03_Si_01_No.sAdvertencia = "Control_advertencia_P31_03"
        Me.Radio_P31_03_Si_01_No.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P31_03_Si_01_No.TabIndex = 2
        Me.Radio_P31_03_Si_01_No.Tag = "2"
        Me.Radio_P31_03_Si_01_No.Text = "No"
        Me.Panel_DB_HS_32.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS_32.Controls.Add(Me.Label363)
        Me.Panel_DB_HS_32.Controls.Add(Me.Groupb363)
        Me.Panel_DB_HS_32.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS_32.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS_32.Name = "Panel_DB_HS_32"
        Me.Panel_DB_HS_32.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS_32.TabIndex = 461
        Me.Label363.BackColor = System.Drawing.Color.White
        Me.Label363.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label363.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label363.ForeColor = System.Drawing.Color.Black
        Me.Label363.Location = New System.Drawing.Point(5, 8)
        Me.Label363.Name = "Label363"
        Me.Label363.Size = New System.Drawing.Size(807, 40)
        Me.Label363.TabIndex = 128
        Me.Label363.Text = "Diseño (artículo 2). Sección HS 1 Protección frente a la humedad"
        Me.Label363.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Groupb363.BackColor = System.Drawing.Color.White
        Me.Groupb363.BorderColor = System.Drawing.Color.Black
        Me.Groupb363.Controls.Add(Me.Groupb364)
        Me.Groupb363.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb363.Location = New System.Drawing.Point(4, 60)
        Me.Groupb363.Name = "Groupb363"
        Me.Groupb363.Size = New System.Drawing.Size(809, 456)
        Me.Groupb363.TabIndex = 139
    End Sub

End Class
