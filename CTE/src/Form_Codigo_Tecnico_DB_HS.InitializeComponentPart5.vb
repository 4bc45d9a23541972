Partial Public Class Form_Codigo_Tecnico_DB_HS
    Inherits formulario_resx.form_resx
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_Codigo_Tecnico_DB_HS))
        '
        'Radio_P04_01_02_Si
        '
        Me.Radio_P04_01_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P04_01_02_Si.Location = New System.Drawing.Point(16, 112)
        Me.Radio_P04_01_02_Si.Name = "Radio_P04_01_02_Si"
        Me.Radio_P04_01_02_Si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P04_01_02_Si.TabIndex = 3
        Me.Radio_P04_01_02_Si.TabStop = True
        Me.Radio_P04_01_02_Si.Tag = "1"
        Me.Radio_P04_01_02_Si.Text = "Si"
        '
        'Radio_P04_01_02_No
        '
        Me.Radio_P04_01_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P04_01_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P04_01_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P04_01_02_No.Location = New System.Drawing.Point(16, 128)
        Me.Radio_P04_01_02_No.Name = "Radio_P04_01_02_No"
        Me.Radio_P04_01_02_No.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P04_01_02_No.TabIndex = 2
        Me.Radio_P04_01_02_No.Tag = "2"
        Me.Radio_P04_01_02_No.Text = "No"
        '
        'Groupb9
        '
        Me.Groupb9.BorderColor = System.Drawing.Color.Black
        Me.Groupb9.Controls.Add(Me.Control_advertencia_2_1_3_1_02)
        Me.Groupb9.Controls.Add(Me.Radio_P04_01_03_Si)
        Me.Groupb9.Controls.Add(Me.Radio_P04_01_03_No)
        Me.Groupb9.Controls.Add(Me.Label8)
        Me.Groupb9.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb9.Location = New System.Drawing.Point(407, 20)
        Me.Groupb9.Name = "Groupb9"
        Me.Groupb9.Size = New System.Drawing.Size(380, 152)
        Me.Groupb9.TabIndex = 137
        Me.Groupb9.TabStop = False
        Me.Groupb9.Text = Nothing
        '
        'Control_advertencia_2_1_3_1_02
        '
        Me.Control_advertencia_2_1_3_1_02.BackColor = System.Drawing.Color.White
        Me.Control_advertencia_2_1_3_1_02.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia_2_1_3_1_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_2_1_3_1_02.Location = New System.Drawing.Point(350, 126)
        Me.Control_advertencia_2_1_3_1_02.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones de la pregunta""."
        Me.Control_advertencia_2_1_3_1_02.Name = "Control_advertencia_2_1_3_1_02"
        Me.Control_advertencia_2_1_3_1_02.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_2_1_3_1_02.TabIndex = 4
        Me.Control_advertencia_2_1_3_1_02.Visible = False
        '
        'Radio_P04_01_03_Si
        '
        Me.Radio_P04_01_03_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P04_01_03_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P04_01_03_Si.Checked = True
        Me.Radio_P04_01_03_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P04_01_03_Si.Location = New System.Drawing.Point(16, 114)
        Me.Radio_P04_01_03_Si.Name = "Radio_P04_01_03_Si"
        Me.Radio_P04_01_03_Si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P04_01_03_Si.TabIndex = 3
        Me.Radio_P04_01_03_Si.TabStop = True
        Me.Radio_P04_01_03_Si.Tag = "1"
        Me.Radio_P04_01_03_Si.Text = "Si"
        '
        'Radio_P04_01_03_No
        '
        Me.Radio_P04_01_03_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P04_01_03_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P04_01_03_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P04_01_03_No.Location = New System.Drawing.Point(16, 130)
        Me.Radio_P04_01_03_No.Name = "Radio_P04_01_03_No"
        Me.Radio_P04_01_03_No.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P04_01_03_No.TabIndex = 2
        Me.Radio_P04_01_03_No.Tag = "2"
        Me.Radio_P04_01_03_No.Text = "No"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(8, 12)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(336, 72)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "¿La barrera impermeable utilizada se prolonga hacia abajo 20 cm, como mínimo, a l" & _
            "o largo del paramento del muro y sobre la barrera impermeable se dispone una cap" & _
            "a de mortero de regulación de 2 cm de espesor como mínimo?"
        '
        'Panel_DB_HS_04_02
        '
        Me.Panel_DB_HS_04_02.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS_04_02.Controls.Add(Me.Label10)
        Me.Panel_DB_HS_04_02.Controls.Add(Me.Groupb12)
        Me.Panel_DB_HS_04_02.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS_04_02.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS_04_02.Name = "Panel_DB_HS_04_02"
        Me.Panel_DB_HS_04_02.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS_04_02.TabIndex = 400
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.White
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(5, 8)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(807, 40)
        Me.Label10.TabIndex = 128
        Me.Label10.Text = "Diseño (artículo 2). Sección HS 1 Protección frente a la humedad"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb12
        '
        Me.Groupb12.BackColor = System.Drawing.Color.White
        Me.Groupb12.BorderColor = System.Drawing.Color.Black
        Me.Groupb12.Controls.Add(Me.Groupb13)
        Me.Groupb12.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb12.Location = New System.Drawing.Point(4, 60)
        Me.Groupb12.Name = "Groupb12"
        Me.Groupb12.Size = New System.Drawing.Size(809, 456)
        Me.Groupb12.TabIndex = 139
        Me.Groupb12.TabStop = False
        Me.Groupb12.Text = "Muros (artículo 2.1)"
        '
        'Groupb13
        '
        Me.Groupb13.BackColor = System.Drawing.Color.White
        Me.Groupb13.BorderColor = System.Drawing.Color.Black
        Me.Groupb13.Controls.Add(Me.Groupb15)
        Me.Groupb13.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb13.Location = New System.Drawing.Point(4, 22)
        Me.Groupb13.Name = "Groupb13"
        Me.Groupb13.Size = New System.Drawing.Size(801, 430)
        Me.Groupb13.TabIndex = 142
        Me.Groupb13.TabStop = False
        Me.Groupb13.Text = "Condiciones de los puntos singulares (artículo 2.1.3)"
        '
        'Groupb15
        '
        Me.Groupb15.BorderColor = System.Drawing.Color.Black
        Me.Groupb15.Controls.Add(Me.TPanel_P04_02_02)
        Me.Groupb15.Controls.Add(Me.TPanel_P04_02_01)
        Me.Groupb15.Controls.Add(Me.Groupb16)
        Me.Groupb15.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb15.Location = New System.Drawing.Point(4, 22)
        Me.Groupb15.Name = "Groupb15"
        Me.Groupb15.Size = New System.Drawing.Size(792, 404)
        Me.Groupb15.TabIndex = 143
        Me.Groupb15.TabStop = False
        Me.Groupb15.Text = "Encuentros del muro con las fachadas (artículo 2.1.3.1)"
        '
        'TPanel_P04_02_02
        '
        Me.TPanel_P04_02_02.Alto_fijo = 240
        Me.TPanel_P04_02_02.Ancho_fijo = 378
        Me.TPanel_P04_02_02.BackColor = System.Drawing.Color.White
        Me.TPanel_P04_02_02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TPanel_P04_02_02.Controls.Add(Me.Ctrl_imagen_P04_02_01)
        Me.TPanel_P04_02_02.Cursor = System.Windows.Forms.Cursors.Default
        Me.TPanel_P04_02_02.DATO10 = Nothing
        Me.TPanel_P04_02_02.DATO11 = Nothing
        Me.TPanel_P04_02_02.DATO11a = Nothing
        Me.TPanel_P04_02_02.DATO12 = Nothing
        Me.TPanel_P04_02_02.DATO3 = Nothing
        Me.TPanel_P04_02_02.DATO8 = Nothing
        Me.TPanel_P04_02_02.DATO9 = Nothing
        Me.TPanel_P04_02_02.Location = New System.Drawing.Point(5, 160)
        Me.TPanel_P04_02_02.Name = "TPanel_P04_02_02"
        Me.TPanel_P04_02_02.Size = New System.Drawing.Size(378, 240)
        Me.TPanel_P04_02_02.TabIndex = 156
        '
        'Ctrl_imagen_P04_02_01
        '
        Me.Ctrl_imagen_P04_02_01.BordeEstilo = System.Windows.Forms.BorderStyle.None
        Me.Ctrl_imagen_P04_02_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ctrl_imagen_P04_02_01.Imagen = CType(resources.GetObject("Ctrl_imagen_P04_02_01.Imagen"), System.Drawing.Image)
        Me.Ctrl_imagen_P04_02_01.Location = New System.Drawing.Point(0, 0)
        Me.Ctrl_imagen_P04_02_01.Modo_de_visualizacion_de_la_imagen = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ctrl_imagen_P04_02_01.Name = "Ctrl_imagen_P04_02_01"
        Me.Ctrl_imagen_P04_02_01.Size = New System.Drawing.Size(378, 238)
        Me.Ctrl_imagen_P04_02_01.TabIndex = 175
        Me.Ctrl_imagen_P04_02_01.Titulo = "Figura 2.1 Ejemplo de encuentro de un muro impermeabilizado por el interior con lá" & _
            "mina con una fachada"
        Me.Ctrl_imagen_P04_02_01.ToolTip_mensaje = "Pulse para ver la imagen"
        '
        'TPanel_P04_02_01
        '
        Me.TPanel_P04_02_01.Alto_fijo = 127
        Me.TPanel_P04_02_01.Ancho_fijo = 378
        Me.TPanel_P04_02_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P04_02_01.Controls.Add(Me.GBox_P05_01_01_02_01)
        Me.TPanel_P04_02_01.DATO10 = Nothing
        Me.TPanel_P04_02_01.DATO11 = Nothing
        Me.TPanel_P04_02_01.DATO11a = Nothing
        Me.TPanel_P04_02_01.DATO12 = Nothing
        Me.TPanel_P04_02_01.DATO3 = Nothing
        Me.TPanel_P04_02_01.DATO8 = Nothing
        Me.TPanel_P04_02_01.DATO9 = Nothing
        Me.TPanel_P04_02_01.Location = New System.Drawing.Point(409, 28)
        Me.TPanel_P04_02_01.Name = "TPanel_P04_02_01"
        Me.TPanel_P04_02_01.Size = New System.Drawing.Size(378, 127)
        Me.TPanel_P04_02_01.TabIndex = 145
        Me.TPanel_P04_02_01.Visible = False
        '
        'GBox_P05_01_01_02_01
        '
        Me.GBox_P05_01_01_02_01.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.GBox_P05_01_01_02_01.Controls.Add(Me.Control_advertencia_P04_02_01)
        Me.GBox_P05_01_01_02_01.Controls.Add(Me.Label11)
        Me.GBox_P05_01_01_02_01.Controls.Add(Me.Radio_P04_02_01_Si_01_Si)
        Me.GBox_P05_01_01_02_01.Controls.Add(Me.Radio_P04_02_01_Si_01_No)
        Me.GBox_P05_01_01_02_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GBox_P05_01_01_02_01.Location = New System.Drawing.Point(-1, -8)
        Me.GBox_P05_01_01_02_01.Name = "GBox_P05_01_01_02_01"
        Me.GBox_P05_01_01_02_01.Size = New System.Drawing.Size(380, 135)
        Me.GBox_P05_01_01_02_01.TabIndex = 136
        Me.GBox_P05_01_01_02_01.TabStop = False
        Me.GBox_P05_01_01_02_01.Text = Nothing
        '
        'Control_advertencia_P04_02_01
        '
        Me.Control_advertencia_P04_02_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P04_02_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P04_02_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P04_02_01.Location = New System.Drawing.Point(350, 108)
        Me.Control_advertencia_P04_02_01.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones de la pregunta""."
        Me.Control_advertencia_P04_02_01.Name = "Control_advertencia_P04_02_01"
        Me.Control_advertencia_P04_02_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P04_02_01.TabIndex = 5
        Me.Control_advertencia_P04_02_01.Visible = False
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(8, 12)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(360, 78)
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "¿Entre el impermeabilizante y la capa de mortero, se dispondrá una banda de termi" & _
            "nación adherida del mismo material que la banda de refuerzo, y se prolongará ver" & _
            "ticalmente a lo largo del paramento del muro hasta 10 cm, como mínimo, por debaj" & _
            "o del borde inferior de la banda de refuerzo (Véase la figura 2.1)?"
        '
        'Radio_P04_02_01_Si_01_Si
        '
        Me.Radio_P04_02_01_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P04_02_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P04_02_01_Si_01_Si.Checked = True
        Me.Radio_P04_02_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P04_02_01_Si_01_Si.Location = New System.Drawing.Point(16, 98)
        Me.Radio_P04_02_01_Si_01_Si.Name = "Radio_P04_02_01_Si_01_Si"
        Me.Radio_P04_02_01_Si_01_Si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P04_02_01_Si_01_Si.TabIndex = 3
        Me.Radio_P04_02_01_Si_01_Si.TabStop = True
        Me.Radio_P04_02_01_Si_01_Si.Tag = "1"
        Me.Radio_P04_02_01_Si_01_Si.Text = "Si"
        '
        'Radio_P04_02_01_Si_01_No
        '
        Me.Radio_P04_02_01_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P04_02_01_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P04_02_01_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P04_02_01_Si_01_No.Location = New System.Drawing.Point(16, 114)
        Me.Radio_P04_02_01_Si_01_No.Name = "Radio_P04_02_01_Si_01_No"
        Me.Radio_P04_02_01_Si_01_No.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P04_02_01_Si_01_No.TabIndex = 2
        Me.Radio_P04_02_01_Si_01_No.Tag = "2"
        Me.Radio_P04_02_01_Si_01_No.Text = "No"
        '
        'Groupb16
        '
        Me.Groupb16.BorderColor = System.Drawing.Color.Black
        Me.Groupb16.Controls.Add(Me.Label12)
        Me.Groupb16.Controls.Add(Me.Radio_P04_02_01_Si)
        Me.Groupb16.Controls.Add(Me.Radio_P04_02_01_No)
        Me.Groupb16.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb16.Location = New System.Drawing.Point(4, 20)
        Me.Groupb16.Name = "Groupb16"
        Me.Groupb16.Size = New System.Drawing.Size(380, 135)
        Me.Groupb16.TabIndex = 136
        Me.Groupb16.TabStop = False
        Me.Groupb16.Text = Nothing
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(8, 12)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(328, 26)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "¿El muro se impermeabiliza con lámina?"
        '
        'Radio_P04_02_01_Si
        '
        Me.Radio_P04_02_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P04_02_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P04_02_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P04_02_01_Si.Location = New System.Drawing.Point(16, 98)
        Me.Radio_P04_02_01_Si.Name = "Radio_P04_02_01_Si"
        Me.Radio_P04_02_01_Si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P04_02_01_Si.TabIndex = 3
        Me.Radio_P04_02_01_Si.Tag = "1"
        Me.Radio_P04_02_01_Si.Text = "Si"
        '
        'Radio_P04_02_01_No
        '
        Me.Radio_P04_02_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P04_02_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P04_02_01_No.Checked = True
        Me.Radio_P04_02_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P04_02_01_No.Location = New System.Drawing.Point(16, 114)
        Me.Radio_P04_02_01_No.Name = "Radio_P04_02_01_No"
        Me.Radio_P04_02_01_No.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P04_02_01_No.TabIndex = 2
        Me.Radio_P04_02_01_No.TabStop = True
        Me.Radio_P04_02_01_No.Tag = "2"
        Me.Radio_P04_02_01_No.Text = "No"
        '
        'Panel_DB_HS_04_03
        '
        Me.Panel_DB_HS_04_03.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS_04_03.Controls.Add(Me.Label13)
        Me.Panel_DB_HS_04_03.Controls.Add(Me.Groupb14)
        Me.Panel_DB_HS_04_03.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS_04_03.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS_04_03.Name = "Panel_DB_HS_04_03"
        Me.Panel_DB_HS_04_03.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS_04_03.TabIndex = 401
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.White
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label13.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(5, 8)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(807, 40)
        Me.Label13.TabIndex = 128
        Me.Label13.Text = "Diseño (artículo 2). Sección HS 1 Protección frente a la humedad"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb14
        '
        Me.Groupb14.BackColor = System.Drawing.Color.White
        Me.Groupb14.BorderColor = System.Drawing.Color.Black
        Me.Groupb14.Controls.Add(Me.Groupb17)
        Me.Groupb14.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb14.Location = New System.Drawing.Point(4, 60)
        Me.Groupb14.Name = "Groupb14"
        Me.Groupb14.Size = New System.Drawing.Size(809, 456)
        Me.Groupb14.TabIndex = 139
        Me.Groupb14.TabStop = False
        Me.Groupb14.Text = "Muros (artículo 2.1)"
        '
        'Groupb17
        '
        Me.Groupb17.BackColor = System.Drawing.Color.White
        Me.Groupb17.BorderColor = System.Drawing.Color.Black
        Me.Groupb17.Controls.Add(Me.Groupb18)
        Me.Groupb17.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb17.Location = New System.Drawing.Point(4, 22)
        Me.Groupb17.Name = "Groupb17"
        Me.Groupb17.Size = New System.Drawing.Size(801, 430)
        Me.Groupb17.TabIndex = 142
        Me.Groupb17.TabStop = False
        Me.Groupb17.Text = "Condiciones de los puntos singulares (artículo 2.1.3)"
        '
        'Groupb18
        '
        Me.Groupb18.BorderColor = System.Drawing.Color.Black
        Me.Groupb18.Controls.Add(Me.TPanel_P04_03_01)
        Me.Groupb18.Controls.Add(Me.Groupb20)
        Me.Groupb18.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb18.Location = New System.Drawing.Point(4, 22)
        Me.Groupb18.Name = "Groupb18"
        Me.Groupb18.Size = New System.Drawing.Size(792, 404)
        Me.Groupb18.TabIndex = 143
        Me.Groupb18.TabStop = False
        Me.Groupb18.Text = "Encuentros del muro con las particiones interiores (artículo 2.1.3.3)"
        '
        'TPanel_P04_03_01
        '
        Me.TPanel_P04_03_01.Alto_fijo = 124
        Me.TPanel_P04_03_01.Ancho_fijo = 378
        Me.TPanel_P04_03_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P04_03_01.Controls.Add(Me.Groupb19)
        Me.TPanel_P04_03_01.DATO10 = Nothing
        Me.TPanel_P04_03_01.DATO11 = Nothing
        Me.TPanel_P04_03_01.DATO11a = Nothing
        Me.TPanel_P04_03_01.DATO12 = Nothing
        Me.TPanel_P04_03_01.DATO3 = Nothing
        Me.TPanel_P04_03_01.DATO8 = Nothing
        Me.TPanel_P04_03_01.DATO9 = Nothing
        Me.TPanel_P04_03_01.Location = New System.Drawing.Point(408, 28)
        Me.TPanel_P04_03_01.Name = "TPanel_P04_03_01"
        Me.TPanel_P04_03_01.Size = New System.Drawing.Size(378, 124)
        Me.TPanel_P04_03_01.TabIndex = 145
        Me.TPanel_P04_03_01.Visible = False
        '
        'Groupb19
        '
        Me.Groupb19.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb19.Controls.Add(Me.Control_advertencia_P04_03_01)
        Me.Groupb19.Controls.Add(Me.Label14)
        Me.Groupb19.Controls.Add(Me.Radio_P04_03_01_Si_01_Si)
        Me.Groupb19.Controls.Add(Me.Radio_P04_03_01_Si_01_No)
        Me.Groupb19.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb19.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb19.Name = "Groupb19"
        Me.Groupb19.Size = New System.Drawing.Size(380, 132)
        Me.Groupb19.TabIndex = 136
        Me.Groupb19.TabStop = False
        Me.Groupb19.Text = Nothing
        '
        'Control_advertencia_P04_03_01
        '
        Me.Control_advertencia_P04_03_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P04_03_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P04_03_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P04_03_01.Location = New System.Drawing.Point(350, 104)
        Me.Control_advertencia_P04_03_01.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones de la pregunta""."
        Me.Control_advertencia_P04_03_01.Name = "Control_advertencia_P04_03_01"
        Me.Control_advertencia_P04_03_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P04_03_01.TabIndex = 126
        Me.Control_advertencia_P04_03_01.Visible = False
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(8, 12)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(360, 78)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "¿Las particiones se construirán una vez realizada la impermeabilización y entre e" & _
            "l muro y cada partición se dispondrá una junta sellada con material elástico que" & _
            ", cuando vaya a estar en contacto con el material impermeabilizante, será compat" & _
            "ible con él?"
        '
        'Radio_P04_03_01_Si_01_Si
        '
        Me.Radio_P04_03_01_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P04_03_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P04_03_01_Si_01_Si.Checked = True
        Me.Radio_P04_03_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P04_03_01_Si_01_Si.Location = New System.Drawing.Point(16, 94)
        Me.Radio_P04_03_01_Si_01_Si.Name = "Radio_P04_03_01_Si_01_Si"
        Me.Radio_P04_03_01_Si_01_Si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P04_03_01_Si_01_Si.TabIndex = 3
        Me.Radio_P04_03_01_Si_01_Si.TabStop = True
        Me.Radio_P04_03_01_Si_01_Si.Tag = "1"
        Me.Radio_P04_03_01_Si_01_Si.Text = "Si"
        '
        'Radio_P04_03_01_Si_01_No
        '
        Me.Radio_P04_03_01_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P04_03_01_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P04_03_01_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P04_03_01_Si_01_No.Location = New System.Drawing.Point(16, 110)
        Me.Radio_P04_03_01_Si_01_No.Name = "Radio_P04_03_01_Si_01_No"
        Me.Radio_P04_03_01_Si_01_No.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P04_03_01_Si_01_No.TabIndex = 2
        Me.Radio_P04_03_01_Si_01_No.Tag = "2"
        Me.Radio_P04_03_01_Si_01_No.Text = "No"
        '
        'Groupb20
        '
        Me.Groupb20.BorderColor = System.Drawing.Color.Black
        Me.Groupb20.Controls.Add(Me.Label15)
        Me.Groupb20.Controls.Add(Me.Radio_P04_03_01_Si)
        Me.Groupb20.Controls.Add(Me.Radio_P04_03_01_No)
        Me.Groupb20.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb20.Location = New System.Drawing.Point(4, 20)
        Me.Groupb20.Name = "Groupb20"
        Me.Groupb20.Size = New System.Drawing.Size(380, 132)
        Me.Groupb20.TabIndex = 136
        Me.Groupb20.TabStop = False
        Me.Groupb20.Text = Nothing
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(8, 12)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(328, 56)
        Me.Label15.TabIndex = 0
        Me.Label15.Text = "¿Existen particiones interiores?"
        '
        'Radio_P04_03_01_Si
        '
        Me.Radio_P04_03_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P04_03_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P04_03_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P04_03_01_Si.Location = New System.Drawing.Point(16, 94)
        Me.Radio_P04_03_01_Si.Name = "Radio_P04_03_01_Si"
        Me.Radio_P04_03_01_Si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P04_03_01_Si.TabIndex = 3
        Me.Radio_P04_03_01_Si.Tag = "1"
        Me.Radio_P04_03_01_Si.Text = "Si"
        '
        'Radio_P04_03_01_No
        '
        Me.Radio_P04_03_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P04_03_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P04_03_01_No.Checked = True
        Me.Radio_P04_03_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P04_03_01_No.Location = New System.Drawing.Point(16, 110)
        Me.Radio_P04_03_01_No.Name = "Radio_P04_03_01_No"
        Me.Radio_P04_03_01_No.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P04_03_01_No.TabIndex = 2
        Me.Radio_P04_03_01_No.TabStop = True
        Me.Radio_P04_03_01_No.Tag = "2"
        Me.Radio_P04_03_01_No.Text = "No"
        '
        'Panel_DB_HS_04_04
        '
        Me.Panel_DB_HS_04_04.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS_04_04.Controls.Add(Me.Label16)
        Me.Panel_DB_HS_04_04.Controls.Add(Me.Groupb5)
        Me.Panel_DB_HS_04_04.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS_04_04.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS_04_04.Name = "Panel_DB_HS_04_04"
        Me.Panel_DB_HS_04_04.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS_04_04.TabIndex = 402
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.White
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label16.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(5, 8)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(807, 40)
        Me.Label16.TabIndex = 128
        Me.Label16.Text = "Diseño (artículo 2). Sección HS 1 Protección frente a la humedad"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb5
        '
        Me.Groupb5.BackColor = System.Drawing.Color.White
        Me.Groupb5.BorderColor = System.Drawing.Color.Black
        Me.Groupb5.Controls.Add(Me.Groupb21)
        Me.Groupb5.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb5.Location = New System.Drawing.Point(4, 60)
        Me.Groupb5.Name = "Groupb5"
        Me.Groupb5.Size = New System.Drawing.Size(809, 456)
        Me.Groupb5.TabIndex = 139
        Me.Groupb5.TabStop = False
        Me.Groupb5.Text = "Muros (artículo 2.1)"
        '
        'Groupb21
        '
        Me.Groupb21.BackColor = System.Drawing.Color.White
        Me.Groupb21.BorderColor = System.Drawing.Color.Black
        Me.Groupb21.Controls.Add(Me.Groupb23)
        Me.Groupb21.Controls.Add(Me.Groupb22)
        Me.Groupb21.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb21.Location = New System.Drawing.Point(4, 22)
        Me.Groupb21.Name = "Groupb21"
        Me.Groupb21.Size = New System.Drawing.Size(801, 430)
        Me.Groupb21.TabIndex = 142
        Me.Groupb21.TabStop = False
        Me.Groupb21.Text = "Condiciones de los puntos singulares (artículo 2.1.3)"
        '
        'Groupb23
        '
        Me.Groupb23.BorderColor = System.Drawing.Color.Black
        Me.Groupb23.Controls.Add(Me.TPanel_P04_04_01)
        Me.Groupb23.Controls.Add(Me.Groupb27)
        Me.Groupb23.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb23.Location = New System.Drawing.Point(4, 242)
        Me.Groupb23.Name = "Groupb23"
        Me.Groupb23.Size = New System.Drawing.Size(792, 184)
        Me.Groupb23.TabIndex = 144
        Me.Groupb23.TabStop = False
        Me.Groupb23.Text = "Encuentros del muro con las cubiertas enterradas (artículo 2.1.3.2)"
        '
        'TPanel_P04_04_01
        '
        Me.TPanel_P04_04_01.Alto_fijo = 80
        Me.TPanel_P04_04_01.Ancho_fijo = 378
        Me.TPanel_P04_04_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P04_04_01.Controls.Add(Me.Groupb26)
        Me.TPanel_P04_04_01.DATO10 = Nothing
        Me.TPanel_P04_04_01.DATO11 = Nothing
        Me.TPanel_P04_04_01.DATO11a = Nothing
        Me.TPanel_P04_04_01.DATO12 = Nothing
        Me.TPanel_P04_04_01.DATO3 = Nothing
        Me.TPanel_P04_04_01.DATO8 = Nothing
        Me.TPanel_P04_04_01.DATO9 = Nothing
        Me.TPanel_P04_04_01.Location = New System.Drawing.Point(409, 28)
        Me.TPanel_P04_04_01.Name = "TPanel_P04_04_01"
        Me.TPanel_P04_04_01.Size = New System.Drawing.Size(378, 80)
        Me.TPanel_P04_04_01.TabIndex = 146
        Me.TPanel_P04_04_01.Visible = False
        '
        'Groupb26
        '
        Me.Groupb26.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb26.Controls.Add(Me.Control_advertencia_P04_04_03)
        Me.Groupb26.Controls.Add(Me.Label17)
        Me.Groupb26.Controls.Add(Me.Radio_P04_04_03_Si_01_Si)
        Me.Groupb26.Controls.Add(Me.Radio_P04_04_03_Si_01_No)
        Me.Groupb26.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb26.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb26.Name = "Groupb26"
        Me.Groupb26.Size = New System.Drawing.Size(380, 88)
        Me.Groupb26.TabIndex = 136
        Me.Groupb26.TabStop = False
        Me.Groupb26.Text = Nothing
        '
        'Control_advertencia_P04_04_03
        '
        Me.Control_advertencia_P04_04_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P04_04_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P04_04_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P04_04_03.Location = New System.Drawing.Point(352, 58)
        Me.Control_advertencia_P04_04_03.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones de la pregunta""."
        Me.Control_advertencia_P04_04_03.Name = "Control_advertencia_P04_04_03"
        Me.Control_advertencia_P04_04_03.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P04_04_03.TabIndex = 126
        Me.Control_advertencia_P04_04_03.Visible = False
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(8, 12)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(360, 32)
        Me.Label17.TabIndex = 0
        Me.Label17.Text = "¿El impermeabilizante del muro se soldará o unirá al de la cubierta?"
        '
        'Radio_P04_04_03_Si_01_Si
        '
        Me.Radio_P04_04_03_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P04_04_03_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P04_04_03_Si_01_Si.Checked = True
        Me.Radio_P04_04_03_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P04_04_03_Si_01_Si.Location = New System.Drawing.Point(16, 50)
        Me.Radio_P04_04_03_Si_01_Si.Name = "Radio_P04_04_03_Si_01_Si"
        Me.Radio_P04_04_03_Si_01_Si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P04_04_03_Si_01_Si.TabIndex = 3
        Me.Radio_P04_04_03_Si_01_Si.TabStop = True
        Me.Radio_P04_04_03_Si_01_Si.Tag = "1"
        Me.Radio_P04_04_03_Si_01_Si.Text = "Si"
        '
        'Radio_P04_04_03_Si_01_No
        '
        Me.Radio_P04_04_03_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P04_04_03_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P04_04_03_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P04_04_03_Si_01_No.Location = New System.Drawing.Point(16, 66)
        Me.Radio_P04_04_03_Si_01_No.Name = "Radio_P04_04_03_Si_01_No"
        Me.Radio_P04_04_03_Si_01_No.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P04_04_03_Si_01_No.TabIndex = 2
        Me.Radio_P04_04_03_Si_01_No.Tag = "2"
        Me.Radio_P04_04_03_Si_01_No.Text = "No"
        '
        'Groupb27
        '
        Me.Groupb27.BorderColor = System.Drawing.Color.Black
        Me.Groupb27.Controls.Add(Me.Label20)
        Me.Groupb27.Controls.Add(Me.Radio_P04_04_03_Si)
        Me.Groupb27.Controls.Add(Me.Radio_P04_04_03_No)
        Me.Groupb27.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb27.Location = New System.Drawing.Point(4, 20)
        Me.Groupb27.Name = "Groupb27"
        Me.Groupb27.Size = New System.Drawing.Size(380, 88)
        Me.Groupb27.TabIndex = 136
        Me.Groupb27.TabStop = False
        Me.Groupb27.Text = Nothing
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(8, 12)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(328, 28)
        Me.Label20.TabIndex = 0
        Me.Label20.Text = "¿Existen cubiertas enterradas?"
        '
        'Radio_P04_04_03_Si
        '
        Me.Radio_P04_04_03_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P04_04_03_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P04_04_03_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P04_04_03_Si.Location = New System.Drawing.Point(16, 50)
        Me.Radio_P04_04_03_Si.Name = "Radio_P04_04_03_Si"
        Me.Radio_P04_04_03_Si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P04_04_03_Si.TabIndex = 3
        Me.Radio_P04_04_03_Si.Tag = "1"
        Me.Radio_P04_04_03_Si.Text = "Si"
        '
        'Radio_P04_04_03_No
        '
        Me.Radio_P04_04_03_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P04_04_03_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P04_04_03_No.Checked = True
        Me.Radio_P04_04_03_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P04_04_03_No.Location = New System.Drawing.Point(16, 66)
        Me.Radio_P04_04_03_No.Name = "Radio_P04_04_03_No"
        Me.Radio_P04_04_03_No.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P04_04_03_No.TabIndex = 2
        Me.Radio_P04_04_03_No.TabStop = True
        Me.Radio_P04_04_03_No.Tag = "2"
        Me.Radio_P04_04_03_No.Text = "No"
        '
        'Groupb22
        '
        Me.Groupb22.BorderColor = System.Drawing.Color.Black
        Me.Groupb22.Controls.Add(Me.Groupb25)
        Me.Groupb22.Controls.Add(Me.Groupb24)
        Me.Groupb22.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb22.Location = New System.Drawing.Point(4, 22)
        Me.Groupb22.Name = "Groupb22"
        Me.Groupb22.Size = New System.Drawing.Size(792, 194)
        Me.Groupb22.TabIndex = 143
        Me.Groupb22.TabStop = False
        Me.Groupb22.Text = "Encuentros del muro con las fachadas (artículo 2.1.3.1)"
        '
        'Groupb25
        '
        Me.Groupb25.BorderColor = System.Drawing.Color.Black
        Me.Groupb25.Controls.Add(Me.Control_advertencia_P04_04_02)
        Me.Groupb25.Controls.Add(Me.Label19)
        Me.Groupb25.Controls.Add(Me.Radio_P04_04_02_Si)
        Me.Groupb25.Controls.Add(Me.Radio_P04_04_02_No)
        Me.Groupb25.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb25.Location = New System.Drawing.Point(408, 20)
        Me.Groupb25.Name = "Groupb25"
        Me.Groupb25.Size = New System.Drawing.Size(380, 162)
        Me.Groupb25.TabIndex = 146
        Me.Groupb25.TabStop = False
        Me.Groupb25.Text = Nothing
        '
        'Control_advertencia_P04_04_02
        '
        Me.Control_advertencia_P04_04_02.BackColor = System.Drawing.Color.White
        Me.Control_advertencia_P04_04_02.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia_P04_04_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P04_04_02.Location = New System.Drawing.Point(352, 134)
        Me.Control_advertencia_P04_04_02.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones de la pregunta""."
        Me.Control_advertencia_P04_04_02.Name = "Control_advertencia_P04_04_02"
        Me.Control_advertencia_P04_04_02.Size = New System.Drawing.Size(24, 24)
    End Sub
End Class
