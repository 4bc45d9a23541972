Partial Public Class Form_Codigo_Tecnico_DB_HS
    Inherits formulario_resx.form_resx


    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart33()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_Codigo_Tecnico_DB_HS))
        Me.Groupb377.BackColor = System.Drawing.Color.White
        Me.Groupb377.BorderColor = System.Drawing.Color.Black
        Me.Groupb377.Controls.Add(Me.Groupb378)
        Me.Groupb377.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb377.Location = New System.Drawing.Point(4, 22)
        Me.Groupb377.Name = "Groupb377"
        Me.Groupb377.Size = New System.Drawing.Size(801, 430)
        Me.Groupb377.TabIndex = 142
        Me.Groupb377.TabStop = False
        Me.Groupb377.Text = "Condiciones de los puntos singulares (artículo 2.4.4)"
        '
        'Groupb378
        '
        Me.Groupb378.BorderColor = System.Drawing.Color.Black
        Me.Groupb378.Controls.Add(Me.Ctrl_imagen_P34_01)
        Me.Groupb378.Controls.Add(Me.TPanel_P34_03)
        Me.Groupb378.Controls.Add(Me.TPanel_P34_01)
        Me.Groupb378.Controls.Add(Me.TPanel_P34_02)
        Me.Groupb378.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb378.Location = New System.Drawing.Point(4, 22)
        Me.Groupb378.Name = "Groupb378"
        Me.Groupb378.Size = New System.Drawing.Size(792, 404)
        Me.Groupb378.TabIndex = 143
        Me.Groupb378.TabStop = False
        Me.Groupb378.Text = "Cubiertas planas (artículo 2.4.4.1)"
        '
        'Ctrl_imagen_P34_01
        '
        Me.Ctrl_imagen_P34_01.BordeEstilo = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ctrl_imagen_P34_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ctrl_imagen_P34_01.Imagen = CType(resources.GetObject("Ctrl_imagen_P34_01.Imagen"), System.Drawing.Image)
        Me.Ctrl_imagen_P34_01.Location = New System.Drawing.Point(409, 152)
        Me.Ctrl_imagen_P34_01.Modo_de_visualizacion_de_la_imagen = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ctrl_imagen_P34_01.Name = "Ctrl_imagen_P34_01"
        Me.Ctrl_imagen_P34_01.Size = New System.Drawing.Size(378, 247)
        Me.Ctrl_imagen_P34_01.TabIndex = 154
        Me.Ctrl_imagen_P34_01.Titulo = "Figura 2.15 Rebosadero"
        Me.Ctrl_imagen_P34_01.ToolTip_mensaje = "Pulse para ver la imagen"
        '
        'TPanel_P34_03
        '
        Me.TPanel_P34_03.Alto_fijo = 103
        Me.TPanel_P34_03.Ancho_fijo = 378
        Me.TPanel_P34_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P34_03.Controls.Add(Me.Groupb380)
        Me.TPanel_P34_03.DATO10 = Nothing
        Me.TPanel_P34_03.DATO11 = Nothing
        Me.TPanel_P34_03.DATO11a = Nothing
        Me.TPanel_P34_03.DATO12 = Nothing
        Me.TPanel_P34_03.DATO3 = Nothing
        Me.TPanel_P34_03.DATO8 = Nothing
        Me.TPanel_P34_03.DATO9 = Nothing
        Me.TPanel_P34_03.Location = New System.Drawing.Point(5, 152)
        Me.TPanel_P34_03.Name = "TPanel_P34_03"
        Me.TPanel_P34_03.Size = New System.Drawing.Size(379, 103)
        Me.TPanel_P34_03.TabIndex = 148
        '
        'Groupb380
        '
        Me.Groupb380.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb380.Controls.Add(Me.Control_advertencia_P34_03)
        Me.Groupb380.Controls.Add(Me.Label381)
        Me.Groupb380.Controls.Add(Me.Radio_P34_03_Si)
        Me.Groupb380.Controls.Add(Me.Radio_P34_03_No)
        Me.Groupb380.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb380.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb380.Name = "Groupb380"
        Me.Groupb380.Size = New System.Drawing.Size(380, 112)
        Me.Groupb380.TabIndex = 136
        Me.Groupb380.TabStop = False
        Me.Groupb380.Text = Nothing
        '
        'Control_advertencia_P34_03
        '
        Me.Control_advertencia_P34_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P34_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P34_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P34_03.Location = New System.Drawing.Point(352, 84)
        Me.Control_advertencia_P34_03.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones""."
        Me.Control_advertencia_P34_03.Name = "Control_advertencia_P34_03"
        Me.Control_advertencia_P34_03.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P34_03.TabIndex = 6
        Me.Control_advertencia_P34_03.Visible = False
        '
        'Label381
        '
        Me.Label381.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label381.Location = New System.Drawing.Point(8, 12)
        Me.Label381.Name = "Label381"
        Me.Label381.Size = New System.Drawing.Size(328, 58)
        Me.Label381.TabIndex = 0
        Me.Label381.Text = "¿Los rebosaderos sobresaldrán 5 cm como mínimo de la cara exterior del paramento " & _
            "vertical y dispondrá de una pendiente favorable a la evacuación? (apartado 2.4.4." & _
            "1.5.4)"
        '
        'Radio_P34_03_Si
        '
        Me.Radio_P34_03_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P34_03_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P34_03_Si.Checked = True
        Me.Radio_P34_03_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P34_03_Si.Location = New System.Drawing.Point(16, 74)
        Me.Radio_P34_03_Si.Name = "Radio_P34_03_Si"
        Me.Radio_P34_03_Si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P34_03_Si.TabIndex = 3
        Me.Radio_P34_03_Si.TabStop = True
        Me.Radio_P34_03_Si.Tag = "1"
        Me.Radio_P34_03_Si.Text = "Si"
        '
        'Radio_P34_03_No
        '
        Me.Radio_P34_03_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P34_03_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P34_03_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P34_03_No.Location = New System.Drawing.Point(16, 90)
        Me.Radio_P34_03_No.Name = "Radio_P34_03_No"
        Me.Radio_P34_03_No.sAdvertencia = "Control_advertencia_P34_03"
        Me.Radio_P34_03_No.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P34_03_No.TabIndex = 2
        Me.Radio_P34_03_No.Tag = "2"
        Me.Radio_P34_03_No.Text = "No"
        '
        'TPanel_P34_01
        '
        Me.TPanel_P34_01.Alto_fijo = 119
        Me.TPanel_P34_01.Ancho_fijo = 378
        Me.TPanel_P34_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P34_01.Controls.Add(Me.Groupb381)
        Me.TPanel_P34_01.DATO10 = Nothing
        Me.TPanel_P34_01.DATO11 = Nothing
        Me.TPanel_P34_01.DATO11a = Nothing
        Me.TPanel_P34_01.DATO12 = Nothing
        Me.TPanel_P34_01.DATO3 = Nothing
        Me.TPanel_P34_01.DATO8 = Nothing
        Me.TPanel_P34_01.DATO9 = Nothing
        Me.TPanel_P34_01.Location = New System.Drawing.Point(5, 28)
        Me.TPanel_P34_01.Name = "TPanel_P34_01"
        Me.TPanel_P34_01.Size = New System.Drawing.Size(379, 119)
        Me.TPanel_P34_01.TabIndex = 147
        '
        'Groupb381
        '
        Me.Groupb381.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb381.Controls.Add(Me.Control_advertencia_P34_01)
        Me.Groupb381.Controls.Add(Me.Label382)
        Me.Groupb381.Controls.Add(Me.Radio_P34_01_Si)
        Me.Groupb381.Controls.Add(Me.Radio_P34_01_No)
        Me.Groupb381.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb381.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb381.Name = "Groupb381"
        Me.Groupb381.Size = New System.Drawing.Size(380, 128)
        Me.Groupb381.TabIndex = 136
        Me.Groupb381.TabStop = False
        Me.Groupb381.Text = Nothing
        '
        'Control_advertencia_P34_01
        '
        Me.Control_advertencia_P34_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P34_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P34_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P34_01.Location = New System.Drawing.Point(352, 100)
        Me.Control_advertencia_P34_01.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones""."
        Me.Control_advertencia_P34_01.Name = "Control_advertencia_P34_01"
        Me.Control_advertencia_P34_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P34_01.TabIndex = 6
        Me.Control_advertencia_P34_01.Visible = False
        '
        'Label382
        '
        Me.Label382.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label382.Location = New System.Drawing.Point(8, 12)
        Me.Label382.Name = "Label382"
        Me.Label382.Size = New System.Drawing.Size(328, 74)
        Me.Label382.TabIndex = 0
        Me.Label382.Text = "¿La suma de las áreas de las secciones de los rebosaderos será igual o mayor que " & _
            "la suma de las de bajantes que evacuan el agua de la cubierta o de la parte de la" & _
            " cubierta a la que sirvan? (apartado 2.4.4.1.5.2)"
        '
        'Radio_P34_01_Si
        '
        Me.Radio_P34_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P34_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P34_01_Si.Checked = True
        Me.Radio_P34_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P34_01_Si.Location = New System.Drawing.Point(16, 90)
        Me.Radio_P34_01_Si.Name = "Radio_P34_01_Si"
        Me.Radio_P34_01_Si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P34_01_Si.TabIndex = 3
        Me.Radio_P34_01_Si.TabStop = True
        Me.Radio_P34_01_Si.Tag = "1"
        Me.Radio_P34_01_Si.Text = "Si"
        '
        'Radio_P34_01_No
        '
        Me.Radio_P34_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P34_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P34_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P34_01_No.Location = New System.Drawing.Point(16, 106)
        Me.Radio_P34_01_No.Name = "Radio_P34_01_No"
        Me.Radio_P34_01_No.sAdvertencia = "Control_advertencia_P34_01"
        Me.Radio_P34_01_No.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P34_01_No.TabIndex = 2
        Me.Radio_P34_01_No.Tag = "2"
        Me.Radio_P34_01_No.Text = "No"
        '
        'TPanel_P34_02
        '
        Me.TPanel_P34_02.Alto_fijo = 119
        Me.TPanel_P34_02.Ancho_fijo = 378
        Me.TPanel_P34_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P34_02.Controls.Add(Me.Groupb382)
        Me.TPanel_P34_02.DATO10 = Nothing
        Me.TPanel_P34_02.DATO11 = Nothing
        Me.TPanel_P34_02.DATO11a = Nothing
        Me.TPanel_P34_02.DATO12 = Nothing
        Me.TPanel_P34_02.DATO3 = Nothing
        Me.TPanel_P34_02.DATO8 = Nothing
        Me.TPanel_P34_02.DATO9 = Nothing
        Me.TPanel_P34_02.Location = New System.Drawing.Point(409, 28)
        Me.TPanel_P34_02.Name = "TPanel_P34_02"
        Me.TPanel_P34_02.Size = New System.Drawing.Size(379, 119)
        Me.TPanel_P34_02.TabIndex = 145
        '
        'Groupb382
        '
        Me.Groupb382.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb382.Controls.Add(Me.Control_advertencia_P34_02)
        Me.Groupb382.Controls.Add(Me.Label383)
        Me.Groupb382.Controls.Add(Me.Radio_P34_02_Si)
        Me.Groupb382.Controls.Add(Me.Radio_P34_02_No)
        Me.Groupb382.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb382.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb382.Name = "Groupb382"
        Me.Groupb382.Size = New System.Drawing.Size(380, 128)
        Me.Groupb382.TabIndex = 136
        Me.Groupb382.TabStop = False
        Me.Groupb382.Text = Nothing
        '
        'Control_advertencia_P34_02
        '
        Me.Control_advertencia_P34_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P34_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P34_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P34_02.Location = New System.Drawing.Point(350, 100)
        Me.Control_advertencia_P34_02.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones""."
        Me.Control_advertencia_P34_02.Name = "Control_advertencia_P34_02"
        Me.Control_advertencia_P34_02.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P34_02.TabIndex = 5
        Me.Control_advertencia_P34_02.Visible = False
        '
        'Label383
        '
        Me.Label383.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label383.Location = New System.Drawing.Point(8, 12)
        Me.Label383.Name = "Label383"
        Me.Label383.Size = New System.Drawing.Size(360, 74)
        Me.Label383.TabIndex = 0
        Me.Label383.Text = "¿Los rebosaderos se dispondrán a una altura intermedia entre la del punto más baj" & _
            "o y la del más alto de la entrega de la impermeabilización al paramento vertical " & _
            "(Véase la figura 2.15) y en todo caso a un nivel más bajo de cualquier acceso a l" & _
            "a cubierta?  (apartado 2.4.4.1.5.3)"
        '
        'Radio_P34_02_Si
        '
        Me.Radio_P34_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P34_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P34_02_Si.Checked = True
        Me.Radio_P34_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P34_02_Si.Location = New System.Drawing.Point(16, 90)
        Me.Radio_P34_02_Si.Name = "Radio_P34_02_Si"
        Me.Radio_P34_02_Si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P34_02_Si.TabIndex = 3
        Me.Radio_P34_02_Si.TabStop = True
        Me.Radio_P34_02_Si.Tag = "1"
        Me.Radio_P34_02_Si.Text = "Si"
        '
        'Radio_P34_02_No
        '
        Me.Radio_P34_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P34_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P34_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P34_02_No.Location = New System.Drawing.Point(16, 106)
        Me.Radio_P34_02_No.Name = "Radio_P34_02_No"
        Me.Radio_P34_02_No.sAdvertencia = "Control_advertencia_P34_02"
        Me.Radio_P34_02_No.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P34_02_No.TabIndex = 2
        Me.Radio_P34_02_No.Tag = "2"
        Me.Radio_P34_02_No.Text = "No"
        '
        'Panel_DB_HS_35
        '
        Me.Panel_DB_HS_35.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS_35.Controls.Add(Me.Label380)
        Me.Panel_DB_HS_35.Controls.Add(Me.Groupb379)
        Me.Panel_DB_HS_35.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS_35.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS_35.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS_35.Name = "Panel_DB_HS_35"
        Me.Panel_DB_HS_35.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS_35.TabIndex = 464
        '
        'Label380
        '
        Me.Label380.BackColor = System.Drawing.Color.White
        Me.Label380.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label380.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label380.ForeColor = System.Drawing.Color.Black
        Me.Label380.Location = New System.Drawing.Point(5, 8)
        Me.Label380.Name = "Label380"
        Me.Label380.Size = New System.Drawing.Size(807, 40)
        Me.Label380.TabIndex = 128
        Me.Label380.Text = "Diseño (artículo 2). Sección HS 1 Protección frente a la humedad"
        Me.Label380.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb379
        '
        Me.Groupb379.BackColor = System.Drawing.Color.White
        Me.Groupb379.BorderColor = System.Drawing.Color.Black
        Me.Groupb379.Controls.Add(Me.Groupb383)
        Me.Groupb379.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb379.Location = New System.Drawing.Point(4, 60)
        Me.Groupb379.Name = "Groupb379"
        Me.Groupb379.Size = New System.Drawing.Size(809, 456)
        Me.Groupb379.TabIndex = 139
        Me.Groupb379.TabStop = False
        Me.Groupb379.Text = "Cubiertas (artículo 2.4)"
        '
        'Groupb383
        '
        Me.Groupb383.BackColor = System.Drawing.Color.White
        Me.Groupb383.BorderColor = System.Drawing.Color.Black
        Me.Groupb383.Controls.Add(Me.Groupb384)
        Me.Groupb383.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb383.Location = New System.Drawing.Point(4, 22)
        Me.Groupb383.Name = "Groupb383"
        Me.Groupb383.Size = New System.Drawing.Size(801, 430)
        Me.Groupb383.TabIndex = 142
        Me.Groupb383.TabStop = False
        Me.Groupb383.Text = "Condiciones de los puntos singulares (artículo 2.4.4)"
        '
        'Groupb384
        '
        Me.Groupb384.BorderColor = System.Drawing.Color.Black
        Me.Groupb384.Controls.Add(Me.TPanel_P35_02_01)
        Me.Groupb384.Controls.Add(Me.TPanel_P35_02)
        Me.Groupb384.Controls.Add(Me.TPanel_P35_01_02)
        Me.Groupb384.Controls.Add(Me.TPanel_P35_01)
        Me.Groupb384.Controls.Add(Me.TPanel_P35_01_01)
        Me.Groupb384.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb384.Location = New System.Drawing.Point(4, 22)
        Me.Groupb384.Name = "Groupb384"
        Me.Groupb384.Size = New System.Drawing.Size(792, 404)
        Me.Groupb384.TabIndex = 143
        Me.Groupb384.TabStop = False
        Me.Groupb384.Text = "Cubiertas planas (artículo 2.4.4.1)"
        '
        'TPanel_P35_02_01
        '
        Me.TPanel_P35_02_01.Alto_fijo = 107
        Me.TPanel_P35_02_01.Ancho_fijo = 378
        Me.TPanel_P35_02_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P35_02_01.Controls.Add(Me.Groupb386)
        Me.TPanel_P35_02_01.DATO10 = Nothing
        Me.TPanel_P35_02_01.DATO11 = Nothing
        Me.TPanel_P35_02_01.DATO11a = Nothing
        Me.TPanel_P35_02_01.DATO12 = Nothing
        Me.TPanel_P35_02_01.DATO3 = Nothing
        Me.TPanel_P35_02_01.DATO8 = Nothing
        Me.TPanel_P35_02_01.DATO9 = Nothing
        Me.TPanel_P35_02_01.Location = New System.Drawing.Point(409, 248)
        Me.TPanel_P35_02_01.Name = "TPanel_P35_02_01"
        Me.TPanel_P35_02_01.Size = New System.Drawing.Size(379, 107)
        Me.TPanel_P35_02_01.TabIndex = 179
        Me.TPanel_P35_02_01.Visible = False
        '
        'Groupb386
        '
        Me.Groupb386.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb386.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb386.Controls.Add(Me.Control_informacion_P35_01)
        Me.Groupb386.Controls.Add(Me.Ckb_P35_02)
        Me.Groupb386.Controls.Add(Me.Ckb_P35_01)
        Me.Groupb386.Controls.Add(Me.Control_advertencia_P35_03)
        Me.Groupb386.Controls.Add(Me.Label385)
        Me.Groupb386.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb386.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb386.Name = "Groupb386"
        Me.Groupb386.Size = New System.Drawing.Size(380, 116)
        Me.Groupb386.TabIndex = 166
        Me.Groupb386.TabStop = False
        Me.Groupb386.Text = Nothing
        '
        'Control_informacion_P35_01
        '
        Me.Control_informacion_P35_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P35_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P35_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P35_01.Location = New System.Drawing.Point(350, 80)
        Me.Control_informacion_P35_01.Name = "Control_informacion_P35_01"
        Me.Control_informacion_P35_01.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P35_01.TabIndex = 176
        '
        'Ckb_P35_02
        '
        Me.Ckb_P35_02.Location = New System.Drawing.Point(18, 66)
        Me.Ckb_P35_02.Name = "Ckb_P35_02"
        Me.Ckb_P35_02.Size = New System.Drawing.Size(338, 46)
        Me.Ckb_P35_02.TabIndex = 89
        Me.Ckb_P35_02.Tag = "2"
        Me.Ckb_P35_02.Text = "Sobre la parte horizontal de la cubierta de forma análoga a la establecida para l" & _
            "os encuentros con elementos pasantes o sobre una bancada apoyada en la misma."
        '
        'Ckb_P35_01
        '
        Me.Ckb_P35_01.Location = New System.Drawing.Point(18, 32)
        Me.Ckb_P35_01.Name = "Ckb_P35_01"
        Me.Ckb_P35_01.Size = New System.Drawing.Size(328, 30)
        Me.Ckb_P35_01.TabIndex = 88
        Me.Ckb_P35_01.Tag = "1"
        Me.Ckb_P35_01.Text = "Sobre un paramento vertical por encima del remate de la impermeabilización."
        '
        'Control_advertencia_P35_03
        '
        Me.Control_advertencia_P35_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P35_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P35_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P35_03.Location = New System.Drawing.Point(350, 14)
        Me.Control_advertencia_P35_03.mensaxe = "ADVERTENCIA: ""Se debe escoger al menos una opción""."
        Me.Control_advertencia_P35_03.Name = "Control_advertencia_P35_03"
        Me.Control_advertencia_P35_03.Size = New System.Drawing.Size(25, 25)
        Me.Control_advertencia_P35_03.TabIndex = 87
        '
        'Label385
        '
        Me.Label385.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label385.Location = New System.Drawing.Point(8, 12)
        Me.Label385.Name = "Label385"
        Me.Label385.Size = New System.Drawing.Size(340, 16)
        Me.Label385.TabIndex = 73
        Me.Label385.Text = "¿De que maneras se realizan?"
        '
        'TPanel_P35_02
        '
        Me.TPanel_P35_02.Alto_fijo = 107
        Me.TPanel_P35_02.Ancho_fijo = 378
        Me.TPanel_P35_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P35_02.Controls.Add(Me.Groupb389)
        Me.TPanel_P35_02.DATO10 = Nothing
        Me.TPanel_P35_02.DATO11 = Nothing
        Me.TPanel_P35_02.DATO11a = Nothing
        Me.TPanel_P35_02.DATO12 = Nothing
        Me.TPanel_P35_02.DATO3 = Nothing
        Me.TPanel_P35_02.DATO8 = Nothing
        Me.TPanel_P35_02.DATO9 = Nothing
        Me.TPanel_P35_02.Location = New System.Drawing.Point(5, 248)
        Me.TPanel_P35_02.Name = "TPanel_P35_02"
        Me.TPanel_P35_02.Size = New System.Drawing.Size(379, 107)
        Me.TPanel_P35_02.TabIndex = 178
        '
        'Groupb389
        '
        Me.Groupb389.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb389.Controls.Add(Me.Label388)
        Me.Groupb389.Controls.Add(Me.Radio_P35_02_Si)
        Me.Groupb389.Controls.Add(Me.Radio_P35_02_No)
        Me.Groupb389.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb389.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb389.Name = "Groupb389"
        Me.Groupb389.Size = New System.Drawing.Size(380, 116)
        Me.Groupb389.TabIndex = 136
        Me.Groupb389.TabStop = False
        Me.Groupb389.Text = Nothing
        '
        'Label388
        '
        Me.Label388.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label388.Location = New System.Drawing.Point(8, 12)
        Me.Label388.Name = "Label388"
        Me.Label388.Size = New System.Drawing.Size(360, 68)
        Me.Label388.TabIndex = 0
        Me.Label388.Text = "¿Existe anclaje de elementos en la cubierta plana? (apartado 2.4.4.1.7)"
        '
        'Radio_P35_02_Si
        '
        Me.Radio_P35_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P35_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P35_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P35_02_Si.Location = New System.Drawing.Point(16, 78)
        Me.Radio_P35_02_Si.Name = "Radio_P35_02_Si"
        Me.Radio_P35_02_Si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P35_02_Si.sPanel = "TPanel_P35_02_01"
        Me.Radio_P35_02_Si.TabIndex = 3
        Me.Radio_P35_02_Si.Tag = "1"
        Me.Radio_P35_02_Si.Text = "Si"
        '
        'Radio_P35_02_No
        '
        Me.Radio_P35_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P35_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P35_02_No.Checked = True
        Me.Radio_P35_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P35_02_No.Location = New System.Drawing.Point(16, 94)
        Me.Radio_P35_02_No.Name = "Radio_P35_02_No"
        Me.Radio_P35_02_No.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P35_02_No.TabIndex = 2
        Me.Radio_P35_02_No.TabStop = True
        Me.Radio_P35_02_No.Tag = "2"
        Me.Radio_P35_02_No.Text = "No"
        '
        'TPanel_P35_01_02
        '
        Me.TPanel_P35_01_02.Alto_fijo = 105
        Me.TPanel_P35_01_02.Ancho_fijo = 378
        Me.TPanel_P35_01_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P35_01_02.Controls.Add(Me.Groupb385)
        Me.TPanel_P35_01_02.DATO10 = Nothing
        Me.TPanel_P35_01_02.DATO11 = Nothing
        Me.TPanel_P35_01_02.DATO11a = Nothing
        Me.TPanel_P35_01_02.DATO12 = Nothing
        Me.TPanel_P35_01_02.DATO3 = Nothing
        Me.TPanel_P35_01_02.DATO8 = Nothing
        Me.TPanel_P35_01_02.DATO9 = Nothing
        Me.TPanel_P35_01_02.Location = New System.Drawing.Point(409, 138)
        Me.TPanel_P35_01_02.Name = "TPanel_P35_01_02"
        Me.TPanel_P35_01_02.Size = New System.Drawing.Size(379, 105)
        Me.TPanel_P35_01_02.TabIndex = 150
        Me.TPanel_P35_01_02.Visible = False
        '
        'Groupb385
        '
        Me.Groupb385.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb385.Controls.Add(Me.Control_advertencia_P35_02)
        Me.Groupb385.Controls.Add(Me.Label384)
        Me.Groupb385.Controls.Add(Me.Radio_P35_01_Si_02_Si)
        Me.Groupb385.Controls.Add(Me.Radio_P35_01_Si_02_No)
        Me.Groupb385.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb385.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb385.Name = "Groupb385"
        Me.Groupb385.Size = New System.Drawing.Size(380, 114)
        Me.Groupb385.TabIndex = 136
        Me.Groupb385.TabStop = False
        Me.Groupb385.Text = Nothing
        '
        'Control_advertencia_P35_02
        '
        Me.Control_advertencia_P35_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P35_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P35_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P35_02.Location = New System.Drawing.Point(352, 86)
        Me.Control_advertencia_P35_02.mensaxe = "ADVERTENCIA: ""La impermeabilización debe prolongarse como se indica""."
        Me.Control_advertencia_P35_02.Name = "Control_advertencia_P35_02"
        Me.Control_advertencia_P35_02.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P35_02.TabIndex = 5
        Me.Control_advertencia_P35_02.Visible = False
        '
        'Label384
        '
        Me.Label384.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label384.Location = New System.Drawing.Point(8, 12)
        Me.Label384.Name = "Label384"
        Me.Label384.Size = New System.Drawing.Size(360, 60)
        Me.Label384.TabIndex = 0
        Me.Label384.Text = "¿Se dispondrán elementos de protección prefabricados o realizados in situ, que asc" & _
            "iendan por el elemento pasante 20 cm como mínimo por encima de la protección de " & _
            "la cubierta? (apartado 2.4.4.1.6.2)"
        '
        'Radio_P35_01_Si_02_Si
        '
        Me.Radio_P35_01_Si_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P35_01_Si_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P35_01_Si_02_Si.Checked = True
        Me.Radio_P35_01_Si_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P35_01_Si_02_Si.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P35_01_Si_02_Si.Name = "Radio_P35_01_Si_02_Si"
        Me.Radio_P35_01_Si_02_Si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P35_01_Si_02_Si.TabIndex = 3
        Me.Radio_P35_01_Si_02_Si.TabStop = True
        Me.Radio_P35_01_Si_02_Si.Tag = "1"
        Me.Radio_P35_01_Si_02_Si.Text = "Si"
        '
        'Radio_P35_01_Si_02_No
        '
        Me.Radio_P35_01_Si_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P35_01_Si_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P35_01_Si_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P35_01_Si_02_No.Location = New System.Drawing.Point(16, 92)
        Me.Radio_P35_01_Si_02_No.Name = "Radio_P35_01_Si_02_No"
        Me.Radio_P35_01_Si_02_No.sAdvertencia = "Control_advertencia_P35_02"
        Me.Radio_P35_01_Si_02_No.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P35_01_Si_02_No.TabIndex = 2
        Me.Radio_P35_01_Si_02_No.Tag = "2"
        Me.Radio_P35_01_Si_02_No.Text = "No"
        '
        'TPanel_P35_01
        '
        Me.TPanel_P35_01.Alto_fijo = 105
        Me.TPanel_P35_01.Ancho_fijo = 378
        Me.TPanel_P35_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P35_01.Controls.Add(Me.Groupb387)
        Me.TPanel_P35_01.DATO10 = Nothing
        Me.TPanel_P35_01.DATO11 = Nothing
        Me.TPanel_P35_01.DATO11a = Nothing
        Me.TPanel_P35_01.DATO12 = Nothing
        Me.TPanel_P35_01.DATO3 = Nothing
        Me.TPanel_P35_01.DATO8 = Nothing
        Me.TPanel_P35_01.DATO9 = Nothing
        Me.TPanel_P35_01.Location = New System.Drawing.Point(5, 28)
        Me.TPanel_P35_01.Name = "TPanel_P35_01"
        Me.TPanel_P35_01.Size = New System.Drawing.Size(379, 105)
        Me.TPanel_P35_01.TabIndex = 149
        '
        'Groupb387
        '
        Me.Groupb387.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb387.Controls.Add(Me.Control_interrogacion_P35_01)
        Me.Groupb387.Controls.Add(Me.Label386)
        Me.Groupb387.Controls.Add(Me.Radio_P35_01_Si)
        Me.Groupb387.Controls.Add(Me.Radio_P35_01_No)
        Me.Groupb387.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb387.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb387.Name = "Groupb387"
        Me.Groupb387.Size = New System.Drawing.Size(380, 114)
        Me.Groupb387.TabIndex = 136
        Me.Groupb387.TabStop = False
        Me.Groupb387.Text = Nothing
        '
        'Control_interrogacion_P35_01
        '
        Me.Control_interrogacion_P35_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion_P35_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_interrogacion_P35_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_interrogacion_P35_01.Location = New System.Drawing.Point(350, 12)
        Me.Control_interrogacion_P35_01.mensaxe = "Elemento pasante: elemento que atraviesa un elemento constructivo. Se entienden co" & _
            "mo tales las bajantes y las chimeneas que atraviesan las cubiertas."
        Me.Control_interrogacion_P35_01.Name = "Control_interrogacion_P35_01"
        Me.Control_interrogacion_P35_01.Size = New System.Drawing.Size(26, 26)
        Me.Control_interrogacion_P35_01.TabIndex = 4
        '
        'Label386
        '
        Me.Label386.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label386.Location = New System.Drawing.Point(8, 12)
        Me.Label386.Name = "Label386"
        Me.Label386.Size = New System.Drawing.Size(340, 60)
        Me.Label386.TabIndex = 0
        Me.Label386.Text = "¿Existe algún encuentro de la cubierta con elementos pasantes? (apartado 2.4.4.1." & _
            "6)"
        '
        'Radio_P35_01_Si
        '
        Me.Radio_P35_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P35_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P35_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P35_01_Si.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P35_01_Si.Name = "Radio_P35_01_Si"
        Me.Radio_P35_01_Si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P35_01_Si.TabIndex = 3
        Me.Radio_P35_01_Si.Tag = "1"
        Me.Radio_P35_01_Si.Text = "Si"
        '
        'Radio_P35_01_No
        '
        Me.Radio_P35_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P35_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P35_01_No.Checked = True
        Me.Radio_P35_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P35_01_No.Location = New System.Drawing.Point(16, 92)
        Me.Radio_P35_01_No.Name = "Radio_P35_01_No"
        Me.Radio_P35_01_No.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P35_01_No.TabIndex = 2
        Me.Radio_P35_01_No.TabStop = True
        Me.Radio_P35_01_No.Tag = "2"
        Me.Radio_P35_01_No.Text = "No"
        '
        'TPanel_P35_01_01
        '
        Me.TPanel_P35_01_01.Alto_fijo = 105
        Me.TPanel_P35_01_01.Ancho_fijo = 378
        Me.TPanel_P35_01_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P35_01_01.Controls.Add(Me.Groupb388)
        Me.TPanel_P35_01_01.DATO10 = Nothing
        Me.TPanel_P35_01_01.DATO11 = Nothing
        Me.TPanel_P35_01_01.DATO11a = Nothing
        Me.TPanel_P35_01_01.DATO12 = Nothing
        Me.TPanel_P35_01_01.DATO3 = Nothing
        Me.TPanel_P35_01_01.DATO8 = Nothing
        Me.TPanel_P35_01_01.DATO9 = Nothing
        Me.TPanel_P35_01_01.Location = New System.Drawing.Point(409, 28)
        Me.TPanel_P35_01_01.Name = "TPanel_P35_01_01"
        Me.TPanel_P35_01_01.Size = New System.Drawing.Size(379, 105)
        Me.TPanel_P35_01_01.TabIndex = 145
        Me.TPanel_P35_01_01.Visible = False
        '
        'Groupb388
        '
        Me.Groupb388.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb388.Controls.Add(Me.Control_advertencia_P35_01)
        Me.Groupb388.Controls.Add(Me.Label387)
        Me.Groupb388.Controls.Add(Me.Radio_P35_01_Si_01_Si)
        Me.Groupb388.Controls.Add(Me.Radio_P35_01_Si_01_No)
        Me.Groupb388.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb388.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb388.Name = "Groupb388"
        Me.Groupb388.Size = New System.Drawing.Size(380, 114)
        Me.Groupb388.TabIndex = 136
        Me.Groupb388.TabStop = False
        Me.Groupb388.Text = Nothing
        '
        'Control_advertencia_P35_01
        '
        Me.Control_advertencia_P35_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P35_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P35_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P35_01.Location = New System.Drawing.Point(352, 86)
        Me.Control_advertencia_P35_01.mensaxe = "ADVERTENCIA: ""La impermeabilización debe prolongarse como se indica""."
        Me.Control_advertencia_P35_01.Name = "Control_advertencia_P35_01"
        Me.Control_advertencia_P35_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P35_01.TabIndex = 5
        Me.Control_advertencia_P35_01.Visible = False
        '
        'Label387
        '
        Me.Label387.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label387.Location = New System.Drawing.Point(8, 12)
        Me.Label387.Name = "Label387"
        Me.Label387.Size = New System.Drawing.Size(360, 60)
        Me.Label387.TabIndex = 0
        Me.Label387.Text = "¿Los elementos pasantes se situarán separados 50 cm como mínimo de los encuentros" & _
            " con los paramentos verticales y de los elementos que sobresalgan de la cubierta?" & _
            " (apartado 2.4.4.1.6.1)"
        '
        'Radio_P35_01_Si_01_Si
        '
        Me.Radio_P35_01_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P35_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P35_01_Si_01_Si.Checked = True
        Me.Radio_P35_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P35_01_Si_01_Si.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P35_01_Si_01_Si.Name = "Radio_P35_01_Si_01_Si"
        Me.Radio_P35_01_Si_01_Si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P35_01_Si_01_Si.TabIndex = 3
        Me.Radio_P35_01_Si_01_Si.TabStop = True
        Me.Radio_P35_01_Si_01_Si.Tag = "1"
        Me.Radio_P35_01_Si_01_Si.Text = "Si"
        '
        'Radio_P35_01_Si_01_No
        '
        Me.Radio_P35_01_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P35_01_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P35_01_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P35_01_Si_01_No.Location = New System.Drawing.Point(16, 92)
        Me.Radio_P35_01_Si_01_No.Name = "Radio_P35_01_Si_01_No"
        Me.Radio_P35_01_Si_01_No.sAdvertencia = "Control_advertencia_P35_01"
    End Sub
End Class
