Partial Public Class Form_Codigo_Tecnico_DB_HS
    Inherits formulario_resx.form_resx

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart14()
        TPanel_P06_10_01_01.Size = New System.Drawing.Size(358, 99)
        TPanel_P06_10_01_01.TabIndex = 170
        TPanel_P06_10_01_01.Visible = False
        Groupb141.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Groupb141.BorderColor = System.Drawing.Color.Black
        Groupb141.Controls.Add(Me.Control_advertencia_P06_10_01)
        Groupb141.Controls.Add(Me.Label121)
        Groupb141.Controls.Add(Me.Radio_P06_10_01_Si_01_Si_01_Si)
        Groupb141.Controls.Add(Me.Radio_P06_10_01_Si_01_Si_01_No)
        Groupb141.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Groupb141.Location = New System.Drawing.Point(-1, -8)
        Groupb141.Name = "Groupb141"
        Groupb141.Size = New System.Drawing.Size(360, 108)
        Groupb141.TabIndex = 166
        Groupb141.TabStop = False
        Groupb141.Text = Nothing
        Control_advertencia_P06_10_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Control_advertencia_P06_10_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Control_advertencia_P06_10_01.Cursor = System.Windows.Forms.Cursors.Hand
        Control_advertencia_P06_10_01.Location = New System.Drawing.Point(330, 80)
        Control_advertencia_P06_10_01.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones de la pregunta""."
        Control_advertencia_P06_10_01.Name = "Control_advertencia_P06_10_01"
        Control_advertencia_P06_10_01.Size = New System.Drawing.Size(25, 25)
        Control_advertencia_P06_10_01.TabIndex = 87
        Control_advertencia_P06_10_01.Visible = False
        Label121.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label121.Location = New System.Drawing.Point(8, 12)
        Label121.Name = "Label121"
        Label121.Size = New System.Drawing.Size(344, 58)
        Label121.TabIndex = 73
        Label121.Text = "¿Se dispondrá precerco y se colocará una barrera impermeable en las jambas entre " &
"la hoja principal y el precerco, o en su caso el cerco, prolongada 10 cm hacia e" &
"l interior del muro (Véase la figura 2.11)?"
        Radio_P06_10_01_Si_01_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_P06_10_01_Si_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P06_10_01_Si_01_Si_01_Si.Checked = True
        Radio_P06_10_01_Si_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Radio_P06_10_01_Si_01_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Radio_P06_10_01_Si_01_Si_01_Si.Location = New System.Drawing.Point(16, 70)
        Radio_P06_10_01_Si_01_Si_01_Si.Name = "Radio_P06_10_01_Si_01_Si_01_Si"
        Radio_P06_10_01_Si_01_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Radio_P06_10_01_Si_01_Si_01_Si.TabIndex = 0
        Radio_P06_10_01_Si_01_Si_01_Si.TabStop = True
        Radio_P06_10_01_Si_01_Si_01_Si.Tag = "1"
        Radio_P06_10_01_Si_01_Si_01_Si.Text = "Si"
        Radio_P06_10_01_Si_01_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_P06_10_01_Si_01_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P06_10_01_Si_01_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Radio_P06_10_01_Si_01_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Radio_P06_10_01_Si_01_Si_01_No.Location = New System.Drawing.Point(16, 86)
        Radio_P06_10_01_Si_01_Si_01_No.Name = "Radio_P06_10_01_Si_01_Si_01_No"
        Radio_P06_10_01_Si_01_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Radio_P06_10_01_Si_01_Si_01_No.TabIndex = 1
        Radio_P06_10_01_Si_01_Si_01_No.Tag = "2"
        Radio_P06_10_01_Si_01_Si_01_No.Text = "No"
        TPanel_P06_10_02.Alto_fijo = 151
        TPanel_P06_10_02.Ancho_fijo = 378
        TPanel_P06_10_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        TPanel_P06_10_02.Controls.Add(Me.Groupb139)
        TPanel_P06_10_02.DATO10 = Nothing
        TPanel_P06_10_02.DATO11 = Nothing
        TPanel_P06_10_02.DATO11a = Nothing
        TPanel_P06_10_02.DATO12 = Nothing
        TPanel_P06_10_02.DATO3 = Nothing
        TPanel_P06_10_02.DATO8 = Nothing
        TPanel_P06_10_02.DATO9 = Nothing
        TPanel_P06_10_02.Location = New System.Drawing.Point(409, 208)
        TPanel_P06_10_02.Name = "TPanel_P06_10_02"
        TPanel_P06_10_02.Size = New System.Drawing.Size(378, 151)
        TPanel_P06_10_02.TabIndex = 150
        TPanel_P06_10_02.Visible = False
        Groupb139.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Groupb139.BorderColor = System.Drawing.Color.Black
        Groupb139.Controls.Add(Me.Control_advertencia_P06_10_02)
        Groupb139.Controls.Add(Me.Radio_P06_10_01_Si_02_Si)
        Groupb139.Controls.Add(Me.Label127)
        Groupb139.Controls.Add(Me.Radio_P06_10_01_Si_02_No)
        Groupb139.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Groupb139.Location = New System.Drawing.Point(-1, -8)
        Groupb139.Name = "Groupb139"
        Groupb139.Size = New System.Drawing.Size(380, 160)
        Groupb139.TabIndex = 166
        Groupb139.TabStop = False
        Groupb139.Text = Nothing
        Control_advertencia_P06_10_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Control_advertencia_P06_10_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Control_advertencia_P06_10_02.Cursor = System.Windows.Forms.Cursors.Hand
        Control_advertencia_P06_10_02.Location = New System.Drawing.Point(350, 130)
        Control_advertencia_P06_10_02.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones de la pregunta""."
        Control_advertencia_P06_10_02.Name = "Control_advertencia_P06_10_02"
        Control_advertencia_P06_10_02.Size = New System.Drawing.Size(25, 25)
        Control_advertencia_P06_10_02.TabIndex = 155
        Control_advertencia_P06_10_02.Visible = False
        Radio_P06_10_01_Si_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_P06_10_01_Si_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P06_10_01_Si_02_Si.Checked = True
        Radio_P06_10_01_Si_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Radio_P06_10_01_Si_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Radio_P06_10_01_Si_02_Si.Location = New System.Drawing.Point(16, 120)
        Radio_P06_10_01_Si_02_Si.Name = "Radio_P06_10_01_Si_02_Si"
        Radio_P06_10_01_Si_02_Si.Size = New System.Drawing.Size(305, 19)
        Radio_P06_10_01_Si_02_Si.TabIndex = 152
        Radio_P06_10_01_Si_02_Si.TabStop = True
        Radio_P06_10_01_Si_02_Si.Tag = "1"
        Radio_P06_10_01_Si_02_Si.Text = "Si"
        Label127.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label127.Location = New System.Drawing.Point(8, 12)
        Label127.Name = "Label127"
        Label127.Size = New System.Drawing.Size(342, 102)
        Label127.TabIndex = 73
        Label127.Text = "¿Se rematará el alféizar con un vierteaguas para evacuar hacia el exterior el agu" &
"a de lluvia que llegue a él y evitar que alcance la parte de la fachada inmediata" &
"mente inferior al mismo y se dispondrá un goterón en el dintel para evitar que e" &
"l agua de lluvia discurra por la parte inferior del dintel hacia la carpintería o" &
" se adoptarán soluciones que produzcan los mismos efectos?"
        Radio_P06_10_01_Si_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_P06_10_01_Si_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P06_10_01_Si_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Radio_P06_10_01_Si_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Radio_P06_10_01_Si_02_No.Location = New System.Drawing.Point(16, 136)
        Radio_P06_10_01_Si_02_No.Name = "Radio_P06_10_01_Si_02_No"
        Radio_P06_10_01_Si_02_No.Size = New System.Drawing.Size(305, 19)
        Radio_P06_10_01_Si_02_No.TabIndex = 1
        Radio_P06_10_01_Si_02_No.Tag = "2"
        Radio_P06_10_01_Si_02_No.Text = "No"
        Groupb140.BorderColor = System.Drawing.Color.Black
        Groupb140.Controls.Add(Me.Label133)
        Groupb140.Controls.Add(Me.Radio_P06_10_01_Si)
        Groupb140.Controls.Add(Me.Radio_P06_10_01_No)
        Groupb140.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Groupb140.Location = New System.Drawing.Point(4, 20)
        Groupb140.Name = "Groupb140"
        Groupb140.Size = New System.Drawing.Size(380, 112)
        Groupb140.TabIndex = 144
        Groupb140.TabStop = False
        Groupb140.Text = Nothing
        Label133.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label133.Location = New System.Drawing.Point(8, 12)
        Label133.Name = "Label133"
        Label133.Size = New System.Drawing.Size(332, 30)
        Label133.TabIndex = 0
        Label133.Text = "¿En el proyecto existen encuentros de la fachada con la carpintería?"
        Radio_P06_10_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_P06_10_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P06_10_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Radio_P06_10_01_Si.Location = New System.Drawing.Point(16, 74)
        Radio_P06_10_01_Si.Name = "Radio_P06_10_01_Si"
        Radio_P06_10_01_Si.Size = New System.Drawing.Size(308, 17)
        Radio_P06_10_01_Si.TabIndex = 3
        Radio_P06_10_01_Si.Tag = "1"
        Radio_P06_10_01_Si.Text = "Si"
        Radio_P06_10_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_P06_10_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P06_10_01_No.Checked = True
        Radio_P06_10_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Radio_P06_10_01_No.Location = New System.Drawing.Point(16, 90)
        Radio_P06_10_01_No.Name = "Radio_P06_10_01_No"
        Radio_P06_10_01_No.Size = New System.Drawing.Size(308, 17)
        Radio_P06_10_01_No.TabIndex = 2
        Radio_P06_10_01_No.TabStop = True
        Radio_P06_10_01_No.Tag = "2"
        Radio_P06_10_01_No.Text = "No"
        Panel_DB_HS_06_11.BackColor = System.Drawing.Color.White
        Panel_DB_HS_06_11.Controls.Add(Me.Label123)
        Panel_DB_HS_06_11.Controls.Add(Me.Groupb138)
        Panel_DB_HS_06_11.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Panel_DB_HS_06_11.Location = New System.Drawing.Point(8, 32)
        Panel_DB_HS_06_11.Name = "Panel_DB_HS_06_11"
        Panel_DB_HS_06_11.Size = New System.Drawing.Size(817, 520)
        Panel_DB_HS_06_11.TabIndex = 420
        Label123.BackColor = System.Drawing.Color.White
        Label123.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label123.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label123.ForeColor = System.Drawing.Color.Black
        Label123.Location = New System.Drawing.Point(5, 8)
        Label123.Name = "Label123"
        Label123.Size = New System.Drawing.Size(807, 40)
        Label123.TabIndex = 128
        Label123.Text = "Diseño (artículo 2). Sección HS 1 Protección frente a la humedad"
        Label123.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Groupb138.BackColor = System.Drawing.Color.White
        Groupb138.BorderColor = System.Drawing.Color.Black
        Groupb138.Controls.Add(Me.Groupb142)
        Groupb138.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Groupb138.Location = New System.Drawing.Point(4, 60)
        Groupb138.Name = "Groupb138"
        Groupb138.Size = New System.Drawing.Size(809, 456)
        Groupb138.TabIndex = 139
        Groupb138.TabStop = False
        Groupb138.Text = "Fachadas (artículo 2.3)"
        Groupb142.BackColor = System.Drawing.Color.White
        Groupb142.BorderColor = System.Drawing.Color.Black
        Groupb142.Controls.Add(Me.Groupb143)
        Groupb142.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Groupb142.Location = New System.Drawing.Point(4, 22)
        Groupb142.Name = "Groupb142"
        Groupb142.Size = New System.Drawing.Size(801, 430)
        Groupb142.TabIndex = 142
        Groupb142.TabStop = False
        Groupb142.Text = "Condiciones de los puntos singulares (artículo 2.3.3)"
        Groupb143.BorderColor = System.Drawing.Color.Black
        Groupb143.Controls.Add(Me.TPanel_P06_11_03)
        Groupb143.Controls.Add(Me.TPanel_P06_11_01)
        Groupb143.Controls.Add(Me.TPanel_P06_11_02)
        Groupb143.Controls.Add(Me.TPanel_P06_11_04)
        Groupb143.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Groupb143.Location = New System.Drawing.Point(4, 22)
        Groupb143.Name = "Groupb143"
        Groupb143.Size = New System.Drawing.Size(792, 404)
        Groupb143.TabIndex = 144
        Groupb143.TabStop = False
        Groupb143.Text = "Encuentro de la fachada con la carpintería (artículo 2.3.3.6)"
        TPanel_P06_11_03.Alto_fijo = 105
        TPanel_P06_11_03.Ancho_fijo = 378
        TPanel_P06_11_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        TPanel_P06_11_03.Controls.Add(Me.Groupb148)
        TPanel_P06_11_03.DATO10 = Nothing
        TPanel_P06_11_03.DATO11 = Nothing
        TPanel_P06_11_03.DATO11a = Nothing
        TPanel_P06_11_03.DATO12 = Nothing
        TPanel_P06_11_03.DATO3 = Nothing
        TPanel_P06_11_03.DATO8 = Nothing
        TPanel_P06_11_03.DATO9 = Nothing
        TPanel_P06_11_03.Location = New System.Drawing.Point(5, 194)
        TPanel_P06_11_03.Name = "TPanel_P06_11_03"
        TPanel_P06_11_03.Size = New System.Drawing.Size(379, 105)
        TPanel_P06_11_03.TabIndex = 174
        Groupb148.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Groupb148.BorderColor = System.Drawing.Color.Black
        Groupb148.Controls.Add(Me.Control_informacion_P06_11_02)
        Groupb148.Controls.Add(Me.Control_advertencia_P06_11_03)
        Groupb148.Controls.Add(Me.Radio_P06_11_03_Si)
        Groupb148.Controls.Add(Me.Label135)
        Groupb148.Controls.Add(Me.Radio_P06_11_03_No)
        Groupb148.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Groupb148.Location = New System.Drawing.Point(-1, -8)
        Groupb148.Name = "Groupb148"
        Groupb148.Size = New System.Drawing.Size(380, 114)
        Groupb148.TabIndex = 166
        Groupb148.TabStop = False
        Groupb148.Text = Nothing
        Control_informacion_P06_11_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Control_informacion_P06_11_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Control_informacion_P06_11_02.Cursor = System.Windows.Forms.Cursors.Hand
        Control_informacion_P06_11_02.Location = New System.Drawing.Point(350, 14)
        Control_informacion_P06_11_02.Name = "Control_informacion_P06_11_02"
        Control_informacion_P06_11_02.Size = New System.Drawing.Size(26, 26)
        Control_informacion_P06_11_02.TabIndex = 157
        Control_advertencia_P06_11_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Control_advertencia_P06_11_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Control_advertencia_P06_11_03.Cursor = System.Windows.Forms.Cursors.Hand
        Control_advertencia_P06_11_03.Location = New System.Drawing.Point(350, 84)
        Control_advertencia_P06_11_03.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones de la pregunta""."
        Control_advertencia_P06_11_03.Name = "Control_advertencia_P06_11_03"
        Control_advertencia_P06_11_03.Size = New System.Drawing.Size(25, 25)
        Control_advertencia_P06_11_03.TabIndex = 155
        Control_advertencia_P06_11_03.Visible = False
        Radio_P06_11_03_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_P06_11_03_Si.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P06_11_03_Si.Checked = True
        Radio_P06_11_03_Si.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Radio_P06_11_03_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Radio_P06_11_03_Si.Location = New System.Drawing.Point(16, 74)
        Radio_P06_11_03_Si.Name = "Radio_P06_11_03_Si"
        Radio_P06_11_03_Si.Size = New System.Drawing.Size(305, 19)
        Radio_P06_11_03_Si.TabIndex = 152
        Radio_P06_11_03_Si.TabStop = True
        Radio_P06_11_03_Si.Tag = "1"
        Radio_P06_11_03_Si.Text = "Si"
        Label135.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label135.Location = New System.Drawing.Point(8, 12)
        Label135.Name = "Label135"
        Label135.Size = New System.Drawing.Size(336, 58)
        Label135.TabIndex = 73
        Label135.Text = "¿El vierteaguas dispondrá de un goterón en la cara inferior del saliente, separad" &
"o del paramento exterior de la fachada al menos 2 cm, y su entrega lateral en la " &
"jamba debe ser de 2 cm como mínimo? (Véase la figura 2.12 en la info)"
        Radio_P06_11_03_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_P06_11_03_No.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P06_11_03_No.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Radio_P06_11_03_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Radio_P06_11_03_No.Location = New System.Drawing.Point(16, 90)
        Radio_P06_11_03_No.Name = "Radio_P06_11_03_No"
        Radio_P06_11_03_No.Size = New System.Drawing.Size(305, 19)
        Radio_P06_11_03_No.TabIndex = 1
        Radio_P06_11_03_No.Tag = "2"
        Radio_P06_11_03_No.Text = "No"
        TPanel_P06_11_01.Alto_fijo = 161
        TPanel_P06_11_01.Ancho_fijo = 378
        TPanel_P06_11_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        TPanel_P06_11_01.Controls.Add(Me.Groupb147)
        TPanel_P06_11_01.DATO10 = Nothing
        TPanel_P06_11_01.DATO11 = Nothing
        TPanel_P06_11_01.DATO11a = Nothing
        TPanel_P06_11_01.DATO12 = Nothing
        TPanel_P06_11_01.DATO3 = Nothing
        TPanel_P06_11_01.DATO8 = Nothing
        TPanel_P06_11_01.DATO9 = Nothing
        TPanel_P06_11_01.Location = New System.Drawing.Point(5, 28)
        TPanel_P06_11_01.Name = "TPanel_P06_11_01"
        TPanel_P06_11_01.Size = New System.Drawing.Size(379, 161)
        TPanel_P06_11_01.TabIndex = 173
        Groupb147.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Groupb147.BorderColor = System.Drawing.Color.Black
        Groupb147.Controls.Add(Me.Control_informacion_P06_11_01)
        Groupb147.Controls.Add(Me.Control_advertencia_P06_11_01)
        Groupb147.Controls.Add(Me.Radio_P06_11_01_Si)
        Groupb147.Controls.Add(Me.Label134)
        Groupb147.Controls.Add(Me.Radio_P06_11_01_No)
        Groupb147.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Groupb147.Location = New System.Drawing.Point(-1, -8)
        Groupb147.Name = "Groupb147"
        Groupb147.Size = New System.Drawing.Size(380, 170)
        Groupb147.TabIndex = 166
        Groupb147.TabStop = False
        Groupb147.Text = Nothing
        Control_informacion_P06_11_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Control_informacion_P06_11_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Control_informacion_P06_11_01.Cursor = System.Windows.Forms.Cursors.Hand
        Control_informacion_P06_11_01.Location = New System.Drawing.Point(350, 14)
        Control_informacion_P06_11_01.Name = "Control_informacion_P06_11_01"
        Control_informacion_P06_11_01.Size = New System.Drawing.Size(26, 26)
        Control_informacion_P06_11_01.TabIndex = 156
        Control_advertencia_P06_11_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Control_advertencia_P06_11_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Control_advertencia_P06_11_01.Cursor = System.Windows.Forms.Cursors.Hand
        Control_advertencia_P06_11_01.Location = New System.Drawing.Point(350, 140)
        Control_advertencia_P06_11_01.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones de la pregunta""."
        Control_advertencia_P06_11_01.Name = "Control_advertencia_P06_11_01"
        Control_advertencia_P06_11_01.Size = New System.Drawing.Size(25, 25)
        Control_advertencia_P06_11_01.TabIndex = 155
        Control_advertencia_P06_11_01.Visible = False
        Radio_P06_11_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_P06_11_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P06_11_01_Si.Checked = True
        Radio_P06_11_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Radio_P06_11_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Radio_P06_11_01_Si.Location = New System.Drawing.Point(16, 130)
        Radio_P06_11_01_Si.Name = "Radio_P06_11_01_Si"
        Radio_P06_11_01_Si.Size = New System.Drawing.Size(305, 19)
        Radio_P06_11_01_Si.TabIndex = 152
        Radio_P06_11_01_Si.TabStop = True
        Radio_P06_11_01_Si.Tag = "1"
        Radio_P06_11_01_Si.Text = "Si"
        Label134.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label134.Location = New System.Drawing.Point(8, 12)
        Label134.Name = "Label134"
        Label134.Size = New System.Drawing.Size(342, 88)
        Label134.TabIndex = 73
        Label134.Text = "¿El vierteaguas tendrá una pendiente hacia el exterior de 10º como mínimo, será i" &
"mpermeable o se dispondrá sobre una barrera impermeable fijada al cerco o al muro" &
" que se prolongue por la parte trasera y por ambos lados del vierteaguas y que te" &
"nga una pendiente hacia el exterior de 10º como mínimo? (Véase la figura 2.12 en " &
"la info)"
        Radio_P06_11_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_P06_11_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P06_11_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Radio_P06_11_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Radio_P06_11_01_No.Location = New System.Drawing.Point(16, 146)
        Radio_P06_11_01_No.Name = "Radio_P06_11_01_No"
        Radio_P06_11_01_No.Size = New System.Drawing.Size(305, 19)
        Radio_P06_11_01_No.TabIndex = 1
        Radio_P06_11_01_No.Tag = "2"
        Radio_P06_11_01_No.Text = "No"
        TPanel_P06_11_02.Alto_fijo = 161
        TPanel_P06_11_02.Ancho_fijo = 378
        TPanel_P06_11_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        TPanel_P06_11_02.Controls.Add(Me.Groupb144)
        TPanel_P06_11_02.DATO10 = Nothing
        TPanel_P06_11_02.DATO11 = Nothing
        TPanel_P06_11_02.DATO11a = Nothing
        TPanel_P06_11_02.DATO12 = Nothing
        TPanel_P06_11_02.DATO3 = Nothing
        TPanel_P06_11_02.DATO8 = Nothing
        TPanel_P06_11_02.DATO9 = Nothing
        TPanel_P06_11_02.Location = New System.Drawing.Point(409, 28)
        TPanel_P06_11_02.Name = "TPanel_P06_11_02"
        TPanel_P06_11_02.Size = New System.Drawing.Size(379, 161)
        TPanel_P06_11_02.TabIndex = 172
        Groupb144.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Groupb144.BorderColor = System.Drawing.Color.Black
        Groupb144.Controls.Add(Me.Label124)
        Groupb144.Controls.Add(Me.Radio_P06_11_02_Si)
        Groupb144.Controls.Add(Me.Radio_P06_11_02_No)
        Groupb144.Controls.Add(Me.TPanel_P06_11_02_01)
        Groupb144.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Groupb144.Location = New System.Drawing.Point(-1, -8)
        Groupb144.Name = "Groupb144"
        Groupb144.Size = New System.Drawing.Size(380, 170)
        Groupb144.TabIndex = 166
        Groupb144.TabStop = False
        Groupb144.Text = Nothing
        Label124.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label124.Location = New System.Drawing.Point(8, 12)
        Label124.Name = "Label124"
        Label124.Size = New System.Drawing.Size(336, 18)
        Label124.TabIndex = 73
        Label124.Text = "¿Existen juntas de piezas con goterón?"
        Radio_P06_11_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_P06_11_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P06_11_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Radio_P06_11_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Radio_P06_11_02_Si.Location = New System.Drawing.Point(16, 34)
        Radio_P06_11_02_Si.Name = "Radio_P06_11_02_Si"
        Radio_P06_11_02_Si.Size = New System.Drawing.Size(305, 19)
        Radio_P06_11_02_Si.TabIndex = 0
        Radio_P06_11_02_Si.Tag = "1"
        Radio_P06_11_02_Si.Text = "Si"
        Radio_P06_11_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_P06_11_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P06_11_02_No.Checked = True
        Radio_P06_11_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Radio_P06_11_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Radio_P06_11_02_No.Location = New System.Drawing.Point(16, 146)
        Radio_P06_11_02_No.Name = "Radio_P06_11_02_No"
        Radio_P06_11_02_No.Size = New System.Drawing.Size(305, 19)
        Radio_P06_11_02_No.TabIndex = 1
        Radio_P06_11_02_No.TabStop = True
        Radio_P06_11_02_No.Tag = "2"
        Radio_P06_11_02_No.Text = "No"
        TPanel_P06_11_02_01.Alto_fijo = 91
        TPanel_P06_11_02_01.Ancho_fijo = 358
        TPanel_P06_11_02_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        TPanel_P06_11_02_01.Controls.Add(Me.Groupb145)
        TPanel_P06_11_02_01.DATO10 = Nothing
        TPanel_P06_11_02_01.DATO11 = Nothing
        TPanel_P06_11_02_01.DATO11a = Nothing
        TPanel_P06_11_02_01.DATO12 = Nothing
        TPanel_P06_11_02_01.DATO3 = Nothing
        TPanel_P06_11_02_01.DATO8 = Nothing
        TPanel_P06_11_02_01.DATO9 = Nothing
        TPanel_P06_11_02_01.Location = New System.Drawing.Point(18, 54)
        TPanel_P06_11_02_01.Name = "TPanel_P06_11_02_01"
        TPanel_P06_11_02_01.Size = New System.Drawing.Size(358, 91)
        TPanel_P06_11_02_01.TabIndex = 170
        TPanel_P06_11_02_01.Visible = False
        Groupb145.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Groupb145.BorderColor = System.Drawing.Color.Black
        Groupb145.Controls.Add(Me.Control_advertencia_P06_11_02)
        Groupb145.Controls.Add(Me.Label125)
        Groupb145.Controls.Add(Me.Radio_P06_11_02_Si_01_Si)
        Groupb145.Controls.Add(Me.Radio_P06_11_02_Si_01_No)
        Groupb145.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Groupb145.Location = New System.Drawing.Point(-1, -8)
        Groupb145.Name = "Groupb145"
        Groupb145.Size = New System.Drawing.Size(360, 100)
        Groupb145.TabIndex = 166
        Groupb145.TabStop = False
        Groupb145.Text = Nothing
        Control_advertencia_P06_11_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Control_advertencia_P06_11_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Control_advertencia_P06_11_02.Cursor = System.Windows.Forms.Cursors.Hand
        Control_advertencia_P06_11_02.Location = New System.Drawing.Point(330, 70)
        Control_advertencia_P06_11_02.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones de la pregunta""."
        Control_advertencia_P06_11_02.Name = "Control_advertencia_P06_11_02"
        Control_advertencia_P06_11_02.Size = New System.Drawing.Size(25, 25)
        Control_advertencia_P06_11_02.TabIndex = 87
        Control_advertencia_P06_11_02.Visible = False
        Label125.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label125.Location = New System.Drawing.Point(8, 12)
        Label125.Name = "Label125"
        Label125.Size = New System.Drawing.Size(344, 44)
        Label125.TabIndex = 73
        Label125.Text = "¿La junta de las piezas con goterón tendrá la forma del mismo para no crear a tra" &
"vés de ella un puente hacia la fachada?"
        Radio_P06_11_02_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_P06_11_02_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P06_11_02_Si_01_Si.Checked = True
        Radio_P06_11_02_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Radio_P06_11_02_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Radio_P06_11_02_Si_01_Si.Location = New System.Drawing.Point(16, 60)
        Radio_P06_11_02_Si_01_Si.Name = "Radio_P06_11_02_Si_01_Si"
        Radio_P06_11_02_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Radio_P06_11_02_Si_01_Si.TabIndex = 0
        Radio_P06_11_02_Si_01_Si.TabStop = True
        Radio_P06_11_02_Si_01_Si.Tag = "1"
        Radio_P06_11_02_Si_01_Si.Text = "Si"
        Radio_P06_11_02_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_P06_11_02_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P06_11_02_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Radio_P06_11_02_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Radio_P06_11_02_Si_01_No.Location = New System.Drawing.Point(16, 76)
        Radio_P06_11_02_Si_01_No.Name = "Radio_P06_11_02_Si_01_No"
        Radio_P06_11_02_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Radio_P06_11_02_Si_01_No.TabIndex = 1
        Radio_P06_11_02_Si_01_No.Tag = "2"
        Radio_P06_11_02_Si_01_No.Text = "No"
        TPanel_P06_11_04.Alto_fijo = 105
        TPanel_P06_11_04.Ancho_fijo = 378
        TPanel_P06_11_04.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        TPanel_P06_11_04.Controls.Add(Me.Groupb146)
        TPanel_P06_11_04.DATO10 = Nothing
        TPanel_P06_11_04.DATO11 = Nothing
        TPanel_P06_11_04.DATO11a = Nothing
        TPanel_P06_11_04.DATO12 = Nothing
        TPanel_P06_11_04.DATO3 = Nothing
        TPanel_P06_11_04.DATO8 = Nothing
        TPanel_P06_11_04.DATO9 = Nothing
        TPanel_P06_11_04.Location = New System.Drawing.Point(409, 194)
        TPanel_P06_11_04.Name = "TPanel_P06_11_04"
        TPanel_P06_11_04.Size = New System.Drawing.Size(379, 105)
        TPanel_P06_11_04.TabIndex = 150
        Groupb146.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Groupb146.BorderColor = System.Drawing.Color.Black
        Groupb146.Controls.Add(Me.Control_advertencia_P06_11_04)
        Groupb146.Controls.Add(Me.Radio_P06_11_04_Si)
        Groupb146.Controls.Add(Me.Label126)
        Groupb146.Controls.Add(Me.Radio_P06_11_04_No)
        Groupb146.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Groupb146.Location = New System.Drawing.Point(-1, -8)
        Groupb146.Name = "Groupb146"
        Groupb146.Size = New System.Drawing.Size(380, 114)
        Groupb146.TabIndex = 166
        Groupb146.TabStop = False
        Groupb146.Text = Nothing
        Control_advertencia_P06_11_04.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Control_advertencia_P06_11_04.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Control_advertencia_P06_11_04.Cursor = System.Windows.Forms.Cursors.Hand
        Control_advertencia_P06_11_04.Location = New System.Drawing.Point(350, 84)
        Control_advertencia_P06_11_04.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones de la pregunta""."
        Control_advertencia_P06_11_04.Name = "Control_advertencia_P06_11_04"
        Control_advertencia_P06_11_04.Size = New System.Drawing.Size(25, 25)
        Control_advertencia_P06_11_04.TabIndex = 155
        Control_advertencia_P06_11_04.Visible = False
        Radio_P06_11_04_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_P06_11_04_Si.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P06_11_04_Si.Checked = True
        Radio_P06_11_04_Si.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Radio_P06_11_04_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Radio_P06_11_04_Si.Location = New System.Drawing.Point(16, 74)
        Radio_P06_11_04_Si.Name = "Radio_P06_11_04_Si"
        Radio_P06_11_04_Si.Size = New System.Drawing.Size(305, 19)
        Radio_P06_11_04_Si.TabIndex = 152
        Radio_P06_11_04_Si.TabStop = True
        Radio_P06_11_04_Si.Tag = "1"
        Radio_P06_11_04_Si.Text = "Si"
        Label126.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label126.Location = New System.Drawing.Point(8, 12)
        Label126.Name = "Label126"
        Label126.Size = New System.Drawing.Size(342, 60)
        Label126.TabIndex = 73
        Label126.Text = "¿Se sellará la junta entre el cerco y el muro con un cordón que debe estar introd" &
"ucido en un llagueado practicado en el muro de forma que quede encajado entre dos" &
" bordes paralelos?"
        Radio_P06_11_04_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Radio_P06_11_04_No.ButtonColor = System.Drawing.SystemColors.Control
        Radio_P06_11_04_No.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Radio_P06_11_04_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Radio_P06_11_04_No.Location = New System.Drawing.Point(16, 90)
        Radio_P06_11_04_No.Name = "Radio_P06_11_04_No"
        Radio_P06_11_04_No.Size = New System.Drawing.Size(305, 19)
        Radio_P06_11_04_No.TabIndex = 1
        Radio_P06_11_04_No.Tag = "2"
        Radio_P06_11_04_No.Text = "No"
        Panel_DB_HS_06_12.BackColor = System.Drawing.Color.White
        Panel_DB_HS_06_12.Controls.Add(Me.Label136)
        Panel_DB_HS_06_12.Controls.Add(Me.Groupb149)
        Panel_DB_HS_06_12.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Panel_DB_HS_06_12.Location = New System.Drawing.Point(8, 32)
        Panel_DB_HS_06_12.Name = "Panel_DB_HS_06_12"

    End Sub
End Class
