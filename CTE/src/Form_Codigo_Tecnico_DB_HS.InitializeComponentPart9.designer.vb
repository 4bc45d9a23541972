Partial Public Class Form_Codigo_Tecnico_DB_HS
    Inherits formulario_resx.form_resx

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()

        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_Codigo_Tecnico_DB_HS))

        '
        'Groupb66
        '
        Me.Groupb66.Location = New System.Drawing.Point(4, 60)
        Me.Groupb66.Name = "Groupb66"
        Me.Groupb66.Size = New System.Drawing.Size(809, 456)
        Me.Groupb66.TabIndex = 139
        Me.Groupb66.TabStop = False
        Me.Groupb66.Text = "Fachadas (artículo 2.3)"
        '
        'Groupb68
        '
        Me.Groupb68.BackColor = System.Drawing.Color.White
        Me.Groupb68.BorderColor = System.Drawing.Color.Black
        Me.Groupb68.Controls.Add(Me.Groupb69)
        Me.Groupb68.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb68.Location = New System.Drawing.Point(4, 22)
        Me.Groupb68.Name = "Groupb68"
        Me.Groupb68.Size = New System.Drawing.Size(801, 430)
        Me.Groupb68.TabIndex = 142
        Me.Groupb68.TabStop = False
        Me.Groupb68.Text = "Condiciones de los puntos singulares (artículo 2.3.3)"
        '
        'Groupb69
        '
        Me.Groupb69.BorderColor = System.Drawing.Color.Black
        Me.Groupb69.Controls.Add(Me.Control_advertencia_P06_01_01)
        Me.Groupb69.Controls.Add(Me.Label67)
        Me.Groupb69.Controls.Add(Me.Radio_P06_01_01_Si)
        Me.Groupb69.Controls.Add(Me.Radio_P06_01_01_No)
        Me.Groupb69.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb69.Location = New System.Drawing.Point(4, 20)
        Me.Groupb69.Name = "Groupb69"
        Me.Groupb69.Size = New System.Drawing.Size(380, 114)
        Me.Groupb69.TabIndex = 136
        Me.Groupb69.TabStop = False
        Me.Groupb69.Text = Nothing
        '
        'Control_advertencia_P06_01_01
        '
        Me.Control_advertencia_P06_01_01.BackColor = System.Drawing.Color.White
        Me.Control_advertencia_P06_01_01.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia_P06_01_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P06_01_01.Location = New System.Drawing.Point(350, 84)
        Me.Control_advertencia_P06_01_01.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones de la pregunta""."
        Me.Control_advertencia_P06_01_01.Name = "Control_advertencia_P06_01_01"
        Me.Control_advertencia_P06_01_01.Size = New System.Drawing.Size(25, 25)
        Me.Control_advertencia_P06_01_01.TabIndex = 88
        Me.Control_advertencia_P06_01_01.Visible = False
        '
        'Label67
        '
        Me.Label67.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.Location = New System.Drawing.Point(8, 12)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(354, 60)
        Me.Label67.TabIndex = 0
        Me.Label67.Text = "¿Se respetarán las condiciones de disposición de bandas de refuerzo y de terminac" & _
            "ión, así como las de continuidad o discontinuidad relativas al sistema de imperm" & _
            "eabilización que se emplee?"
        '
        'Radio_P06_01_01_Si
        '
        Me.Radio_P06_01_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P06_01_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P06_01_01_Si.Checked = True
        Me.Radio_P06_01_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P06_01_01_Si.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P06_01_01_Si.Name = "Radio_P06_01_01_Si"
        Me.Radio_P06_01_01_Si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P06_01_01_Si.TabIndex = 3
        Me.Radio_P06_01_01_Si.TabStop = True
        Me.Radio_P06_01_01_Si.Tag = "1"
        Me.Radio_P06_01_01_Si.Text = "Si"
        '
        'Radio_P06_01_01_No
        '
        Me.Radio_P06_01_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P06_01_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P06_01_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P06_01_01_No.Location = New System.Drawing.Point(16, 92)
        Me.Radio_P06_01_01_No.Name = "Radio_P06_01_01_No"
        Me.Radio_P06_01_01_No.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P06_01_01_No.TabIndex = 2
        Me.Radio_P06_01_01_No.Tag = "2"
        Me.Radio_P06_01_01_No.Text = "No"
        '
        'Panel_DB_HS_06_02
        '
        Me.Panel_DB_HS_06_02.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS_06_02.Controls.Add(Me.Label68)
        Me.Panel_DB_HS_06_02.Controls.Add(Me.Groupb70)
        Me.Panel_DB_HS_06_02.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS_06_02.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS_06_02.Name = "Panel_DB_HS_06_02"
        Me.Panel_DB_HS_06_02.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS_06_02.TabIndex = 411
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
        Me.Label68.TabIndex = 128
        Me.Label68.Text = "Diseño (artículo 2). Sección HS 1 Protección frente a la humedad"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb70
        '
        Me.Groupb70.BackColor = System.Drawing.Color.White
        Me.Groupb70.BorderColor = System.Drawing.Color.Black
        Me.Groupb70.Controls.Add(Me.Groupb71)
        Me.Groupb70.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb70.Location = New System.Drawing.Point(4, 60)
        Me.Groupb70.Name = "Groupb70"
        Me.Groupb70.Size = New System.Drawing.Size(809, 456)
        Me.Groupb70.TabIndex = 139
        Me.Groupb70.TabStop = False
        Me.Groupb70.Text = "Fachadas (artículo 2.3)"
        '
        'Groupb71
        '
        Me.Groupb71.BackColor = System.Drawing.Color.White
        Me.Groupb71.BorderColor = System.Drawing.Color.Black
        Me.Groupb71.Controls.Add(Me.Groupb72)
        Me.Groupb71.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb71.Location = New System.Drawing.Point(4, 22)
        Me.Groupb71.Name = "Groupb71"
        Me.Groupb71.Size = New System.Drawing.Size(801, 430)
        Me.Groupb71.TabIndex = 142
        Me.Groupb71.TabStop = False
        Me.Groupb71.Text = "Condiciones de los puntos singulares (artículo 2.3.3)"
        '
        'Groupb72
        '
        Me.Groupb72.BorderColor = System.Drawing.Color.Black
        Me.Groupb72.Controls.Add(Me.TPanel_P06_02_03)
        Me.Groupb72.Controls.Add(Me.TPanel_P06_02_02)
        Me.Groupb72.Controls.Add(Me.TPanel_P06_02_01)
        Me.Groupb72.Controls.Add(Me.Groupb76)
        Me.Groupb72.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb72.Location = New System.Drawing.Point(4, 22)
        Me.Groupb72.Name = "Groupb72"
        Me.Groupb72.Size = New System.Drawing.Size(792, 404)
        Me.Groupb72.TabIndex = 144
        Me.Groupb72.TabStop = False
        Me.Groupb72.Text = "Juntas de dilatación (artículo 2.3.3.1)"
        '
        'TPanel_P06_02_03
        '
        Me.TPanel_P06_02_03.Alto_fijo = 165
        Me.TPanel_P06_02_03.Ancho_fijo = 378
        Me.TPanel_P06_02_03.BackColor = System.Drawing.Color.White
        Me.TPanel_P06_02_03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TPanel_P06_02_03.Controls.Add(Me.Ctrl_imagen_06_02_01)
        Me.TPanel_P06_02_03.DATO10 = Nothing
        Me.TPanel_P06_02_03.DATO11 = Nothing
        Me.TPanel_P06_02_03.DATO11a = Nothing
        Me.TPanel_P06_02_03.DATO12 = Nothing
        Me.TPanel_P06_02_03.DATO3 = Nothing
        Me.TPanel_P06_02_03.DATO8 = Nothing
        Me.TPanel_P06_02_03.DATO9 = Nothing
        Me.TPanel_P06_02_03.Location = New System.Drawing.Point(5, 168)
        Me.TPanel_P06_02_03.Name = "TPanel_P06_02_03"
        Me.TPanel_P06_02_03.Size = New System.Drawing.Size(378, 165)
        Me.TPanel_P06_02_03.TabIndex = 152
        '
        'Ctrl_imagen_06_02_01
        '
        Me.Ctrl_imagen_06_02_01.BordeEstilo = System.Windows.Forms.BorderStyle.None
        Me.Ctrl_imagen_06_02_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ctrl_imagen_06_02_01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Ctrl_imagen_06_02_01.Imagen = CType(resources.GetObject("Ctrl_imagen_06_02_01.Imagen"), System.Drawing.Image)
        Me.Ctrl_imagen_06_02_01.Location = New System.Drawing.Point(0, 0)
        Me.Ctrl_imagen_06_02_01.Modo_de_visualizacion_de_la_imagen = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ctrl_imagen_06_02_01.Name = "Ctrl_imagen_06_02_01"
        Me.Ctrl_imagen_06_02_01.Size = New System.Drawing.Size(376, 163)
        Me.Ctrl_imagen_06_02_01.TabIndex = 0
        Me.Ctrl_imagen_06_02_01.Titulo = "Tabla 2.1 Distancia entre juntas de movimiento de fábricas sustentadas"
        Me.Ctrl_imagen_06_02_01.ToolTip_mensaje = "Pulsa para ver la imagen"
        '
        'TPanel_P06_02_02
        '
        Me.TPanel_P06_02_02.Alto_fijo = 165
        Me.TPanel_P06_02_02.Ancho_fijo = 378
        Me.TPanel_P06_02_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P06_02_02.Controls.Add(Me.Groupb74)
        Me.TPanel_P06_02_02.DATO10 = Nothing
        Me.TPanel_P06_02_02.DATO11 = Nothing
        Me.TPanel_P06_02_02.DATO11a = Nothing
        Me.TPanel_P06_02_02.DATO12 = Nothing
        Me.TPanel_P06_02_02.DATO3 = Nothing
        Me.TPanel_P06_02_02.DATO8 = Nothing
        Me.TPanel_P06_02_02.DATO9 = Nothing
        Me.TPanel_P06_02_02.Location = New System.Drawing.Point(409, 168)
        Me.TPanel_P06_02_02.Name = "TPanel_P06_02_02"
        Me.TPanel_P06_02_02.Size = New System.Drawing.Size(378, 165)
        Me.TPanel_P06_02_02.TabIndex = 151
        Me.TPanel_P06_02_02.Visible = False
        '
        'Groupb74
        '
        Me.Groupb74.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb74.BorderColor = System.Drawing.Color.Black
        Me.Groupb74.Controls.Add(Me.Control_informacion_P06_02_03)
        Me.Groupb74.Controls.Add(Me.Control_advertencia_P06_02_02)
        Me.Groupb74.Controls.Add(Me.Radio_P06_02_01_Si_02_Si)
        Me.Groupb74.Controls.Add(Me.Label70)
        Me.Groupb74.Controls.Add(Me.Radio_P06_02_01_Si_02_No)
        Me.Groupb74.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb74.Location = New System.Drawing.Point(-1, -10)
        Me.Groupb74.Name = "Groupb74"
        Me.Groupb74.Size = New System.Drawing.Size(380, 176)
        Me.Groupb74.TabIndex = 166
        Me.Groupb74.TabStop = False
        Me.Groupb74.Text = Nothing
        '
        'Control_informacion_P06_02_03
        '
        Me.Control_informacion_P06_02_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P06_02_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P06_02_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P06_02_03.Location = New System.Drawing.Point(350, 14)
        Me.Control_informacion_P06_02_03.Name = "Control_informacion_P06_02_03"
        Me.Control_informacion_P06_02_03.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P06_02_03.TabIndex = 156
        '
        'Control_advertencia_P06_02_02
        '
        Me.Control_advertencia_P06_02_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P06_02_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P06_02_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P06_02_02.Location = New System.Drawing.Point(350, 146)
        Me.Control_advertencia_P06_02_02.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones de la pregunta""."
        Me.Control_advertencia_P06_02_02.Name = "Control_advertencia_P06_02_02"
        Me.Control_advertencia_P06_02_02.Size = New System.Drawing.Size(25, 25)
        Me.Control_advertencia_P06_02_02.TabIndex = 155
        Me.Control_advertencia_P06_02_02.Visible = False
        '
        'Radio_P06_02_01_Si_02_Si
        '
        Me.Radio_P06_02_01_Si_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P06_02_01_Si_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P06_02_01_Si_02_Si.Checked = True
        Me.Radio_P06_02_01_Si_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P06_02_01_Si_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P06_02_01_Si_02_Si.Location = New System.Drawing.Point(16, 136)
        Me.Radio_P06_02_01_Si_02_Si.Name = "Radio_P06_02_01_Si_02_Si"
        Me.Radio_P06_02_01_Si_02_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P06_02_01_Si_02_Si.TabIndex = 152
        Me.Radio_P06_02_01_Si_02_Si.TabStop = True
        Me.Radio_P06_02_01_Si_02_Si.Tag = "1"
        Me.Radio_P06_02_01_Si_02_Si.Text = "Si"
        '
        'Label70
        '
        Me.Label70.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.Location = New System.Drawing.Point(8, 12)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(344, 120)
        Me.Label70.TabIndex = 73
        Me.Label70.Text = "¿En las juntas de dilatación de la hoja principal se colocará un sellante sobre u" & _
            "n relleno introducido en la junta empleando rellenos y sellantes de materiales q" & _
            "ue tengan una elasticidad y una adherencia suficientes para absorber los movimi" & _
            "entos de la hoja previstos y que sean impermeables y resistentes a los agentes a" & _
            "tmosféricos. La profundidad del sellante debe ser mayor o igual que 1 cm y la re" & _
            "lación entre su espesor y su anchura debe estar comprendida entre 0,5 y 2?"
        '
        'Radio_P06_02_01_Si_02_No
        '
        Me.Radio_P06_02_01_Si_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P06_02_01_Si_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P06_02_01_Si_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P06_02_01_Si_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P06_02_01_Si_02_No.Location = New System.Drawing.Point(16, 152)
        Me.Radio_P06_02_01_Si_02_No.Name = "Radio_P06_02_01_Si_02_No"
        Me.Radio_P06_02_01_Si_02_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P06_02_01_Si_02_No.TabIndex = 1
        Me.Radio_P06_02_01_Si_02_No.Tag = "2"
        Me.Radio_P06_02_01_Si_02_No.Text = "No"
        '
        'TPanel_P06_02_01
        '
        Me.TPanel_P06_02_01.Alto_fijo = 135
        Me.TPanel_P06_02_01.Ancho_fijo = 378
        Me.TPanel_P06_02_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P06_02_01.Controls.Add(Me.Groupb73)
        Me.TPanel_P06_02_01.DATO10 = Nothing
        Me.TPanel_P06_02_01.DATO11 = Nothing
        Me.TPanel_P06_02_01.DATO11a = Nothing
        Me.TPanel_P06_02_01.DATO12 = Nothing
        Me.TPanel_P06_02_01.DATO3 = Nothing
        Me.TPanel_P06_02_01.DATO8 = Nothing
        Me.TPanel_P06_02_01.DATO9 = Nothing
        Me.TPanel_P06_02_01.Location = New System.Drawing.Point(409, 28)
        Me.TPanel_P06_02_01.Name = "TPanel_P06_02_01"
        Me.TPanel_P06_02_01.Size = New System.Drawing.Size(378, 135)
        Me.TPanel_P06_02_01.TabIndex = 150
        Me.TPanel_P06_02_01.Visible = False
        '
        'Groupb73
        '
        Me.Groupb73.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb73.BorderColor = System.Drawing.Color.Black
        Me.Groupb73.Controls.Add(Me.Control_advertencia_P06_02_01)
        Me.Groupb73.Controls.Add(Me.Control_informacion_P06_02_02)
        Me.Groupb73.Controls.Add(Me.Radio_P06_02_01_Si_01_Si)
        Me.Groupb73.Controls.Add(Me.Label69)
        Me.Groupb73.Controls.Add(Me.Radio_P06_02_01_Si_01_No)
        Me.Groupb73.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb73.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb73.Name = "Groupb73"
        Me.Groupb73.Size = New System.Drawing.Size(380, 144)
        Me.Groupb73.TabIndex = 166
        Me.Groupb73.TabStop = False
        Me.Groupb73.Text = Nothing
        '
        'Control_advertencia_P06_02_01
        '
        Me.Control_advertencia_P06_02_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P06_02_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P06_02_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P06_02_01.Location = New System.Drawing.Point(350, 114)
        Me.Control_advertencia_P06_02_01.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones de la pregunta""."
        Me.Control_advertencia_P06_02_01.Name = "Control_advertencia_P06_02_01"
        Me.Control_advertencia_P06_02_01.Size = New System.Drawing.Size(25, 25)
        Me.Control_advertencia_P06_02_01.TabIndex = 155
        Me.Control_advertencia_P06_02_01.Visible = False
        '
        'Control_informacion_P06_02_02
        '
        Me.Control_informacion_P06_02_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P06_02_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P06_02_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P06_02_02.Location = New System.Drawing.Point(350, 14)
        Me.Control_informacion_P06_02_02.Name = "Control_informacion_P06_02_02"
        Me.Control_informacion_P06_02_02.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P06_02_02.TabIndex = 153
        '
        'Radio_P06_02_01_Si_01_Si
        '
        Me.Radio_P06_02_01_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P06_02_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P06_02_01_Si_01_Si.Checked = True
        Me.Radio_P06_02_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P06_02_01_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P06_02_01_Si_01_Si.Location = New System.Drawing.Point(16, 104)
        Me.Radio_P06_02_01_Si_01_Si.Name = "Radio_P06_02_01_Si_01_Si"
        Me.Radio_P06_02_01_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P06_02_01_Si_01_Si.TabIndex = 152
        Me.Radio_P06_02_01_Si_01_Si.TabStop = True
        Me.Radio_P06_02_01_Si_01_Si.Tag = "1"
        Me.Radio_P06_02_01_Si_01_Si.Text = "Si"
        '
        'Label69
        '
        Me.Label69.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.Location = New System.Drawing.Point(8, 12)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(342, 88)
        Me.Label69.TabIndex = 73
        Me.Label69.Text = "¿Se dispondrán juntas de dilatación en la hoja principal de tal forma que cada ju" & _
            "nta estructural coincida con una de ellas y que la distancia entre juntas de dil" & _
            "atación contiguas sea como máximo la que figura en la tabla 2.1 Distancia entre " & _
            "juntas de movimiento de fábricas sustentadas del DB-SE-F Seguridad estructural: " & _
            "Fábrica?"
        '
        'Radio_P06_02_01_Si_01_No
        '
        Me.Radio_P06_02_01_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P06_02_01_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P06_02_01_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P06_02_01_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P06_02_01_Si_01_No.Location = New System.Drawing.Point(16, 120)
        Me.Radio_P06_02_01_Si_01_No.Name = "Radio_P06_02_01_Si_01_No"
        Me.Radio_P06_02_01_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P06_02_01_Si_01_No.TabIndex = 1
        Me.Radio_P06_02_01_Si_01_No.Tag = "2"
        Me.Radio_P06_02_01_Si_01_No.Text = "No"
        '
        'Groupb76
        '
        Me.Groupb76.BorderColor = System.Drawing.Color.Black
        Me.Groupb76.Controls.Add(Me.Label77)
        Me.Groupb76.Controls.Add(Me.Radio_P06_02_01_Si)
        Me.Groupb76.Controls.Add(Me.Radio_P06_02_01_No)
        Me.Groupb76.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb76.Location = New System.Drawing.Point(4, 20)
        Me.Groupb76.Name = "Groupb76"
        Me.Groupb76.Size = New System.Drawing.Size(380, 144)
        Me.Groupb76.TabIndex = 144
        Me.Groupb76.TabStop = False
        Me.Groupb76.Text = Nothing
        '
        'Label77
        '
        Me.Label77.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.Location = New System.Drawing.Point(8, 12)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(332, 16)
        Me.Label77.TabIndex = 0
        Me.Label77.Text = "¿En el proyecto existen juntas de dilatación?"
        '
        'Radio_P06_02_01_Si
        '
        Me.Radio_P06_02_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P06_02_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P06_02_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P06_02_01_Si.Location = New System.Drawing.Point(16, 106)
        Me.Radio_P06_02_01_Si.Name = "Radio_P06_02_01_Si"
        Me.Radio_P06_02_01_Si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P06_02_01_Si.TabIndex = 3
        Me.Radio_P06_02_01_Si.Tag = "1"
        Me.Radio_P06_02_01_Si.Text = "Si"
        '
        'Radio_P06_02_01_No
        '
        Me.Radio_P06_02_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P06_02_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P06_02_01_No.Checked = True
        Me.Radio_P06_02_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P06_02_01_No.Location = New System.Drawing.Point(16, 122)
        Me.Radio_P06_02_01_No.Name = "Radio_P06_02_01_No"
        Me.Radio_P06_02_01_No.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P06_02_01_No.TabIndex = 2
        Me.Radio_P06_02_01_No.TabStop = True
        Me.Radio_P06_02_01_No.Tag = "2"
        Me.Radio_P06_02_01_No.Text = "No"
        '
        'Panel_DB_HS_06_03
        '
        Me.Panel_DB_HS_06_03.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS_06_03.Controls.Add(Me.Label72)
        Me.Panel_DB_HS_06_03.Controls.Add(Me.Groupb75)
        Me.Panel_DB_HS_06_03.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS_06_03.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS_06_03.Name = "Panel_DB_HS_06_03"
        Me.Panel_DB_HS_06_03.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS_06_03.TabIndex = 412
        '
        'Label72
        '
        Me.Label72.BackColor = System.Drawing.Color.White
        Me.Label72.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label72.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.ForeColor = System.Drawing.Color.Black
        Me.Label72.Location = New System.Drawing.Point(5, 8)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(807, 40)
        Me.Label72.TabIndex = 128
        Me.Label72.Text = "Diseño (artículo 2). Sección HS 1 Protección frente a la humedad"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb75
        '
        Me.Groupb75.BackColor = System.Drawing.Color.White
        Me.Groupb75.BorderColor = System.Drawing.Color.Black
        Me.Groupb75.Controls.Add(Me.Groupb77)
        Me.Groupb75.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb75.Location = New System.Drawing.Point(4, 60)
        Me.Groupb75.Name = "Groupb75"
        Me.Groupb75.Size = New System.Drawing.Size(809, 456)
        Me.Groupb75.TabIndex = 139
        Me.Groupb75.TabStop = False
        Me.Groupb75.Text = "Fachadas (artículo 2.3)"
        '
        'Groupb77
        '
        Me.Groupb77.BackColor = System.Drawing.Color.White
        Me.Groupb77.BorderColor = System.Drawing.Color.Black
        Me.Groupb77.Controls.Add(Me.Groupb78)
        Me.Groupb77.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb77.Location = New System.Drawing.Point(4, 22)
        Me.Groupb77.Name = "Groupb77"
        Me.Groupb77.Size = New System.Drawing.Size(801, 430)
        Me.Groupb77.TabIndex = 142
        Me.Groupb77.TabStop = False
        Me.Groupb77.Text = "Condiciones de los puntos singulares (artículo 2.3.3)"
        '
        'Groupb78
        '
        Me.Groupb78.BorderColor = System.Drawing.Color.Black
        Me.Groupb78.Controls.Add(Me.Groupb82)
        Me.Groupb78.Controls.Add(Me.Groupb80)
        Me.Groupb78.Controls.Add(Me.TPanel_P06_03_02)
        Me.Groupb78.Controls.Add(Me.TPanel_P06_03_01)
        Me.Groupb78.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb78.Location = New System.Drawing.Point(4, 22)
        Me.Groupb78.Name = "Groupb78"
        Me.Groupb78.Size = New System.Drawing.Size(792, 404)
        Me.Groupb78.TabIndex = 144
        Me.Groupb78.TabStop = False
        Me.Groupb78.Text = "Juntas de dilatación (artículo 2.3.3.1)"
        '
        'Groupb82
        '
        Me.Groupb82.BorderColor = System.Drawing.Color.Black
        Me.Groupb82.Controls.Add(Me.Label75)
        Me.Groupb82.Controls.Add(Me.Radio_P06_03_01_Si)
        Me.Groupb82.Controls.Add(Me.Radio_P06_03_01_No)
        Me.Groupb82.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb82.Location = New System.Drawing.Point(4, 20)
        Me.Groupb82.Name = "Groupb82"
        Me.Groupb82.Size = New System.Drawing.Size(380, 88)
        Me.Groupb82.TabIndex = 144
        Me.Groupb82.TabStop = False
        Me.Groupb82.Text = Nothing
        '
        'Label75
        '
        Me.Label75.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.Location = New System.Drawing.Point(8, 12)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(332, 16)
        Me.Label75.TabIndex = 0
        Me.Label75.Text = "¿Existen fachadas enfoscadas?"
        '
        'Radio_P06_03_01_Si
        '
        Me.Radio_P06_03_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P06_03_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P06_03_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P06_03_01_Si.Location = New System.Drawing.Point(16, 50)
        Me.Radio_P06_03_01_Si.Name = "Radio_P06_03_01_Si"
        Me.Radio_P06_03_01_Si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P06_03_01_Si.TabIndex = 3
        Me.Radio_P06_03_01_Si.Tag = "1"
        Me.Radio_P06_03_01_Si.Text = "Si"
        '
        'Radio_P06_03_01_No
        '
        Me.Radio_P06_03_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P06_03_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P06_03_01_No.Checked = True
        Me.Radio_P06_03_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P06_03_01_No.Location = New System.Drawing.Point(16, 66)
        Me.Radio_P06_03_01_No.Name = "Radio_P06_03_01_No"
        Me.Radio_P06_03_01_No.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P06_03_01_No.TabIndex = 2
        Me.Radio_P06_03_01_No.TabStop = True
        Me.Radio_P06_03_01_No.Tag = "2"
        Me.Radio_P06_03_01_No.Text = "No"
        '
        'Groupb80
        '
        Me.Groupb80.BorderColor = System.Drawing.Color.Black
        Me.Groupb80.Controls.Add(Me.Control_advertencia_P06_03_03)
        Me.Groupb80.Controls.Add(Me.Label73)
        Me.Groupb80.Controls.Add(Me.Radio_P06_03_02_Si)
        Me.Groupb80.Controls.Add(Me.Radio_P06_03_02_No)
        Me.Groupb80.Controls.Add(Me.Control_informacion_P06_03_02)
        Me.Groupb80.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb80.Location = New System.Drawing.Point(4, 104)
        Me.Groupb80.Name = "Groupb80"
        Me.Groupb80.Size = New System.Drawing.Size(380, 102)
        Me.Groupb80.TabIndex = 153
        Me.Groupb80.TabStop = False
        Me.Groupb80.Text = Nothing
        '
        'Control_advertencia_P06_03_03
        '
        Me.Control_advertencia_P06_03_03.BackColor = System.Drawing.Color.White
        Me.Control_advertencia_P06_03_03.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia_P06_03_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P06_03_03.Location = New System.Drawing.Point(350, 72)
        Me.Control_advertencia_P06_03_03.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones de la pregunta""."
        Me.Control_advertencia_P06_03_03.Name = "Control_advertencia_P06_03_03"
        Me.Control_advertencia_P06_03_03.Size = New System.Drawing.Size(25, 25)
        Me.Control_advertencia_P06_03_03.TabIndex = 155
        Me.Control_advertencia_P06_03_03.Visible = False
        '
        'Label73
        '
        Me.Label73.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.Location = New System.Drawing.Point(8, 12)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(332, 44)
        Me.Label73.TabIndex = 0
        Me.Label73.Text = "¿El revestimiento exterior estará provisto de juntas de dilatación de tal forma q" & _
            "ue la distancia entre juntas contiguas sea suficiente para evitar su agrietamien" & _
            "to?"
        '
        'Radio_P06_03_02_Si
        '
        Me.Radio_P06_03_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P06_03_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P06_03_02_Si.Checked = True
        Me.Radio_P06_03_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P06_03_02_Si.Location = New System.Drawing.Point(16, 64)
        Me.Radio_P06_03_02_Si.Name = "Radio_P06_03_02_Si"
        Me.Radio_P06_03_02_Si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P06_03_02_Si.TabIndex = 3
        Me.Radio_P06_03_02_Si.TabStop = True
        Me.Radio_P06_03_02_Si.Tag = "1"
        Me.Radio_P06_03_02_Si.Text = "Si"
        '
        'Radio_P06_03_02_No
        '
        Me.Radio_P06_03_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P06_03_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P06_03_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P06_03_02_No.Location = New System.Drawing.Point(16, 80)
        Me.Radio_P06_03_02_No.Name = "Radio_P06_03_02_No"
        Me.Radio_P06_03_02_No.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P06_03_02_No.TabIndex = 2
        Me.Radio_P06_03_02_No.Tag = "2"
        Me.Radio_P06_03_02_No.Text = "No"
        '
        'Control_informacion_P06_03_02
        '
        Me.Control_informacion_P06_03_02.BackColor = System.Drawing.Color.White
        Me.Control_informacion_P06_03_02.CorDeFondo = System.Drawing.Color.White
        Me.Control_informacion_P06_03_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P06_03_02.Location = New System.Drawing.Point(350, 12)
        Me.Control_informacion_P06_03_02.Name = "Control_informacion_P06_03_02"
        Me.Control_informacion_P06_03_02.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P06_03_02.TabIndex = 152
        '
        'TPanel_P06_03_02
        '
        Me.TPanel_P06_03_02.Alto_fijo = 215
        Me.TPanel_P06_03_02.Ancho_fijo = 378
        Me.TPanel_P06_03_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P06_03_02.Controls.Add(Me.Groupb83)
        Me.TPanel_P06_03_02.DATO10 = Nothing
        Me.TPanel_P06_03_02.DATO11 = Nothing
        Me.TPanel_P06_03_02.DATO11a = Nothing
        Me.TPanel_P06_03_02.DATO12 = Nothing
        Me.TPanel_P06_03_02.DATO3 = Nothing
        Me.TPanel_P06_03_02.DATO8 = Nothing
        Me.TPanel_P06_03_02.DATO9 = Nothing
        Me.TPanel_P06_03_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P06_03_02.Location = New System.Drawing.Point(409, 112)
        Me.TPanel_P06_03_02.Name = "TPanel_P06_03_02"
        Me.TPanel_P06_03_02.Size = New System.Drawing.Size(378, 215)
        Me.TPanel_P06_03_02.TabIndex = 152
        Me.TPanel_P06_03_02.Visible = False
        '
        'Groupb83
        '
        Me.Groupb83.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb83.BorderColor = System.Drawing.Color.Black
        Me.Groupb83.Controls.Add(Me.Radio_P06_03_01_Si_02_Si)
        Me.Groupb83.Controls.Add(Me.Label76)
        Me.Groupb83.Controls.Add(Me.Radio_P06_03_01_Si_02_No)
        Me.Groupb83.Controls.Add(Me.TPanel_P06_03_02_01)
        Me.Groupb83.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb83.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb83.Name = "Groupb83"
        Me.Groupb83.Size = New System.Drawing.Size(380, 224)
        Me.Groupb83.TabIndex = 166
        Me.Groupb83.TabStop = False
        Me.Groupb83.Text = Nothing
        '
        'Radio_P06_03_01_Si_02_Si
        '
        Me.Radio_P06_03_01_Si_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P06_03_01_Si_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P06_03_01_Si_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P06_03_01_Si_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P06_03_01_Si_02_Si.Location = New System.Drawing.Point(16, 36)
        Me.Radio_P06_03_01_Si_02_Si.Name = "Radio_P06_03_01_Si_02_Si"
        Me.Radio_P06_03_01_Si_02_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P06_03_01_Si_02_Si.TabIndex = 152
        Me.Radio_P06_03_01_Si_02_Si.Tag = "1"
        Me.Radio_P06_03_01_Si_02_Si.Text = "Si"
        '
        'Label76
        '
        Me.Label76.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.Location = New System.Drawing.Point(8, 12)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(344, 18)
        Me.Label76.TabIndex = 73
        Me.Label76.Text = "¿Se utilizan chapas metálicas en las juntas de dilatación?"
        '
        'Radio_P06_03_01_Si_02_No
        '
        Me.Radio_P06_03_01_Si_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P06_03_01_Si_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P06_03_01_Si_02_No.Checked = True
        Me.Radio_P06_03_01_Si_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P06_03_01_Si_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P06_03_01_Si_02_No.Location = New System.Drawing.Point(16, 200)
        Me.Radio_P06_03_01_Si_02_No.Name = "Radio_P06_03_01_Si_02_No"
        Me.Radio_P06_03_01_Si_02_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P06_03_01_Si_02_No.TabIndex = 1
        Me.Radio_P06_03_01_Si_02_No.TabStop = True
        Me.Radio_P06_03_01_Si_02_No.Tag = "2"
        Me.Radio_P06_03_01_Si_02_No.Text = "No"
        '
        'TPanel_P06_03_02_01
        '
        Me.TPanel_P06_03_02_01.Alto_fijo = 133
        Me.TPanel_P06_03_02_01.Ancho_fijo = 359
        Me.TPanel_P06_03_02_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P06_03_02_01.Controls.Add(Me.Groupb84)
        Me.TPanel_P06_03_02_01.DATO10 = Nothing
        Me.TPanel_P06_03_02_01.DATO11 = Nothing
        Me.TPanel_P06_03_02_01.DATO11a = Nothing
        Me.TPanel_P06_03_02_01.DATO12 = Nothing
        Me.TPanel_P06_03_02_01.DATO3 = Nothing
        Me.TPanel_P06_03_02_01.DATO8 = Nothing
        Me.TPanel_P06_03_02_01.DATO9 = Nothing
        Me.TPanel_P06_03_02_01.Location = New System.Drawing.Point(18, 60)
        Me.TPanel_P06_03_02_01.Name = "TPanel_P06_03_02_01"
        Me.TPanel_P06_03_02_01.Size = New System.Drawing.Size(359, 133)
        Me.TPanel_P06_03_02_01.TabIndex = 150
        Me.TPanel_P06_03_02_01.Visible = False
        '
        'Groupb84
        '
        Me.Groupb84.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb84.BorderColor = System.Drawing.Color.Black
        Me.Groupb84.Controls.Add(Me.Control_informacion_P06_03_03)
        Me.Groupb84.Controls.Add(Me.Control_advertencia_P06_03_02)
        Me.Groupb84.Controls.Add(Me.Label78)
        Me.Groupb84.Controls.Add(Me.Radio_P06_03_01_Si_02_Si_01_Si)
        Me.Groupb84.Controls.Add(Me.Radio_P06_03_01_Si_02_Si_01_No)
        Me.Groupb84.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb84.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb84.Name = "Groupb84"
        Me.Groupb84.Size = New System.Drawing.Size(360, 142)
        Me.Groupb84.TabIndex = 166
        Me.Groupb84.TabStop = False
        Me.Groupb84.Text = Nothing
        '
        'Control_informacion_P06_03_03
        '
        Me.Control_informacion_P06_03_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P06_03_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P06_03_03.Cursor = System.Windows.Forms.Cursors.Hand
    End Sub

End Class
