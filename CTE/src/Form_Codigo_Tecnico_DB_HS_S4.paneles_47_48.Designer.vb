Option Strict Off
Option Explicit On

Partial Public Class Form_Codigo_Tecnico_DB_HS_S4
	Inherits formulario_resx.form_resx
	
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart24()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_Codigo_Tecnico_DB_HS_S4))
        Groupb211.TabStop = False
        Groupb211.Text = Nothing
        Control_advertencia_P46_01.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left, System.Windows.Forms.AnchorStyles)
        Control_advertencia_P46_01.BackColor = Color.White
        Control_advertencia_P46_01.CorDeFondo = Color.White
        Control_advertencia_P46_01.Cursor = System.Windows.Forms.Cursors.Hand
        Control_advertencia_P46_01.Location = New Point(352, 100)
        Control_advertencia_P46_01.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones (apartado 3.6.1 HS4)""."
        Control_advertencia_P46_01.Name = "Control_advertencia_P46_01"
        Control_advertencia_P46_01.Size = New Size(24, 24)
        Control_advertencia_P46_01.TabIndex = 75
        Control_advertencia_P46_01.Visible = False
        Radio_P46_01_Si.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left, System.Windows.Forms.AnchorStyles)
        Radio_P46_01_Si.BorderColor = Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_P46_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P46_01_Si.Checked = True
        Radio_P46_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Radio_P46_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Radio_P46_01_Si.Location = New Point(16, 88)
        Radio_P46_01_Si.Name = "Radio_P46_01_Si"
        Radio_P46_01_Si.Size = New Size(305, 19)
        Radio_P46_01_Si.sPanel = "TPanel_P46_01"
        Radio_P46_01_Si.TabIndex = 0
        Radio_P46_01_Si.TabStop = True
        Radio_P46_01_Si.Tag = "1"
        Radio_P46_01_Si.Text = "Si"
        Radio_P46_01_No.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left, System.Windows.Forms.AnchorStyles)
        Radio_P46_01_No.BorderColor = Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_P46_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P46_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Radio_P46_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Radio_P46_01_No.Location = New Point(16, 104)
        Radio_P46_01_No.Name = "Radio_P46_01_No"
        Radio_P46_01_No.sAdvertencia = "Control_advertencia_P46_01"
        Radio_P46_01_No.Size = New Size(305, 19)
        Radio_P46_01_No.TabIndex = 1
        Radio_P46_01_No.Tag = "2"
        Radio_P46_01_No.Text = "No"
        Label133.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label133.Location = New Point(8, 12)
        Label133.Name = "Label133"
        Label133.Size = New Size(342, 30)
        Label133.TabIndex = 73
        Label133.Text = "¿Se prevé la concurrencia pública? (apartado 3.6.1 HS4)"
        'TPanel_P46_01
        TPanel_P46_01.Alto_fijo = 119
        TPanel_P46_01.Ancho_fijo = 378
        TPanel_P46_01.BackColor = Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        TPanel_P46_01.Controls.Add(Groupb214)
        TPanel_P46_01.DATO10 = Nothing
        TPanel_P46_01.DATO11 = Nothing
        TPanel_P46_01.DATO11a = Nothing
        TPanel_P46_01.DATO12 = Nothing
        TPanel_P46_01.DATO3 = Nothing
        TPanel_P46_01.DATO8 = Nothing
        TPanel_P46_01.DATO9 = Nothing
        TPanel_P46_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TPanel_P46_01.Location = New Point(422, 38)
        TPanel_P46_01.Name = "TPanel_P46_01"
        TPanel_P46_01.Size = New Size(378, 119)
        TPanel_P46_01.TabIndex = 179
        Groupb214.BackColor = Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Groupb214.BorderColor = Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Groupb214.Controls.Add(Radio_P46_01_Si_01_Si)
        Groupb214.Controls.Add(Radio_P46_01_Si_01_No)
        Groupb214.Controls.Add(Control_advertencia_P46_02)
        Groupb214.Controls.Add(Label134)
        Groupb214.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Groupb214.Location = New Point(-1, -8)
        Groupb214.Name = "Groupb214"
        Groupb214.Size = New Size(380, 128)
        Groupb214.TabIndex = 166
        Groupb214.TabStop = False
        Groupb214.Text = Nothing
        Radio_P46_01_Si_01_Si.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left, System.Windows.Forms.AnchorStyles)
        Radio_P46_01_Si_01_Si.BorderColor = Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_P46_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P46_01_Si_01_Si.Checked = True
        Radio_P46_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Radio_P46_01_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Radio_P46_01_Si_01_Si.Location = New Point(16, 89)
        Radio_P46_01_Si_01_Si.Name = "Radio_P46_01_Si_01_Si"
        Radio_P46_01_Si_01_Si.Size = New Size(307, 19)
        Radio_P46_01_Si_01_Si.TabIndex = 0
        Radio_P46_01_Si_01_Si.TabStop = True
        Radio_P46_01_Si_01_Si.Tag = "1"
        Radio_P46_01_Si_01_Si.Text = "Si"
        Radio_P46_01_Si_01_No.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left, System.Windows.Forms.AnchorStyles)
        Radio_P46_01_Si_01_No.BorderColor = Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_P46_01_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P46_01_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Radio_P46_01_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Radio_P46_01_Si_01_No.Location = New Point(16, 105)
        Radio_P46_01_Si_01_No.Name = "Radio_P46_01_Si_01_No"
        Radio_P46_01_Si_01_No.sAdvertencia = "Control_advertencia_P46_02"
        Radio_P46_01_Si_01_No.Size = New Size(307, 19)
        Radio_P46_01_Si_01_No.TabIndex = 1
        Radio_P46_01_Si_01_No.Tag = "2"
        Radio_P46_01_Si_01_No.Text = "No"
        Control_advertencia_P46_02.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left, System.Windows.Forms.AnchorStyles)
        Control_advertencia_P46_02.BackColor = Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Control_advertencia_P46_02.CorDeFondo = Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Control_advertencia_P46_02.Cursor = System.Windows.Forms.Cursors.Hand
        Control_advertencia_P46_02.Location = New Point(352, 101)
        Control_advertencia_P46_02.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones (apartado 3.6.1 HS4)""."
        Control_advertencia_P46_02.Name = "Control_advertencia_P46_02"
        Control_advertencia_P46_02.Size = New Size(24, 24)
        Control_advertencia_P46_02.TabIndex = 74
        Control_advertencia_P46_02.Visible = False
        Label134.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label134.Location = New Point(8, 12)
        Label134.Name = "Label134"
        Label134.Size = New Size(342, 74)
        Label134.TabIndex = 73
        Label134.Text = "¿En esos edificios se contará con dispositivos de ahorro de agua en los grifos co" & _
    "mo  grifos con aireadores, grifería termostática, grifos con sensores infrarroj" & _
    "os, grifos con pulsador temporizador, fluxores y llaves de regulación antes de " & _
    "los puntos de consumo? (apartado 3.6.1 HS4)"
        Groupb210.BackColor = Color.White
        Groupb210.BorderColor = Color.Black
        Groupb210.Controls.Add(Control_advertencia_P46_03)
        Groupb210.Controls.Add(Radio_P46_02_Si)
        Groupb210.Controls.Add(Radio_P46_02_No)
        Groupb210.Controls.Add(Label132)
        Groupb210.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Groupb210.Location = New Point(8, 154)
        Groupb210.Name = "Groupb210"
        Groupb210.Size = New Size(380, 86)
        Groupb210.TabIndex = 180
        Groupb210.TabStop = False
        Groupb210.Text = Nothing
        Control_advertencia_P46_03.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left, System.Windows.Forms.AnchorStyles)
        Control_advertencia_P46_03.BackColor = Color.White
        Control_advertencia_P46_03.CorDeFondo = Color.White
        Control_advertencia_P46_03.Cursor = System.Windows.Forms.Cursors.Hand
        Control_advertencia_P46_03.Location = New Point(352, 58)
        Control_advertencia_P46_03.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones (apartado 3.6.2 HS4)""."
        Control_advertencia_P46_03.Name = "Control_advertencia_P46_03"
        Control_advertencia_P46_03.Size = New Size(24, 24)
        Control_advertencia_P46_03.TabIndex = 75
        Control_advertencia_P46_03.Visible = False
        Radio_P46_02_Si.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left, System.Windows.Forms.AnchorStyles)
        Radio_P46_02_Si.BorderColor = Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_P46_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P46_02_Si.Checked = True
        Radio_P46_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Radio_P46_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Radio_P46_02_Si.Location = New Point(16, 46)
        Radio_P46_02_Si.Name = "Radio_P46_02_Si"
        Radio_P46_02_Si.Size = New Size(305, 19)
        Radio_P46_02_Si.sPanel = "TPanel_P46_02"
        Radio_P46_02_Si.TabIndex = 0
        Radio_P46_02_Si.TabStop = True
        Radio_P46_02_Si.Tag = "1"
        Radio_P46_02_Si.Text = "Si"
        Radio_P46_02_No.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left, System.Windows.Forms.AnchorStyles)
        Radio_P46_02_No.BorderColor = Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_P46_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P46_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Radio_P46_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Radio_P46_02_No.Location = New Point(16, 62)
        Radio_P46_02_No.Name = "Radio_P46_02_No"
        Radio_P46_02_No.sAdvertencia = "Control_advertencia_P46_03"
        Radio_P46_02_No.Size = New Size(305, 19)
        Radio_P46_02_No.TabIndex = 1
        Radio_P46_02_No.Tag = "2"
        Radio_P46_02_No.Text = "No"
        Label132.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label132.Location = New Point(8, 12)
        Label132.Name = "Label132"
        Label132.Size = New Size(342, 30)
        Label132.TabIndex = 73
        Label132.Text = "¿Existen equipos que utilicen agua para consumo humano en la condensación de agen" & _
    "tes frigoríficos? (apartado 3.6.1 HS4)"
        'TPanel_P46_02
        TPanel_P46_02.Alto_fijo = 77
        TPanel_P46_02.Ancho_fijo = 378
        TPanel_P46_02.BackColor = Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        TPanel_P46_02.Controls.Add(Groupb215)
        TPanel_P46_02.DATO10 = Nothing
        TPanel_P46_02.DATO11 = Nothing
        TPanel_P46_02.DATO11a = Nothing
        TPanel_P46_02.DATO12 = Nothing
        TPanel_P46_02.DATO3 = Nothing
        TPanel_P46_02.DATO8 = Nothing
        TPanel_P46_02.DATO9 = Nothing
        TPanel_P46_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TPanel_P46_02.Location = New Point(422, 162)
        TPanel_P46_02.Name = "TPanel_P46_02"
        TPanel_P46_02.Size = New Size(378, 77)
        TPanel_P46_02.TabIndex = 181
        Groupb215.BackColor = Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Groupb215.BorderColor = Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Groupb215.Controls.Add(Radio_P46_02_Si_01_Si)
        Groupb215.Controls.Add(Radio_P46_02_Si_01_No)
        Groupb215.Controls.Add(Control_advertencia_P46_04)
        Groupb215.Controls.Add(Label139)
        Groupb215.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Groupb215.Location = New Point(-1, -8)
        Groupb215.Name = "Groupb215"
        Groupb215.Size = New Size(380, 86)
        Groupb215.TabIndex = 166
        Groupb215.TabStop = False
        Groupb215.Text = Nothing
        Radio_P46_02_Si_01_Si.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left, System.Windows.Forms.AnchorStyles)
        Radio_P46_02_Si_01_Si.BorderColor = Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_P46_02_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P46_02_Si_01_Si.Checked = True
        Radio_P46_02_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Radio_P46_02_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Radio_P46_02_Si_01_Si.Location = New Point(16, 47)
        Radio_P46_02_Si_01_Si.Name = "Radio_P46_02_Si_01_Si"
        Radio_P46_02_Si_01_Si.Size = New Size(307, 19)
        Radio_P46_02_Si_01_Si.TabIndex = 0
        Radio_P46_02_Si_01_Si.TabStop = True
        Radio_P46_02_Si_01_Si.Tag = "1"
        Radio_P46_02_Si_01_Si.Text = "Si"
        Radio_P46_02_Si_01_No.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left, System.Windows.Forms.AnchorStyles)
        Radio_P46_02_Si_01_No.BorderColor = Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_P46_02_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P46_02_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Radio_P46_02_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Radio_P46_02_Si_01_No.Location = New Point(16, 63)
        Radio_P46_02_Si_01_No.Name = "Radio_P46_02_Si_01_No"
        Radio_P46_02_Si_01_No.sAdvertencia = "Control_advertencia_P46_04"
        Radio_P46_02_Si_01_No.Size = New Size(307, 19)
        Radio_P46_02_Si_01_No.TabIndex = 1
        Radio_P46_02_Si_01_No.Tag = "2"
        Radio_P46_02_Si_01_No.Text = "No"
        Control_advertencia_P46_04.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left, System.Windows.Forms.AnchorStyles)
        Control_advertencia_P46_04.BackColor = Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Control_advertencia_P46_04.CorDeFondo = Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Control_advertencia_P46_04.Cursor = System.Windows.Forms.Cursors.Hand
        Control_advertencia_P46_04.Location = New Point(352, 59)
        Control_advertencia_P46_04.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones (apartado 3.6.2 HS4)""."
        Control_advertencia_P46_04.Name = "Control_advertencia_P46_04"
        Control_advertencia_P46_04.Size = New Size(24, 24)
        Control_advertencia_P46_04.TabIndex = 74
        Control_advertencia_P46_04.Visible = False
        Label139.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label139.Location = New Point(8, 12)
        Label139.Name = "Label139"
        Label139.Size = New Size(342, 30)
        Label139.TabIndex = 73
        Label139.Text = "¿Esos equipos se equiparán con sistemas de recuperación de agua? (apartado 3.6.1 " & _
    "HS4)"
        Label138.BackColor = Color.White
        Label138.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label138.Cursor = System.Windows.Forms.Cursors.Hand
        Label138.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label138.ForeColor = Color.Black
        Label138.Location = New Point(5, 8)
        Label138.Name = "Label138"
        Label138.Size = New Size(807, 40)
        Label138.TabIndex = 128
        Label138.Text = "Diseño (artículo 3). Sección HS 4 Suministro de agua"
        Label138.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Panel_DB_HS4_47.BackColor = Color.White
        Panel_DB_HS4_47.Controls.Add(Label140)
        Panel_DB_HS4_47.Controls.Add(Groupb216)
        Panel_DB_HS4_47.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Panel_DB_HS4_47.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Panel_DB_HS4_47.Location = New Point(8, 32)
        Panel_DB_HS4_47.Name = "Panel_DB_HS4_47"
        Panel_DB_HS4_47.Size = New Size(817, 520)
        Panel_DB_HS4_47.TabIndex = 551
        Label140.BackColor = Color.White
        Label140.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label140.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label140.ForeColor = Color.Black
        Label140.Location = New Point(5, 8)
        Label140.Name = "Label140"
        Label140.Size = New Size(807, 40)
        Label140.TabIndex = 128
        Label140.Text = "Dimensionado (artículo 4). Sección HS 4 Suministro de agua"
        Label140.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Groupb216.BackColor = Color.White
        Groupb216.BorderColor = Color.Black
        Groupb216.Controls.Add(TPanel_P47_01)
        Groupb216.Controls.Add(Groupb218)
        Groupb216.Controls.Add(Ctrl_imagen_P47_01)
        Groupb216.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Groupb216.Location = New Point(4, 60)
        Groupb216.Name = "Groupb216"
        Groupb216.Size = New Size(809, 456)
        Groupb216.TabIndex = 139
        Groupb216.TabStop = False
        Groupb216.Text = "Reserva de espacio en el edificio (artículo 4.1)"
        'TPanel_P47_01
        TPanel_P47_01.Alto_fijo = 91
        TPanel_P47_01.Ancho_fijo = 378
        TPanel_P47_01.BackColor = Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        TPanel_P47_01.Controls.Add(Groupb217)
        TPanel_P47_01.DATO10 = Nothing
        TPanel_P47_01.DATO11 = Nothing
        TPanel_P47_01.DATO11a = Nothing
        TPanel_P47_01.DATO12 = Nothing
        TPanel_P47_01.DATO3 = Nothing
        TPanel_P47_01.DATO8 = Nothing
        TPanel_P47_01.DATO9 = Nothing
        TPanel_P47_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TPanel_P47_01.Location = New Point(422, 38)
        TPanel_P47_01.Name = "TPanel_P47_01"
        TPanel_P47_01.Size = New Size(378, 91)
        TPanel_P47_01.TabIndex = 187
        TPanel_P47_01.Visible = False
        Groupb217.BackColor = Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Groupb217.BorderColor = Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Groupb217.Controls.Add(Radio_P47_01_Si_01_Si)
        Groupb217.Controls.Add(Radio_P47_01_Si_01_No)
        Groupb217.Controls.Add(Control_advertencia_P47_01)
        Groupb217.Controls.Add(Label142)
        Groupb217.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Groupb217.Location = New Point(-1, -8)
        Groupb217.Name = "Groupb217"
        Groupb217.Size = New Size(380, 100)
        Groupb217.TabIndex = 166
        Groupb217.TabStop = False
        Groupb217.Text = Nothing
        Radio_P47_01_Si_01_Si.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left, System.Windows.Forms.AnchorStyles)
        Radio_P47_01_Si_01_Si.BorderColor = Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_P47_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P47_01_Si_01_Si.Checked = True
        Radio_P47_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Radio_P47_01_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Radio_P47_01_Si_01_Si.Location = New Point(16, 59)
        Radio_P47_01_Si_01_Si.Name = "Radio_P47_01_Si_01_Si"
        Radio_P47_01_Si_01_Si.Size = New Size(307, 19)
        Radio_P47_01_Si_01_Si.TabIndex = 0
        Radio_P47_01_Si_01_Si.TabStop = True
        Radio_P47_01_Si_01_Si.Tag = "1"
        Radio_P47_01_Si_01_Si.Text = "Si"
        Radio_P47_01_Si_01_No.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left, System.Windows.Forms.AnchorStyles)
        Radio_P47_01_Si_01_No.BorderColor = Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_P47_01_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P47_01_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Radio_P47_01_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Radio_P47_01_Si_01_No.Location = New Point(16, 77)
        Radio_P47_01_Si_01_No.Name = "Radio_P47_01_Si_01_No"
        Radio_P47_01_Si_01_No.sAdvertencia = "Control_advertencia_P47_01"
        Radio_P47_01_Si_01_No.Size = New Size(307, 19)
        Radio_P47_01_Si_01_No.TabIndex = 1
        Radio_P47_01_Si_01_No.Tag = "2"
        Radio_P47_01_Si_01_No.Text = "No"
        Control_advertencia_P47_01.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left, System.Windows.Forms.AnchorStyles)
        Control_advertencia_P47_01.BackColor = Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Control_advertencia_P47_01.CorDeFondo = Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Control_advertencia_P47_01.Cursor = System.Windows.Forms.Cursors.Hand
        Control_advertencia_P47_01.Location = New Point(352, 73)
        Control_advertencia_P47_01.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones (apartado 3.6.1 HS4)""."
        Control_advertencia_P47_01.Name = "Control_advertencia_P47_01"
        Control_advertencia_P47_01.Size = New Size(24, 24)
        Control_advertencia_P47_01.TabIndex = 74
        Control_advertencia_P47_01.Visible = False
        Label142.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label142.Location = New Point(8, 12)
        Label142.Name = "Label142"
        Label142.Size = New Size(342, 44)
        Label142.TabIndex = 73
        Label142.Text = "¿En ese edificio se preverá un espacio para un armario o una cámara para alojar e" & _
    "l contador general de las dimensiones indicadas en la tabla 4.1? (apartado 3.6.1" & _
    " HS4)"
        Groupb218.BackColor = Color.White
        Groupb218.BorderColor = Color.Black
        Groupb218.Controls.Add(Radio_P47_01_Si)
        Groupb218.Controls.Add(Radio_P47_01_No)
        Groupb218.Controls.Add(Label141)
        Groupb218.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Groupb218.Location = New Point(8, 30)
        Groupb218.Name = "Groupb218"
        Groupb218.Size = New Size(380, 100)
        Groupb218.TabIndex = 166
        Groupb218.TabStop = False
        Groupb218.Text = Nothing
        Radio_P47_01_Si.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left, System.Windows.Forms.AnchorStyles)
        Radio_P47_01_Si.BorderColor = Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_P47_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P47_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Radio_P47_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Radio_P47_01_Si.Location = New Point(16, 58)
        Radio_P47_01_Si.Name = "Radio_P47_01_Si"
        Radio_P47_01_Si.Size = New Size(305, 19)
        Radio_P47_01_Si.sPanel = "TPanel_P47_01"
        Radio_P47_01_Si.TabIndex = 0
        Radio_P47_01_Si.Tag = "1"
        Radio_P47_01_Si.Text = "Si"
        Radio_P47_01_No.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left, System.Windows.Forms.AnchorStyles)
        Radio_P47_01_No.BorderColor = Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_P47_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P47_01_No.Checked = True
        Radio_P47_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Radio_P47_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Radio_P47_01_No.Location = New Point(16, 76)
        Radio_P47_01_No.Name = "Radio_P47_01_No"
        Radio_P47_01_No.Size = New Size(305, 19)
        Radio_P47_01_No.TabIndex = 1
        Radio_P47_01_No.TabStop = True
        Radio_P47_01_No.Tag = "2"
        Radio_P47_01_No.Text = "No"
        Label141.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label141.Location = New Point(8, 12)
        Label141.Name = "Label141"
        Label141.Size = New Size(342, 30)
        Label141.TabIndex = 73
        Label141.Text = "¿El edificio está dotado con contador general único? (apartado 3.6.1 HS4)"
        Ctrl_imagen_P47_01.BordeEstilo = System.Windows.Forms.BorderStyle.FixedSingle
        Ctrl_imagen_P47_01.Cursor = System.Windows.Forms.Cursors.Hand
        Ctrl_imagen_P47_01.Imagen = CType(resources.GetObject("Ctrl_imagen_P47_01.Imagen"), System.Drawing.Image)
        Ctrl_imagen_P47_01.Location = New Point(9, 134)
        Ctrl_imagen_P47_01.Modo_de_visualizacion_de_la_imagen = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Ctrl_imagen_P47_01.Name = "Ctrl_imagen_P47_01"
        Ctrl_imagen_P47_01.Size = New Size(791, 162)
        Ctrl_imagen_P47_01.TabIndex = 186
        Ctrl_imagen_P47_01.Titulo = "Tabla 4.1 Dimensiones del armario y de la arqueta para el contador general"
        Ctrl_imagen_P47_01.ToolTip_mensaje = "Pulse para ver la imagen"
        Panel_DB_HS4_48.BackColor = Color.White
        Panel_DB_HS4_48.Controls.Add(Groupb223)
        Panel_DB_HS4_48.Controls.Add(Groupb225)
        Panel_DB_HS4_48.Controls.Add(Groupb222)
        Panel_DB_HS4_48.Controls.Add(Groupb219)
        Panel_DB_HS4_48.Controls.Add(Label149)
        Panel_DB_HS4_48.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Panel_DB_HS4_48.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Panel_DB_HS4_48.Location = New Point(8, 32)
        Panel_DB_HS4_48.Name = "Panel_DB_HS4_48"
        Panel_DB_HS4_48.Size = New Size(817, 520)
        Panel_DB_HS4_48.TabIndex = 552
        Groupb223.BackColor = Color.White
        Groupb223.BorderColor = Color.Black
        Groupb223.Controls.Add(Groupb236)
        Groupb223.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Groupb223.Location = New Point(4, 402)
        Groupb223.Name = "Groupb223"
        Groupb223.Size = New Size(809, 114)
        Groupb223.TabIndex = 142
        Groupb223.TabStop = False
        Groupb223.Text = "Dimensionado de los equipos, elementos y dispositivos de la instalación (artículo " & _
    "4.5)"
        Groupb236.BackColor = Color.White
        Groupb236.BorderColor = Color.Black
        Groupb236.Controls.Add(Control_utilidades2)
        Groupb236.Controls.Add(Control_informacion_P48_04)
        Groupb236.Controls.Add(Radio_P48_04_Si)
        Groupb236.Controls.Add(Radio_P48_04_No)
        Groupb236.Controls.Add(Control_advertencia_P48_04)
        Groupb236.Controls.Add(Label154)
        Groupb236.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Groupb236.Location = New Point(8, 20)
        Groupb236.Name = "Groupb236"
        Groupb236.Size = New Size(793, 86)
        Groupb236.TabIndex = 169
        Groupb236.TabStop = False
        Groupb236.Text = Nothing
        Control_utilidades2.BackColor = Color.White
        Control_utilidades2.CorDeFondo = Color.White
        Control_utilidades2.Cursor = System.Windows.Forms.Cursors.Hand
        Control_utilidades2.Location = New Point(12, 18)
        Control_utilidades2.mensaxe = "En el menú 'Utilidades' encontrará la sección 'Cálculo del grupo de presión', do" & _
    "nde podrá encontrar las herramientas para el 'Cálculo depósito auxiliar de alime" & _
    "ntación' y para el 'Cálculo del depósito de presión'"
        Control_utilidades2.Name = "Control_utilidades2"
        Control_utilidades2.Size = New Size(60, 60)
        Control_utilidades2.TabIndex = 76
        Control_informacion_P48_04.BackColor = Color.White
        Control_informacion_P48_04.CorDeFondo = Color.White
        Control_informacion_P48_04.Cursor = System.Windows.Forms.Cursors.Hand
        Control_informacion_P48_04.Location = New Point(764, 12)
        Control_informacion_P48_04.Name = "Control_informacion_P48_04"
        Control_informacion_P48_04.Size = New Size(26, 26)
        Control_informacion_P48_04.TabIndex = 75
        Radio_P48_04_Si.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Radio_P48_04_Si.BorderColor = Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_P48_04_Si.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P48_04_Si.Checked = True
        Radio_P48_04_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Radio_P48_04_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Radio_P48_04_Si.Location = New Point(109, 46)
        Radio_P48_04_Si.Name = "Radio_P48_04_Si"
        Radio_P48_04_Si.Size = New Size(304, 19)
        Radio_P48_04_Si.TabIndex = 0
        Radio_P48_04_Si.TabStop = True
        Radio_P48_04_Si.Tag = "1"
        Radio_P48_04_Si.Text = "Si"
        Radio_P48_04_No.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Radio_P48_04_No.BorderColor = Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_P48_04_No.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P48_04_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Radio_P48_04_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Radio_P48_04_No.Location = New Point(109, 62)
        Radio_P48_04_No.Name = "Radio_P48_04_No"
        Radio_P48_04_No.sAdvertencia = "Control_advertencia_P48_04"
        Radio_P48_04_No.Size = New Size(304, 19)
        Radio_P48_04_No.TabIndex = 1
        Radio_P48_04_No.Tag = "2"
        Radio_P48_04_No.Text = "No"
        Control_advertencia_P48_04.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Control_advertencia_P48_04.BackColor = Color.White
        Control_advertencia_P48_04.CorDeFondo = Color.White
        Control_advertencia_P48_04.Cursor = System.Windows.Forms.Cursors.Hand
        Control_advertencia_P48_04.Location = New Point(764, 58)
        Control_advertencia_P48_04.mensaxe = "ADVERTENCIA: ""Deben seguirse las indicaciones del punto 4.5""."
        Control_advertencia_P48_04.Name = "Control_advertencia_P48_04"
        Control_advertencia_P48_04.Size = New Size(24, 24)
        Control_advertencia_P48_04.TabIndex = 74
        Control_advertencia_P48_04.Visible = False
        Label154.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label154.Location = New Point(88, 12)
        Label154.Name = "Label154"
        Label154.Size = New Size(670, 30)
        Label154.TabIndex = 73
        Label154.Text = "¿El dimensionado de los equipos, elementos y dispositivos de la instalación se ha" & _
    " hecho atendiendo a lo indicado en el punto 4.5 del HS4? "
        Groupb225.BackColor = Color.White
        Groupb225.BorderColor = Color.Black
        Groupb225.Controls.Add(Groupb226)
        Groupb225.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Groupb225.Location = New Point(4, 292)
        Groupb225.Name = "Groupb225"
        Groupb225.Size = New Size(809, 99)
        Groupb225.TabIndex = 141
        Groupb225.TabStop = False
        Groupb225.Text = "Dimensionado de las redes de ACS (artículo 4.4)"
        Groupb226.BackColor = Color.White
        Groupb226.BorderColor = Color.Black
        Groupb226.Controls.Add(Control_advertencia_P48_03)
        Groupb226.Controls.Add(Radio_P48_03_Si)
        Groupb226.Controls.Add(Radio_P48_03_No)
        Groupb226.Controls.Add(Label146)
        Groupb226.Controls.Add(Control_informacion_P48_03)
        Groupb226.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Groupb226.Location = New Point(8, 20)
        Groupb226.Name = "Groupb226"
        Groupb226.Size = New Size(793, 72)
        Groupb226.TabIndex = 166
        Groupb226.TabStop = False
        Groupb226.Text = Nothing
        Control_advertencia_P48_03.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Control_advertencia_P48_03.BackColor = Color.White
        Control_advertencia_P48_03.CorDeFondo = Color.White
        Control_advertencia_P48_03.Cursor = System.Windows.Forms.Cursors.Hand
        Control_advertencia_P48_03.Location = New Point(764, 44)
        Control_advertencia_P48_03.mensaxe = "ADVERTENCIA: ""Deben seguirse las indicaciones del punto 4.4""."
        Control_advertencia_P48_03.Name = "Control_advertencia_P48_03"
        Control_advertencia_P48_03.Size = New Size(24, 24)
        Control_advertencia_P48_03.TabIndex = 74
        Control_advertencia_P48_03.Visible = False
        Radio_P48_03_Si.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Radio_P48_03_Si.BorderColor = Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_P48_03_Si.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P48_03_Si.Checked = True
        Radio_P48_03_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Radio_P48_03_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Radio_P48_03_Si.Location = New Point(16, 32)
        Radio_P48_03_Si.Name = "Radio_P48_03_Si"
        Radio_P48_03_Si.Size = New Size(305, 19)
        Radio_P48_03_Si.TabIndex = 0
        Radio_P48_03_Si.TabStop = True
        Radio_P48_03_Si.Tag = "1"
        Radio_P48_03_Si.Text = "Si"
        Radio_P48_03_No.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Radio_P48_03_No.BorderColor = Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_P48_03_No.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P48_03_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    End Sub

End Class
