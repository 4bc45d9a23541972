Partial Public Class Form_Codigo_Tecnico_DB_HS_S2
    Inherits formulario_resx.form_resx

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_Codigo_Tecnico_DB_HS_S2))
        Me.Radio_P11_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P11_01_No.Location = New System.Drawing.Point(16, 92)
        Me.Radio_P11_01_No.Name = "Radio_P11_01_No"
        Me.Radio_P11_01_No.sAdvertencia = "Control_advertencia_P11_01"
        Me.Radio_P11_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P11_01_No.TabIndex = 1
        Me.Radio_P11_01_No.Tag = "2"
        Me.Radio_P11_01_No.Text = "No"
        Me.Control_advertencia_P11_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P11_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P11_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P11_01.Location = New System.Drawing.Point(352, 88)
        Me.Control_advertencia_P11_01.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones""."
        Me.Control_advertencia_P11_01.Name = "Control_advertencia_P11_01"
        Me.Control_advertencia_P11_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P11_01.TabIndex = 74
        Me.Control_advertencia_P11_01.Visible = False
        Me.Label31.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(8, 12)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(348, 60)
        Me.Label31.TabIndex = 73
        Me.Label31.Text = "¿Las compuertas de vertido serán metálicas o de material con clase de reacción al" & _
            " fuego A1, impermeable, anticorrosivo, imputrescible y resistente a los golpes? " & _
            "(apartado 2.2.3.1)"
        Me.TPanel_P11_03.Alto_fijo = 77
        Me.TPanel_P11_03.Ancho_fijo = 379
        Me.TPanel_P11_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P11_03.Controls.Add(Me.Groupb20)
        Me.TPanel_P11_03.DATO10 = Nothing
        Me.TPanel_P11_03.DATO11 = Nothing
        Me.TPanel_P11_03.DATO11a = Nothing
        Me.TPanel_P11_03.DATO12 = Nothing
        Me.TPanel_P11_03.DATO3 = Nothing
        Me.TPanel_P11_03.DATO8 = Nothing
        Me.TPanel_P11_03.DATO9 = Nothing
        Me.TPanel_P11_03.Location = New System.Drawing.Point(5, 140)
        Me.TPanel_P11_03.Name = "TPanel_P11_03"
        Me.TPanel_P11_03.Size = New System.Drawing.Size(379, 77)
        Me.TPanel_P11_03.TabIndex = 179
        Me.Groupb20.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb20.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb20.Controls.Add(Me.Radio_P11_03_Si)
        Me.Groupb20.Controls.Add(Me.Radio_P11_03_No)
        Me.Groupb20.Controls.Add(Me.Control_advertencia_P11_03)
        Me.Groupb20.Controls.Add(Me.Label33)
        Me.Groupb20.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb20.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb20.Name = "Groupb20"
        Me.Groupb20.Size = New System.Drawing.Size(380, 86)
        Me.Groupb20.TabIndex = 166
        Me.Groupb20.TabStop = False
        Me.Groupb20.Text = Nothing
        Me.Radio_P11_03_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P11_03_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P11_03_Si.Checked = True
        Me.Radio_P11_03_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P11_03_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P11_03_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P11_03_Si.Name = "Radio_P11_03_Si"
        Me.Radio_P11_03_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P11_03_Si.TabIndex = 0
        Me.Radio_P11_03_Si.TabStop = True
        Me.Radio_P11_03_Si.Tag = "1"
        Me.Radio_P11_03_Si.Text = "Si"
        Me.Radio_P11_03_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P11_03_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P11_03_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P11_03_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P11_03_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P11_03_No.Name = "Radio_P11_03_No"
        Me.Radio_P11_03_No.sAdvertencia = "Control_advertencia_P11_03"
        Me.Radio_P11_03_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P11_03_No.TabIndex = 1
        Me.Radio_P11_03_No.Tag = "2"
        Me.Radio_P11_03_No.Text = "No"
        Me.Control_advertencia_P11_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P11_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P11_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P11_03.Location = New System.Drawing.Point(352, 58)
        Me.Control_advertencia_P11_03.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones""."
        Me.Control_advertencia_P11_03.Name = "Control_advertencia_P11_03"
        Me.Control_advertencia_P11_03.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P11_03.TabIndex = 74
        Me.Control_advertencia_P11_03.Visible = False
        Me.Label33.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(8, 12)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(356, 30)
        Me.Label33.TabIndex = 73
        Me.Label33.Text = "¿En función de las características de resistencia a fuego, las compuertas de verti" & _
            "do serán de clase EI-60? (apartado 2.2.3.1)"
        Me.Panel_DB_HS2_12.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS2_12.Controls.Add(Me.Label28)
        Me.Panel_DB_HS2_12.Controls.Add(Me.Groupb23)
        Me.Panel_DB_HS2_12.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS2_12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS2_12.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS2_12.Name = "Panel_DB_HS2_12"
        Me.Panel_DB_HS2_12.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS2_12.TabIndex = 509
        Me.Label28.BackColor = System.Drawing.Color.White
        Me.Label28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label28.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Black
        Me.Label28.Location = New System.Drawing.Point(5, 8)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(807, 40)
        Me.Label28.TabIndex = 128
        Me.Label28.Text = "Diseño y dimensionado (artículo 2). Sección HS 2 Recogida y evacuación de residuo" & _
            "s"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Groupb23.BackColor = System.Drawing.Color.White
        Me.Groupb23.BorderColor = System.Drawing.Color.Black
        Me.Groupb23.Controls.Add(Me.Groupb24)
        Me.Groupb23.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb23.Location = New System.Drawing.Point(4, 60)
        Me.Groupb23.Name = "Groupb23"
        Me.Groupb23.Size = New System.Drawing.Size(809, 456)
        Me.Groupb23.TabIndex = 139
        Me.Groupb23.TabStop = False
        Me.Groupb23.Text = "Instalaciones de traslado por bajantes (artículo 2.2)"
        Me.Groupb24.BackColor = System.Drawing.Color.White
        Me.Groupb24.BorderColor = System.Drawing.Color.Black
        Me.Groupb24.Controls.Add(Me.Ctrl_imagen_P12_01)
        Me.Groupb24.Controls.Add(Me.TPanel_P12_01)
        Me.Groupb24.Controls.Add(Me.TPanel_P12_02)
        Me.Groupb24.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb24.Location = New System.Drawing.Point(4, 22)
        Me.Groupb24.Name = "Groupb24"
        Me.Groupb24.Size = New System.Drawing.Size(801, 430)
        Me.Groupb24.TabIndex = 167
        Me.Groupb24.TabStop = False
        Me.Groupb24.Text = "Condiciones particulares de las compuertas de vertido (artículo 2.2.3)"
        Me.Ctrl_imagen_P12_01.BordeEstilo = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ctrl_imagen_P12_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ctrl_imagen_P12_01.Imagen = CType(resources.GetObject("Ctrl_imagen_P12_01.Imagen"), System.Drawing.Image)
        Me.Ctrl_imagen_P12_01.Location = New System.Drawing.Point(418, 274)
        Me.Ctrl_imagen_P12_01.Modo_de_visualizacion_de_la_imagen = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ctrl_imagen_P12_01.Name = "Ctrl_imagen_P12_01"
        Me.Ctrl_imagen_P12_01.Size = New System.Drawing.Size(378, 151)
        Me.Ctrl_imagen_P12_01.TabIndex = 191
        Me.Ctrl_imagen_P12_01.Titulo = "Figura 2.3 Zona de acabado impermeable y lavable"
        Me.Ctrl_imagen_P12_01.ToolTip_mensaje = "Pulsa para ver la imagen"
        Me.TPanel_P12_01.Alto_fijo = 241
        Me.TPanel_P12_01.Ancho_fijo = 379
        Me.TPanel_P12_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P12_01.Controls.Add(Me.Groupb251)
        Me.TPanel_P12_01.DATO10 = Nothing
        Me.TPanel_P12_01.DATO11 = Nothing
        Me.TPanel_P12_01.DATO11a = Nothing
        Me.TPanel_P12_01.DATO12 = Nothing
        Me.TPanel_P12_01.DATO3 = Nothing
        Me.TPanel_P12_01.DATO8 = Nothing
        Me.TPanel_P12_01.DATO9 = Nothing
        Me.TPanel_P12_01.Location = New System.Drawing.Point(5, 28)
        Me.TPanel_P12_01.Name = "TPanel_P12_01"
        Me.TPanel_P12_01.Size = New System.Drawing.Size(379, 241)
        Me.TPanel_P12_01.TabIndex = 184
        Me.Groupb251.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb251.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb251.Controls.Add(Me.TPanel_P12_01_02)
        Me.Groupb251.Controls.Add(Me.TPanel_P12_01_01)
        Me.Groupb251.Controls.Add(Me.Ckb_P12_02)
        Me.Groupb251.Controls.Add(Me.Ckb_P12_01)
        Me.Groupb251.Controls.Add(Me.Label233)
        Me.Groupb251.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb251.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb251.Name = "Groupb251"
        Me.Groupb251.Size = New System.Drawing.Size(381, 250)
        Me.Groupb251.TabIndex = 166
        Me.Groupb251.TabStop = False
        Me.Groupb251.Text = Nothing
        Me.TPanel_P12_01_02.Alto_fijo = 91
        Me.TPanel_P12_01_02.Ancho_fijo = 355
        Me.TPanel_P12_01_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P12_01_02.Controls.Add(Me.Groupb263)
        Me.TPanel_P12_01_02.DATO10 = Nothing
        Me.TPanel_P12_01_02.DATO11 = Nothing
        Me.TPanel_P12_01_02.DATO11a = Nothing
        Me.TPanel_P12_01_02.DATO12 = Nothing
        Me.TPanel_P12_01_02.DATO3 = Nothing
        Me.TPanel_P12_01_02.DATO8 = Nothing
        Me.TPanel_P12_01_02.DATO9 = Nothing
        Me.TPanel_P12_01_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P12_01_02.Location = New System.Drawing.Point(20, 154)
        Me.TPanel_P12_01_02.Name = "TPanel_P12_01_02"
        Me.TPanel_P12_01_02.Size = New System.Drawing.Size(355, 91)
        Me.TPanel_P12_01_02.TabIndex = 178
        Me.TPanel_P12_01_02.Visible = False
        Me.Groupb263.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb263.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb263.Controls.Add(Me.Control_advertencia_P12_02)
        Me.Groupb263.Controls.Add(Me.Label236)
        Me.Groupb263.Controls.Add(Me.Radio_P12_02_Si)
        Me.Groupb263.Controls.Add(Me.Radio_P12_02_No)
        Me.Groupb263.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb263.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb263.Name = "Groupb263"
        Me.Groupb263.Size = New System.Drawing.Size(357, 100)
        Me.Groupb263.TabIndex = 166
        Me.Groupb263.TabStop = False
        Me.Groupb263.Text = Nothing
        Me.Control_advertencia_P12_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P12_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P12_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P12_02.Location = New System.Drawing.Point(326, 70)
        Me.Control_advertencia_P12_02.mensaxe = "ADVERTENCIA: ""La grava debe cumplir las condiciones""."
        Me.Control_advertencia_P12_02.Name = "Control_advertencia_P12_02"
        Me.Control_advertencia_P12_02.Size = New System.Drawing.Size(25, 25)
        Me.Control_advertencia_P12_02.TabIndex = 87
        Me.Control_advertencia_P12_02.Visible = False
        Me.Label236.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label236.Location = New System.Drawing.Point(8, 12)
        Me.Label236.Name = "Label236"
        Me.Label236.Size = New System.Drawing.Size(342, 44)
        Me.Label236.TabIndex = 73
        Me.Label236.Text = "¿Las compuertas rectangulares tendrán unas dimensiones comprendidas entre 300x300" & _
            " y 350x350 mm? (apartado 2.2.3.5)"
        Me.Radio_P12_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P12_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P12_02_Si.Checked = True
        Me.Radio_P12_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P12_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P12_02_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P12_02_Si.Name = "Radio_P12_02_Si"
        Me.Radio_P12_02_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P12_02_Si.TabIndex = 0
        Me.Radio_P12_02_Si.TabStop = True
        Me.Radio_P12_02_Si.Tag = "1"
        Me.Radio_P12_02_Si.Text = "Si"
        Me.Radio_P12_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P12_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P12_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P12_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P12_02_No.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P12_02_No.Name = "Radio_P12_02_No"
        Me.Radio_P12_02_No.sAdvertencia = "Control_advertencia_P12_02"
        Me.Radio_P12_02_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P12_02_No.TabIndex = 1
        Me.Radio_P12_02_No.Tag = "2"
        Me.Radio_P12_02_No.Text = "No"
        Me.TPanel_P12_01_01.Alto_fijo = 77
        Me.TPanel_P12_01_01.Ancho_fijo = 355
        Me.TPanel_P12_01_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P12_01_01.Controls.Add(Me.Groupb253)
        Me.TPanel_P12_01_01.DATO10 = Nothing
        Me.TPanel_P12_01_01.DATO11 = Nothing
        Me.TPanel_P12_01_01.DATO11a = Nothing
        Me.TPanel_P12_01_01.DATO12 = Nothing
        Me.TPanel_P12_01_01.DATO3 = Nothing
        Me.TPanel_P12_01_01.DATO8 = Nothing
        Me.TPanel_P12_01_01.DATO9 = Nothing
        Me.TPanel_P12_01_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P12_01_01.Location = New System.Drawing.Point(20, 52)
        Me.TPanel_P12_01_01.Name = "TPanel_P12_01_01"
        Me.TPanel_P12_01_01.Size = New System.Drawing.Size(355, 77)
        Me.TPanel_P12_01_01.TabIndex = 177
        Me.TPanel_P12_01_01.Visible = False
        Me.Groupb253.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb253.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb253.Controls.Add(Me.Control_advertencia_P12_01)
        Me.Groupb253.Controls.Add(Me.Label235)
        Me.Groupb253.Controls.Add(Me.Radio_P12_01_Si)
        Me.Groupb253.Controls.Add(Me.Radio_P12_01_No)
        Me.Groupb253.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb253.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb253.Name = "Groupb253"
        Me.Groupb253.Size = New System.Drawing.Size(357, 86)
        Me.Groupb253.TabIndex = 166
        Me.Groupb253.TabStop = False
        Me.Groupb253.Text = Nothing
        Me.Control_advertencia_P12_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P12_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P12_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P12_01.Location = New System.Drawing.Point(326, 56)
        Me.Control_advertencia_P12_01.mensaxe = "ADVERTENCIA: ""La grava suelta sólo puede emplearse en cubiertas cuya pendiente s" & _
            "ea menor que el 5 %""."
        Me.Control_advertencia_P12_01.Name = "Control_advertencia_P12_01"
        Me.Control_advertencia_P12_01.Size = New System.Drawing.Size(25, 25)
        Me.Control_advertencia_P12_01.TabIndex = 87
        Me.Control_advertencia_P12_01.Visible = False
        Me.Label235.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label235.Location = New System.Drawing.Point(8, 12)
        Me.Label235.Name = "Label235"
        Me.Label235.Size = New System.Drawing.Size(332, 30)
        Me.Label235.TabIndex = 73
        Me.Label235.Text = "¿Las compuertas circulares tendrán un diámetro comprendido entre 300 y 350 mm? (a" & _
            "partado 2.2.3.5)"
        Me.Radio_P12_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P12_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P12_01_Si.Checked = True
        Me.Radio_P12_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P12_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P12_01_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P12_01_Si.Name = "Radio_P12_01_Si"
        Me.Radio_P12_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P12_01_Si.TabIndex = 0
        Me.Radio_P12_01_Si.TabStop = True
        Me.Radio_P12_01_Si.Tag = "1"
        Me.Radio_P12_01_Si.Text = "Si"
        Me.Radio_P12_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P12_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P12_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P12_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P12_01_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P12_01_No.Name = "Radio_P12_01_No"
        Me.Radio_P12_01_No.sAdvertencia = "Control_advertencia_P12_01"
        Me.Radio_P12_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P12_01_No.TabIndex = 1
        Me.Radio_P12_01_No.Tag = "2"
        Me.Radio_P12_01_No.Text = "No"
        Me.Ckb_P12_02.Location = New System.Drawing.Point(16, 134)
        Me.Ckb_P12_02.Name = "Ckb_P12_02"
        Me.Ckb_P12_02.Size = New System.Drawing.Size(320, 20)
        Me.Ckb_P12_02.TabIndex = 176
        Me.Ckb_P12_02.Tag = "1"
        Me.Ckb_P12_02.Text = "Rectangulares"
        Me.Ckb_P12_01.Location = New System.Drawing.Point(16, 32)
        Me.Ckb_P12_01.Name = "Ckb_P12_01"
        Me.Ckb_P12_01.Size = New System.Drawing.Size(330, 20)
        Me.Ckb_P12_01.TabIndex = 175
        Me.Ckb_P12_01.Tag = "1"
        Me.Ckb_P12_01.Text = "Circulares"
        Me.Label233.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label233.Location = New System.Drawing.Point(8, 12)
        Me.Label233.Name = "Label233"
        Me.Label233.Size = New System.Drawing.Size(342, 16)
        Me.Label233.TabIndex = 73
        Me.Label233.Text = "¿Cómo son las compuertas?"
        Me.TPanel_P12_02.Alto_fijo = 151
        Me.TPanel_P12_02.Ancho_fijo = 379
        Me.TPanel_P12_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P12_02.Controls.Add(Me.Groupb30)
        Me.TPanel_P12_02.DATO10 = Nothing
        Me.TPanel_P12_02.DATO11 = Nothing
        Me.TPanel_P12_02.DATO11a = Nothing
        Me.TPanel_P12_02.DATO12 = Nothing
        Me.TPanel_P12_02.DATO3 = Nothing
        Me.TPanel_P12_02.DATO8 = Nothing
        Me.TPanel_P12_02.DATO9 = Nothing
        Me.TPanel_P12_02.Location = New System.Drawing.Point(5, 274)
        Me.TPanel_P12_02.Name = "TPanel_P12_02"
        Me.TPanel_P12_02.Size = New System.Drawing.Size(379, 151)
        Me.TPanel_P12_02.TabIndex = 179
        Me.Groupb30.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb30.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb30.Controls.Add(Me.Radio_P12_03_Si)
        Me.Groupb30.Controls.Add(Me.Radio_P12_03_No)
        Me.Groupb30.Controls.Add(Me.Control_advertencia_P12_03)
        Me.Groupb30.Controls.Add(Me.Label38)
        Me.Groupb30.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb30.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb30.Name = "Groupb30"
        Me.Groupb30.Size = New System.Drawing.Size(380, 160)
        Me.Groupb30.TabIndex = 166
        Me.Groupb30.TabStop = False
        Me.Groupb30.Text = Nothing
        Me.Radio_P12_03_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P12_03_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P12_03_Si.Checked = True
        Me.Radio_P12_03_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P12_03_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P12_03_Si.Location = New System.Drawing.Point(16, 120)
        Me.Radio_P12_03_Si.Name = "Radio_P12_03_Si"
        Me.Radio_P12_03_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P12_03_Si.TabIndex = 0
        Me.Radio_P12_03_Si.TabStop = True
        Me.Radio_P12_03_Si.Tag = "1"
        Me.Radio_P12_03_Si.Text = "Si"
        Me.Radio_P12_03_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P12_03_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P12_03_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P12_03_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P12_03_No.Location = New System.Drawing.Point(16, 136)
        Me.Radio_P12_03_No.Name = "Radio_P12_03_No"
        Me.Radio_P12_03_No.sAdvertencia = "Control_advertencia_P12_03"
        Me.Radio_P12_03_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P12_03_No.TabIndex = 1
        Me.Radio_P12_03_No.Tag = "2"
        Me.Radio_P12_03_No.Text = "No"
        Me.Control_advertencia_P12_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P12_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P12_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P12_03.Location = New System.Drawing.Point(352, 132)
        Me.Control_advertencia_P12_03.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones""."
        Me.Control_advertencia_P12_03.Name = "Control_advertencia_P12_03"
        Me.Control_advertencia_P12_03.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P12_03.TabIndex = 74
        Me.Control_advertencia_P12_03.Visible = False
        Me.Label38.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(8, 12)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(356, 58)
        Me.Label38.TabIndex = 73
        Me.Label38.Text = "¿La zona situada alrededor de la compuerta y el suelo adyacente se revestirá con " & _
            "un acabado impermeable que sea fácilmente lavable, de acuerdo con la figura 2.3? " & _
            "(apartado 2.2.3.5)"
        Me.Panel_DB_HS2_13.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS2_13.Controls.Add(Me.Label32)
        Me.Panel_DB_HS2_13.Controls.Add(Me.Groupb25)
        Me.Panel_DB_HS2_13.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS2_13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS2_13.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS2_13.Name = "Panel_DB_HS2_13"
        Me.Panel_DB_HS2_13.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS2_13.TabIndex = 510
        Me.Label32.BackColor = System.Drawing.Color.White
        Me.Label32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label32.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.Black
        Me.Label32.Location = New System.Drawing.Point(5, 8)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(807, 40)
        Me.Label32.TabIndex = 128
        Me.Label32.Text = "Diseño y dimensionado (artículo 2). Sección HS 2 Recogida y evacuación de residuo" & _
            "s"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Groupb25.BackColor = System.Drawing.Color.White
        Me.Groupb25.BorderColor = System.Drawing.Color.Black
        Me.Groupb25.Controls.Add(Me.Groupb26)
        Me.Groupb25.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb25.Location = New System.Drawing.Point(4, 60)
        Me.Groupb25.Name = "Groupb25"
        Me.Groupb25.Size = New System.Drawing.Size(809, 456)
        Me.Groupb25.TabIndex = 139
        Me.Groupb25.TabStop = False
        Me.Groupb25.Text = "Instalaciones de traslado por bajantes (artículo 2.2)"
        Me.Groupb26.BackColor = System.Drawing.Color.White
        Me.Groupb26.BorderColor = System.Drawing.Color.Black
        Me.Groupb26.Controls.Add(Me.TPanel_P13_02)
        Me.Groupb26.Controls.Add(Me.TPanel_P13_01)
        Me.Groupb26.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb26.Location = New System.Drawing.Point(4, 22)
        Me.Groupb26.Name = "Groupb26"
        Me.Groupb26.Size = New System.Drawing.Size(801, 430)
        Me.Groupb26.TabIndex = 167
        Me.Groupb26.TabStop = False
        Me.Groupb26.Text = "Condiciones particulares de las estaciones de carga de los sistemas neumáticos (ar" & _
            "tículo 2.2.4)"
        Me.TPanel_P13_02.Alto_fijo = 241
        Me.TPanel_P13_02.Ancho_fijo = 379
        Me.TPanel_P13_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P13_02.Controls.Add(Me.Groupb27)
        Me.TPanel_P13_02.DATO10 = Nothing
        Me.TPanel_P13_02.DATO11 = Nothing
        Me.TPanel_P13_02.DATO11a = Nothing
        Me.TPanel_P13_02.DATO12 = Nothing
        Me.TPanel_P13_02.DATO3 = Nothing
        Me.TPanel_P13_02.DATO8 = Nothing
        Me.TPanel_P13_02.DATO9 = Nothing
        Me.TPanel_P13_02.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P13_02.Location = New System.Drawing.Point(5, 154)
        Me.TPanel_P13_02.Name = "TPanel_P13_02"
        Me.TPanel_P13_02.Size = New System.Drawing.Size(379, 241)
        Me.TPanel_P13_02.TabIndex = 183
        Me.Groupb27.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb27.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb27.Controls.Add(Me.Label46)
        Me.Groupb27.Controls.Add(Me.Label47)
        Me.Groupb27.Controls.Add(Me.Label35)
        Me.Groupb27.Controls.Add(Me.Label42)
        Me.Groupb27.Controls.Add(Me.Label43)
        Me.Groupb27.Controls.Add(Me.Label45)
        Me.Groupb27.Controls.Add(Me.Label36)
        Me.Groupb27.Controls.Add(Me.Label37)
        Me.Groupb27.Controls.Add(Me.Label39)
        Me.Groupb27.Controls.Add(Me.Label40)
        Me.Groupb27.Controls.Add(Me.Radio_P13_02_Si)
        Me.Groupb27.Controls.Add(Me.Radio_P13_02_No)
        Me.Groupb27.Controls.Add(Me.Control_advertencia_P13_02)
        Me.Groupb27.Controls.Add(Me.Label41)
        Me.Groupb27.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb27.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb27.Name = "Groupb27"
        Me.Groupb27.Size = New System.Drawing.Size(380, 250)
        Me.Groupb27.TabIndex = 166
        Me.Groupb27.TabStop = False
        Me.Groupb27.Text = Nothing
        Me.Label46.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(28, 180)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(346, 26)
        Me.Label46.TabIndex = 109
        Me.Label46.Text = "contará al menos con una toma de agua dotada de válvula de cierre y un desagüe an" & _
            "timúridos"
        Me.Label47.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(12, 180)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(16, 16)
        Me.Label47.TabIndex = 108
        Me.Label47.Text = "e)"
        Me.Label35.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label35.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(26, 136)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(348, 42)
        Me.Label35.TabIndex = 107
        Me.Label35.Text = "el revestimiento de las paredes y el suelo será impermeable y fácil de limpiar y e" & _
            "l de aquel último debe ser además antideslizante; los encuentros entre las pared" & _
            "es y el suelo deben ser redondeados;"
        Me.Label42.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label42.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(12, 136)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(16, 16)
        Me.Label42.TabIndex = 106
        Me.Label42.Text = "d)"
        Me.Label43.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label43.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(28, 118)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(346, 16)
        Me.Label43.TabIndex = 105
        Me.Label43.Text = "se dispondrá de una puerta de acceso batiente hacia fuera;"
        Me.Label45.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label45.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(12, 118)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(16, 16)
        Me.Label45.TabIndex = 104
        Me.Label45.Text = "c)"
        Me.Label36.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(26, 74)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(348, 42)
        Me.Label36.TabIndex = 103
        Me.Label36.Text = "se dispondrá de una iluminación artificial que proporcione 100 lux como mínimo a u" & _
            "na altura respecto del suelo de 1 m y de una base de enchufe fija 16A 2p+T según" & _
            " UNE 20.315:1994;"
        Me.Label37.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(12, 74)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(16, 16)
        Me.Label37.TabIndex = 102
        Me.Label37.Text = "b)"
        Me.Label39.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(28, 46)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(346, 26)
        Me.Label39.TabIndex = 101
        Me.Label39.Text = "los cerramientos se dimensionan para una depresión de 2,95 kPa como mínimo;"
        Me.Label40.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(12, 46)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(16, 16)
        Me.Label40.TabIndex = 100
        Me.Label40.Text = "a)"
        Me.Radio_P13_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P13_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P13_02_Si.Checked = True
        Me.Radio_P13_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P13_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P13_02_Si.Location = New System.Drawing.Point(16, 210)
        Me.Radio_P13_02_Si.Name = "Radio_P13_02_Si"
        Me.Radio_P13_02_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P13_02_Si.TabIndex = 0
        Me.Radio_P13_02_Si.TabStop = True
        Me.Radio_P13_02_Si.Tag = "1"
        Me.Radio_P13_02_Si.Text = "Si"
        Me.Radio_P13_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P13_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P13_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P13_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P13_02_No.Location = New System.Drawing.Point(16, 226)
        Me.Radio_P13_02_No.Name = "Radio_P13_02_No"
        Me.Radio_P13_02_No.sAdvertencia = "Control_advertencia_P13_02"
        Me.Radio_P13_02_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P13_02_No.TabIndex = 1
        Me.Radio_P13_02_No.Tag = "2"
        Me.Radio_P13_02_No.Text = "No"
        Me.Control_advertencia_P13_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P13_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P13_02.Cursor = System.Windows.Forms.Cursors.Hand
    End Sub

End Class
