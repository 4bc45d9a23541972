Partial Class Form_Codigo_Tecnico_DB_SU
    Inherits formulario_resx.form_resx

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart13()
        Me.Radio_P21_01_Si.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P21_01_Si.Location = New System.Drawing.Point(16, 70)
        Me.Radio_P21_01_Si.Name = "Radio_P21_01_Si"
        Me.Radio_P21_01_Si.Size = New System.Drawing.Size(328, 20)
        Me.Radio_P21_01_Si.TabIndex = 3
        Me.Radio_P21_01_Si.Tag = "1"
        Me.Radio_P21_01_Si.Text = "Si"
        '
        'Radio_P21_01_No
        '
        Me.Radio_P21_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P21_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P21_01_No.Checked = True
        Me.Radio_P21_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P21_01_No.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P21_01_No.Location = New System.Drawing.Point(16, 86)
        Me.Radio_P21_01_No.Name = "Radio_P21_01_No"
        Me.Radio_P21_01_No.Size = New System.Drawing.Size(328, 20)
        Me.Radio_P21_01_No.TabIndex = 2
        Me.Radio_P21_01_No.TabStop = True
        Me.Radio_P21_01_No.Tag = "2"
        Me.Radio_P21_01_No.Text = "No"
        '
        'Groupb65
        '
        Me.Groupb65.BorderColor = System.Drawing.Color.Black
        Me.Groupb65.Controls.Add(Me.TPanel_P21_03)
        Me.Groupb65.Controls.Add(Me.Label118)
        Me.Groupb65.Controls.Add(Me.Radio_P21_02_Si)
        Me.Groupb65.Controls.Add(Me.Radio_P21_02_No)
        Me.Groupb65.Location = New System.Drawing.Point(8, 237)
        Me.Groupb65.Name = "Groupb65"
        Me.Groupb65.Size = New System.Drawing.Size(380, 214)
        Me.Groupb65.TabIndex = 137
        Me.Groupb65.TabStop = False
        Me.Groupb65.Text = Nothing
        '
        'TPanel_P21_03
        '
        Me.TPanel_P21_03.Alto_fijo = 76
        Me.TPanel_P21_03.Ancho_fijo = 358
        Me.TPanel_P21_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P21_03.Controls.Add(Me.Groupb66)
        Me.TPanel_P21_03.DATO10 = Nothing
        Me.TPanel_P21_03.DATO11 = Nothing
        Me.TPanel_P21_03.DATO11a = Nothing
        Me.TPanel_P21_03.DATO12 = Nothing
        Me.TPanel_P21_03.DATO3 = Nothing
        Me.TPanel_P21_03.DATO8 = Nothing
        Me.TPanel_P21_03.DATO9 = Nothing
        Me.TPanel_P21_03.Location = New System.Drawing.Point(16, 50)
        Me.TPanel_P21_03.Name = "TPanel_P21_03"
        Me.TPanel_P21_03.Size = New System.Drawing.Size(358, 76)
        Me.TPanel_P21_03.TabIndex = 134
        Me.TPanel_P21_03.Visible = False
        '
        'Groupb66
        '
        Me.Groupb66.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb66.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb66.Controls.Add(Me.Radio_P21_02_Si_01_No)
        Me.Groupb66.Controls.Add(Me.Radio_P21_02_Si_01_Si)
        Me.Groupb66.Controls.Add(Me.Label119)
        Me.Groupb66.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb66.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb66.Name = "Groupb66"
        Me.Groupb66.Size = New System.Drawing.Size(360, 84)
        Me.Groupb66.TabIndex = 132
        Me.Groupb66.TabStop = False
        Me.Groupb66.Text = Nothing
        '
        'Radio_P21_02_Si_01_No
        '
        Me.Radio_P21_02_Si_01_No.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Radio_P21_02_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P21_02_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P21_02_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P21_02_Si_01_No.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Radio_P21_02_Si_01_No.Location = New System.Drawing.Point(16, 59)
        Me.Radio_P21_02_Si_01_No.Name = "Radio_P21_02_Si_01_No"
        Me.Radio_P21_02_Si_01_No.Size = New System.Drawing.Size(294, 21)
        Me.Radio_P21_02_Si_01_No.TabIndex = 57
        Me.Radio_P21_02_Si_01_No.Tag = "2"
        Me.Radio_P21_02_Si_01_No.Text = "No"
        '
        'Radio_P21_02_Si_01_Si
        '
        Me.Radio_P21_02_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P21_02_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P21_02_Si_01_Si.Checked = True
        Me.Radio_P21_02_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P21_02_Si_01_Si.Location = New System.Drawing.Point(16, 42)
        Me.Radio_P21_02_Si_01_Si.Name = "Radio_P21_02_Si_01_Si"
        Me.Radio_P21_02_Si_01_Si.Size = New System.Drawing.Size(294, 17)
        Me.Radio_P21_02_Si_01_Si.TabIndex = 58
        Me.Radio_P21_02_Si_01_Si.TabStop = True
        Me.Radio_P21_02_Si_01_Si.Tag = "1"
        Me.Radio_P21_02_Si_01_Si.Text = "Si"
        '
        'Label119
        '
        Me.Label119.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label119.Location = New System.Drawing.Point(8, 12)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(344, 30)
        Me.Label119.TabIndex = 56
        Me.Label119.Text = "¿Las puertas de vidrio disponen de elementos que permitan identificarlas, tales c" & _
            "omo cercos o tiradores?"
        '
        'Label118
        '
        Me.Label118.BackColor = System.Drawing.Color.White
        Me.Label118.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label118.Location = New System.Drawing.Point(8, 12)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(332, 16)
        Me.Label118.TabIndex = 0
        Me.Label118.Text = "¿Existen puertas de vidrio?"
        '
        'Radio_P21_02_Si
        '
        Me.Radio_P21_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P21_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P21_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P21_02_Si.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P21_02_Si.Location = New System.Drawing.Point(16, 28)
        Me.Radio_P21_02_Si.Name = "Radio_P21_02_Si"
        Me.Radio_P21_02_Si.Size = New System.Drawing.Size(328, 20)
        Me.Radio_P21_02_Si.TabIndex = 3
        Me.Radio_P21_02_Si.Tag = "1"
        Me.Radio_P21_02_Si.Text = "Si"
        '
        'Radio_P21_02_No
        '
        Me.Radio_P21_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P21_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P21_02_No.Checked = True
        Me.Radio_P21_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P21_02_No.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P21_02_No.Location = New System.Drawing.Point(16, 132)
        Me.Radio_P21_02_No.Name = "Radio_P21_02_No"
        Me.Radio_P21_02_No.Size = New System.Drawing.Size(328, 20)
        Me.Radio_P21_02_No.TabIndex = 2
        Me.Radio_P21_02_No.TabStop = True
        Me.Radio_P21_02_No.Tag = "2"
        Me.Radio_P21_02_No.Text = "No"
        '
        'TPanel_P21_01
        '
        Me.TPanel_P21_01.Alto_fijo = 204
        Me.TPanel_P21_01.Ancho_fijo = 379
        Me.TPanel_P21_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P21_01.Controls.Add(Me.Groupb60)
        Me.TPanel_P21_01.DATO10 = Nothing
        Me.TPanel_P21_01.DATO11 = Nothing
        Me.TPanel_P21_01.DATO11a = Nothing
        Me.TPanel_P21_01.DATO12 = Nothing
        Me.TPanel_P21_01.DATO3 = Nothing
        Me.TPanel_P21_01.DATO8 = Nothing
        Me.TPanel_P21_01.DATO9 = Nothing
        Me.TPanel_P21_01.Location = New System.Drawing.Point(422, 33)
        Me.TPanel_P21_01.Name = "TPanel_P21_01"
        Me.TPanel_P21_01.Size = New System.Drawing.Size(379, 204)
        Me.TPanel_P21_01.TabIndex = 136
        Me.TPanel_P21_01.Visible = False
        '
        'Groupb60
        '
        Me.Groupb60.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb60.Controls.Add(Me.Radio_P21_01_Si_01_Si)
        Me.Groupb60.Controls.Add(Me.Radio_P21_01_Si_01_No)
        Me.Groupb60.Controls.Add(Me.TPanel_P21_02)
        Me.Groupb60.Controls.Add(Me.Label112)
        Me.Groupb60.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb60.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb60.Name = "Groupb60"
        Me.Groupb60.Size = New System.Drawing.Size(380, 212)
        Me.Groupb60.TabIndex = 136
        Me.Groupb60.TabStop = False
        Me.Groupb60.Text = Nothing
        '
        'Radio_P21_01_Si_01_Si
        '
        Me.Radio_P21_01_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P21_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P21_01_Si_01_Si.Checked = True
        Me.Radio_P21_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P21_01_Si_01_Si.Location = New System.Drawing.Point(16, 70)
        Me.Radio_P21_01_Si_01_Si.Name = "Radio_P21_01_Si_01_Si"
        Me.Radio_P21_01_Si_01_Si.Size = New System.Drawing.Size(328, 17)
        Me.Radio_P21_01_Si_01_Si.TabIndex = 3
        Me.Radio_P21_01_Si_01_Si.TabStop = True
        Me.Radio_P21_01_Si_01_Si.Tag = "1"
        Me.Radio_P21_01_Si_01_Si.Text = "Si"
        '
        'Radio_P21_01_Si_01_No
        '
        Me.Radio_P21_01_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P21_01_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P21_01_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P21_01_Si_01_No.Location = New System.Drawing.Point(16, 87)
        Me.Radio_P21_01_Si_01_No.Name = "Radio_P21_01_Si_01_No"
        Me.Radio_P21_01_Si_01_No.Size = New System.Drawing.Size(328, 17)
        Me.Radio_P21_01_Si_01_No.TabIndex = 2
        Me.Radio_P21_01_Si_01_No.Tag = "2"
        Me.Radio_P21_01_Si_01_No.Text = "No"
        '
        'TPanel_P21_02
        '
        Me.TPanel_P21_02.Alto_fijo = 102
        Me.TPanel_P21_02.Ancho_fijo = 358
        Me.TPanel_P21_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P21_02.Controls.Add(Me.Groupb61)
        Me.TPanel_P21_02.DATO10 = Nothing
        Me.TPanel_P21_02.DATO11 = Nothing
        Me.TPanel_P21_02.DATO11a = Nothing
        Me.TPanel_P21_02.DATO12 = Nothing
        Me.TPanel_P21_02.DATO3 = Nothing
        Me.TPanel_P21_02.DATO8 = Nothing
        Me.TPanel_P21_02.DATO9 = Nothing
        Me.TPanel_P21_02.Location = New System.Drawing.Point(16, 107)
        Me.TPanel_P21_02.Name = "TPanel_P21_02"
        Me.TPanel_P21_02.Size = New System.Drawing.Size(358, 102)
        Me.TPanel_P21_02.TabIndex = 133
        Me.TPanel_P21_02.Visible = False
        '
        'Groupb61
        '
        Me.Groupb61.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb61.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb61.Controls.Add(Me.CAdvertencia_P21_01)
        Me.Groupb61.Controls.Add(Me.Radio_P21_01_Si_01_No_01_No)
        Me.Groupb61.Controls.Add(Me.Radio_P21_01_Si_01_No_01_Si)
        Me.Groupb61.Controls.Add(Me.Label111)
        Me.Groupb61.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb61.Name = "Groupb61"
        Me.Groupb61.Size = New System.Drawing.Size(360, 110)
        Me.Groupb61.TabIndex = 132
        Me.Groupb61.TabStop = False
        Me.Groupb61.Text = Nothing
        '
        'CAdvertencia_P21_01
        '
        Me.CAdvertencia_P21_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CAdvertencia_P21_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CAdvertencia_P21_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CAdvertencia_P21_01.Location = New System.Drawing.Point(328, 80)
        Me.CAdvertencia_P21_01.mensaxe = "ADVERTENCIA: ""Deben estar provistas de señalización""."
        Me.CAdvertencia_P21_01.Name = "CAdvertencia_P21_01"
        Me.CAdvertencia_P21_01.Size = New System.Drawing.Size(24, 24)
        Me.CAdvertencia_P21_01.TabIndex = 125
        Me.CAdvertencia_P21_01.Visible = False
        '
        'Radio_P21_01_Si_01_No_01_No
        '
        Me.Radio_P21_01_Si_01_No_01_No.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Radio_P21_01_Si_01_No_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P21_01_Si_01_No_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P21_01_Si_01_No_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P21_01_Si_01_No_01_No.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Radio_P21_01_Si_01_No_01_No.Location = New System.Drawing.Point(16, 87)
        Me.Radio_P21_01_Si_01_No_01_No.Name = "Radio_P21_01_Si_01_No_01_No"
        Me.Radio_P21_01_Si_01_No_01_No.Size = New System.Drawing.Size(294, 21)
        Me.Radio_P21_01_Si_01_No_01_No.TabIndex = 57
        Me.Radio_P21_01_Si_01_No_01_No.Tag = "2"
        Me.Radio_P21_01_Si_01_No_01_No.Text = "No"
        '
        'Radio_P21_01_Si_01_No_01_Si
        '
        Me.Radio_P21_01_Si_01_No_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P21_01_Si_01_No_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P21_01_Si_01_No_01_Si.Checked = True
        Me.Radio_P21_01_Si_01_No_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P21_01_Si_01_No_01_Si.Location = New System.Drawing.Point(16, 70)
        Me.Radio_P21_01_Si_01_No_01_Si.Name = "Radio_P21_01_Si_01_No_01_Si"
        Me.Radio_P21_01_Si_01_No_01_Si.Size = New System.Drawing.Size(294, 17)
        Me.Radio_P21_01_Si_01_No_01_Si.TabIndex = 58
        Me.Radio_P21_01_Si_01_No_01_Si.TabStop = True
        Me.Radio_P21_01_Si_01_No_01_Si.Tag = "1"
        Me.Radio_P21_01_Si_01_No_01_Si.Text = "Si"
        '
        'Label111
        '
        Me.Label111.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label111.Location = New System.Drawing.Point(8, 12)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(344, 58)
        Me.Label111.TabIndex = 56
        Me.Label111.Text = "¿Las superficies estarán provistas, en toda su longitud, de señalización situada " & _
            "a una altura inferior comprendida entre 850 mm y 1.100 mm y a una altura superio" & _
            "r comprendida entre 1.500 mm y 1.700 mm?"
        '
        'Label112
        '
        Me.Label112.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label112.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label112.Location = New System.Drawing.Point(8, 12)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(368, 58)
        Me.Label112.TabIndex = 0
        Me.Label112.Text = "¿En todas esas superficies existan montantes separados una distancia de 600 mm, c" & _
            "omo máximo, o la superficie acristalada cuenta al menos con un travesaño situado" & _
            " a la altura inferior antes mencionada?"
        '
        'TPanel_P21_04
        '
        Me.TPanel_P21_04.Alto_fijo = 206
        Me.TPanel_P21_04.Ancho_fijo = 379
        Me.TPanel_P21_04.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P21_04.Controls.Add(Me.Groupb63)
        Me.TPanel_P21_04.DATO10 = Nothing
        Me.TPanel_P21_04.DATO11 = Nothing
        Me.TPanel_P21_04.DATO11a = Nothing
        Me.TPanel_P21_04.DATO12 = Nothing
        Me.TPanel_P21_04.DATO3 = Nothing
        Me.TPanel_P21_04.DATO8 = Nothing
        Me.TPanel_P21_04.DATO9 = Nothing
        Me.TPanel_P21_04.Location = New System.Drawing.Point(422, 245)
        Me.TPanel_P21_04.Name = "TPanel_P21_04"
        Me.TPanel_P21_04.Size = New System.Drawing.Size(379, 206)
        Me.TPanel_P21_04.TabIndex = 138
        Me.TPanel_P21_04.Visible = False
        '
        'Groupb63
        '
        Me.Groupb63.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb63.Controls.Add(Me.Radio_P21_02_Si_01_No_01_Si)
        Me.Groupb63.Controls.Add(Me.Radio_P21_02_Si_01_No_01_No)
        Me.Groupb63.Controls.Add(Me.TPanel_P21_05)
        Me.Groupb63.Controls.Add(Me.Label116)
        Me.Groupb63.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb63.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb63.Name = "Groupb63"
        Me.Groupb63.Size = New System.Drawing.Size(380, 214)
        Me.Groupb63.TabIndex = 136
        Me.Groupb63.TabStop = False
        Me.Groupb63.Text = Nothing
        '
        'Radio_P21_02_Si_01_No_01_Si
        '
        Me.Radio_P21_02_Si_01_No_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P21_02_Si_01_No_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P21_02_Si_01_No_01_Si.Checked = True
        Me.Radio_P21_02_Si_01_No_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P21_02_Si_01_No_01_Si.Location = New System.Drawing.Point(16, 70)
        Me.Radio_P21_02_Si_01_No_01_Si.Name = "Radio_P21_02_Si_01_No_01_Si"
        Me.Radio_P21_02_Si_01_No_01_Si.Size = New System.Drawing.Size(328, 17)
        Me.Radio_P21_02_Si_01_No_01_Si.TabIndex = 3
        Me.Radio_P21_02_Si_01_No_01_Si.TabStop = True
        Me.Radio_P21_02_Si_01_No_01_Si.Tag = "1"
        Me.Radio_P21_02_Si_01_No_01_Si.Text = "Si"
        '
        'Radio_P21_02_Si_01_No_01_No
        '
        Me.Radio_P21_02_Si_01_No_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P21_02_Si_01_No_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P21_02_Si_01_No_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P21_02_Si_01_No_01_No.Location = New System.Drawing.Point(16, 87)
        Me.Radio_P21_02_Si_01_No_01_No.Name = "Radio_P21_02_Si_01_No_01_No"
        Me.Radio_P21_02_Si_01_No_01_No.Size = New System.Drawing.Size(328, 17)
        Me.Radio_P21_02_Si_01_No_01_No.TabIndex = 2
        Me.Radio_P21_02_Si_01_No_01_No.Tag = "2"
        Me.Radio_P21_02_Si_01_No_01_No.Text = "No"
        '
        'TPanel_P21_05
        '
        Me.TPanel_P21_05.Alto_fijo = 102
        Me.TPanel_P21_05.Ancho_fijo = 358
        Me.TPanel_P21_05.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P21_05.Controls.Add(Me.Groupb64)
        Me.TPanel_P21_05.DATO10 = Nothing
        Me.TPanel_P21_05.DATO11 = Nothing
        Me.TPanel_P21_05.DATO11a = Nothing
        Me.TPanel_P21_05.DATO12 = Nothing
        Me.TPanel_P21_05.DATO3 = Nothing
        Me.TPanel_P21_05.DATO8 = Nothing
        Me.TPanel_P21_05.DATO9 = Nothing
        Me.TPanel_P21_05.Location = New System.Drawing.Point(16, 107)
        Me.TPanel_P21_05.Name = "TPanel_P21_05"
        Me.TPanel_P21_05.Size = New System.Drawing.Size(358, 102)
        Me.TPanel_P21_05.TabIndex = 133
        Me.TPanel_P21_05.Visible = False
        '
        'Groupb64
        '
        Me.Groupb64.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb64.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb64.Controls.Add(Me.CAdvertencia_P21_02)
        Me.Groupb64.Controls.Add(Me.Radio_P21_02_Si_01_No_01_No_01_No)
        Me.Groupb64.Controls.Add(Me.Radio_P21_02_Si_01_No_01_No_01_Si)
        Me.Groupb64.Controls.Add(Me.Label114)
        Me.Groupb64.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb64.Name = "Groupb64"
        Me.Groupb64.Size = New System.Drawing.Size(360, 110)
        Me.Groupb64.TabIndex = 132
        Me.Groupb64.TabStop = False
        Me.Groupb64.Text = Nothing
        '
        'CAdvertencia_P21_02
        '
        Me.CAdvertencia_P21_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CAdvertencia_P21_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CAdvertencia_P21_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CAdvertencia_P21_02.Location = New System.Drawing.Point(328, 80)
        Me.CAdvertencia_P21_02.mensaxe = "ADVERTENCIA: ""Deben estar provistas de señalización""."
        Me.CAdvertencia_P21_02.Name = "CAdvertencia_P21_02"
        Me.CAdvertencia_P21_02.Size = New System.Drawing.Size(24, 24)
        Me.CAdvertencia_P21_02.TabIndex = 125
        Me.CAdvertencia_P21_02.Visible = False
        '
        'Radio_P21_02_Si_01_No_01_No_01_No
        '
        Me.Radio_P21_02_Si_01_No_01_No_01_No.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Radio_P21_02_Si_01_No_01_No_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P21_02_Si_01_No_01_No_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P21_02_Si_01_No_01_No_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P21_02_Si_01_No_01_No_01_No.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Radio_P21_02_Si_01_No_01_No_01_No.Location = New System.Drawing.Point(16, 87)
        Me.Radio_P21_02_Si_01_No_01_No_01_No.Name = "Radio_P21_02_Si_01_No_01_No_01_No"
        Me.Radio_P21_02_Si_01_No_01_No_01_No.Size = New System.Drawing.Size(294, 21)
        Me.Radio_P21_02_Si_01_No_01_No_01_No.TabIndex = 57
        Me.Radio_P21_02_Si_01_No_01_No_01_No.Tag = "2"
        Me.Radio_P21_02_Si_01_No_01_No_01_No.Text = "No"
        '
        'Radio_P21_02_Si_01_No_01_No_01_Si
        '
        Me.Radio_P21_02_Si_01_No_01_No_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P21_02_Si_01_No_01_No_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P21_02_Si_01_No_01_No_01_Si.Checked = True
        Me.Radio_P21_02_Si_01_No_01_No_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P21_02_Si_01_No_01_No_01_Si.Location = New System.Drawing.Point(16, 70)
        Me.Radio_P21_02_Si_01_No_01_No_01_Si.Name = "Radio_P21_02_Si_01_No_01_No_01_Si"
        Me.Radio_P21_02_Si_01_No_01_No_01_Si.Size = New System.Drawing.Size(294, 17)
        Me.Radio_P21_02_Si_01_No_01_No_01_Si.TabIndex = 58
        Me.Radio_P21_02_Si_01_No_01_No_01_Si.TabStop = True
        Me.Radio_P21_02_Si_01_No_01_No_01_Si.Tag = "1"
        Me.Radio_P21_02_Si_01_No_01_No_01_Si.Text = "Si"
        '
        'Label114
        '
        Me.Label114.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label114.Location = New System.Drawing.Point(8, 12)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(344, 58)
        Me.Label114.TabIndex = 56
        Me.Label114.Text = "¿Todas las puertas de vidrio presentan provistas, en toda su longitud, de señaliza" & _
            "ción situada a una altura inferior comprendida entre 850 mm y 1.100 mm y a una a" & _
            "ltura superior comprendida entre 1.500 mm y 1.700 mm?"
        '
        'Label116
        '
        Me.Label116.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label116.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label116.Location = New System.Drawing.Point(8, 12)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(368, 58)
        Me.Label116.TabIndex = 0
        Me.Label116.Text = "¿En todas esas puertas existan montantes separados una distancia de 600 mm, como " & _
            "máximo, o la superficie acristalada cuenta al menos con un travesaño situado a l" & _
            "a altura inferior antes mencionada?"
        '
        'Label117
        '
        Me.Label117.BackColor = System.Drawing.Color.White
        Me.Label117.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label117.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label117.ForeColor = System.Drawing.Color.Black
        Me.Label117.Location = New System.Drawing.Point(5, 8)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(807, 40)
        Me.Label117.TabIndex = 128
        Me.Label117.Text = "Impacto (artículo 1). Sección SU 2 Seguridad frente al riesgo de impacto o de atr" & _
            "apamiento"
        Me.Label117.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel_DB_SU_22
        '
        Me.Panel_DB_SU_22.Controls.Add(Me.Groupb144)
        Me.Panel_DB_SU_22.Controls.Add(Me.Label128)
        Me.Panel_DB_SU_22.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_SU_22.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_SU_22.Name = "Panel_DB_SU_22"
        Me.Panel_DB_SU_22.Size = New System.Drawing.Size(817, 532)
        Me.Panel_DB_SU_22.TabIndex = 366
        '
        'Groupb144
        '
        Me.Groupb144.BackColor = System.Drawing.Color.White
        Me.Groupb144.BorderColor = System.Drawing.Color.Black
        Me.Groupb144.Controls.Add(Me.TPanel_P22_01)
        Me.Groupb144.Controls.Add(Me.Groupb73)
        Me.Groupb144.Controls.Add(Me.TPanel_P22_02)
        Me.Groupb144.Controls.Add(Me.Groupb74)
        Me.Groupb144.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb144.Location = New System.Drawing.Point(4, 60)
        Me.Groupb144.Name = "Groupb144"
        Me.Groupb144.Size = New System.Drawing.Size(809, 456)
        Me.Groupb144.TabIndex = 165
        Me.Groupb144.TabStop = False
        Me.Groupb144.Text = Nothing
        '
        'TPanel_P22_01
        '
        Me.TPanel_P22_01.Alto_fijo = 90
        Me.TPanel_P22_01.Ancho_fijo = 379
        Me.TPanel_P22_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P22_01.Controls.Add(Me.Groupb71)
        Me.TPanel_P22_01.DATO10 = Nothing
        Me.TPanel_P22_01.DATO11 = Nothing
        Me.TPanel_P22_01.DATO11a = Nothing
        Me.TPanel_P22_01.DATO12 = Nothing
        Me.TPanel_P22_01.DATO3 = Nothing
        Me.TPanel_P22_01.DATO8 = Nothing
        Me.TPanel_P22_01.DATO9 = Nothing
        Me.TPanel_P22_01.Location = New System.Drawing.Point(423, 33)
        Me.TPanel_P22_01.Name = "TPanel_P22_01"
        Me.TPanel_P22_01.Size = New System.Drawing.Size(379, 90)
        Me.TPanel_P22_01.TabIndex = 136
        Me.TPanel_P22_01.Visible = False
        '
        'Groupb71
        '
        Me.Groupb71.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb71.Controls.Add(Me.CInformacion_P22_01)
        Me.Groupb71.Controls.Add(Me.CAdvertencia_P22_01)
        Me.Groupb71.Controls.Add(Me.Radio_P22_01_Si_01_Si)
        Me.Groupb71.Controls.Add(Me.Radio_P22_01_Si_01_No)
        Me.Groupb71.Controls.Add(Me.Label126)
        Me.Groupb71.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb71.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb71.Name = "Groupb71"
        Me.Groupb71.Size = New System.Drawing.Size(380, 98)
        Me.Groupb71.TabIndex = 136
        Me.Groupb71.TabStop = False
        Me.Groupb71.Text = Nothing
        '
        'CInformacion_P22_01
        '
        Me.CInformacion_P22_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CInformacion_P22_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CInformacion_P22_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CInformacion_P22_01.Location = New System.Drawing.Point(350, 12)
        Me.CInformacion_P22_01.Name = "CInformacion_P22_01"
        Me.CInformacion_P22_01.Size = New System.Drawing.Size(26, 26)
        Me.CInformacion_P22_01.TabIndex = 127
        '
        'CAdvertencia_P22_01
        '
        Me.CAdvertencia_P22_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CAdvertencia_P22_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CAdvertencia_P22_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CAdvertencia_P22_01.Location = New System.Drawing.Point(350, 69)
        Me.CAdvertencia_P22_01.mensaxe = "ADVERTENCIA: ""Se debe cumplir la distancia mínima""."
        Me.CAdvertencia_P22_01.Name = "CAdvertencia_P22_01"
        Me.CAdvertencia_P22_01.Size = New System.Drawing.Size(24, 24)
        Me.CAdvertencia_P22_01.TabIndex = 126
        Me.CAdvertencia_P22_01.Visible = False
        '
        'Radio_P22_01_Si_01_Si
        '
        Me.Radio_P22_01_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P22_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P22_01_Si_01_Si.Checked = True
        Me.Radio_P22_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P22_01_Si_01_Si.Location = New System.Drawing.Point(16, 56)
        Me.Radio_P22_01_Si_01_Si.Name = "Radio_P22_01_Si_01_Si"
        Me.Radio_P22_01_Si_01_Si.Size = New System.Drawing.Size(328, 17)
        Me.Radio_P22_01_Si_01_Si.TabIndex = 3
        Me.Radio_P22_01_Si_01_Si.TabStop = True
        Me.Radio_P22_01_Si_01_Si.Tag = "1"
        Me.Radio_P22_01_Si_01_Si.Text = "Si"
        '
        'Radio_P22_01_Si_01_No
        '
        Me.Radio_P22_01_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P22_01_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P22_01_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P22_01_Si_01_No.Location = New System.Drawing.Point(16, 73)
        Me.Radio_P22_01_Si_01_No.Name = "Radio_P22_01_Si_01_No"
        Me.Radio_P22_01_Si_01_No.Size = New System.Drawing.Size(328, 17)
        Me.Radio_P22_01_Si_01_No.TabIndex = 2
        Me.Radio_P22_01_Si_01_No.Tag = "2"
        Me.Radio_P22_01_Si_01_No.Text = "No"
        '
        'Label126
        '
        Me.Label126.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label126.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label126.Location = New System.Drawing.Point(8, 12)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(330, 44)
        Me.Label126.TabIndex = 0
        Me.Label126.Text = "¿Incluidos sus mecanismos de apertura y cierre, la distancia ""a""  hasta el objeto" & _
            " fijo más próximo será 200 mm, como mínimo?"
        '
        'Groupb73
        '
        Me.Groupb73.BorderColor = System.Drawing.Color.Black
        Me.Groupb73.Controls.Add(Me.Label127)
        Me.Groupb73.Controls.Add(Me.Radio_P22_01_Si)
        Me.Groupb73.Controls.Add(Me.Radio_P22_01_No)
        Me.Groupb73.Location = New System.Drawing.Point(8, 25)
        Me.Groupb73.Name = "Groupb73"
        Me.Groupb73.Size = New System.Drawing.Size(380, 98)
        Me.Groupb73.TabIndex = 135
        Me.Groupb73.TabStop = False
        Me.Groupb73.Text = Nothing
        '
        'Label127
        '
        Me.Label127.BackColor = System.Drawing.Color.White
        Me.Label127.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label127.Location = New System.Drawing.Point(8, 12)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(332, 30)
        Me.Label127.TabIndex = 0
        Me.Label127.Text = "¿Existen puertas correderas de accionamiento manual?"
        '
        'Radio_P22_01_Si
        '
        Me.Radio_P22_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P22_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P22_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P22_01_Si.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P22_01_Si.Location = New System.Drawing.Point(16, 56)
        Me.Radio_P22_01_Si.Name = "Radio_P22_01_Si"
        Me.Radio_P22_01_Si.Size = New System.Drawing.Size(328, 20)
        Me.Radio_P22_01_Si.TabIndex = 3
        Me.Radio_P22_01_Si.Tag = "1"
        Me.Radio_P22_01_Si.Text = "Si"
        '
        'Radio_P22_01_No
        '
        Me.Radio_P22_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P22_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P22_01_No.Checked = True
        Me.Radio_P22_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P22_01_No.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P22_01_No.Location = New System.Drawing.Point(16, 73)
        Me.Radio_P22_01_No.Name = "Radio_P22_01_No"
        Me.Radio_P22_01_No.Size = New System.Drawing.Size(328, 20)
        Me.Radio_P22_01_No.TabIndex = 2
        Me.Radio_P22_01_No.TabStop = True
        Me.Radio_P22_01_No.Tag = "2"
        Me.Radio_P22_01_No.Text = "No"
        '
        'TPanel_P22_02
        '
        Me.TPanel_P22_02.Alto_fijo = 90
        Me.TPanel_P22_02.Ancho_fijo = 379
        Me.TPanel_P22_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P22_02.Controls.Add(Me.Groupb72)
        Me.TPanel_P22_02.DATO10 = Nothing
        Me.TPanel_P22_02.DATO11 = Nothing
        Me.TPanel_P22_02.DATO11a = Nothing
        Me.TPanel_P22_02.DATO12 = Nothing
        Me.TPanel_P22_02.DATO3 = Nothing
        Me.TPanel_P22_02.DATO8 = Nothing
        Me.TPanel_P22_02.DATO9 = Nothing
        Me.TPanel_P22_02.Location = New System.Drawing.Point(423, 131)
        Me.TPanel_P22_02.Name = "TPanel_P22_02"
        Me.TPanel_P22_02.Size = New System.Drawing.Size(379, 90)
        Me.TPanel_P22_02.TabIndex = 140
        Me.TPanel_P22_02.Visible = False
        '
        'Groupb72
        '
        Me.Groupb72.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb72.Controls.Add(Me.CAdvertencia_P22_02)
        Me.Groupb72.Controls.Add(Me.Radio_P22_02_Si_01_Si)
        Me.Groupb72.Controls.Add(Me.Radio_P22_02_Si_01_No)
        Me.Groupb72.Controls.Add(Me.Label124)
        Me.Groupb72.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb72.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb72.Name = "Groupb72"
        Me.Groupb72.Size = New System.Drawing.Size(380, 98)
        Me.Groupb72.TabIndex = 136
        Me.Groupb72.TabStop = False
        Me.Groupb72.Text = Nothing
        '
        'CAdvertencia_P22_02
        '
        Me.CAdvertencia_P22_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CAdvertencia_P22_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CAdvertencia_P22_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CAdvertencia_P22_02.Location = New System.Drawing.Point(350, 69)
        Me.CAdvertencia_P22_02.mensaxe = "ADVERTENCIA: ""Se deben cumplir las condiciones""."
        Me.CAdvertencia_P22_02.Name = "CAdvertencia_P22_02"
        Me.CAdvertencia_P22_02.Size = New System.Drawing.Size(24, 24)
        Me.CAdvertencia_P22_02.TabIndex = 126
        Me.CAdvertencia_P22_02.Visible = False
        '
        'Radio_P22_02_Si_01_Si
        '
        Me.Radio_P22_02_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P22_02_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P22_02_Si_01_Si.Checked = True
        Me.Radio_P22_02_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P22_02_Si_01_Si.Location = New System.Drawing.Point(16, 56)
        Me.Radio_P22_02_Si_01_Si.Name = "Radio_P22_02_Si_01_Si"
        Me.Radio_P22_02_Si_01_Si.Size = New System.Drawing.Size(328, 17)
        Me.Radio_P22_02_Si_01_Si.TabIndex = 3
        Me.Radio_P22_02_Si_01_Si.TabStop = True
        Me.Radio_P22_02_Si_01_Si.Tag = "1"
        Me.Radio_P22_02_Si_01_Si.Text = "Si"
        '
        'Radio_P22_02_Si_01_No
        '
        Me.Radio_P22_02_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P22_02_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P22_02_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P22_02_Si_01_No.Location = New System.Drawing.Point(16, 73)
        Me.Radio_P22_02_Si_01_No.Name = "Radio_P22_02_Si_01_No"
        Me.Radio_P22_02_Si_01_No.Size = New System.Drawing.Size(328, 17)
        Me.Radio_P22_02_Si_01_No.TabIndex = 2
        Me.Radio_P22_02_Si_01_No.Tag = "2"
        Me.Radio_P22_02_Si_01_No.Text = "No"
        '
        'Label124
        '
        Me.Label124.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label124.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label124.Location = New System.Drawing.Point(8, 12)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(352, 44)
        Me.Label124.TabIndex = 0
        Me.Label124.Text = "¿Los elementos de apertura y cierre automáticos dispondrán de dispositivos de pro" & _
            "tección adecuados al tipo de accionamiento y cumplirán con las especificaciones " & _
            "técnicas propias?"
        '
        'Groupb74
        '
        Me.Groupb74.BorderColor = System.Drawing.Color.Black
        Me.Groupb74.Controls.Add(Me.Label125)
        Me.Groupb74.Controls.Add(Me.Radio_P22_02_Si)
        Me.Groupb74.Controls.Add(Me.Radio_P22_02_No)
        Me.Groupb74.Location = New System.Drawing.Point(8, 123)
        Me.Groupb74.Name = "Groupb74"
        Me.Groupb74.Size = New System.Drawing.Size(380, 98)
        Me.Groupb74.TabIndex = 139
        Me.Groupb74.TabStop = False
        Me.Groupb74.Text = Nothing
        '
        'Label125
        '
        Me.Label125.BackColor = System.Drawing.Color.White
        Me.Label125.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label125.Location = New System.Drawing.Point(8, 12)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(332, 30)
    End Sub
End Class
