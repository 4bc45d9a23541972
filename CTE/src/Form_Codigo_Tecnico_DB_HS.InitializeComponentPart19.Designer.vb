Partial Class Form_Codigo_Tecnico_DB_HS
    Inherits formulario_resx.form_resx

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart19()
        Me.Groupb198.Controls.Add(Me.Groupb199)
        Me.Groupb198.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb198.Location = New System.Drawing.Point(4, 60)
        Me.Groupb198.Name = "Groupb198"
        Me.Groupb198.Size = New System.Drawing.Size(809, 456)
        Me.Groupb198.TabIndex = 139
        Me.Groupb198.TabStop = False
        Me.Groupb198.Text = "Cubiertas (artículo 2.4)"
        '
        'Groupb199
        '
        Me.Groupb199.BorderColor = System.Drawing.Color.Black
        Me.Groupb199.Controls.Add(Me.TPanel_P11_03)
        Me.Groupb199.Controls.Add(Me.TPanel_P11_03_01)
        Me.Groupb199.Controls.Add(Me.TPanel_P11_02)
        Me.Groupb199.Controls.Add(Me.TPanel_P11_02_01)
        Me.Groupb199.Controls.Add(Me.TPanel_P11_01)
        Me.Groupb199.Controls.Add(Me.TPanel_P11_01_01)
        Me.Groupb199.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb199.Location = New System.Drawing.Point(4, 22)
        Me.Groupb199.Name = "Groupb199"
        Me.Groupb199.Size = New System.Drawing.Size(801, 430)
        Me.Groupb199.TabIndex = 144
        Me.Groupb199.TabStop = False
        Me.Groupb199.Text = "Condiciones de las soluciones constructivas (artículo 2.4.2)"
        '
        'TPanel_P11_03
        '
        Me.TPanel_P11_03.Alto_fijo = 91
        Me.TPanel_P11_03.Ancho_fijo = 378
        Me.TPanel_P11_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P11_03.Controls.Add(Me.Groupb200)
        Me.TPanel_P11_03.DATO10 = Nothing
        Me.TPanel_P11_03.DATO11 = Nothing
        Me.TPanel_P11_03.DATO11a = Nothing
        Me.TPanel_P11_03.DATO12 = Nothing
        Me.TPanel_P11_03.DATO3 = Nothing
        Me.TPanel_P11_03.DATO8 = Nothing
        Me.TPanel_P11_03.DATO9 = Nothing
        Me.TPanel_P11_03.Location = New System.Drawing.Point(4, 236)
        Me.TPanel_P11_03.Name = "TPanel_P11_03"
        Me.TPanel_P11_03.Size = New System.Drawing.Size(378, 91)
        Me.TPanel_P11_03.TabIndex = 181
        '
        'Groupb200
        '
        Me.Groupb200.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb200.BorderColor = System.Drawing.Color.Black
        Me.Groupb200.Controls.Add(Me.Radio_P11_03_Si)
        Me.Groupb200.Controls.Add(Me.Radio_P11_03_No)
        Me.Groupb200.Controls.Add(Me.Label183)
        Me.Groupb200.Controls.Add(Me.Control_informacion_P11_05)
        Me.Groupb200.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb200.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb200.Name = "Groupb200"
        Me.Groupb200.Size = New System.Drawing.Size(380, 100)
        Me.Groupb200.TabIndex = 166
        Me.Groupb200.TabStop = False
        Me.Groupb200.Text = Nothing
        '
        'Radio_P11_03_Si
        '
        Me.Radio_P11_03_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P11_03_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P11_03_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P11_03_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P11_03_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P11_03_Si.Name = "Radio_P11_03_Si"
        Me.Radio_P11_03_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P11_03_Si.TabIndex = 0
        Me.Radio_P11_03_Si.Tag = "1"
        Me.Radio_P11_03_Si.Text = "Si"
        '
        'Radio_P11_03_No
        '
        Me.Radio_P11_03_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P11_03_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P11_03_No.Checked = True
        Me.Radio_P11_03_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P11_03_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P11_03_No.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P11_03_No.Name = "Radio_P11_03_No"
        Me.Radio_P11_03_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P11_03_No.TabIndex = 1
        Me.Radio_P11_03_No.TabStop = True
        Me.Radio_P11_03_No.Tag = "2"
        Me.Radio_P11_03_No.Text = "No"
        '
        'Label183
        '
        Me.Label183.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label183.Location = New System.Drawing.Point(8, 12)
        Me.Label183.Name = "Label183"
        Me.Label183.Size = New System.Drawing.Size(342, 44)
        Me.Label183.TabIndex = 73
        Me.Label183.Text = "¿Alguna cubierta del proyecto se utiliza grava como capa de protección? (Apartado" & _
            " 2.4.2.1.h.iii.)"
        '
        'Control_informacion_P11_05
        '
        Me.Control_informacion_P11_05.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P11_05.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P11_05.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P11_05.Location = New System.Drawing.Point(350, 12)
        Me.Control_informacion_P11_05.Name = "Control_informacion_P11_05"
        Me.Control_informacion_P11_05.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P11_05.TabIndex = 174
        '
        'TPanel_P11_03_01
        '
        Me.TPanel_P11_03_01.Alto_fijo = 91
        Me.TPanel_P11_03_01.Ancho_fijo = 378
        Me.TPanel_P11_03_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P11_03_01.Controls.Add(Me.Groupb201)
        Me.TPanel_P11_03_01.DATO10 = Nothing
        Me.TPanel_P11_03_01.DATO11 = Nothing
        Me.TPanel_P11_03_01.DATO11a = Nothing
        Me.TPanel_P11_03_01.DATO12 = Nothing
        Me.TPanel_P11_03_01.DATO3 = Nothing
        Me.TPanel_P11_03_01.DATO8 = Nothing
        Me.TPanel_P11_03_01.DATO9 = Nothing
        Me.TPanel_P11_03_01.Location = New System.Drawing.Point(418, 236)
        Me.TPanel_P11_03_01.Name = "TPanel_P11_03_01"
        Me.TPanel_P11_03_01.Size = New System.Drawing.Size(378, 91)
        Me.TPanel_P11_03_01.TabIndex = 180
        Me.TPanel_P11_03_01.Visible = False
        '
        'Groupb201
        '
        Me.Groupb201.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb201.BorderColor = System.Drawing.Color.Black
        Me.Groupb201.Controls.Add(Me.Control_advertencia_P11_03)
        Me.Groupb201.Controls.Add(Me.Radio_P11_03_Si_01_Si)
        Me.Groupb201.Controls.Add(Me.Radio_P11_03_Si_01_No)
        Me.Groupb201.Controls.Add(Me.Label184)
        Me.Groupb201.Controls.Add(Me.Control_informacion_P11_06)
        Me.Groupb201.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb201.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb201.Name = "Groupb201"
        Me.Groupb201.Size = New System.Drawing.Size(380, 100)
        Me.Groupb201.TabIndex = 166
        Me.Groupb201.TabStop = False
        Me.Groupb201.Text = Nothing
        '
        'Control_advertencia_P11_03
        '
        Me.Control_advertencia_P11_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P11_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P11_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P11_03.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_advertencia_P11_03.Location = New System.Drawing.Point(350, 70)
        Me.Control_advertencia_P11_03.mensaxe = "ADVERTENCIA: ""La cubierta debe disponer de esa solución constructiva""."
        Me.Control_advertencia_P11_03.Name = "Control_advertencia_P11_03"
        Me.Control_advertencia_P11_03.Size = New System.Drawing.Size(25, 25)
        Me.Control_advertencia_P11_03.TabIndex = 87
        Me.Control_advertencia_P11_03.Visible = False
        '
        'Radio_P11_03_Si_01_Si
        '
        Me.Radio_P11_03_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P11_03_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P11_03_Si_01_Si.Checked = True
        Me.Radio_P11_03_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P11_03_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P11_03_Si_01_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P11_03_Si_01_Si.Name = "Radio_P11_03_Si_01_Si"
        Me.Radio_P11_03_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P11_03_Si_01_Si.TabIndex = 0
        Me.Radio_P11_03_Si_01_Si.TabStop = True
        Me.Radio_P11_03_Si_01_Si.Tag = "1"
        Me.Radio_P11_03_Si_01_Si.Text = "Si"
        '
        'Radio_P11_03_Si_01_No
        '
        Me.Radio_P11_03_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P11_03_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P11_03_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P11_03_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P11_03_Si_01_No.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P11_03_Si_01_No.Name = "Radio_P11_03_Si_01_No"
        Me.Radio_P11_03_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P11_03_Si_01_No.TabIndex = 1
        Me.Radio_P11_03_Si_01_No.Tag = "2"
        Me.Radio_P11_03_Si_01_No.Text = "No"
        '
        'Label184
        '
        Me.Label184.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label184.Location = New System.Drawing.Point(8, 12)
        Me.Label184.Name = "Label184"
        Me.Label184.Size = New System.Drawing.Size(342, 44)
        Me.Label184.TabIndex = 73
        Me.Label184.Text = "¿Existirá una capa separadora entre la capa de protección y el aislante térmico y" & _
            "  la capa separadora será filtrante, capaz de impedir el paso de áridos finos y a" & _
            "ntipunzonante? "
        '
        'Control_informacion_P11_06
        '
        Me.Control_informacion_P11_06.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P11_06.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P11_06.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P11_06.Location = New System.Drawing.Point(350, 12)
        Me.Control_informacion_P11_06.Name = "Control_informacion_P11_06"
        Me.Control_informacion_P11_06.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P11_06.TabIndex = 174
        '
        'TPanel_P11_02
        '
        Me.TPanel_P11_02.Alto_fijo = 91
        Me.TPanel_P11_02.Ancho_fijo = 378
        Me.TPanel_P11_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P11_02.Controls.Add(Me.Groupb202)
        Me.TPanel_P11_02.DATO10 = Nothing
        Me.TPanel_P11_02.DATO11 = Nothing
        Me.TPanel_P11_02.DATO11a = Nothing
        Me.TPanel_P11_02.DATO12 = Nothing
        Me.TPanel_P11_02.DATO3 = Nothing
        Me.TPanel_P11_02.DATO8 = Nothing
        Me.TPanel_P11_02.DATO9 = Nothing
        Me.TPanel_P11_02.Location = New System.Drawing.Point(5, 140)
        Me.TPanel_P11_02.Name = "TPanel_P11_02"
        Me.TPanel_P11_02.Size = New System.Drawing.Size(378, 91)
        Me.TPanel_P11_02.TabIndex = 179
        '
        'Groupb202
        '
        Me.Groupb202.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb202.BorderColor = System.Drawing.Color.Black
        Me.Groupb202.Controls.Add(Me.Radio_P11_02_Si)
        Me.Groupb202.Controls.Add(Me.Radio_P11_02_No)
        Me.Groupb202.Controls.Add(Me.Label185)
        Me.Groupb202.Controls.Add(Me.Control_informacion_P11_03)
        Me.Groupb202.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb202.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb202.Name = "Groupb202"
        Me.Groupb202.Size = New System.Drawing.Size(380, 100)
        Me.Groupb202.TabIndex = 166
        Me.Groupb202.TabStop = False
        Me.Groupb202.Text = Nothing
        '
        'Radio_P11_02_Si
        '
        Me.Radio_P11_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P11_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P11_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P11_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P11_02_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P11_02_Si.Name = "Radio_P11_02_Si"
        Me.Radio_P11_02_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P11_02_Si.TabIndex = 0
        Me.Radio_P11_02_Si.Tag = "1"
        Me.Radio_P11_02_Si.Text = "Si"
        '
        'Radio_P11_02_No
        '
        Me.Radio_P11_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P11_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P11_02_No.Checked = True
        Me.Radio_P11_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P11_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P11_02_No.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P11_02_No.Name = "Radio_P11_02_No"
        Me.Radio_P11_02_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P11_02_No.TabIndex = 1
        Me.Radio_P11_02_No.TabStop = True
        Me.Radio_P11_02_No.Tag = "2"
        Me.Radio_P11_02_No.Text = "No"
        '
        'Label185
        '
        Me.Label185.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label185.Location = New System.Drawing.Point(8, 12)
        Me.Label185.Name = "Label185"
        Me.Label185.Size = New System.Drawing.Size(342, 48)
        Me.Label185.TabIndex = 73
        Me.Label185.Text = "¿Alguna cubierta del proyecto será transitable para peatones? (Apartado 2.4.2.1.h" & _
            ".ii.)"
        '
        'Control_informacion_P11_03
        '
        Me.Control_informacion_P11_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P11_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P11_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P11_03.Location = New System.Drawing.Point(350, 12)
        Me.Control_informacion_P11_03.Name = "Control_informacion_P11_03"
        Me.Control_informacion_P11_03.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P11_03.TabIndex = 174
        '
        'TPanel_P11_02_01
        '
        Me.TPanel_P11_02_01.Alto_fijo = 91
        Me.TPanel_P11_02_01.Ancho_fijo = 378
        Me.TPanel_P11_02_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P11_02_01.Controls.Add(Me.Groupb203)
        Me.TPanel_P11_02_01.DATO10 = Nothing
        Me.TPanel_P11_02_01.DATO11 = Nothing
        Me.TPanel_P11_02_01.DATO11a = Nothing
        Me.TPanel_P11_02_01.DATO12 = Nothing
        Me.TPanel_P11_02_01.DATO3 = Nothing
        Me.TPanel_P11_02_01.DATO8 = Nothing
        Me.TPanel_P11_02_01.DATO9 = Nothing
        Me.TPanel_P11_02_01.Location = New System.Drawing.Point(418, 140)
        Me.TPanel_P11_02_01.Name = "TPanel_P11_02_01"
        Me.TPanel_P11_02_01.Size = New System.Drawing.Size(378, 91)
        Me.TPanel_P11_02_01.TabIndex = 178
        Me.TPanel_P11_02_01.Visible = False
        '
        'Groupb203
        '
        Me.Groupb203.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb203.BorderColor = System.Drawing.Color.Black
        Me.Groupb203.Controls.Add(Me.Control_advertencia_P11_02)
        Me.Groupb203.Controls.Add(Me.Radio_P11_02_Si_01_Si)
        Me.Groupb203.Controls.Add(Me.Radio_P11_02_Si_01_No)
        Me.Groupb203.Controls.Add(Me.Label186)
        Me.Groupb203.Controls.Add(Me.Control_informacion_P11_04)
        Me.Groupb203.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb203.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb203.Name = "Groupb203"
        Me.Groupb203.Size = New System.Drawing.Size(380, 100)
        Me.Groupb203.TabIndex = 166
        Me.Groupb203.TabStop = False
        Me.Groupb203.Text = Nothing
        '
        'Control_advertencia_P11_02
        '
        Me.Control_advertencia_P11_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P11_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P11_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P11_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_advertencia_P11_02.Location = New System.Drawing.Point(350, 70)
        Me.Control_advertencia_P11_02.mensaxe = "ADVERTENCIA: ""La cubierta debe disponer de esa solución constructiva""."
        Me.Control_advertencia_P11_02.Name = "Control_advertencia_P11_02"
        Me.Control_advertencia_P11_02.Size = New System.Drawing.Size(25, 25)
        Me.Control_advertencia_P11_02.TabIndex = 87
        Me.Control_advertencia_P11_02.Visible = False
        '
        'Radio_P11_02_Si_01_Si
        '
        Me.Radio_P11_02_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P11_02_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P11_02_Si_01_Si.Checked = True
        Me.Radio_P11_02_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P11_02_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P11_02_Si_01_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P11_02_Si_01_Si.Name = "Radio_P11_02_Si_01_Si"
        Me.Radio_P11_02_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P11_02_Si_01_Si.TabIndex = 0
        Me.Radio_P11_02_Si_01_Si.TabStop = True
        Me.Radio_P11_02_Si_01_Si.Tag = "1"
        Me.Radio_P11_02_Si_01_Si.Text = "Si"
        '
        'Radio_P11_02_Si_01_No
        '
        Me.Radio_P11_02_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P11_02_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P11_02_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P11_02_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P11_02_Si_01_No.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P11_02_Si_01_No.Name = "Radio_P11_02_Si_01_No"
        Me.Radio_P11_02_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P11_02_Si_01_No.TabIndex = 1
        Me.Radio_P11_02_Si_01_No.Tag = "2"
        Me.Radio_P11_02_Si_01_No.Text = "No"
        '
        'Label186
        '
        Me.Label186.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label186.Location = New System.Drawing.Point(8, 12)
        Me.Label186.Name = "Label186"
        Me.Label186.Size = New System.Drawing.Size(342, 44)
        Me.Label186.TabIndex = 73
        Me.Label186.Text = "¿Existirá una capa separadora entre la capa de protección y el aislante térmico y" & _
            "  la capa separadora será antipunzonante? "
        '
        'Control_informacion_P11_04
        '
        Me.Control_informacion_P11_04.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P11_04.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P11_04.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P11_04.Location = New System.Drawing.Point(350, 12)
        Me.Control_informacion_P11_04.Name = "Control_informacion_P11_04"
        Me.Control_informacion_P11_04.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P11_04.TabIndex = 174
        '
        'TPanel_P11_01
        '
        Me.TPanel_P11_01.Alto_fijo = 107
        Me.TPanel_P11_01.Ancho_fijo = 378
        Me.TPanel_P11_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P11_01.Controls.Add(Me.Groupb204)
        Me.TPanel_P11_01.DATO10 = Nothing
        Me.TPanel_P11_01.DATO11 = Nothing
        Me.TPanel_P11_01.DATO11a = Nothing
        Me.TPanel_P11_01.DATO12 = Nothing
        Me.TPanel_P11_01.DATO3 = Nothing
        Me.TPanel_P11_01.DATO8 = Nothing
        Me.TPanel_P11_01.DATO9 = Nothing
        Me.TPanel_P11_01.Location = New System.Drawing.Point(5, 28)
        Me.TPanel_P11_01.Name = "TPanel_P11_01"
        Me.TPanel_P11_01.Size = New System.Drawing.Size(378, 107)
        Me.TPanel_P11_01.TabIndex = 174
        '
        'Groupb204
        '
        Me.Groupb204.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb204.BorderColor = System.Drawing.Color.Black
        Me.Groupb204.Controls.Add(Me.Radio_P11_01_Si)
        Me.Groupb204.Controls.Add(Me.Radio_P11_01_No)
        Me.Groupb204.Controls.Add(Me.Label187)
        Me.Groupb204.Controls.Add(Me.Control_informacion_P11_01)
        Me.Groupb204.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb204.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb204.Name = "Groupb204"
        Me.Groupb204.Size = New System.Drawing.Size(380, 116)
        Me.Groupb204.TabIndex = 166
        Me.Groupb204.TabStop = False
        Me.Groupb204.Text = Nothing
        '
        'Radio_P11_01_Si
        '
        Me.Radio_P11_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P11_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P11_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P11_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P11_01_Si.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P11_01_Si.Name = "Radio_P11_01_Si"
        Me.Radio_P11_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P11_01_Si.TabIndex = 0
        Me.Radio_P11_01_Si.Tag = "1"
        Me.Radio_P11_01_Si.Text = "Si"
        '
        'Radio_P11_01_No
        '
        Me.Radio_P11_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P11_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P11_01_No.Checked = True
        Me.Radio_P11_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P11_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P11_01_No.Location = New System.Drawing.Point(16, 92)
        Me.Radio_P11_01_No.Name = "Radio_P11_01_No"
        Me.Radio_P11_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P11_01_No.TabIndex = 1
        Me.Radio_P11_01_No.TabStop = True
        Me.Radio_P11_01_No.Tag = "2"
        Me.Radio_P11_01_No.Text = "No"
        '
        'Label187
        '
        Me.Label187.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label187.Location = New System.Drawing.Point(8, 12)
        Me.Label187.Name = "Label187"
        Me.Label187.Size = New System.Drawing.Size(342, 54)
        Me.Label187.TabIndex = 73
        Me.Label187.Text = "¿En alguna cubierta del proyecto se utiliza tierra vegetal como capa de protecció" & _
            "n? (Apartado 2.4.2.1.h.i.)"
        '
        'Control_informacion_P11_01
        '
        Me.Control_informacion_P11_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P11_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P11_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P11_01.Location = New System.Drawing.Point(350, 12)
        Me.Control_informacion_P11_01.Name = "Control_informacion_P11_01"
        Me.Control_informacion_P11_01.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P11_01.TabIndex = 174
        '
        'TPanel_P11_01_01
        '
        Me.TPanel_P11_01_01.Alto_fijo = 107
        Me.TPanel_P11_01_01.Ancho_fijo = 378
        Me.TPanel_P11_01_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P11_01_01.Controls.Add(Me.Groupb205)
        Me.TPanel_P11_01_01.DATO10 = Nothing
        Me.TPanel_P11_01_01.DATO11 = Nothing
        Me.TPanel_P11_01_01.DATO11a = Nothing
        Me.TPanel_P11_01_01.DATO12 = Nothing
        Me.TPanel_P11_01_01.DATO3 = Nothing
        Me.TPanel_P11_01_01.DATO8 = Nothing
        Me.TPanel_P11_01_01.DATO9 = Nothing
        Me.TPanel_P11_01_01.Location = New System.Drawing.Point(418, 28)
        Me.TPanel_P11_01_01.Name = "TPanel_P11_01_01"
        Me.TPanel_P11_01_01.Size = New System.Drawing.Size(378, 107)
        Me.TPanel_P11_01_01.TabIndex = 173
        Me.TPanel_P11_01_01.Visible = False
        '
        'Groupb205
        '
        Me.Groupb205.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb205.BorderColor = System.Drawing.Color.Black
        Me.Groupb205.Controls.Add(Me.Control_advertencia_P11_01)
        Me.Groupb205.Controls.Add(Me.Radio_P11_01_Si_01_Si)
        Me.Groupb205.Controls.Add(Me.Radio_P11_01_Si_01_No)
        Me.Groupb205.Controls.Add(Me.Label188)
        Me.Groupb205.Controls.Add(Me.Control_informacion_P11_02)
        Me.Groupb205.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb205.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb205.Name = "Groupb205"
        Me.Groupb205.Size = New System.Drawing.Size(380, 116)
        Me.Groupb205.TabIndex = 166
        Me.Groupb205.TabStop = False
        Me.Groupb205.Text = Nothing
        '
        'Control_advertencia_P11_01
        '
        Me.Control_advertencia_P11_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P11_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P11_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P11_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_advertencia_P11_01.Location = New System.Drawing.Point(350, 86)
        Me.Control_advertencia_P11_01.mensaxe = "ADVERTENCIA: ""La cubierta debe disponer de esa solución constructiva""."
        Me.Control_advertencia_P11_01.Name = "Control_advertencia_P11_01"
        Me.Control_advertencia_P11_01.Size = New System.Drawing.Size(25, 25)
        Me.Control_advertencia_P11_01.TabIndex = 87
        Me.Control_advertencia_P11_01.Visible = False
        '
        'Radio_P11_01_Si_01_Si
        '
        Me.Radio_P11_01_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P11_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P11_01_Si_01_Si.Checked = True
        Me.Radio_P11_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P11_01_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P11_01_Si_01_Si.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P11_01_Si_01_Si.Name = "Radio_P11_01_Si_01_Si"
        Me.Radio_P11_01_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P11_01_Si_01_Si.TabIndex = 0
        Me.Radio_P11_01_Si_01_Si.TabStop = True
        Me.Radio_P11_01_Si_01_Si.Tag = "1"
        Me.Radio_P11_01_Si_01_Si.Text = "Si"
        '
        'Radio_P11_01_Si_01_No
        '
        Me.Radio_P11_01_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P11_01_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P11_01_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P11_01_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P11_01_Si_01_No.Location = New System.Drawing.Point(16, 92)
        Me.Radio_P11_01_Si_01_No.Name = "Radio_P11_01_Si_01_No"
        Me.Radio_P11_01_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P11_01_Si_01_No.TabIndex = 1
        Me.Radio_P11_01_Si_01_No.Tag = "2"
        Me.Radio_P11_01_Si_01_No.Text = "No"
        '
        'Label188
        '
        Me.Label188.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label188.Location = New System.Drawing.Point(8, 12)
        Me.Label188.Name = "Label188"
        Me.Label188.Size = New System.Drawing.Size(342, 60)
        Me.Label188.TabIndex = 73
        Me.Label188.Text = "¿Existirá una capa separadora entre la capa de protección y el aislante térmico y" & _
            "  se dispondrá  inmediatamente por encima de esta capa separadora, una capa drena" & _
            "nte y sobre ésta una capa filtrante? "
        '
        'Control_informacion_P11_02
        '
        Me.Control_informacion_P11_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P11_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P11_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P11_02.Location = New System.Drawing.Point(350, 12)
        Me.Control_informacion_P11_02.Name = "Control_informacion_P11_02"
        Me.Control_informacion_P11_02.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P11_02.TabIndex = 174
        '
        'Panel_DB_HS_12
        '
        Me.Panel_DB_HS_12.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS_12.Controls.Add(Me.Label189)
        Me.Panel_DB_HS_12.Controls.Add(Me.Groupb206)
        Me.Panel_DB_HS_12.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS_12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS_12.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS_12.Name = "Panel_DB_HS_12"
        Me.Panel_DB_HS_12.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS_12.TabIndex = 429
        '
        'Label189
        '
        Me.Label189.BackColor = System.Drawing.Color.White
        Me.Label189.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label189.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label189.ForeColor = System.Drawing.Color.Black
        Me.Label189.Location = New System.Drawing.Point(5, 8)
        Me.Label189.Name = "Label189"
        Me.Label189.Size = New System.Drawing.Size(807, 40)
        Me.Label189.TabIndex = 128
        Me.Label189.Text = "Diseño (artículo 2). Sección HS 1 Protección frente a la humedad"
        Me.Label189.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb206
        '
        Me.Groupb206.BackColor = System.Drawing.Color.White
        Me.Groupb206.BorderColor = System.Drawing.Color.Black
        Me.Groupb206.Controls.Add(Me.Groupb207)
        Me.Groupb206.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb206.Location = New System.Drawing.Point(4, 60)
        Me.Groupb206.Name = "Groupb206"
        Me.Groupb206.Size = New System.Drawing.Size(809, 456)
        Me.Groupb206.TabIndex = 139
        Me.Groupb206.TabStop = False
        Me.Groupb206.Text = "Cubiertas (artículo 2.4)"
        '
        'Groupb207
        '
        Me.Groupb207.BorderColor = System.Drawing.Color.Black
        Me.Groupb207.Controls.Add(Me.TPanel_P12_01)
        Me.Groupb207.Controls.Add(Me.TPanel_P12_02)
        Me.Groupb207.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb207.Location = New System.Drawing.Point(4, 22)
        Me.Groupb207.Name = "Groupb207"
        Me.Groupb207.Size = New System.Drawing.Size(801, 430)
        Me.Groupb207.TabIndex = 144
        Me.Groupb207.TabStop = False
        Me.Groupb207.Text = "Condiciones de las soluciones constructivas (artículo 2.4.2)"
        '
        'TPanel_P12_01
        '
        Me.TPanel_P12_01.Alto_fijo = 281
        Me.TPanel_P12_01.Ancho_fijo = 378
        Me.TPanel_P12_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P12_01.Controls.Add(Me.Groupb208)
        Me.TPanel_P12_01.DATO10 = Nothing
        Me.TPanel_P12_01.DATO11 = Nothing
        Me.TPanel_P12_01.DATO11a = Nothing
        Me.TPanel_P12_01.DATO12 = Nothing
        Me.TPanel_P12_01.DATO3 = Nothing
        Me.TPanel_P12_01.DATO8 = Nothing
        Me.TPanel_P12_01.DATO9 = Nothing
        Me.TPanel_P12_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P12_01.Location = New System.Drawing.Point(5, 28)
        Me.TPanel_P12_01.Name = "TPanel_P12_01"
        Me.TPanel_P12_01.Size = New System.Drawing.Size(378, 281)
        Me.TPanel_P12_01.TabIndex = 181
        '
        'Groupb208
        '
        Me.Groupb208.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb208.BorderColor = System.Drawing.Color.Black
        Me.Groupb208.Controls.Add(Me.Ckb_P12_01)
        Me.Groupb208.Controls.Add(Me.Label190)
        Me.Groupb208.Controls.Add(Me.TPanel_P12_01_01)
        Me.Groupb208.Controls.Add(Me.TPanel_P12_01_02)
        Me.Groupb208.Controls.Add(Me.Ckb_P12_02)
        Me.Groupb208.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb208.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb208.Name = "Groupb208"
        Me.Groupb208.Size = New System.Drawing.Size(380, 290)
        Me.Groupb208.TabIndex = 166
        Me.Groupb208.TabStop = False
        Me.Groupb208.Text = Nothing
        '
        'Ckb_P12_01
        '
        Me.Ckb_P12_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ckb_P12_01.Location = New System.Drawing.Point(16, 30)
        Me.Ckb_P12_01.Name = "Ckb_P12_01"
        Me.Ckb_P12_01.Size = New System.Drawing.Size(336, 22)
        Me.Ckb_P12_01.TabIndex = 88
        Me.Ckb_P12_01.Tag = "1"
        Me.Ckb_P12_01.Text = "Cubierta/s plana"
        '
        'Label190
        '
        Me.Label190.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label190.Location = New System.Drawing.Point(8, 12)
        Me.Label190.Name = "Label190"
        Me.Label190.Size = New System.Drawing.Size(330, 16)
        Me.Label190.TabIndex = 73
        Me.Label190.Text = "¿Qué tipo de cubierta/s existe o existen?"
        '
        'TPanel_P12_01_01
        '
        Me.TPanel_P12_01_01.Alto_fijo = 121
        Me.TPanel_P12_01_01.Ancho_fijo = 359
        Me.TPanel_P12_01_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P12_01_01.Controls.Add(Me.Groupb210)
        Me.TPanel_P12_01_01.DATO10 = Nothing
        Me.TPanel_P12_01_01.DATO11 = Nothing
        Me.TPanel_P12_01_01.DATO11a = Nothing
        Me.TPanel_P12_01_01.DATO12 = Nothing
        Me.TPanel_P12_01_01.DATO3 = Nothing
        Me.TPanel_P12_01_01.DATO8 = Nothing
        Me.TPanel_P12_01_01.DATO9 = Nothing
        Me.TPanel_P12_01_01.Location = New System.Drawing.Point(18, 52)
        Me.TPanel_P12_01_01.Name = "TPanel_P12_01_01"
        Me.TPanel_P12_01_01.Size = New System.Drawing.Size(359, 121)
        Me.TPanel_P12_01_01.TabIndex = 150
        Me.TPanel_P12_01_01.Visible = False
        '
        'Groupb210
        '
        Me.Groupb210.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb210.BorderColor = System.Drawing.Color.Black
        Me.Groupb210.Controls.Add(Me.TPanel_P12_01_01_01)
        Me.Groupb210.Controls.Add(Me.Label192)
        Me.Groupb210.Controls.Add(Me.Radio_P12_01_Si)
        Me.Groupb210.Controls.Add(Me.Radio_P12_01_No)
        Me.Groupb210.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb210.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb210.Name = "Groupb210"
        Me.Groupb210.Size = New System.Drawing.Size(360, 130)
        Me.Groupb210.TabIndex = 166
        Me.Groupb210.TabStop = False
        Me.Groupb210.Text = Nothing
        '
        'TPanel_P12_01_01_01
        '
        Me.TPanel_P12_01_01_01.Alto_fijo = 61
        Me.TPanel_P12_01_01_01.Ancho_fijo = 339
        Me.TPanel_P12_01_01_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P12_01_01_01.Controls.Add(Me.Groupb212)
        Me.TPanel_P12_01_01_01.DATO10 = Nothing
        Me.TPanel_P12_01_01_01.DATO11 = Nothing
        Me.TPanel_P12_01_01_01.DATO11a = Nothing
        Me.TPanel_P12_01_01_01.DATO12 = Nothing
        Me.TPanel_P12_01_01_01.DATO3 = Nothing
        Me.TPanel_P12_01_01_01.DATO8 = Nothing
        Me.TPanel_P12_01_01_01.DATO9 = Nothing
        Me.TPanel_P12_01_01_01.Location = New System.Drawing.Point(18, 66)
        Me.TPanel_P12_01_01_01.Name = "TPanel_P12_01_01_01"
        Me.TPanel_P12_01_01_01.Size = New System.Drawing.Size(339, 61)
        Me.TPanel_P12_01_01_01.TabIndex = 151
        Me.TPanel_P12_01_01_01.Visible = False
        '
        'Groupb212
        '
        Me.Groupb212.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb212.BorderColor = System.Drawing.Color.Black
    End Sub

End Class
