Partial Class Form_Codigo_Tecnico_DB_SU
    Inherits formulario_resx.form_resx

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar utilizando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart17()
        'Radio_P30_02_Si
        '
        Me.Radio_P30_02_Si.Tag = "1"
        Me.Radio_P30_02_Si.Text = "Si"
        '
        'Radio_P30_02_No
        '
        Me.Radio_P30_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P30_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P30_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P30_02_No.Location = New System.Drawing.Point(16, 89)
        Me.Radio_P30_02_No.Name = "Radio_P30_02_No"
        Me.Radio_P30_02_No.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P30_02_No.TabIndex = 2
        Me.Radio_P30_02_No.Tag = "2"
        Me.Radio_P30_02_No.Text = "No"
        '
        'CInformacion_P30_01
        '
        Me.CInformacion_P30_01.BackColor = System.Drawing.Color.White
        Me.CInformacion_P30_01.CorDeFondo = System.Drawing.Color.White
        Me.CInformacion_P30_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CInformacion_P30_01.Location = New System.Drawing.Point(350, 12)
        Me.CInformacion_P30_01.Name = "CInformacion_P30_01"
        Me.CInformacion_P30_01.Size = New System.Drawing.Size(26, 26)
        Me.CInformacion_P30_01.TabIndex = 9
        '
        'Groupb103
        '
        Me.Groupb103.BorderColor = System.Drawing.Color.Black
        Me.Groupb103.Controls.Add(Me.CAdvertencia_P30_03)
        Me.Groupb103.Controls.Add(Me.Radio_P30_03_Si)
        Me.Groupb103.Controls.Add(Me.Radio_P30_03_No)
        Me.Groupb103.Controls.Add(Me.Label176)
        Me.Groupb103.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb103.Location = New System.Drawing.Point(4, 139)
        Me.Groupb103.Name = "Groupb103"
        Me.Groupb103.Size = New System.Drawing.Size(380, 86)
        Me.Groupb103.TabIndex = 137
        Me.Groupb103.TabStop = False
        Me.Groupb103.Text = Nothing
        '
        'CAdvertencia_P30_03
        '
        Me.CAdvertencia_P30_03.BackColor = System.Drawing.Color.White
        Me.CAdvertencia_P30_03.CorDeFondo = System.Drawing.Color.White
        Me.CAdvertencia_P30_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CAdvertencia_P30_03.Location = New System.Drawing.Point(350, 57)
        Me.CAdvertencia_P30_03.mensaxe = "ADVERTENCIA: ""Se deben cumplir las condiciones""."
        Me.CAdvertencia_P30_03.Name = "CAdvertencia_P30_03"
        Me.CAdvertencia_P30_03.Size = New System.Drawing.Size(24, 24)
        Me.CAdvertencia_P30_03.TabIndex = 4
        Me.CAdvertencia_P30_03.Visible = False
        '
        'Radio_P30_03_Si
        '
        Me.Radio_P30_03_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P30_03_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P30_03_Si.Checked = True
        Me.Radio_P30_03_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P30_03_Si.Location = New System.Drawing.Point(16, 44)
        Me.Radio_P30_03_Si.Name = "Radio_P30_03_Si"
        Me.Radio_P30_03_Si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P30_03_Si.TabIndex = 3
        Me.Radio_P30_03_Si.TabStop = True
        Me.Radio_P30_03_Si.Tag = "1"
        Me.Radio_P30_03_Si.Text = "Si"
        '
        'Radio_P30_03_No
        '
        Me.Radio_P30_03_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P30_03_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P30_03_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P30_03_No.Location = New System.Drawing.Point(16, 61)
        Me.Radio_P30_03_No.Name = "Radio_P30_03_No"
        Me.Radio_P30_03_No.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P30_03_No.TabIndex = 2
        Me.Radio_P30_03_No.Tag = "2"
        Me.Radio_P30_03_No.Text = "No"
        '
        'Label176
        '
        Me.Label176.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label176.Location = New System.Drawing.Point(8, 12)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(336, 30)
        Me.Label176.TabIndex = 0
        Me.Label176.Text = "¿El revestimiento interior del vaso será de color claro con el fin de permitir la " & _
            "visión del fondo?"
        '
        'Groupb104
        '
        Me.Groupb104.BackColor = System.Drawing.Color.White
        Me.Groupb104.BorderColor = System.Drawing.Color.Black
        Me.Groupb104.Controls.Add(Me.Groupb105)
        Me.Groupb104.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb104.Location = New System.Drawing.Point(4, 25)
        Me.Groupb104.Name = "Groupb104"
        Me.Groupb104.Size = New System.Drawing.Size(388, 427)
        Me.Groupb104.TabIndex = 142
        Me.Groupb104.TabStop = False
        Me.Groupb104.Text = "Huecos (artículo 1.2.3)"
        '
        'Groupb105
        '
        Me.Groupb105.BackColor = System.Drawing.Color.White
        Me.Groupb105.BorderColor = System.Drawing.Color.Black
        Me.Groupb105.Controls.Add(Me.CAdvertencia_P30_01)
        Me.Groupb105.Controls.Add(Me.Label177)
        Me.Groupb105.Controls.Add(Me.Radio_P30_01_Si)
        Me.Groupb105.Controls.Add(Me.Radio_P30_01_No)
        Me.Groupb105.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb105.Location = New System.Drawing.Point(4, 25)
        Me.Groupb105.Name = "Groupb105"
        Me.Groupb105.Size = New System.Drawing.Size(380, 114)
        Me.Groupb105.TabIndex = 136
        Me.Groupb105.TabStop = False
        Me.Groupb105.Text = Nothing
        '
        'CAdvertencia_P30_01
        '
        Me.CAdvertencia_P30_01.BackColor = System.Drawing.Color.White
        Me.CAdvertencia_P30_01.CorDeFondo = System.Drawing.Color.White
        Me.CAdvertencia_P30_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CAdvertencia_P30_01.Location = New System.Drawing.Point(350, 85)
        Me.CAdvertencia_P30_01.mensaxe = "ADVERTENCIA: ""Se deben cumplir las condiciones""."
        Me.CAdvertencia_P30_01.Name = "CAdvertencia_P30_01"
        Me.CAdvertencia_P30_01.Size = New System.Drawing.Size(24, 24)
        Me.CAdvertencia_P30_01.TabIndex = 4
        Me.CAdvertencia_P30_01.Visible = False
        '
        'Label177
        '
        Me.Label177.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label177.Location = New System.Drawing.Point(8, 12)
        Me.Label177.Name = "Label177"
        Me.Label177.Size = New System.Drawing.Size(352, 44)
        Me.Label177.TabIndex = 0
        Me.Label177.Text = "¿Los huecos practicados en el vaso estarán protegidos mediante rejas u otro dispo" & _
            "sitivo de seguridad que impidan el atrapamiento de los usuarios?"
        '
        'Radio_P30_01_Si
        '
        Me.Radio_P30_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P30_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P30_01_Si.Checked = True
        Me.Radio_P30_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P30_01_Si.Location = New System.Drawing.Point(16, 72)
        Me.Radio_P30_01_Si.Name = "Radio_P30_01_Si"
        Me.Radio_P30_01_Si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P30_01_Si.TabIndex = 3
        Me.Radio_P30_01_Si.TabStop = True
        Me.Radio_P30_01_Si.Tag = "1"
        Me.Radio_P30_01_Si.Text = "Si"
        '
        'Radio_P30_01_No
        '
        Me.Radio_P30_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P30_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P30_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P30_01_No.Location = New System.Drawing.Point(16, 89)
        Me.Radio_P30_01_No.Name = "Radio_P30_01_No"
        Me.Radio_P30_01_No.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P30_01_No.TabIndex = 2
        Me.Radio_P30_01_No.Tag = "2"
        Me.Radio_P30_01_No.Text = "No"
        '
        'Panel_DB_SU_31
        '
        Me.Panel_DB_SU_31.BackColor = System.Drawing.Color.White
        Me.Panel_DB_SU_31.Controls.Add(Me.Label164)
        Me.Panel_DB_SU_31.Controls.Add(Me.Groupb95)
        Me.Panel_DB_SU_31.Controls.Add(Me.Groupb96)
        Me.Panel_DB_SU_31.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_SU_31.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_SU_31.Name = "Panel_DB_SU_31"
        Me.Panel_DB_SU_31.Size = New System.Drawing.Size(817, 532)
        Me.Panel_DB_SU_31.TabIndex = 375
        '
        'Label164
        '
        Me.Label164.BackColor = System.Drawing.Color.White
        Me.Label164.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label164.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label164.ForeColor = System.Drawing.Color.Black
        Me.Label164.Location = New System.Drawing.Point(5, 8)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(807, 40)
        Me.Label164.TabIndex = 128
        Me.Label164.Text = "Piscinas (artículo 1). Sección SU 6 Seguridad frente al riesgo de ahogamiento"
        Me.Label164.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb95
        '
        Me.Groupb95.BackColor = System.Drawing.Color.White
        Me.Groupb95.BorderColor = System.Drawing.Color.Black
        Me.Groupb95.Controls.Add(Me.Groupb97)
        Me.Groupb95.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb95.Location = New System.Drawing.Point(4, 60)
        Me.Groupb95.Name = "Groupb95"
        Me.Groupb95.Size = New System.Drawing.Size(396, 456)
        Me.Groupb95.TabIndex = 139
        Me.Groupb95.TabStop = False
        Me.Groupb95.Text = "Andenes (artículo 1.3)"
        '
        'Groupb97
        '
        Me.Groupb97.BorderColor = System.Drawing.Color.Black
        Me.Groupb97.Controls.Add(Me.CAdvertencia_P31_01)
        Me.Groupb97.Controls.Add(Me.Label180)
        Me.Groupb97.Controls.Add(Me.Radio_P31_01_Si)
        Me.Groupb97.Controls.Add(Me.Radio_P31_01_No)
        Me.Groupb97.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb97.Location = New System.Drawing.Point(8, 25)
        Me.Groupb97.Name = "Groupb97"
        Me.Groupb97.Size = New System.Drawing.Size(380, 128)
        Me.Groupb97.TabIndex = 136
        Me.Groupb97.TabStop = False
        Me.Groupb97.Text = Nothing
        '
        'CAdvertencia_P31_01
        '
        Me.CAdvertencia_P31_01.BackColor = System.Drawing.Color.White
        Me.CAdvertencia_P31_01.CorDeFondo = System.Drawing.Color.White
        Me.CAdvertencia_P31_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CAdvertencia_P31_01.Location = New System.Drawing.Point(350, 99)
        Me.CAdvertencia_P31_01.mensaxe = "ADVERTENCIA: ""Se deben cumplir las condiciones""."
        Me.CAdvertencia_P31_01.Name = "CAdvertencia_P31_01"
        Me.CAdvertencia_P31_01.Size = New System.Drawing.Size(24, 24)
        Me.CAdvertencia_P31_01.TabIndex = 4
        Me.CAdvertencia_P31_01.Visible = False
        '
        'Label180
        '
        Me.Label180.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label180.Location = New System.Drawing.Point(8, 12)
        Me.Label180.Name = "Label180"
        Me.Label180.Size = New System.Drawing.Size(352, 60)
        Me.Label180.TabIndex = 0
        Me.Label180.Text = "¿El suelo del andén o playa que circunda el vaso será de clase 3 conforme a lo es" & _
            "tablecido en el apartado 1 de la Sección SU 1, tendrá una anchura de 1200 mm, co" & _
            "mo mínimo, y su construcción evitará el encharcamiento?"
        '
        'Radio_P31_01_Si
        '
        Me.Radio_P31_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P31_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P31_01_Si.Checked = True
        Me.Radio_P31_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P31_01_Si.Location = New System.Drawing.Point(16, 86)
        Me.Radio_P31_01_Si.Name = "Radio_P31_01_Si"
        Me.Radio_P31_01_Si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P31_01_Si.TabIndex = 3
        Me.Radio_P31_01_Si.TabStop = True
        Me.Radio_P31_01_Si.Tag = "1"
        Me.Radio_P31_01_Si.Text = "Si"
        '
        'Radio_P31_01_No
        '
        Me.Radio_P31_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P31_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P31_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P31_01_No.Location = New System.Drawing.Point(16, 103)
        Me.Radio_P31_01_No.Name = "Radio_P31_01_No"
        Me.Radio_P31_01_No.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P31_01_No.TabIndex = 2
        Me.Radio_P31_01_No.Tag = "2"
        Me.Radio_P31_01_No.Text = "No"
        '
        'Groupb96
        '
        Me.Groupb96.BackColor = System.Drawing.Color.White
        Me.Groupb96.BorderColor = System.Drawing.Color.Black
        Me.Groupb96.Controls.Add(Me.Groupb99)
        Me.Groupb96.Controls.Add(Me.Groupb98)
        Me.Groupb96.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb96.Location = New System.Drawing.Point(417, 60)
        Me.Groupb96.Name = "Groupb96"
        Me.Groupb96.Size = New System.Drawing.Size(396, 456)
        Me.Groupb96.TabIndex = 140
        Me.Groupb96.TabStop = False
        Me.Groupb96.Text = "Escaleras (artículo 1.4)"
        '
        'Groupb99
        '
        Me.Groupb99.BorderColor = System.Drawing.Color.Black
        Me.Groupb99.Controls.Add(Me.CAdvertencia_P31_02)
        Me.Groupb99.Controls.Add(Me.Label175)
        Me.Groupb99.Controls.Add(Me.Radio_P31_02_Si)
        Me.Groupb99.Controls.Add(Me.Radio_P31_02_No)
        Me.Groupb99.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb99.Location = New System.Drawing.Point(8, 25)
        Me.Groupb99.Name = "Groupb99"
        Me.Groupb99.Size = New System.Drawing.Size(380, 128)
        Me.Groupb99.TabIndex = 137
        Me.Groupb99.TabStop = False
        Me.Groupb99.Text = Nothing
        '
        'CAdvertencia_P31_02
        '
        Me.CAdvertencia_P31_02.BackColor = System.Drawing.Color.White
        Me.CAdvertencia_P31_02.CorDeFondo = System.Drawing.Color.White
        Me.CAdvertencia_P31_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CAdvertencia_P31_02.Location = New System.Drawing.Point(350, 99)
        Me.CAdvertencia_P31_02.mensaxe = "ADVERTENCIA: ""Se deben cumplir las condiciones""."
        Me.CAdvertencia_P31_02.Name = "CAdvertencia_P31_02"
        Me.CAdvertencia_P31_02.Size = New System.Drawing.Size(24, 24)
        Me.CAdvertencia_P31_02.TabIndex = 4
        Me.CAdvertencia_P31_02.Visible = False
        '
        'Label175
        '
        Me.Label175.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label175.Location = New System.Drawing.Point(8, 12)
        Me.Label175.Name = "Label175"
        Me.Label175.Size = New System.Drawing.Size(352, 74)
        Me.Label175.TabIndex = 0
        Me.Label175.Text = "¿Las escaleras se colocarán en la proximidad de los ángulos del vaso y en los cam" & _
            "bios de pendiente, de forma que no disten más de 15 m entre ellas. Tendrán peldañ" & _
            "os antideslizantes, carecerán de aristas vivas y no deben sobresalir del plano de" & _
            " la pared del vaso?"
        '
        'Radio_P31_02_Si
        '
        Me.Radio_P31_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P31_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P31_02_Si.Checked = True
        Me.Radio_P31_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P31_02_Si.Location = New System.Drawing.Point(16, 86)
        Me.Radio_P31_02_Si.Name = "Radio_P31_02_Si"
        Me.Radio_P31_02_Si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P31_02_Si.TabIndex = 3
        Me.Radio_P31_02_Si.TabStop = True
        Me.Radio_P31_02_Si.Tag = "1"
        Me.Radio_P31_02_Si.Text = "Si"
        '
        'Radio_P31_02_No
        '
        Me.Radio_P31_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P31_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P31_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P31_02_No.Location = New System.Drawing.Point(16, 103)
        Me.Radio_P31_02_No.Name = "Radio_P31_02_No"
        Me.Radio_P31_02_No.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P31_02_No.TabIndex = 2
        Me.Radio_P31_02_No.Tag = "2"
        Me.Radio_P31_02_No.Text = "No"
        '
        'Groupb98
        '
        Me.Groupb98.BorderColor = System.Drawing.Color.Black
        Me.Groupb98.Controls.Add(Me.CAdvertencia_P31_03)
        Me.Groupb98.Controls.Add(Me.Label165)
        Me.Groupb98.Controls.Add(Me.Radio_P31_03_Si)
        Me.Groupb98.Controls.Add(Me.Radio_P31_03_No)
        Me.Groupb98.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb98.Location = New System.Drawing.Point(8, 153)
        Me.Groupb98.Name = "Groupb98"
        Me.Groupb98.Size = New System.Drawing.Size(380, 98)
        Me.Groupb98.TabIndex = 136
        Me.Groupb98.TabStop = False
        Me.Groupb98.Text = Nothing
        '
        'CAdvertencia_P31_03
        '
        Me.CAdvertencia_P31_03.BackColor = System.Drawing.Color.White
        Me.CAdvertencia_P31_03.CorDeFondo = System.Drawing.Color.White
        Me.CAdvertencia_P31_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CAdvertencia_P31_03.Location = New System.Drawing.Point(350, 69)
        Me.CAdvertencia_P31_03.mensaxe = "ADVERTENCIA: ""Se deben cumplir las condiciones""."
        Me.CAdvertencia_P31_03.Name = "CAdvertencia_P31_03"
        Me.CAdvertencia_P31_03.Size = New System.Drawing.Size(24, 24)
        Me.CAdvertencia_P31_03.TabIndex = 4
        Me.CAdvertencia_P31_03.Visible = False
        '
        'Label165
        '
        Me.Label165.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label165.Location = New System.Drawing.Point(8, 12)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(352, 44)
        Me.Label165.TabIndex = 0
        Me.Label165.Text = "¿Excepto en las piscinas infantiles, las escaleras alcanzarán una profundidad baj" & _
            "o el agua de 1.000 mm, como mínimo, o bien hasta 300 mm. por encima del suelo de" & _
            "l vaso?"
        '
        'Radio_P31_03_Si
        '
        Me.Radio_P31_03_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P31_03_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P31_03_Si.Checked = True
        Me.Radio_P31_03_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P31_03_Si.Location = New System.Drawing.Point(16, 56)
        Me.Radio_P31_03_Si.Name = "Radio_P31_03_Si"
        Me.Radio_P31_03_Si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P31_03_Si.TabIndex = 3
        Me.Radio_P31_03_Si.TabStop = True
        Me.Radio_P31_03_Si.Tag = "1"
        Me.Radio_P31_03_Si.Text = "Si"
        '
        'Radio_P31_03_No
        '
        Me.Radio_P31_03_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P31_03_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P31_03_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P31_03_No.Location = New System.Drawing.Point(16, 73)
        Me.Radio_P31_03_No.Name = "Radio_P31_03_No"
        Me.Radio_P31_03_No.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P31_03_No.TabIndex = 2
        Me.Radio_P31_03_No.Tag = "2"
        Me.Radio_P31_03_No.Text = "No"
        '
        'Panel_DB_SU_32
        '
        Me.Panel_DB_SU_32.Controls.Add(Me.Groupb89)
        Me.Panel_DB_SU_32.Controls.Add(Me.Label179)
        Me.Panel_DB_SU_32.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_SU_32.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_SU_32.Name = "Panel_DB_SU_32"
        Me.Panel_DB_SU_32.Size = New System.Drawing.Size(817, 532)
        Me.Panel_DB_SU_32.TabIndex = 376
        '
        'Groupb89
        '
        Me.Groupb89.BackColor = System.Drawing.Color.White
        Me.Groupb89.BorderColor = System.Drawing.Color.Black
        Me.Groupb89.Controls.Add(Me.Groupb106)
        Me.Groupb89.Controls.Add(Me.TPanel_P32_01)
        Me.Groupb89.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb89.Location = New System.Drawing.Point(4, 60)
        Me.Groupb89.Name = "Groupb89"
        Me.Groupb89.Size = New System.Drawing.Size(809, 456)
        Me.Groupb89.TabIndex = 170
        Me.Groupb89.TabStop = False
        Me.Groupb89.Text = Nothing
        '
        'Groupb106
        '
        Me.Groupb106.BorderColor = System.Drawing.Color.Black
        Me.Groupb106.Controls.Add(Me.Label178)
        Me.Groupb106.Controls.Add(Me.Radio_P32_01_Si)
        Me.Groupb106.Controls.Add(Me.Radio_P32_01_No)
        Me.Groupb106.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb106.Location = New System.Drawing.Point(8, 50)
        Me.Groupb106.Name = "Groupb106"
        Me.Groupb106.Size = New System.Drawing.Size(380, 132)
        Me.Groupb106.TabIndex = 133
        Me.Groupb106.TabStop = False
        Me.Groupb106.Text = Nothing
        '
        'Label178
        '
        Me.Label178.BackColor = System.Drawing.Color.White
        Me.Label178.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label178.Location = New System.Drawing.Point(8, 12)
        Me.Label178.Name = "Label178"
        Me.Label178.Size = New System.Drawing.Size(360, 52)
        Me.Label178.TabIndex = 0
        Me.Label178.Text = "¿Existen Pozos o depósitos o conducciones abiertas que sean accesibles a persona" & _
            "s y presenten riesgo de ahogamiento?"
        '
        'Radio_P32_01_Si
        '
        Me.Radio_P32_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P32_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P32_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P32_01_Si.Location = New System.Drawing.Point(16, 90)
        Me.Radio_P32_01_Si.Name = "Radio_P32_01_Si"
        Me.Radio_P32_01_Si.Size = New System.Drawing.Size(328, 17)
        Me.Radio_P32_01_Si.TabIndex = 3
        Me.Radio_P32_01_Si.Tag = "1"
        Me.Radio_P32_01_Si.Text = "Si"
        '
        'Radio_P32_01_No
        '
        Me.Radio_P32_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P32_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P32_01_No.Checked = True
        Me.Radio_P32_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P32_01_No.Location = New System.Drawing.Point(16, 107)
        Me.Radio_P32_01_No.Name = "Radio_P32_01_No"
        Me.Radio_P32_01_No.Size = New System.Drawing.Size(328, 17)
        Me.Radio_P32_01_No.TabIndex = 2
        Me.Radio_P32_01_No.TabStop = True
        Me.Radio_P32_01_No.Tag = "2"
        Me.Radio_P32_01_No.Text = "No"
        '
        'TPanel_P32_01
        '
        Me.TPanel_P32_01.Alto_fijo = 124
        Me.TPanel_P32_01.Ancho_fijo = 379
        Me.TPanel_P32_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P32_01.Controls.Add(Me.Groupb109)
        Me.TPanel_P32_01.DATO10 = Nothing
        Me.TPanel_P32_01.DATO11 = Nothing
        Me.TPanel_P32_01.DATO11a = Nothing
        Me.TPanel_P32_01.DATO12 = Nothing
        Me.TPanel_P32_01.DATO3 = Nothing
        Me.TPanel_P32_01.DATO8 = Nothing
        Me.TPanel_P32_01.DATO9 = Nothing
        Me.TPanel_P32_01.Location = New System.Drawing.Point(422, 58)
        Me.TPanel_P32_01.Name = "TPanel_P32_01"
        Me.TPanel_P32_01.Size = New System.Drawing.Size(379, 124)
        Me.TPanel_P32_01.TabIndex = 132
        Me.TPanel_P32_01.Visible = False
        '
        'Groupb109
        '
        Me.Groupb109.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb109.Controls.Add(Me.CAdvertencia_P32_01)
        Me.Groupb109.Controls.Add(Me.Radio_P32_01_Si_01_Si)
        Me.Groupb109.Controls.Add(Me.Radio_P32_01_Si_01_No)
        Me.Groupb109.Controls.Add(Me.Label182)
        Me.Groupb109.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb109.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb109.Name = "Groupb109"
        Me.Groupb109.Size = New System.Drawing.Size(380, 132)
        Me.Groupb109.TabIndex = 137
        Me.Groupb109.TabStop = False
        Me.Groupb109.Text = Nothing
        '
        'CAdvertencia_P32_01
        '
        Me.CAdvertencia_P32_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CAdvertencia_P32_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CAdvertencia_P32_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CAdvertencia_P32_01.Location = New System.Drawing.Point(350, 103)
        Me.CAdvertencia_P32_01.mensaxe = "ADVERTENCIA: ""Se deben cumplir las condiciones""."
        Me.CAdvertencia_P32_01.Name = "CAdvertencia_P32_01"
        Me.CAdvertencia_P32_01.Size = New System.Drawing.Size(24, 24)
        Me.CAdvertencia_P32_01.TabIndex = 4
        Me.CAdvertencia_P32_01.Visible = False
        '
        'Radio_P32_01_Si_01_Si
        '
        Me.Radio_P32_01_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P32_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P32_01_Si_01_Si.Checked = True
        Me.Radio_P32_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P32_01_Si_01_Si.Location = New System.Drawing.Point(16, 90)
        Me.Radio_P32_01_Si_01_Si.Name = "Radio_P32_01_Si_01_Si"
        Me.Radio_P32_01_Si_01_Si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P32_01_Si_01_Si.TabIndex = 3
        Me.Radio_P32_01_Si_01_Si.TabStop = True
        Me.Radio_P32_01_Si_01_Si.Tag = "1"
        Me.Radio_P32_01_Si_01_Si.Text = "Si"
        '
        'Radio_P32_01_Si_01_No
        '
        Me.Radio_P32_01_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P32_01_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P32_01_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P32_01_Si_01_No.Location = New System.Drawing.Point(16, 107)
        Me.Radio_P32_01_Si_01_No.Name = "Radio_P32_01_Si_01_No"
        Me.Radio_P32_01_Si_01_No.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P32_01_Si_01_No.TabIndex = 2
        Me.Radio_P32_01_Si_01_No.Tag = "2"
        Me.Radio_P32_01_Si_01_No.Text = "No"
        '
        'Label182
        '
        Me.Label182.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label182.Location = New System.Drawing.Point(8, 12)
        Me.Label182.Name = "Label182"
        Me.Label182.Size = New System.Drawing.Size(360, 74)
        Me.Label182.TabIndex = 0
        Me.Label182.Text = "¿Los pozos, depósitos, o conducciones abiertas que sean accesibles a personas y p" & _
            "resenten riesgo de ahogamiento estarán equipados con sistemas de protección, tal" & _
            "es como tapas o rejillas, con la suficiente rigidez y resistencia, así como con c" & _
            "ierres que impidan su apertura por personal no autorizado?"
        '
        'Label179
        '
        Me.Label179.BackColor = System.Drawing.Color.White
        Me.Label179.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label179.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label179.ForeColor = System.Drawing.Color.Black
        Me.Label179.Location = New System.Drawing.Point(5, 8)
        Me.Label179.Name = "Label179"
        Me.Label179.Size = New System.Drawing.Size(807, 40)
        Me.Label179.TabIndex = 128
        Me.Label179.Text = "Pozos y depósitos (artículo 2). Sección SU 6 Seguridad frente al riesgo de ahogam" & _
            "iento"
        Me.Label179.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel_DB_SU_33
        '
        Me.Panel_DB_SU_33.BackColor = System.Drawing.Color.White
        Me.Panel_DB_SU_33.Controls.Add(Me.Groupb152)
        Me.Panel_DB_SU_33.Controls.Add(Me.Label181)
        Me.Panel_DB_SU_33.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_SU_33.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_SU_33.Name = "Panel_DB_SU_33"
        Me.Panel_DB_SU_33.Size = New System.Drawing.Size(817, 532)
        Me.Panel_DB_SU_33.TabIndex = 377
        '
        'Groupb152
        '
        Me.Groupb152.BackColor = System.Drawing.Color.White
        Me.Groupb152.BorderColor = System.Drawing.Color.Black
        Me.Groupb152.Controls.Add(Me.Groupb159)
        Me.Groupb152.Controls.Add(Me.TPanel_P33_03)
        Me.Groupb152.Controls.Add(Me.TPanel_P33_02)
        Me.Groupb152.Controls.Add(Me.TPanel_P33_04)
        Me.Groupb152.Controls.Add(Me.Ckb_P33_01)
        Me.Groupb152.Controls.Add(Me.TPanel_P33_01)
        Me.Groupb152.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb152.Location = New System.Drawing.Point(4, 60)
        Me.Groupb152.Name = "Groupb152"
        Me.Groupb152.Size = New System.Drawing.Size(809, 456)
        Me.Groupb152.TabIndex = 171
        Me.Groupb152.TabStop = False
        Me.Groupb152.Text = Nothing
        '
        'Groupb159
        '
        Me.Groupb159.BackColor = System.Drawing.Color.White
        Me.Groupb159.BorderColor = System.Drawing.Color.Black
        Me.Groupb159.Controls.Add(Me.Label96)
        Me.Groupb159.Controls.Add(Me.Radio_P33_00_Si)
        Me.Groupb159.Controls.Add(Me.Radio_P33_00_No)
        Me.Groupb159.Controls.Add(Me.CInformacion_P33_01)
        Me.Groupb159.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb159.Location = New System.Drawing.Point(4, 25)
        Me.Groupb159.Name = "Groupb159"
        Me.Groupb159.Size = New System.Drawing.Size(380, 76)
        Me.Groupb159.TabIndex = 175
        Me.Groupb159.TabStop = False
        Me.Groupb159.Text = Nothing
        '
        'Label96
        '
        Me.Label96.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label96.Location = New System.Drawing.Point(8, 12)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(330, 20)
        Me.Label96.TabIndex = 0
        Me.Label96.Text = "¿Existe aparcamiento?"
        '
        'Radio_P33_00_Si
        '
        Me.Radio_P33_00_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P33_00_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P33_00_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P33_00_Si.Location = New System.Drawing.Point(16, 34)
        Me.Radio_P33_00_Si.Name = "Radio_P33_00_Si"
        Me.Radio_P33_00_Si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P33_00_Si.TabIndex = 3
        Me.Radio_P33_00_Si.Tag = "1"
        Me.Radio_P33_00_Si.Text = "Si"
        '
        'Radio_P33_00_No
        '
        Me.Radio_P33_00_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P33_00_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P33_00_No.Checked = True
        Me.Radio_P33_00_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P33_00_No.Location = New System.Drawing.Point(16, 51)
        Me.Radio_P33_00_No.Name = "Radio_P33_00_No"
        Me.Radio_P33_00_No.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P33_00_No.TabIndex = 2
        Me.Radio_P33_00_No.TabStop = True
        Me.Radio_P33_00_No.Tag = "2"
        Me.Radio_P33_00_No.Text = "No"
        '
        'CInformacion_P33_01
        '
        Me.CInformacion_P33_01.BackColor = System.Drawing.Color.White
        Me.CInformacion_P33_01.CorDeFondo = System.Drawing.Color.White
        Me.CInformacion_P33_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CInformacion_P33_01.Location = New System.Drawing.Point(348, 12)
        Me.CInformacion_P33_01.Name = "CInformacion_P33_01"
        Me.CInformacion_P33_01.Size = New System.Drawing.Size(26, 26)
        Me.CInformacion_P33_01.TabIndex = 172
        '
        'TPanel_P33_03
        '
        Me.TPanel_P33_03.Alto_fijo = 90
        Me.TPanel_P33_03.Ancho_fijo = 379
        Me.TPanel_P33_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P33_03.Controls.Add(Me.Groupb113)
        Me.TPanel_P33_03.DATO10 = Nothing
        Me.TPanel_P33_03.DATO11 = Nothing
        Me.TPanel_P33_03.DATO11a = Nothing
        Me.TPanel_P33_03.DATO12 = Nothing
        Me.TPanel_P33_03.DATO3 = Nothing
        Me.TPanel_P33_03.DATO8 = Nothing
        Me.TPanel_P33_03.DATO9 = Nothing
        Me.TPanel_P33_03.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P33_03.Location = New System.Drawing.Point(8, 360)
        Me.TPanel_P33_03.Name = "TPanel_P33_03"
        Me.TPanel_P33_03.Size = New System.Drawing.Size(379, 90)
        Me.TPanel_P33_03.TabIndex = 174
        Me.TPanel_P33_03.Visible = False
        '
        'Groupb113
        '
        Me.Groupb113.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb113.Controls.Add(Me.CAdvertencia_P33_03)
        Me.Groupb113.Controls.Add(Me.Radio_P33_03_Si)
        Me.Groupb113.Controls.Add(Me.Radio_P33_03_No)
        Me.Groupb113.Controls.Add(Me.Label189)
        Me.Groupb113.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb113.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb113.Name = "Groupb113"
        Me.Groupb113.Size = New System.Drawing.Size(380, 98)
        Me.Groupb113.TabIndex = 137
        Me.Groupb113.TabStop = False
        Me.Groupb113.Text = Nothing
        '
        'CAdvertencia_P33_03
        '
        Me.CAdvertencia_P33_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CAdvertencia_P33_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CAdvertencia_P33_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CAdvertencia_P33_03.Location = New System.Drawing.Point(350, 69)
        Me.CAdvertencia_P33_03.mensaxe = "ADVERTENCIA: ""Se deben cumplir las condiciones""."
        Me.CAdvertencia_P33_03.Name = "CAdvertencia_P33_03"
        Me.CAdvertencia_P33_03.Size = New System.Drawing.Size(24, 24)
        Me.CAdvertencia_P33_03.TabIndex = 4
        Me.CAdvertencia_P33_03.Visible = False
        '
        'Radio_P33_03_Si
        '
        Me.Radio_P33_03_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P33_03_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P33_03_Si.Checked = True
        Me.Radio_P33_03_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P33_03_Si.Location = New System.Drawing.Point(16, 56)
        Me.Radio_P33_03_Si.Name = "Radio_P33_03_Si"
        Me.Radio_P33_03_Si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P33_03_Si.TabIndex = 3
        Me.Radio_P33_03_Si.TabStop = True
        Me.Radio_P33_03_Si.Tag = "1"
        Me.Radio_P33_03_Si.Text = "Si"
        '
        'Radio_P33_03_No
        '
        Me.Radio_P33_03_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P33_03_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P33_03_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P33_03_No.Location = New System.Drawing.Point(16, 73)
        Me.Radio_P33_03_No.Name = "Radio_P33_03_No"
        Me.Radio_P33_03_No.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P33_03_No.TabIndex = 2
        Me.Radio_P33_03_No.Tag = "2"
        Me.Radio_P33_03_No.Text = "No"
        '
        'Label189
        '
        Me.Label189.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label189.Location = New System.Drawing.Point(8, 12)
        Me.Label189.Name = "Label189"
        Me.Label189.Size = New System.Drawing.Size(352, 44)
        Me.Label189.TabIndex = 0
        Me.Label189.Text = "¿El acceso a los aparcamientos permitirá la entrada y salida frontal de los vehíc" & _
            "ulos sin que haya que realizar maniobras de marcha atrás?"
        '
        'TPanel_P33_02
        '
        Me.TPanel_P33_02.Alto_fijo = 104
        Me.TPanel_P33_02.Ancho_fijo = 379
        Me.TPanel_P33_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P33_02.Controls.Add(Me.Groupb110)
        Me.TPanel_P33_02.DATO10 = Nothing
        Me.TPanel_P33_02.DATO11 = Nothing
        Me.TPanel_P33_02.DATO11a = Nothing
        Me.TPanel_P33_02.DATO12 = Nothing
        Me.TPanel_P33_02.DATO3 = Nothing
        Me.TPanel_P33_02.DATO8 = Nothing
        End Sub
End Class
