Partial Public Class Form_Codigo_Tecnico_DB_HS_S3
    Inherits formulario_resx.form_resx

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart12()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_Codigo_Tecnico_DB_HS_S3))
        Groupb85.TabStop = False
        Groupb85.Text = Nothing
        Radio_P17_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_P17_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P17_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Radio_P17_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Radio_P17_02_Si.Location = New System.Drawing.Point(16, 46)
        Radio_P17_02_Si.Name = "Radio_P17_02_Si"
        Radio_P17_02_Si.Size = New System.Drawing.Size(305, 19)
        Radio_P17_02_Si.sPanel = "TPanel_P17_02_01"
        Radio_P17_02_Si.TabIndex = 0
        Radio_P17_02_Si.Tag = "1"
        Radio_P17_02_Si.Text = "Si"
        Radio_P17_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_P17_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P17_02_No.Checked = True
        Radio_P17_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Radio_P17_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Radio_P17_02_No.Location = New System.Drawing.Point(16, 62)
        Radio_P17_02_No.Name = "Radio_P17_02_No"
        Radio_P17_02_No.Size = New System.Drawing.Size(305, 19)
        Radio_P17_02_No.TabIndex = 1
        Radio_P17_02_No.TabStop = True
        Radio_P17_02_No.Tag = "2"
        Radio_P17_02_No.Text = "No"
        Label76.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label76.Location = New System.Drawing.Point(8, 12)
        Label76.Name = "Label76"
        Label76.Size = New System.Drawing.Size(342, 30)
        Label76.TabIndex = 73
        Label76.Text = "¿En la zona común se dispondrán aberturas de admisión? (apartado 3.1.3.2.3 del H" & _
            "S3)"
        TPanel_P17_01.Alto_fijo = 77
        TPanel_P17_01.Ancho_fijo = 378
        TPanel_P17_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        TPanel_P17_01.Controls.Add(Me.Groupb87)
        TPanel_P17_01.DATO10 = Nothing
        TPanel_P17_01.DATO11 = Nothing
        TPanel_P17_01.DATO11a = Nothing
        TPanel_P17_01.DATO12 = Nothing
        TPanel_P17_01.DATO3 = Nothing
        TPanel_P17_01.DATO8 = Nothing
        TPanel_P17_01.DATO9 = Nothing
        TPanel_P17_01.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TPanel_P17_01.Location = New System.Drawing.Point(5, 110)
        TPanel_P17_01.Name = "TPanel_P17_01"
        TPanel_P17_01.Size = New System.Drawing.Size(378, 77)
        TPanel_P17_01.TabIndex = 182
        Groupb87.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Groupb87.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Groupb87.Controls.Add(Me.Radio_P17_01_Si)
        Groupb87.Controls.Add(Me.Radio_P17_01_No)
        Groupb87.Controls.Add(Me.Label78)
        Groupb87.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Groupb87.Location = New System.Drawing.Point(-1, -8)
        Groupb87.Name = "Groupb87"
        Groupb87.Size = New System.Drawing.Size(380, 86)
        Groupb87.TabIndex = 166
        Groupb87.TabStop = False
        Groupb87.Text = Nothing
        Radio_P17_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_P17_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P17_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Radio_P17_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Radio_P17_01_Si.Location = New System.Drawing.Point(16, 46)
        Radio_P17_01_Si.Name = "Radio_P17_01_Si"
        Radio_P17_01_Si.Size = New System.Drawing.Size(305, 19)
        Radio_P17_01_Si.TabIndex = 0
        Radio_P17_01_Si.Tag = "1"
        Radio_P17_01_Si.Text = "Si"
        Radio_P17_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_P17_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P17_01_No.Checked = True
        Radio_P17_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Radio_P17_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Radio_P17_01_No.Location = New System.Drawing.Point(16, 62)
        Radio_P17_01_No.Name = "Radio_P17_01_No"
        Radio_P17_01_No.Size = New System.Drawing.Size(305, 19)
        Radio_P17_01_No.TabIndex = 1
        Radio_P17_01_No.TabStop = True
        Radio_P17_01_No.Tag = "2"
        Radio_P17_01_No.Text = "No"
        Label78.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label78.Location = New System.Drawing.Point(8, 12)
        Label78.Name = "Label78"
        Label78.Size = New System.Drawing.Size(342, 30)
        Label78.TabIndex = 73
        Label78.Text = "¿Los trasteros se ventilan a través de la zona común? (apartado 3.1.3.2.1 del HS3" & _
            ")"
        Panel_DB_HS3_18.BackColor = System.Drawing.Color.White
        Panel_DB_HS3_18.Controls.Add(Me.Label77)
        Panel_DB_HS3_18.Controls.Add(Me.Groupb86)
        Panel_DB_HS3_18.Cursor = System.Windows.Forms.Cursors.Default
        Panel_DB_HS3_18.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Panel_DB_HS3_18.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Panel_DB_HS3_18.Location = New System.Drawing.Point(8, 32)
        Panel_DB_HS3_18.Name = "Panel_DB_HS3_18"
        Panel_DB_HS3_18.Size = New System.Drawing.Size(817, 520)
        Panel_DB_HS3_18.TabIndex = 527
        Label77.BackColor = System.Drawing.Color.White
        Label77.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label77.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label77.ForeColor = System.Drawing.Color.Black
        Label77.Location = New System.Drawing.Point(5, 8)
        Label77.Name = "Label77"
        Label77.Size = New System.Drawing.Size(807, 40)
        Label77.TabIndex = 128
        Label77.Text = "Diseño (artículo 3). Sección HS 3 Calidad del aire interior"
        Label77.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Groupb86.BackColor = System.Drawing.Color.White
        Groupb86.BorderColor = System.Drawing.Color.Black
        Groupb86.Controls.Add(Me.Groupb91)
        Groupb86.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Groupb86.Location = New System.Drawing.Point(4, 60)
        Groupb86.Name = "Groupb86"
        Groupb86.Size = New System.Drawing.Size(809, 456)
        Groupb86.TabIndex = 139
        Groupb86.TabStop = False
        Groupb86.Text = "Condiciones generales de los sistemas de ventilación (artículo 3.1)"
        Groupb91.BackColor = System.Drawing.Color.White
        Groupb91.BorderColor = System.Drawing.Color.Black
        Groupb91.Controls.Add(Me.TPanel_P18_04_01)
        Groupb91.Controls.Add(Me.TPanel_P18_04)
        Groupb91.Controls.Add(Me.Ctrl_imagen_P18_01)
        Groupb91.Controls.Add(Me.TPanel_P18_03)
        Groupb91.Controls.Add(Me.TPanel_P18_02)
        Groupb91.Controls.Add(Me.TPanel_P18_01)
        Groupb91.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Groupb91.Location = New System.Drawing.Point(4, 22)
        Groupb91.Name = "Groupb91"
        Groupb91.Size = New System.Drawing.Size(801, 430)
        Groupb91.TabIndex = 167
        Groupb91.TabStop = False
        Groupb91.Text = "Trasteros (artículo 3.1.3) (3.1.3.2 Medios de ventilación híbrida)"
        TPanel_P18_04_01.Alto_fijo = 77
        TPanel_P18_04_01.Ancho_fijo = 378
        TPanel_P18_04_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        TPanel_P18_04_01.Controls.Add(Me.Groupb167)
        TPanel_P18_04_01.DATO10 = Nothing
        TPanel_P18_04_01.DATO11 = Nothing
        TPanel_P18_04_01.DATO11a = Nothing
        TPanel_P18_04_01.DATO12 = Nothing
        TPanel_P18_04_01.DATO3 = Nothing
        TPanel_P18_04_01.DATO8 = Nothing
        TPanel_P18_04_01.DATO9 = Nothing
        TPanel_P18_04_01.Location = New System.Drawing.Point(418, 348)
        TPanel_P18_04_01.Name = "TPanel_P18_04_01"
        TPanel_P18_04_01.Size = New System.Drawing.Size(378, 77)
        TPanel_P18_04_01.TabIndex = 193
        TPanel_P18_04_01.Visible = False
        Groupb167.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Groupb167.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Groupb167.Controls.Add(Me.Radio_P18_04_Si_01_Si)
        Groupb167.Controls.Add(Me.Radio_P18_04_Si_01_No)
        Groupb167.Controls.Add(Me.Control_advertencia_P18_04)
        Groupb167.Controls.Add(Me.Label168)
        Groupb167.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Groupb167.Location = New System.Drawing.Point(-1, -8)
        Groupb167.Name = "Groupb167"
        Groupb167.Size = New System.Drawing.Size(380, 86)
        Groupb167.TabIndex = 166
        Groupb167.TabStop = False
        Groupb167.Text = Nothing
        Radio_P18_04_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_P18_04_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P18_04_Si_01_Si.Checked = True
        Radio_P18_04_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Radio_P18_04_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Radio_P18_04_Si_01_Si.Location = New System.Drawing.Point(16, 46)
        Radio_P18_04_Si_01_Si.Name = "Radio_P18_04_Si_01_Si"
        Radio_P18_04_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Radio_P18_04_Si_01_Si.TabIndex = 0
        Radio_P18_04_Si_01_Si.TabStop = True
        Radio_P18_04_Si_01_Si.Tag = "1"
        Radio_P18_04_Si_01_Si.Text = "Si"
        Radio_P18_04_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_P18_04_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P18_04_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Radio_P18_04_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Radio_P18_04_Si_01_No.Location = New System.Drawing.Point(16, 62)
        Radio_P18_04_Si_01_No.Name = "Radio_P18_04_Si_01_No"
        Radio_P18_04_Si_01_No.sAdvertencia = "Control_advertencia_P18_04"
        Radio_P18_04_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Radio_P18_04_Si_01_No.TabIndex = 1
        Radio_P18_04_Si_01_No.Tag = "2"
        Radio_P18_04_Si_01_No.Text = "No"
        Control_advertencia_P18_04.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Control_advertencia_P18_04.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Control_advertencia_P18_04.Cursor = System.Windows.Forms.Cursors.Hand
        Control_advertencia_P18_04.Location = New System.Drawing.Point(352, 58)
        Control_advertencia_P18_04.mensaxe = "ADVERTENCIA: "":  :  La longitud no puede superar los 10m  (apartado 3.1.3.2.3 de" & _
            "l HS3)""."
        Control_advertencia_P18_04.Name = "Control_advertencia_P18_04"
        Control_advertencia_P18_04.Size = New System.Drawing.Size(24, 24)
        Control_advertencia_P18_04.TabIndex = 74
        Control_advertencia_P18_04.Visible = False
        Label168.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label168.Location = New System.Drawing.Point(8, 12)
        Label168.Name = "Label168"
        Label168.Size = New System.Drawing.Size(342, 30)
        Label168.TabIndex = 73
        Label168.Text = "¿Las aberturas de extracción se conectan a conductos de extracción? "
        TPanel_P18_04.Alto_fijo = 77
        TPanel_P18_04.Ancho_fijo = 378
        TPanel_P18_04.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        TPanel_P18_04.Controls.Add(Me.Groupb202)
        TPanel_P18_04.DATO10 = Nothing
        TPanel_P18_04.DATO11 = Nothing
        TPanel_P18_04.DATO11a = Nothing
        TPanel_P18_04.DATO12 = Nothing
        TPanel_P18_04.DATO3 = Nothing
        TPanel_P18_04.DATO8 = Nothing
        TPanel_P18_04.DATO9 = Nothing
        TPanel_P18_04.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TPanel_P18_04.Location = New System.Drawing.Point(5, 348)
        TPanel_P18_04.Name = "TPanel_P18_04"
        TPanel_P18_04.Size = New System.Drawing.Size(378, 77)
        TPanel_P18_04.TabIndex = 192
        Groupb202.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Groupb202.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Groupb202.Controls.Add(Me.Radio_P18_04_Si)
        Groupb202.Controls.Add(Me.Radio_P18_04_No)
        Groupb202.Controls.Add(Me.Label266)
        Groupb202.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Groupb202.Location = New System.Drawing.Point(-1, -8)
        Groupb202.Name = "Groupb202"
        Groupb202.Size = New System.Drawing.Size(380, 86)
        Groupb202.TabIndex = 166
        Groupb202.TabStop = False
        Groupb202.Text = Nothing
        Radio_P18_04_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_P18_04_Si.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P18_04_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Radio_P18_04_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Radio_P18_04_Si.Location = New System.Drawing.Point(16, 46)
        Radio_P18_04_Si.Name = "Radio_P18_04_Si"
        Radio_P18_04_Si.Size = New System.Drawing.Size(305, 19)
        Radio_P18_04_Si.sPanel = "TPanel_P18_04_01"
        Radio_P18_04_Si.TabIndex = 0
        Radio_P18_04_Si.Tag = "1"
        Radio_P18_04_Si.Text = "Si"
        Radio_P18_04_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_P18_04_No.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P18_04_No.Checked = True
        Radio_P18_04_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Radio_P18_04_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Radio_P18_04_No.Location = New System.Drawing.Point(16, 62)
        Radio_P18_04_No.Name = "Radio_P18_04_No"
        Radio_P18_04_No.Size = New System.Drawing.Size(305, 19)
        Radio_P18_04_No.TabIndex = 1
        Radio_P18_04_No.TabStop = True
        Radio_P18_04_No.Tag = "2"
        Radio_P18_04_No.Text = "No"
        Label266.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label266.Location = New System.Drawing.Point(8, 12)
        Label266.Name = "Label266"
        Label266.Size = New System.Drawing.Size(342, 30)
        Label266.TabIndex = 73
        Label266.Text = "¿Hay aberturas de extracción? (apartado 3.1.3.2.4 del HS3)"
        Ctrl_imagen_P18_01.BordeEstilo = System.Windows.Forms.BorderStyle.FixedSingle
        Ctrl_imagen_P18_01.Cursor = System.Windows.Forms.Cursors.Hand
        Ctrl_imagen_P18_01.Imagen = CType(resources.GetObject("Ctrl_imagen_P18_01.Imagen"), System.Drawing.Image)
        Ctrl_imagen_P18_01.Location = New System.Drawing.Point(418, 26)
        Ctrl_imagen_P18_01.Modo_de_visualizacion_de_la_imagen = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Ctrl_imagen_P18_01.Name = "Ctrl_imagen_P18_01"
        Ctrl_imagen_P18_01.Size = New System.Drawing.Size(378, 317)
        Ctrl_imagen_P18_01.TabIndex = 191
        Ctrl_imagen_P18_01.Titulo = "Figura 3.2 Ejemplos de tipos de ventilación en trasteros"
        Ctrl_imagen_P18_01.ToolTip_mensaje = "Pulsa para ver la imagen"
        TPanel_P18_03.Alto_fijo = 91
        TPanel_P18_03.Ancho_fijo = 378
        TPanel_P18_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        TPanel_P18_03.Controls.Add(Me.Groupb92)
        TPanel_P18_03.DATO10 = Nothing
        TPanel_P18_03.DATO11 = Nothing
        TPanel_P18_03.DATO11a = Nothing
        TPanel_P18_03.DATO12 = Nothing
        TPanel_P18_03.DATO3 = Nothing
        TPanel_P18_03.DATO8 = Nothing
        TPanel_P18_03.DATO9 = Nothing
        TPanel_P18_03.Location = New System.Drawing.Point(5, 252)
        TPanel_P18_03.Name = "TPanel_P18_03"
        TPanel_P18_03.Size = New System.Drawing.Size(378, 91)
        TPanel_P18_03.TabIndex = 188
        Groupb92.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Groupb92.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Groupb92.Controls.Add(Me.Radio_P18_03_Si)
        Groupb92.Controls.Add(Me.Radio_P18_03_No)
        Groupb92.Controls.Add(Me.Control_advertencia_P18_03)
        Groupb92.Controls.Add(Me.Label82)
        Groupb92.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Groupb92.Location = New System.Drawing.Point(-1, -8)
        Groupb92.Name = "Groupb92"
        Groupb92.Size = New System.Drawing.Size(380, 100)
        Groupb92.TabIndex = 166
        Groupb92.TabStop = False
        Groupb92.Text = Nothing
        Radio_P18_03_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_P18_03_Si.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P18_03_Si.Checked = True
        Radio_P18_03_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Radio_P18_03_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Radio_P18_03_Si.Location = New System.Drawing.Point(16, 60)
        Radio_P18_03_Si.Name = "Radio_P18_03_Si"
        Radio_P18_03_Si.Size = New System.Drawing.Size(305, 19)
        Radio_P18_03_Si.TabIndex = 0
        Radio_P18_03_Si.TabStop = True
        Radio_P18_03_Si.Tag = "1"
        Radio_P18_03_Si.Text = "Si"
        Radio_P18_03_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_P18_03_No.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P18_03_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Radio_P18_03_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Radio_P18_03_No.Location = New System.Drawing.Point(16, 76)
        Radio_P18_03_No.Name = "Radio_P18_03_No"
        Radio_P18_03_No.sAdvertencia = "Control_advertencia_P18_03"
        Radio_P18_03_No.Size = New System.Drawing.Size(305, 19)
        Radio_P18_03_No.TabIndex = 1
        Radio_P18_03_No.Tag = "2"
        Radio_P18_03_No.Text = "No"
        Control_advertencia_P18_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Control_advertencia_P18_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Control_advertencia_P18_03.Cursor = System.Windows.Forms.Cursors.Hand
        Control_advertencia_P18_03.Location = New System.Drawing.Point(352, 72)
        Control_advertencia_P18_03.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones (apartado 3.1.3.2.5 del HS3)""."
        Control_advertencia_P18_03.Name = "Control_advertencia_P18_03"
        Control_advertencia_P18_03.Size = New System.Drawing.Size(24, 24)
        Control_advertencia_P18_03.TabIndex = 74
        Control_advertencia_P18_03.Visible = False
        Label82.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label82.Location = New System.Drawing.Point(8, 12)
        Label82.Name = "Label82"
        Label82.Size = New System.Drawing.Size(342, 44)
        Label82.TabIndex = 73
        Label82.Text = "¿Las aberturas de paso de cada trastero se separarán verticalmente 1,5 m como míni" & _
            "mo? (apartado 3.1.3.2.6 del HS3) "
        TPanel_P18_02.Alto_fijo = 107
        TPanel_P18_02.Ancho_fijo = 378
        TPanel_P18_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        TPanel_P18_02.Controls.Add(Me.Groupb93)
        TPanel_P18_02.DATO10 = Nothing
        TPanel_P18_02.DATO11 = Nothing
        TPanel_P18_02.DATO11a = Nothing
        TPanel_P18_02.DATO12 = Nothing
        TPanel_P18_02.DATO3 = Nothing
        TPanel_P18_02.DATO8 = Nothing
        TPanel_P18_02.DATO9 = Nothing
        TPanel_P18_02.Location = New System.Drawing.Point(5, 140)
        TPanel_P18_02.Name = "TPanel_P18_02"
        TPanel_P18_02.Size = New System.Drawing.Size(378, 107)
        TPanel_P18_02.TabIndex = 187
        Groupb93.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Groupb93.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Groupb93.Controls.Add(Me.Radio_P18_02_Si)
        Groupb93.Controls.Add(Me.Radio_P18_02_No)
        Groupb93.Controls.Add(Me.Control_advertencia_P18_02)
        Groupb93.Controls.Add(Me.Label83)
        Groupb93.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Groupb93.Location = New System.Drawing.Point(-1, -8)
        Groupb93.Name = "Groupb93"
        Groupb93.Size = New System.Drawing.Size(380, 116)
        Groupb93.TabIndex = 166
        Groupb93.TabStop = False
        Groupb93.Text = Nothing
        Radio_P18_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_P18_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P18_02_Si.Checked = True
        Radio_P18_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Radio_P18_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Radio_P18_02_Si.Location = New System.Drawing.Point(16, 76)
        Radio_P18_02_Si.Name = "Radio_P18_02_Si"
        Radio_P18_02_Si.Size = New System.Drawing.Size(305, 19)
        Radio_P18_02_Si.TabIndex = 0
        Radio_P18_02_Si.TabStop = True
        Radio_P18_02_Si.Tag = "1"
        Radio_P18_02_Si.Text = "Si"
        Radio_P18_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_P18_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P18_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Radio_P18_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Radio_P18_02_No.Location = New System.Drawing.Point(16, 92)
        Radio_P18_02_No.Name = "Radio_P18_02_No"
        Radio_P18_02_No.sAdvertencia = "Control_advertencia_P18_02"
        Radio_P18_02_No.Size = New System.Drawing.Size(305, 19)
        Radio_P18_02_No.TabIndex = 1
        Radio_P18_02_No.Tag = "2"
        Radio_P18_02_No.Text = "No"
        Control_advertencia_P18_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Control_advertencia_P18_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Control_advertencia_P18_02.Cursor = System.Windows.Forms.Cursors.Hand
        Control_advertencia_P18_02.Location = New System.Drawing.Point(352, 88)
        Control_advertencia_P18_02.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones (apartado 3.1.3.2.4 del HS3)""."
        Control_advertencia_P18_02.Name = "Control_advertencia_P18_02"
        Control_advertencia_P18_02.Size = New System.Drawing.Size(24, 24)
        Control_advertencia_P18_02.TabIndex = 74
        Control_advertencia_P18_02.Visible = False
        Label83.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label83.Location = New System.Drawing.Point(8, 12)
        Label83.Name = "Label83"
        Label83.Size = New System.Drawing.Size(344, 60)
        Label83.TabIndex = 73
        Label83.Text = "¿En las zonas comunes las aberturas de admisión y las de extracción se dispondrán" & _
            " de tal forma que ningún punto del local diste más de 15 m de la abertura más pr" & _
            "óxima? (apartado 3.1.3.2.5 del HS3) "
        TPanel_P18_01.Alto_fijo = 107
        TPanel_P18_01.Ancho_fijo = 378
        TPanel_P18_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        TPanel_P18_01.Controls.Add(Me.Groupb97)
        TPanel_P18_01.DATO10 = Nothing
        TPanel_P18_01.DATO11 = Nothing
        TPanel_P18_01.DATO11a = Nothing
        TPanel_P18_01.DATO12 = Nothing
        TPanel_P18_01.DATO3 = Nothing
        TPanel_P18_01.DATO8 = Nothing
        TPanel_P18_01.DATO9 = Nothing
        TPanel_P18_01.Location = New System.Drawing.Point(5, 28)
        TPanel_P18_01.Name = "TPanel_P18_01"
        TPanel_P18_01.Size = New System.Drawing.Size(378, 107)
        TPanel_P18_01.TabIndex = 179
        Groupb97.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Groupb97.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Groupb97.Controls.Add(Me.Control_informacion_P18_01)
        Groupb97.Controls.Add(Me.Control_advertencia_P18_01)
        Groupb97.Controls.Add(Me.Radio_P18_01_Si)
        Groupb97.Controls.Add(Me.Radio_P18_01_No)
        Groupb97.Controls.Add(Me.Label87)
        Groupb97.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Groupb97.Location = New System.Drawing.Point(-1, -8)
        Groupb97.Name = "Groupb97"
        Groupb97.Size = New System.Drawing.Size(380, 116)
        Groupb97.TabIndex = 166
        Groupb97.TabStop = False
        Groupb97.Text = Nothing
        Control_informacion_P18_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Control_informacion_P18_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Control_informacion_P18_01.Cursor = System.Windows.Forms.Cursors.Hand
        Control_informacion_P18_01.Location = New System.Drawing.Point(350, 12)
        Control_informacion_P18_01.Name = "Control_informacion_P18_01"
        Control_informacion_P18_01.Size = New System.Drawing.Size(26, 26)
        Control_informacion_P18_01.TabIndex = 76
        Control_advertencia_P18_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Control_advertencia_P18_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Control_advertencia_P18_01.Cursor = System.Windows.Forms.Cursors.Hand
        Control_advertencia_P18_01.Location = New System.Drawing.Point(352, 88)
        Control_advertencia_P18_01.mensaxe = "ADVERTENCIA: ""Deben cuplirse las condiciones (apartado 3.1.3.2.2 del HS3)""."
        Control_advertencia_P18_01.Name = "Control_advertencia_P18_01"
        Control_advertencia_P18_01.Size = New System.Drawing.Size(24, 24)
        Control_advertencia_P18_01.TabIndex = 75
        Control_advertencia_P18_01.Visible = False
        Radio_P18_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_P18_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P18_01_Si.Checked = True
        Radio_P18_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Radio_P18_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Radio_P18_01_Si.Location = New System.Drawing.Point(16, 76)
        Radio_P18_01_Si.Name = "Radio_P18_01_Si"
        Radio_P18_01_Si.Size = New System.Drawing.Size(305, 19)
        Radio_P18_01_Si.TabIndex = 0
        Radio_P18_01_Si.TabStop = True
        Radio_P18_01_Si.Tag = "1"
        Radio_P18_01_Si.Text = "Si"
        Radio_P18_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_P18_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P18_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Radio_P18_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Radio_P18_01_No.Location = New System.Drawing.Point(16, 92)
        Radio_P18_01_No.Name = "Radio_P18_01_No"
        Radio_P18_01_No.sAdvertencia = "Control_advertencia_P18_01"
        Radio_P18_01_No.Size = New System.Drawing.Size(305, 19)
        Radio_P18_01_No.TabIndex = 1
        Radio_P18_01_No.Tag = "2"
        Radio_P18_01_No.Text = "No"
        Label87.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label87.Location = New System.Drawing.Point(8, 12)
        Label87.Name = "Label87"
        Label87.Size = New System.Drawing.Size(342, 60)
        Label87.TabIndex = 73
        Label87.Text = "¿Las aberturas de admisión de los trasteros comunicarán directamente con el exter" & _
            "ior y las aberturas de extracción  estarán conectadas a un conducto de extracció" & _
            "n? (apartado 3.1.3.2.2 del HS3)"
        Panel_DB_HS3_19.BackColor = System.Drawing.Color.White
        Panel_DB_HS3_19.Controls.Add(Me.Label79)
        Panel_DB_HS3_19.Controls.Add(Me.Groupb88)
        Panel_DB_HS3_19.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Panel_DB_HS3_19.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Panel_DB_HS3_19.Location = New System.Drawing.Point(8, 32)
        Panel_DB_HS3_19.Name = "Panel_DB_HS3_19"
        Panel_DB_HS3_19.Size = New System.Drawing.Size(817, 520)
        Panel_DB_HS3_19.TabIndex = 528
        Label79.BackColor = System.Drawing.Color.White
        Label79.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label79.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label79.ForeColor = System.Drawing.Color.Black
        Label79.Location = New System.Drawing.Point(5, 8)
        Label79.Name = "Label79"
        Label79.Size = New System.Drawing.Size(807, 40)
        Label79.TabIndex = 128
        Label79.Text = "Diseño (artículo 3). Sección HS 3 Calidad del aire interior"
        Label79.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Groupb88.BackColor = System.Drawing.Color.White
        Groupb88.BorderColor = System.Drawing.Color.Black
        Groupb88.Controls.Add(Me.Groupb94)
        Groupb88.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Groupb88.Location = New System.Drawing.Point(4, 60)
        Groupb88.Name = "Groupb88"
        Groupb88.Size = New System.Drawing.Size(809, 456)
        Groupb88.TabIndex = 139
        Groupb88.TabStop = False
        Groupb88.Text = "Condiciones generales de los sistemas de ventilación (artículo 3.1)"
        Groupb94.BackColor = System.Drawing.Color.White
        Groupb94.BorderColor = System.Drawing.Color.Black
        Groupb94.Controls.Add(Me.Ctrl_imagen_P19_01)
        Groupb94.Controls.Add(Me.TPanel_P19_01_02)
        Groupb94.Controls.Add(Me.TPanel_P19_01_01)
        Groupb94.Controls.Add(Me.TPanel_P19_02_01)
        Groupb94.Controls.Add(Me.TPanel_P19_02)
        Groupb94.Controls.Add(Me.TPanel_P19_01)
        Groupb94.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Groupb94.Location = New System.Drawing.Point(4, 22)
        Groupb94.Name = "Groupb94"
        Groupb94.Size = New System.Drawing.Size(801, 430)
        Groupb94.TabIndex = 167
        Groupb94.TabStop = False
        Groupb94.Text = "Trasteros (artículo 3.1.3) (3.1.3.2 Medios de ventilación mecánica)"
        Ctrl_imagen_P19_01.BordeEstilo = System.Windows.Forms.BorderStyle.FixedSingle
        Ctrl_imagen_P19_01.Cursor = System.Windows.Forms.Cursors.Hand
        Ctrl_imagen_P19_01.Imagen = CType(resources.GetObject("Ctrl_imagen_P19_01.Imagen"), System.Drawing.Image)
        Ctrl_imagen_P19_01.Location = New System.Drawing.Point(5, 192)
        Ctrl_imagen_P19_01.Modo_de_visualizacion_de_la_imagen = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Ctrl_imagen_P19_01.Name = "Ctrl_imagen_P19_01"
        Ctrl_imagen_P19_01.Size = New System.Drawing.Size(378, 234)
        Ctrl_imagen_P19_01.TabIndex = 190
        Ctrl_imagen_P19_01.Titulo = "Figura 3.2 Ejemplos de tipos de ventilación en trasteros"
        Ctrl_imagen_P19_01.ToolTip_mensaje = "Pulsa para ver la imagen"
        TPanel_P19_01_02.Alto_fijo = 77
        TPanel_P19_01_02.Ancho_fijo = 378
        TPanel_P19_01_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        TPanel_P19_01_02.Controls.Add(Me.Groupb95)
        TPanel_P19_01_02.DATO10 = Nothing
        TPanel_P19_01_02.DATO11 = Nothing
        TPanel_P19_01_02.DATO11a = Nothing
        TPanel_P19_01_02.DATO12 = Nothing
        TPanel_P19_01_02.DATO3 = Nothing
        TPanel_P19_01_02.DATO8 = Nothing
        TPanel_P19_01_02.DATO9 = Nothing
        TPanel_P19_01_02.Location = New System.Drawing.Point(418, 192)
        TPanel_P19_01_02.Name = "TPanel_P19_01_02"
        TPanel_P19_01_02.Size = New System.Drawing.Size(378, 77)
        TPanel_P19_01_02.TabIndex = 188
        TPanel_P19_01_02.Visible = False
        Groupb95.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Groupb95.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Groupb95.Controls.Add(Me.Control_informacion_P19_02)
        Groupb95.Controls.Add(Me.Radio_P19_01_Si_02_Si)
        Groupb95.Controls.Add(Me.Radio_P19_01_Si_02_No)
        Groupb95.Controls.Add(Me.Control_advertencia_P19_02)
        Groupb95.Controls.Add(Me.Label84)
        Groupb95.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Groupb95.Location = New System.Drawing.Point(-1, -8)
        Groupb95.Name = "Groupb95"
        Groupb95.Size = New System.Drawing.Size(380, 86)
        Groupb95.TabIndex = 166
        Groupb95.TabStop = False
        Groupb95.Text = Nothing
        Control_informacion_P19_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Control_informacion_P19_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Control_informacion_P19_02.Cursor = System.Windows.Forms.Cursors.Hand
        Control_informacion_P19_02.Location = New System.Drawing.Point(350, 12)
        Control_informacion_P19_02.Name = "Control_informacion_P19_02"
        Control_informacion_P19_02.Size = New System.Drawing.Size(26, 26)
        Control_informacion_P19_02.TabIndex = 75
        Radio_P19_01_Si_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_P19_01_Si_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P19_01_Si_02_Si.Checked = True
        Radio_P19_01_Si_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Radio_P19_01_Si_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Radio_P19_01_Si_02_Si.Location = New System.Drawing.Point(16, 46)
        Radio_P19_01_Si_02_Si.Name = "Radio_P19_01_Si_02_Si"
        Radio_P19_01_Si_02_Si.Size = New System.Drawing.Size(305, 19)
    End Sub

End Class
