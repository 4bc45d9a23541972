Partial Public Class Form_Codigo_Tecnico_DB_HS_S4
    Inherits formulario_resx.form_resx

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart37()
        Me.Groupb365.BackColor = System.Drawing.Color.White
        Me.Groupb365.BorderColor = System.Drawing.Color.Black
        Me.Groupb365.Controls.Add(Me.TPanel_P71_05)
        Me.Groupb365.Controls.Add(Me.TPanel_P71_04)
        Me.Groupb365.Controls.Add(Me.TPanel_P71_02)
        Me.Groupb365.Controls.Add(Me.TPanel_P71_01)
        Me.Groupb365.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb365.Location = New System.Drawing.Point(4, 22)
        Me.Groupb365.Name = "Groupb365"
        Me.Groupb365.Size = New System.Drawing.Size(801, 430)
        Me.Groupb365.TabIndex = 167
        Me.Groupb365.TabStop = False
        Me.Groupb365.Text = "Ejecución de los sistemas de control de la presión (artículo 5.1.3) (5.1.3.1 Montaje del grupo de sobreelevación)"
        Me.TPanel_P71_05.Alto_fijo = 77
        Me.TPanel_P71_05.Ancho_fijo = 791
        Me.TPanel_P71_05.BackColor = System.Drawing.Color.FromArgb(226, 236, 242)
        Me.TPanel_P71_05.Controls.Add(Me.Groupb369)
        Me.TPanel_P71_05.DATO10 = Nothing
        Me.TPanel_P71_05.DATO11 = Nothing
        Me.TPanel_P71_05.DATO11a = Nothing
        Me.TPanel_P71_05.DATO12 = Nothing
        Me.TPanel_P71_05.DATO3 = Nothing
        Me.TPanel_P71_05.DATO8 = Nothing
        Me.TPanel_P71_05.DATO9 = Nothing
        Me.TPanel_P71_05.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P71_05.Location = New System.Drawing.Point(5, 326)
        Me.TPanel_P71_05.Name = "TPanel_P71_05"
        Me.TPanel_P71_05.Size = New System.Drawing.Size(791, 77)
        Me.TPanel_P71_05.TabIndex = 188
        Me.Groupb369.BackColor = System.Drawing.Color.FromArgb(226, 236, 242)
        Me.Groupb369.BorderColor = System.Drawing.Color.FromArgb(92, 120, 143)
        Me.Groupb369.Controls.Add(Me.Control_advertencia_P71_04)
        Me.Groupb369.Controls.Add(Me.Radio_P71_04_Si)
        Me.Groupb369.Controls.Add(Me.Radio_P71_04_No)
        Me.Groupb369.Controls.Add(Me.Label284)
        Me.Groupb369.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb369.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb369.Name = "Groupb369"
        Me.Groupb369.Size = New System.Drawing.Size(793, 86)
        Me.Groupb369.TabIndex = 166
        Me.Groupb369.TabStop = False
        Me.Groupb369.Text = Nothing
        Me.Control_advertencia_P71_04.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P71_04.BackColor = System.Drawing.Color.FromArgb(226, 236, 242)
        Me.Control_advertencia_P71_04.CorDeFondo = System.Drawing.Color.FromArgb(226, 236, 242)
        Me.Control_advertencia_P71_04.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P71_04.Location = New System.Drawing.Point(764, 58)
        Me.Control_advertencia_P71_04.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones  (apartado 5.1.3.1.1.4 HS4)""."
        Me.Control_advertencia_P71_04.Name = "Control_advertencia_P71_04"
        Me.Control_advertencia_P71_04.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P71_04.TabIndex = 75
        Me.Control_advertencia_P71_04.Visible = False
        Me.Radio_P71_04_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P71_04_Si.BorderColor = System.Drawing.Color.FromArgb(46, 94, 124)
        Me.Radio_P71_04_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P71_04_Si.Checked = True
        Me.Radio_P71_04_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P71_04_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P71_04_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P71_04_Si.Name = "Radio_P71_04_Si"
        Me.Radio_P71_04_Si.Size = New System.Drawing.Size(324, 19)
        Me.Radio_P71_04_Si.TabIndex = 0
        Me.Radio_P71_04_Si.TabStop = True
        Me.Radio_P71_04_Si.Tag = "1"
        Me.Radio_P71_04_Si.Text = "Si"
        Me.Radio_P71_04_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P71_04_No.BorderColor = System.Drawing.Color.FromArgb(46, 94, 124)
        Me.Radio_P71_04_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P71_04_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P71_04_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P71_04_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P71_04_No.Name = "Radio_P71_04_No"
        Me.Radio_P71_04_No.sAdvertencia = "Control_advertencia_P71_04"
        Me.Radio_P71_04_No.Size = New System.Drawing.Size(324, 19)
        Me.Radio_P71_04_No.TabIndex = 1
        Me.Radio_P71_04_No.Tag = "2"
        Me.Radio_P71_04_No.Text = "No"
        Me.Label284.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label284.Location = New System.Drawing.Point(8, 12)
        Me.Label284.Name = "Label284"
        Me.Label284.Size = New System.Drawing.Size(746, 30)
        Me.Label284.TabIndex = 73
        Me.Label284.Text = "¿Se dispondrá, en la tubería de alimentación al depósito de uno o varios dispositivos de cierre para evitar que el nivel de llenado del mismo supere el máximo previsto. Dichos dispositivos serán válvulas pilotadas? (apartado 5.1.3.1.1.4 HS4)"
        Me.TPanel_P71_04.Alto_fijo = 77
        Me.TPanel_P71_04.Ancho_fijo = 791
        Me.TPanel_P71_04.BackColor = System.Drawing.Color.FromArgb(226, 236, 242)
        Me.TPanel_P71_04.Controls.Add(Me.Groupb368)
        Me.TPanel_P71_04.DATO10 = Nothing
        Me.TPanel_P71_04.DATO11 = Nothing
        Me.TPanel_P71_04.DATO11a = Nothing
        Me.TPanel_P71_04.DATO12 = Nothing
        Me.TPanel_P71_04.DATO3 = Nothing
        Me.TPanel_P71_04.DATO8 = Nothing
        Me.TPanel_P71_04.DATO9 = Nothing
        Me.TPanel_P71_04.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P71_04.Location = New System.Drawing.Point(5, 244)
        Me.TPanel_P71_04.Name = "TPanel_P71_04"
        Me.TPanel_P71_04.Size = New System.Drawing.Size(791, 77)
        Me.TPanel_P71_04.TabIndex = 187
        Me.Groupb368.BackColor = System.Drawing.Color.FromArgb(226, 236, 242)
        Me.Groupb368.BorderColor = System.Drawing.Color.FromArgb(92, 120, 143)
        Me.Groupb368.Controls.Add(Me.Control_informacion_P71_01)
        Me.Groupb368.Controls.Add(Me.Control_advertencia_P71_03)
        Me.Groupb368.Controls.Add(Me.Radio_P71_03_Si)
        Me.Groupb368.Controls.Add(Me.Radio_P71_03_No)
        Me.Groupb368.Controls.Add(Me.Label283)
        Me.Groupb368.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb368.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb368.Name = "Groupb368"
        Me.Groupb368.Size = New System.Drawing.Size(793, 86)
        Me.Groupb368.TabIndex = 166
        Me.Groupb368.TabStop = False
        Me.Groupb368.Text = Nothing
        Me.Control_informacion_P71_01.BackColor = System.Drawing.Color.FromArgb(226, 236, 242)
        Me.Control_informacion_P71_01.CorDeFondo = System.Drawing.Color.FromArgb(226, 236, 242)
        Me.Control_informacion_P71_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P71_01.Location = New System.Drawing.Point(762, 12)
        Me.Control_informacion_P71_01.Name = "Control_informacion_P71_01"
        Me.Control_informacion_P71_01.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P71_01.TabIndex = 76
        Me.Control_advertencia_P71_03.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P71_03.BackColor = System.Drawing.Color.FromArgb(226, 236, 242)
        Me.Control_advertencia_P71_03.CorDeFondo = System.Drawing.Color.FromArgb(226, 236, 242)
        Me.Control_advertencia_P71_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P71_03.Location = New System.Drawing.Point(764, 58)
        Me.Control_advertencia_P71_03.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones  (apartado 5.1.3.1.1.3 HS4)""."
        Me.Control_advertencia_P71_03.Name = "Control_advertencia_P71_03"
        Me.Control_advertencia_P71_03.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P71_03.TabIndex = 75
        Me.Control_advertencia_P71_03.Visible = False
        Me.Radio_P71_03_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P71_03_Si.BorderColor = System.Drawing.Color.FromArgb(46, 94, 124)
        Me.Radio_P71_03_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P71_03_Si.Checked = True
        Me.Radio_P71_03_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P71_03_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P71_03_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P71_03_Si.Name = "Radio_P71_03_Si"
        Me.Radio_P71_03_Si.Size = New System.Drawing.Size(324, 19)
        Me.Radio_P71_03_Si.TabIndex = 0
        Me.Radio_P71_03_Si.TabStop = True
        Me.Radio_P71_03_Si.Tag = "1"
        Me.Radio_P71_03_Si.Text = "Si"
        Me.Radio_P71_03_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P71_03_No.BorderColor = System.Drawing.Color.FromArgb(46, 94, 124)
        Me.Radio_P71_03_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P71_03_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P71_03_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P71_03_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P71_03_No.Name = "Radio_P71_03_No"
        Me.Radio_P71_03_No.sAdvertencia = "Control_advertencia_P71_03"
        Me.Radio_P71_03_No.Size = New System.Drawing.Size(324, 19)
        Me.Radio_P71_03_No.TabIndex = 1
        Me.Radio_P71_03_No.Tag = "2"
        Me.Radio_P71_03_No.Text = "No"
        Me.Label283.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label283.Location = New System.Drawing.Point(8, 12)
        Me.Label283.Name = "Label283"
        Me.Label283.Size = New System.Drawing.Size(746, 30)
        Me.Label283.TabIndex = 73
        Me.Label283.Text = "¿Estarán, en todos los casos, provistos de un rebosadero, considerando las disposiciones contra retorno del agua especificadas en el punto 3.3? (apartado 5.1.3.1.1.3 HS4)"
        Me.TPanel_P71_02.Alto_fijo = 77
        Me.TPanel_P71_02.Ancho_fijo = 791
        Me.TPanel_P71_02.BackColor = System.Drawing.Color.FromArgb(226, 236, 242)
        Me.TPanel_P71_02.Controls.Add(Me.Groupb366)
        Me.TPanel_P71_02.DATO10 = Nothing
        Me.TPanel_P71_02.DATO11 = Nothing
        Me.TPanel_P71_02.DATO11a = Nothing
        Me.TPanel_P71_02.DATO12 = Nothing
        Me.TPanel_P71_02.DATO3 = Nothing
        Me.TPanel_P71_02.DATO8 = Nothing
        Me.TPanel_P71_02.DATO9 = Nothing
        Me.TPanel_P71_02.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P71_02.Location = New System.Drawing.Point(5, 162)
        Me.TPanel_P71_02.Name = "TPanel_P71_02"
        Me.TPanel_P71_02.Size = New System.Drawing.Size(791, 77)
        Me.TPanel_P71_02.TabIndex = 186
        Me.Groupb366.BackColor = System.Drawing.Color.FromArgb(226, 236, 242)
        Me.Groupb366.BorderColor = System.Drawing.Color.FromArgb(92, 120, 143)
        Me.Groupb366.Controls.Add(Me.Control_advertencia_P71_02)
        Me.Groupb366.Controls.Add(Me.Radio_P71_02_Si)
        Me.Groupb366.Controls.Add(Me.Radio_P71_02_No)
        Me.Groupb366.Controls.Add(Me.Label277)
        Me.Groupb366.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb366.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb366.Name = "Groupb366"
        Me.Groupb366.Size = New System.Drawing.Size(793, 86)
        Me.Groupb366.TabIndex = 166
        Me.Groupb366.TabStop = False
        Me.Groupb366.Text = Nothing
        Me.Control_advertencia_P71_02.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P71_02.BackColor = System.Drawing.Color.FromArgb(226, 236, 242)
        Me.Control_advertencia_P71_02.CorDeFondo = System.Drawing.Color.FromArgb(226, 236, 242)
        Me.Control_advertencia_P71_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P71_02.Location = New System.Drawing.Point(764, 58)
        Me.Control_advertencia_P71_02.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones  (apartado 5.1.3.1.1.2 HS4)""."
        Me.Control_advertencia_P71_02.Name = "Control_advertencia_P71_02"
        Me.Control_advertencia_P71_02.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P71_02.TabIndex = 75
        Me.Control_advertencia_P71_02.Visible = False
        Me.Radio_P71_02_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P71_02_Si.BorderColor = System.Drawing.Color.FromArgb(46, 94, 124)
        Me.Radio_P71_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P71_02_Si.Checked = True
        Me.Radio_P71_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P71_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P71_02_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P71_02_Si.Name = "Radio_P71_02_Si"
        Me.Radio_P71_02_Si.Size = New System.Drawing.Size(324, 19)
        Me.Radio_P71_02_Si.TabIndex = 0
        Me.Radio_P71_02_Si.TabStop = True
        Me.Radio_P71_02_Si.Tag = "1"
        Me.Radio_P71_02_Si.Text = "Si"
        Me.Radio_P71_02_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P71_02_No.BorderColor = System.Drawing.Color.FromArgb(46, 94, 124)
        Me.Radio_P71_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P71_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P71_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P71_02_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P71_02_No.Name = "Radio_P71_02_No"
        Me.Radio_P71_02_No.sAdvertencia = "Control_advertencia_P71_02"
        Me.Radio_P71_02_No.Size = New System.Drawing.Size(324, 19)
        Me.Radio_P71_02_No.TabIndex = 1
        Me.Radio_P71_02_No.Tag = "2"
        Me.Radio_P71_02_No.Text = "No"
        Me.Label277.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label277.Location = New System.Drawing.Point(8, 12)
        Me.Label277.Name = "Label277"
        Me.Label277.Size = New System.Drawing.Size(746, 30)
        Me.Label277.TabIndex = 73
        Me.Label277.Text = "En cuanto a su construcción: ¿Será capaz de resistir las cargas previstas debidas al agua contenida más las debidas a la sobrepresión de la red si es el caso? (apartado 5.1.3.1.1.2 HS4)"
        Me.TPanel_P71_01.Alto_fijo = 129
        Me.TPanel_P71_01.Ancho_fijo = 791
        Me.TPanel_P71_01.BackColor = System.Drawing.Color.FromArgb(226, 236, 242)
        Me.TPanel_P71_01.Controls.Add(Me.Groupb367)
        Me.TPanel_P71_01.DATO10 = Nothing
        Me.TPanel_P71_01.DATO11 = Nothing
        Me.TPanel_P71_01.DATO11a = Nothing
        Me.TPanel_P71_01.DATO12 = Nothing
        Me.TPanel_P71_01.DATO3 = Nothing
        Me.TPanel_P71_01.DATO8 = Nothing
        Me.TPanel_P71_01.DATO9 = Nothing
        Me.TPanel_P71_01.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P71_01.Location = New System.Drawing.Point(5, 28)
        Me.TPanel_P71_01.Name = "TPanel_P71_01"
        Me.TPanel_P71_01.Size = New System.Drawing.Size(791, 129)
        Me.TPanel_P71_01.TabIndex = 179
        Me.Groupb367.BackColor = System.Drawing.Color.FromArgb(226, 236, 242)
        Me.Groupb367.BorderColor = System.Drawing.Color.FromArgb(92, 120, 143)
        Me.Groupb367.Controls.Add(Me.Label278)
        Me.Groupb367.Controls.Add(Me.Label279)
        Me.Groupb367.Controls.Add(Me.Label280)
        Me.Groupb367.Controls.Add(Me.Label281)
        Me.Groupb367.Controls.Add(Me.Radio_P71_01_Si)
        Me.Groupb367.Controls.Add(Me.Radio_P71_01_No)
        Me.Groupb367.Controls.Add(Me.Control_advertencia_P71_01)
        Me.Groupb367.Controls.Add(Me.Label282)
        Me.Groupb367.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb367.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb367.Name = "Groupb367"
        Me.Groupb367.Size = New System.Drawing.Size(793, 138)
        Me.Groupb367.TabIndex = 166
        Me.Groupb367.TabStop = False
        Me.Groupb367.Text = Nothing
        Me.Label278.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label278.Location = New System.Drawing.Point(36, 64)
        Me.Label278.Name = "Label278"
        Me.Label278.Size = New System.Drawing.Size(720, 30)
        Me.Label278.TabIndex = 87
        Me.Label278.Text = "Habrá que asegurar todas las uniones con la atmósfera contra la entrada de animales e inmisiones nocivas con dispositivos eficaces tales como tamices de trama densa para ventilación y aireación, sifón para el rebosado."
        Me.Label279.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label279.Location = New System.Drawing.Point(22, 64)
        Me.Label279.Name = "Label279"
        Me.Label279.Size = New System.Drawing.Size(16, 16)
        Me.Label279.TabIndex = 86
        Me.Label279.Text = "b)"
        Me.Label280.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label280.Location = New System.Drawing.Point(36, 32)
        Me.Label280.Name = "Label280"
        Me.Label280.Size = New System.Drawing.Size(720, 30)
        Me.Label280.TabIndex = 85
        Me.Label280.Text = "El depósito habrá de estar fácilmente accesible y ser fácil de limpiar. Contará en cualquier caso con tapa y esta ha de estar asegurada contra deslizamiento y disponer en la zona más alta de suficiente ventilación y aireación;"
        Me.Label281.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label281.Location = New System.Drawing.Point(22, 32)
        Me.Label281.Name = "Label281"
        Me.Label281.Size = New System.Drawing.Size(16, 16)
        Me.Label281.TabIndex = 84
        Me.Label281.Text = "a)"
        Me.Radio_P71_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P71_01_Si.BorderColor = System.Drawing.Color.FromArgb(46, 94, 124)
        Me.Radio_P71_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P71_01_Si.Checked = True
        Me.Radio_P71_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P71_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P71_01_Si.Location = New System.Drawing.Point(16, 98)
        Me.Radio_P71_01_Si.Name = "Radio_P71_01_Si"
        Me.Radio_P71_01_Si.Size = New System.Drawing.Size(324, 19)
        Me.Radio_P71_01_Si.TabIndex = 0
        Me.Radio_P71_01_Si.TabStop = True
        Me.Radio_P71_01_Si.Tag = "1"
        Me.Radio_P71_01_Si.Text = "Si"
        Me.Radio_P71_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P71_01_No.BorderColor = System.Drawing.Color.FromArgb(46, 94, 124)
        Me.Radio_P71_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P71_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P71_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P71_01_No.Location = New System.Drawing.Point(16, 114)
        Me.Radio_P71_01_No.Name = "Radio_P71_01_No"
        Me.Radio_P71_01_No.sAdvertencia = "Control_advertencia_P71_01"
        Me.Radio_P71_01_No.Size = New System.Drawing.Size(324, 19)
        Me.Radio_P71_01_No.TabIndex = 1
        Me.Radio_P71_01_No.Tag = "2"
        Me.Radio_P71_01_No.Text = "No"
        Me.Control_advertencia_P71_01.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P71_01.BackColor = System.Drawing.Color.FromArgb(226, 236, 242)
        Me.Control_advertencia_P71_01.CorDeFondo = System.Drawing.Color.FromArgb(226, 236, 242)
        Me.Control_advertencia_P71_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P71_01.Location = New System.Drawing.Point(764, 110)
        Me.Control_advertencia_P71_01.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones  (apartado 5.1.3.1.1.1 HS4)""."
        Me.Control_advertencia_P71_01.Name = "Control_advertencia_P71_01"
        Me.Control_advertencia_P71_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P71_01.TabIndex = 75
        Me.Control_advertencia_P71_01.Visible = False
        Me.Label282.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label282.Location = New System.Drawing.Point(8, 12)
        Me.Label282.Name = "Label282"
        Me.Label282.Size = New System.Drawing.Size(746, 16)
        Me.Label282.TabIndex = 73
        Me.Label282.Text = "¿En estos depósitos el agua de consumo humano se almacenará bajo las siguientes premisas?: (apartado 5.1.3.1.1.1 HS4)"
        Me.Panel_DB_HS4_72.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS4_72.Controls.Add(Me.Label285)
        Me.Panel_DB_HS4_72.Controls.Add(Me.Groupb370)
        Me.Panel_DB_HS4_72.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS4_72.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS4_72.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS4_72.Name = "Panel_DB_HS4_72"
        Me.Panel_DB_HS4_72.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS4_72.TabIndex = 576
        Me.Label285.BackColor = System.Drawing.Color.White
        Me.Label285.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label285.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label285.ForeColor = System.Drawing.Color.Black
        Me.Label285.Location = New System.Drawing.Point(5, 8)
        Me.Label285.Name = "Label285"
        Me.Label285.Size = New System.Drawing.Size(807, 40)
        Me.Label285.TabIndex = 128
        Me.Label285.Text = "Construcción (artículo 5). Sección HS 4 Suministro de agua"
        Me.Label285.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Groupb370.BackColor = System.Drawing.Color.White
        Me.Groupb370.BorderColor = System.Drawing.Color.Black
        Me.Groupb370.Controls.Add(Me.Groupb371)
        Me.Groupb370.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb370.Location = New System.Drawing.Point(4, 60)
        Me.Groupb370.Name = "Groupb370"
        Me.Groupb370.Size = New System.Drawing.Size(809, 456)
        Me.Groupb370.TabIndex = 139
        Me.Groupb370.TabStop = False
        Me.Groupb370.Text = "Ejecución (artículo 5.1)"
        Me.Groupb371.BackColor = System.Drawing.Color.White
        Me.Groupb371.BorderColor = System.Drawing.Color.Black
        Me.Groupb371.Controls.Add(Me.TPanel_P72_01)
        Me.Groupb371.Controls.Add(Me.TPanel_P72_01_01)
        Me.Groupb371.Controls.Add(Me.TPanel_P72_04)
        Me.Groupb371.Controls.Add(Me.TPanel_P72_03)
        Me.Groupb371.Controls.Add(Me.TPanel_P72_02)
        Me.Groupb371.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb371.Location = New System.Drawing.Point(4, 22)
        Me.Groupb371.Name = "Groupb371"
        Me.Groupb371.Size = New System.Drawing.Size(801, 430)
        Me.Groupb371.TabIndex = 167
        Me.Groupb371.TabStop = False
        Me.Groupb371.Text = "Ejecución de los sistemas de control de la presión (artículo 5.1.3) (5.1.3.1 Montaje del grupo de sobreelevación)"
        Me.TPanel_P72_01.Alto_fijo = 107
        Me.TPanel_P72_01.Ancho_fijo = 378
        Me.TPanel_P72_01.BackColor = System.Drawing.Color.FromArgb(226, 236, 242)
        Me.TPanel_P72_01.Controls.Add(Me.Groupb360)
        Me.TPanel_P72_01.DATO10 = Nothing
        Me.TPanel_P72_01.DATO11 = Nothing
        Me.TPanel_P72_01.DATO11a = Nothing
        Me.TPanel_P72_01.DATO12 = Nothing
        Me.TPanel_P72_01.DATO3 = Nothing
        Me.TPanel_P72_01.DATO8 = Nothing
        Me.TPanel_P72_01.DATO9 = Nothing
        Me.TPanel_P72_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P72_01.Location = New System.Drawing.Point(5, 274)
        Me.TPanel_P72_01.Name = "TPanel_P72_01"
        Me.TPanel_P72_01.Size = New System.Drawing.Size(378, 107)
        Me.TPanel_P72_01.TabIndex = 190
        Me.Groupb360.BackColor = System.Drawing.Color.FromArgb(226, 236, 242)
        Me.Groupb360.BorderColor = System.Drawing.Color.FromArgb(92, 120, 143)
        Me.Groupb360.Controls.Add(Me.Label269)
        Me.Groupb360.Controls.Add(Me.Radio_P72_01_Si)
        Me.Groupb360.Controls.Add(Me.Radio_P72_01_No)
        Me.Groupb360.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb360.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb360.Name = "Groupb360"
        Me.Groupb360.Size = New System.Drawing.Size(380, 116)
        Me.Groupb360.TabIndex = 166
        Me.Groupb360.TabStop = False
        Me.Groupb360.Text = Nothing
        Me.Label269.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label269.Location = New System.Drawing.Point(8, 12)
        Me.Label269.Name = "Label269"
        Me.Label269.Size = New System.Drawing.Size(342, 44)
        Me.Label269.TabIndex = 73
        Me.Label269.Text = "¿Existe exceso de presión? (apartado 5.1.3.1.1.4 HS4)"
        Me.Radio_P72_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P72_01_Si.BorderColor = System.Drawing.Color.FromArgb(46, 94, 124)
        Me.Radio_P72_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P72_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P72_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P72_01_Si.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P72_01_Si.Name = "Radio_P72_01_Si"
        Me.Radio_P72_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P72_01_Si.sPanel = "TPanel_P72_01_01"
        Me.Radio_P72_01_Si.TabIndex = 0
        Me.Radio_P72_01_Si.Tag = "1"
        Me.Radio_P72_01_Si.Text = "Si"
        Me.Radio_P72_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P72_01_No.BorderColor = System.Drawing.Color.FromArgb(46, 94, 124)
        Me.Radio_P72_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P72_01_No.Checked = True
        Me.Radio_P72_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P72_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P72_01_No.Location = New System.Drawing.Point(16, 92)
        Me.Radio_P72_01_No.Name = "Radio_P72_01_No"
        Me.Radio_P72_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P72_01_No.TabIndex = 1
        Me.Radio_P72_01_No.TabStop = True
        Me.Radio_P72_01_No.Tag = "2"
        Me.Radio_P72_01_No.Text = "No"
        Me.TPanel_P72_01_01.Alto_fijo = 107
        Me.TPanel_P72_01_01.Ancho_fijo = 378
        Me.TPanel_P72_01_01.BackColor = System.Drawing.Color.FromArgb(226, 236, 242)
        Me.TPanel_P72_01_01.Controls.Add(Me.Groupb361)
        Me.TPanel_P72_01_01.DATO10 = Nothing
        Me.TPanel_P72_01_01.DATO11 = Nothing
        Me.TPanel_P72_01_01.DATO11a = Nothing
        Me.TPanel_P72_01_01.DATO12 = Nothing
        Me.TPanel_P72_01_01.DATO3 = Nothing
        Me.TPanel_P72_01_01.DATO8 = Nothing
        Me.TPanel_P72_01_01.DATO9 = Nothing
        Me.TPanel_P72_01_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P72_01_01.Location = New System.Drawing.Point(418, 274)
        Me.TPanel_P72_01_01.Name = "TPanel_P72_01_01"
        Me.TPanel_P72_01_01.Size = New System.Drawing.Size(378, 107)
        Me.TPanel_P72_01_01.TabIndex = 189
        Me.TPanel_P72_01_01.Visible = False
        Me.Groupb361.BackColor = System.Drawing.Color.FromArgb(226, 236, 242)
        Me.Groupb361.BorderColor = System.Drawing.Color.FromArgb(92, 120, 143)
        Me.Groupb361.Controls.Add(Me.Label273)
        Me.Groupb361.Controls.Add(Me.Radio_P72_01_Si_01_Si)
        Me.Groupb361.Controls.Add(Me.Radio_P72_01_Si_01_No)
        Me.Groupb361.Controls.Add(Me.Control_advertencia_P72_01)
        Me.Groupb361.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb361.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb361.Name = "Groupb361"
        Me.Groupb361.Size = New System.Drawing.Size(380, 116)
        Me.Groupb361.TabIndex = 166
        Me.Groupb361.TabStop = False
        Me.Groupb361.Text = Nothing
        Me.Label273.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label273.Location = New System.Drawing.Point(8, 12)
        Me.Label273.Name = "Label273"
        Me.Label273.Size = New System.Drawing.Size(342, 60)
        Me.Label273.TabIndex = 73
        Me.Label273.Text = "¿Se interpondrá , antes de las válvulas pilotadas descritas en la pregunta previa, una que limite dicha presión con el fin de no producir el deterioro de las anteriores? (apartado 5.1.3.1.1.4 HS4)"
        Me.Radio_P72_01_Si_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P72_01_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(46, 94, 124)
        Me.Radio_P72_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P72_01_Si_01_Si.Checked = True
        Me.Radio_P72_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P72_01_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P72_01_Si_01_Si.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P72_01_Si_01_Si.Name = "Radio_P72_01_Si_01_Si"
        Me.Radio_P72_01_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P72_01_Si_01_Si.TabIndex = 0
        Me.Radio_P72_01_Si_01_Si.TabStop = True
        Me.Radio_P72_01_Si_01_Si.Tag = "1"
        Me.Radio_P72_01_Si_01_Si.Text = "Si"
        Me.Radio_P72_01_Si_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P72_01_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(46, 94, 124)
        Me.Radio_P72_01_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P72_01_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P72_01_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P72_01_Si_01_No.Location = New System.Drawing.Point(16, 92)
        Me.Radio_P72_01_Si_01_No.Name = "Radio_P72_01_Si_01_No"
        Me.Radio_P72_01_Si_01_No.sAdvertencia = "Control_advertencia_P72_01"
        Me.Radio_P72_01_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P72_01_Si_01_No.TabIndex = 1
        Me.Radio_P72_01_Si_01_No.Tag = "2"
        Me.Radio_P72_01_Si_01_No.Text = "No"
        Me.Control_advertencia_P72_01.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P72_01.BackColor = System.Drawing.Color.FromArgb(226, 236, 242)
        Me.Control_advertencia_P72_01.CorDeFondo = System.Drawing.Color.FromArgb(226, 236, 242)
        Me.Control_advertencia_P72_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P72_01.Location = New System.Drawing.Point(351, 88)
        Me.Control_advertencia_P72_01.mensaxe = "ADVERTENCIA: ""Debe protegerse con el revestimiento indicado. (apartado 5.1.1.3.1.2.a HS4)""."
        Me.Control_advertencia_P72_01.Name = "Control_advertencia_P72_01"
        Me.Control_advertencia_P72_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P72_01.TabIndex = 74
        Me.Control_advertencia_P72_01.Visible = False
        Me.TPanel_P72_04.Alto_fijo = 77
        Me.TPanel_P72_04.Ancho_fijo = 791
        Me.TPanel_P72_04.BackColor = System.Drawing.Color.FromArgb(226, 236, 242)
        Me.TPanel_P72_04.Controls.Add(Me.Groupb372)
        Me.TPanel_P72_04.DATO10 = Nothing
        Me.TPanel_P72_04.DATO11 = Nothing
        Me.TPanel_P72_04.DATO11a = Nothing
        Me.TPanel_P72_04.DATO12 = Nothing
        Me.TPanel_P72_04.DATO3 = Nothing
        Me.TPanel_P72_04.DATO8 = Nothing
        Me.TPanel_P72_04.DATO9 = Nothing
        Me.TPanel_P72_04.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P72_04.Location = New System.Drawing.Point(5, 192)
        Me.TPanel_P72_04.Name = "TPanel_P72_04"
        Me.TPanel_P72_04.Size = New System.Drawing.Size(791, 77)
        Me.TPanel_P72_04.TabIndex = 188
        Me.Groupb372.BackColor = System.Drawing.Color.FromArgb(226, 236, 242)
        Me.Groupb372.BorderColor = System.Drawing.Color.FromArgb(92, 120, 143)
        Me.Groupb372.Controls.Add(Me.Control_advertencia_P72_04)
        Me.Groupb372.Controls.Add(Me.Radio_P72_04_Si)
        Me.Groupb372.Controls.Add(Me.Radio_P72_04_No)
        Me.Groupb372.Controls.Add(Me.Label286)
        Me.Groupb372.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb372.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb372.Name = "Groupb372"
        Me.Groupb372.Size = New System.Drawing.Size(793, 86)
        Me.Groupb372.TabIndex = 166
        Me.Groupb372.TabStop = False
        Me.Groupb372.Text = Nothing
        Me.Control_advertencia_P72_04.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P72_04.BackColor = System.Drawing.Color.FromArgb(226, 236, 242)
        Me.Control_advertencia_P72_04.CorDeFondo = System.Drawing.Color.FromArgb(226, 236, 242)
        Me.Control_advertencia_P72_04.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P72_04.Location = New System.Drawing.Point(764, 58)
        Me.Control_advertencia_P72_04.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones  (apartado 5.1.3.1.1.6 HS4)""."
        Me.Control_advertencia_P72_04.Name = "Control_advertencia_P72_04"
        Me.Control_advertencia_P72_04.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P72_04.TabIndex = 75
        Me.Control_advertencia_P72_04.Visible = False
        Me.Radio_P72_04_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P72_04_Si.BorderColor = System.Drawing.Color.FromArgb(46, 94, 124)
        Me.Radio_P72_04_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P72_04_Si.Checked = True
        Me.Radio_P72_04_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P72_04_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P72_04_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P72_04_Si.Name = "Radio_P72_04_Si"
        Me.Radio_P72_04_Si.Size = New System.Drawing.Size(324, 19)
        Me.Radio_P72_04_Si.TabIndex = 0
    End Sub
End Class
