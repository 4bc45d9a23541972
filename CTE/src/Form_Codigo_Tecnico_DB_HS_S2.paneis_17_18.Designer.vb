Partial Public Class Form_Codigo_Tecnico_DB_HS_S2
    Inherits formulario_resx.form_resx

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_Codigo_Tecnico_DB_HS_S2))
        '
        'Radio_P16_02_Si
        '
        Me.Radio_P16_02_Si.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P16_02_Si.Name = "Radio_P16_02_Si"
        Me.Radio_P16_02_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P16_02_Si.sPanel = "TPanel_P14_01"
        Me.Radio_P16_02_Si.TabIndex = 0
        Me.Radio_P16_02_Si.TabStop = True
        Me.Radio_P16_02_Si.Tag = "1"
        Me.Radio_P16_02_Si.Text = "Si"
        '
        'Radio_P16_02_No
        '
        Me.Radio_P16_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P16_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P16_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P16_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P16_02_No.Location = New System.Drawing.Point(16, 92)
        Me.Radio_P16_02_No.Name = "Radio_P16_02_No"
        Me.Radio_P16_02_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P16_02_No.sPanel = "TPanel_P14_02"
        Me.Radio_P16_02_No.TabIndex = 1
        Me.Radio_P16_02_No.Tag = "2"
        Me.Radio_P16_02_No.Text = "No"
        '
        'Label53
        '
        Me.Label53.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(8, 12)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(342, 60)
        Me.Label53.TabIndex = 73
        Me.Label53.Text = "¿En los espacios de almacenamiento, el acabado de la superficie de cualquier ele" & _
            "mento que esté situado a menos de 30 cm de los límites del espacio de almacenami" & _
            "ento será impermeable y fácilmente lavable? (apartado 2.3.7)"
        '
        'Panel_DB_HS2_17
        '
        Me.Panel_DB_HS2_17.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS2_17.Controls.Add(Me.Label54)
        Me.Panel_DB_HS2_17.Controls.Add(Me.Groupb36)
        Me.Panel_DB_HS2_17.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS2_17.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS2_17.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS2_17.Name = "Panel_DB_HS2_17"
        Me.Panel_DB_HS2_17.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS2_17.TabIndex = 513
        '
        'Label54
        '
        Me.Label54.BackColor = System.Drawing.Color.White
        Me.Label54.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label54.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.ForeColor = System.Drawing.Color.Black
        Me.Label54.Location = New System.Drawing.Point(5, 8)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(807, 40)
        Me.Label54.TabIndex = 128
        Me.Label54.Text = "Mantenimiento y conservación (artículo 3). Sección HS 2 Recogida y evacuación de " & _
            "residuos"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb36
        '
        Me.Groupb36.BackColor = System.Drawing.Color.White
        Me.Groupb36.BorderColor = System.Drawing.Color.Black
        Me.Groupb36.Controls.Add(Me.TPanel_P17_04)
        Me.Groupb36.Controls.Add(Me.TPanel_P17_01)
        Me.Groupb36.Controls.Add(Me.TransPanel3)
        Me.Groupb36.Controls.Add(Me.TransPanel4)
        Me.Groupb36.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb36.Location = New System.Drawing.Point(4, 60)
        Me.Groupb36.Name = "Groupb36"
        Me.Groupb36.Size = New System.Drawing.Size(809, 456)
        Me.Groupb36.TabIndex = 139
        Me.Groupb36.TabStop = False
        Me.Groupb36.Text = "Almacén de contenedores de edificio (artículo 3.1)"
        '
        'TPanel_P17_04
        '
        Me.TPanel_P17_04.Alto_fijo = 299
        Me.TPanel_P17_04.Ancho_fijo = 378
        Me.TPanel_P17_04.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P17_04.Controls.Add(Me.Ctrl_imagen_P17_01)
        Me.TPanel_P17_04.DATO10 = Nothing
        Me.TPanel_P17_04.DATO11 = Nothing
        Me.TPanel_P17_04.DATO11a = Nothing
        Me.TPanel_P17_04.DATO12 = Nothing
        Me.TPanel_P17_04.DATO3 = Nothing
        Me.TPanel_P17_04.DATO8 = Nothing
        Me.TPanel_P17_04.DATO9 = Nothing
        Me.TPanel_P17_04.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P17_04.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TPanel_P17_04.Location = New System.Drawing.Point(422, 28)
        Me.TPanel_P17_04.Name = "TPanel_P17_04"
        Me.TPanel_P17_04.Size = New System.Drawing.Size(378, 299)
        Me.TPanel_P17_04.TabIndex = 195
        '
        'Ctrl_imagen_P17_01
        '
        Me.Ctrl_imagen_P17_01.BackColor = System.Drawing.Color.White
        Me.Ctrl_imagen_P17_01.BordeEstilo = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ctrl_imagen_P17_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ctrl_imagen_P17_01.Imagen = CType(resources.GetObject("Ctrl_imagen_P17_01.Imagen"), System.Drawing.Image)
        Me.Ctrl_imagen_P17_01.Location = New System.Drawing.Point(0, 0)
        Me.Ctrl_imagen_P17_01.Modo_de_visualizacion_de_la_imagen = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ctrl_imagen_P17_01.Name = "Ctrl_imagen_P17_01"
        Me.Ctrl_imagen_P17_01.Size = New System.Drawing.Size(378, 299)
        Me.Ctrl_imagen_P17_01.TabIndex = 193
        Me.Ctrl_imagen_P17_01.Titulo = "Tabla 3.1 Operaciones de mantenimiento"
        Me.Ctrl_imagen_P17_01.ToolTip_mensaje = "Pulsa para ver la imagen"
        '
        'TPanel_P17_01
        '
        Me.TPanel_P17_01.Alto_fijo = 91
        Me.TPanel_P17_01.Ancho_fijo = 379
        Me.TPanel_P17_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P17_01.Controls.Add(Me.Groupb40)
        Me.TPanel_P17_01.DATO10 = Nothing
        Me.TPanel_P17_01.DATO11 = Nothing
        Me.TPanel_P17_01.DATO11a = Nothing
        Me.TPanel_P17_01.DATO12 = Nothing
        Me.TPanel_P17_01.DATO3 = Nothing
        Me.TPanel_P17_01.DATO8 = Nothing
        Me.TPanel_P17_01.DATO9 = Nothing
        Me.TPanel_P17_01.Location = New System.Drawing.Point(9, 28)
        Me.TPanel_P17_01.Name = "TPanel_P17_01"
        Me.TPanel_P17_01.Size = New System.Drawing.Size(379, 91)
        Me.TPanel_P17_01.TabIndex = 179
        '
        'Groupb40
        '
        Me.Groupb40.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb40.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb40.Controls.Add(Me.Radio_P17_01_Si)
        Me.Groupb40.Controls.Add(Me.Radio_P17_01_No)
        Me.Groupb40.Controls.Add(Me.Control_advertencia_P17_01)
        Me.Groupb40.Controls.Add(Me.Label67)
        Me.Groupb40.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb40.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb40.Name = "Groupb40"
        Me.Groupb40.Size = New System.Drawing.Size(380, 100)
        Me.Groupb40.TabIndex = 166
        Me.Groupb40.TabStop = False
        Me.Groupb40.Text = Nothing
        '
        'Radio_P17_01_Si
        '
        Me.Radio_P17_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P17_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P17_01_Si.Checked = True
        Me.Radio_P17_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P17_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P17_01_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P17_01_Si.Name = "Radio_P17_01_Si"
        Me.Radio_P17_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P17_01_Si.TabIndex = 0
        Me.Radio_P17_01_Si.TabStop = True
        Me.Radio_P17_01_Si.Tag = "1"
        Me.Radio_P17_01_Si.Text = "Si"
        '
        'Radio_P17_01_No
        '
        Me.Radio_P17_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P17_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P17_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P17_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P17_01_No.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P17_01_No.Name = "Radio_P17_01_No"
        Me.Radio_P17_01_No.sAdvertencia = "Control_advertencia_P17_01"
        Me.Radio_P17_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P17_01_No.TabIndex = 1
        Me.Radio_P17_01_No.Tag = "2"
        Me.Radio_P17_01_No.Text = "No"
        '
        'Control_advertencia_P17_01
        '
        Me.Control_advertencia_P17_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P17_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P17_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P17_01.Location = New System.Drawing.Point(352, 72)
        Me.Control_advertencia_P17_01.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones""."
        Me.Control_advertencia_P17_01.Name = "Control_advertencia_P17_01"
        Me.Control_advertencia_P17_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P17_01.TabIndex = 74
        Me.Control_advertencia_P17_01.Visible = False
        '
        'Label67
        '
        Me.Label67.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.Location = New System.Drawing.Point(8, 12)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(356, 44)
        Me.Label67.TabIndex = 73
        Me.Label67.Text = "¿Se señalizarán correctamente los contenedores, según la fracción correspondiente" & _
            " y el almacén de contenedores? (apartado 3.1.1)"
        '
        'TransPanel3
        '
        Me.TransPanel3.Alto_fijo = 107
        Me.TransPanel3.Ancho_fijo = 379
        Me.TransPanel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TransPanel3.Controls.Add(Me.Groupb38)
        Me.TransPanel3.DATO10 = Nothing
        Me.TransPanel3.DATO11 = Nothing
        Me.TransPanel3.DATO11a = Nothing
        Me.TransPanel3.DATO12 = Nothing
        Me.TransPanel3.DATO3 = Nothing
        Me.TransPanel3.DATO8 = Nothing
        Me.TransPanel3.DATO9 = Nothing
        Me.TransPanel3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TransPanel3.Location = New System.Drawing.Point(9, 124)
        Me.TransPanel3.Name = "TransPanel3"
        Me.TransPanel3.Size = New System.Drawing.Size(379, 107)
        Me.TransPanel3.TabIndex = 183
        '
        'Groupb38
        '
        Me.Groupb38.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb38.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb38.Controls.Add(Me.Radio_P17_02_Si)
        Me.Groupb38.Controls.Add(Me.Radio_P17_02_No)
        Me.Groupb38.Controls.Add(Me.Control_advertencia_P17_02)
        Me.Groupb38.Controls.Add(Me.Label66)
        Me.Groupb38.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb38.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb38.Name = "Groupb38"
        Me.Groupb38.Size = New System.Drawing.Size(380, 116)
        Me.Groupb38.TabIndex = 166
        Me.Groupb38.TabStop = False
        Me.Groupb38.Text = Nothing
        '
        'Radio_P17_02_Si
        '
        Me.Radio_P17_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P17_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P17_02_Si.Checked = True
        Me.Radio_P17_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P17_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P17_02_Si.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P17_02_Si.Name = "Radio_P17_02_Si"
        Me.Radio_P17_02_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P17_02_Si.TabIndex = 0
        Me.Radio_P17_02_Si.TabStop = True
        Me.Radio_P17_02_Si.Tag = "1"
        Me.Radio_P17_02_Si.Text = "Si"
        '
        'Radio_P17_02_No
        '
        Me.Radio_P17_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P17_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P17_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P17_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P17_02_No.Location = New System.Drawing.Point(16, 92)
        Me.Radio_P17_02_No.Name = "Radio_P17_02_No"
        Me.Radio_P17_02_No.sAdvertencia = "Control_advertencia_P17_02"
        Me.Radio_P17_02_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P17_02_No.TabIndex = 1
        Me.Radio_P17_02_No.Tag = "2"
        Me.Radio_P17_02_No.Text = "No"
        '
        'Control_advertencia_P17_02
        '
        Me.Control_advertencia_P17_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P17_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P17_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P17_02.Location = New System.Drawing.Point(352, 88)
        Me.Control_advertencia_P17_02.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones""."
        Me.Control_advertencia_P17_02.Name = "Control_advertencia_P17_02"
        Me.Control_advertencia_P17_02.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P17_02.TabIndex = 74
        Me.Control_advertencia_P17_02.Visible = False
        '
        'Label66
        '
        Me.Label66.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.Location = New System.Drawing.Point(8, 12)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(342, 60)
        Me.Label66.TabIndex = 73
        Me.Label66.Text = "¿En el interior del almacén de contenedores se dispondrán en un soporte indeleble" & _
            ", junto con otras normas de uso y mantenimiento, instrucciones para que cada fra" & _
            "cción se vierta en el contenedor correspondiente? (apartado 3.1.1)"
        '
        'TransPanel4
        '
        Me.TransPanel4.Alto_fijo = 91
        Me.TransPanel4.Ancho_fijo = 379
        Me.TransPanel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TransPanel4.Controls.Add(Me.Groupb41)
        Me.TransPanel4.DATO10 = Nothing
        Me.TransPanel4.DATO11 = Nothing
        Me.TransPanel4.DATO11a = Nothing
        Me.TransPanel4.DATO12 = Nothing
        Me.TransPanel4.DATO3 = Nothing
        Me.TransPanel4.DATO8 = Nothing
        Me.TransPanel4.DATO9 = Nothing
        Me.TransPanel4.Location = New System.Drawing.Point(9, 236)
        Me.TransPanel4.Name = "TransPanel4"
        Me.TransPanel4.Size = New System.Drawing.Size(379, 91)
        Me.TransPanel4.TabIndex = 184
        '
        'Groupb41
        '
        Me.Groupb41.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb41.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb41.Controls.Add(Me.Radio_P17_03_Si)
        Me.Groupb41.Controls.Add(Me.Radio_P17_03_No)
        Me.Groupb41.Controls.Add(Me.Control_advertencia_P17_03)
        Me.Groupb41.Controls.Add(Me.Label55)
        Me.Groupb41.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb41.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb41.Name = "Groupb41"
        Me.Groupb41.Size = New System.Drawing.Size(380, 100)
        Me.Groupb41.TabIndex = 166
        Me.Groupb41.TabStop = False
        Me.Groupb41.Text = Nothing
        '
        'Radio_P17_03_Si
        '
        Me.Radio_P17_03_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P17_03_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P17_03_Si.Checked = True
        Me.Radio_P17_03_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P17_03_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P17_03_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P17_03_Si.Name = "Radio_P17_03_Si"
        Me.Radio_P17_03_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P17_03_Si.TabIndex = 0
        Me.Radio_P17_03_Si.TabStop = True
        Me.Radio_P17_03_Si.Tag = "1"
        Me.Radio_P17_03_Si.Text = "Si"
        '
        'Radio_P17_03_No
        '
        Me.Radio_P17_03_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P17_03_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P17_03_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P17_03_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P17_03_No.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P17_03_No.Name = "Radio_P17_03_No"
        Me.Radio_P17_03_No.sAdvertencia = "Control_advertencia_P17_03"
        Me.Radio_P17_03_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P17_03_No.TabIndex = 1
        Me.Radio_P17_03_No.Tag = "2"
        Me.Radio_P17_03_No.Text = "No"
        '
        'Control_advertencia_P17_03
        '
        Me.Control_advertencia_P17_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P17_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P17_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P17_03.Location = New System.Drawing.Point(352, 72)
        Me.Control_advertencia_P17_03.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones""."
        Me.Control_advertencia_P17_03.Name = "Control_advertencia_P17_03"
        Me.Control_advertencia_P17_03.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P17_03.TabIndex = 74
        Me.Control_advertencia_P17_03.Visible = False
        '
        'Label55
        '
        Me.Label55.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(8, 12)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(342, 44)
        Me.Label55.TabIndex = 73
        Me.Label55.Text = "¿Se realizarán las operaciones de mantenimiento que, junto con su periodicidad, se" & _
            " incluyen en la tabla 3.1? (apartado 3.1.2)"
        '
        'Panel_DB_HS2_18
        '
        Me.Panel_DB_HS2_18.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS2_18.Controls.Add(Me.Label56)
        Me.Panel_DB_HS2_18.Controls.Add(Me.Groupb37)
        Me.Panel_DB_HS2_18.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS2_18.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS2_18.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS2_18.Name = "Panel_DB_HS2_18"
        Me.Panel_DB_HS2_18.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS2_18.TabIndex = 514
        '
        'Label56
        '
        Me.Label56.BackColor = System.Drawing.Color.White
        Me.Label56.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label56.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.ForeColor = System.Drawing.Color.Black
        Me.Label56.Location = New System.Drawing.Point(5, 8)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(807, 40)
        Me.Label56.TabIndex = 128
        Me.Label56.Text = "Mantenimiento y conservación (artículo 3). Sección HS 2 Recogida y evacuación de " & _
            "residuos"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb37
        '
        Me.Groupb37.BackColor = System.Drawing.Color.White
        Me.Groupb37.BorderColor = System.Drawing.Color.Black
        Me.Groupb37.Controls.Add(Me.TPanel_P18_04)
        Me.Groupb37.Controls.Add(Me.TPanel_P18_02)
        Me.Groupb37.Controls.Add(Me.TPanel_P18_01)
        Me.Groupb37.Controls.Add(Me.TPanel_P18_03)
        Me.Groupb37.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb37.Location = New System.Drawing.Point(4, 60)
        Me.Groupb37.Name = "Groupb37"
        Me.Groupb37.Size = New System.Drawing.Size(809, 456)
        Me.Groupb37.TabIndex = 139
        Me.Groupb37.TabStop = False
        Me.Groupb37.Text = "Instalaciones de traslado por bajantes (artículo 3.3)"
        '
        'TPanel_P18_04
        '
        Me.TPanel_P18_04.Alto_fijo = 359
        Me.TPanel_P18_04.Ancho_fijo = 378
        Me.TPanel_P18_04.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P18_04.Controls.Add(Me.Ctrl_imagen_P18_01)
        Me.TPanel_P18_04.DATO10 = Nothing
        Me.TPanel_P18_04.DATO11 = Nothing
        Me.TPanel_P18_04.DATO11a = Nothing
        Me.TPanel_P18_04.DATO12 = Nothing
        Me.TPanel_P18_04.DATO3 = Nothing
        Me.TPanel_P18_04.DATO8 = Nothing
        Me.TPanel_P18_04.DATO9 = Nothing
        Me.TPanel_P18_04.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P18_04.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TPanel_P18_04.Location = New System.Drawing.Point(422, 28)
        Me.TPanel_P18_04.Name = "TPanel_P18_04"
        Me.TPanel_P18_04.Size = New System.Drawing.Size(378, 359)
        Me.TPanel_P18_04.TabIndex = 196
        '
        'Ctrl_imagen_P18_01
        '
        Me.Ctrl_imagen_P18_01.BackColor = System.Drawing.Color.White
        Me.Ctrl_imagen_P18_01.BordeEstilo = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ctrl_imagen_P18_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ctrl_imagen_P18_01.Imagen = CType(resources.GetObject("Ctrl_imagen_P18_01.Imagen"), System.Drawing.Image)
        Me.Ctrl_imagen_P18_01.Location = New System.Drawing.Point(0, 0)
        Me.Ctrl_imagen_P18_01.Modo_de_visualizacion_de_la_imagen = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ctrl_imagen_P18_01.Name = "Ctrl_imagen_P18_01"
        Me.Ctrl_imagen_P18_01.Size = New System.Drawing.Size(378, 359)
        Me.Ctrl_imagen_P18_01.TabIndex = 193
        Me.Ctrl_imagen_P18_01.Titulo = "Tabla 3.2 Operaciones de mantenimiento"
        Me.Ctrl_imagen_P18_01.ToolTip_mensaje = "Pulsa para ver la imagen"
        '
        'TPanel_P18_02
        '
        Me.TPanel_P18_02.Alto_fijo = 181
        Me.TPanel_P18_02.Ancho_fijo = 379
        Me.TPanel_P18_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P18_02.Controls.Add(Me.Groupb43)
        Me.TPanel_P18_02.DATO10 = Nothing
        Me.TPanel_P18_02.DATO11 = Nothing
        Me.TPanel_P18_02.DATO11a = Nothing
        Me.TPanel_P18_02.DATO12 = Nothing
        Me.TPanel_P18_02.DATO3 = Nothing
        Me.TPanel_P18_02.DATO8 = Nothing
        Me.TPanel_P18_02.DATO9 = Nothing
        Me.TPanel_P18_02.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P18_02.Location = New System.Drawing.Point(9, 110)
        Me.TPanel_P18_02.Name = "TPanel_P18_02"
        Me.TPanel_P18_02.Size = New System.Drawing.Size(379, 181)
        Me.TPanel_P18_02.TabIndex = 186
        '
        'Groupb43
        '
        Me.Groupb43.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb43.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb43.Controls.Add(Me.Label62)
        Me.Groupb43.Controls.Add(Me.Label63)
        Me.Groupb43.Controls.Add(Me.Label64)
        Me.Groupb43.Controls.Add(Me.Label65)
        Me.Groupb43.Controls.Add(Me.Label68)
        Me.Groupb43.Controls.Add(Me.Label69)
        Me.Groupb43.Controls.Add(Me.Label70)
        Me.Groupb43.Controls.Add(Me.Label71)
        Me.Groupb43.Controls.Add(Me.Radio_P18_02_Si)
        Me.Groupb43.Controls.Add(Me.Radio_P18_02_No)
        Me.Groupb43.Controls.Add(Me.Control_advertencia_P18_02)
        Me.Groupb43.Controls.Add(Me.Label72)
        Me.Groupb43.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb43.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb43.Name = "Groupb43"
        Me.Groupb43.Size = New System.Drawing.Size(380, 190)
        Me.Groupb43.TabIndex = 166
        Me.Groupb43.TabStop = False
        Me.Groupb43.Text = Nothing
        '
        'Label62
        '
        Me.Label62.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label62.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.Location = New System.Drawing.Point(26, 120)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(348, 26)
        Me.Label62.TabIndex = 107
        Me.Label62.Text = "los objetos de cartón que no quepan por la compuerta deben introducirse troceados" & _
            " y no deben plegarse."
        '
        'Label63
        '
        Me.Label63.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label63.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.Location = New System.Drawing.Point(12, 120)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(16, 16)
        Me.Label63.TabIndex = 106
        Me.Label63.Text = "d)"
        '
        'Label64
        '
        Me.Label64.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label64.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.Location = New System.Drawing.Point(28, 92)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(346, 26)
        Me.Label64.TabIndex = 105
        Me.Label64.Text = "los envases ligeros y la materia orgánica deben verterse introducidos en envases " & _
            "cerrados;"
        '
        'Label65
        '
        Me.Label65.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label65.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.Location = New System.Drawing.Point(12, 92)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(16, 16)
        Me.Label65.TabIndex = 104
        Me.Label65.Text = "c)"
        '
        'Label68
        '
        Me.Label68.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.Location = New System.Drawing.Point(26, 64)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(348, 26)
        Me.Label68.TabIndex = 103
        Me.Label68.Text = "no se deben verter por ninguna compuerta residuos líquidos, objetos cortantes o p" & _
            "unzantes ni vidrio;"
        '
        'Label69
        '
        Me.Label69.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.Location = New System.Drawing.Point(12, 64)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(16, 16)
        Me.Label69.TabIndex = 102
        Me.Label69.Text = "b)"
        '
        'Label70
        '
        Me.Label70.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.Location = New System.Drawing.Point(28, 46)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(346, 16)
        Me.Label70.TabIndex = 101
        Me.Label70.Text = "cada fracción debe verterse en la compuerta correspondiente;"
        '
        'Label71
        '
        Me.Label71.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.Location = New System.Drawing.Point(12, 46)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(16, 16)
        Me.Label71.TabIndex = 100
        Me.Label71.Text = "a)"
        '
        'Radio_P18_02_Si
        '
        Me.Radio_P18_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P18_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P18_02_Si.Checked = True
        Me.Radio_P18_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P18_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P18_02_Si.Location = New System.Drawing.Point(16, 150)
        Me.Radio_P18_02_Si.Name = "Radio_P18_02_Si"
        Me.Radio_P18_02_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P18_02_Si.TabIndex = 0
        Me.Radio_P18_02_Si.TabStop = True
        Me.Radio_P18_02_Si.Tag = "1"
        Me.Radio_P18_02_Si.Text = "Si"
        '
        'Radio_P18_02_No
        '
        Me.Radio_P18_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P18_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P18_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P18_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P18_02_No.Location = New System.Drawing.Point(16, 166)
        Me.Radio_P18_02_No.Name = "Radio_P18_02_No"
        Me.Radio_P18_02_No.sAdvertencia = "Control_advertencia_P18_02"
        Me.Radio_P18_02_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P18_02_No.TabIndex = 1
        Me.Radio_P18_02_No.Tag = "2"
        Me.Radio_P18_02_No.Text = "No"
        '
        'Control_advertencia_P18_02
        '
        Me.Control_advertencia_P18_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P18_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P18_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P18_02.Location = New System.Drawing.Point(352, 162)
        Me.Control_advertencia_P18_02.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones""."
        Me.Control_advertencia_P18_02.Name = "Control_advertencia_P18_02"
        Me.Control_advertencia_P18_02.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P18_02.TabIndex = 74
        Me.Control_advertencia_P18_02.Visible = False
        '
        'Label72
        '
        Me.Label72.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.Location = New System.Drawing.Point(8, 12)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(342, 30)
        Me.Label72.TabIndex = 73
        Me.Label72.Text = "¿ En los recintos en los que estén situadas las compuertas se dispondrán, en un s" & _
            "oporte indeleble, junto a otras normas de uso y mantenimiento, las instrucciones" & _
            " siguientes:? (apartado 3.2.1)"
        '
        'TPanel_P18_01
        '
        Me.TPanel_P18_01.Alto_fijo = 77
        Me.TPanel_P18_01.Ancho_fijo = 379
        Me.TPanel_P18_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P18_01.Controls.Add(Me.Groupb42)
        Me.TPanel_P18_01.DATO10 = Nothing
        Me.TPanel_P18_01.DATO11 = Nothing
        Me.TPanel_P18_01.DATO11a = Nothing
        Me.TPanel_P18_01.DATO12 = Nothing
        Me.TPanel_P18_01.DATO3 = Nothing
        Me.TPanel_P18_01.DATO8 = Nothing
        Me.TPanel_P18_01.DATO9 = Nothing
        Me.TPanel_P18_01.Location = New System.Drawing.Point(9, 28)
        Me.TPanel_P18_01.Name = "TPanel_P18_01"
        Me.TPanel_P18_01.Size = New System.Drawing.Size(379, 77)
        Me.TPanel_P18_01.TabIndex = 179
        '
        'Groupb42
        '
        Me.Groupb42.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb42.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb42.Controls.Add(Me.Radio_P18_01_Si)
        Me.Groupb42.Controls.Add(Me.Radio_P18_01_No)
        Me.Groupb42.Controls.Add(Me.Control_advertencia_P18_01)
        Me.Groupb42.Controls.Add(Me.Label58)
        Me.Groupb42.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb42.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb42.Name = "Groupb42"
        Me.Groupb42.Size = New System.Drawing.Size(380, 86)
        Me.Groupb42.TabIndex = 166
        Me.Groupb42.TabStop = False
        Me.Groupb42.Text = Nothing
        '
        'Radio_P18_01_Si
        '
        Me.Radio_P18_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P18_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P18_01_Si.Checked = True
        Me.Radio_P18_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P18_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P18_01_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P18_01_Si.Name = "Radio_P18_01_Si"
        Me.Radio_P18_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P18_01_Si.TabIndex = 0
        Me.Radio_P18_01_Si.TabStop = True
        Me.Radio_P18_01_Si.Tag = "1"
        Me.Radio_P18_01_Si.Text = "Si"
        '
        'Radio_P18_01_No
        '
        Me.Radio_P18_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P18_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P18_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P18_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P18_01_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P18_01_No.Name = "Radio_P18_01_No"
        Me.Radio_P18_01_No.sAdvertencia = "Control_advertencia_P18_01"
        Me.Radio_P18_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P18_01_No.TabIndex = 1
        Me.Radio_P18_01_No.Tag = "2"
        Me.Radio_P18_01_No.Text = "No"
        '
        'Control_advertencia_P18_01
        '
        Me.Control_advertencia_P18_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P18_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P18_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P18_01.Location = New System.Drawing.Point(352, 58)
        Me.Control_advertencia_P18_01.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones""."
        Me.Control_advertencia_P18_01.Name = "Control_advertencia_P18_01"
        Me.Control_advertencia_P18_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P18_01.TabIndex = 74
        Me.Control_advertencia_P18_01.Visible = False
        '
        'Label58
        '
        Me.Label58.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(8, 12)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(336, 30)
        Me.Label58.TabIndex = 73
        Me.Label58.Text = "¿Las compuertas estarán correctamente señalizadas según la fracción correspondien" & _
            "te? (apartado 3.2.1)"
        '
        'TPanel_P18_03
        '
        Me.TPanel_P18_03.Alto_fijo = 91
        Me.TPanel_P18_03.Ancho_fijo = 379
        Me.TPanel_P18_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P18_03.Controls.Add(Me.Groupb44)
        Me.TPanel_P18_03.DATO10 = Nothing
        Me.TPanel_P18_03.DATO11 = Nothing
        Me.TPanel_P18_03.DATO11a = Nothing
        Me.TPanel_P18_03.DATO12 = Nothing
        Me.TPanel_P18_03.DATO3 = Nothing
        Me.TPanel_P18_03.DATO8 = Nothing
        Me.TPanel_P18_03.DATO9 = Nothing
        Me.TPanel_P18_03.Location = New System.Drawing.Point(9, 296)
        Me.TPanel_P18_03.Name = "TPanel_P18_03"
        Me.TPanel_P18_03.Size = New System.Drawing.Size(379, 91)
        Me.TPanel_P18_03.TabIndex = 184
        '
        'Groupb44
        '
        Me.Groupb44.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb44.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb44.Controls.Add(Me.Radio_P18_03_Si)
        Me.Groupb44.Controls.Add(Me.Radio_P18_03_No)
        Me.Groupb44.Controls.Add(Me.Control_advertencia_P18_03)
        Me.Groupb44.Controls.Add(Me.Label60)
        Me.Groupb44.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb44.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb44.Name = "Groupb44"
        Me.Groupb44.Size = New System.Drawing.Size(380, 100)
        Me.Groupb44.TabIndex = 166
        Me.Groupb44.TabStop = False
        Me.Groupb44.Text = Nothing
        '
        'Radio_P18_03_Si
        '
        Me.Radio_P18_03_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P18_03_Si.ButtonColor = System.Drawing.SystemColors.Control
    End Sub

End Class
