Partial Public Class Form_Codigo_Tecnico_DB_HS
    Inherits formulario_resx.form_resx

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart23()
        Me.Radio_P17_03_01_No.Location = New System.Drawing.Point(16, 262)
        Me.Radio_P17_03_01_No.Name = "Radio_P17_03_01_No"
        Me.Radio_P17_03_01_No.Size = New System.Drawing.Size(305, 20)
        Me.Radio_P17_03_01_No.TabIndex = 1
        Me.Radio_P17_03_01_No.Tag = "2"
        Me.Radio_P17_03_01_No.Text = "No"
        '
        'Panel_DB_HS_17_04
        '
        Me.Panel_DB_HS_17_04.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS_17_04.Controls.Add(Me.Label313)
        Me.Panel_DB_HS_17_04.Controls.Add(Me.Groupb266)
        Me.Panel_DB_HS_17_04.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS_17_04.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS_17_04.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS_17_04.Name = "Panel_DB_HS_17_04"
        Me.Panel_DB_HS_17_04.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS_17_04.TabIndex = 440
        '
        'Label313
        '
        Me.Label313.BackColor = System.Drawing.Color.White
        Me.Label313.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label313.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label313.ForeColor = System.Drawing.Color.Black
        Me.Label313.Location = New System.Drawing.Point(5, 8)
        Me.Label313.Name = "Label313"
        Me.Label313.Size = New System.Drawing.Size(807, 40)
        Me.Label313.TabIndex = 128
        Me.Label313.Text = "Diseño (artículo 2). Sección HS 1 Protección frente a la humedad"
        Me.Label313.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb266
        '
        Me.Groupb266.BackColor = System.Drawing.Color.White
        Me.Groupb266.BorderColor = System.Drawing.Color.Black
        Me.Groupb266.Controls.Add(Me.Groupb267)
        Me.Groupb266.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb266.Location = New System.Drawing.Point(4, 60)
        Me.Groupb266.Name = "Groupb266"
        Me.Groupb266.Size = New System.Drawing.Size(809, 456)
        Me.Groupb266.TabIndex = 139
        Me.Groupb266.TabStop = False
        Me.Groupb266.Text = "Cubiertas (artículo 2.4)"
        '
        'Groupb267
        '
        Me.Groupb267.BorderColor = System.Drawing.Color.Black
        Me.Groupb267.Controls.Add(Me.Groupb268)
        Me.Groupb267.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb267.Location = New System.Drawing.Point(4, 22)
        Me.Groupb267.Name = "Groupb267"
        Me.Groupb267.Size = New System.Drawing.Size(801, 430)
        Me.Groupb267.TabIndex = 147
        Me.Groupb267.TabStop = False
        Me.Groupb267.Text = "Condiciones de los componentes (artículo 2.4.3)"
        '
        'Groupb268
        '
        Me.Groupb268.BorderColor = System.Drawing.Color.Black
        Me.Groupb268.Controls.Add(Me.TPanel_P17_04_01)
        Me.Groupb268.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb268.Location = New System.Drawing.Point(4, 22)
        Me.Groupb268.Name = "Groupb268"
        Me.Groupb268.Size = New System.Drawing.Size(792, 404)
        Me.Groupb268.TabIndex = 144
        Me.Groupb268.TabStop = False
        Me.Groupb268.Text = "Capa de impermeabilización (artículo 2.4.3.3)"
        '
        'TPanel_P17_04_01
        '
        Me.TPanel_P17_04_01.Alto_fijo = 277
        Me.TPanel_P17_04_01.Ancho_fijo = 379
        Me.TPanel_P17_04_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P17_04_01.Controls.Add(Me.Groupb104)
        Me.TPanel_P17_04_01.DATO10 = Nothing
        Me.TPanel_P17_04_01.DATO11 = Nothing
        Me.TPanel_P17_04_01.DATO11a = Nothing
        Me.TPanel_P17_04_01.DATO12 = Nothing
        Me.TPanel_P17_04_01.DATO3 = Nothing
        Me.TPanel_P17_04_01.DATO8 = Nothing
        Me.TPanel_P17_04_01.DATO9 = Nothing
        Me.TPanel_P17_04_01.Location = New System.Drawing.Point(5, 28)
        Me.TPanel_P17_04_01.Name = "TPanel_P17_04_01"
        Me.TPanel_P17_04_01.Size = New System.Drawing.Size(379, 277)
        Me.TPanel_P17_04_01.TabIndex = 154
        '
        'Groupb104
        '
        Me.Groupb104.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb104.BorderColor = System.Drawing.Color.Black
        Me.Groupb104.Controls.Add(Me.Radio_P17_04_01_No)
        Me.Groupb104.Controls.Add(Me.Label174)
        Me.Groupb104.Controls.Add(Me.Label176)
        Me.Groupb104.Controls.Add(Me.Control_advertencia_P17_04_01)
        Me.Groupb104.Controls.Add(Me.Label177)
        Me.Groupb104.Controls.Add(Me.Label225)
        Me.Groupb104.Controls.Add(Me.Label226)
        Me.Groupb104.Controls.Add(Me.Label240)
        Me.Groupb104.Controls.Add(Me.Label241)
        Me.Groupb104.Controls.Add(Me.Radio_P17_04_01_Si)
        Me.Groupb104.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb104.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb104.Name = "Groupb104"
        Me.Groupb104.Size = New System.Drawing.Size(381, 286)
        Me.Groupb104.TabIndex = 166
        Me.Groupb104.TabStop = False
        Me.Groupb104.Text = Nothing
        '
        'Radio_P17_04_01_No
        '
        Me.Radio_P17_04_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P17_04_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P17_04_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P17_04_01_No.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P17_04_01_No.Location = New System.Drawing.Point(16, 262)
        Me.Radio_P17_04_01_No.Name = "Radio_P17_04_01_No"
        Me.Radio_P17_04_01_No.Size = New System.Drawing.Size(305, 20)
        Me.Radio_P17_04_01_No.TabIndex = 156
        Me.Radio_P17_04_01_No.Tag = "2"
        Me.Radio_P17_04_01_No.Text = "No"
        '
        'Label174
        '
        Me.Label174.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label174.Location = New System.Drawing.Point(30, 110)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(320, 30)
        Me.Label174.TabIndex = 155
        Me.Label174.Text = "Cuando se utilicen sistemas no adheridos, debe emplearse una capa de protección p" & _
            "esada."
        '
        'Label176
        '
        Me.Label176.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label176.Location = New System.Drawing.Point(12, 110)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(18, 16)
        Me.Label176.TabIndex = 154
        Me.Label176.Text = "3"
        '
        'Control_advertencia_P17_04_01
        '
        Me.Control_advertencia_P17_04_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P17_04_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P17_04_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P17_04_01.Location = New System.Drawing.Point(350, 256)
        Me.Control_advertencia_P17_04_01.mensaxe = "ADVERTENCIA: ""Se deben cumplir las condiciones indicadas""."
        Me.Control_advertencia_P17_04_01.Name = "Control_advertencia_P17_04_01"
        Me.Control_advertencia_P17_04_01.Size = New System.Drawing.Size(25, 25)
        Me.Control_advertencia_P17_04_01.TabIndex = 87
        Me.Control_advertencia_P17_04_01.Visible = False
        '
        'Label177
        '
        Me.Label177.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label177.Location = New System.Drawing.Point(30, 78)
        Me.Label177.Name = "Label177"
        Me.Label177.Size = New System.Drawing.Size(320, 30)
        Me.Label177.TabIndex = 77
        Me.Label177.Text = "Cuando la cubierta no tenga protección, deben utilizarse sistemas adheridos o fij" & _
            "ados mecánicamente."
        '
        'Label225
        '
        Me.Label225.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label225.Location = New System.Drawing.Point(12, 78)
        Me.Label225.Name = "Label225"
        Me.Label225.Size = New System.Drawing.Size(18, 16)
        Me.Label225.TabIndex = 76
        Me.Label225.Text = "2"
        '
        'Label226
        '
        Me.Label226.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label226.Location = New System.Drawing.Point(30, 46)
        Me.Label226.Name = "Label226"
        Me.Label226.Size = New System.Drawing.Size(320, 30)
        Me.Label226.TabIndex = 75
        Me.Label226.Text = "Cuando la pendiente de la cubierta sea mayor que 15%, deben utilizarse sistemas f" & _
            "ijados mecánicamente."
        '
        'Label240
        '
        Me.Label240.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label240.Location = New System.Drawing.Point(12, 46)
        Me.Label240.Name = "Label240"
        Me.Label240.Size = New System.Drawing.Size(18, 16)
        Me.Label240.TabIndex = 74
        Me.Label240.Text = "1"
        '
        'Label241
        '
        Me.Label241.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label241.Location = New System.Drawing.Point(8, 12)
        Me.Label241.Name = "Label241"
        Me.Label241.Size = New System.Drawing.Size(340, 30)
        Me.Label241.TabIndex = 73
        Me.Label241.Text = "¿Se cumplen estas condiciones para el material etileno propileno dieno monómero q" & _
            "ue se indica en el proyecto?"
        '
        'Radio_P17_04_01_Si
        '
        Me.Radio_P17_04_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P17_04_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P17_04_01_Si.Checked = True
        Me.Radio_P17_04_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P17_04_01_Si.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P17_04_01_Si.Location = New System.Drawing.Point(16, 246)
        Me.Radio_P17_04_01_Si.Name = "Radio_P17_04_01_Si"
        Me.Radio_P17_04_01_Si.Size = New System.Drawing.Size(305, 20)
        Me.Radio_P17_04_01_Si.TabIndex = 0
        Me.Radio_P17_04_01_Si.TabStop = True
        Me.Radio_P17_04_01_Si.Tag = "1"
        Me.Radio_P17_04_01_Si.Text = "Si"
        '
        'Panel_DB_HS_17_05
        '
        Me.Panel_DB_HS_17_05.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS_17_05.Controls.Add(Me.Label333)
        Me.Panel_DB_HS_17_05.Controls.Add(Me.Groupb272)
        Me.Panel_DB_HS_17_05.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS_17_05.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS_17_05.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS_17_05.Name = "Panel_DB_HS_17_05"
        Me.Panel_DB_HS_17_05.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS_17_05.TabIndex = 441
        '
        'Label333
        '
        Me.Label333.BackColor = System.Drawing.Color.White
        Me.Label333.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label333.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label333.ForeColor = System.Drawing.Color.Black
        Me.Label333.Location = New System.Drawing.Point(5, 8)
        Me.Label333.Name = "Label333"
        Me.Label333.Size = New System.Drawing.Size(807, 40)
        Me.Label333.TabIndex = 128
        Me.Label333.Text = "Diseño (artículo 2). Sección HS 1 Protección frente a la humedad"
        Me.Label333.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb272
        '
        Me.Groupb272.BackColor = System.Drawing.Color.White
        Me.Groupb272.BorderColor = System.Drawing.Color.Black
        Me.Groupb272.Controls.Add(Me.Groupb273)
        Me.Groupb272.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb272.Location = New System.Drawing.Point(4, 60)
        Me.Groupb272.Name = "Groupb272"
        Me.Groupb272.Size = New System.Drawing.Size(809, 456)
        Me.Groupb272.TabIndex = 139
        Me.Groupb272.TabStop = False
        Me.Groupb272.Text = "Cubiertas (artículo 2.4)"
        '
        'Groupb273
        '
        Me.Groupb273.BorderColor = System.Drawing.Color.Black
        Me.Groupb273.Controls.Add(Me.Groupb274)
        Me.Groupb273.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb273.Location = New System.Drawing.Point(4, 22)
        Me.Groupb273.Name = "Groupb273"
        Me.Groupb273.Size = New System.Drawing.Size(801, 430)
        Me.Groupb273.TabIndex = 147
        Me.Groupb273.TabStop = False
        Me.Groupb273.Text = "Condiciones de los componentes (artículo 2.4.3)"
        '
        'Groupb274
        '
        Me.Groupb274.BorderColor = System.Drawing.Color.Black
        Me.Groupb274.Controls.Add(Me.TPanel_P17_05_01)
        Me.Groupb274.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb274.Location = New System.Drawing.Point(4, 22)
        Me.Groupb274.Name = "Groupb274"
        Me.Groupb274.Size = New System.Drawing.Size(792, 404)
        Me.Groupb274.TabIndex = 144
        Me.Groupb274.TabStop = False
        Me.Groupb274.Text = "Capa de impermeabilización (artículo 2.4.3.3)"
        '
        'TPanel_P17_05_01
        '
        Me.TPanel_P17_05_01.Alto_fijo = 277
        Me.TPanel_P17_05_01.Ancho_fijo = 379
        Me.TPanel_P17_05_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P17_05_01.Controls.Add(Me.Groupb105)
        Me.TPanel_P17_05_01.DATO10 = Nothing
        Me.TPanel_P17_05_01.DATO11 = Nothing
        Me.TPanel_P17_05_01.DATO11a = Nothing
        Me.TPanel_P17_05_01.DATO12 = Nothing
        Me.TPanel_P17_05_01.DATO3 = Nothing
        Me.TPanel_P17_05_01.DATO8 = Nothing
        Me.TPanel_P17_05_01.DATO9 = Nothing
        Me.TPanel_P17_05_01.Location = New System.Drawing.Point(5, 28)
        Me.TPanel_P17_05_01.Name = "TPanel_P17_05_01"
        Me.TPanel_P17_05_01.Size = New System.Drawing.Size(379, 277)
        Me.TPanel_P17_05_01.TabIndex = 155
        '
        'Groupb105
        '
        Me.Groupb105.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb105.BorderColor = System.Drawing.Color.Black
        Me.Groupb105.Controls.Add(Me.Control_advertencia_P17_05_01)
        Me.Groupb105.Controls.Add(Me.Label259)
        Me.Groupb105.Controls.Add(Me.Label261)
        Me.Groupb105.Controls.Add(Me.Label262)
        Me.Groupb105.Controls.Add(Me.Radio_P17_05_01_Si)
        Me.Groupb105.Controls.Add(Me.Radio_P17_05_01_No)
        Me.Groupb105.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb105.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb105.Name = "Groupb105"
        Me.Groupb105.Size = New System.Drawing.Size(381, 286)
        Me.Groupb105.TabIndex = 166
        Me.Groupb105.TabStop = False
        Me.Groupb105.Text = Nothing
        '
        'Control_advertencia_P17_05_01
        '
        Me.Control_advertencia_P17_05_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P17_05_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P17_05_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P17_05_01.Location = New System.Drawing.Point(350, 256)
        Me.Control_advertencia_P17_05_01.mensaxe = "ADVERTENCIA: ""Se deben cumplir las condiciones indicadas""."
        Me.Control_advertencia_P17_05_01.Name = "Control_advertencia_P17_05_01"
        Me.Control_advertencia_P17_05_01.Size = New System.Drawing.Size(25, 25)
        Me.Control_advertencia_P17_05_01.TabIndex = 87
        Me.Control_advertencia_P17_05_01.Visible = False
        '
        'Label259
        '
        Me.Label259.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label259.Location = New System.Drawing.Point(30, 46)
        Me.Label259.Name = "Label259"
        Me.Label259.Size = New System.Drawing.Size(320, 30)
        Me.Label259.TabIndex = 75
        Me.Label259.Text = "Deben utilizarse láminas de alta flexibilidad."
        '
        'Label261
        '
        Me.Label261.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label261.Location = New System.Drawing.Point(12, 46)
        Me.Label261.Name = "Label261"
        Me.Label261.Size = New System.Drawing.Size(18, 16)
        Me.Label261.TabIndex = 74
        Me.Label261.Text = "1"
        '
        'Label262
        '
        Me.Label262.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label262.Location = New System.Drawing.Point(8, 12)
        Me.Label262.Name = "Label262"
        Me.Label262.Size = New System.Drawing.Size(336, 30)
        Me.Label262.TabIndex = 73
        Me.Label262.Text = "¿Se cumplen estas condiciones para el material Poliolefinas que se indica en el p" & _
            "royecto?"
        '
        'Radio_P17_05_01_Si
        '
        Me.Radio_P17_05_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P17_05_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P17_05_01_Si.Checked = True
        Me.Radio_P17_05_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P17_05_01_Si.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P17_05_01_Si.Location = New System.Drawing.Point(16, 246)
        Me.Radio_P17_05_01_Si.Name = "Radio_P17_05_01_Si"
        Me.Radio_P17_05_01_Si.Size = New System.Drawing.Size(305, 20)
        Me.Radio_P17_05_01_Si.TabIndex = 0
        Me.Radio_P17_05_01_Si.TabStop = True
        Me.Radio_P17_05_01_Si.Tag = "1"
        Me.Radio_P17_05_01_Si.Text = "Si"
        '
        'Radio_P17_05_01_No
        '
        Me.Radio_P17_05_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P17_05_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P17_05_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P17_05_01_No.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P17_05_01_No.Location = New System.Drawing.Point(16, 262)
        Me.Radio_P17_05_01_No.Name = "Radio_P17_05_01_No"
        Me.Radio_P17_05_01_No.Size = New System.Drawing.Size(305, 20)
        Me.Radio_P17_05_01_No.TabIndex = 1
        Me.Radio_P17_05_01_No.Tag = "2"
        Me.Radio_P17_05_01_No.Text = "No"
        '
        'Panel_DB_HS_17_06
        '
        Me.Panel_DB_HS_17_06.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS_17_06.Controls.Add(Me.Label354)
        Me.Panel_DB_HS_17_06.Controls.Add(Me.Groupb278)
        Me.Panel_DB_HS_17_06.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS_17_06.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS_17_06.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS_17_06.Name = "Panel_DB_HS_17_06"
        Me.Panel_DB_HS_17_06.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS_17_06.TabIndex = 442
        '
        'Label354
        '
        Me.Label354.BackColor = System.Drawing.Color.White
        Me.Label354.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label354.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label354.ForeColor = System.Drawing.Color.Black
        Me.Label354.Location = New System.Drawing.Point(5, 8)
        Me.Label354.Name = "Label354"
        Me.Label354.Size = New System.Drawing.Size(807, 40)
        Me.Label354.TabIndex = 128
        Me.Label354.Text = "Diseño (artículo 2). Sección HS 1 Protección frente a la humedad"
        Me.Label354.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb278
        '
        Me.Groupb278.BackColor = System.Drawing.Color.White
        Me.Groupb278.BorderColor = System.Drawing.Color.Black
        Me.Groupb278.Controls.Add(Me.Groupb279)
        Me.Groupb278.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb278.Location = New System.Drawing.Point(4, 60)
        Me.Groupb278.Name = "Groupb278"
        Me.Groupb278.Size = New System.Drawing.Size(809, 456)
        Me.Groupb278.TabIndex = 139
        Me.Groupb278.TabStop = False
        Me.Groupb278.Text = "Cubiertas (artículo 2.4)"
        '
        'Groupb279
        '
        Me.Groupb279.BorderColor = System.Drawing.Color.Black
        Me.Groupb279.Controls.Add(Me.Groupb280)
        Me.Groupb279.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb279.Location = New System.Drawing.Point(4, 22)
        Me.Groupb279.Name = "Groupb279"
        Me.Groupb279.Size = New System.Drawing.Size(801, 430)
        Me.Groupb279.TabIndex = 147
        Me.Groupb279.TabStop = False
        Me.Groupb279.Text = "Condiciones de los componentes (artículo 2.4.3)"
        '
        'Groupb280
        '
        Me.Groupb280.BorderColor = System.Drawing.Color.Black
        Me.Groupb280.Controls.Add(Me.TPanel_P17_06_01)
        Me.Groupb280.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb280.Location = New System.Drawing.Point(4, 22)
        Me.Groupb280.Name = "Groupb280"
        Me.Groupb280.Size = New System.Drawing.Size(792, 404)
        Me.Groupb280.TabIndex = 144
        Me.Groupb280.TabStop = False
        Me.Groupb280.Text = "Capa de impermeabilización (artículo 2.4.3.3)"
        '
        'TPanel_P17_06_01
        '
        Me.TPanel_P17_06_01.Alto_fijo = 277
        Me.TPanel_P17_06_01.Ancho_fijo = 379
        Me.TPanel_P17_06_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P17_06_01.Controls.Add(Me.Groupb257)
        Me.TPanel_P17_06_01.DATO10 = Nothing
        Me.TPanel_P17_06_01.DATO11 = Nothing
        Me.TPanel_P17_06_01.DATO11a = Nothing
        Me.TPanel_P17_06_01.DATO12 = Nothing
        Me.TPanel_P17_06_01.DATO3 = Nothing
        Me.TPanel_P17_06_01.DATO8 = Nothing
        Me.TPanel_P17_06_01.DATO9 = Nothing
        Me.TPanel_P17_06_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P17_06_01.Location = New System.Drawing.Point(5, 28)
        Me.TPanel_P17_06_01.Name = "TPanel_P17_06_01"
        Me.TPanel_P17_06_01.Size = New System.Drawing.Size(379, 277)
        Me.TPanel_P17_06_01.TabIndex = 154
        '
        'Groupb257
        '
        Me.Groupb257.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb257.BorderColor = System.Drawing.Color.Black
        Me.Groupb257.Controls.Add(Me.Control_advertencia_P17_06_01)
        Me.Groupb257.Controls.Add(Me.Label263)
        Me.Groupb257.Controls.Add(Me.Label264)
        Me.Groupb257.Controls.Add(Me.Label265)
        Me.Groupb257.Controls.Add(Me.Label266)
        Me.Groupb257.Controls.Add(Me.Label267)
        Me.Groupb257.Controls.Add(Me.Radio_P17_06_01_Si)
        Me.Groupb257.Controls.Add(Me.Radio_P17_06_01_No)
        Me.Groupb257.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb257.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb257.Name = "Groupb257"
        Me.Groupb257.Size = New System.Drawing.Size(381, 286)
        Me.Groupb257.TabIndex = 166
        Me.Groupb257.TabStop = False
        Me.Groupb257.Text = Nothing
        '
        'Control_advertencia_P17_06_01
        '
        Me.Control_advertencia_P17_06_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P17_06_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P17_06_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P17_06_01.Location = New System.Drawing.Point(350, 256)
        Me.Control_advertencia_P17_06_01.mensaxe = "ADVERTENCIA: ""Se deben cumplir las condiciones indicadas""."
        Me.Control_advertencia_P17_06_01.Name = "Control_advertencia_P17_06_01"
        Me.Control_advertencia_P17_06_01.Size = New System.Drawing.Size(25, 25)
        Me.Control_advertencia_P17_06_01.TabIndex = 87
        Me.Control_advertencia_P17_06_01.Visible = False
        '
        'Label263
        '
        Me.Label263.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label263.Location = New System.Drawing.Point(30, 108)
        Me.Label263.Name = "Label263"
        Me.Label263.Size = New System.Drawing.Size(334, 74)
        Me.Label263.TabIndex = 77
        Me.Label263.Text = "Debe recibirse o fijarse al soporte una cantidad de piezas suficiente para garant" & _
            "izar su estabilidad dependiendo de la pendiente de la cubierta, del tipo de piez" & _
            "as y del solapo de las mismas, así como de la zona geográfica del emplazamiento " & _
            "del edificio."
        '
        'Label264
        '
        Me.Label264.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label264.Location = New System.Drawing.Point(12, 108)
        Me.Label264.Name = "Label264"
        Me.Label264.Size = New System.Drawing.Size(18, 16)
        Me.Label264.TabIndex = 76
        Me.Label264.Text = "2"
        '
        'Label265
        '
        Me.Label265.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label265.Location = New System.Drawing.Point(30, 46)
        Me.Label265.Name = "Label265"
        Me.Label265.Size = New System.Drawing.Size(334, 60)
        Me.Label265.TabIndex = 75
        Me.Label265.Text = "El solapo de las placas debe establecerse de acuerdo con la pendiente del element" & _
            "o que les sirve de soporte y de otros factores relacionados con la situación de " & _
            "la cubierta, tales como zona eólica, tormentas y altitud topográfica."
        '
        'Label266
        '
        Me.Label266.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label266.Location = New System.Drawing.Point(12, 46)
        Me.Label266.Name = "Label266"
        Me.Label266.Size = New System.Drawing.Size(18, 16)
        Me.Label266.TabIndex = 74
        Me.Label266.Text = "1"
        '
        'Label267
        '
        Me.Label267.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label267.Location = New System.Drawing.Point(8, 12)
        Me.Label267.Name = "Label267"
        Me.Label267.Size = New System.Drawing.Size(354, 30)
        Me.Label267.TabIndex = 73
        Me.Label267.Text = "¿Se cumplen estas condiciones para el Sistema de placas que se indica en el proye" & _
            "cto?"
        '
        'Radio_P17_06_01_Si
        '
        Me.Radio_P17_06_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P17_06_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P17_06_01_Si.Checked = True
        Me.Radio_P17_06_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P17_06_01_Si.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P17_06_01_Si.Location = New System.Drawing.Point(16, 246)
        Me.Radio_P17_06_01_Si.Name = "Radio_P17_06_01_Si"
        Me.Radio_P17_06_01_Si.Size = New System.Drawing.Size(305, 20)
        Me.Radio_P17_06_01_Si.TabIndex = 0
        Me.Radio_P17_06_01_Si.TabStop = True
        Me.Radio_P17_06_01_Si.Tag = "1"
        Me.Radio_P17_06_01_Si.Text = "Si"
        '
        'Radio_P17_06_01_No
        '
        Me.Radio_P17_06_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P17_06_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P17_06_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P17_06_01_No.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P17_06_01_No.Location = New System.Drawing.Point(16, 262)
        Me.Radio_P17_06_01_No.Name = "Radio_P17_06_01_No"
        Me.Radio_P17_06_01_No.Size = New System.Drawing.Size(305, 20)
        Me.Radio_P17_06_01_No.TabIndex = 1
        Me.Radio_P17_06_01_No.Tag = "2"
        Me.Radio_P17_06_01_No.Text = "No"
        '
        'Panel_DB_HS_17_07
        '
        Me.Panel_DB_HS_17_07.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS_17_07.Controls.Add(Me.Label374)
        Me.Panel_DB_HS_17_07.Controls.Add(Me.Groupb284)
        Me.Panel_DB_HS_17_07.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS_17_07.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS_17_07.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS_17_07.Name = "Panel_DB_HS_17_07"
        Me.Panel_DB_HS_17_07.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS_17_07.TabIndex = 443
        '
        'Label374
        '
        Me.Label374.BackColor = System.Drawing.Color.White
        Me.Label374.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label374.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label374.ForeColor = System.Drawing.Color.Black
        Me.Label374.Location = New System.Drawing.Point(5, 8)
        Me.Label374.Name = "Label374"
        Me.Label374.Size = New System.Drawing.Size(807, 40)
        Me.Label374.TabIndex = 128
        Me.Label374.Text = "Diseño (artículo 2). Sección HS 1 Protección frente a la humedad"
        Me.Label374.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb284
        '
        Me.Groupb284.BackColor = System.Drawing.Color.White
        Me.Groupb284.BorderColor = System.Drawing.Color.Black
        Me.Groupb284.Controls.Add(Me.Groupb285)
        Me.Groupb284.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb284.Location = New System.Drawing.Point(4, 60)
        Me.Groupb284.Name = "Groupb284"
        Me.Groupb284.Size = New System.Drawing.Size(809, 456)
        Me.Groupb284.TabIndex = 139
        Me.Groupb284.TabStop = False
        Me.Groupb284.Text = "Cubiertas (artículo 2.4)"
        '
        'Groupb285
        '
        Me.Groupb285.BorderColor = System.Drawing.Color.Black
        Me.Groupb285.Controls.Add(Me.Groupb286)
        Me.Groupb285.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb285.Location = New System.Drawing.Point(4, 22)
        Me.Groupb285.Name = "Groupb285"
        Me.Groupb285.Size = New System.Drawing.Size(801, 430)
        Me.Groupb285.TabIndex = 147
        Me.Groupb285.TabStop = False
        Me.Groupb285.Text = "Condiciones de los componentes (artículo 2.4.3)"
        '
        'Groupb286
        '
        Me.Groupb286.BorderColor = System.Drawing.Color.Black
        Me.Groupb286.Controls.Add(Me.TPanel_P17_07_01)
        Me.Groupb286.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb286.Location = New System.Drawing.Point(4, 22)
        Me.Groupb286.Name = "Groupb286"
        Me.Groupb286.Size = New System.Drawing.Size(792, 404)
        Me.Groupb286.TabIndex = 144
        Me.Groupb286.TabStop = False
        Me.Groupb286.Text = "Capa de impermeabilización (artículo 2.4.3.3)"
        '
        'TPanel_P17_07_01
        '
        Me.TPanel_P17_07_01.Alto_fijo = 277
        Me.TPanel_P17_07_01.Ancho_fijo = 379
        Me.TPanel_P17_07_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P17_07_01.Controls.Add(Me.Groupb258)
        Me.TPanel_P17_07_01.DATO10 = Nothing
        Me.TPanel_P17_07_01.DATO11 = Nothing
        Me.TPanel_P17_07_01.DATO11a = Nothing
        Me.TPanel_P17_07_01.DATO12 = Nothing
        Me.TPanel_P17_07_01.DATO3 = Nothing
        Me.TPanel_P17_07_01.DATO8 = Nothing
        Me.TPanel_P17_07_01.DATO9 = Nothing
        Me.TPanel_P17_07_01.Location = New System.Drawing.Point(5, 28)
        Me.TPanel_P17_07_01.Name = "TPanel_P17_07_01"
        Me.TPanel_P17_07_01.Size = New System.Drawing.Size(379, 277)
        Me.TPanel_P17_07_01.TabIndex = 155
        '
        'Groupb258
        '
        Me.Groupb258.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb258.BorderColor = System.Drawing.Color.Black
        Me.Groupb258.Controls.Add(Me.Txt_P17_07_01)
        Me.Groupb258.Controls.Add(Me.Label268)
        Me.Groupb258.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb258.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb258.Name = "Groupb258"
        Me.Groupb258.Size = New System.Drawing.Size(381, 286)
        Me.Groupb258.TabIndex = 166
        Me.Groupb258.TabStop = False
        Me.Groupb258.Text = Nothing
        '
        'Txt_P17_07_01
        '
        Me.Txt_P17_07_01.AcceptsReturn = True
        Me.Txt_P17_07_01.AcceptsTab = True
        Me.Txt_P17_07_01.AutoSize = False
        Me.Txt_P17_07_01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_P17_07_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_P17_07_01.Location = New System.Drawing.Point(10, 46)
        Me.Txt_P17_07_01.Multiline = True
        Me.Txt_P17_07_01.Name = "Txt_P17_07_01"
        Me.Txt_P17_07_01.Size = New System.Drawing.Size(360, 230)
        Me.Txt_P17_07_01.TabIndex = 1
        Me.Txt_P17_07_01.Tag = "1"
        Me.Txt_P17_07_01.Text = ""
        '
        'Label268
        '
        Me.Label268.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label268.Location = New System.Drawing.Point(8, 12)
        Me.Label268.Name = "Label268"
        Me.Label268.Size = New System.Drawing.Size(322, 20)
        Me.Label268.TabIndex = 73
        Me.Label268.Text = "¿Que tipo de impermeabilización?"
        '
        'Panel_DB_HS_18
        '
        Me.Panel_DB_HS_18.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS_18.Controls.Add(Me.Label210)
        Me.Panel_DB_HS_18.Controls.Add(Me.Groupb236)
        Me.Panel_DB_HS_18.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS_18.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS_18.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS_18.Name = "Panel_DB_HS_18"
        Me.Panel_DB_HS_18.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS_18.TabIndex = 444
        '
        'Label210
        '
        Me.Label210.BackColor = System.Drawing.Color.White
        Me.Label210.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label210.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label210.ForeColor = System.Drawing.Color.Black
        Me.Label210.Location = New System.Drawing.Point(5, 8)
        Me.Label210.Name = "Label210"
        Me.Label210.Size = New System.Drawing.Size(807, 40)
        Me.Label210.TabIndex = 128
        Me.Label210.Text = "Diseño (artículo 2). Sección HS 1 Protección frente a la humedad"
        Me.Label210.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb236
        '
        Me.Groupb236.BackColor = System.Drawing.Color.White
        Me.Groupb236.BorderColor = System.Drawing.Color.Black
        Me.Groupb236.Controls.Add(Me.Groupb237)
        Me.Groupb236.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb236.Location = New System.Drawing.Point(4, 60)
        Me.Groupb236.Name = "Groupb236"
        Me.Groupb236.Size = New System.Drawing.Size(809, 456)
        Me.Groupb236.TabIndex = 139
        Me.Groupb236.TabStop = False
        Me.Groupb236.Text = "Cubiertas (artículo 2.4)"
        '
        'Groupb237
        '
        Me.Groupb237.BorderColor = System.Drawing.Color.Black
        Me.Groupb237.Controls.Add(Me.Groupb238)
        Me.Groupb237.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))

    End Sub

End Class
