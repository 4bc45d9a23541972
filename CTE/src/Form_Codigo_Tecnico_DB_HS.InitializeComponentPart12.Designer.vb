Partial Public Class Form_Codigo_Tecnico_DB_HS
    Inherits formulario_resx.form_resx

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart12()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_Codigo_Tecnico_DB_HS))
        ' 
        'Radio_P06_07_01_Si
        '
        Radio_P06_07_01_Si.TabIndex = 3
        Radio_P06_07_01_Si.Tag = "1"
        Radio_P06_07_01_Si.Text = "Si"
        ' 
        'Radio_P06_07_01_No
        '
        Radio_P06_07_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_P06_07_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P06_07_01_No.Checked = True
        Radio_P06_07_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Radio_P06_07_01_No.Location = New System.Drawing.Point(16, 66)
        Radio_P06_07_01_No.Name = "Radio_P06_07_01_No"
        Radio_P06_07_01_No.Size = New System.Drawing.Size(308, 17)
        Radio_P06_07_01_No.TabIndex = 2
        Radio_P06_07_01_No.TabStop = True
        Radio_P06_07_01_No.Tag = "2"
        Radio_P06_07_01_No.Text = "No"
        ' 
        'TPanel_P06_07_02
        '
        TPanel_P06_07_02.Alto_fijo = 107
        TPanel_P06_07_02.Ancho_fijo = 378
        TPanel_P06_07_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        TPanel_P06_07_02.Controls.Add(Groupb116)
        TPanel_P06_07_02.DATO10 = Nothing
        TPanel_P06_07_02.DATO11 = Nothing
        TPanel_P06_07_02.DATO11a = Nothing
        TPanel_P06_07_02.DATO12 = Nothing
        TPanel_P06_07_02.DATO3 = Nothing
        TPanel_P06_07_02.DATO8 = Nothing
        TPanel_P06_07_02.DATO9 = Nothing
        TPanel_P06_07_02.Location = New System.Drawing.Point(409, 112)
        TPanel_P06_07_02.Name = "TPanel_P06_07_02"
        TPanel_P06_07_02.Size = New System.Drawing.Size(379, 107)
        TPanel_P06_07_02.TabIndex = 150
        TPanel_P06_07_02.Visible = False
        ' 
        'Groupb116
        '
        Groupb116.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Groupb116.Controls.Add(Control_advertencia_P06_07_02)
        Groupb116.Controls.Add(Label107)
        Groupb116.Controls.Add(Radio_P06_07_02_Si_01_Si)
        Groupb116.Controls.Add(Radio_P06_07_02_Si_01_No)
        Groupb116.Font = New System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Groupb116.Location = New System.Drawing.Point(-1, -8)
        Groupb116.Name = "Groupb116"
        Groupb116.Size = New System.Drawing.Size(380, 116)
        Groupb116.TabIndex = 136
        Groupb116.TabStop = False
        Groupb116.Text = Nothing
        ' 
        'Control_advertencia_P06_07_02
        '
        Control_advertencia_P06_07_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Control_advertencia_P06_07_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Control_advertencia_P06_07_02.Cursor = System.Windows.Forms.Cursors.Hand
        Control_advertencia_P06_07_02.Location = New System.Drawing.Point(352, 88)
        Control_advertencia_P06_07_02.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones de la pregunta""."
        Control_advertencia_P06_07_02.Name = "Control_advertencia_P06_07_02"
        Control_advertencia_P06_07_02.Size = New System.Drawing.Size(24, 24)
        Control_advertencia_P06_07_02.TabIndex = 126
        Control_advertencia_P06_07_02.Visible = False
        ' 
        'Label107
        '
        Label107.Font = New System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label107.Location = New System.Drawing.Point(8, 12)
        Label107.Name = "Label107"
        Label107.Size = New System.Drawing.Size(360, 62)
        Label107.TabIndex = 0
        Label107.Text = "¿En los casos en los que el forjado sobresale del plano exterior de la fachada se" & _
            " tendrá una pendiente hacia el exterior para evacuar el agua de 10º como mínimo " & _
            "y se dispondrá un goterón en el borde del mismo?"
        ' 
        'Radio_P06_07_02_Si_01_Si
        '
        Radio_P06_07_02_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_P06_07_02_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P06_07_02_Si_01_Si.Checked = True
        Radio_P06_07_02_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Radio_P06_07_02_Si_01_Si.Location = New System.Drawing.Point(16, 78)
        Radio_P06_07_02_Si_01_Si.Name = "Radio_P06_07_02_Si_01_Si"
        Radio_P06_07_02_Si_01_Si.Size = New System.Drawing.Size(308, 17)
        Radio_P06_07_02_Si_01_Si.TabIndex = 3
        Radio_P06_07_02_Si_01_Si.TabStop = True
        Radio_P06_07_02_Si_01_Si.Tag = "1"
        Radio_P06_07_02_Si_01_Si.Text = "Si"
        ' 
        'Radio_P06_07_02_Si_01_No
        '
        Radio_P06_07_02_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_P06_07_02_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P06_07_02_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Radio_P06_07_02_Si_01_No.Location = New System.Drawing.Point(16, 94)
        Radio_P06_07_02_Si_01_No.Name = "Radio_P06_07_02_Si_01_No"
        Radio_P06_07_02_Si_01_No.Size = New System.Drawing.Size(308, 17)
        Radio_P06_07_02_Si_01_No.TabIndex = 2
        Radio_P06_07_02_Si_01_No.Tag = "2"
        Radio_P06_07_02_Si_01_No.Text = "No"
        ' 
        'Groupb117
        '
        Groupb117.BorderColor = System.Drawing.Color.Black
        Groupb117.Controls.Add(Label108)
        Groupb117.Controls.Add(Radio_P06_07_02_Si)
        Groupb117.Controls.Add(Radio_P06_07_02_No)
        Groupb117.Font = New System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Groupb117.Location = New System.Drawing.Point(4, 104)
        Groupb117.Name = "Groupb117"
        Groupb117.Size = New System.Drawing.Size(380, 115)
        Groupb117.TabIndex = 149
        Groupb117.TabStop = False
        Groupb117.Text = Nothing
        ' 
        'Label108
        '
        Label108.Font = New System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label108.Location = New System.Drawing.Point(8, 12)
        Label108.Name = "Label108"
        Label108.Size = New System.Drawing.Size(328, 28)
        Label108.TabIndex = 0
        Label108.Text = "¿El forjado sobresale del plano exterior de la fachada?"
        ' 
        'Radio_P06_07_02_Si
        '
        Radio_P06_07_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_P06_07_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P06_07_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Radio_P06_07_02_Si.Location = New System.Drawing.Point(16, 78)
        Radio_P06_07_02_Si.Name = "Radio_P06_07_02_Si"
        Radio_P06_07_02_Si.Size = New System.Drawing.Size(308, 17)
        Radio_P06_07_02_Si.TabIndex = 3
        Radio_P06_07_02_Si.Tag = "1"
        Radio_P06_07_02_Si.Text = "Si"
        ' 
        'Radio_P06_07_02_No
        '
        Radio_P06_07_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_P06_07_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P06_07_02_No.Checked = True
        Radio_P06_07_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Radio_P06_07_02_No.Location = New System.Drawing.Point(16, 94)
        Radio_P06_07_02_No.Name = "Radio_P06_07_02_No"
        Radio_P06_07_02_No.Size = New System.Drawing.Size(308, 17)
        Radio_P06_07_02_No.TabIndex = 2
        Radio_P06_07_02_No.TabStop = True
        Radio_P06_07_02_No.Tag = "2"
        Radio_P06_07_02_No.Text = "No"
        ' 
        'TPanel_P06_07_01
        '
        TPanel_P06_07_01.Alto_fijo = 79
        TPanel_P06_07_01.Ancho_fijo = 378
        TPanel_P06_07_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        TPanel_P06_07_01.Controls.Add(Groupb114)
        TPanel_P06_07_01.DATO10 = Nothing
        TPanel_P06_07_01.DATO11 = Nothing
        TPanel_P06_07_01.DATO11a = Nothing
        TPanel_P06_07_01.DATO12 = Nothing
        TPanel_P06_07_01.DATO3 = Nothing
        TPanel_P06_07_01.DATO8 = Nothing
        TPanel_P06_07_01.DATO9 = Nothing
        TPanel_P06_07_01.Location = New System.Drawing.Point(409, 28)
        TPanel_P06_07_01.Name = "TPanel_P06_07_01"
        TPanel_P06_07_01.Size = New System.Drawing.Size(379, 79)
        TPanel_P06_07_01.TabIndex = 148
        TPanel_P06_07_01.Visible = False
        ' 
        'Groupb114
        '
        Groupb114.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Groupb114.Controls.Add(Control_advertencia_P06_07_01)
        Groupb114.Controls.Add(Label100)
        Groupb114.Controls.Add(Radio_P06_07_01_Si_01_Si)
        Groupb114.Controls.Add(Radio_P06_07_01_Si_01_No)
        Groupb114.Font = New System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Groupb114.Location = New System.Drawing.Point(-1, -8)
        Groupb114.Name = "Groupb114"
        Groupb114.Size = New System.Drawing.Size(380, 88)
        Groupb114.TabIndex = 136
        Groupb114.TabStop = False
        Groupb114.Text = Nothing
        ' 
        'Control_advertencia_P06_07_01
        '
        Control_advertencia_P06_07_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Control_advertencia_P06_07_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Control_advertencia_P06_07_01.Cursor = System.Windows.Forms.Cursors.Hand
        Control_advertencia_P06_07_01.Location = New System.Drawing.Point(352, 60)
        Control_advertencia_P06_07_01.mensaxe = "ADVERTENCIA: ""vuelo debe ser menor que 1/3 del espesor de la hoja principal""."
        Control_advertencia_P06_07_01.Name = "Control_advertencia_P06_07_01"
        Control_advertencia_P06_07_01.Size = New System.Drawing.Size(24, 24)
        Control_advertencia_P06_07_01.TabIndex = 126
        Control_advertencia_P06_07_01.Visible = False
        ' 
        'Label100
        '
        Label100.Font = New System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label100.Location = New System.Drawing.Point(8, 12)
        Label100.Name = "Label100"
        Label100.Size = New System.Drawing.Size(360, 32)
        Label100.TabIndex = 0
        Label100.Text = "¿El vuelo es menor que 1/3 del espesor de la hoja principal?"
        ' 
        'Radio_P06_07_01_Si_01_Si
        '
        Radio_P06_07_01_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_P06_07_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P06_07_01_Si_01_Si.Checked = True
        Radio_P06_07_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Radio_P06_07_01_Si_01_Si.Location = New System.Drawing.Point(16, 50)
        Radio_P06_07_01_Si_01_Si.Name = "Radio_P06_07_01_Si_01_Si"
        Radio_P06_07_01_Si_01_Si.Size = New System.Drawing.Size(308, 17)
        Radio_P06_07_01_Si_01_Si.TabIndex = 3
        Radio_P06_07_01_Si_01_Si.TabStop = True
        Radio_P06_07_01_Si_01_Si.Tag = "1"
        Radio_P06_07_01_Si_01_Si.Text = "Si"
        ' 
        'Radio_P06_07_01_Si_01_No
        '
        Radio_P06_07_01_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_P06_07_01_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P06_07_01_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Radio_P06_07_01_Si_01_No.Location = New System.Drawing.Point(16, 66)
        Radio_P06_07_01_Si_01_No.Name = "Radio_P06_07_01_Si_01_No"
        Radio_P06_07_01_Si_01_No.Size = New System.Drawing.Size(308, 17)
        Radio_P06_07_01_Si_01_No.TabIndex = 2
        Radio_P06_07_01_Si_01_No.Tag = "2"
        Radio_P06_07_01_Si_01_No.Text = "No"
        ' 
        'Panel_DB_HS_06_08
        '
        Panel_DB_HS_06_08.BackColor = System.Drawing.Color.White
        Panel_DB_HS_06_08.Controls.Add(Label109)
        Panel_DB_HS_06_08.Controls.Add(Groupb118)
        Panel_DB_HS_06_08.Font = New System.Drawing.Font("Tahoma", 10.0F)
        Panel_DB_HS_06_08.Location = New System.Drawing.Point(8, 32)
        Panel_DB_HS_06_08.Name = "Panel_DB_HS_06_08"
        Panel_DB_HS_06_08.Size = New System.Drawing.Size(817, 520)
        Panel_DB_HS_06_08.TabIndex = 417
        ' 
        'Label109
        '
        Label109.BackColor = System.Drawing.Color.White
        Label109.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label109.Font = New System.Drawing.Font("Century Gothic", 11.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label109.ForeColor = System.Drawing.Color.Black
        Label109.Location = New System.Drawing.Point(5, 8)
        Label109.Name = "Label109"
        Label109.Size = New System.Drawing.Size(807, 40)
        Label109.TabIndex = 128
        Label109.Text = "Diseño (artículo 2). Sección HS 1 Protección frente a la humedad"
        Label109.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ' 
        'Groupb118
        '
        Groupb118.BackColor = System.Drawing.Color.White
        Groupb118.BorderColor = System.Drawing.Color.Black
        Groupb118.Controls.Add(Groupb119)
        Groupb118.Font = New System.Drawing.Font("Tahoma", 11.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Groupb118.Location = New System.Drawing.Point(4, 60)
        Groupb118.Name = "Groupb118"
        Groupb118.Size = New System.Drawing.Size(809, 456)
        Groupb118.TabIndex = 139
        Groupb118.TabStop = False
        Groupb118.Text = "Fachadas (artículo 2.3)"
        ' 
        'Groupb119
        '
        Groupb119.BackColor = System.Drawing.Color.White
        Groupb119.BorderColor = System.Drawing.Color.Black
        Groupb119.Controls.Add(Groupb120)
        Groupb119.Font = New System.Drawing.Font("Tahoma", 9.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Groupb119.Location = New System.Drawing.Point(4, 22)
        Groupb119.Name = "Groupb119"
        Groupb119.Size = New System.Drawing.Size(801, 430)
        Groupb119.TabIndex = 142
        Groupb119.TabStop = False
        Groupb119.Text = "Condiciones de los puntos singulares (artículo 2.3.3)"
        ' 
        'Groupb120
        '
        Groupb120.BorderColor = System.Drawing.Color.Black
        Groupb120.Controls.Add(TPanel_P06_08_01_02)
        Groupb120.Controls.Add(TPanel_P06_08_01_01)
        Groupb120.Controls.Add(TPanel_P06_08_Figura_2_9)
        Groupb120.Controls.Add(Groupb121)
        Groupb120.Font = New System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Groupb120.Location = New System.Drawing.Point(4, 22)
        Groupb120.Name = "Groupb120"
        Groupb120.Size = New System.Drawing.Size(792, 404)
        Groupb120.TabIndex = 144
        Groupb120.TabStop = False
        Groupb120.Text = "Encuentros de la fachada con los pilares  (artículo 2.3.3.4)"
        ' 
        'TPanel_P06_08_01_02
        '
        TPanel_P06_08_01_02.Alto_fijo = 191
        TPanel_P06_08_01_02.Ancho_fijo = 378
        TPanel_P06_08_01_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        TPanel_P06_08_01_02.Controls.Add(Groupb124)
        TPanel_P06_08_01_02.DATO10 = Nothing
        TPanel_P06_08_01_02.DATO11 = Nothing
        TPanel_P06_08_01_02.DATO11a = Nothing
        TPanel_P06_08_01_02.DATO12 = Nothing
        TPanel_P06_08_01_02.DATO3 = Nothing
        TPanel_P06_08_01_02.DATO8 = Nothing
        TPanel_P06_08_01_02.DATO9 = Nothing
        TPanel_P06_08_01_02.Location = New System.Drawing.Point(409, 206)
        TPanel_P06_08_01_02.Name = "TPanel_P06_08_01_02"
        TPanel_P06_08_01_02.Size = New System.Drawing.Size(379, 191)
        TPanel_P06_08_01_02.TabIndex = 168
        TPanel_P06_08_01_02.Visible = False
        ' 
        'Groupb124
        '
        Groupb124.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Groupb124.BorderColor = System.Drawing.Color.Black
        Groupb124.Controls.Add(Label117)
        Groupb124.Controls.Add(Radio_P06_08_01_Si_01_Si_02_Si)
        Groupb124.Controls.Add(Radio_P06_08_01_Si_01_Si_02_No)
        Groupb124.Controls.Add(TPanel_P06_08_01_02_01)
        Groupb124.Font = New System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Groupb124.Location = New System.Drawing.Point(-1, -8)
        Groupb124.Name = "Groupb124"
        Groupb124.Size = New System.Drawing.Size(380, 200)
        Groupb124.TabIndex = 166
        Groupb124.TabStop = False
        Groupb124.Text = Nothing
        ' 
        'Label117
        '
        Label117.Font = New System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label117.Location = New System.Drawing.Point(8, 12)
        Label117.Name = "Label117"
        Label117.Size = New System.Drawing.Size(324, 30)
        Label117.TabIndex = 73
        Label117.Text = "¿Se colocan piezas de menor espesor que la hoja principal por la parte exterior d" & _
            "e los pilares?"
        ' 
        'Radio_P06_08_01_Si_01_Si_02_Si
        '
        Radio_P06_08_01_Si_01_Si_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_P06_08_01_Si_01_Si_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P06_08_01_Si_01_Si_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Radio_P06_08_01_Si_01_Si_02_Si.Font = New System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Radio_P06_08_01_Si_01_Si_02_Si.Location = New System.Drawing.Point(16, 42)
        Radio_P06_08_01_Si_01_Si_02_Si.Name = "Radio_P06_08_01_Si_01_Si_02_Si"
        Radio_P06_08_01_Si_01_Si_02_Si.Size = New System.Drawing.Size(305, 19)
        Radio_P06_08_01_Si_01_Si_02_Si.TabIndex = 0
        Radio_P06_08_01_Si_01_Si_02_Si.Tag = "1"
        Radio_P06_08_01_Si_01_Si_02_Si.Text = "Si"
        ' 
        'Radio_P06_08_01_Si_01_Si_02_No
        '
        Radio_P06_08_01_Si_01_Si_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_P06_08_01_Si_01_Si_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P06_08_01_Si_01_Si_02_No.Checked = True
        Radio_P06_08_01_Si_01_Si_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Radio_P06_08_01_Si_01_Si_02_No.Font = New System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Radio_P06_08_01_Si_01_Si_02_No.Location = New System.Drawing.Point(16, 178)
        Radio_P06_08_01_Si_01_Si_02_No.Name = "Radio_P06_08_01_Si_01_Si_02_No"
        Radio_P06_08_01_Si_01_Si_02_No.Size = New System.Drawing.Size(305, 19)
        Radio_P06_08_01_Si_01_Si_02_No.TabIndex = 1
        Radio_P06_08_01_Si_01_Si_02_No.TabStop = True
        Radio_P06_08_01_Si_01_Si_02_No.Tag = "2"
        Radio_P06_08_01_Si_01_Si_02_No.Text = "No"
        ' 
        'TPanel_P06_08_01_02_01
        '
        TPanel_P06_08_01_02_01.Alto_fijo = 117
        TPanel_P06_08_01_02_01.Ancho_fijo = 358
        TPanel_P06_08_01_02_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        TPanel_P06_08_01_02_01.Controls.Add(Groupb125)
        TPanel_P06_08_01_02_01.DATO10 = Nothing
        TPanel_P06_08_01_02_01.DATO11 = Nothing
        TPanel_P06_08_01_02_01.DATO11a = Nothing
        TPanel_P06_08_01_02_01.DATO12 = Nothing
        TPanel_P06_08_01_02_01.DATO3 = Nothing
        TPanel_P06_08_01_02_01.DATO8 = Nothing
        TPanel_P06_08_01_02_01.DATO9 = Nothing
        TPanel_P06_08_01_02_01.Location = New System.Drawing.Point(18, 62)
        TPanel_P06_08_01_02_01.Name = "TPanel_P06_08_01_02_01"
        TPanel_P06_08_01_02_01.Size = New System.Drawing.Size(358, 117)
        TPanel_P06_08_01_02_01.TabIndex = 170
        TPanel_P06_08_01_02_01.Visible = False
        ' 
        'Groupb125
        '
        Groupb125.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Groupb125.BorderColor = System.Drawing.Color.Black
        Groupb125.Controls.Add(Control_advertencia_P06_08_02)
        Groupb125.Controls.Add(Label122)
        Groupb125.Controls.Add(Radio_P06_08_01_Si_01_Si_02_Si_01_Si)
        Groupb125.Controls.Add(Radio_P06_08_01_Si_01_Si_02_Si_01_No)
        Groupb125.Font = New System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Groupb125.Location = New System.Drawing.Point(-1, -8)
        Groupb125.Name = "Groupb125"
        Groupb125.Size = New System.Drawing.Size(360, 124)
        Groupb125.TabIndex = 166
        Groupb125.TabStop = False
        Groupb125.Text = Nothing
        ' 
        'Control_advertencia_P06_08_02
        '
        Control_advertencia_P06_08_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Control_advertencia_P06_08_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Control_advertencia_P06_08_02.Cursor = System.Windows.Forms.Cursors.Hand
        Control_advertencia_P06_08_02.Location = New System.Drawing.Point(330, 96)
        Control_advertencia_P06_08_02.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones de la pregunta""."
        Control_advertencia_P06_08_02.Name = "Control_advertencia_P06_08_02"
        Control_advertencia_P06_08_02.Size = New System.Drawing.Size(25, 25)
        Control_advertencia_P06_08_02.TabIndex = 87
        Control_advertencia_P06_08_02.Visible = False
        ' 
        'Label122
        '
        Label122.Font = New System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label122.Location = New System.Drawing.Point(8, 12)
        Label122.Name = "Label122"
        Label122.Size = New System.Drawing.Size(348, 74)
        Label122.TabIndex = 73
        Label122.Text = "Cuando la hoja principal esté interrumpida por los pilares y con piezas de menor " & _
            "espesor que la hoja principal por la parte exterior de los pilares, para conseguir " & _
            "la estabilidad de estas piezas. ¿Se dispondrá una armadura o cualquier otra solu" & _
            "ción que produzca el mismo efecto.?  (Véase la figura 2.9)"
        ' 
        'Radio_P06_08_01_Si_01_Si_02_Si_01_Si
        '
        Radio_P06_08_01_Si_01_Si_02_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_P06_08_01_Si_01_Si_02_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P06_08_01_Si_01_Si_02_Si_01_Si.Checked = True
        Radio_P06_08_01_Si_01_Si_02_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Radio_P06_08_01_Si_01_Si_02_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Radio_P06_08_01_Si_01_Si_02_Si_01_Si.Location = New System.Drawing.Point(16, 86)
        Radio_P06_08_01_Si_01_Si_02_Si_01_Si.Name = "Radio_P06_08_01_Si_01_Si_02_Si_01_Si"
        Radio_P06_08_01_Si_01_Si_02_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Radio_P06_08_01_Si_01_Si_02_Si_01_Si.TabIndex = 0
        Radio_P06_08_01_Si_01_Si_02_Si_01_Si.TabStop = True
        Radio_P06_08_01_Si_01_Si_02_Si_01_Si.Tag = "1"
        Radio_P06_08_01_Si_01_Si_02_Si_01_Si.Text = "Si"
        ' 
        'Radio_P06_08_01_Si_01_Si_02_Si_01_No
        '
        Radio_P06_08_01_Si_01_Si_02_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_P06_08_01_Si_01_Si_02_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P06_08_01_Si_01_Si_02_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Radio_P06_08_01_Si_01_Si_02_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Radio_P06_08_01_Si_01_Si_02_Si_01_No.Location = New System.Drawing.Point(16, 102)
        Radio_P06_08_01_Si_01_Si_02_Si_01_No.Name = "Radio_P06_08_01_Si_01_Si_02_Si_01_No"
        Radio_P06_08_01_Si_01_Si_02_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Radio_P06_08_01_Si_01_Si_02_Si_01_No.TabIndex = 1
        Radio_P06_08_01_Si_01_Si_02_Si_01_No.Tag = "2"
        Radio_P06_08_01_Si_01_Si_02_Si_01_No.Text = "No"
        ' 
        'TPanel_P06_08_01_01
        '
        TPanel_P06_08_01_01.Alto_fijo = 173
        TPanel_P06_08_01_01.Ancho_fijo = 378
        TPanel_P06_08_01_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        TPanel_P06_08_01_01.Controls.Add(Groupb123)
        TPanel_P06_08_01_01.DATO10 = Nothing
        TPanel_P06_08_01_01.DATO11 = Nothing
        TPanel_P06_08_01_01.DATO11a = Nothing
        TPanel_P06_08_01_01.DATO12 = Nothing
        TPanel_P06_08_01_01.DATO3 = Nothing
        TPanel_P06_08_01_01.DATO8 = Nothing
        TPanel_P06_08_01_01.DATO9 = Nothing
        TPanel_P06_08_01_01.Location = New System.Drawing.Point(409, 28)
        TPanel_P06_08_01_01.Name = "TPanel_P06_08_01_01"
        TPanel_P06_08_01_01.Size = New System.Drawing.Size(379, 173)
        TPanel_P06_08_01_01.TabIndex = 171
        TPanel_P06_08_01_01.Visible = False
        ' 
        'Groupb123
        '
        Groupb123.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Groupb123.BorderColor = System.Drawing.Color.Black
        Groupb123.Controls.Add(Label112)
        Groupb123.Controls.Add(Control_informacion_P06_08_02)
        Groupb123.Controls.Add(Radio_P06_08_01_Si_01_Si_01_Si)
        Groupb123.Controls.Add(Radio_P06_08_01_Si_01_Si_01_No)
        Groupb123.Controls.Add(TPanel_P06_08_01_01_01)
        Groupb123.Font = New System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Groupb123.Location = New System.Drawing.Point(-1, -8)
        Groupb123.Name = "Groupb123"
        Groupb123.Size = New System.Drawing.Size(380, 182)
        Groupb123.TabIndex = 166
        Groupb123.TabStop = False
        Groupb123.Text = Nothing
        ' 
        'Label112
        '
        Label112.Font = New System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label112.Location = New System.Drawing.Point(8, 12)
        Label112.Name = "Label112"
        Label112.Size = New System.Drawing.Size(336, 30)
        Label112.TabIndex = 73
        Label112.Text = "¿La hoja principal esté interrumpida por los pilares en algún caso de fachada con" & _
            " revestimiento continuo?"
        ' 
        'Control_informacion_P06_08_02
        '
        Control_informacion_P06_08_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Control_informacion_P06_08_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Control_informacion_P06_08_02.Cursor = System.Windows.Forms.Cursors.Hand
        Control_informacion_P06_08_02.Location = New System.Drawing.Point(350, 14)
        Control_informacion_P06_08_02.Name = "Control_informacion_P06_08_02"
        Control_informacion_P06_08_02.Size = New System.Drawing.Size(26, 26)
        Control_informacion_P06_08_02.TabIndex = 171
        ' 
        'Radio_P06_08_01_Si_01_Si_01_Si
        '
        Radio_P06_08_01_Si_01_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_P06_08_01_Si_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P06_08_01_Si_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Radio_P06_08_01_Si_01_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Radio_P06_08_01_Si_01_Si_01_Si.Location = New System.Drawing.Point(16, 42)
        Radio_P06_08_01_Si_01_Si_01_Si.Name = "Radio_P06_08_01_Si_01_Si_01_Si"
        Radio_P06_08_01_Si_01_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Radio_P06_08_01_Si_01_Si_01_Si.TabIndex = 0
        Radio_P06_08_01_Si_01_Si_01_Si.Tag = "1"
        Radio_P06_08_01_Si_01_Si_01_Si.Text = "Si"
        ' 
        'Radio_P06_08_01_Si_01_Si_01_No
        '
        Radio_P06_08_01_Si_01_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_P06_08_01_Si_01_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P06_08_01_Si_01_Si_01_No.Checked = True
        Radio_P06_08_01_Si_01_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Radio_P06_08_01_Si_01_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Radio_P06_08_01_Si_01_Si_01_No.Location = New System.Drawing.Point(16, 160)
        Radio_P06_08_01_Si_01_Si_01_No.Name = "Radio_P06_08_01_Si_01_Si_01_No"
        Radio_P06_08_01_Si_01_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Radio_P06_08_01_Si_01_Si_01_No.TabIndex = 1
        Radio_P06_08_01_Si_01_Si_01_No.TabStop = True
        Radio_P06_08_01_Si_01_Si_01_No.Tag = "2"
        Radio_P06_08_01_Si_01_Si_01_No.Text = "No"
        ' 
        'TPanel_P06_08_01_01_01
        '
        TPanel_P06_08_01_01_01.Alto_fijo = 97
        TPanel_P06_08_01_01_01.Ancho_fijo = 358
        TPanel_P06_08_01_01_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        TPanel_P06_08_01_01_01.Controls.Add(Groupb126)
        TPanel_P06_08_01_01_01.DATO10 = Nothing
        TPanel_P06_08_01_01_01.DATO11 = Nothing
        TPanel_P06_08_01_01_01.DATO11a = Nothing
        TPanel_P06_08_01_01_01.DATO12 = Nothing
        TPanel_P06_08_01_01_01.DATO3 = Nothing
        TPanel_P06_08_01_01_01.DATO8 = Nothing
        TPanel_P06_08_01_01_01.DATO9 = Nothing
        TPanel_P06_08_01_01_01.Location = New System.Drawing.Point(18, 62)
        TPanel_P06_08_01_01_01.Name = "TPanel_P06_08_01_01_01"
        TPanel_P06_08_01_01_01.Size = New System.Drawing.Size(358, 97)
        TPanel_P06_08_01_01_01.TabIndex = 170
        TPanel_P06_08_01_01_01.Visible = False
        ' 
        'Groupb126
        '
        Groupb126.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Groupb126.BorderColor = System.Drawing.Color.Black
        Groupb126.Controls.Add(Control_advertencia_P06_08_01)
        Groupb126.Controls.Add(Label113)
        Groupb126.Controls.Add(Radio_P06_08_01_Si_01_Si_01_Si_01_Si)
        Groupb126.Controls.Add(Radio_P06_08_01_Si_01_Si_01_Si_01_No)
        Groupb126.Font = New System.Drawing.Font("Tahoma", 11.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Groupb126.Location = New System.Drawing.Point(-1, -10)
        Groupb126.Name = "Groupb126"
        Groupb126.Size = New System.Drawing.Size(360, 108)
        Groupb126.TabIndex = 166
        Groupb126.TabStop = False
        Groupb126.Text = Nothing
        ' 
        'Control_advertencia_P06_08_01
        '
        Control_advertencia_P06_08_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Control_advertencia_P06_08_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Control_advertencia_P06_08_01.Cursor = System.Windows.Forms.Cursors.Hand
        Control_advertencia_P06_08_01.Location = New System.Drawing.Point(330, 80)
        Control_advertencia_P06_08_01.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones de la pregunta""."
        Control_advertencia_P06_08_01.Name = "Control_advertencia_P06_08_01"
        Control_advertencia_P06_08_01.Size = New System.Drawing.Size(25, 25)
        Control_advertencia_P06_08_01.TabIndex = 87
        Control_advertencia_P06_08_01.Visible = False
        ' 
        'Label113
        '
        Label113.Font = New System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label113.Location = New System.Drawing.Point(8, 12)
        Label113.Name = "Label113"
        Label113.Size = New System.Drawing.Size(344, 58)
        Label113.TabIndex = 73
        Label113.Text = "¿Cuándo la hoja principal esté interrumpida por los pilares, en el caso de fachad" & _
            "a con revestimiento continuo, se reforzará éste con armaduras dispuestas a lo lar" & _
            "go del pilar de tal forma que lo sobrepasen 15 cm por ambos lados?"
        ' 
        'Radio_P06_08_01_Si_01_Si_01_Si_01_Si
        '
        Radio_P06_08_01_Si_01_Si_01_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_P06_08_01_Si_01_Si_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P06_08_01_Si_01_Si_01_Si_01_Si.Checked = True
        Radio_P06_08_01_Si_01_Si_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Radio_P06_08_01_Si_01_Si_01_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Radio_P06_08_01_Si_01_Si_01_Si_01_Si.Location = New System.Drawing.Point(16, 70)
        Radio_P06_08_01_Si_01_Si_01_Si_01_Si.Name = "Radio_P06_08_01_Si_01_Si_01_Si_01_Si"
        Radio_P06_08_01_Si_01_Si_01_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Radio_P06_08_01_Si_01_Si_01_Si_01_Si.TabIndex = 0
        Radio_P06_08_01_Si_01_Si_01_Si_01_Si.TabStop = True
        Radio_P06_08_01_Si_01_Si_01_Si_01_Si.Tag = "1"
        Radio_P06_08_01_Si_01_Si_01_Si_01_Si.Text = "Si"
        ' 
        'Radio_P06_08_01_Si_01_Si_01_Si_01_No
        '
        Radio_P06_08_01_Si_01_Si_01_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_P06_08_01_Si_01_Si_01_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P06_08_01_Si_01_Si_01_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Radio_P06_08_01_Si_01_Si_01_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Radio_P06_08_01_Si_01_Si_01_Si_01_No.Location = New System.Drawing.Point(16, 86)
        Radio_P06_08_01_Si_01_Si_01_Si_01_No.Name = "Radio_P06_08_01_Si_01_Si_01_Si_01_No"
        Radio_P06_08_01_Si_01_Si_01_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Radio_P06_08_01_Si_01_Si_01_Si_01_No.TabIndex = 1
        Radio_P06_08_01_Si_01_Si_01_Si_01_No.Tag = "2"
        Radio_P06_08_01_Si_01_Si_01_Si_01_No.Text = "No"
        ' 
        'TPanel_P06_08_Figura_2_9
        '
        TPanel_P06_08_Figura_2_9.Alto_fijo = 191
        TPanel_P06_08_Figura_2_9.Ancho_fijo = 378
        TPanel_P06_08_Figura_2_9.BackColor = System.Drawing.Color.White
        TPanel_P06_08_Figura_2_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TPanel_P06_08_Figura_2_9.Controls.Add(PictureBox7)
        TPanel_P06_08_Figura_2_9.DATO10 = Nothing
        TPanel_P06_08_Figura_2_9.DATO11 = Nothing
        TPanel_P06_08_Figura_2_9.DATO11a = Nothing
        TPanel_P06_08_Figura_2_9.DATO12 = Nothing
        TPanel_P06_08_Figura_2_9.DATO3 = Nothing
        TPanel_P06_08_Figura_2_9.DATO8 = Nothing
        TPanel_P06_08_Figura_2_9.DATO9 = Nothing
        TPanel_P06_08_Figura_2_9.Location = New System.Drawing.Point(5, 206)
        TPanel_P06_08_Figura_2_9.Name = "TPanel_P06_08_Figura_2_9"
        TPanel_P06_08_Figura_2_9.Size = New System.Drawing.Size(378, 191)
        TPanel_P06_08_Figura_2_9.TabIndex = 170
        ' 
        'PictureBox7
        '
        PictureBox7.Dock = System.Windows.Forms.DockStyle.Fill
        PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        PictureBox7.Location = New System.Drawing.Point(0, 0)
        PictureBox7.Name = "PictureBox7"
        PictureBox7.Size = New System.Drawing.Size(376, 189)
        PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        PictureBox7.TabIndex = 0
        PictureBox7.TabStop = False
        ' 
        'Groupb121
        '
        Groupb121.BackColor = System.Drawing.Color.White
        Groupb121.BorderColor = System.Drawing.Color.Black
        Groupb121.Controls.Add(Radio_P06_08_01_Si)
        Groupb121.Controls.Add(Label110)
        Groupb121.Controls.Add(Radio_P06_08_01_No)
        Groupb121.Controls.Add(TPanel_P06_08_01)
        Groupb121.Font = New System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Groupb121.Location = New System.Drawing.Point(4, 20)
        Groupb121.Name = "Groupb121"
        Groupb121.Size = New System.Drawing.Size(380, 182)
        Groupb121.TabIndex = 166
        Groupb121.TabStop = False
        Groupb121.Text = Nothing
        ' 
        'Radio_P06_08_01_Si
        '
        Radio_P06_08_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_P06_08_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P06_08_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Radio_P06_08_01_Si.Font = New System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Radio_P06_08_01_Si.Location = New System.Drawing.Point(16, 46)
        Radio_P06_08_01_Si.Name = "Radio_P06_08_01_Si"
        Radio_P06_08_01_Si.Size = New System.Drawing.Size(305, 19)
        Radio_P06_08_01_Si.TabIndex = 152
        Radio_P06_08_01_Si.Tag = "1"
        Radio_P06_08_01_Si.Text = "Si"
        ' 
        'Label110
        '
        Label110.Font = New System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label110.Location = New System.Drawing.Point(8, 12)
        Label110.Name = "Label110"
        Label110.Size = New System.Drawing.Size(330, 34)
        Label110.TabIndex = 73
        Label110.Text = "¿En el proyecto existen encuentros de la fachada con pilares?"
        ' 
        'Radio_P06_08_01_No
        '
        Radio_P06_08_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_P06_08_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P06_08_01_No.Checked = True
        Radio_P06_08_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Radio_P06_08_01_No.Font = New System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Radio_P06_08_01_No.Location = New System.Drawing.Point(16, 154)
        Radio_P06_08_01_No.Name = "Radio_P06_08_01_No"
        Radio_P06_08_01_No.Size = New System.Drawing.Size(305, 19)
        Radio_P06_08_01_No.TabIndex = 1
        Radio_P06_08_01_No.TabStop = True
        Radio_P06_08_01_No.Tag = "2"
        Radio_P06_08_01_No.Text = "No"
        ' 
        'TPanel_P06_08_01
        '
        TPanel_P06_08_01.Alto_fijo = 79
        TPanel_P06_08_01.Ancho_fijo = 359
        TPanel_P06_08_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        TPanel_P06_08_01.Controls.Add(Groupb122)
        TPanel_P06_08_01.DATO10 = Nothing
    End Sub

End Class
