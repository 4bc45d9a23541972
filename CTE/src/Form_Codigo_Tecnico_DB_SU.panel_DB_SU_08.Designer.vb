Partial Public Class Form_Codigo_Tecnico_DB_SU
    Inherits formulario_resx.form_resx
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        '
        'Radio_P07_03_No
        '
        Me.Radio_P07_03_No.TabStop = True
        Me.Radio_P07_03_No.Tag = "2"
        Me.Radio_P07_03_No.Text = "No"
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(8, 12)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(356, 16)
        Me.Label20.TabIndex = 62
        Me.Label20.Text = "¿Existen tramos curvos?"
        '
        'TPanel_P07_03_01
        '
        Me.TPanel_P07_03_01.Alto_fijo = 128
        Me.TPanel_P07_03_01.Ancho_fijo = 371
        Me.TPanel_P07_03_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P07_03_01.Controls.Add(Me.Groupb12)
        Me.TPanel_P07_03_01.DATO10 = Nothing
        Me.TPanel_P07_03_01.DATO11 = Nothing
        Me.TPanel_P07_03_01.DATO11a = Nothing
        Me.TPanel_P07_03_01.DATO12 = Nothing
        Me.TPanel_P07_03_01.DATO3 = Nothing
        Me.TPanel_P07_03_01.DATO8 = Nothing
        Me.TPanel_P07_03_01.DATO9 = Nothing
        Me.TPanel_P07_03_01.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P07_03_01.Location = New System.Drawing.Point(5, 52)
        Me.TPanel_P07_03_01.Name = "TPanel_P07_03_01"
        Me.TPanel_P07_03_01.Size = New System.Drawing.Size(371, 128)
        Me.TPanel_P07_03_01.TabIndex = 135
        '
        'Groupb12
        '
        Me.Groupb12.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb12.Controls.Add(Me.CInformacion_P07_03)
        Me.Groupb12.Controls.Add(Me.CAdvertencia_P07_03)
        Me.Groupb12.Controls.Add(Me.Radio_P07_03_Si_No)
        Me.Groupb12.Controls.Add(Me.Radio_P07_03_Si_Si)
        Me.Groupb12.Controls.Add(Me.Label19)
        Me.Groupb12.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb12.Name = "Groupb12"
        Me.Groupb12.Size = New System.Drawing.Size(372, 136)
        Me.Groupb12.TabIndex = 66
        Me.Groupb12.TabStop = False
        Me.Groupb12.Text = Nothing
        '
        'CInformacion_P07_03
        '
        Me.CInformacion_P07_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CInformacion_P07_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CInformacion_P07_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CInformacion_P07_03.Location = New System.Drawing.Point(340, 12)
        Me.CInformacion_P07_03.Name = "CInformacion_P07_03"
        Me.CInformacion_P07_03.Size = New System.Drawing.Size(26, 26)
        Me.CInformacion_P07_03.TabIndex = 129
        '
        'CAdvertencia_P07_03
        '
        Me.CAdvertencia_P07_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CAdvertencia_P07_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CAdvertencia_P07_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CAdvertencia_P07_03.Location = New System.Drawing.Point(342, 108)
        Me.CAdvertencia_P07_03.mensaxe = "ADVERTENCIA: ""En escaleras curvas se deben cumplir esas condiciones""."
        Me.CAdvertencia_P07_03.Name = "CAdvertencia_P07_03"
        Me.CAdvertencia_P07_03.Size = New System.Drawing.Size(24, 24)
        Me.CAdvertencia_P07_03.TabIndex = 125
        Me.CAdvertencia_P07_03.Visible = False
        '
        'Radio_P07_03_Si_No
        '
        Me.Radio_P07_03_Si_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P07_03_Si_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P07_03_Si_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P07_03_Si_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P07_03_Si_No.Location = New System.Drawing.Point(16, 113)
        Me.Radio_P07_03_Si_No.Name = "Radio_P07_03_Si_No"
        Me.Radio_P07_03_Si_No.Size = New System.Drawing.Size(294, 19)
        Me.Radio_P07_03_Si_No.TabIndex = 57
        Me.Radio_P07_03_Si_No.Tag = "2"
        Me.Radio_P07_03_Si_No.Text = "No"
        '
        'Radio_P07_03_Si_Si
        '
        Me.Radio_P07_03_Si_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P07_03_Si_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P07_03_Si_Si.Checked = True
        Me.Radio_P07_03_Si_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P07_03_Si_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P07_03_Si_Si.Location = New System.Drawing.Point(16, 96)
        Me.Radio_P07_03_Si_Si.Name = "Radio_P07_03_Si_Si"
        Me.Radio_P07_03_Si_Si.Size = New System.Drawing.Size(294, 19)
        Me.Radio_P07_03_Si_Si.TabIndex = 58
        Me.Radio_P07_03_Si_Si.TabStop = True
        Me.Radio_P07_03_Si_Si.Tag = "1"
        Me.Radio_P07_03_Si_Si.Text = "Si"
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(8, 12)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(330, 80)
        Me.Label19.TabIndex = 56
        Me.Label19.Text = "¿En los tramos curvos, la huella mide 280 mm, como mínimo, a una distancia de 500" & _
            " mm del borde interior y 440 mm, como máximo, en el borde exterior? ¿Se cumplirá " & _
            "la relación indicada en el punto 1 anterior a 500 mm de ambos extremos midiendo " & _
            "la dimensión de toda huella, en cada peldaño, según la dirección de la marcha.?"
        '
        'CInformacion_P07_01
        '
        Me.CInformacion_P07_01.BackColor = System.Drawing.Color.White
        Me.CInformacion_P07_01.CorDeFondo = System.Drawing.Color.White
        Me.CInformacion_P07_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CInformacion_P07_01.Location = New System.Drawing.Point(356, 22)
        Me.CInformacion_P07_01.Name = "CInformacion_P07_01"
        Me.CInformacion_P07_01.Size = New System.Drawing.Size(26, 26)
        Me.CInformacion_P07_01.TabIndex = 127
        '
        'Ckb_P07_01
        '
        Me.Ckb_P07_01.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ckb_P07_01.Location = New System.Drawing.Point(4, 25)
        Me.Ckb_P07_01.Name = "Ckb_P07_01"
        Me.Ckb_P07_01.Size = New System.Drawing.Size(328, 20)
        Me.Ckb_P07_01.TabIndex = 126
        Me.Ckb_P07_01.Tag = "1"
        Me.Ckb_P07_01.Text = "Seleccione si existen escaleras de uso general"
        '
        'Panel_DB_SU_08
        '
        Me.Panel_DB_SU_08.BackColor = System.Drawing.Color.White
        Me.Panel_DB_SU_08.Controls.Add(Me.Label13)
        Me.Panel_DB_SU_08.Controls.Add(Me.Groupb10)
        Me.Panel_DB_SU_08.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_SU_08.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_SU_08.Name = "Panel_DB_SU_08"
        Me.Panel_DB_SU_08.Size = New System.Drawing.Size(817, 532)
        Me.Panel_DB_SU_08.TabIndex = 352
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.White
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label13.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(5, 8)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(807, 40)
        Me.Label13.TabIndex = 128
        Me.Label13.Text = "Escaleras y rampas (artículo 4). Sección SU 1 Seguridad frente al riesgo de caídas"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb10
        '
        Me.Groupb10.BackColor = System.Drawing.Color.White
        Me.Groupb10.BorderColor = System.Drawing.Color.Black
        Me.Groupb10.Controls.Add(Me.Groupb155)
        Me.Groupb10.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb10.Location = New System.Drawing.Point(4, 60)
        Me.Groupb10.Name = "Groupb10"
        Me.Groupb10.Size = New System.Drawing.Size(809, 456)
        Me.Groupb10.TabIndex = 145
        Me.Groupb10.TabStop = False
        Me.Groupb10.Text = "Escaleras de uso general (artículo 4.2)(Continuación)"
        '
        'Groupb155
        '
        Me.Groupb155.BorderColor = System.Drawing.Color.Black
        Me.Groupb155.Controls.Add(Me.TPanel_P08_04)
        Me.Groupb155.Controls.Add(Me.TPanel_P08_03)
        Me.Groupb155.Controls.Add(Me.TPanel_P08_02)
        Me.Groupb155.Controls.Add(Me.TPanel_P08_01)
        Me.Groupb155.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb155.Location = New System.Drawing.Point(4, 25)
        Me.Groupb155.Name = "Groupb155"
        Me.Groupb155.Size = New System.Drawing.Size(801, 426)
        Me.Groupb155.TabIndex = 137
        Me.Groupb155.TabStop = False
        Me.Groupb155.Text = "Tramos (artículo 4.2.2)"
        '
        'TPanel_P08_04
        '
        Me.TPanel_P08_04.Alto_fijo = 178
        Me.TPanel_P08_04.Ancho_fijo = 379
        Me.TPanel_P08_04.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P08_04.Controls.Add(Me.Groupb5)
        Me.TPanel_P08_04.DATO10 = Nothing
        Me.TPanel_P08_04.DATO11 = Nothing
        Me.TPanel_P08_04.DATO11a = Nothing
        Me.TPanel_P08_04.DATO12 = Nothing
        Me.TPanel_P08_04.DATO3 = Nothing
        Me.TPanel_P08_04.DATO8 = Nothing
        Me.TPanel_P08_04.DATO9 = Nothing
        Me.TPanel_P08_04.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P08_04.Location = New System.Drawing.Point(418, 233)
        Me.TPanel_P08_04.Name = "TPanel_P08_04"
        Me.TPanel_P08_04.Size = New System.Drawing.Size(379, 178)
        Me.TPanel_P08_04.TabIndex = 133
        '
        'Groupb5
        '
        Me.Groupb5.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb5.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb5.Controls.Add(Me.Label31)
        Me.Groupb5.Controls.Add(Me.Label32)
        Me.Groupb5.Controls.Add(Me.Label33)
        Me.Groupb5.Controls.Add(Me.LinkLabel7)
        Me.Groupb5.Controls.Add(Me.LinkLabel8)
        Me.Groupb5.Controls.Add(Me.LinkLabel9)
        Me.Groupb5.Controls.Add(Me.Label17)
        Me.Groupb5.Controls.Add(Me.Radio_P08_04_Si)
        Me.Groupb5.Controls.Add(Me.Radio_P08_04_No)
        Me.Groupb5.Controls.Add(Me.CAdvertencia_P08_04)
        Me.Groupb5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb5.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb5.Name = "Groupb5"
        Me.Groupb5.Size = New System.Drawing.Size(380, 186)
        Me.Groupb5.TabIndex = 136
        Me.Groupb5.TabStop = False
        Me.Groupb5.Text = Nothing
        '
        'Label31
        '
        Me.Label31.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(16, 54)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(16, 16)
        Me.Label31.TabIndex = 142
        Me.Label31.Text = "-"
        '
        'Label32
        '
        Me.Label32.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(16, 36)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(16, 16)
        Me.Label32.TabIndex = 141
        Me.Label32.Text = "-"
        '
        'Label33
        '
        Me.Label33.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(16, 112)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(16, 16)
        Me.Label33.TabIndex = 140
        Me.Label33.Text = "-"
        '
        'LinkLabel7
        '
        Me.LinkLabel7.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.LinkLabel7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel7.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
        Me.LinkLabel7.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel7.Location = New System.Drawing.Point(30, 112)
        Me.LinkLabel7.Name = "LinkLabel7"
        Me.LinkLabel7.Size = New System.Drawing.Size(340, 30)
        Me.LinkLabel7.TabIndex = 131
        Me.LinkLabel7.Text = "En tramos curvos, la anchura útil debe excluir las zonas en las que la dimensión d" & _
            "e la huella sea menor que 170 mm."
        '
        'LinkLabel8
        '
        Me.LinkLabel8.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.LinkLabel8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel8.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
        Me.LinkLabel8.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel8.Location = New System.Drawing.Point(30, 54)
        Me.LinkLabel8.Name = "LinkLabel8"
        Me.LinkLabel8.Size = New System.Drawing.Size(340, 58)
        Me.LinkLabel8.TabIndex = 130
        Me.LinkLabel8.Text = "La anchura mínima útil se medirá entre paredes o barreras de protección, sin desc" & _
            "ontar el espacio ocupado por los pasamanos siempre que estos no sobresalgan más " & _
            "de 120 mm de la pared o barrera de protección."
        '
        'LinkLabel9
        '
        Me.LinkLabel9.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.LinkLabel9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel9.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
        Me.LinkLabel9.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel9.Location = New System.Drawing.Point(30, 36)
        Me.LinkLabel9.Name = "LinkLabel9"
        Me.LinkLabel9.Size = New System.Drawing.Size(340, 16)
        Me.LinkLabel9.TabIndex = 129
        Me.LinkLabel9.Text = "La anchura de la escalera estará libre de obstáculos."
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(8, 16)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(360, 20)
        Me.Label17.TabIndex = 126
        Me.Label17.Text = "¿Se cumplen estas condiciones?: "
        '
        'Radio_P08_04_Si
        '
        Me.Radio_P08_04_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P08_04_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P08_04_Si.Checked = True
        Me.Radio_P08_04_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P08_04_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P08_04_Si.Location = New System.Drawing.Point(16, 144)
        Me.Radio_P08_04_Si.Name = "Radio_P08_04_Si"
        Me.Radio_P08_04_Si.Size = New System.Drawing.Size(308, 19)
        Me.Radio_P08_04_Si.TabIndex = 66
        Me.Radio_P08_04_Si.TabStop = True
        Me.Radio_P08_04_Si.Tag = "1"
        Me.Radio_P08_04_Si.Text = "Si"
        '
        'Radio_P08_04_No
        '
        Me.Radio_P08_04_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P08_04_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P08_04_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P08_04_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P08_04_No.Location = New System.Drawing.Point(16, 161)
        Me.Radio_P08_04_No.Name = "Radio_P08_04_No"
        Me.Radio_P08_04_No.Size = New System.Drawing.Size(308, 19)
        Me.Radio_P08_04_No.TabIndex = 64
        Me.Radio_P08_04_No.Tag = "2"
        Me.Radio_P08_04_No.Text = "No"
        '
        'CAdvertencia_P08_04
        '
        Me.CAdvertencia_P08_04.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CAdvertencia_P08_04.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CAdvertencia_P08_04.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CAdvertencia_P08_04.Location = New System.Drawing.Point(350, 157)
        Me.CAdvertencia_P08_04.mensaxe = "ADVERTENCIA: ""Se deben cumplir las condiciones""."
        Me.CAdvertencia_P08_04.Name = "CAdvertencia_P08_04"
        Me.CAdvertencia_P08_04.Size = New System.Drawing.Size(24, 24)
        Me.CAdvertencia_P08_04.TabIndex = 4
        Me.CAdvertencia_P08_04.Visible = False
        '
        'TPanel_P08_03
        '
        Me.TPanel_P08_03.Alto_fijo = 202
        Me.TPanel_P08_03.Ancho_fijo = 379
        Me.TPanel_P08_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P08_03.Controls.Add(Me.Groupb1)
        Me.TPanel_P08_03.DATO10 = Nothing
        Me.TPanel_P08_03.DATO11 = Nothing
        Me.TPanel_P08_03.DATO11a = Nothing
        Me.TPanel_P08_03.DATO12 = Nothing
        Me.TPanel_P08_03.DATO3 = Nothing
        Me.TPanel_P08_03.DATO8 = Nothing
        Me.TPanel_P08_03.DATO9 = Nothing
        Me.TPanel_P08_03.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P08_03.Location = New System.Drawing.Point(418, 25)
        Me.TPanel_P08_03.Name = "TPanel_P08_03"
        Me.TPanel_P08_03.Size = New System.Drawing.Size(379, 202)
        Me.TPanel_P08_03.TabIndex = 54
        '
        'Groupb1
        '
        Me.Groupb1.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb1.Controls.Add(Me.Label29)
        Me.Groupb1.Controls.Add(Me.Label28)
        Me.Groupb1.Controls.Add(Me.LinkLabel4)
        Me.Groupb1.Controls.Add(Me.LinkLabel6)
        Me.Groupb1.Controls.Add(Me.Label21)
        Me.Groupb1.Controls.Add(Me.Radio_P08_03_Si)
        Me.Groupb1.Controls.Add(Me.Radio_P08_03_No)
        Me.Groupb1.Controls.Add(Me.CAdvertencia_P08_03)
        Me.Groupb1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb1.Location = New System.Drawing.Point(-1, -7)
        Me.Groupb1.Name = "Groupb1"
        Me.Groupb1.Size = New System.Drawing.Size(380, 210)
        Me.Groupb1.TabIndex = 135
        Me.Groupb1.TabStop = False
        Me.Groupb1.Text = Nothing
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(16, 36)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(16, 16)
        Me.Label29.TabIndex = 138
        Me.Label29.Text = "-"
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(16, 82)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(16, 16)
        Me.Label28.TabIndex = 137
        Me.Label28.Text = "-"
        '
        'LinkLabel4
        '
        Me.LinkLabel4.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.LinkLabel4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel4.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
        Me.LinkLabel4.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel4.Location = New System.Drawing.Point(30, 82)
        Me.LinkLabel4.Name = "LinkLabel4"
        Me.LinkLabel4.Size = New System.Drawing.Size(340, 28)
        Me.LinkLabel4.TabIndex = 131
        Me.LinkLabel4.Text = "En tramos mixtos, la huella medida en el eje del tramo en las partes curvas no se" & _
            "rá menor que la huella en las partes rectas. "
        '
        'LinkLabel6
        '
        Me.LinkLabel6.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.LinkLabel6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel6.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
        Me.LinkLabel6.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel6.Location = New System.Drawing.Point(30, 36)
        Me.LinkLabel6.Name = "LinkLabel6"
        Me.LinkLabel6.Size = New System.Drawing.Size(340, 44)
        Me.LinkLabel6.TabIndex = 129
        Me.LinkLabel6.Text = "En los tramos rectos de una misma escalera los peldaños tendrán la misma contrahu" & _
            "ella y todos los peldaños tendrán la misma huella. "
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(8, 16)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(360, 20)
        Me.Label21.TabIndex = 126
        Me.Label21.Text = "¿Se cumplen estas condiciones?: "
        '
        'Radio_P08_03_Si
        '
        Me.Radio_P08_03_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P08_03_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P08_03_Si.Checked = True
        Me.Radio_P08_03_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P08_03_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P08_03_Si.Location = New System.Drawing.Point(16, 168)
        Me.Radio_P08_03_Si.Name = "Radio_P08_03_Si"
        Me.Radio_P08_03_Si.Size = New System.Drawing.Size(308, 19)
        Me.Radio_P08_03_Si.TabIndex = 66
        Me.Radio_P08_03_Si.TabStop = True
        Me.Radio_P08_03_Si.Tag = "1"
        Me.Radio_P08_03_Si.Text = "Si"
        '
        'Radio_P08_03_No
        '
        Me.Radio_P08_03_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P08_03_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P08_03_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P08_03_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P08_03_No.Location = New System.Drawing.Point(16, 185)
        Me.Radio_P08_03_No.Name = "Radio_P08_03_No"
        Me.Radio_P08_03_No.Size = New System.Drawing.Size(308, 19)
        Me.Radio_P08_03_No.TabIndex = 64
        Me.Radio_P08_03_No.Tag = "2"
        Me.Radio_P08_03_No.Text = "No"
        '
        'CAdvertencia_P08_03
        '
        Me.CAdvertencia_P08_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CAdvertencia_P08_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CAdvertencia_P08_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CAdvertencia_P08_03.Location = New System.Drawing.Point(350, 181)
        Me.CAdvertencia_P08_03.mensaxe = "ADVERTENCIA: ""Se deben cumplir las condiciones""."
        Me.CAdvertencia_P08_03.Name = "CAdvertencia_P08_03"
        Me.CAdvertencia_P08_03.Size = New System.Drawing.Size(24, 24)
        Me.CAdvertencia_P08_03.TabIndex = 4
        Me.CAdvertencia_P08_03.Visible = False
        '
        'TPanel_P08_02
        '
        Me.TPanel_P08_02.Alto_fijo = 178
        Me.TPanel_P08_02.Ancho_fijo = 379
        Me.TPanel_P08_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P08_02.Controls.Add(Me.Groupb2)
        Me.TPanel_P08_02.DATO10 = Nothing
        Me.TPanel_P08_02.DATO11 = Nothing
        Me.TPanel_P08_02.DATO11a = Nothing
        Me.TPanel_P08_02.DATO12 = Nothing
        Me.TPanel_P08_02.DATO3 = Nothing
        Me.TPanel_P08_02.DATO8 = Nothing
        Me.TPanel_P08_02.DATO9 = Nothing
        Me.TPanel_P08_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P08_02.Location = New System.Drawing.Point(4, 233)
        Me.TPanel_P08_02.Name = "TPanel_P08_02"
        Me.TPanel_P08_02.Size = New System.Drawing.Size(379, 178)
        Me.TPanel_P08_02.TabIndex = 134
        '
        'Groupb2
        '
        Me.Groupb2.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb2.Controls.Add(Me.CInformacion_P08_01)
        Me.Groupb2.Controls.Add(Me.CAdvertencia_P08_02)
        Me.Groupb2.Controls.Add(Me.Radio_P08_02_No)
        Me.Groupb2.Controls.Add(Me.Radio_P08_02_Si)
        Me.Groupb2.Controls.Add(Me.Label18)
        Me.Groupb2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb2.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb2.Name = "Groupb2"
        Me.Groupb2.Size = New System.Drawing.Size(380, 186)
        Me.Groupb2.TabIndex = 61
        Me.Groupb2.TabStop = False
        Me.Groupb2.Text = Nothing
        '
        'CInformacion_P08_01
        '
        Me.CInformacion_P08_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CInformacion_P08_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CInformacion_P08_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CInformacion_P08_01.Location = New System.Drawing.Point(350, 12)
        Me.CInformacion_P08_01.Name = "CInformacion_P08_01"
        Me.CInformacion_P08_01.Size = New System.Drawing.Size(26, 26)
        Me.CInformacion_P08_01.TabIndex = 129
        '
        'CAdvertencia_P08_02
        '
        Me.CAdvertencia_P08_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CAdvertencia_P08_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CAdvertencia_P08_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CAdvertencia_P08_02.Location = New System.Drawing.Point(350, 157)
        Me.CAdvertencia_P08_02.mensaxe = "ADVERTENCIA: ""Se deben cumplir las condiciones""."
        Me.CAdvertencia_P08_02.Name = "CAdvertencia_P08_02"
        Me.CAdvertencia_P08_02.Size = New System.Drawing.Size(24, 24)
        Me.CAdvertencia_P08_02.TabIndex = 128
        Me.CAdvertencia_P08_02.Visible = False
        '
        'Radio_P08_02_No
        '
        Me.Radio_P08_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P08_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P08_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P08_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P08_02_No.Location = New System.Drawing.Point(16, 161)
        Me.Radio_P08_02_No.Name = "Radio_P08_02_No"
        Me.Radio_P08_02_No.Size = New System.Drawing.Size(312, 19)
        Me.Radio_P08_02_No.TabIndex = 126
        Me.Radio_P08_02_No.Tag = "2"
        Me.Radio_P08_02_No.Text = "No"
        '
        'Radio_P08_02_Si
        '
        Me.Radio_P08_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P08_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P08_02_Si.Checked = True
        Me.Radio_P08_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P08_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P08_02_Si.Location = New System.Drawing.Point(16, 144)
        Me.Radio_P08_02_Si.Name = "Radio_P08_02_Si"
        Me.Radio_P08_02_Si.Size = New System.Drawing.Size(304, 19)
        Me.Radio_P08_02_Si.TabIndex = 127
        Me.Radio_P08_02_Si.TabStop = True
        Me.Radio_P08_02_Si.Tag = "1"
        Me.Radio_P08_02_Si.Text = "Si"
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(8, 16)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(336, 80)
        Me.Label18.TabIndex = 0
        Me.Label18.Text = "¿La anchura útil del tramo se determinará de acuerdo con las exigencias de evacua" & _
            "ción establecidas en el apartado 4 de la Sección SI 3 del DB-SI y será, como míni" & _
            "mo, 1.200 mm. en uso comercial y 1.000 mm. en uso vivienda? (Ver info)"
        '
        'TPanel_P08_01
        '
        Me.TPanel_P08_01.Alto_fijo = 202
        Me.TPanel_P08_01.Ancho_fijo = 379
        Me.TPanel_P08_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P08_01.Controls.Add(Me.Groupb13)
        Me.TPanel_P08_01.DATO10 = Nothing
        Me.TPanel_P08_01.DATO11 = Nothing
        Me.TPanel_P08_01.DATO11a = Nothing
        Me.TPanel_P08_01.DATO12 = Nothing
        Me.TPanel_P08_01.DATO3 = Nothing
        Me.TPanel_P08_01.DATO8 = Nothing
        Me.TPanel_P08_01.DATO9 = Nothing
        Me.TPanel_P08_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P08_01.Location = New System.Drawing.Point(4, 25)
        Me.TPanel_P08_01.Name = "TPanel_P08_01"
        Me.TPanel_P08_01.Size = New System.Drawing.Size(379, 202)
        Me.TPanel_P08_01.TabIndex = 52
        '
        'Groupb13
        '
        Me.Groupb13.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb13.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb13.Controls.Add(Me.Label15)
        Me.Groupb13.Controls.Add(Me.Lkl_P08_03)
        Me.Groupb13.Controls.Add(Me.Lkl_P08_02)
        Me.Groupb13.Controls.Add(Me.Lkl_P08_01)
        Me.Groupb13.Controls.Add(Me.Label25)
        Me.Groupb13.Controls.Add(Me.Label27)
        Me.Groupb13.Controls.Add(Me.Label26)
        Me.Groupb13.Controls.Add(Me.Label24)
        Me.Groupb13.Controls.Add(Me.Label23)
        Me.Groupb13.Controls.Add(Me.Label16)
        Me.Groupb13.Controls.Add(Me.Label14)
        Me.Groupb13.Controls.Add(Me.Radio_P08_01_Si)
        Me.Groupb13.Controls.Add(Me.Radio_P08_01_No)
        Me.Groupb13.Controls.Add(Me.CAdvertencia_P08_01)
        Me.Groupb13.Controls.Add(Me.Label22)
        Me.Groupb13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb13.Location = New System.Drawing.Point(-1, -7)
        Me.Groupb13.Name = "Groupb13"
        Me.Groupb13.Size = New System.Drawing.Size(380, 210)
        Me.Groupb13.TabIndex = 134
        Me.Groupb13.TabStop = False
        Me.Groupb13.Text = Nothing
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(30, 100)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(340, 16)
        Me.Label15.TabIndex = 128
        Me.Label15.Text = "En salidas de uso previsto únicamente en caso de emergencia."
        '
        'Lkl_P08_03
        '
        Me.Lkl_P08_03.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_P08_03.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_P08_03.LinkColor = System.Drawing.Color.Black
        Me.Lkl_P08_03.Location = New System.Drawing.Point(30, 70)
        Me.Lkl_P08_03.Name = "Lkl_P08_03"
        Me.Lkl_P08_03.Size = New System.Drawing.Size(340, 28)
        Me.Lkl_P08_03.TabIndex = 131
        Me.Lkl_P08_03.TabStop = True
        Me.Lkl_P08_03.Text = "En los accesos a los edificios, bien desde el exterior, bien desde porches, aparc" & _
            "amientos, etc."
        '
        'Lkl_P08_02
        '
        Me.Lkl_P08_02.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_P08_02.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_P08_02.LinkColor = System.Drawing.Color.Black
        Me.Lkl_P08_02.Location = New System.Drawing.Point(32, 52)
        Me.Lkl_P08_02.Name = "Lkl_P08_02"
        Me.Lkl_P08_02.Size = New System.Drawing.Size(340, 16)
        Me.Lkl_P08_02.TabIndex = 130
        Me.Lkl_P08_02.TabStop = True
        Me.Lkl_P08_02.Text = "En las zonas comunes de los edificios de Uso Residencial Vivienda."
        '
        'Lkl_P08_01
        '
        Me.Lkl_P08_01.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_P08_01.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_P08_01.LinkColor = System.Drawing.Color.Black
        Me.Lkl_P08_01.Location = New System.Drawing.Point(30, 34)
        Me.Lkl_P08_01.Name = "Lkl_P08_01"
        Me.Lkl_P08_01.Size = New System.Drawing.Size(340, 16)
        Me.Lkl_P08_01.TabIndex = 129
        Me.Lkl_P08_01.TabStop = True
        Me.Lkl_P08_01.Text = "En zonas de uso restringido."
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(30, 118)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(340, 16)
        Me.Label25.TabIndex = 127
        Me.Label25.Text = "En el acceso a un estrado o escenario."
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(16, 100)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(16, 16)
        Me.Label27.TabIndex = 140
        Me.Label27.Text = "d)"
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(16, 118)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(16, 16)
        Me.Label26.TabIndex = 139
        Me.Label26.Text = "e)"
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(16, 52)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(16, 16)
        Me.Label24.TabIndex = 138
        Me.Label24.Text = "b)"
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(16, 70)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(15, 16)
        Me.Label23.TabIndex = 137
        Me.Label23.Text = "c)"
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(8, 136)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(360, 30)
        Me.Label16.TabIndex = 132
        Me.Label16.Text = "¿Cada tramo tendrá 3 peldaños como mínimo y salvará una altura de 3,20 m como máx" & _
            "imo?"
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(8, 16)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(360, 20)
        Me.Label14.TabIndex = 126
        Me.Label14.Text = "Excepto en estos casos:"
        '
        'Radio_P08_01_Si
        '
        Me.Radio_P08_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P08_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P08_01_Si.Checked = True
        Me.Radio_P08_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P08_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P08_01_Si.Location = New System.Drawing.Point(16, 168)
        Me.Radio_P08_01_Si.Name = "Radio_P08_01_Si"
        Me.Radio_P08_01_Si.Size = New System.Drawing.Size(308, 19)
        Me.Radio_P08_01_Si.TabIndex = 66
        Me.Radio_P08_01_Si.TabStop = True
        Me.Radio_P08_01_Si.Tag = "1"
        Me.Radio_P08_01_Si.Text = "Si"
        '
        'Radio_P08_01_No
        '
        Me.Radio_P08_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P08_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P08_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P08_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P08_01_No.Location = New System.Drawing.Point(16, 185)
        Me.Radio_P08_01_No.Name = "Radio_P08_01_No"
    End Sub

End Class
