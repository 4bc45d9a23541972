Partial Public Class Form_DB_HE
    Inherits formulario_resx.form_resx

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart18()
        '
        'Groupb74
        '
        Me.Groupb74.Location = New System.Drawing.Point(8, 16)
        Me.Groupb74.Name = "Groupb74"
        Me.Groupb74.Size = New System.Drawing.Size(752, 106)
        Me.Groupb74.TabIndex = 123
        Me.Groupb74.TabStop = False
        Me.Groupb74.Text = Nothing
        '
        'Control_advertencia66
        '
        Me.Control_advertencia66.BackColor = System.Drawing.Color.White
        Me.Control_advertencia66.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia66.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia66.Location = New System.Drawing.Point(536, 64)
        Me.Control_advertencia66.mensaxe = "Deben disponerse esos aparatos de medida.  (apartado 3.3.8.1 - HE4)"
        Me.Control_advertencia66.Name = "Control_advertencia66"
        Me.Control_advertencia66.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia66.TabIndex = 180
        Me.Control_advertencia66.Visible = False
        '
        'radio_sistema_medida_inf20_aparatos_no
        '
        Me.radio_sistema_medida_inf20_aparatos_no.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistema_medida_inf20_aparatos_no.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistema_medida_inf20_aparatos_no.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistema_medida_inf20_aparatos_no.Location = New System.Drawing.Point(16, 74)
        Me.radio_sistema_medida_inf20_aparatos_no.Name = "radio_sistema_medida_inf20_aparatos_no"
        Me.radio_sistema_medida_inf20_aparatos_no.sAdvertencia = "Control_advertencia66"
        Me.radio_sistema_medida_inf20_aparatos_no.Size = New System.Drawing.Size(328, 17)
        Me.radio_sistema_medida_inf20_aparatos_no.TabIndex = 0
        Me.radio_sistema_medida_inf20_aparatos_no.Tag = "2"
        Me.radio_sistema_medida_inf20_aparatos_no.Text = "No"
        '
        'radio_sistema_medida_inf20_aparatos_si
        '
        Me.radio_sistema_medida_inf20_aparatos_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistema_medida_inf20_aparatos_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistema_medida_inf20_aparatos_si.Checked = True
        Me.radio_sistema_medida_inf20_aparatos_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistema_medida_inf20_aparatos_si.Location = New System.Drawing.Point(16, 56)
        Me.radio_sistema_medida_inf20_aparatos_si.Name = "radio_sistema_medida_inf20_aparatos_si"
        Me.radio_sistema_medida_inf20_aparatos_si.Size = New System.Drawing.Size(328, 17)
        Me.radio_sistema_medida_inf20_aparatos_si.TabIndex = 1
        Me.radio_sistema_medida_inf20_aparatos_si.TabStop = True
        Me.radio_sistema_medida_inf20_aparatos_si.Tag = "1"
        Me.radio_sistema_medida_inf20_aparatos_si.Text = "Si"
        '
        'Label668
        '
        Me.Label668.Location = New System.Drawing.Point(8, 12)
        Me.Label668.Name = "Label668"
        Me.Label668.Size = New System.Drawing.Size(720, 36)
        Me.Label668.TabIndex = 51
        Me.Label668.Text = "En este caso (en el que la instalación es inferior a 20m2)¿Se dispone al menos de " & _
            "de los aparatos de medida de presión y temperatura que permitan la correcta oper" & _
            "ación? "
        '
        'pnl_HE_Seccion4_29
        '
        Me.pnl_HE_Seccion4_29.Controls.Add(Me.Groupb69)
        Me.pnl_HE_Seccion4_29.Controls.Add(Me.Label661)
        Me.pnl_HE_Seccion4_29.Controls.Add(Me.Groupb68)
        Me.pnl_HE_Seccion4_29.Controls.Add(Me.Label647)
        Me.pnl_HE_Seccion4_29.Controls.Add(Me.Groupb67)
        Me.pnl_HE_Seccion4_29.Controls.Add(Me.Label648)
        Me.pnl_HE_Seccion4_29.Controls.Add(Me.TransPanel121)
        Me.pnl_HE_Seccion4_29.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.pnl_HE_Seccion4_29.Location = New System.Drawing.Point(16, 32)
        Me.pnl_HE_Seccion4_29.Name = "pnl_HE_Seccion4_29"
        Me.pnl_HE_Seccion4_29.Size = New System.Drawing.Size(808, 520)
        Me.pnl_HE_Seccion4_29.TabIndex = 513
        Me.pnl_HE_Seccion4_29.Visible = False
        '
        'Groupb69
        '
        Me.Groupb69.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb69.Controls.Add(Me.radio_sistema_control_aplicaciones_si)
        Me.Groupb69.Controls.Add(Me.radio_sistema_control_aplicaciones_no)
        Me.Groupb69.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb69.Location = New System.Drawing.Point(18, 268)
        Me.Groupb69.Name = "Groupb69"
        Me.Groupb69.Size = New System.Drawing.Size(412, 124)
        Me.Groupb69.TabIndex = 139
        Me.Groupb69.TabStop = False
        Me.Groupb69.Text = "¿Las instalaciones solares tienen varias aplicaciones?"
        '
        'radio_sistema_control_aplicaciones_si
        '
        Me.radio_sistema_control_aplicaciones_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistema_control_aplicaciones_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistema_control_aplicaciones_si.Checked = True
        Me.radio_sistema_control_aplicaciones_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistema_control_aplicaciones_si.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radio_sistema_control_aplicaciones_si.Location = New System.Drawing.Point(16, 80)
        Me.radio_sistema_control_aplicaciones_si.Name = "radio_sistema_control_aplicaciones_si"
        Me.radio_sistema_control_aplicaciones_si.Size = New System.Drawing.Size(284, 20)
        Me.radio_sistema_control_aplicaciones_si.sPanel = "TransPanel121"
        Me.radio_sistema_control_aplicaciones_si.TabIndex = 1
        Me.radio_sistema_control_aplicaciones_si.TabStop = True
        Me.radio_sistema_control_aplicaciones_si.Tag = "1"
        Me.radio_sistema_control_aplicaciones_si.Text = "Si"
        '
        'radio_sistema_control_aplicaciones_no
        '
        Me.radio_sistema_control_aplicaciones_no.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistema_control_aplicaciones_no.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistema_control_aplicaciones_no.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistema_control_aplicaciones_no.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radio_sistema_control_aplicaciones_no.Location = New System.Drawing.Point(16, 96)
        Me.radio_sistema_control_aplicaciones_no.Name = "radio_sistema_control_aplicaciones_no"
        Me.radio_sistema_control_aplicaciones_no.Size = New System.Drawing.Size(284, 20)
        Me.radio_sistema_control_aplicaciones_no.TabIndex = 0
        Me.radio_sistema_control_aplicaciones_no.Tag = "2"
        Me.radio_sistema_control_aplicaciones_no.Text = "No"
        '
        'Label661
        '
        Me.Label661.Location = New System.Drawing.Point(30, 150)
        Me.Label661.Name = "Label661"
        Me.Label661.Size = New System.Drawing.Size(394, 56)
        Me.Label661.TabIndex = 138
        Me.Label661.Text = "¿El sistema de control asegurará que en ningún punto la temperatura del fluido de" & _
            " trabajo descienda por debajo de una temperatura tres grados superior a la de con" & _
            "gelación del fluido?"
        '
        'Groupb68
        '
        Me.Groupb68.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb68.Controls.Add(Me.radio_sistema_control_temp_minima_si)
        Me.Groupb68.Controls.Add(Me.radio_sistema_control_temp_minima_no)
        Me.Groupb68.Controls.Add(Me.Control_advertencia65)
        Me.Groupb68.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb68.Location = New System.Drawing.Point(22, 148)
        Me.Groupb68.Name = "Groupb68"
        Me.Groupb68.Size = New System.Drawing.Size(412, 102)
        Me.Groupb68.TabIndex = 137
        Me.Groupb68.TabStop = False
        Me.Groupb68.Text = Nothing
        '
        'radio_sistema_control_temp_minima_si
        '
        Me.radio_sistema_control_temp_minima_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistema_control_temp_minima_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistema_control_temp_minima_si.Checked = True
        Me.radio_sistema_control_temp_minima_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistema_control_temp_minima_si.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radio_sistema_control_temp_minima_si.Location = New System.Drawing.Point(14, 56)
        Me.radio_sistema_control_temp_minima_si.Name = "radio_sistema_control_temp_minima_si"
        Me.radio_sistema_control_temp_minima_si.Size = New System.Drawing.Size(106, 20)
        Me.radio_sistema_control_temp_minima_si.TabIndex = 1
        Me.radio_sistema_control_temp_minima_si.TabStop = True
        Me.radio_sistema_control_temp_minima_si.Tag = "1"
        Me.radio_sistema_control_temp_minima_si.Text = "Si"
        '
        'radio_sistema_control_temp_minima_no
        '
        Me.radio_sistema_control_temp_minima_no.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistema_control_temp_minima_no.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistema_control_temp_minima_no.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistema_control_temp_minima_no.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radio_sistema_control_temp_minima_no.Location = New System.Drawing.Point(14, 74)
        Me.radio_sistema_control_temp_minima_no.Name = "radio_sistema_control_temp_minima_no"
        Me.radio_sistema_control_temp_minima_no.sAdvertencia = "Control_advertencia65"
        Me.radio_sistema_control_temp_minima_no.Size = New System.Drawing.Size(106, 20)
        Me.radio_sistema_control_temp_minima_no.TabIndex = 0
        Me.radio_sistema_control_temp_minima_no.Tag = "2"
        Me.radio_sistema_control_temp_minima_no.Text = "No"
        '
        'Control_advertencia65
        '
        Me.Control_advertencia65.BackColor = System.Drawing.Color.White
        Me.Control_advertencia65.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia65.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia65.Location = New System.Drawing.Point(324, 64)
        Me.Control_advertencia65.mensaxe = "El sensor debe asegurar ese control.  (apartado 3.3.7.5 - HE4)"
        Me.Control_advertencia65.Name = "Control_advertencia65"
        Me.Control_advertencia65.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia65.TabIndex = 179
        Me.Control_advertencia65.Visible = False
        '
        'Label647
        '
        Me.Label647.Location = New System.Drawing.Point(28, 48)
        Me.Label647.Name = "Label647"
        Me.Label647.Size = New System.Drawing.Size(394, 48)
        Me.Label647.TabIndex = 136
        Me.Label647.Text = "¿ El sistema de control asegurará que en ningún caso se alcancen temperaturas sup" & _
            "eriores a las máximas soportadas por los materiales, componentes y tratamientos " & _
            "de los circuitos?"
        '
        'Groupb67
        '
        Me.Groupb67.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb67.Controls.Add(Me.Control_advertencia64)
        Me.Groupb67.Controls.Add(Me.radio_sistema_control_temp_maxima_si)
        Me.Groupb67.Controls.Add(Me.radio_sistema_control_temp_maxima_no)
        Me.Groupb67.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb67.Location = New System.Drawing.Point(22, 48)
        Me.Groupb67.Name = "Groupb67"
        Me.Groupb67.Size = New System.Drawing.Size(412, 94)
        Me.Groupb67.TabIndex = 134
        Me.Groupb67.TabStop = False
        Me.Groupb67.Text = Nothing
        '
        'Control_advertencia64
        '
        Me.Control_advertencia64.BackColor = System.Drawing.Color.White
        Me.Control_advertencia64.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia64.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia64.Location = New System.Drawing.Point(324, 64)
        Me.Control_advertencia64.mensaxe = "El sensor debe asegurar ese control.  (apartado 3.3.7.4 - HE4)"
        Me.Control_advertencia64.Name = "Control_advertencia64"
        Me.Control_advertencia64.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia64.TabIndex = 178
        Me.Control_advertencia64.Visible = False
        '
        'radio_sistema_control_temp_maxima_si
        '
        Me.radio_sistema_control_temp_maxima_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistema_control_temp_maxima_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistema_control_temp_maxima_si.Checked = True
        Me.radio_sistema_control_temp_maxima_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistema_control_temp_maxima_si.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radio_sistema_control_temp_maxima_si.Location = New System.Drawing.Point(14, 48)
        Me.radio_sistema_control_temp_maxima_si.Name = "radio_sistema_control_temp_maxima_si"
        Me.radio_sistema_control_temp_maxima_si.Size = New System.Drawing.Size(146, 20)
        Me.radio_sistema_control_temp_maxima_si.TabIndex = 1
        Me.radio_sistema_control_temp_maxima_si.TabStop = True
        Me.radio_sistema_control_temp_maxima_si.Tag = "1"
        Me.radio_sistema_control_temp_maxima_si.Text = "Si"
        '
        'radio_sistema_control_temp_maxima_no
        '
        Me.radio_sistema_control_temp_maxima_no.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistema_control_temp_maxima_no.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistema_control_temp_maxima_no.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistema_control_temp_maxima_no.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radio_sistema_control_temp_maxima_no.Location = New System.Drawing.Point(14, 66)
        Me.radio_sistema_control_temp_maxima_no.Name = "radio_sistema_control_temp_maxima_no"
        Me.radio_sistema_control_temp_maxima_no.sAdvertencia = "Control_advertencia64"
        Me.radio_sistema_control_temp_maxima_no.Size = New System.Drawing.Size(146, 20)
        Me.radio_sistema_control_temp_maxima_no.TabIndex = 0
        Me.radio_sistema_control_temp_maxima_no.Tag = "2"
        Me.radio_sistema_control_temp_maxima_no.Text = "No"
        '
        'Label648
        '
        Me.Label648.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label648.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label648.Location = New System.Drawing.Point(16, 8)
        Me.Label648.Name = "Label648"
        Me.Label648.Size = New System.Drawing.Size(780, 28)
        Me.Label648.TabIndex = 121
        Me.Label648.Text = "Sección HE 4. Contribución solar mínima de agua caliente sanitaria. Sistema de co" & _
            "ntrol (continuación)"
        Me.Label648.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TransPanel121
        '
        Me.TransPanel121.Alto_fijo = 210
        Me.TransPanel121.Ancho_fijo = 360
        Me.TransPanel121.Controls.Add(Me.Groupb70)
        Me.TransPanel121.Controls.Add(Me.TransPanel122)
        Me.TransPanel121.DATO10 = Nothing
        Me.TransPanel121.DATO11 = Nothing
        Me.TransPanel121.DATO11a = Nothing
        Me.TransPanel121.DATO12 = Nothing
        Me.TransPanel121.DATO3 = Nothing
        Me.TransPanel121.DATO8 = Nothing
        Me.TransPanel121.DATO9 = Nothing
        Me.TransPanel121.Location = New System.Drawing.Point(438, 276)
        Me.TransPanel121.Name = "TransPanel121"
        Me.TransPanel121.Size = New System.Drawing.Size(360, 210)
        Me.TransPanel121.TabIndex = 141
        '
        'Groupb70
        '
        Me.Groupb70.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb70.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb70.Controls.Add(Me.radio_sistema_control_aplicaciones_sistema_individual_si)
        Me.Groupb70.Controls.Add(Me.radio_sistema_control_aplicaciones_sistema_individual_no)
        Me.Groupb70.Controls.Add(Me.Label662)
        Me.Groupb70.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb70.Location = New System.Drawing.Point(0, -8)
        Me.Groupb70.Name = "Groupb70"
        Me.Groupb70.Size = New System.Drawing.Size(342, 124)
        Me.Groupb70.TabIndex = 140
        Me.Groupb70.TabStop = False
        Me.Groupb70.Text = Nothing
        '
        'radio_sistema_control_aplicaciones_sistema_individual_si
        '
        Me.radio_sistema_control_aplicaciones_sistema_individual_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistema_control_aplicaciones_sistema_individual_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistema_control_aplicaciones_sistema_individual_si.Checked = True
        Me.radio_sistema_control_aplicaciones_sistema_individual_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistema_control_aplicaciones_sistema_individual_si.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radio_sistema_control_aplicaciones_sistema_individual_si.Location = New System.Drawing.Point(16, 80)
        Me.radio_sistema_control_aplicaciones_sistema_individual_si.Name = "radio_sistema_control_aplicaciones_sistema_individual_si"
        Me.radio_sistema_control_aplicaciones_sistema_individual_si.Size = New System.Drawing.Size(284, 20)
        Me.radio_sistema_control_aplicaciones_sistema_individual_si.sPanel = "TransPanel122"
        Me.radio_sistema_control_aplicaciones_sistema_individual_si.TabIndex = 1
        Me.radio_sistema_control_aplicaciones_sistema_individual_si.TabStop = True
        Me.radio_sistema_control_aplicaciones_sistema_individual_si.Tag = "1"
        Me.radio_sistema_control_aplicaciones_sistema_individual_si.Text = "Si"
        '
        'radio_sistema_control_aplicaciones_sistema_individual_no
        '
        Me.radio_sistema_control_aplicaciones_sistema_individual_no.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistema_control_aplicaciones_sistema_individual_no.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistema_control_aplicaciones_sistema_individual_no.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistema_control_aplicaciones_sistema_individual_no.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radio_sistema_control_aplicaciones_sistema_individual_no.Location = New System.Drawing.Point(16, 96)
        Me.radio_sistema_control_aplicaciones_sistema_individual_no.Name = "radio_sistema_control_aplicaciones_sistema_individual_no"
        Me.radio_sistema_control_aplicaciones_sistema_individual_no.Size = New System.Drawing.Size(284, 20)
        Me.radio_sistema_control_aplicaciones_sistema_individual_no.TabIndex = 0
        Me.radio_sistema_control_aplicaciones_sistema_individual_no.Tag = "2"
        Me.radio_sistema_control_aplicaciones_sistema_individual_no.Text = "No"
        '
        'Label662
        '
        Me.Label662.Location = New System.Drawing.Point(8, 16)
        Me.Label662.Name = "Label662"
        Me.Label662.Size = New System.Drawing.Size(328, 64)
        Me.Label662.TabIndex = 141
        Me.Label662.Text = "¿Cada aplicación irá dotada con un sistema individual para seleccionar la puesta " & _
            "en marcha de cada una de ellas, complementado con otro que regule la aportación " & _
            "de energía a la misma.?"
        '
        'TransPanel122
        '
        Me.TransPanel122.Alto_fijo = 86
        Me.TransPanel122.Ancho_fijo = 346
        Me.TransPanel122.Controls.Add(Me.Groupb71)
        Me.TransPanel122.DATO10 = Nothing
        Me.TransPanel122.DATO11 = Nothing
        Me.TransPanel122.DATO11a = Nothing
        Me.TransPanel122.DATO12 = Nothing
        Me.TransPanel122.DATO3 = Nothing
        Me.TransPanel122.DATO8 = Nothing
        Me.TransPanel122.DATO9 = Nothing
        Me.TransPanel122.Location = New System.Drawing.Point(0, 120)
        Me.TransPanel122.Name = "TransPanel122"
        Me.TransPanel122.Size = New System.Drawing.Size(346, 86)
        Me.TransPanel122.TabIndex = 142
        '
        'Groupb71
        '
        Me.Groupb71.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb71.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb71.Controls.Add(Me.combo_sistema_control_varias_aplicaciones)
        Me.Groupb71.Controls.Add(Me.Label663)
        Me.Groupb71.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb71.Location = New System.Drawing.Point(0, -8)
        Me.Groupb71.Name = "Groupb71"
        Me.Groupb71.Size = New System.Drawing.Size(342, 90)
        Me.Groupb71.TabIndex = 140
        Me.Groupb71.TabStop = False
        Me.Groupb71.Text = Nothing
        '
        'combo_sistema_control_varias_aplicaciones
        '
        Me.combo_sistema_control_varias_aplicaciones.BorderColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.combo_sistema_control_varias_aplicaciones.ButtonColor = System.Drawing.SystemColors.Control
        Me.combo_sistema_control_varias_aplicaciones.Items.AddRange(New Object() {"Por control de temperatura actuando sobre una válvula de reparto", "Por control de caudal actuando sobre una válvula de reparto", "Por control de temperatura actuando sobre una válvula de tres vías todo o nada", "Por control de caudal actuando sobre una válvula de tres vías todo o nada", "Por control de temperatura actuando sobre bombas de circulación", "Por control de caudal actuando sobre bombas de circulación", "Por combinación de varios mecanismos"})
        Me.combo_sistema_control_varias_aplicaciones.Location = New System.Drawing.Point(8, 56)
        Me.combo_sistema_control_varias_aplicaciones.Name = "combo_sistema_control_varias_aplicaciones"
        Me.combo_sistema_control_varias_aplicaciones.Size = New System.Drawing.Size(320, 24)
        Me.combo_sistema_control_varias_aplicaciones.TabIndex = 143
        '
        'Label663
        '
        Me.Label663.Location = New System.Drawing.Point(8, 16)
        Me.Label663.Name = "Label663"
        Me.Label663.Size = New System.Drawing.Size(328, 32)
        Me.Label663.TabIndex = 141
        Me.Label663.Text = "¿Cómo se regula la puesta en marcha y la aportación de energía?"
        '
        'pnl_HE_Seccion4_28
        '
        Me.pnl_HE_Seccion4_28.Controls.Add(Me.Groupb65)
        Me.pnl_HE_Seccion4_28.Controls.Add(Me.Label650)
        Me.pnl_HE_Seccion4_28.Controls.Add(Me.TransPanel_he4_tipo_control)
        Me.pnl_HE_Seccion4_28.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.pnl_HE_Seccion4_28.Location = New System.Drawing.Point(16, 32)
        Me.pnl_HE_Seccion4_28.Name = "pnl_HE_Seccion4_28"
        Me.pnl_HE_Seccion4_28.Size = New System.Drawing.Size(808, 520)
        Me.pnl_HE_Seccion4_28.TabIndex = 514
        Me.pnl_HE_Seccion4_28.Visible = False
        '
        'Groupb65
        '
        Me.Groupb65.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb65.Controls.Add(Me.Control_informacion_HE4_sistema_control_tipo_diferencial)
        Me.Groupb65.Controls.Add(Me.radio_sistema_control_diferencial)
        Me.Groupb65.Controls.Add(Me.radio_sistema_control_radiacion)
        Me.Groupb65.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb65.Location = New System.Drawing.Point(20, 42)
        Me.Groupb65.Name = "Groupb65"
        Me.Groupb65.Size = New System.Drawing.Size(350, 450)
        Me.Groupb65.TabIndex = 133
        Me.Groupb65.TabStop = False
        Me.Groupb65.Text = "¿Que tipo de control se utiliza?"
        '
        'Control_informacion_HE4_sistema_control_tipo_diferencial
        '
        Me.Control_informacion_HE4_sistema_control_tipo_diferencial.BackColor = System.Drawing.Color.White
        Me.Control_informacion_HE4_sistema_control_tipo_diferencial.CorDeFondo = System.Drawing.Color.White
        Me.Control_informacion_HE4_sistema_control_tipo_diferencial.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_HE4_sistema_control_tipo_diferencial.Location = New System.Drawing.Point(310, 22)
        Me.Control_informacion_HE4_sistema_control_tipo_diferencial.Name = "Control_informacion_HE4_sistema_control_tipo_diferencial"
        Me.Control_informacion_HE4_sistema_control_tipo_diferencial.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_HE4_sistema_control_tipo_diferencial.TabIndex = 145
        '
        'radio_sistema_control_diferencial
        '
        Me.radio_sistema_control_diferencial.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistema_control_diferencial.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistema_control_diferencial.Checked = True
        Me.radio_sistema_control_diferencial.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistema_control_diferencial.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radio_sistema_control_diferencial.Location = New System.Drawing.Point(18, 24)
        Me.radio_sistema_control_diferencial.Name = "radio_sistema_control_diferencial"
        Me.radio_sistema_control_diferencial.Size = New System.Drawing.Size(284, 20)
        Me.radio_sistema_control_diferencial.sPanel = "TransPanel_he4_tipo_control"
        Me.radio_sistema_control_diferencial.TabIndex = 1
        Me.radio_sistema_control_diferencial.TabStop = True
        Me.radio_sistema_control_diferencial.Tag = "1"
        Me.radio_sistema_control_diferencial.Text = "De tipo diferencial"
        '
        'radio_sistema_control_radiacion
        '
        Me.radio_sistema_control_radiacion.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistema_control_radiacion.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistema_control_radiacion.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistema_control_radiacion.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radio_sistema_control_radiacion.Location = New System.Drawing.Point(18, 48)
        Me.radio_sistema_control_radiacion.Name = "radio_sistema_control_radiacion"
        Me.radio_sistema_control_radiacion.Size = New System.Drawing.Size(284, 36)
        Me.radio_sistema_control_radiacion.TabIndex = 0
        Me.radio_sistema_control_radiacion.Tag = "2"
        Me.radio_sistema_control_radiacion.Text = "Sistemas de control accionados en función de la radiación solar"
        '
        'Label650
        '
        Me.Label650.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label650.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label650.Location = New System.Drawing.Point(16, 8)
        Me.Label650.Name = "Label650"
        Me.Label650.Size = New System.Drawing.Size(780, 28)
        Me.Label650.TabIndex = 121
        Me.Label650.Text = "Sección HE 4. Contribución solar mínima de agua caliente sanitaria. Sistema de co" & _
            "ntrol"
        Me.Label650.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TransPanel_he4_tipo_control
        '
        Me.TransPanel_he4_tipo_control.Alto_fijo = 464
        Me.TransPanel_he4_tipo_control.Ancho_fijo = 420
        Me.TransPanel_he4_tipo_control.Controls.Add(Me.Label649)
        Me.TransPanel_he4_tipo_control.Controls.Add(Me.Groupb66)
        Me.TransPanel_he4_tipo_control.Controls.Add(Me.Label660)
        Me.TransPanel_he4_tipo_control.Controls.Add(Me.Groupb64)
        Me.TransPanel_he4_tipo_control.Controls.Add(Me.Label659)
        Me.TransPanel_he4_tipo_control.Controls.Add(Me.Groupb63)
        Me.TransPanel_he4_tipo_control.Controls.Add(Me.Label658)
        Me.TransPanel_he4_tipo_control.Controls.Add(Me.Groupb62)
        Me.TransPanel_he4_tipo_control.DATO10 = Nothing
        Me.TransPanel_he4_tipo_control.DATO11 = Nothing
        Me.TransPanel_he4_tipo_control.DATO11a = Nothing
        Me.TransPanel_he4_tipo_control.DATO12 = Nothing
        Me.TransPanel_he4_tipo_control.DATO3 = Nothing
        Me.TransPanel_he4_tipo_control.DATO8 = Nothing
        Me.TransPanel_he4_tipo_control.DATO9 = Nothing
        Me.TransPanel_he4_tipo_control.Location = New System.Drawing.Point(372, 40)
        Me.TransPanel_he4_tipo_control.Name = "TransPanel_he4_tipo_control"
        Me.TransPanel_he4_tipo_control.Size = New System.Drawing.Size(420, 464)
        Me.TransPanel_he4_tipo_control.TabIndex = 132
        '
        'Label649
        '
        Me.Label649.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label649.Location = New System.Drawing.Point(18, 344)
        Me.Label649.Name = "Label649"
        Me.Label649.Size = New System.Drawing.Size(378, 64)
        Me.Label649.TabIndex = 58
        Me.Label649.Text = "¿El sensor de temperatura de la acumulación se colocará en la parte inferior en u" & _
            "na zona no influenciada por la circulación del circuito secundario o por el calen" & _
            "tamiento del intercambiador si éste fuera incorporado?"
        '
        'Groupb66
        '
        Me.Groupb66.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb66.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb66.Controls.Add(Me.Control_informacion_HE4_sistema_control_sensor_temperatura)
        Me.Groupb66.Controls.Add(Me.radio_sistema_control_diferencial_sensor_no)
        Me.Groupb66.Controls.Add(Me.radio_sistema_control_diferencial_sensor_si)
        Me.Groupb66.Location = New System.Drawing.Point(6, 348)
        Me.Groupb66.Name = "Groupb66"
        Me.Groupb66.Size = New System.Drawing.Size(404, 104)
        Me.Groupb66.TabIndex = 57
        Me.Groupb66.TabStop = False
        Me.Groupb66.Text = Nothing
        '
        'Control_informacion_HE4_sistema_control_sensor_temperatura
        '
        Me.Control_informacion_HE4_sistema_control_sensor_temperatura.BackColor = System.Drawing.Color.White
        Me.Control_informacion_HE4_sistema_control_sensor_temperatura.CorDeFondo = System.Drawing.Color.White
        Me.Control_informacion_HE4_sistema_control_sensor_temperatura.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_HE4_sistema_control_sensor_temperatura.Location = New System.Drawing.Point(356, 64)
        Me.Control_informacion_HE4_sistema_control_sensor_temperatura.Name = "Control_informacion_HE4_sistema_control_sensor_temperatura"
        Me.Control_informacion_HE4_sistema_control_sensor_temperatura.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_HE4_sistema_control_sensor_temperatura.TabIndex = 144
        '
        'radio_sistema_control_diferencial_sensor_no
        '
        Me.radio_sistema_control_diferencial_sensor_no.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.radio_sistema_control_diferencial_sensor_no.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistema_control_diferencial_sensor_no.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistema_control_diferencial_sensor_no.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistema_control_diferencial_sensor_no.Location = New System.Drawing.Point(16, 80)
        Me.radio_sistema_control_diferencial_sensor_no.Name = "radio_sistema_control_diferencial_sensor_no"
        Me.radio_sistema_control_diferencial_sensor_no.Size = New System.Drawing.Size(180, 17)
        Me.radio_sistema_control_diferencial_sensor_no.TabIndex = 2
        Me.radio_sistema_control_diferencial_sensor_no.Tag = "2"
        Me.radio_sistema_control_diferencial_sensor_no.Text = "No"
        '
        'radio_sistema_control_diferencial_sensor_si
        '
        Me.radio_sistema_control_diferencial_sensor_si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.radio_sistema_control_diferencial_sensor_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistema_control_diferencial_sensor_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistema_control_diferencial_sensor_si.Checked = True
        Me.radio_sistema_control_diferencial_sensor_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistema_control_diferencial_sensor_si.Location = New System.Drawing.Point(16, 64)
        Me.radio_sistema_control_diferencial_sensor_si.Name = "radio_sistema_control_diferencial_sensor_si"
        Me.radio_sistema_control_diferencial_sensor_si.Size = New System.Drawing.Size(180, 17)
        Me.radio_sistema_control_diferencial_sensor_si.TabIndex = 3
        Me.radio_sistema_control_diferencial_sensor_si.TabStop = True
        Me.radio_sistema_control_diferencial_sensor_si.Tag = "1"
        Me.radio_sistema_control_diferencial_sensor_si.Text = "Si"
        '
        'Label660
        '
        Me.Label660.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label660.Location = New System.Drawing.Point(18, 236)
        Me.Label660.Name = "Label660"
        Me.Label660.Size = New System.Drawing.Size(378, 64)
        Me.Label660.TabIndex = 56
        Me.Label660.Text = "¿Las sondas de temperatura para el control diferencial se colocan en la parte sup" & _
            "erior de los captadores de forma que representen la máxima temperatura del circu" & _
            "ito de captación?"
        '
        'Groupb64
        '
        Me.Groupb64.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb64.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb64.Controls.Add(Me.Control_advertencia63)
        Me.Groupb64.Controls.Add(Me.Control_advertencia62)
        Me.Groupb64.Controls.Add(Me.Control_radio_flat237)
        Me.Groupb64.Controls.Add(Me.radio_sistema_control_diferencial_sondas_si)
        Me.Groupb64.Location = New System.Drawing.Point(6, 238)
        Me.Groupb64.Name = "Groupb64"
        Me.Groupb64.Size = New System.Drawing.Size(404, 104)
        Me.Groupb64.TabIndex = 55
        Me.Groupb64.TabStop = False
        Me.Groupb64.Text = Nothing
        '
        'Control_advertencia63
        '
        Me.Control_advertencia63.BackColor = System.Drawing.Color.White
        Me.Control_advertencia63.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia63.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia63.Location = New System.Drawing.Point(324, 72)
        Me.Control_advertencia63.mensaxe = "Deben cumplirse estas condiciones.  (apartado 3.3.7.3 - HE4)"
        Me.Control_advertencia63.Name = "Control_advertencia63"
        Me.Control_advertencia63.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia63.TabIndex = 178
        Me.Control_advertencia63.Visible = False
        '
        'Control_advertencia62
        '
        Me.Control_advertencia62.BackColor = System.Drawing.Color.White
        Me.Control_advertencia62.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia62.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia62.Location = New System.Drawing.Point(190, 40)
        Me.Control_advertencia62.mensaxe = "Deben cumplirse estas condiciones.  (apartado 3.3.7.2 - HE4)"
        Me.Control_advertencia62.Name = "Control_advertencia62"
        Me.Control_advertencia62.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia62.TabIndex = 177
        Me.Control_advertencia62.Visible = False
        '
        'Control_radio_flat237
        '
        Me.Control_radio_flat237.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Control_radio_flat237.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Control_radio_flat237.ButtonColor = System.Drawing.SystemColors.Control
        Me.Control_radio_flat237.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Control_radio_flat237.Location = New System.Drawing.Point(16, 80)
        Me.Control_radio_flat237.Name = "Control_radio_flat237"
        Me.Control_radio_flat237.sAdvertencia = "Control_advertencia63"
        Me.Control_radio_flat237.Size = New System.Drawing.Size(166, 17)
        Me.Control_radio_flat237.TabIndex = 2
        Me.Control_radio_flat237.Tag = "2"
        Me.Control_radio_flat237.Text = "No"
        '
        'radio_sistema_control_diferencial_sondas_si
        '
        Me.radio_sistema_control_diferencial_sondas_si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.radio_sistema_control_diferencial_sondas_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistema_control_diferencial_sondas_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistema_control_diferencial_sondas_si.Checked = True
        Me.radio_sistema_control_diferencial_sondas_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistema_control_diferencial_sondas_si.Location = New System.Drawing.Point(16, 64)
        Me.radio_sistema_control_diferencial_sondas_si.Name = "radio_sistema_control_diferencial_sondas_si"
        Me.radio_sistema_control_diferencial_sondas_si.Size = New System.Drawing.Size(166, 17)
        Me.radio_sistema_control_diferencial_sondas_si.TabIndex = 3
        Me.radio_sistema_control_diferencial_sondas_si.TabStop = True
        Me.radio_sistema_control_diferencial_sondas_si.Tag = "1"
        Me.radio_sistema_control_diferencial_sondas_si.Text = "Si"
        '
        'Label659
        '
        Me.Label659.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label659.Location = New System.Drawing.Point(16, 140)
        Me.Label659.Name = "Label659"
        Me.Label659.Size = New System.Drawing.Size(378, 50)
        Me.Label659.TabIndex = 54
        Me.Label659.Text = "¿El sistema de control actuará en función de la diferencia entre la temperatura d" & _
            "el fluido portador en la salida de la batería de los captadores y la del depósito" & _
            " de acumulación.?"
        '
        'Groupb63
        '
        Me.Groupb63.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb63.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb63.Controls.Add(Me.Control_advertencia61)
        Me.Groupb63.Controls.Add(Me.Control_radio_flat233)
        Me.Groupb63.Controls.Add(Me.radio_sistema_control_diferencial_flujo_si)
        Me.Groupb63.Location = New System.Drawing.Point(6, 142)
        Me.Groupb63.Name = "Groupb63"
        Me.Groupb63.Size = New System.Drawing.Size(404, 92)
        Me.Groupb63.TabIndex = 53
        Me.Groupb63.TabStop = False
        Me.Groupb63.Text = Nothing
        '
        'Control_advertencia61
        '
        Me.Control_advertencia61.BackColor = System.Drawing.Color.White
        Me.Control_advertencia61.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia61.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia61.Location = New System.Drawing.Point(324, 58)
        Me.Control_advertencia61.mensaxe = "Deben cumplirse estas condiciones.  (apartado 3.3.7.2 - HE4)"
        Me.Control_advertencia61.Name = "Control_advertencia61"
        Me.Control_advertencia61.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia61.TabIndex = 176
        Me.Control_advertencia61.Visible = False
        '
        'Control_radio_flat233
        '
        Me.Control_radio_flat233.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Control_radio_flat233.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Control_radio_flat233.ButtonColor = System.Drawing.SystemColors.Control
        Me.Control_radio_flat233.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Control_radio_flat233.Location = New System.Drawing.Point(16, 68)
        Me.Control_radio_flat233.Name = "Control_radio_flat233"
        Me.Control_radio_flat233.sAdvertencia = "Control_advertencia61"
        Me.Control_radio_flat233.Size = New System.Drawing.Size(164, 17)
        Me.Control_radio_flat233.TabIndex = 2
        Me.Control_radio_flat233.Tag = "2"
        Me.Control_radio_flat233.Text = "No"
        '
        'radio_sistema_control_diferencial_flujo_si
        '
        Me.radio_sistema_control_diferencial_flujo_si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.radio_sistema_control_diferencial_flujo_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.radio_sistema_control_diferencial_flujo_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.radio_sistema_control_diferencial_flujo_si.Checked = True
        Me.radio_sistema_control_diferencial_flujo_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radio_sistema_control_diferencial_flujo_si.Location = New System.Drawing.Point(16, 52)
        Me.radio_sistema_control_diferencial_flujo_si.Name = "radio_sistema_control_diferencial_flujo_si"
        Me.radio_sistema_control_diferencial_flujo_si.Size = New System.Drawing.Size(164, 17)
        Me.radio_sistema_control_diferencial_flujo_si.TabIndex = 3
        Me.radio_sistema_control_diferencial_flujo_si.TabStop = True
        Me.radio_sistema_control_diferencial_flujo_si.Tag = "1"
        Me.radio_sistema_control_diferencial_flujo_si.Text = "Si"
        '
        'Label658
        '
        Me.Label658.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label658.Location = New System.Drawing.Point(14, 2)
        Me.Label658.Name = "Label658"
        Me.Label658.Size = New System.Drawing.Size(386, 96)
        Me.Label658.TabIndex = 52
        Me.Label658.Text = "¿ El sistema de control actuará y estará ajustado de manera que las bombas no est" & _
            "én en marcha cuando la diferencia de temperaturas sea menor de 2 ºC y no estén p" & _
            "aradas cuando la diferencia sea mayor de 7 ºC. La diferencia de temperaturas ent" & _
            "re los puntos de arranque y de parada de termostato diferencial no será menor qu" & _
            "e 2 ºC..?"
        '
    End Sub
End Class
