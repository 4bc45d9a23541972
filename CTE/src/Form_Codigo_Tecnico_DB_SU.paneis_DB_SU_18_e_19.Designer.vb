Partial Public Class Form_Codigo_Tecnico_DB_SU
    Inherits formulario_resx.form_resx

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
        Me.Radio_P17_01_Si_Si.Location = New System.Drawing.Point(16, 30)
        Me.Radio_P17_01_Si_Si.Name = "Radio_P17_01_Si_Si"
        Me.Radio_P17_01_Si_Si.Size = New System.Drawing.Size(328, 20)
        Me.Radio_P17_01_Si_Si.TabIndex = 3
        Me.Radio_P17_01_Si_Si.Tag = "1"
        Me.Radio_P17_01_Si_Si.Text = "Si"
        Me.Radio_P17_01_Si_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P17_01_Si_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P17_01_Si_No.Checked = True
        Me.Radio_P17_01_Si_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P17_01_Si_No.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P17_01_Si_No.Location = New System.Drawing.Point(16, 272)
        Me.Radio_P17_01_Si_No.Name = "Radio_P17_01_Si_No"
        Me.Radio_P17_01_Si_No.Size = New System.Drawing.Size(328, 20)
        Me.Radio_P17_01_Si_No.TabIndex = 2
        Me.Radio_P17_01_Si_No.TabStop = True
        Me.Radio_P17_01_Si_No.Tag = "2"
        Me.Radio_P17_01_Si_No.Text = "No"
        'TPanel_P17_02
        Me.TPanel_P17_02.Alto_fijo = 208
        Me.TPanel_P17_02.Ancho_fijo = 358
        Me.TPanel_P17_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P17_02.Controls.Add(Me.Groupb43)
        Me.TPanel_P17_02.DATO10 = Nothing
        Me.TPanel_P17_02.DATO11 = Nothing
        Me.TPanel_P17_02.DATO11a = Nothing
        Me.TPanel_P17_02.DATO12 = Nothing
        Me.TPanel_P17_02.DATO3 = Nothing
        Me.TPanel_P17_02.DATO8 = Nothing
        Me.TPanel_P17_02.DATO9 = Nothing
        Me.TPanel_P17_02.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P17_02.Location = New System.Drawing.Point(16, 53)
        Me.TPanel_P17_02.Name = "TPanel_P17_02"
        Me.TPanel_P17_02.Size = New System.Drawing.Size(358, 208)
        Me.TPanel_P17_02.TabIndex = 132
        Me.TPanel_P17_02.Visible = False
        'Groupb43
        Me.Groupb43.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb43.Controls.Add(Me.CAdvertencia_P17_03)
        Me.Groupb43.Controls.Add(Me.Ckb_P17_02)
        Me.Groupb43.Controls.Add(Me.Ckb_P17_01)
        Me.Groupb43.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb43.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb43.Name = "Groupb43"
        Me.Groupb43.Size = New System.Drawing.Size(360, 216)
        Me.Groupb43.TabIndex = 136
        Me.Groupb43.TabStop = False
        Me.Groupb43.Text = Nothing
        'CAdvertencia_P17_03
        Me.CAdvertencia_P17_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CAdvertencia_P17_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CAdvertencia_P17_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CAdvertencia_P17_03.Location = New System.Drawing.Point(330, 187)
        Me.CAdvertencia_P17_03.mensaxe = "ADVERTENCIA: ""Debe escoger al menos una opción""."
        Me.CAdvertencia_P17_03.Name = "CAdvertencia_P17_03"
        Me.CAdvertencia_P17_03.Size = New System.Drawing.Size(24, 24)
        Me.CAdvertencia_P17_03.TabIndex = 126
        'Ckb_P17_02
        Me.Ckb_P17_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ckb_P17_02.Location = New System.Drawing.Point(8, 127)
        Me.Ckb_P17_02.Name = "Ckb_P17_02"
        Me.Ckb_P17_02.Size = New System.Drawing.Size(344, 64)
        Me.Ckb_P17_02.TabIndex = 1
        Me.Ckb_P17_02.Tag = "2"
        Me.Ckb_P17_02.Text = "Se utilizan equipamientos de acceso especial, tales como góndolas, escalas, arnes" & _
            "es, etc., para lo que estará prevista la instalación de puntos fijos de anclaje " & _
            "en el edificio que garanticen la resistencia adecuada."
        Me.Ckb_P17_02.TextAlign = System.Drawing.ContentAlignment.TopLeft
        'Ckb_P17_01
        Me.Ckb_P17_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ckb_P17_01.Location = New System.Drawing.Point(8, 16)
        Me.Ckb_P17_01.Name = "Ckb_P17_01"
        Me.Ckb_P17_01.Size = New System.Drawing.Size(344, 96)
        Me.Ckb_P17_01.TabIndex = 0
        Me.Ckb_P17_01.Tag = "1"
        Me.Ckb_P17_01.Text = "Se utiliza una plataforma de mantenimiento, que tendrá una anchura de 400 mm, com" & _
            "o mínimo, y una barrera de protección de 1.200 mm de altura, como mínimo. La par" & _
            "te alta del acristalamiento estará a una altura sobre el nivel de la plataforma " & _
            "que no exceda la alcanzada en los procedimientos normales de limpieza y mantenim" & _
            "iento."
        Me.Ckb_P17_01.TextAlign = System.Drawing.ContentAlignment.TopLeft
        'Panel_DB_SU_18
        Me.Panel_DB_SU_18.Controls.Add(Me.Groupb139)
        Me.Panel_DB_SU_18.Controls.Add(Me.Label88)
        Me.Panel_DB_SU_18.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_SU_18.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_SU_18.Name = "Panel_DB_SU_18"
        Me.Panel_DB_SU_18.Size = New System.Drawing.Size(817, 532)
        Me.Panel_DB_SU_18.TabIndex = 362
        'Groupb139
        Me.Groupb139.BackColor = System.Drawing.Color.White
        Me.Groupb139.BorderColor = System.Drawing.Color.Black
        Me.Groupb139.Controls.Add(Me.TPanel_P18_01)
        Me.Groupb139.Controls.Add(Me.TPanel_P18_03)
        Me.Groupb139.Controls.Add(Me.TPanel_P18_02)
        Me.Groupb139.Controls.Add(Me.Groupb45)
        Me.Groupb139.Controls.Add(Me.Groupb48)
        Me.Groupb139.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb139.Location = New System.Drawing.Point(4, 60)
        Me.Groupb139.Name = "Groupb139"
        Me.Groupb139.Size = New System.Drawing.Size(809, 456)
        Me.Groupb139.TabIndex = 161
        Me.Groupb139.TabStop = False
        Me.Groupb139.Text = "Impacto con elementos fijos (artículo 1.1)"
        'TPanel_P18_01
        Me.TPanel_P18_01.Alto_fijo = 106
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
        Me.TPanel_P18_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P18_01.Location = New System.Drawing.Point(424, 58)
        Me.TPanel_P18_01.Name = "TPanel_P18_01"
        Me.TPanel_P18_01.Size = New System.Drawing.Size(379, 106)
        Me.TPanel_P18_01.TabIndex = 130
        Me.TPanel_P18_01.Visible = False
        'Groupb42
        Me.Groupb42.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb42.Controls.Add(Me.CInformacion_P18_01)
        Me.Groupb42.Controls.Add(Me.CAdvertencia_P18_01)
        Me.Groupb42.Controls.Add(Me.Label90)
        Me.Groupb42.Controls.Add(Me.Radio_P18_01_Si_01_No)
        Me.Groupb42.Controls.Add(Me.Radio_P18_01_Si_01_Si)
        Me.Groupb42.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb42.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb42.Name = "Groupb42"
        Me.Groupb42.Size = New System.Drawing.Size(380, 114)
        Me.Groupb42.TabIndex = 61
        Me.Groupb42.TabStop = False
        Me.Groupb42.Text = Nothing
        'CInformacion_P18_01
        Me.CInformacion_P18_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CInformacion_P18_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CInformacion_P18_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CInformacion_P18_01.Location = New System.Drawing.Point(350, 12)
        Me.CInformacion_P18_01.Name = "CInformacion_P18_01"
        Me.CInformacion_P18_01.Size = New System.Drawing.Size(26, 26)
        Me.CInformacion_P18_01.TabIndex = 125
        'CAdvertencia_P18_01
        Me.CAdvertencia_P18_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CAdvertencia_P18_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CAdvertencia_P18_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CAdvertencia_P18_01.Location = New System.Drawing.Point(352, 85)
        Me.CAdvertencia_P18_01.mensaxe = "ADVERTENCIA: ""Se deben cumplir las condiciones""."
        Me.CAdvertencia_P18_01.Name = "CAdvertencia_P18_01"
        Me.CAdvertencia_P18_01.Size = New System.Drawing.Size(24, 24)
        Me.CAdvertencia_P18_01.TabIndex = 124
        Me.CAdvertencia_P18_01.Visible = False
        'Label90
        Me.Label90.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label90.Location = New System.Drawing.Point(8, 12)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(336, 60)
        Me.Label90.TabIndex = 0
        Me.Label90.Text = "¿La altura libre de paso en zonas de circulación será, como mínimo, 2.100 mm en z" & _
            "onas de uso restringido y 2.200 mm en el resto de las zonas. En los umbrales de " & _
            "las puertas la altura libre será 2.000 mm, como mínimo?"
        'Radio_P18_01_Si_01_No
        Me.Radio_P18_01_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P18_01_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P18_01_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P18_01_Si_01_No.Location = New System.Drawing.Point(16, 89)
        Me.Radio_P18_01_Si_01_No.Name = "Radio_P18_01_Si_01_No"
        Me.Radio_P18_01_Si_01_No.Size = New System.Drawing.Size(328, 17)
        Me.Radio_P18_01_Si_01_No.TabIndex = 2
        Me.Radio_P18_01_Si_01_No.Tag = "2"
        Me.Radio_P18_01_Si_01_No.Text = "No"
        'Radio_P18_01_Si_01_Si
        Me.Radio_P18_01_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P18_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P18_01_Si_01_Si.Checked = True
        Me.Radio_P18_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P18_01_Si_01_Si.Location = New System.Drawing.Point(16, 72)
        Me.Radio_P18_01_Si_01_Si.Name = "Radio_P18_01_Si_01_Si"
        Me.Radio_P18_01_Si_01_Si.Size = New System.Drawing.Size(328, 17)
        Me.Radio_P18_01_Si_01_Si.TabIndex = 3
        Me.Radio_P18_01_Si_01_Si.TabStop = True
        Me.Radio_P18_01_Si_01_Si.Tag = "1"
        Me.Radio_P18_01_Si_01_Si.Text = "Si"
        'TPanel_P18_03
        Me.TPanel_P18_03.Alto_fijo = 88
        Me.TPanel_P18_03.Ancho_fijo = 379
        Me.TPanel_P18_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P18_03.Controls.Add(Me.Groupb47)
        Me.TPanel_P18_03.DATO10 = Nothing
        Me.TPanel_P18_03.DATO11 = Nothing
        Me.TPanel_P18_03.DATO11a = Nothing
        Me.TPanel_P18_03.DATO12 = Nothing
        Me.TPanel_P18_03.DATO3 = Nothing
        Me.TPanel_P18_03.DATO8 = Nothing
        Me.TPanel_P18_03.DATO9 = Nothing
        Me.TPanel_P18_03.Location = New System.Drawing.Point(424, 300)
        Me.TPanel_P18_03.Name = "TPanel_P18_03"
        Me.TPanel_P18_03.Size = New System.Drawing.Size(379, 88)
        Me.TPanel_P18_03.TabIndex = 132
        Me.TPanel_P18_03.Visible = False
        'Groupb47
        Me.Groupb47.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb47.Controls.Add(Me.CAdvertencia_P18_03)
        Me.Groupb47.Controls.Add(Me.Label94)
        Me.Groupb47.Controls.Add(Me.Radio_P18_02_Si_01_No)
        Me.Groupb47.Controls.Add(Me.Radio_P18_02_Si_01_Si)
        Me.Groupb47.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb47.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb47.Name = "Groupb47"
        Me.Groupb47.Size = New System.Drawing.Size(380, 96)
        Me.Groupb47.TabIndex = 60
        Me.Groupb47.TabStop = False
        Me.Groupb47.Text = Nothing
        'CAdvertencia_P18_03
        Me.CAdvertencia_P18_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CAdvertencia_P18_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CAdvertencia_P18_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CAdvertencia_P18_03.Location = New System.Drawing.Point(352, 69)
        Me.CAdvertencia_P18_03.mensaxe = "ADVERTENCIA: ""Se deben cumplir las condiciones""."
        Me.CAdvertencia_P18_03.Name = "CAdvertencia_P18_03"
        Me.CAdvertencia_P18_03.Size = New System.Drawing.Size(24, 24)
        Me.CAdvertencia_P18_03.TabIndex = 124
        Me.CAdvertencia_P18_03.Visible = False
        'Label94
        Me.Label94.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label94.Location = New System.Drawing.Point(8, 12)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(360, 44)
        Me.Label94.TabIndex = 0
        Me.Label94.Text = "¿Los elementos fijos que sobresalgan de las fachadas y que estén situados sobre z" & _
            "onas de circulación estarán a una altura de 2.200 mm, como mínimo?"
        'Radio_P18_02_Si_01_No
        Me.Radio_P18_02_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P18_02_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P18_02_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P18_02_Si_01_No.Location = New System.Drawing.Point(16, 73)
        Me.Radio_P18_02_Si_01_No.Name = "Radio_P18_02_Si_01_No"
        Me.Radio_P18_02_Si_01_No.Size = New System.Drawing.Size(328, 17)
        Me.Radio_P18_02_Si_01_No.TabIndex = 2
        Me.Radio_P18_02_Si_01_No.Tag = "2"
        Me.Radio_P18_02_Si_01_No.Text = "No"
        'Radio_P18_02_Si_01_Si
        Me.Radio_P18_02_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P18_02_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P18_02_Si_01_Si.Checked = True
        Me.Radio_P18_02_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P18_02_Si_01_Si.Location = New System.Drawing.Point(16, 56)
        Me.Radio_P18_02_Si_01_Si.Name = "Radio_P18_02_Si_01_Si"
        Me.Radio_P18_02_Si_01_Si.Size = New System.Drawing.Size(328, 17)
        Me.Radio_P18_02_Si_01_Si.TabIndex = 3
        Me.Radio_P18_02_Si_01_Si.TabStop = True
        Me.Radio_P18_02_Si_01_Si.Tag = "1"
        Me.Radio_P18_02_Si_01_Si.Text = "Si"
        'TPanel_P18_02
        Me.TPanel_P18_02.Alto_fijo = 126
        Me.TPanel_P18_02.Ancho_fijo = 379
        Me.TPanel_P18_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P18_02.Controls.Add(Me.Groupb41)
        Me.TPanel_P18_02.DATO10 = Nothing
        Me.TPanel_P18_02.DATO11 = Nothing
        Me.TPanel_P18_02.DATO11a = Nothing
        Me.TPanel_P18_02.DATO12 = Nothing
        Me.TPanel_P18_02.DATO3 = Nothing
        Me.TPanel_P18_02.DATO8 = Nothing
        Me.TPanel_P18_02.DATO9 = Nothing
        Me.TPanel_P18_02.Location = New System.Drawing.Point(424, 168)
        Me.TPanel_P18_02.Name = "TPanel_P18_02"
        Me.TPanel_P18_02.Size = New System.Drawing.Size(379, 126)
        Me.TPanel_P18_02.TabIndex = 130
        Me.TPanel_P18_02.Visible = False
        'Groupb41
        Me.Groupb41.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb41.Controls.Add(Me.CAdvertencia_P18_02)
        Me.Groupb41.Controls.Add(Me.Label89)
        Me.Groupb41.Controls.Add(Me.Radio_P18_01_Si_02_No)
        Me.Groupb41.Controls.Add(Me.Radio_P18_01_Si_02_Si)
        Me.Groupb41.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb41.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb41.Name = "Groupb41"
        Me.Groupb41.Size = New System.Drawing.Size(380, 134)
        Me.Groupb41.TabIndex = 61
        Me.Groupb41.TabStop = False
        Me.Groupb41.Text = Nothing
        'CAdvertencia_P18_02
        Me.CAdvertencia_P18_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CAdvertencia_P18_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CAdvertencia_P18_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CAdvertencia_P18_02.Location = New System.Drawing.Point(352, 104)
        Me.CAdvertencia_P18_02.mensaxe = "ADVERTENCIA: ""Se deben cumplir las condiciones""."
        Me.CAdvertencia_P18_02.Name = "CAdvertencia_P18_02"
        Me.CAdvertencia_P18_02.Size = New System.Drawing.Size(24, 24)
        Me.CAdvertencia_P18_02.TabIndex = 124
        Me.CAdvertencia_P18_02.Visible = False
        'Label89
        Me.Label89.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label89.Location = New System.Drawing.Point(8, 12)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(360, 76)
        Me.Label89.TabIndex = 0
        Me.Label89.Text = "¿En zonas de circulación, las paredes carecerán de elementos salientes que no arr" & _
            "anquen del suelo, que vuelen más de 150 mm en la zona de altura comprendida entr" & _
            "e 150 mm y 2.200 mm medida a partir del suelo y que presenten riesgo de impacto?"
        'Radio_P18_01_Si_02_No
        Me.Radio_P18_01_Si_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P18_01_Si_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P18_01_Si_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P18_01_Si_02_No.Location = New System.Drawing.Point(16, 108)
        Me.Radio_P18_01_Si_02_No.Name = "Radio_P18_01_Si_02_No"
        Me.Radio_P18_01_Si_02_No.Size = New System.Drawing.Size(328, 17)
        Me.Radio_P18_01_Si_02_No.TabIndex = 2
        Me.Radio_P18_01_Si_02_No.Tag = "2"
        Me.Radio_P18_01_Si_02_No.Text = "No"
        'Radio_P18_01_Si_02_Si
        Me.Radio_P18_01_Si_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P18_01_Si_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P18_01_Si_02_Si.Checked = True
        Me.Radio_P18_01_Si_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P18_01_Si_02_Si.Location = New System.Drawing.Point(16, 92)
        Me.Radio_P18_01_Si_02_Si.Name = "Radio_P18_01_Si_02_Si"
        Me.Radio_P18_01_Si_02_Si.Size = New System.Drawing.Size(328, 17)
        Me.Radio_P18_01_Si_02_Si.TabIndex = 3
        Me.Radio_P18_01_Si_02_Si.TabStop = True
        Me.Radio_P18_01_Si_02_Si.Tag = "1"
        Me.Radio_P18_01_Si_02_Si.Text = "Si"
        'Groupb45
        Me.Groupb45.BorderColor = System.Drawing.Color.Black
        Me.Groupb45.Controls.Add(Me.Label91)
        Me.Groupb45.Controls.Add(Me.Radio_P18_01_Si)
        Me.Groupb45.Controls.Add(Me.Radio_P18_01_No)
        Me.Groupb45.Location = New System.Drawing.Point(8, 50)
        Me.Groupb45.Name = "Groupb45"
        Me.Groupb45.Size = New System.Drawing.Size(380, 245)
        Me.Groupb45.TabIndex = 130
        Me.Groupb45.TabStop = False
        Me.Groupb45.Text = Nothing
        'Label91
        Me.Label91.BackColor = System.Drawing.Color.White
        Me.Label91.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label91.Location = New System.Drawing.Point(8, 12)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(332, 16)
        Me.Label91.TabIndex = 0
        Me.Label91.Text = "¿Existen zonas de circulación?"
        'Radio_P18_01_Si
        Me.Radio_P18_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P18_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P18_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P18_01_Si.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P18_01_Si.Location = New System.Drawing.Point(16, 30)
        Me.Radio_P18_01_Si.Name = "Radio_P18_01_Si"
        Me.Radio_P18_01_Si.Size = New System.Drawing.Size(328, 20)
        Me.Radio_P18_01_Si.TabIndex = 3
        Me.Radio_P18_01_Si.Tag = "1"
        Me.Radio_P18_01_Si.Text = "Si"
        'Radio_P18_01_No
        Me.Radio_P18_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P18_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P18_01_No.Checked = True
        Me.Radio_P18_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P18_01_No.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P18_01_No.Location = New System.Drawing.Point(16, 47)
        Me.Radio_P18_01_No.Name = "Radio_P18_01_No"
        Me.Radio_P18_01_No.Size = New System.Drawing.Size(328, 20)
        Me.Radio_P18_01_No.TabIndex = 2
        Me.Radio_P18_01_No.TabStop = True
        Me.Radio_P18_01_No.Tag = "2"
        Me.Radio_P18_01_No.Text = "No"
        'Groupb48
        Me.Groupb48.BorderColor = System.Drawing.Color.Black
        Me.Groupb48.Controls.Add(Me.Label95)
        Me.Groupb48.Controls.Add(Me.Radio_P18_02_Si)
        Me.Groupb48.Controls.Add(Me.Radio_P18_02_No)
        Me.Groupb48.Location = New System.Drawing.Point(8, 292)
        Me.Groupb48.Name = "Groupb48"
        Me.Groupb48.Size = New System.Drawing.Size(380, 96)
        Me.Groupb48.TabIndex = 131
        Me.Groupb48.TabStop = False
        Me.Groupb48.Text = Nothing
        'Label95
        Me.Label95.BackColor = System.Drawing.Color.White
        Me.Label95.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label95.Location = New System.Drawing.Point(8, 12)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(352, 30)
        Me.Label95.TabIndex = 0
        Me.Label95.Text = "¿Existen elementos fijos que sobresalgan de las fachadas y que estén situados sobr" & _
            "e zonas de circulación?"
        'Radio_P18_02_Si
        Me.Radio_P18_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P18_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P18_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P18_02_Si.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P18_02_Si.Location = New System.Drawing.Point(16, 56)
        Me.Radio_P18_02_Si.Name = "Radio_P18_02_Si"
        Me.Radio_P18_02_Si.Size = New System.Drawing.Size(328, 20)
        Me.Radio_P18_02_Si.TabIndex = 3
        Me.Radio_P18_02_Si.Tag = "1"
        Me.Radio_P18_02_Si.Text = "Si"
        'Radio_P18_02_No
        Me.Radio_P18_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P18_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P18_02_No.Checked = True
        Me.Radio_P18_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P18_02_No.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P18_02_No.Location = New System.Drawing.Point(16, 73)
        Me.Radio_P18_02_No.Name = "Radio_P18_02_No"
        Me.Radio_P18_02_No.Size = New System.Drawing.Size(328, 20)
        Me.Radio_P18_02_No.TabIndex = 2
        Me.Radio_P18_02_No.TabStop = True
        Me.Radio_P18_02_No.Tag = "2"
        Me.Radio_P18_02_No.Text = "No"
        'Label88
        Me.Label88.BackColor = System.Drawing.Color.White
        Me.Label88.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label88.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.ForeColor = System.Drawing.Color.Black
        Me.Label88.Location = New System.Drawing.Point(5, 8)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(807, 40)
        Me.Label88.TabIndex = 128
        Me.Label88.Text = "Impacto (artículo 1). Sección SU 2 Seguridad frente al riesgo de impacto o de atr" & _
            "apamiento"
        Me.Label88.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Panel_DB_SU_19
        Me.Panel_DB_SU_19.Controls.Add(Me.Groupb142)
        Me.Panel_DB_SU_19.Controls.Add(Me.Label103)
        Me.Panel_DB_SU_19.Controls.Add(Me.Groupb140)
        Me.Panel_DB_SU_19.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_SU_19.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_SU_19.Name = "Panel_DB_SU_19"
        Me.Panel_DB_SU_19.Size = New System.Drawing.Size(817, 532)
        Me.Panel_DB_SU_19.TabIndex = 363
        'Groupb142
        Me.Groupb142.BackColor = System.Drawing.Color.White
        Me.Groupb142.BorderColor = System.Drawing.Color.Black
        Me.Groupb142.Controls.Add(Me.Groupb55)
        Me.Groupb142.Controls.Add(Me.TPanel_P19_02)
        Me.Groupb142.Controls.Add(Me.Groupb54)
        Me.Groupb142.Controls.Add(Me.TPanel_P19_03)
        Me.Groupb142.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb142.Location = New System.Drawing.Point(4, 220)
        Me.Groupb142.Name = "Groupb142"
        Me.Groupb142.Size = New System.Drawing.Size(809, 296)
        Me.Groupb142.TabIndex = 163
        Me.Groupb142.TabStop = False
        Me.Groupb142.Text = "Impacto con elementos practicables (artículo 1.2)"
        'Groupb55
        Me.Groupb55.BorderColor = System.Drawing.Color.Black
        Me.Groupb55.Controls.Add(Me.Label104)
        Me.Groupb55.Controls.Add(Me.Radio_P19_02_Si)
        Me.Groupb55.Controls.Add(Me.Radio_P19_02_No)
        Me.Groupb55.Location = New System.Drawing.Point(8, 25)
        Me.Groupb55.Name = "Groupb55"
        Me.Groupb55.Size = New System.Drawing.Size(380, 153)
        Me.Groupb55.TabIndex = 133
        Me.Groupb55.TabStop = False
        Me.Groupb55.Text = Nothing
        'Label104
        Me.Label104.BackColor = System.Drawing.Color.White
        Me.Label104.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label104.Location = New System.Drawing.Point(8, 12)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(352, 96)
        Me.Label104.TabIndex = 0
        Me.Label104.Text = "¿En zonas que no sean de uso restringido existen puertas de paso situadas en el l" & _
            "ateral de pasillos?"
        'Radio_P19_02_Si
        Me.Radio_P19_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P19_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P19_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P19_02_Si.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P19_02_Si.Location = New System.Drawing.Point(16, 112)
        Me.Radio_P19_02_Si.Name = "Radio_P19_02_Si"
        Me.Radio_P19_02_Si.Size = New System.Drawing.Size(328, 20)
        Me.Radio_P19_02_Si.TabIndex = 3
        Me.Radio_P19_02_Si.Tag = "1"
        Me.Radio_P19_02_Si.Text = "Si"
        'Radio_P19_02_No
        Me.Radio_P19_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P19_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P19_02_No.Checked = True
        Me.Radio_P19_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P19_02_No.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P19_02_No.Location = New System.Drawing.Point(16, 128)
        Me.Radio_P19_02_No.Name = "Radio_P19_02_No"
        Me.Radio_P19_02_No.Size = New System.Drawing.Size(328, 20)
        Me.Radio_P19_02_No.TabIndex = 2
        Me.Radio_P19_02_No.TabStop = True
        Me.Radio_P19_02_No.Tag = "2"
        Me.Radio_P19_02_No.Text = "No"
        'TPanel_P19_02
        Me.TPanel_P19_02.Alto_fijo = 143
        Me.TPanel_P19_02.Ancho_fijo = 379
        Me.TPanel_P19_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P19_02.Controls.Add(Me.Groupb167)
        Me.TPanel_P19_02.DATO10 = Nothing
        Me.TPanel_P19_02.DATO11 = Nothing
        Me.TPanel_P19_02.DATO11a = Nothing
        Me.TPanel_P19_02.DATO12 = Nothing
        Me.TPanel_P19_02.DATO3 = Nothing
        Me.TPanel_P19_02.DATO8 = Nothing
        Me.TPanel_P19_02.DATO9 = Nothing
        Me.TPanel_P19_02.Location = New System.Drawing.Point(422, 33)
        Me.TPanel_P19_02.Name = "TPanel_P19_02"
        Me.TPanel_P19_02.Size = New System.Drawing.Size(379, 143)
        Me.TPanel_P19_02.TabIndex = 134
        Me.TPanel_P19_02.Visible = False
        'Groupb167
        Me.Groupb167.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb167.Controls.Add(Me.CAdvertencia_P19_02)
        Me.Groupb167.Controls.Add(Me.CInformacion_P19_01)
        Me.Groupb167.Controls.Add(Me.Ckb_P19_02)
        Me.Groupb167.Controls.Add(Me.Ckb_P19_01)
        Me.Groupb167.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb167.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb167.Name = "Groupb167"
        Me.Groupb167.Size = New System.Drawing.Size(380, 152)
        Me.Groupb167.TabIndex = 60
        Me.Groupb167.TabStop = False
        Me.Groupb167.Text = Nothing
        'CAdvertencia_P19_02
        Me.CAdvertencia_P19_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CAdvertencia_P19_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CAdvertencia_P19_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CAdvertencia_P19_02.Location = New System.Drawing.Point(352, 60)
        Me.CAdvertencia_P19_02.mensaxe = "ADVERTENCIA: ""Se deben cumplir las condiciones""."
        Me.CAdvertencia_P19_02.Name = "CAdvertencia_P19_02"
        Me.CAdvertencia_P19_02.Size = New System.Drawing.Size(24, 24)
        Me.CAdvertencia_P19_02.TabIndex = 126
        'CInformacion_P19_01
        Me.CInformacion_P19_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CInformacion_P19_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CInformacion_P19_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CInformacion_P19_01.Location = New System.Drawing.Point(350, 14)
        Me.CInformacion_P19_01.Name = "CInformacion_P19_01"
        Me.CInformacion_P19_01.Size = New System.Drawing.Size(26, 26)
        Me.CInformacion_P19_01.TabIndex = 125
        'Ckb_P19_02
        Me.Ckb_P19_02.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Ckb_P19_02.Location = New System.Drawing.Point(6, 80)
        Me.Ckb_P19_02.Name = "Ckb_P19_02"
        Me.Ckb_P19_02.Size = New System.Drawing.Size(372, 66)
        Me.Ckb_P19_02.TabIndex = 5
        Me.Ckb_P19_02.Tag = "2"
        Me.Ckb_P19_02.Text = "En pasillos cuya anchura exceda de 2,50 m, el barrido de las hojas de las puertas " & _
            "no debe invadir la anchura determinada, en función de las condiciones de evacuac" & _
            "ión, conforme al apartado 4 de la Sección SI 3 del DB SI."
        'Ckb_P19_01
        Me.Ckb_P19_01.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Ckb_P19_01.Location = New System.Drawing.Point(6, 16)
        Me.Ckb_P19_01.Name = "Ckb_P19_01"
        Me.Ckb_P19_01.Size = New System.Drawing.Size(360, 54)
        Me.Ckb_P19_01.TabIndex = 4
        Me.Ckb_P19_01.Tag = "1"
        Me.Ckb_P19_01.Text = "En los pasillos cuya anchura sea menor que 2,50 m, las puertas de paso se dispond" & _
            "rán de forma que el barrido de la hoja no invada el pasillo (véase figura 1.1)"
        'Groupb54
        Me.Groupb54.BorderColor = System.Drawing.Color.Black
        Me.Groupb54.Controls.Add(Me.Label102)
        Me.Groupb54.Controls.Add(Me.Radio_P19_03_Si)
        Me.Groupb54.Controls.Add(Me.Radio_P19_03_No)
        Me.Groupb54.Location = New System.Drawing.Point(8, 176)
        Me.Groupb54.Name = "Groupb54"
        Me.Groupb54.Size = New System.Drawing.Size(380, 112)
        Me.Groupb54.TabIndex = 131
        Me.Groupb54.TabStop = False
        Me.Groupb54.Text = Nothing
        'Label102
        Me.Label102.BackColor = System.Drawing.Color.White
        Me.Label102.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label102.Location = New System.Drawing.Point(8, 12)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(352, 52)
        Me.Label102.TabIndex = 0
        Me.Label102.Text = "¿Existen puertas de vaivén situadas entre zonas de circulación?"
        'Radio_P19_03_Si
        Me.Radio_P19_03_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P19_03_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P19_03_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P19_03_Si.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P19_03_Si.Location = New System.Drawing.Point(16, 70)
        Me.Radio_P19_03_Si.Name = "Radio_P19_03_Si"
        Me.Radio_P19_03_Si.Size = New System.Drawing.Size(328, 20)
        Me.Radio_P19_03_Si.TabIndex = 3
        Me.Radio_P19_03_Si.Tag = "1"
        Me.Radio_P19_03_Si.Text = "Si"
        'Radio_P19_03_No
        Me.Radio_P19_03_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P19_03_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P19_03_No.Checked = True
        Me.Radio_P19_03_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P19_03_No.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P19_03_No.Location = New System.Drawing.Point(16, 87)
        Me.Radio_P19_03_No.Name = "Radio_P19_03_No"
        Me.Radio_P19_03_No.Size = New System.Drawing.Size(328, 20)
        Me.Radio_P19_03_No.TabIndex = 2
        Me.Radio_P19_03_No.TabStop = True
        Me.Radio_P19_03_No.Tag = "2"
        Me.Radio_P19_03_No.Text = "No"
        'TPanel_P19_03
        Me.TPanel_P19_03.Alto_fijo = 104
        Me.TPanel_P19_03.Ancho_fijo = 379
        Me.TPanel_P19_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P19_03.Controls.Add(Me.Groupb53)
        Me.TPanel_P19_03.DATO10 = Nothing
        Me.TPanel_P19_03.DATO11 = Nothing
        Me.TPanel_P19_03.DATO11a = Nothing
        Me.TPanel_P19_03.DATO12 = Nothing
        Me.TPanel_P19_03.DATO3 = Nothing
        Me.TPanel_P19_03.DATO8 = Nothing
        Me.TPanel_P19_03.DATO9 = Nothing
        Me.TPanel_P19_03.Location = New System.Drawing.Point(422, 184)
        Me.TPanel_P19_03.Name = "TPanel_P19_03"
        Me.TPanel_P19_03.Size = New System.Drawing.Size(379, 104)
        Me.TPanel_P19_03.TabIndex = 132
        Me.TPanel_P19_03.Visible = False
        'Groupb53
        Me.Groupb53.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb53.Controls.Add(Me.CAdvertencia_P19_03)
        Me.Groupb53.Controls.Add(Me.Label101)
        Me.Groupb53.Controls.Add(Me.Radio_P19_03_Si_01_No)
        Me.Groupb53.Controls.Add(Me.Radio_P19_03_Si_01_Si)
        Me.Groupb53.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb53.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb53.Name = "Groupb53"
        Me.Groupb53.Size = New System.Drawing.Size(380, 112)
        Me.Groupb53.TabIndex = 60
        Me.Groupb53.TabStop = False
        Me.Groupb53.Text = Nothing
        'CAdvertencia_P19_03
        Me.CAdvertencia_P19_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CAdvertencia_P19_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CAdvertencia_P19_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CAdvertencia_P19_03.Location = New System.Drawing.Point(352, 83)
        Me.CAdvertencia_P19_03.mensaxe = "ADVERTENCIA: ""Se deben cumplir las condiciones""."
        Me.CAdvertencia_P19_03.Name = "CAdvertencia_P19_03"
        Me.CAdvertencia_P19_03.Size = New System.Drawing.Size(24, 24)
        Me.CAdvertencia_P19_03.TabIndex = 124
    End Sub

End Class
