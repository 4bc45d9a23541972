Partial Public Class Form_Codigo_Tecnico_DB_HS
    Inherits formulario_resx.form_resx

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart29()
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_Codigo_Tecnico_DB_HS))
		Me.Groupb328.Controls.Add(Me.TPanel_P26_01)
		Me.Groupb328.Controls.Add(Me.TPanel_P26_04)
		Me.Groupb328.Controls.Add(Me.TPanel_P26_02)
		Me.Groupb328.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Groupb328.Location = New System.Drawing.Point(4, 22)
		Me.Groupb328.Name = "Groupb328"
		Me.Groupb328.Size = New System.Drawing.Size(792, 404)
		Me.Groupb328.TabIndex = 144
		Me.Groupb328.TabStop = False
		Me.Groupb328.Text = "Cubiertas planas (artículo 2.4.4.1)"
		'
		'TPanel_P26_03
		'
		Me.TPanel_P26_03.Alto_fijo = 247
		Me.TPanel_P26_03.Ancho_fijo = 378
		Me.TPanel_P26_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
		Me.TPanel_P26_03.Controls.Add(Me.Groupb323)
		Me.TPanel_P26_03.DATO10 = Nothing
		Me.TPanel_P26_03.DATO11 = Nothing
		Me.TPanel_P26_03.DATO11a = Nothing
		Me.TPanel_P26_03.DATO12 = Nothing
		Me.TPanel_P26_03.DATO3 = Nothing
		Me.TPanel_P26_03.DATO8 = Nothing
		Me.TPanel_P26_03.DATO9 = Nothing
		Me.TPanel_P26_03.Location = New System.Drawing.Point(409, 28)
		Me.TPanel_P26_03.Name = "TPanel_P26_03"
		Me.TPanel_P26_03.Size = New System.Drawing.Size(378, 247)
		Me.TPanel_P26_03.TabIndex = 176
		Me.TPanel_P26_03.Visible = False
		'
		'Groupb323
		'
		Me.Groupb323.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
		Me.Groupb323.BorderColor = System.Drawing.Color.Black
		Me.Groupb323.Controls.Add(Me.Label319)
		Me.Groupb323.Controls.Add(Me.Control_advertencia_P26_03)
		Me.Groupb323.Controls.Add(Me.Label331)
		Me.Groupb323.Controls.Add(Me.Label332)
		Me.Groupb323.Controls.Add(Me.Label334)
		Me.Groupb323.Controls.Add(Me.Label335)
		Me.Groupb323.Controls.Add(Me.Label336)
		Me.Groupb323.Controls.Add(Me.Label338)
		Me.Groupb323.Controls.Add(Me.Label339)
		Me.Groupb323.Controls.Add(Me.Radio_P26_03_Si)
		Me.Groupb323.Controls.Add(Me.Radio_P26_03_No)
		Me.Groupb323.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Groupb323.Location = New System.Drawing.Point(-1, -8)
		Me.Groupb323.Name = "Groupb323"
		Me.Groupb323.Size = New System.Drawing.Size(380, 256)
		Me.Groupb323.TabIndex = 166
		Me.Groupb323.TabStop = False
		Me.Groupb323.Text = Nothing
		'
		'Label319
		'
		Me.Label319.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label319.Location = New System.Drawing.Point(12, 50)
		Me.Label319.Name = "Label319"
		Me.Label319.Size = New System.Drawing.Size(352, 44)
		Me.Label319.TabIndex = 95
		Me.Label319.Text = "Las  juntas deben afectarán a las piezas, al mortero de agarre y a la capa de ase" & _
			"nto del solado y se dispondrán de la siguiente forma:"
		'
		'Control_advertencia_P26_03
		'
		Me.Control_advertencia_P26_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
		Me.Control_advertencia_P26_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
		Me.Control_advertencia_P26_03.Cursor = System.Windows.Forms.Cursors.Hand
		Me.Control_advertencia_P26_03.Location = New System.Drawing.Point(350, 226)
		Me.Control_advertencia_P26_03.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones de la pregunta""."
		Me.Control_advertencia_P26_03.Name = "Control_advertencia_P26_03"
		Me.Control_advertencia_P26_03.Size = New System.Drawing.Size(25, 25)
		Me.Control_advertencia_P26_03.TabIndex = 87
		Me.Control_advertencia_P26_03.Visible = False
		'
		'Label331
		'
		Me.Label331.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label331.Location = New System.Drawing.Point(30, 166)
		Me.Label331.Name = "Label331"
		Me.Label331.Size = New System.Drawing.Size(330, 46)
		Me.Label331.TabIndex = 79
		Me.Label331.Text = "en cuadrícula, situadas a 5 m como máximo en cubiertas no ventiladas y a 7,5 m co" & _
			"mo máximo en cubiertas ventiladas, de forma que las dimensiones de los paños ent" & _
			"re las juntas guarden como máximo la relación 1:1,5."
		'
		'Label332
		'
		Me.Label332.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label332.Location = New System.Drawing.Point(12, 166)
		Me.Label332.Name = "Label332"
		Me.Label332.Size = New System.Drawing.Size(18, 16)
		Me.Label332.TabIndex = 78
		Me.Label332.Text = "c)"
		'
		'Label334
		'
		Me.Label334.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label334.Location = New System.Drawing.Point(30, 118)
		Me.Label334.Name = "Label334"
		Me.Label334.Size = New System.Drawing.Size(330, 44)
		Me.Label334.TabIndex = 77
		Me.Label334.Text = "en el perímetro exterior e interior de la cubierta y en los encuentros con parame" & _
			"ntos verticales y elementos pasantes;"
		'
		'Label335
		'
		Me.Label335.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label335.Location = New System.Drawing.Point(12, 118)
		Me.Label335.Name = "Label335"
		Me.Label335.Size = New System.Drawing.Size(18, 16)
		Me.Label335.TabIndex = 76
		Me.Label335.Text = "b)"
		'
		'Label336
		'
		Me.Label336.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label336.Location = New System.Drawing.Point(30, 98)
		Me.Label336.Name = "Label336"
		Me.Label336.Size = New System.Drawing.Size(330, 16)
		Me.Label336.TabIndex = 75
		Me.Label336.Text = "coincidiendo con las juntas de la cubierta;"
		'
		'Label338
		'
		Me.Label338.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label338.Location = New System.Drawing.Point(12, 98)
		Me.Label338.Name = "Label338"
		Me.Label338.Size = New System.Drawing.Size(18, 16)
		Me.Label338.TabIndex = 74
		Me.Label338.Text = "a)"
		'
		'Label339
		'
		Me.Label339.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label339.Location = New System.Drawing.Point(8, 12)
		Me.Label339.Name = "Label339"
		Me.Label339.Size = New System.Drawing.Size(338, 30)
		Me.Label339.TabIndex = 73
		Me.Label339.Text = "¿En el solado, utilizado como capa de protección se dispondrán juntas de dilatac" & _
			"ión con estas características?"
		'
		'Radio_P26_03_Si
		'
		Me.Radio_P26_03_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
		Me.Radio_P26_03_Si.ButtonColor = System.Drawing.SystemColors.Control
		Me.Radio_P26_03_Si.Checked = True
		Me.Radio_P26_03_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.Radio_P26_03_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Radio_P26_03_Si.Location = New System.Drawing.Point(18, 216)
		Me.Radio_P26_03_Si.Name = "Radio_P26_03_Si"
		Me.Radio_P26_03_Si.Size = New System.Drawing.Size(305, 19)
		Me.Radio_P26_03_Si.TabIndex = 0
		Me.Radio_P26_03_Si.TabStop = True
		Me.Radio_P26_03_Si.Tag = "1"
		Me.Radio_P26_03_Si.Text = "Si"
		'
		'Radio_P26_03_No
		'
		Me.Radio_P26_03_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
		Me.Radio_P26_03_No.ButtonColor = System.Drawing.SystemColors.Control
		Me.Radio_P26_03_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.Radio_P26_03_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Radio_P26_03_No.Location = New System.Drawing.Point(18, 232)
		Me.Radio_P26_03_No.Name = "Radio_P26_03_No"
		Me.Radio_P26_03_No.sAdvertencia = "Control_advertencia_P26_03"
		Me.Radio_P26_03_No.Size = New System.Drawing.Size(305, 19)
		Me.Radio_P26_03_No.TabIndex = 1
		Me.Radio_P26_03_No.Tag = "2"
		Me.Radio_P26_03_No.Text = "No"
		'
		'TPanel_P26_01
		'
		Me.TPanel_P26_01.Alto_fijo = 247
		Me.TPanel_P26_01.Ancho_fijo = 378
		Me.TPanel_P26_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
		Me.TPanel_P26_01.Controls.Add(Me.Groupb330)
		Me.TPanel_P26_01.DATO10 = Nothing
		Me.TPanel_P26_01.DATO11 = Nothing
		Me.TPanel_P26_01.DATO11a = Nothing
		Me.TPanel_P26_01.DATO12 = Nothing
		Me.TPanel_P26_01.DATO3 = Nothing
		Me.TPanel_P26_01.DATO8 = Nothing
		Me.TPanel_P26_01.DATO9 = Nothing
		Me.TPanel_P26_01.Location = New System.Drawing.Point(5, 28)
		Me.TPanel_P26_01.Name = "TPanel_P26_01"
		Me.TPanel_P26_01.Size = New System.Drawing.Size(378, 247)
		Me.TPanel_P26_01.TabIndex = 175
		'
		'Groupb330
		'
		Me.Groupb330.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
		Me.Groupb330.BorderColor = System.Drawing.Color.Black
		Me.Groupb330.Controls.Add(Me.TPanel_P26_01_01)
		Me.Groupb330.Controls.Add(Me.Radio_P26_01_Si)
		Me.Groupb330.Controls.Add(Me.Radio_P26_01_No)
		Me.Groupb330.Controls.Add(Me.Label325)
		Me.Groupb330.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Groupb330.Location = New System.Drawing.Point(-1, -8)
		Me.Groupb330.Name = "Groupb330"
		Me.Groupb330.Size = New System.Drawing.Size(380, 256)
		Me.Groupb330.TabIndex = 166
		Me.Groupb330.TabStop = False
		Me.Groupb330.Text = Nothing
		'
		'TPanel_P26_01_01
		'
		Me.TPanel_P26_01_01.Alto_fijo = 105
		Me.TPanel_P26_01_01.Ancho_fijo = 358
		Me.TPanel_P26_01_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
		Me.TPanel_P26_01_01.Controls.Add(Me.Groupb331)
		Me.TPanel_P26_01_01.DATO10 = Nothing
		Me.TPanel_P26_01_01.DATO11 = Nothing
		Me.TPanel_P26_01_01.DATO11a = Nothing
		Me.TPanel_P26_01_01.DATO12 = Nothing
		Me.TPanel_P26_01_01.DATO3 = Nothing
		Me.TPanel_P26_01_01.DATO8 = Nothing
		Me.TPanel_P26_01_01.DATO9 = Nothing
		Me.TPanel_P26_01_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TPanel_P26_01_01.Location = New System.Drawing.Point(18, 82)
		Me.TPanel_P26_01_01.Name = "TPanel_P26_01_01"
		Me.TPanel_P26_01_01.Size = New System.Drawing.Size(358, 105)
		Me.TPanel_P26_01_01.TabIndex = 171
		Me.TPanel_P26_01_01.Visible = False
		'
		'Groupb331
		'
		Me.Groupb331.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
		Me.Groupb331.BorderColor = System.Drawing.Color.Black
		Me.Groupb331.Controls.Add(Me.Control_advertencia_P26_01)
		Me.Groupb331.Controls.Add(Me.Label324)
		Me.Groupb331.Controls.Add(Me.Radio_P26_01_Si_01_Si)
		Me.Groupb331.Controls.Add(Me.Radio_P26_01_Si_01_No)
		Me.Groupb331.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Groupb331.Location = New System.Drawing.Point(-1, -8)
		Me.Groupb331.Name = "Groupb331"
		Me.Groupb331.Size = New System.Drawing.Size(360, 114)
		Me.Groupb331.TabIndex = 166
		Me.Groupb331.TabStop = False
		Me.Groupb331.Text = Nothing
		'
		'Control_advertencia_P26_01
		'
		Me.Control_advertencia_P26_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
		Me.Control_advertencia_P26_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
		Me.Control_advertencia_P26_01.Cursor = System.Windows.Forms.Cursors.Hand
		Me.Control_advertencia_P26_01.Location = New System.Drawing.Point(330, 84)
		Me.Control_advertencia_P26_01.mensaxe = "ADVERTENCIA: ""Deben respetarse las condiciones""."
		Me.Control_advertencia_P26_01.Name = "Control_advertencia_P26_01"
		Me.Control_advertencia_P26_01.Size = New System.Drawing.Size(25, 25)
		Me.Control_advertencia_P26_01.TabIndex = 87
		Me.Control_advertencia_P26_01.Visible = False
		'
		'Label324
		'
		Me.Label324.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label324.Location = New System.Drawing.Point(8, 12)
		Me.Label324.Name = "Label324"
		Me.Label324.Size = New System.Drawing.Size(332, 58)
		Me.Label324.TabIndex = 73
		Me.Label324.Text = "¿En los encuentros de las juntas de dilatación con un paramento vertical o una j" & _
			"unta estructural se dispondrá la junta de dilatación coincidiendo con ellos? (ap" & _
			"artado 2.4.4.1.1)"
		'
		'Radio_P26_01_Si_01_Si
		'
		Me.Radio_P26_01_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
		Me.Radio_P26_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
		Me.Radio_P26_01_Si_01_Si.Checked = True
		Me.Radio_P26_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.Radio_P26_01_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Radio_P26_01_Si_01_Si.Location = New System.Drawing.Point(16, 74)
		Me.Radio_P26_01_Si_01_Si.Name = "Radio_P26_01_Si_01_Si"
		Me.Radio_P26_01_Si_01_Si.Size = New System.Drawing.Size(305, 19)
		Me.Radio_P26_01_Si_01_Si.TabIndex = 0
		Me.Radio_P26_01_Si_01_Si.TabStop = True
		Me.Radio_P26_01_Si_01_Si.Tag = "1"
		Me.Radio_P26_01_Si_01_Si.Text = "Si"
		'
		'Radio_P26_01_Si_01_No
		'
		Me.Radio_P26_01_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
		Me.Radio_P26_01_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
		Me.Radio_P26_01_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.Radio_P26_01_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Radio_P26_01_Si_01_No.Location = New System.Drawing.Point(16, 90)
		Me.Radio_P26_01_Si_01_No.Name = "Radio_P26_01_Si_01_No"
		Me.Radio_P26_01_Si_01_No.sAdvertencia = "Control_advertencia_P26_01"
		Me.Radio_P26_01_Si_01_No.Size = New System.Drawing.Size(305, 19)
		Me.Radio_P26_01_Si_01_No.TabIndex = 1
		Me.Radio_P26_01_Si_01_No.Tag = "2"
		Me.Radio_P26_01_Si_01_No.Text = "No"
		'
		'Radio_P26_01_Si
		'
		Me.Radio_P26_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
		Me.Radio_P26_01_Si.ButtonColor = System.Drawing.SystemColors.Control
		Me.Radio_P26_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.Radio_P26_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Radio_P26_01_Si.Location = New System.Drawing.Point(16, 60)
		Me.Radio_P26_01_Si.Name = "Radio_P26_01_Si"
		Me.Radio_P26_01_Si.Size = New System.Drawing.Size(305, 19)
		Me.Radio_P26_01_Si.sPanel = "TPanel_P26_01_01"
		Me.Radio_P26_01_Si.TabIndex = 0
		Me.Radio_P26_01_Si.Tag = "1"
		Me.Radio_P26_01_Si.Text = "Si"
		'
		'Radio_P26_01_No
		'
		Me.Radio_P26_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
		Me.Radio_P26_01_No.ButtonColor = System.Drawing.SystemColors.Control
		Me.Radio_P26_01_No.Checked = True
		Me.Radio_P26_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.Radio_P26_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Radio_P26_01_No.Location = New System.Drawing.Point(16, 232)
		Me.Radio_P26_01_No.Name = "Radio_P26_01_No"
		Me.Radio_P26_01_No.Size = New System.Drawing.Size(305, 19)
		Me.Radio_P26_01_No.TabIndex = 1
		Me.Radio_P26_01_No.TabStop = True
		Me.Radio_P26_01_No.Tag = "2"
		Me.Radio_P26_01_No.Text = "No"
		'
		'Label325
		'
		Me.Label325.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label325.Location = New System.Drawing.Point(8, 12)
		Me.Label325.Name = "Label325"
		Me.Label325.Size = New System.Drawing.Size(342, 44)
		Me.Label325.TabIndex = 73
		Me.Label325.Text = "¿En las cubiertas planas existe algún encuentro de las juntas de dilatación con u" & _
			"n paramento vertical o una junta estructural? (apartado 2.4.4.1.1)"
		'
		'TPanel_P26_04
		'
		Me.TPanel_P26_04.Alto_fijo = 107
		Me.TPanel_P26_04.Ancho_fijo = 378
		Me.TPanel_P26_04.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
		Me.TPanel_P26_04.Controls.Add(Me.Groupb332)
		Me.TPanel_P26_04.DATO10 = Nothing
		Me.TPanel_P26_04.DATO11 = Nothing
		Me.TPanel_P26_04.DATO11a = Nothing
		Me.TPanel_P26_04.DATO12 = Nothing
		Me.TPanel_P26_04.DATO3 = Nothing
		Me.TPanel_P26_04.DATO8 = Nothing
		Me.TPanel_P26_04.DATO9 = Nothing
		Me.TPanel_P26_04.Location = New System.Drawing.Point(409, 280)
		Me.TPanel_P26_04.Name = "TPanel_P26_04"
		Me.TPanel_P26_04.Size = New System.Drawing.Size(378, 107)
		Me.TPanel_P26_04.TabIndex = 157
		'
		'Groupb332
		'
		Me.Groupb332.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
		Me.Groupb332.BorderColor = System.Drawing.Color.Black
		Me.Groupb332.Controls.Add(Me.Control_advertencia_P26_04)
		Me.Groupb332.Controls.Add(Me.Label326)
		Me.Groupb332.Controls.Add(Me.Radio_P26_04_Si)
		Me.Groupb332.Controls.Add(Me.Radio_P26_04_No)
		Me.Groupb332.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Groupb332.Location = New System.Drawing.Point(-1, -8)
		Me.Groupb332.Name = "Groupb332"
		Me.Groupb332.Size = New System.Drawing.Size(380, 116)
		Me.Groupb332.TabIndex = 166
		Me.Groupb332.TabStop = False
		Me.Groupb332.Text = Nothing
		'
		'Control_advertencia_P26_04
		'
		Me.Control_advertencia_P26_04.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
		Me.Control_advertencia_P26_04.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
		Me.Control_advertencia_P26_04.Cursor = System.Windows.Forms.Cursors.Hand
		Me.Control_advertencia_P26_04.Location = New System.Drawing.Point(350, 86)
		Me.Control_advertencia_P26_04.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones""."
		Me.Control_advertencia_P26_04.Name = "Control_advertencia_P26_04"
		Me.Control_advertencia_P26_04.Size = New System.Drawing.Size(25, 25)
		Me.Control_advertencia_P26_04.TabIndex = 87
		Me.Control_advertencia_P26_04.Visible = False
		'
		'Label326
		'
		Me.Label326.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label326.Location = New System.Drawing.Point(8, 12)
		Me.Label326.Name = "Label326"
		Me.Label326.Size = New System.Drawing.Size(342, 60)
		Me.Label326.TabIndex = 73
		Me.Label326.Text = "¿En las juntas se colocará un sellante dispuesto sobre un relleno introducido en " & _
			"su interior que quedará enrasado con la superficie de la capa de protección de l" & _
			"a cubierta? (apartado 2.4.4.1.1.3)"
		'
		'Radio_P26_04_Si
		'
		Me.Radio_P26_04_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
		Me.Radio_P26_04_Si.ButtonColor = System.Drawing.SystemColors.Control
		Me.Radio_P26_04_Si.Checked = True
		Me.Radio_P26_04_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.Radio_P26_04_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Radio_P26_04_Si.Location = New System.Drawing.Point(16, 76)
		Me.Radio_P26_04_Si.Name = "Radio_P26_04_Si"
		Me.Radio_P26_04_Si.Size = New System.Drawing.Size(305, 19)
		Me.Radio_P26_04_Si.TabIndex = 0
		Me.Radio_P26_04_Si.TabStop = True
		Me.Radio_P26_04_Si.Tag = "1"
		Me.Radio_P26_04_Si.Text = "Si"
		'
		'Radio_P26_04_No
		'
		Me.Radio_P26_04_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
		Me.Radio_P26_04_No.ButtonColor = System.Drawing.SystemColors.Control
		Me.Radio_P26_04_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.Radio_P26_04_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Radio_P26_04_No.Location = New System.Drawing.Point(16, 92)
		Me.Radio_P26_04_No.Name = "Radio_P26_04_No"
		Me.Radio_P26_04_No.sAdvertencia = "Control_advertencia_P26_04"
		Me.Radio_P26_04_No.Size = New System.Drawing.Size(305, 19)
		Me.Radio_P26_04_No.TabIndex = 1
		Me.Radio_P26_04_No.Tag = "2"
		Me.Radio_P26_04_No.Text = "No"
		'
		'TPanel_P26_02
		'
		Me.TPanel_P26_02.Alto_fijo = 107
		Me.TPanel_P26_02.Ancho_fijo = 378
		Me.TPanel_P26_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
		Me.TPanel_P26_02.Controls.Add(Me.Groupb333)
		Me.TPanel_P26_02.DATO10 = Nothing
		Me.TPanel_P26_02.DATO11 = Nothing
		Me.TPanel_P26_02.DATO11a = Nothing
		Me.TPanel_P26_02.DATO12 = Nothing
		Me.TPanel_P26_02.DATO3 = Nothing
		Me.TPanel_P26_02.DATO8 = Nothing
		Me.TPanel_P26_02.DATO9 = Nothing
		Me.TPanel_P26_02.Location = New System.Drawing.Point(5, 280)
		Me.TPanel_P26_02.Name = "TPanel_P26_02"
		Me.TPanel_P26_02.Size = New System.Drawing.Size(378, 107)
		Me.TPanel_P26_02.TabIndex = 156
		'
		'Groupb333
		'
		Me.Groupb333.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
		Me.Groupb333.BorderColor = System.Drawing.Color.Black
		Me.Groupb333.Controls.Add(Me.Control_advertencia_P26_02)
		Me.Groupb333.Controls.Add(Me.Label327)
		Me.Groupb333.Controls.Add(Me.Radio_P26_02_Si)
		Me.Groupb333.Controls.Add(Me.Radio_P26_02_No)
		Me.Groupb333.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Groupb333.Location = New System.Drawing.Point(-1, -8)
		Me.Groupb333.Name = "Groupb333"
		Me.Groupb333.Size = New System.Drawing.Size(380, 116)
		Me.Groupb333.TabIndex = 166
		Me.Groupb333.TabStop = False
		Me.Groupb333.Text = Nothing
		'
		'Control_advertencia_P26_02
		'
		Me.Control_advertencia_P26_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
		Me.Control_advertencia_P26_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
		Me.Control_advertencia_P26_02.Cursor = System.Windows.Forms.Cursors.Hand
		Me.Control_advertencia_P26_02.Location = New System.Drawing.Point(350, 86)
		Me.Control_advertencia_P26_02.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones""."
		Me.Control_advertencia_P26_02.Name = "Control_advertencia_P26_02"
		Me.Control_advertencia_P26_02.Size = New System.Drawing.Size(25, 25)
		Me.Control_advertencia_P26_02.TabIndex = 87
		Me.Control_advertencia_P26_02.Visible = False
		'
		'Label327
		'
		Me.Label327.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label327.Location = New System.Drawing.Point(8, 12)
		Me.Label327.Name = "Label327"
		Me.Label327.Size = New System.Drawing.Size(342, 60)
		Me.Label327.TabIndex = 73
		Me.Label327.Text = "¿Los bordes de las juntas de dilatación serán romos, con un ángulo de 45º aproxim" & _
			"adamente, y la anchura de la junta será mayor que 3 cm? (apartado 2.4.4.1.1)"
		'
		'Radio_P26_02_Si
		'
		Me.Radio_P26_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
		Me.Radio_P26_02_Si.ButtonColor = System.Drawing.SystemColors.Control
		Me.Radio_P26_02_Si.Checked = True
		Me.Radio_P26_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.Radio_P26_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Radio_P26_02_Si.Location = New System.Drawing.Point(16, 76)
		Me.Radio_P26_02_Si.Name = "Radio_P26_02_Si"
		Me.Radio_P26_02_Si.Size = New System.Drawing.Size(305, 19)
		Me.Radio_P26_02_Si.TabIndex = 0
		Me.Radio_P26_02_Si.TabStop = True
		Me.Radio_P26_02_Si.Tag = "1"
		Me.Radio_P26_02_Si.Text = "Si"
		'
		'Radio_P26_02_No
		'
		Me.Radio_P26_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
		Me.Radio_P26_02_No.ButtonColor = System.Drawing.SystemColors.Control
		Me.Radio_P26_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.Radio_P26_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Radio_P26_02_No.Location = New System.Drawing.Point(16, 92)
		Me.Radio_P26_02_No.Name = "Radio_P26_02_No"
		Me.Radio_P26_02_No.sAdvertencia = "Control_advertencia_P26_02"
		Me.Radio_P26_02_No.Size = New System.Drawing.Size(305, 19)
		Me.Radio_P26_02_No.TabIndex = 1
		Me.Radio_P26_02_No.Tag = "2"
		Me.Radio_P26_02_No.Text = "No"
		'
		'Panel_DB_HS_27
		'
		Me.Panel_DB_HS_27.BackColor = System.Drawing.Color.White
		Me.Panel_DB_HS_27.Controls.Add(Me.Label320)
		Me.Panel_DB_HS_27.Controls.Add(Me.Groupb324)
		Me.Panel_DB_HS_27.Font = New System.Drawing.Font("Tahoma", 10.0!)
		Me.Panel_DB_HS_27.Location = New System.Drawing.Point(8, 32)
		Me.Panel_DB_HS_27.Name = "Panel_DB_HS_27"
		Me.Panel_DB_HS_27.Size = New System.Drawing.Size(817, 520)
		Me.Panel_DB_HS_27.TabIndex = 456
		'
		'Label320
		'
		Me.Label320.BackColor = System.Drawing.Color.White
		Me.Label320.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label320.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label320.ForeColor = System.Drawing.Color.Black
		Me.Label320.Location = New System.Drawing.Point(5, 8)
		Me.Label320.Name = "Label320"
		Me.Label320.Size = New System.Drawing.Size(807, 40)
		Me.Label320.TabIndex = 128
		Me.Label320.Text = "Diseño (artículo 2). Sección HS 1 Protección frente a la humedad"
		Me.Label320.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Groupb324
		'
		Me.Groupb324.BackColor = System.Drawing.Color.White
		Me.Groupb324.BorderColor = System.Drawing.Color.Black
		Me.Groupb324.Controls.Add(Me.Groupb329)
		Me.Groupb324.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Groupb324.Location = New System.Drawing.Point(4, 60)
		Me.Groupb324.Name = "Groupb324"
		Me.Groupb324.Size = New System.Drawing.Size(809, 456)
		Me.Groupb324.TabIndex = 139
		Me.Groupb324.TabStop = False
		Me.Groupb324.Text = "Cubiertas (artículo 2.4)"
		'
		'Groupb329
		'
		Me.Groupb329.BackColor = System.Drawing.Color.White
		Me.Groupb329.BorderColor = System.Drawing.Color.Black
		Me.Groupb329.Controls.Add(Me.Groupb334)
		Me.Groupb329.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Groupb329.Location = New System.Drawing.Point(4, 22)
		Me.Groupb329.Name = "Groupb329"
		Me.Groupb329.Size = New System.Drawing.Size(801, 430)
		Me.Groupb329.TabIndex = 142
		Me.Groupb329.TabStop = False
		Me.Groupb329.Text = "Condiciones de los puntos singulares (artículo 2.4.4)"
		'
		'Groupb334
		'
		Me.Groupb334.BorderColor = System.Drawing.Color.Black
		Me.Groupb334.Controls.Add(Me.TPanel_P27_01)
		Me.Groupb334.Controls.Add(Me.TPanel_P27_01_02)
		Me.Groupb334.Controls.Add(Me.TPanel_P27_01_01)
		Me.Groupb334.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Groupb334.Location = New System.Drawing.Point(4, 22)
		Me.Groupb334.Name = "Groupb334"
		Me.Groupb334.Size = New System.Drawing.Size(792, 404)
		Me.Groupb334.TabIndex = 143
		Me.Groupb334.TabStop = False
		Me.Groupb334.Text = "Cubiertas planas (artículo 2.4.4.1)"
		'
		'TPanel_P27_01
		'
		Me.TPanel_P27_01.Alto_fijo = 89
		Me.TPanel_P27_01.Ancho_fijo = 378
		Me.TPanel_P27_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
		Me.TPanel_P27_01.Controls.Add(Me.Groupb336)
		Me.TPanel_P27_01.DATO10 = Nothing
		Me.TPanel_P27_01.DATO11 = Nothing
		Me.TPanel_P27_01.DATO11a = Nothing
		Me.TPanel_P27_01.DATO12 = Nothing
		Me.TPanel_P27_01.DATO3 = Nothing
		Me.TPanel_P27_01.DATO8 = Nothing
		Me.TPanel_P27_01.DATO9 = Nothing
		Me.TPanel_P27_01.Location = New System.Drawing.Point(5, 28)
		Me.TPanel_P27_01.Name = "TPanel_P27_01"
		Me.TPanel_P27_01.Size = New System.Drawing.Size(378, 89)
		Me.TPanel_P27_01.TabIndex = 147
		'
		'Groupb336
		'
		Me.Groupb336.BorderColor = System.Drawing.Color.Black
		Me.Groupb336.Controls.Add(Me.Label328)
		Me.Groupb336.Controls.Add(Me.Radio_P27_01_Si)
		Me.Groupb336.Controls.Add(Me.Radio_P27_01_No)
		Me.Groupb336.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Groupb336.Location = New System.Drawing.Point(-1, -8)
		Me.Groupb336.Name = "Groupb336"
		Me.Groupb336.Size = New System.Drawing.Size(380, 98)
		Me.Groupb336.TabIndex = 136
		Me.Groupb336.TabStop = False
		Me.Groupb336.Text = Nothing
		'
		'Label328
		'
		Me.Label328.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label328.Location = New System.Drawing.Point(8, 12)
		Me.Label328.Name = "Label328"
		Me.Label328.Size = New System.Drawing.Size(328, 44)
		Me.Label328.TabIndex = 0
		Me.Label328.Text = "¿En el proyecto existen encuentros de la cubierta con un paramento vertical? (apa" & _
			"rtado 2.4.4.1.2)"
		'
		'Radio_P27_01_Si
		'
		Me.Radio_P27_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
		Me.Radio_P27_01_Si.ButtonColor = System.Drawing.SystemColors.Control
		Me.Radio_P27_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.Radio_P27_01_Si.Location = New System.Drawing.Point(16, 60)
		Me.Radio_P27_01_Si.Name = "Radio_P27_01_Si"
		Me.Radio_P27_01_Si.Size = New System.Drawing.Size(308, 17)
		Me.Radio_P27_01_Si.sPanel = "TPanel_P27_01_01"
		Me.Radio_P27_01_Si.TabIndex = 3
		Me.Radio_P27_01_Si.Tag = "1"
		Me.Radio_P27_01_Si.Text = "Si"
		'
		'Radio_P27_01_No
		'
		Me.Radio_P27_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
		Me.Radio_P27_01_No.ButtonColor = System.Drawing.SystemColors.Control
		Me.Radio_P27_01_No.Checked = True
		Me.Radio_P27_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.Radio_P27_01_No.Location = New System.Drawing.Point(16, 76)
		Me.Radio_P27_01_No.Name = "Radio_P27_01_No"
		Me.Radio_P27_01_No.Size = New System.Drawing.Size(308, 17)
		Me.Radio_P27_01_No.TabIndex = 2
		Me.Radio_P27_01_No.TabStop = True
		Me.Radio_P27_01_No.Tag = "2"
		Me.Radio_P27_01_No.Text = "No"
		'
		'TPanel_P27_01_02
		'
		Me.TPanel_P27_01_02.Alto_fijo = 277
		Me.TPanel_P27_01_02.Ancho_fijo = 782
		Me.TPanel_P27_01_02.BackColor = System.Drawing.Color.White
		Me.TPanel_P27_01_02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.TPanel_P27_01_02.Controls.Add(Me.Ctrl_imagen_P27_01)
		Me.TPanel_P27_01_02.DATO10 = Nothing
		Me.TPanel_P27_01_02.DATO11 = Nothing
		Me.TPanel_P27_01_02.DATO11a = Nothing
		Me.TPanel_P27_01_02.DATO12 = Nothing
		Me.TPanel_P27_01_02.DATO3 = Nothing
		Me.TPanel_P27_01_02.DATO8 = Nothing
		Me.TPanel_P27_01_02.DATO9 = Nothing
		Me.TPanel_P27_01_02.Location = New System.Drawing.Point(5, 122)
		Me.TPanel_P27_01_02.Name = "TPanel_P27_01_02"
		Me.TPanel_P27_01_02.Size = New System.Drawing.Size(782, 277)
		Me.TPanel_P27_01_02.TabIndex = 146
		Me.TPanel_P27_01_02.Visible = False
		'
		'Ctrl_imagen_P27_01
		'
		Me.Ctrl_imagen_P27_01.BordeEstilo = System.Windows.Forms.BorderStyle.None
		Me.Ctrl_imagen_P27_01.Cursor = System.Windows.Forms.Cursors.Hand
		Me.Ctrl_imagen_P27_01.Imagen = CType(resources.GetObject("Ctrl_imagen_P27_01.Imagen"), System.Drawing.Image)
		Me.Ctrl_imagen_P27_01.Location = New System.Drawing.Point(0, 0)
		Me.Ctrl_imagen_P27_01.Modo_de_visualizacion_de_la_imagen = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.Ctrl_imagen_P27_01.Name = "Ctrl_imagen_P27_01"
		Me.Ctrl_imagen_P27_01.Size = New System.Drawing.Size(782, 277)
		Me.Ctrl_imagen_P27_01.TabIndex = 175
		Me.Ctrl_imagen_P27_01.Titulo = "Figura 2.13 Encuentro de la cubierta con un paramento vertical"
		Me.Ctrl_imagen_P27_01.ToolTip_mensaje = "Pulse para ver la imagen"
		'
		'TPanel_P27_01_01
		'
		Me.TPanel_P27_01_01.Alto_fijo = 89
		Me.TPanel_P27_01_01.Ancho_fijo = 378
		Me.TPanel_P27_01_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
		Me.TPanel_P27_01_01.Controls.Add(Me.Groupb335)
		Me.TPanel_P27_01_01.DATO10 = Nothing
		Me.TPanel_P27_01_01.DATO11 = Nothing
		Me.TPanel_P27_01_01.DATO11a = Nothing
		Me.TPanel_P27_01_01.DATO12 = Nothing
		Me.TPanel_P27_01_01.DATO3 = Nothing
		Me.TPanel_P27_01_01.DATO8 = Nothing
		Me.TPanel_P27_01_01.DATO9 = Nothing
		Me.TPanel_P27_01_01.Location = New System.Drawing.Point(409, 28)
		Me.TPanel_P27_01_01.Name = "TPanel_P27_01_01"
		Me.TPanel_P27_01_01.Size = New System.Drawing.Size(378, 89)
		Me.TPanel_P27_01_01.TabIndex = 145
		Me.TPanel_P27_01_01.Visible = False
		'
		'Groupb335
		'
		Me.Groupb335.BorderColor = System.Drawing.Color.Black
		Me.Groupb335.Controls.Add(Me.Control_advertencia_P27_01)
		Me.Groupb335.Controls.Add(Me.Label323)
		Me.Groupb335.Controls.Add(Me.Radio_P27_01_Si_01_Si)
		Me.Groupb335.Controls.Add(Me.Radio_P27_01_Si_01_No)
		Me.Groupb335.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Groupb335.Location = New System.Drawing.Point(-1, -8)
		Me.Groupb335.Name = "Groupb335"
		Me.Groupb335.Size = New System.Drawing.Size(380, 98)
		Me.Groupb335.TabIndex = 136
		Me.Groupb335.TabStop = False
		Me.Groupb335.Text = Nothing
		'
		'Control_advertencia_P27_01
		'
		Me.Control_advertencia_P27_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
		Me.Control_advertencia_P27_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
		Me.Control_advertencia_P27_01.Cursor = System.Windows.Forms.Cursors.Hand
		Me.Control_advertencia_P27_01.Location = New System.Drawing.Point(352, 70)
		Me.Control_advertencia_P27_01.mensaxe = "ADVERTENCIA: ""La impermeabilización debe prolongarse como se indica""."
		Me.Control_advertencia_P27_01.Name = "Control_advertencia_P27_01"
		Me.Control_advertencia_P27_01.Size = New System.Drawing.Size(24, 24)
		Me.Control_advertencia_P27_01.TabIndex = 5
		Me.Control_advertencia_P27_01.Visible = False
		'
		'Label323
		'
		Me.Label323.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label323.Location = New System.Drawing.Point(8, 12)
		Me.Label323.Name = "Label323"
		Me.Label323.Size = New System.Drawing.Size(360, 44)
		Me.Label323.TabIndex = 0
		Me.Label323.Text = "¿La impermeabilización se prolongará por el paramento vertical hasta una altura d" & _
			"e 20 cm como mínimo por encima de la protección de la cubierta (Véase la figura " & _
			"2.13)?"
		'
		'Radio_P27_01_Si_01_Si
		'
		Me.Radio_P27_01_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
		Me.Radio_P27_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
		Me.Radio_P27_01_Si_01_Si.Checked = True
		Me.Radio_P27_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.Radio_P27_01_Si_01_Si.Location = New System.Drawing.Point(16, 60)
		Me.Radio_P27_01_Si_01_Si.Name = "Radio_P27_01_Si_01_Si"
		Me.Radio_P27_01_Si_01_Si.Size = New System.Drawing.Size(308, 17)
		Me.Radio_P27_01_Si_01_Si.TabIndex = 3
		Me.Radio_P27_01_Si_01_Si.TabStop = True
		Me.Radio_P27_01_Si_01_Si.Tag = "1"
		Me.Radio_P27_01_Si_01_Si.Text = "Si"
		'
		'Radio_P27_01_Si_01_No
		'
		Me.Radio_P27_01_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
		Me.Radio_P27_01_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
		Me.Radio_P27_01_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    End Sub
End Class
