Partial Public Class Form_Codigo_Tecnico_DB_HS_S3
    Inherits formulario_resx.form_resx

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_Codigo_Tecnico_DB_HS_S3))
        Me.Ctrl_imagen_P05_01.Imagen = CType(resources.GetObject("Ctrl_imagen_P05_01.Imagen"), System.Drawing.Image)
        Me.Ctrl_imagen_P05_01.Location = New System.Drawing.Point(418, 28)
        Me.Ctrl_imagen_P05_01.Modo_de_visualizacion_de_la_imagen = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ctrl_imagen_P05_01.Name = "Ctrl_imagen_P05_01"
        Me.Ctrl_imagen_P05_01.Size = New System.Drawing.Size(378, 254)
        Me.Ctrl_imagen_P05_01.TabIndex = 187
        Me.Ctrl_imagen_P05_01.Titulo = "Figura 3.1 Ejemplos de ventilación en el interior de las viviendas"
        Me.Ctrl_imagen_P05_01.ToolTip_mensaje = "Pulsa para ver la imagen"
        Me.TPanel_P05_04_01.Alto_fijo = 115
        Me.TPanel_P05_04_01.Ancho_fijo = 378
        Me.TPanel_P05_04_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P05_04_01.Controls.Add(Me.Groupb4)
        Me.TPanel_P05_04_01.DATO10 = Nothing
        Me.TPanel_P05_04_01.DATO11 = Nothing
        Me.TPanel_P05_04_01.DATO11a = Nothing
        Me.TPanel_P05_04_01.DATO12 = Nothing
        Me.TPanel_P05_04_01.DATO3 = Nothing
        Me.TPanel_P05_04_01.DATO8 = Nothing
        Me.TPanel_P05_04_01.DATO9 = Nothing
        Me.TPanel_P05_04_01.Location = New System.Drawing.Point(418, 288)
        Me.TPanel_P05_04_01.Name = "TPanel_P05_04_01"
        Me.TPanel_P05_04_01.Size = New System.Drawing.Size(378, 115)
        Me.TPanel_P05_04_01.TabIndex = 186
        Me.TPanel_P05_04_01.Visible = False
        Me.Groupb4.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb4.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb4.Controls.Add(Me.Control_informacion_P05_04)
        Me.Groupb4.Controls.Add(Me.Radio_P05_04_Si_01_Si)
        Me.Groupb4.Controls.Add(Me.Radio_P05_04_Si_01_No)
        Me.Groupb4.Controls.Add(Me.Label8)
        Me.Groupb4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb4.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb4.Name = "Groupb4"
        Me.Groupb4.Size = New System.Drawing.Size(380, 124)
        Me.Groupb4.TabIndex = 166
        Me.Groupb4.TabStop = False
        Me.Groupb4.Text = Nothing
        Me.Control_informacion_P05_04.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P05_04.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P05_04.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P05_04.Location = New System.Drawing.Point(350, 12)
        Me.Control_informacion_P05_04.Name = "Control_informacion_P05_04"
        Me.Control_informacion_P05_04.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P05_04.TabIndex = 74
        Me.Radio_P05_04_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P05_04_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P05_04_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P05_04_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P05_04_Si_01_Si.Location = New System.Drawing.Point(16, 84)
        Me.Radio_P05_04_Si_01_Si.Name = "Radio_P05_04_Si_01_Si"
        Me.Radio_P05_04_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P05_04_Si_01_Si.TabIndex = 0
        Me.Radio_P05_04_Si_01_Si.Tag = "1"
        Me.Radio_P05_04_Si_01_Si.Text = "Si"
        Me.Radio_P05_04_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P05_04_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P05_04_Si_01_No.Checked = True
        Me.Radio_P05_04_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P05_04_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P05_04_Si_01_No.Location = New System.Drawing.Point(16, 100)
        Me.Radio_P05_04_Si_01_No.Name = "Radio_P05_04_Si_01_No"
        Me.Radio_P05_04_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P05_04_Si_01_No.TabIndex = 1
        Me.Radio_P05_04_Si_01_No.TabStop = True
        Me.Radio_P05_04_Si_01_No.Tag = "2"
        Me.Radio_P05_04_Si_01_No.Text = "No"
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(8, 12)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(342, 46)
        Me.Label8.TabIndex = 73
        Me.Label8.Text = "¿Esos locales con varios usos dispondrán en cada zona destinada a un uso diferent" & _
            "e de las aberturas correspondientes?  (apartado 3.1.1.1.b del HS3)"
        Me.TPanel_P05_03.Alto_fijo = 91
        Me.TPanel_P05_03.Ancho_fijo = 378
        Me.TPanel_P05_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P05_03.Controls.Add(Me.Groupb22)
        Me.TPanel_P05_03.DATO10 = Nothing
        Me.TPanel_P05_03.DATO11 = Nothing
        Me.TPanel_P05_03.DATO11a = Nothing
        Me.TPanel_P05_03.DATO12 = Nothing
        Me.TPanel_P05_03.DATO3 = Nothing
        Me.TPanel_P05_03.DATO8 = Nothing
        Me.TPanel_P05_03.DATO9 = Nothing
        Me.TPanel_P05_03.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P05_03.Location = New System.Drawing.Point(5, 192)
        Me.TPanel_P05_03.Name = "TPanel_P05_03"
        Me.TPanel_P05_03.Size = New System.Drawing.Size(378, 91)
        Me.TPanel_P05_03.TabIndex = 185
        Me.Groupb22.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb22.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb22.Controls.Add(Me.Control_informacion_P05_03)
        Me.Groupb22.Controls.Add(Me.Radio_P05_03_Si)
        Me.Groupb22.Controls.Add(Me.Radio_P05_03_No)
        Me.Groupb22.Controls.Add(Me.Control_advertencia_P05_03)
        Me.Groupb22.Controls.Add(Me.Label27)
        Me.Groupb22.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb22.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb22.Name = "Groupb22"
        Me.Groupb22.Size = New System.Drawing.Size(380, 100)
        Me.Groupb22.TabIndex = 166
        Me.Groupb22.TabStop = False
        Me.Groupb22.Text = Nothing
        Me.Control_informacion_P05_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P05_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P05_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P05_03.Location = New System.Drawing.Point(350, 12)
        Me.Control_informacion_P05_03.Name = "Control_informacion_P05_03"
        Me.Control_informacion_P05_03.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P05_03.TabIndex = 75
        Me.Radio_P05_03_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P05_03_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P05_03_Si.Checked = True
        Me.Radio_P05_03_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P05_03_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P05_03_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P05_03_Si.Name = "Radio_P05_03_Si"
        Me.Radio_P05_03_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P05_03_Si.TabIndex = 0
        Me.Radio_P05_03_Si.TabStop = True
        Me.Radio_P05_03_Si.Tag = "1"
        Me.Radio_P05_03_Si.Text = "Si"
        Me.Radio_P05_03_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P05_03_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P05_03_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P05_03_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P05_03_No.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P05_03_No.Name = "Radio_P05_03_No"
        Me.Radio_P05_03_No.sAdvertencia = "Control_advertencia_P05_03"
        Me.Radio_P05_03_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P05_03_No.TabIndex = 1
        Me.Radio_P05_03_No.Tag = "2"
        Me.Radio_P05_03_No.Text = "No"
        Me.Control_advertencia_P05_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P05_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P05_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P05_03.Location = New System.Drawing.Point(352, 72)
        Me.Control_advertencia_P05_03.mensaxe = "ADVERTENCIA: ""Debe cumplirse la condición de la pregunta""."
        Me.Control_advertencia_P05_03.Name = "Control_advertencia_P05_03"
        Me.Control_advertencia_P05_03.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P05_03.TabIndex = 74
        Me.Control_advertencia_P05_03.Visible = False
        Me.Label27.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(8, 12)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(342, 44)
        Me.Label27.TabIndex = 73
        Me.Label27.Text = "¿Las particiones situadas entre los locales con admisión y los locales con extrac" & _
            "ción dispondrán  de aberturas de paso? (apartado 3.1.1.1.a del HS3)"
        Me.TPanel_P05_04.Alto_fijo = 115
        Me.TPanel_P05_04.Ancho_fijo = 378
        Me.TPanel_P05_04.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P05_04.Controls.Add(Me.Groupb19)
        Me.TPanel_P05_04.DATO10 = Nothing
        Me.TPanel_P05_04.DATO11 = Nothing
        Me.TPanel_P05_04.DATO11a = Nothing
        Me.TPanel_P05_04.DATO12 = Nothing
        Me.TPanel_P05_04.DATO3 = Nothing
        Me.TPanel_P05_04.DATO8 = Nothing
        Me.TPanel_P05_04.DATO9 = Nothing
        Me.TPanel_P05_04.Location = New System.Drawing.Point(5, 288)
        Me.TPanel_P05_04.Name = "TPanel_P05_04"
        Me.TPanel_P05_04.Size = New System.Drawing.Size(378, 115)
        Me.TPanel_P05_04.TabIndex = 184
        Me.Groupb19.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb19.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb19.Controls.Add(Me.Label5)
        Me.Groupb19.Controls.Add(Me.Label4)
        Me.Groupb19.Controls.Add(Me.Radio_P05_04_Si)
        Me.Groupb19.Controls.Add(Me.Radio_P05_04_No)
        Me.Groupb19.Controls.Add(Me.Label21)
        Me.Groupb19.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb19.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb19.Name = "Groupb19"
        Me.Groupb19.Size = New System.Drawing.Size(380, 124)
        Me.Groupb19.TabIndex = 166
        Me.Groupb19.TabStop = False
        Me.Groupb19.Text = Nothing
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(26, 64)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(342, 16)
        Me.Label5.TabIndex = 76
        Me.Label5.Text = "Usos 2- aseos, cocinas y cuartos de baño"
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(26, 46)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(342, 16)
        Me.Label4.TabIndex = 75
        Me.Label4.Text = "Usos 1- comedores, dormitorios y salas de estar"
        Me.Radio_P05_04_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P05_04_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P05_04_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P05_04_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P05_04_Si.Location = New System.Drawing.Point(16, 84)
        Me.Radio_P05_04_Si.Name = "Radio_P05_04_Si"
        Me.Radio_P05_04_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P05_04_Si.sPanel = "TPanel_P05_04_01"
        Me.Radio_P05_04_Si.TabIndex = 0
        Me.Radio_P05_04_Si.Tag = "1"
        Me.Radio_P05_04_Si.Text = "Si"
        Me.Radio_P05_04_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P05_04_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P05_04_No.Checked = True
        Me.Radio_P05_04_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P05_04_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P05_04_No.Location = New System.Drawing.Point(16, 100)
        Me.Radio_P05_04_No.Name = "Radio_P05_04_No"
        Me.Radio_P05_04_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P05_04_No.TabIndex = 1
        Me.Radio_P05_04_No.TabStop = True
        Me.Radio_P05_04_No.Tag = "2"
        Me.Radio_P05_04_No.Text = "No"
        Me.Label21.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(8, 12)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(342, 30)
        Me.Label21.TabIndex = 73
        Me.Label21.Text = "¿Existen locales con varios usos de los siguientes:?  (apartado 3.1.1.1.b del HS3" & _
            ")"
        Me.TPanel_P05_01.Alto_fijo = 77
        Me.TPanel_P05_01.Ancho_fijo = 378
        Me.TPanel_P05_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P05_01.Controls.Add(Me.Groupb18)
        Me.TPanel_P05_01.DATO10 = Nothing
        Me.TPanel_P05_01.DATO11 = Nothing
        Me.TPanel_P05_01.DATO11a = Nothing
        Me.TPanel_P05_01.DATO12 = Nothing
        Me.TPanel_P05_01.DATO3 = Nothing
        Me.TPanel_P05_01.DATO8 = Nothing
        Me.TPanel_P05_01.DATO9 = Nothing
        Me.TPanel_P05_01.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P05_01.Location = New System.Drawing.Point(5, 28)
        Me.TPanel_P05_01.Name = "TPanel_P05_01"
        Me.TPanel_P05_01.Size = New System.Drawing.Size(378, 77)
        Me.TPanel_P05_01.TabIndex = 182
        Me.Groupb18.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb18.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb18.Controls.Add(Me.Control_informacion_P05_01)
        Me.Groupb18.Controls.Add(Me.Radio_P05_01_Si)
        Me.Groupb18.Controls.Add(Me.Radio_P05_01_No)
        Me.Groupb18.Controls.Add(Me.Control_advertencia_P05_01)
        Me.Groupb18.Controls.Add(Me.Label31)
        Me.Groupb18.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb18.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb18.Name = "Groupb18"
        Me.Groupb18.Size = New System.Drawing.Size(380, 86)
        Me.Groupb18.TabIndex = 166
        Me.Groupb18.TabStop = False
        Me.Groupb18.Text = Nothing
        Me.Control_informacion_P05_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P05_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P05_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P05_01.Location = New System.Drawing.Point(350, 12)
        Me.Control_informacion_P05_01.Name = "Control_informacion_P05_01"
        Me.Control_informacion_P05_01.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P05_01.TabIndex = 75
        Me.Radio_P05_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P05_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P05_01_Si.Checked = True
        Me.Radio_P05_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P05_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P05_01_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P05_01_Si.Name = "Radio_P05_01_Si"
        Me.Radio_P05_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P05_01_Si.TabIndex = 0
        Me.Radio_P05_01_Si.TabStop = True
        Me.Radio_P05_01_Si.Tag = "1"
        Me.Radio_P05_01_Si.Text = "Si"
        Me.Radio_P05_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P05_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P05_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P05_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P05_01_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P05_01_No.Name = "Radio_P05_01_No"
        Me.Radio_P05_01_No.sAdvertencia = "Control_advertencia_P05_01"
        Me.Radio_P05_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P05_01_No.TabIndex = 1
        Me.Radio_P05_01_No.Tag = "2"
        Me.Radio_P05_01_No.Text = "No"
        Me.Control_advertencia_P05_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P05_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P05_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P05_01.Location = New System.Drawing.Point(352, 58)
        Me.Control_advertencia_P05_01.mensaxe = "ADVERTENCIA: ""Debe cumplirse la condición de la pregunta""."
        Me.Control_advertencia_P05_01.Name = "Control_advertencia_P05_01"
        Me.Control_advertencia_P05_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P05_01.TabIndex = 74
        Me.Control_advertencia_P05_01.Visible = False
        Me.Label31.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(8, 12)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(348, 30)
        Me.Label31.TabIndex = 73
        Me.Label31.Text = "¿Los dormitorios y las salas de estar dispondrán de aberturas de admisión? (aparta" & _
            "do 3.1.1.1.a del HS3)"
        Me.TPanel_P05_02.Alto_fijo = 77
        Me.TPanel_P05_02.Ancho_fijo = 378
        Me.TPanel_P05_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P05_02.Controls.Add(Me.Groupb20)
        Me.TPanel_P05_02.DATO10 = Nothing
        Me.TPanel_P05_02.DATO11 = Nothing
        Me.TPanel_P05_02.DATO11a = Nothing
        Me.TPanel_P05_02.DATO12 = Nothing
        Me.TPanel_P05_02.DATO3 = Nothing
        Me.TPanel_P05_02.DATO8 = Nothing
        Me.TPanel_P05_02.DATO9 = Nothing
        Me.TPanel_P05_02.Location = New System.Drawing.Point(5, 110)
        Me.TPanel_P05_02.Name = "TPanel_P05_02"
        Me.TPanel_P05_02.Size = New System.Drawing.Size(378, 77)
        Me.TPanel_P05_02.TabIndex = 179
        Me.Groupb20.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb20.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb20.Controls.Add(Me.Control_informacion_P05_02)
        Me.Groupb20.Controls.Add(Me.Radio_P05_02_Si)
        Me.Groupb20.Controls.Add(Me.Radio_P05_02_No)
        Me.Groupb20.Controls.Add(Me.Control_advertencia_P05_02)
        Me.Groupb20.Controls.Add(Me.Label33)
        Me.Groupb20.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb20.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb20.Name = "Groupb20"
        Me.Groupb20.Size = New System.Drawing.Size(380, 86)
        Me.Groupb20.TabIndex = 166
        Me.Groupb20.TabStop = False
        Me.Groupb20.Text = Nothing
        Me.Control_informacion_P05_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P05_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P05_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P05_02.Location = New System.Drawing.Point(350, 12)
        Me.Control_informacion_P05_02.Name = "Control_informacion_P05_02"
        Me.Control_informacion_P05_02.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P05_02.TabIndex = 75
        Me.Radio_P05_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P05_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P05_02_Si.Checked = True
        Me.Radio_P05_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P05_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P05_02_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P05_02_Si.Name = "Radio_P05_02_Si"
        Me.Radio_P05_02_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P05_02_Si.TabIndex = 0
        Me.Radio_P05_02_Si.TabStop = True
        Me.Radio_P05_02_Si.Tag = "1"
        Me.Radio_P05_02_Si.Text = "Si"
        Me.Radio_P05_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P05_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P05_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P05_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P05_02_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P05_02_No.Name = "Radio_P05_02_No"
        Me.Radio_P05_02_No.sAdvertencia = "Control_advertencia_P05_02"
        Me.Radio_P05_02_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P05_02_No.TabIndex = 1
        Me.Radio_P05_02_No.Tag = "2"
        Me.Radio_P05_02_No.Text = "No"
        Me.Control_advertencia_P05_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P05_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P05_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P05_02.Location = New System.Drawing.Point(352, 58)
        Me.Control_advertencia_P05_02.mensaxe = "ADVERTENCIA: ""Debe cumplirse la condición de la pregunta""."
        Me.Control_advertencia_P05_02.Name = "Control_advertencia_P05_02"
        Me.Control_advertencia_P05_02.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P05_02.TabIndex = 74
        Me.Control_advertencia_P05_02.Visible = False
        Me.Label33.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(8, 12)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(356, 30)
        Me.Label33.TabIndex = 73
        Me.Label33.Text = "¿Los aseos, las cocinas y los cuartos de baño dispondrán de aberturas de extracci" & _
            "ón? (apartado 3.1.1.1.a del HS3)"
        Me.Panel_DB_HS3_06.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS3_06.Controls.Add(Me.Label6)
        Me.Panel_DB_HS3_06.Controls.Add(Me.Groupb5)
        Me.Panel_DB_HS3_06.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS3_06.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS3_06.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS3_06.Name = "Panel_DB_HS3_06"
        Me.Panel_DB_HS3_06.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS3_06.TabIndex = 515
        Me.Label6.BackColor = System.Drawing.Color.White
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(5, 8)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(807, 40)
        Me.Label6.TabIndex = 128
        Me.Label6.Text = "Diseño (artículo 3). Sección HS 3 Calidad del aire interior"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Groupb5.BackColor = System.Drawing.Color.White
        Me.Groupb5.BorderColor = System.Drawing.Color.Black
        Me.Groupb5.Controls.Add(Me.Groupb6)
        Me.Groupb5.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb5.Location = New System.Drawing.Point(4, 60)
        Me.Groupb5.Name = "Groupb5"
        Me.Groupb5.Size = New System.Drawing.Size(809, 456)
        Me.Groupb5.TabIndex = 139
        Me.Groupb5.TabStop = False
        Me.Groupb5.Text = "Condiciones generales de los sistemas de ventilación (artículo 3.1)"
        Me.Groupb6.BackColor = System.Drawing.Color.White
        Me.Groupb6.BorderColor = System.Drawing.Color.Black
        Me.Groupb6.Controls.Add(Me.Ctrl_imagen_P06_01)
        Me.Groupb6.Controls.Add(Me.TPanel_P06_03)
        Me.Groupb6.Controls.Add(Me.TPanel_P06_02)
        Me.Groupb6.Controls.Add(Me.TPanel_P06_01)
        Me.Groupb6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb6.Location = New System.Drawing.Point(4, 22)
        Me.Groupb6.Name = "Groupb6"
        Me.Groupb6.Size = New System.Drawing.Size(801, 430)
        Me.Groupb6.TabIndex = 167
        Me.Groupb6.TabStop = False
        Me.Groupb6.Text = "Viviendas (3.1.1)"
        Me.Ctrl_imagen_P06_01.BordeEstilo = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ctrl_imagen_P06_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ctrl_imagen_P06_01.Imagen = CType(resources.GetObject("Ctrl_imagen_P06_01.Imagen"), System.Drawing.Image)
        Me.Ctrl_imagen_P06_01.Location = New System.Drawing.Point(418, 178)
        Me.Ctrl_imagen_P06_01.Modo_de_visualizacion_de_la_imagen = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ctrl_imagen_P06_01.Name = "Ctrl_imagen_P06_01"
        Me.Ctrl_imagen_P06_01.Size = New System.Drawing.Size(378, 248)
        Me.Ctrl_imagen_P06_01.TabIndex = 188
        Me.Ctrl_imagen_P06_01.Titulo = "Figura 3.1 Ejemplos de ventilación en el interior de las viviendas"
        Me.Ctrl_imagen_P06_01.ToolTip_mensaje = "Pulsa para ver la imagen"
        Me.TPanel_P06_03.Alto_fijo = 63
        Me.TPanel_P06_03.Ancho_fijo = 378
        Me.TPanel_P06_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P06_03.Controls.Add(Me.Groupb14)
        Me.TPanel_P06_03.DATO10 = Nothing
        Me.TPanel_P06_03.DATO11 = Nothing
        Me.TPanel_P06_03.DATO11a = Nothing
        Me.TPanel_P06_03.DATO12 = Nothing
        Me.TPanel_P06_03.DATO3 = Nothing
        Me.TPanel_P06_03.DATO8 = Nothing
        Me.TPanel_P06_03.DATO9 = Nothing
        Me.TPanel_P06_03.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P06_03.Location = New System.Drawing.Point(418, 110)
        Me.TPanel_P06_03.Name = "TPanel_P06_03"
        Me.TPanel_P06_03.Size = New System.Drawing.Size(378, 63)
        Me.TPanel_P06_03.TabIndex = 187
        Me.Groupb14.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb14.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb14.Controls.Add(Me.Control_informacion_P06_02)
        Me.Groupb14.Controls.Add(Me.Radio_P06_04_Si)
        Me.Groupb14.Controls.Add(Me.Radio_P06_04_No)
        Me.Groupb14.Controls.Add(Me.Label11)
        Me.Groupb14.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb14.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb14.Name = "Groupb14"
        Me.Groupb14.Size = New System.Drawing.Size(380, 72)
        Me.Groupb14.TabIndex = 166
        Me.Groupb14.TabStop = False
        Me.Groupb14.Text = Nothing
        Me.Control_informacion_P06_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P06_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P06_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P06_02.Location = New System.Drawing.Point(350, 12)
        Me.Control_informacion_P06_02.Name = "Control_informacion_P06_02"
        Me.Control_informacion_P06_02.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P06_02.TabIndex = 74
        Me.Radio_P06_04_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P06_04_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P06_04_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P06_04_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P06_04_Si.Location = New System.Drawing.Point(16, 32)
        Me.Radio_P06_04_Si.Name = "Radio_P06_04_Si"
        Me.Radio_P06_04_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P06_04_Si.TabIndex = 0
        Me.Radio_P06_04_Si.Tag = "1"
        Me.Radio_P06_04_Si.Text = "Si"
        Me.Radio_P06_04_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P06_04_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P06_04_No.Checked = True
        Me.Radio_P06_04_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P06_04_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P06_04_No.Location = New System.Drawing.Point(16, 48)
        Me.Radio_P06_04_No.Name = "Radio_P06_04_No"
        Me.Radio_P06_04_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P06_04_No.TabIndex = 1
        Me.Radio_P06_04_No.TabStop = True
        Me.Radio_P06_04_No.Tag = "2"
        Me.Radio_P06_04_No.Text = "No"
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(8, 12)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(348, 16)
        Me.Label11.TabIndex = 73
        Me.Label11.Text = "¿Existe algún local con extracción compartimentado? "
        Me.TPanel_P06_02.Alto_fijo = 77
        Me.TPanel_P06_02.Ancho_fijo = 378
        Me.TPanel_P06_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P06_02.Controls.Add(Me.Groupb8)
        Me.TPanel_P06_02.DATO10 = Nothing
        Me.TPanel_P06_02.DATO11 = Nothing
        Me.TPanel_P06_02.DATO11a = Nothing
        Me.TPanel_P06_02.DATO12 = Nothing
        Me.TPanel_P06_02.DATO3 = Nothing
        Me.TPanel_P06_02.DATO8 = Nothing
        Me.TPanel_P06_02.DATO9 = Nothing
        Me.TPanel_P06_02.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P06_02.Location = New System.Drawing.Point(418, 28)
        Me.TPanel_P06_02.Name = "TPanel_P06_02"
        Me.TPanel_P06_02.Size = New System.Drawing.Size(378, 77)
        Me.TPanel_P06_02.TabIndex = 183
        Me.Groupb8.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb8.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb8.Controls.Add(Me.Control_informacion_P06_01)
        Me.Groupb8.Controls.Add(Me.Radio_P06_03_Si)
        Me.Groupb8.Controls.Add(Me.Radio_P06_03_No)
        Me.Groupb8.Controls.Add(Me.Control_advertencia_P06_03)
        Me.Groupb8.Controls.Add(Me.Label9)
        Me.Groupb8.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb8.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb8.Name = "Groupb8"
        Me.Groupb8.Size = New System.Drawing.Size(380, 86)
        Me.Groupb8.TabIndex = 166
        Me.Groupb8.TabStop = False
        Me.Groupb8.Text = Nothing
        Me.Control_informacion_P06_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P06_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P06_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P06_01.Location = New System.Drawing.Point(350, 12)
        Me.Control_informacion_P06_01.Name = "Control_informacion_P06_01"
        Me.Control_informacion_P06_01.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P06_01.TabIndex = 75
        Me.Radio_P06_03_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P06_03_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P06_03_Si.Checked = True
        Me.Radio_P06_03_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P06_03_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P06_03_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P06_03_Si.Name = "Radio_P06_03_Si"
        Me.Radio_P06_03_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P06_03_Si.TabIndex = 0
        Me.Radio_P06_03_Si.TabStop = True
        Me.Radio_P06_03_Si.Tag = "1"
        Me.Radio_P06_03_Si.Text = "Si"
        Me.Radio_P06_03_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P06_03_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P06_03_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P06_03_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P06_03_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P06_03_No.Name = "Radio_P06_03_No"
        Me.Radio_P06_03_No.sAdvertencia = "Control_advertencia_P06_03"
        Me.Radio_P06_03_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P06_03_No.TabIndex = 1
        Me.Radio_P06_03_No.Tag = "2"
        Me.Radio_P06_03_No.Text = "No"
        Me.Control_advertencia_P06_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P06_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P06_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P06_03.Location = New System.Drawing.Point(352, 58)
        Me.Control_advertencia_P06_03.mensaxe = "ADVERTENCIA: ""Cuando la ventilación sea híbrida las aberturas de admisión deben c" & _
            "omunicar directamente con el exterior""."
        Me.Control_advertencia_P06_03.Name = "Control_advertencia_P06_03"
        Me.Control_advertencia_P06_03.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P06_03.TabIndex = 74
        Me.Control_advertencia_P06_03.Visible = False
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(8, 12)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(348, 30)
        Me.Label9.TabIndex = 73
        Me.Label9.Text = "¿Las aberturas de admisión comunican directamente con el exterior? (apartado 3.1." & _
            "1.1.d del HS3)"
        Me.TPanel_P06_01.Alto_fijo = 398
        Me.TPanel_P06_01.Ancho_fijo = 378
        Me.TPanel_P06_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P06_01.Controls.Add(Me.Groupb12)
        Me.TPanel_P06_01.DATO10 = Nothing
        Me.TPanel_P06_01.DATO11 = Nothing
        Me.TPanel_P06_01.DATO11a = Nothing
        Me.TPanel_P06_01.DATO12 = Nothing
        Me.TPanel_P06_01.DATO3 = Nothing
        Me.TPanel_P06_01.DATO8 = Nothing
        Me.TPanel_P06_01.DATO9 = Nothing
        Me.TPanel_P06_01.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))

    End Sub

End Class
