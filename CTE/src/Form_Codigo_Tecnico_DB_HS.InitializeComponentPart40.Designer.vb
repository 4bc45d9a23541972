Partial Public Class Form_Codigo_Tecnico_DB_HS
    Inherits formulario_resx.form_resx

    'NOTA: a Instruccion seguinte é necesaria para o deseñador de Windows Forms
    'Pode modificarse usando o deseñador de Windows Forms.  
    'Non o modifique usando o editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart40()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_Codigo_Tecnico_DB_HS))
        '
        'Groupb468
        '
        Me.Groupb468.TabIndex = 136
        Me.Groupb468.TabStop = False
        Me.Groupb468.Text = Nothing
        '
        'Label444
        '
        Me.Label444.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label444.Location = New System.Drawing.Point(8, 12)
        Me.Label444.Name = "Label444"
        Me.Label444.Size = New System.Drawing.Size(340, 30)
        Me.Label444.TabIndex = 0
        Me.Label444.Text = "¿En el proyecto existen canalones en cubiertas inclinadas? (apartado 2.4.4.2.9)"
        '
        'Radio_P47_01_Si
        '
        Me.Radio_P47_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P47_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P47_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P47_01_Si.Location = New System.Drawing.Point(16, 40)
        Me.Radio_P47_01_Si.Name = "Radio_P47_01_Si"
        Me.Radio_P47_01_Si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P47_01_Si.TabIndex = 3
        Me.Radio_P47_01_Si.Tag = "1"
        Me.Radio_P47_01_Si.Text = "Si"
        '
        'Radio_P47_01_No
        '
        Me.Radio_P47_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P47_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P47_01_No.Checked = True
        Me.Radio_P47_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P47_01_No.Location = New System.Drawing.Point(16, 56)
        Me.Radio_P47_01_No.Name = "Radio_P47_01_No"
        Me.Radio_P47_01_No.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P47_01_No.TabIndex = 2
        Me.Radio_P47_01_No.TabStop = True
        Me.Radio_P47_01_No.Tag = "2"
        Me.Radio_P47_01_No.Text = "No"
        '
        'Panel_DB_HS_48
        '
        Me.Panel_DB_HS_48.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS_48.Controls.Add(Me.Label448)
        Me.Panel_DB_HS_48.Controls.Add(Me.Groupb472)
        Me.Panel_DB_HS_48.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS_48.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS_48.Name = "Panel_DB_HS_48"
        Me.Panel_DB_HS_48.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS_48.TabIndex = 477
        '
        'Label448
        '
        Me.Label448.BackColor = System.Drawing.Color.White
        Me.Label448.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label448.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label448.ForeColor = System.Drawing.Color.Black
        Me.Label448.Location = New System.Drawing.Point(5, 8)
        Me.Label448.Name = "Label448"
        Me.Label448.Size = New System.Drawing.Size(807, 40)
        Me.Label448.TabIndex = 128
        Me.Label448.Text = "Diseño (artículo 2). Sección HS 1 Protección frente a la humedad"
        Me.Label448.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb472
        '
        Me.Groupb472.BackColor = System.Drawing.Color.White
        Me.Groupb472.BorderColor = System.Drawing.Color.Black
        Me.Groupb472.Controls.Add(Me.Groupb473)
        Me.Groupb472.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb472.Location = New System.Drawing.Point(4, 60)
        Me.Groupb472.Name = "Groupb472"
        Me.Groupb472.Size = New System.Drawing.Size(809, 456)
        Me.Groupb472.TabIndex = 139
        Me.Groupb472.TabStop = False
        Me.Groupb472.Text = "Cubiertas (artículo 2.4)"
        '
        'Groupb473
        '
        Me.Groupb473.BackColor = System.Drawing.Color.White
        Me.Groupb473.BorderColor = System.Drawing.Color.Black
        Me.Groupb473.Controls.Add(Me.Groupb474)
        Me.Groupb473.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb473.Location = New System.Drawing.Point(4, 22)
        Me.Groupb473.Name = "Groupb473"
        Me.Groupb473.Size = New System.Drawing.Size(801, 430)
        Me.Groupb473.TabIndex = 142
        Me.Groupb473.TabStop = False
        Me.Groupb473.Text = "Condiciones de los puntos singulares (artículo 2.4.4)"
        '
        'Groupb474
        '
        Me.Groupb474.BorderColor = System.Drawing.Color.Black
        Me.Groupb474.Controls.Add(Me.TPanel_P48_01_imaxe)
        Me.Groupb474.Controls.Add(Me.TPanel_P48_01)
        Me.Groupb474.Controls.Add(Me.TPanel_P48_01_01)
        Me.Groupb474.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb474.Location = New System.Drawing.Point(4, 22)
        Me.Groupb474.Name = "Groupb474"
        Me.Groupb474.Size = New System.Drawing.Size(792, 404)
        Me.Groupb474.TabIndex = 143
        Me.Groupb474.TabStop = False
        Me.Groupb474.Text = "Cubiertas inclinadas (artículo 2.4.4.2)"
        '
        'TPanel_P48_01_imaxe
        '
        Me.TPanel_P48_01_imaxe.Alto_fijo = 259
        Me.TPanel_P48_01_imaxe.Ancho_fijo = 378
        Me.TPanel_P48_01_imaxe.BackColor = System.Drawing.Color.White
        Me.TPanel_P48_01_imaxe.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TPanel_P48_01_imaxe.Controls.Add(Me.Ctrl_imagen_P48_01)
        Me.TPanel_P48_01_imaxe.DATO10 = Nothing
        Me.TPanel_P48_01_imaxe.DATO11 = Nothing
        Me.TPanel_P48_01_imaxe.DATO11a = Nothing
        Me.TPanel_P48_01_imaxe.DATO12 = Nothing
        Me.TPanel_P48_01_imaxe.DATO3 = Nothing
        Me.TPanel_P48_01_imaxe.DATO8 = Nothing
        Me.TPanel_P48_01_imaxe.DATO9 = Nothing
        Me.TPanel_P48_01_imaxe.Location = New System.Drawing.Point(5, 108)
        Me.TPanel_P48_01_imaxe.Name = "TPanel_P48_01_imaxe"
        Me.TPanel_P48_01_imaxe.Size = New System.Drawing.Size(378, 259)
        Me.TPanel_P48_01_imaxe.TabIndex = 154
        Me.TPanel_P48_01_imaxe.Visible = False
        '
        'Ctrl_imagen_P48_01
        '
        Me.Ctrl_imagen_P48_01.BordeEstilo = System.Windows.Forms.BorderStyle.None
        Me.Ctrl_imagen_P48_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ctrl_imagen_P48_01.Imagen = CType(resources.GetObject("Ctrl_imagen_P48_01.Imagen"), System.Drawing.Image)
        Me.Ctrl_imagen_P48_01.Location = New System.Drawing.Point(0, 0)
        Me.Ctrl_imagen_P48_01.Modo_de_visualizacion_de_la_imagen = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ctrl_imagen_P48_01.Name = "Ctrl_imagen_P48_01"
        Me.Ctrl_imagen_P48_01.Size = New System.Drawing.Size(376, 257)
        Me.Ctrl_imagen_P48_01.TabIndex = 153
        Me.Ctrl_imagen_P48_01.Titulo = "Figura 2.17 Canalones"
        Me.Ctrl_imagen_P48_01.ToolTip_mensaje = "Pulse para ver la imagen"
        '
        'TPanel_P48_01
        '
        Me.TPanel_P48_01.Alto_fijo = 75
        Me.TPanel_P48_01.Ancho_fijo = 378
        Me.TPanel_P48_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P48_01.Controls.Add(Me.Groupb476)
        Me.TPanel_P48_01.DATO10 = Nothing
        Me.TPanel_P48_01.DATO11 = Nothing
        Me.TPanel_P48_01.DATO11a = Nothing
        Me.TPanel_P48_01.DATO12 = Nothing
        Me.TPanel_P48_01.DATO3 = Nothing
        Me.TPanel_P48_01.DATO8 = Nothing
        Me.TPanel_P48_01.DATO9 = Nothing
        Me.TPanel_P48_01.Location = New System.Drawing.Point(5, 28)
        Me.TPanel_P48_01.Name = "TPanel_P48_01"
        Me.TPanel_P48_01.Size = New System.Drawing.Size(379, 75)
        Me.TPanel_P48_01.TabIndex = 152
        '
        'Groupb476
        '
        Me.Groupb476.BorderColor = System.Drawing.Color.Black
        Me.Groupb476.Controls.Add(Me.Label462)
        Me.Groupb476.Controls.Add(Me.Radio_P48_01_Si)
        Me.Groupb476.Controls.Add(Me.Radio_P48_01_No)
        Me.Groupb476.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb476.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb476.Name = "Groupb476"
        Me.Groupb476.Size = New System.Drawing.Size(380, 84)
        Me.Groupb476.TabIndex = 136
        Me.Groupb476.TabStop = False
        Me.Groupb476.Text = Nothing
        '
        'Label462
        '
        Me.Label462.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label462.Location = New System.Drawing.Point(8, 12)
        Me.Label462.Name = "Label462"
        Me.Label462.Size = New System.Drawing.Size(340, 30)
        Me.Label462.TabIndex = 0
        Me.Label462.Text = "¿Existen canalones situados junto a un paramento vertical?"
        '
        'Radio_P48_01_Si
        '
        Me.Radio_P48_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P48_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P48_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P48_01_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P48_01_Si.Name = "Radio_P48_01_Si"
        Me.Radio_P48_01_Si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P48_01_Si.TabIndex = 3
        Me.Radio_P48_01_Si.Tag = "1"
        Me.Radio_P48_01_Si.Text = "Si"
        '
        'Radio_P48_01_No
        '
        Me.Radio_P48_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P48_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P48_01_No.Checked = True
        Me.Radio_P48_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P48_01_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P48_01_No.Name = "Radio_P48_01_No"
        Me.Radio_P48_01_No.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P48_01_No.TabIndex = 2
        Me.Radio_P48_01_No.TabStop = True
        Me.Radio_P48_01_No.Tag = "2"
        Me.Radio_P48_01_No.Text = "No"
        '
        'TPanel_P48_01_01
        '
        Me.TPanel_P48_01_01.Alto_fijo = 339
        Me.TPanel_P48_01_01.Ancho_fijo = 378
        Me.TPanel_P48_01_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P48_01_01.Controls.Add(Me.Groupb475)
        Me.TPanel_P48_01_01.DATO10 = Nothing
        Me.TPanel_P48_01_01.DATO11 = Nothing
        Me.TPanel_P48_01_01.DATO11a = Nothing
        Me.TPanel_P48_01_01.DATO12 = Nothing
        Me.TPanel_P48_01_01.DATO3 = Nothing
        Me.TPanel_P48_01_01.DATO8 = Nothing
        Me.TPanel_P48_01_01.DATO9 = Nothing
        Me.TPanel_P48_01_01.Location = New System.Drawing.Point(409, 28)
        Me.TPanel_P48_01_01.Name = "TPanel_P48_01_01"
        Me.TPanel_P48_01_01.Size = New System.Drawing.Size(378, 339)
        Me.TPanel_P48_01_01.TabIndex = 148
        Me.TPanel_P48_01_01.Visible = False
        '
        'Groupb475
        '
        Me.Groupb475.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb475.BorderColor = System.Drawing.Color.Black
        Me.Groupb475.Controls.Add(Me.Label459)
        Me.Groupb475.Controls.Add(Me.Control_advertencia_P48_01)
        Me.Groupb475.Controls.Add(Me.Label455)
        Me.Groupb475.Controls.Add(Me.Label456)
        Me.Groupb475.Controls.Add(Me.Label457)
        Me.Groupb475.Controls.Add(Me.Label458)
        Me.Groupb475.Controls.Add(Me.Label460)
        Me.Groupb475.Controls.Add(Me.Label461)
        Me.Groupb475.Controls.Add(Me.Radio_P48_01_Si_01_Si)
        Me.Groupb475.Controls.Add(Me.Radio_P48_01_Si_1_No)
        Me.Groupb475.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb475.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb475.Name = "Groupb475"
        Me.Groupb475.Size = New System.Drawing.Size(380, 348)
        Me.Groupb475.TabIndex = 166
        Me.Groupb475.TabStop = False
        Me.Groupb475.Text = Nothing
        '
        'Label459
        '
        Me.Label459.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label459.Location = New System.Drawing.Point(30, 32)
        Me.Label459.Name = "Label459"
        Me.Label459.Size = New System.Drawing.Size(330, 74)
        Me.Label459.TabIndex = 75
        Me.Label459.Text = "Cuando el encuentro sea en la parte inferior del faldón, los elementos de protecc" & _
            "ión por debajo de las piezas del tejado de tal forma que cubran una banda a part" & _
            "ir del encuentro de 10 cm de anchura como mínimo (Véase la figura 2.17);"
        '
        'Control_advertencia_P48_01
        '
        Me.Control_advertencia_P48_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P48_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P48_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P48_01.Location = New System.Drawing.Point(348, 318)
        Me.Control_advertencia_P48_01.mensaxe = "ADVERTENCIA: ""Deben cumplirse los criterios""."
        Me.Control_advertencia_P48_01.Name = "Control_advertencia_P48_01"
        Me.Control_advertencia_P48_01.Size = New System.Drawing.Size(25, 25)
        Me.Control_advertencia_P48_01.TabIndex = 87
        Me.Control_advertencia_P48_01.Visible = False
        '
        'Label455
        '
        Me.Label455.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label455.Location = New System.Drawing.Point(30, 188)
        Me.Label455.Name = "Label455"
        Me.Label455.Size = New System.Drawing.Size(330, 74)
        Me.Label455.TabIndex = 79
        Me.Label455.Text = "Elementos de protección prefabricados o realizados in situ de tal forma que cubra" & _
            "n una banda del paramento vertical por encima del tejado de 25 cm como mínimo y " & _
            "su remate se realice de forma similar a la descrita para cubiertas planas (Véase" & _
            " la figura 2.17)."
        '
        'Label456
        '
        Me.Label456.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label456.Location = New System.Drawing.Point(12, 188)
        Me.Label456.Name = "Label456"
        Me.Label456.Size = New System.Drawing.Size(18, 16)
        Me.Label456.TabIndex = 78
        Me.Label456.Text = "c)"
        '
        'Label457
        '
        Me.Label457.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label457.Location = New System.Drawing.Point(30, 110)
        Me.Label457.Name = "Label457"
        Me.Label457.Size = New System.Drawing.Size(330, 74)
        Me.Label457.TabIndex = 77
        Me.Label457.Text = "Cuando el encuentro sea en la parte superior del faldón, los elementos de protecc" & _
            "ión por encima de las piezas del tejado de tal forma que cubran una banda a part" & _
            "ir del encuentro de 10 cm de anchura como mínimo (Véase la figura 2.17);"
        '
        'Label458
        '
        Me.Label458.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label458.Location = New System.Drawing.Point(12, 110)
        Me.Label458.Name = "Label458"
        Me.Label458.Size = New System.Drawing.Size(18, 16)
        Me.Label458.TabIndex = 76
        Me.Label458.Text = "b)"
        '
        'Label460
        '
        Me.Label460.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label460.Location = New System.Drawing.Point(12, 32)
        Me.Label460.Name = "Label460"
        Me.Label460.Size = New System.Drawing.Size(18, 16)
        Me.Label460.TabIndex = 74
        Me.Label460.Text = "a)"
        '
        'Label461
        '
        Me.Label461.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label461.Location = New System.Drawing.Point(8, 12)
        Me.Label461.Name = "Label461"
        Me.Label461.Size = New System.Drawing.Size(352, 16)
        Me.Label461.TabIndex = 73
        Me.Label461.Text = "Se cumplen estos criterios:"
        '
        'Radio_P48_01_Si_01_Si
        '
        Me.Radio_P48_01_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P48_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P48_01_Si_01_Si.Checked = True
        Me.Radio_P48_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P48_01_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P48_01_Si_01_Si.Location = New System.Drawing.Point(16, 308)
        Me.Radio_P48_01_Si_01_Si.Name = "Radio_P48_01_Si_01_Si"
        Me.Radio_P48_01_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P48_01_Si_01_Si.TabIndex = 0
        Me.Radio_P48_01_Si_01_Si.TabStop = True
        Me.Radio_P48_01_Si_01_Si.Tag = "1"
        Me.Radio_P48_01_Si_01_Si.Text = "Si"
        '
        'Radio_P48_01_Si_1_No
        '
        Me.Radio_P48_01_Si_1_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P48_01_Si_1_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P48_01_Si_1_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P48_01_Si_1_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P48_01_Si_1_No.Location = New System.Drawing.Point(16, 324)
        Me.Radio_P48_01_Si_1_No.Name = "Radio_P48_01_Si_1_No"
        Me.Radio_P48_01_Si_1_No.sAdvertencia = "Control_advertencia_P48_01"
        Me.Radio_P48_01_Si_1_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P48_01_Si_1_No.TabIndex = 1
        Me.Radio_P48_01_Si_1_No.Tag = "2"
        Me.Radio_P48_01_Si_1_No.Text = "No"
        '
        'Lbl_info_sig_ant
        '
        Me.Lbl_info_sig_ant.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lbl_info_sig_ant.Location = New System.Drawing.Point(14, 614)
        Me.Lbl_info_sig_ant.Name = "Lbl_info_sig_ant"
        Me.Lbl_info_sig_ant.Size = New System.Drawing.Size(368, 16)
        Me.Lbl_info_sig_ant.TabIndex = 478
        Me.Lbl_info_sig_ant.Text = "Pulse ""Siguiente"" para pasar a la sección 2 del DB-HS"
        Me.Lbl_info_sig_ant.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lbl_info_sig_ant.Visible = False
        '
        'Form_Codigo_Tecnico_DB_HS
        '
        Me.AutoScale = False
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(833, 632)
        Me.Controls.Add(Me.Lbl_info_sig_ant)
        Me.Controls.Add(Me.Panel_DB_HS_06)
        Me.Controls.Add(Me.Panel_DB_HS_05)
        Me.Controls.Add(Me.Panel_DB_HS_04_01)
        Me.Controls.Add(Me.Panel_DB_HS_04)
        Me.Controls.Add(Me.Panel_DB_HS_03)
        Me.Controls.Add(Me.Panel_DB_HS_48)
        Me.Controls.Add(Me.Panel_DB_HS_43)
        Me.Controls.Add(Me.Panel_DB_HS_34)
        Me.Controls.Add(Me.Panel_DB_HS_27)
        Me.Controls.Add(Me.Panel_DB_HS_24)
        Me.Controls.Add(Me.Panel_DB_HS_23)
        Me.Controls.Add(Me.Panel_DB_HS_22)
        Me.Controls.Add(Me.Panel_DB_HS_21)
        Me.Controls.Add(Me.Panel_DB_HS_20)
        Me.Controls.Add(Me.Panel_DB_HS_19)
        Me.Controls.Add(Me.Panel_DB_HS_18)
        Me.Controls.Add(Me.Panel_DB_HS_17_01)
        Me.Controls.Add(Me.Panel_DB_HS_16)
        Me.Controls.Add(Me.Panel_DB_HS_15)
        Me.Controls.Add(Me.Panel_DB_HS_13)
        Me.Controls.Add(Me.Panel_DB_HS_10)
        Me.Controls.Add(Me.Panel_DB_HS_08)
        Me.Controls.Add(Me.Panel_DB_HS_07)
        Me.Controls.Add(Me.Panel_DB_HS_04_08)
        Me.Controls.Add(Me.Panel_DB_HS_04_07)
        Me.Controls.Add(Me.Panel_DB_HS_04_06)
        Me.Controls.Add(Me.Panel_DB_HS_12)
        Me.Controls.Add(Me.Panel_DB_HS_14)
        Me.Controls.Add(Me.Panel_DB_HS_04_02)
        Me.Controls.Add(Me.Panel_DB_HS_04_04)
        Me.Controls.Add(Me.Panel_DB_HS_04_03)
        Me.Controls.Add(Me.Panel_DB_HS_05_03)
        Me.Controls.Add(Me.Panel_DB_HS_06_01)
        Me.Controls.Add(Me.Panel_DB_HS_06_02)
        Me.Controls.Add(Me.Panel_DB_HS_06_03)
        Me.Controls.Add(Me.Panel_DB_HS_06_04)
        Me.Controls.Add(Me.Panel_DB_HS_09)
        Me.Controls.Add(Me.WinRoundPanel1)
        Me.Controls.Add(Me.Lkl_seguinte)
        Me.Controls.Add(Me.Lkl_anterior)
        Me.Controls.Add(Me.Lbl_pecha_DB_SU)
        Me.Controls.Add(Me.lb_titulo)
        Me.Controls.Add(Me.progressCaracteristicas)
        Me.Controls.Add(Me.Panel_DB_HS_47)
        Me.Controls.Add(Me.Panel_DB_HS_45)
        Me.Controls.Add(Me.Panel_DB_HS_40)
        Me.Controls.Add(Me.Panel_DB_HS_38)
        Me.Controls.Add(Me.Panel_DB_HS_37)
        Me.Controls.Add(Me.Panel_DB_HS_17_06)
        Me.Controls.Add(Me.Panel_DB_HS_17_02)
        Me.Controls.Add(Me.Panel_DB_HS_17_03)
        Me.Controls.Add(Me.Panel_DB_HS_06_10)
        Me.Controls.Add(Me.Panel_DB_HS_11)
        Me.Controls.Add(Me.Panel_DB_HS_06_11)
        Me.Controls.Add(Me.Panel_DB_HS_06_08)
        Me.Controls.Add(Me.Panel_DB_HS_06_07)
        Me.Controls.Add(Me.Panel_DB_HS_06_05)
        Me.Controls.Add(Me.Panel_DB_HS_06_06)
        Me.Controls.Add(Me.Panel_DB_HS_02_indice_01)
        Me.Controls.Add(Me.Panel_DB_HS_44)
        Me.Controls.Add(Me.Panel_DB_HS_46)
        Me.Controls.Add(Me.Panel_DB_HS_35)
        Me.Controls.Add(Me.Panel_DB_HS_33)
        Me.Controls.Add(Me.Panel_DB_HS_25)
        Me.Controls.Add(Me.Panel_DB_HS_22_02)
        Me.Controls.Add(Me.Panel_DB_HS_06_09)
        Me.Controls.Add(Me.Panel_DB_HS_17_07)
        Me.Controls.Add(Me.Panel_DB_HS_41)
        Me.Controls.Add(Me.Panel_DB_HS_23_01)
        Me.Controls.Add(Me.Panel_DB_HS_42)
        Me.Controls.Add(Me.Panel_DB_HS_39)
        Me.Controls.Add(Me.Panel_DB_HS_04_05)
        Me.Controls.Add(Me.Panel_DB_HS_06_12)
        Me.Controls.Add(Me.Panel_DB_HS_17_05)
        Me.Controls.Add(Me.Panel_DB_HS_17_04)
        Me.Controls.Add(Me.Panel_DB_HS_06_14)
        Me.Controls.Add(Me.Panel_DB_HS_06_13)
        Me.Controls.Add(Me.Panel_DB_HS_05_02)
        Me.Controls.Add(Me.Panel_DB_HS_05_01)
        Me.Controls.Add(Me.Panel_DB_HS_29)
        Me.Controls.Add(Me.Panel_DB_HS_32)
        Me.Controls.Add(Me.Panel_DB_HS_36)
        Me.Controls.Add(Me.Panel_DB_HS_31)
        Me.Controls.Add(Me.Panel_DB_HS_30)
        Me.Controls.Add(Me.Panel_DB_HS_28)
        Me.Controls.Add(Me.Panel_DB_HS_22_01)
        Me.Controls.Add(Me.Panel_DB_HS_26)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Id_Form = 100
        Me.Location = New System.Drawing.Point(100, 186)
        Me.MaximizeBox = False
        Me.Name = "Form_Codigo_Tecnico_DB_HS"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Tag = "1"
        Me.WinRoundPanel1.ResumeLayout(False)
        Me.Groupb158.ResumeLayout(False)
        Me.Panel_DB_HS_02_indice_01.ResumeLayout(False)
        Me.Panel_indice_01.ResumeLayout(False)
        Me.Panel_DB_HS_04.ResumeLayout(False)
        Me.Groupb1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel_DB_HS_03.ResumeLayout(False)
        Me.Groupb7.ResumeLayout(False)
        Me.Groupb8.ResumeLayout(False)
        Me.Panel_DB_HS_05.ResumeLayout(False)
        Me.Groupb2.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel_DB_HS_06.ResumeLayout(False)
        Me.Groupb3.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel_DB_HS_04_01.ResumeLayout(False)
        Me.Groupb4.ResumeLayout(False)
        Me.Groupb10.ResumeLayout(False)
        Me.Groupb11.ResumeLayout(False)
        Me.Gbx_P04_01_03.ResumeLayout(False)
        Me.Groupb6.ResumeLayout(False)
        Me.Groupb9.ResumeLayout(False)
        Me.Panel_DB_HS_04_02.ResumeLayout(False)
        Me.Groupb12.ResumeLayout(False)
        Me.Groupb13.ResumeLayout(False)
        Me.Groupb15.ResumeLayout(False)
        Me.TPanel_P04_02_02.ResumeLayout(False)
        Me.TPanel_P04_02_01.ResumeLayout(False)
        Me.GBox_P05_01_01_02_01.ResumeLayout(False)
        Me.Groupb16.ResumeLayout(False)
        Me.Panel_DB_HS_04_03.ResumeLayout(False)
        Me.Groupb14.ResumeLayout(False)
        Me.Groupb17.ResumeLayout(False)
        Me.Groupb18.ResumeLayout(False)
        Me.TPanel_P04_03_01.ResumeLayout(False)
        Me.Groupb19.ResumeLayout(False)
        Me.Groupb20.ResumeLayout(False)
        Me.Panel_DB_HS_04_04.ResumeLayout(False)
        Me.Groupb5.ResumeLayout(False)
        Me.Groupb21.ResumeLayout(False)
        Me.Groupb23.ResumeLayout(False)
        Me.TPanel_P04_04_01.ResumeLayout(False)
        Me.Groupb26.ResumeLayout(False)
        Me.Groupb27.ResumeLayout(False)
        Me.Groupb22.ResumeLayout(False)
        Me.Groupb25.ResumeLayout(False)
        Me.Groupb24.ResumeLayout(False)
        Me.Panel_DB_HS_04_05.ResumeLayout(False)
        Me.Groupb28.ResumeLayout(False)
        Me.Groupb29.ResumeLayout(False)
        Me.Groupb30.ResumeLayout(False)
        Me.Groupb32.ResumeLayout(False)
        Me.Groupb33.ResumeLayout(False)
        Me.Groupb34.ResumeLayout(False)
        Me.TPanel_P04_05_01.ResumeLayout(False)
        Me.Groupb31.ResumeLayout(False)
        Me.Panel_DB_HS_04_06.ResumeLayout(False)
        Me.Groupb35.ResumeLayout(False)
        Me.Groupb36.ResumeLayout(False)
        Me.Groupb37.ResumeLayout(False)
        Me.Groupb41.ResumeLayout(False)
        Me.TPanel_P04_06_01.ResumeLayout(False)
        Me.Groupb40.ResumeLayout(False)
        Me.Groupb39.ResumeLayout(False)
        Me.Panel_DB_HS_04_07.ResumeLayout(False)
        Me.Groupb42.ResumeLayout(False)
        Me.Groupb43.ResumeLayout(False)
        Me.Groupb44.ResumeLayout(False)
        Me.TPanel_P04_07_02.ResumeLayout(False)
        Me.TPanel_P04_07_01.ResumeLayout(False)
        Me.Groupb79.ResumeLayout(False)
        Me.Groupb48.ResumeLayout(False)
        Me.Panel_DB_HS_04_08.ResumeLayout(False)
        Me.Groupb45.ResumeLayout(False)
        Me.Groupb46.ResumeLayout(False)
        Me.Groupb47.ResumeLayout(False)
        Me.TPanel_P04_08_01.ResumeLayout(False)
        Me.Groupb49.ResumeLayout(False)
        Me.Groupb50.ResumeLayout(False)
        Me.Panel_DB_HS_05_01.ResumeLayout(False)
        Me.Groupb51.ResumeLayout(False)
        Me.Groupb52.ResumeLayout(False)
        Me.Groupb55.ResumeLayout(False)
        Me.Panel_DB_HS_05_02.ResumeLayout(False)
        Me.Groupb58.ResumeLayout(False)
        Me.Groupb59.ResumeLayout(False)
        Me.Groupb53.ResumeLayout(False)
        Me.TransPanel3.ResumeLayout(False)
        Me.TPanel_P05_02_01.ResumeLayout(False)
        Me.Groupb56.ResumeLayout(False)
        Me.TPanel_P05_02_01_01.ResumeLayout(False)
        Me.Groupb57.ResumeLayout(False)
        Me.TPanel_P05_02_01_02.ResumeLayout(False)
        Me.Groupb60.ResumeLayout(False)
        Me.Groupb54.ResumeLayout(False)
        Me.Panel_DB_HS_05_03.ResumeLayout(False)
        Me.Groupb61.ResumeLayout(False)
        Me.Groupb62.ResumeLayout(False)
        Me.Groupb63.ResumeLayout(False)
        Me.TPanel_P05_03_01.ResumeLayout(False)
        Me.Groupb64.ResumeLayout(False)
        Me.TPanel_P05_03_01_01.ResumeLayout(False)
        Me.Groupb65.ResumeLayout(False)
        Me.Groupb67.ResumeLayout(False)
        Me.Panel_DB_HS_06_01.ResumeLayout(False)
        Me.Groupb66.ResumeLayout(False)
        Me.Groupb68.ResumeLayout(False)
        Me.Groupb69.ResumeLayout(False)
        Me.Panel_DB_HS_06_02.ResumeLayout(False)
        Me.Groupb70.ResumeLayout(False)
        Me.Groupb71.ResumeLayout(False)
        Me.Groupb72.ResumeLayout(False)
        Me.TPanel_P06_02_03.ResumeLayout(False)
        Me.TPanel_P06_02_02.ResumeLayout(False)
        Me.Groupb74.ResumeLayout(False)
        Me.TPanel_P06_02_01.ResumeLayout(False)
        Me.Groupb73.ResumeLayout(False)
        Me.Groupb76.ResumeLayout(False)
        Me.Panel_DB_HS_06_03.ResumeLayout(False)
        Me.Groupb75.ResumeLayout(False)
        Me.Groupb77.ResumeLayout(False)
        Me.Groupb78.ResumeLayout(False)
        Me.Groupb82.ResumeLayout(False)
        Me.Groupb80.ResumeLayout(False)
        Me.TPanel_P06_03_02.ResumeLayout(False)
        Me.Groupb83.ResumeLayout(False)
        Me.TPanel_P06_03_02_01.ResumeLayout(False)
        Me.Groupb84.ResumeLayout(False)
        Me.TPanel_P06_03_01.ResumeLayout(False)
        Me.Groupb81.ResumeLayout(False)
        Me.Panel_DB_HS_06_04.ResumeLayout(False)
        Me.Groupb85.ResumeLayout(False)
        Me.Groupb86.ResumeLayout(False)
        Me.Groupb87.ResumeLayout(False)
        Me.TPanel_P06_04_01.ResumeLayout(False)
        Me.Groupb89.ResumeLayout(False)
        Me.Groupb90.ResumeLayout(False)
        Me.Panel_DB_HS_06_05.ResumeLayout(False)
        Me.Groupb92.ResumeLayout(False)
        Me.Groupb93.ResumeLayout(False)
        Me.Groupb94.ResumeLayout(False)
        Me.TPanel_P06_05_01_01.ResumeLayout(False)
        Me.Groupb97.ResumeLayout(False)
        Me.TPanel_P06_05_01_01_01.ResumeLayout(False)
        Me.Groupb98.ResumeLayout(False)
        Me.Groupb95.ResumeLayout(False)
        Me.TPanel_P06_05_01.ResumeLayout(False)
        Me.Groupb96.ResumeLayout(False)
        Me.Panel_DB_HS_06_06.ResumeLayout(False)
        Me.Groupb88.ResumeLayout(False)
        Me.Groupb91.ResumeLayout(False)
        Me.Groupb99.ResumeLayout(False)
        Me.TPanel_P06_06_01_02.ResumeLayout(False)
        Me.Groupb107.ResumeLayout(False)
        Me.TPanel_P06_06_01_02_01.ResumeLayout(False)
        Me.Groupb110.ResumeLayout(False)
        Me.Groupb108.ResumeLayout(False)
        Me.TPanel_P06_06_01.ResumeLayout(False)
        Me.Groupb109.ResumeLayout(False)
        Me.TPanel_P06_06_01_01.ResumeLayout(False)
        Me.Groupb106.ResumeLayout(False)
        Me.Panel_DB_HS_06_07.ResumeLayout(False)
        Me.Groupb111.ResumeLayout(False)
        Me.Groupb112.ResumeLayout(False)
        Me.Groupb113.ResumeLayout(False)
        Me.Groupb115.ResumeLayout(False)
        Me.TPanel_P06_07_02.ResumeLayout(False)
        Me.Groupb116.ResumeLayout(False)
        Me.Groupb117.ResumeLayout(False)
        Me.TPanel_P06_07_01.ResumeLayout(False)
        Me.Groupb114.ResumeLayout(False)
        Me.Panel_DB_HS_06_08.ResumeLayout(False)
        Me.Groupb118.ResumeLayout(False)
        Me.Groupb119.ResumeLayout(False)
        Me.Groupb120.ResumeLayout(False)
        Me.TPanel_P06_08_01_02.ResumeLayout(False)
        Me.Groupb124.ResumeLayout(False)
        Me.TPanel_P06_08_01_02_01.ResumeLayout(False)
        Me.Groupb125.ResumeLayout(False)
        Me.TPanel_P06_08_01_01.ResumeLayout(False)
        Me.Groupb123.ResumeLayout(False)
        Me.TPanel_P06_08_01_01_01.ResumeLayout(False)
        Me.Groupb126.ResumeLayout(False)
        Me.TPanel_P06_08_Figura_2_9.ResumeLayout(False)
        Me.Groupb121.ResumeLayout(False)
        Me.TPanel_P06_08_01.ResumeLayout(False)
        Me.Groupb122.ResumeLayout(False)
        Me.Panel_DB_HS_06_09.ResumeLayout(False)
        Me.Groupb127.ResumeLayout(False)
        Me.Groupb128.ResumeLayout(False)
        Me.Groupb129.ResumeLayout(False)
        Me.TPanel_P06_09_03.ResumeLayout(False)
        Me.Groupb133.ResumeLayout(False)
        Me.TPanel_P06_09_02.ResumeLayout(False)
        Me.Groupb132.ResumeLayout(False)
        Me.TPanel_P06_09_01.ResumeLayout(False)
        Me.Groupb130.ResumeLayout(False)
        Me.Groupb131.ResumeLayout(False)
        Me.Panel_DB_HS_06_10.ResumeLayout(False)
        Me.Groupb134.ResumeLayout(False)
        Me.Groupb135.ResumeLayout(False)
        Me.Groupb136.ResumeLayout(False)
        Me.TPanel_P06_10_Figura_2_11.ResumeLayout(False)
        Me.TPanel_P06_10_01.ResumeLayout(False)
        Me.Groupb137.ResumeLayout(False)
        Me.TPanel_P06_10_01_01.ResumeLayout(False)
        Me.Groupb141.ResumeLayout(False)
        Me.TPanel_P06_10_02.ResumeLayout(False)
        Me.Groupb139.ResumeLayout(False)
        Me.Groupb140.ResumeLayout(False)
        Me.Panel_DB_HS_06_11.ResumeLayout(False)
        Me.Groupb138.ResumeLayout(False)
        Me.Groupb142.ResumeLayout(False)
        Me.Groupb143.ResumeLayout(False)
        Me.TPanel_P06_11_03.ResumeLayout(False)
        Me.Groupb148.ResumeLayout(False)
        Me.TPanel_P06_11_01.ResumeLayout(False)
        Me.Groupb147.ResumeLayout(False)
        Me.TPanel_P06_11_02.ResumeLayout(False)
        Me.Groupb144.ResumeLayout(False)
        Me.TPanel_P06_11_02_01.ResumeLayout(False)
        Me.Groupb145.ResumeLayout(False)
        Me.TPanel_P06_11_04.ResumeLayout(False)
        Me.Groupb146.ResumeLayout(False)
        Me.Panel_DB_HS_06_12.ResumeLayout(False)
        Me.Groupb149.ResumeLayout(False)
        Me.Groupb150.ResumeLayout(False)
        Me.Groupb151.ResumeLayout(False)
        Me.TPanel_P06_12_03.ResumeLayout(False)
        Me.Groupb153.ResumeLayout(False)
        Me.TPanel_P06_12_02.ResumeLayout(False)
        Me.Groupb152.ResumeLayout(False)
        Me.TPanel_P06_12_01.ResumeLayout(False)
        Me.Groupb154.ResumeLayout(False)
        Me.Groupb155.ResumeLayout(False)
        Me.Panel_DB_HS_06_13.ResumeLayout(False)
        Me.Groupb156.ResumeLayout(False)
        Me.Groupb157.ResumeLayout(False)
        Me.Groupb159.ResumeLayout(False)
        Me.TPanel_P06_13_01.ResumeLayout(False)
        Me.Groupb160.ResumeLayout(False)
        Me.TPanel_P06_13_01_01.ResumeLayout(False)
        Me.Groupb161.ResumeLayout(False)
        Me.Groupb166.ResumeLayout(False)
        Me.Panel_DB_HS_06_14.ResumeLayout(False)
        Me.Groupb163.ResumeLayout(False)
        Me.Groupb167.ResumeLayout(False)
        Me.Groupb168.ResumeLayout(False)
        Me.TPanel_P06_14_02.ResumeLayout(False)
        Me.Groupb169.ResumeLayout(False)
        Me.TPanel_P06_14_02_01.ResumeLayout(False)
        Me.Groupb170.ResumeLayout(False)
        Me.Groupb172.ResumeLayout(False)
        Me.TPanel_P06_14_01.ResumeLayout(False)
        Me.Groupb173.ResumeLayout(False)
        Me.Panel_DB_HS_07.ResumeLayout(False)
        Me.Groupb171.ResumeLayout(False)
        Me.Groupb175.ResumeLayout(False)
        Me.TPanel_P07_02.ResumeLayout(False)
        Me.Groupb176.ResumeLayout(False)
        Me.TPanel_P07_02_01.ResumeLayout(False)
        Me.Groupb177.ResumeLayout(False)
        Me.Groupb178.ResumeLayout(False)
        Me.TPanel_P07_01.ResumeLayout(False)
        Me.Groupb179.ResumeLayout(False)
        Me.Panel_DB_HS_08.ResumeLayout(False)
        Me.Groupb174.ResumeLayout(False)
        Me.Groupb180.ResumeLayout(False)
        Me.TPanel_P08_03_01.ResumeLayout(False)
        Me.Groupb182.ResumeLayout(False)
        Me.TPanel_P08_02.ResumeLayout(False)
        Me.Groupb186.ResumeLayout(False)
        Me.TPanel_P08_01_02.ResumeLayout(False)
        Me.Groupb185.ResumeLayout(False)
        Me.TPanel_P08_01.ResumeLayout(False)
        Me.Groupb183.ResumeLayout(False)
        Me.TPanel_P08_03.ResumeLayout(False)
        Me.Groupb181.ResumeLayout(False)
        Me.TPanel_P08_01_01.ResumeLayout(False)
        Me.Groupb184.ResumeLayout(False)
        Me.Panel_DB_HS_09.ResumeLayout(False)
        Me.Groupb187.ResumeLayout(False)
        Me.Groupb188.ResumeLayout(False)
        Me.TPanel_P09_01.ResumeLayout(False)
        Me.Groupb192.ResumeLayout(False)
        Me.TPanel_P09_01_01.ResumeLayout(False)
        Me.Groupb38.ResumeLayout(False)
        Me.Panel_DB_HS_10.ResumeLayout(False)
        Me.Groupb189.ResumeLayout(False)
        Me.Groupb190.ResumeLayout(False)
        Me.TPanel_P10_03.ResumeLayout(False)
        Me.Groupb191.ResumeLayout(False)
        Me.TPanel_P10_03_01.ResumeLayout(False)
        Me.Groupb196.ResumeLayout(False)
        Me.TPanel_P10_02.ResumeLayout(False)
        Me.Groupb193.ResumeLayout(False)
        Me.TPanel_P10_02_01.ResumeLayout(False)
        Me.Groupb194.ResumeLayout(False)
        Me.TPanel_P10_01.ResumeLayout(False)
        Me.Groupb195.ResumeLayout(False)
        Me.TPanel_P10_01_01.ResumeLayout(False)
        Me.Groupb197.ResumeLayout(False)

    End Sub

End Class
