Partial Public Class Form_Codigo_Tecnico_DB_SI
    Inherits formulario_resx.form_resx

    '''<summary>
    '''Método InitializeComponent necesario para admitir el Diseñador.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'Radio_P15_01_No
        '
        Me.Radio_P15_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P15_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P15_01_No.Location = New System.Drawing.Point(16, 67)
        Me.Radio_P15_01_No.Name = "Radio_P15_01_No"
        Me.Radio_P15_01_No.Size = New System.Drawing.Size(305, 17)
        Me.Radio_P15_01_No.TabIndex = 1
        Me.Radio_P15_01_No.Tag = "2"
        Me.Radio_P15_01_No.Text = "No"
        '
        'Label43
        '
        Me.Label43.BackColor = System.Drawing.Color.White
        Me.Label43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label43.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.Black
        Me.Label43.Location = New System.Drawing.Point(5, 8)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(807, 40)
        Me.Label43.TabIndex = 28
        Me.Label43.Text = "Señalización de los medios de evacuación (artículo 7). Sección SI 3 Evacuación de" & _
            " ocupantes"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel16
        '
        Me.Panel16.BackColor = System.Drawing.Color.White
        Me.Panel16.Controls.Add(Me.Groupb34)
        Me.Panel16.Controls.Add(Me.Label75)
        Me.Panel16.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel16.ForeColor = System.Drawing.Color.Black
        Me.Panel16.Location = New System.Drawing.Point(8, 32)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(817, 520)
        Me.Panel16.TabIndex = 355
        '
        'Groupb34
        '
        Me.Groupb34.BackColor = System.Drawing.Color.White
        Me.Groupb34.BorderColor = System.Drawing.Color.Black
        Me.Groupb34.Controls.Add(Me.Groupb32)
        Me.Groupb34.Controls.Add(Me.Groupb40)
        Me.Groupb34.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb34.Location = New System.Drawing.Point(4, 60)
        Me.Groupb34.Name = "Groupb34"
        Me.Groupb34.Size = New System.Drawing.Size(809, 456)
        Me.Groupb34.TabIndex = 156
        Me.Groupb34.TabStop = False
        Me.Groupb34.Text = Nothing
        '
        'Groupb32
        '
        Me.Groupb32.BackColor = System.Drawing.Color.White
        Me.Groupb32.BorderColor = System.Drawing.Color.Black
        Me.Groupb32.Controls.Add(Me.Label67)
        Me.Groupb32.Controls.Add(Me.Radio_P16_02_Si)
        Me.Groupb32.Controls.Add(Me.Radio_P16_02_No)
        Me.Groupb32.Controls.Add(Me.Control_advertencia_P15_06)
        Me.Groupb32.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb32.ForeColor = System.Drawing.Color.Black
        Me.Groupb32.Location = New System.Drawing.Point(421, 18)
        Me.Groupb32.Name = "Groupb32"
        Me.Groupb32.Size = New System.Drawing.Size(380, 140)
        Me.Groupb32.TabIndex = 145
        Me.Groupb32.TabStop = False
        Me.Groupb32.Text = Nothing
        '
        'Label67
        '
        Me.Label67.BackColor = System.Drawing.Color.White
        Me.Label67.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.ForeColor = System.Drawing.Color.Black
        Me.Label67.Location = New System.Drawing.Point(8, 12)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(352, 80)
        Me.Label67.TabIndex = 72
        Me.Label67.Text = "¿En los puntos de los recorridos de evacuación en los que existan alternativas qu" & _
            "e puedan inducir a error, también se dispondrán las señales indicativas de direc" & _
            "ción de los recorridos, de forma que quede claramente indicada la alternativa co" & _
            "rrecta?"
        '
        'Radio_P16_02_Si
        '
        Me.Radio_P16_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P16_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P16_02_Si.Checked = True
        Me.Radio_P16_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P16_02_Si.Location = New System.Drawing.Point(16, 96)
        Me.Radio_P16_02_Si.Name = "Radio_P16_02_Si"
        Me.Radio_P16_02_Si.Size = New System.Drawing.Size(306, 17)
        Me.Radio_P16_02_Si.TabIndex = 0
        Me.Radio_P16_02_Si.TabStop = True
        Me.Radio_P16_02_Si.Tag = "1"
        Me.Radio_P16_02_Si.Text = "Si"
        '
        'Radio_P16_02_No
        '
        Me.Radio_P16_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P16_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P16_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P16_02_No.Location = New System.Drawing.Point(16, 112)
        Me.Radio_P16_02_No.Name = "Radio_P16_02_No"
        Me.Radio_P16_02_No.Size = New System.Drawing.Size(305, 17)
        Me.Radio_P16_02_No.TabIndex = 1
        Me.Radio_P16_02_No.Tag = "2"
        Me.Radio_P16_02_No.Text = "No"
        '
        'Control_advertencia_P15_06
        '
        Me.Control_advertencia_P15_06.BackColor = System.Drawing.Color.White
        Me.Control_advertencia_P15_06.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia_P15_06.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P15_06.Location = New System.Drawing.Point(VALOR_INTERROGACION_1, 112)
        Me.Control_advertencia_P15_06.mensaxe = ""
        Me.Control_advertencia_P15_06.Name = "Control_advertencia_P15_06"
        Me.Control_advertencia_P15_06.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P15_06.TabIndex = 346
        Me.Control_advertencia_P15_06.Visible = False
        '
        'Groupb40
        '
        Me.Groupb40.BackColor = System.Drawing.Color.White
        Me.Groupb40.BorderColor = System.Drawing.Color.Black
        Me.Groupb40.Controls.Add(Me.Label66)
        Me.Groupb40.Controls.Add(Me.Radio_P16_01_Si)
        Me.Groupb40.Controls.Add(Me.Radio_P16_01_No)
        Me.Groupb40.Controls.Add(Me.Control_advertencia_P16_01)
        Me.Groupb40.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb40.ForeColor = System.Drawing.Color.Black
        Me.Groupb40.Location = New System.Drawing.Point(8, 20)
        Me.Groupb40.Name = "Groupb40"
        Me.Groupb40.Size = New System.Drawing.Size(380, 138)
        Me.Groupb40.TabIndex = 139
        Me.Groupb40.TabStop = False
        Me.Groupb40.Text = Nothing
        '
        'Label66
        '
        Me.Label66.BackColor = System.Drawing.Color.White
        Me.Label66.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.ForeColor = System.Drawing.Color.Black
        Me.Label66.Location = New System.Drawing.Point(8, 12)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(352, 80)
        Me.Label66.TabIndex = 76
        Me.Label66.Text = "¿En los recorridos de evacuación, junto a las puertas que no sean salida y que pu" & _
            "edan inducir a error en la evacuación se dispondrá la señal con el rótulo ""Sin s" & _
            "alida"" en lugar fácilmente visible pero en ningún caso sobre las hojas de las pu" & _
            "ertas?"
        '
        'Radio_P16_01_Si
        '
        Me.Radio_P16_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P16_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P16_01_Si.Checked = True
        Me.Radio_P16_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P16_01_Si.Location = New System.Drawing.Point(16, 96)
        Me.Radio_P16_01_Si.Name = "Radio_P16_01_Si"
        Me.Radio_P16_01_Si.Size = New System.Drawing.Size(306, 17)
        Me.Radio_P16_01_Si.TabIndex = 0
        Me.Radio_P16_01_Si.TabStop = True
        Me.Radio_P16_01_Si.Tag = "1"
        Me.Radio_P16_01_Si.Text = "Si"
        '
        'Radio_P16_01_No
        '
        Me.Radio_P16_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P16_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P16_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P16_01_No.Location = New System.Drawing.Point(16, 113)
        Me.Radio_P16_01_No.Name = "Radio_P16_01_No"
        Me.Radio_P16_01_No.Size = New System.Drawing.Size(305, 17)
        Me.Radio_P16_01_No.TabIndex = 1
        Me.Radio_P16_01_No.Tag = "2"
        Me.Radio_P16_01_No.Text = "No"
        '
        'Control_advertencia_P16_01
        '
        Me.Control_advertencia_P16_01.BackColor = System.Drawing.Color.White
        Me.Control_advertencia_P16_01.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia_P16_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P16_01.Location = New System.Drawing.Point(VALOR_INTERROGACION_1, 109)
        Me.Control_advertencia_P16_01.mensaxe = "ADVERTENCIA: ""Esta opción no cumple el DB-SI(punto g, sección SI 3, apartado 7)""" & _
            "."
        Me.Control_advertencia_P16_01.Name = "Control_advertencia_P16_01"
        Me.Control_advertencia_P16_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P16_01.TabIndex = 347
        Me.Control_advertencia_P16_01.Visible = False
        '
        'Label75
        '
        Me.Label75.BackColor = System.Drawing.Color.White
        Me.Label75.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label75.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.ForeColor = System.Drawing.Color.Black
        Me.Label75.Location = New System.Drawing.Point(5, 8)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(807, 40)
        Me.Label75.TabIndex = 28
        Me.Label75.Text = "Señalización de los medios de evacuación (artículo 7). Sección SI 3 Evacuación de" & _
            " ocupantes"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel17
        '
        Me.Panel17.BackColor = System.Drawing.Color.White
        Me.Panel17.Controls.Add(Me.Groupb35)
        Me.Panel17.Controls.Add(Me.Label77)
        Me.Panel17.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel17.ForeColor = System.Drawing.Color.Black
        Me.Panel17.Location = New System.Drawing.Point(8, 32)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(817, 520)
        Me.Panel17.TabIndex = 356
        '
        'Groupb35
        '
        Me.Groupb35.BackColor = System.Drawing.Color.White
        Me.Groupb35.BorderColor = System.Drawing.Color.Black
        Me.Groupb35.Controls.Add(Me.Groupb36)
        Me.Groupb35.Controls.Add(Me.Pnl_Jus_Inc_Eva_Inc_Apa_Si_P17)
        Me.Groupb35.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb35.Location = New System.Drawing.Point(4, 60)
        Me.Groupb35.Name = "Groupb35"
        Me.Groupb35.Size = New System.Drawing.Size(809, 456)
        Me.Groupb35.TabIndex = 157
        Me.Groupb35.TabStop = False
        Me.Groupb35.Text = Nothing
        '
        'Groupb36
        '
        Me.Groupb36.BackColor = System.Drawing.Color.White
        Me.Groupb36.BorderColor = System.Drawing.Color.Black
        Me.Groupb36.Controls.Add(Me.Control_radio_flat67)
        Me.Groupb36.Controls.Add(Me.Control_radio_flat66)
        Me.Groupb36.Controls.Add(Me.Lkl_P17_01)
        Me.Groupb36.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb36.ForeColor = System.Drawing.Color.Black
        Me.Groupb36.Location = New System.Drawing.Point(8, 20)
        Me.Groupb36.Name = "Groupb36"
        Me.Groupb36.Size = New System.Drawing.Size(380, 193)
        Me.Groupb36.TabIndex = 139
        Me.Groupb36.TabStop = False
        Me.Groupb36.Text = Nothing
        '
        'Control_radio_flat67
        '
        Me.Control_radio_flat67.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Control_radio_flat67.ButtonColor = System.Drawing.SystemColors.Control
        Me.Control_radio_flat67.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Control_radio_flat67.Location = New System.Drawing.Point(16, 151)
        Me.Control_radio_flat67.Name = "Control_radio_flat67"
        Me.Control_radio_flat67.Size = New System.Drawing.Size(304, 17)
        Me.Control_radio_flat67.TabIndex = 0
        Me.Control_radio_flat67.Tag = "1"
        Me.Control_radio_flat67.Text = "Si"
        '
        'Control_radio_flat66
        '
        Me.Control_radio_flat66.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Control_radio_flat66.ButtonColor = System.Drawing.SystemColors.Control
        Me.Control_radio_flat66.Checked = True
        Me.Control_radio_flat66.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Control_radio_flat66.Location = New System.Drawing.Point(16, 168)
        Me.Control_radio_flat66.Name = "Control_radio_flat66"
        Me.Control_radio_flat66.Size = New System.Drawing.Size(305, 17)
        Me.Control_radio_flat66.TabIndex = 1
        Me.Control_radio_flat66.TabStop = True
        Me.Control_radio_flat66.Tag = "2"
        Me.Control_radio_flat66.Text = "No"
        '
        'Lkl_P17_01
        '
        Me.Lkl_P17_01.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_P17_01.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_P17_01.LinkColor = System.Drawing.Color.Black
        Me.Lkl_P17_01.Location = New System.Drawing.Point(8, 12)
        Me.Lkl_P17_01.Name = "Lkl_P17_01"
        Me.Lkl_P17_01.Size = New System.Drawing.Size(360, 36)
        Me.Lkl_P17_01.TabIndex = 140
        Me.Lkl_P17_01.TabStop = True
        Me.Lkl_P17_01.Text = "¿Existen zonas de uso aparcamiento que no tengan la consideración de aparcamiento " & _
            "abierto?"
        '
        'Pnl_Jus_Inc_Eva_Inc_Apa_Si_P17
        '
        Me.Pnl_Jus_Inc_Eva_Inc_Apa_Si_P17.Alto_fijo = 185
        Me.Pnl_Jus_Inc_Eva_Inc_Apa_Si_P17.Ancho_fijo = 379
        Me.Pnl_Jus_Inc_Eva_Inc_Apa_Si_P17.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Pnl_Jus_Inc_Eva_Inc_Apa_Si_P17.Controls.Add(Me.Groupb37)
        Me.Pnl_Jus_Inc_Eva_Inc_Apa_Si_P17.DATO10 = Nothing
        Me.Pnl_Jus_Inc_Eva_Inc_Apa_Si_P17.DATO11 = Nothing
        Me.Pnl_Jus_Inc_Eva_Inc_Apa_Si_P17.DATO11a = Nothing
        Me.Pnl_Jus_Inc_Eva_Inc_Apa_Si_P17.DATO12 = Nothing
        Me.Pnl_Jus_Inc_Eva_Inc_Apa_Si_P17.DATO3 = Nothing
        Me.Pnl_Jus_Inc_Eva_Inc_Apa_Si_P17.DATO8 = Nothing
        Me.Pnl_Jus_Inc_Eva_Inc_Apa_Si_P17.DATO9 = Nothing
        Me.Pnl_Jus_Inc_Eva_Inc_Apa_Si_P17.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pnl_Jus_Inc_Eva_Inc_Apa_Si_P17.Location = New System.Drawing.Point(422, 28)
        Me.Pnl_Jus_Inc_Eva_Inc_Apa_Si_P17.Name = "Pnl_Jus_Inc_Eva_Inc_Apa_Si_P17"
        Me.Pnl_Jus_Inc_Eva_Inc_Apa_Si_P17.Size = New System.Drawing.Size(379, 185)
        Me.Pnl_Jus_Inc_Eva_Inc_Apa_Si_P17.TabIndex = 67
        '
        'Groupb37
        '
        Me.Groupb37.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb37.BorderColor = System.Drawing.Color.Black
        Me.Groupb37.Controls.Add(Me.Control_radio_flat55)
        Me.Groupb37.Controls.Add(Me.Control_radio_flat54)
        Me.Groupb37.Controls.Add(Me.Control_radio_flat56)
        Me.Groupb37.Controls.Add(Me.Control_advertencia17)
        Me.Groupb37.Controls.Add(Me.Lkl_P17_02)
        Me.Groupb37.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb37.ForeColor = System.Drawing.Color.Black
        Me.Groupb37.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb37.Name = "Groupb37"
        Me.Groupb37.Size = New System.Drawing.Size(380, 193)
        Me.Groupb37.TabIndex = 140
        Me.Groupb37.TabStop = False
        Me.Groupb37.Text = Nothing
        '
        'Control_radio_flat55
        '
        Me.Control_radio_flat55.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Control_radio_flat55.ButtonColor = System.Drawing.SystemColors.Control
        Me.Control_radio_flat55.Checked = True
        Me.Control_radio_flat55.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Control_radio_flat55.Location = New System.Drawing.Point(16, 50)
        Me.Control_radio_flat55.Name = "Control_radio_flat55"
        Me.Control_radio_flat55.Size = New System.Drawing.Size(300, 56)
        Me.Control_radio_flat55.TabIndex = 2
        Me.Control_radio_flat55.TabStop = True
        Me.Control_radio_flat55.Tag = "1"
        Me.Control_radio_flat55.Text = "Sistema de control del humo de incendio capaz de garantizar dicho control durante" & _
            " la evacuación de los ocupantes, de forma que ésta se pueda llevar a cabo en con" & _
            "diciones de seguridad. "
        '
        'Control_radio_flat54
        '
        Me.Control_radio_flat54.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Control_radio_flat54.ButtonColor = System.Drawing.SystemColors.Control
        Me.Control_radio_flat54.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Control_radio_flat54.Location = New System.Drawing.Point(16, 116)
        Me.Control_radio_flat54.Name = "Control_radio_flat54"
        Me.Control_radio_flat54.Size = New System.Drawing.Size(300, 30)
        Me.Control_radio_flat54.TabIndex = 3
        Me.Control_radio_flat54.Tag = "2"
        Me.Control_radio_flat54.Text = "Sistema de ventilación por extracción mecánica con aberturas de admisión de aire " & _
            "previsto en el DB-HS 3."
        '
        'Control_radio_flat56
        '
        Me.Control_radio_flat56.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Control_radio_flat56.ButtonColor = System.Drawing.SystemColors.Control
        Me.Control_radio_flat56.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Control_radio_flat56.Location = New System.Drawing.Point(16, 168)
        Me.Control_radio_flat56.Name = "Control_radio_flat56"
        Me.Control_radio_flat56.Size = New System.Drawing.Size(300, 17)
        Me.Control_radio_flat56.TabIndex = 4
        Me.Control_radio_flat56.Tag = "3"
        Me.Control_radio_flat56.Text = "Otro"
        '
        'Control_advertencia17
        '
        Me.Control_advertencia17.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia17.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia17.Location = New System.Drawing.Point(VALOR_INTERROGACION_1, 164)
        Me.Control_advertencia17.mensaxe = ""
        Me.Control_advertencia17.Name = "Control_advertencia17"
        Me.Control_advertencia17.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia17.TabIndex = 69
        Me.Control_advertencia17.Visible = False
        '
        'Lkl_P17_02
        '
        Me.Lkl_P17_02.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_P17_02.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_P17_02.LinkColor = System.Drawing.Color.Black
        Me.Lkl_P17_02.Location = New System.Drawing.Point(8, 12)
        Me.Lkl_P17_02.Name = "Lkl_P17_02"
        Me.Lkl_P17_02.Size = New System.Drawing.Size(336, 20)
        Me.Lkl_P17_02.TabIndex = 140
        Me.Lkl_P17_02.TabStop = True
        Me.Lkl_P17_02.Text = "Sistema de control del humo instalado:"
        '
        'Label77
        '
        Me.Label77.BackColor = System.Drawing.Color.White
        Me.Label77.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label77.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.ForeColor = System.Drawing.Color.Black
        Me.Label77.Location = New System.Drawing.Point(5, 8)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(807, 40)
        Me.Label77.TabIndex = 28
        Me.Label77.Text = "Control del humo de incendio (artículo 8). Sección SI 3 Evacuación de ocupantes"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel14
        '
        Me.Panel14.BackColor = System.Drawing.Color.White
        Me.Panel14.Controls.Add(Me.Label73)
        Me.Panel14.Controls.Add(Me.Groupb25)
        Me.Panel14.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel14.ForeColor = System.Drawing.Color.Black
        Me.Panel14.Location = New System.Drawing.Point(8, 32)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(817, 520)
        Me.Panel14.TabIndex = 357
        '
        'Label73
        '
        Me.Label73.BackColor = System.Drawing.Color.White
        Me.Label73.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label73.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.ForeColor = System.Drawing.Color.Black
        Me.Label73.Location = New System.Drawing.Point(5, 8)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(807, 40)
        Me.Label73.TabIndex = 28
        Me.Label73.Text = "Puertas situadas en recorridos de evacuación (artículo 6). Sección SI 3 Evacuació" & _
            "n de ocupantes"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb25
        '
        Me.Groupb25.BackColor = System.Drawing.Color.White
        Me.Groupb25.BorderColor = System.Drawing.Color.Black
        Me.Groupb25.Controls.Add(Me.Pnl_Jus_Inc_Eva_Pue_Sit_Si)
        Me.Groupb25.Controls.Add(Me.Groupb27)
        Me.Groupb25.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb25.Location = New System.Drawing.Point(4, 60)
        Me.Groupb25.Name = "Groupb25"
        Me.Groupb25.Size = New System.Drawing.Size(809, 456)
        Me.Groupb25.TabIndex = 154
        Me.Groupb25.TabStop = False
        Me.Groupb25.Text = Nothing
        '
        'Pnl_Jus_Inc_Eva_Pue_Sit_Si
        '
        Me.Pnl_Jus_Inc_Eva_Pue_Sit_Si.Alto_fijo = 345
        Me.Pnl_Jus_Inc_Eva_Pue_Sit_Si.Ancho_fijo = 796
        Me.Pnl_Jus_Inc_Eva_Pue_Sit_Si.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Pnl_Jus_Inc_Eva_Pue_Sit_Si.Controls.Add(Me.Ctrl_portas_de_evacuacion)
        Me.Pnl_Jus_Inc_Eva_Pue_Sit_Si.DATO10 = Nothing
        Me.Pnl_Jus_Inc_Eva_Pue_Sit_Si.DATO11 = Nothing
        Me.Pnl_Jus_Inc_Eva_Pue_Sit_Si.DATO11a = Nothing
        Me.Pnl_Jus_Inc_Eva_Pue_Sit_Si.DATO12 = Nothing
        Me.Pnl_Jus_Inc_Eva_Pue_Sit_Si.DATO3 = Nothing
        Me.Pnl_Jus_Inc_Eva_Pue_Sit_Si.DATO8 = Nothing
        Me.Pnl_Jus_Inc_Eva_Pue_Sit_Si.DATO9 = Nothing
        Me.Pnl_Jus_Inc_Eva_Pue_Sit_Si.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Pnl_Jus_Inc_Eva_Pue_Sit_Si.ForeColor = System.Drawing.Color.Black
        Me.Pnl_Jus_Inc_Eva_Pue_Sit_Si.Location = New System.Drawing.Point(9, 104)
        Me.Pnl_Jus_Inc_Eva_Pue_Sit_Si.Name = "Pnl_Jus_Inc_Eva_Pue_Sit_Si"
        Me.Pnl_Jus_Inc_Eva_Pue_Sit_Si.Size = New System.Drawing.Size(796, 345)
        Me.Pnl_Jus_Inc_Eva_Pue_Sit_Si.TabIndex = 140
        '
        'Ctrl_portas_de_evacuacion
        '
        Me.Ctrl_portas_de_evacuacion.BackColor = System.Drawing.Color.White
        Me.Ctrl_portas_de_evacuacion.Controls.Add(Me.TransPanel2)
        Me.Ctrl_portas_de_evacuacion.Controls.Add(Me.TransPanel3)
        Me.Ctrl_portas_de_evacuacion.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ctrl_portas_de_evacuacion.Idioma = Idiomas.IdiomasUtilidades.Idiomas.espanol
        Me.Ctrl_portas_de_evacuacion.Location = New System.Drawing.Point(0, 0)
        Me.Ctrl_portas_de_evacuacion.Modificouse = False
        Me.Ctrl_portas_de_evacuacion.Mostrar_portas_de_evacuacion = False
        Me.Ctrl_portas_de_evacuacion.Name = "Ctrl_portas_de_evacuacion"
        Me.Ctrl_portas_de_evacuacion.Size = New System.Drawing.Size(796, 345)
        Me.Ctrl_portas_de_evacuacion.TabIndex = 0
        Me.Ctrl_portas_de_evacuacion.Tipo_de_obra = Tipos_de_datos.Enumerados.Tipo_de_obras.Obra_nova
        '
        'TransPanel2
        '
        Me.TransPanel2.Alto_fijo = 352
        Me.TransPanel2.Ancho_fijo = VALOR_INTERROGACION_1
        Me.TransPanel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TransPanel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TransPanel2.DATO10 = Nothing
        Me.TransPanel2.DATO11 = Nothing
        Me.TransPanel2.DATO11a = Nothing
        Me.TransPanel2.DATO12 = Nothing
        Me.TransPanel2.DATO3 = Nothing
        Me.TransPanel2.DATO8 = Nothing
        Me.TransPanel2.DATO9 = Nothing
        Me.TransPanel2.Location = New System.Drawing.Point(16, 0)
        Me.TransPanel2.Name = "TransPanel2"
        Me.TransPanel2.Size = New System.Drawing.Size(0, 0)
        Me.TransPanel2.TabIndex = 99
        Me.TransPanel2.Visible = False
        '
        'TransPanel3
        '
        Me.TransPanel3.Alto_fijo = 352
        Me.TransPanel3.Ancho_fijo = VALOR_INTERROGACION_1
        Me.TransPanel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TransPanel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TransPanel3.DATO10 = Nothing
        Me.TransPanel3.DATO11 = Nothing
        Me.TransPanel3.DATO11a = Nothing
        Me.TransPanel3.DATO12 = Nothing
        Me.TransPanel3.DATO3 = Nothing
        Me.TransPanel3.DATO8 = Nothing
        Me.TransPanel3.DATO9 = Nothing
        Me.TransPanel3.Location = New System.Drawing.Point(424, 0)
        Me.TransPanel3.Name = "TransPanel3"
        Me.TransPanel3.Size = New System.Drawing.Size(0, 0)
        Me.TransPanel3.TabIndex = 100
        Me.TransPanel3.Visible = False
        '
        'Groupb27
        '
        Me.Groupb27.BackColor = System.Drawing.Color.White
        Me.Groupb27.BorderColor = System.Drawing.Color.Black
        Me.Groupb27.Controls.Add(Me.Control_radio_flat63)
        Me.Groupb27.Controls.Add(Me.Control_radio_flat62)
        Me.Groupb27.Controls.Add(Me.Lkl_P14_01)
        Me.Groupb27.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb27.ForeColor = System.Drawing.Color.Black
        Me.Groupb27.Location = New System.Drawing.Point(8, 20)
        Me.Groupb27.Name = "Groupb27"
        Me.Groupb27.Size = New System.Drawing.Size(380, 78)
        Me.Groupb27.TabIndex = 139
        Me.Groupb27.TabStop = False
        Me.Groupb27.Text = Nothing
        '
        'Control_radio_flat63
        '
        Me.Control_radio_flat63.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Control_radio_flat63.ButtonColor = System.Drawing.SystemColors.Control
        Me.Control_radio_flat63.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Control_radio_flat63.Location = New System.Drawing.Point(16, 36)
        Me.Control_radio_flat63.Name = "Control_radio_flat63"
        Me.Control_radio_flat63.Size = New System.Drawing.Size(288, 17)
        Me.Control_radio_flat63.TabIndex = 0
        Me.Control_radio_flat63.Tag = "1"
        Me.Control_radio_flat63.Text = "Si"
        '
        'Control_radio_flat62
        '
        Me.Control_radio_flat62.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Control_radio_flat62.ButtonColor = System.Drawing.SystemColors.Control
        Me.Control_radio_flat62.Checked = True
        Me.Control_radio_flat62.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Control_radio_flat62.Location = New System.Drawing.Point(16, 53)
        Me.Control_radio_flat62.Name = "Control_radio_flat62"
        Me.Control_radio_flat62.Size = New System.Drawing.Size(288, 17)
        Me.Control_radio_flat62.TabIndex = 1
        Me.Control_radio_flat62.TabStop = True
        Me.Control_radio_flat62.Tag = "2"
        Me.Control_radio_flat62.Text = "No"
        '
        'Lkl_P14_01
        '
        Me.Lkl_P14_01.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_P14_01.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_P14_01.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
        Me.Lkl_P14_01.LinkColor = System.Drawing.Color.Black
        Me.Lkl_P14_01.Location = New System.Drawing.Point(8, 12)
        Me.Lkl_P14_01.Name = "Lkl_P14_01"
        Me.Lkl_P14_01.Size = New System.Drawing.Size(364, 20)
        Me.Lkl_P14_01.TabIndex = 141
        Me.Lkl_P14_01.Text = "¿Existen puertas situadas en recorridos de evacuación?"
        '
        'Panel18
        '
        Me.Panel18.BackColor = System.Drawing.Color.White
        Me.Panel18.Controls.Add(Me.Groupb38)
        Me.Panel18.Controls.Add(Me.Label78)
        Me.Panel18.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel18.ForeColor = System.Drawing.Color.Black
        Me.Panel18.Location = New System.Drawing.Point(8, 32)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(817, 520)
        Me.Panel18.TabIndex = 358
        '
        'Groupb38
        '
        Me.Groupb38.BackColor = System.Drawing.Color.White
        Me.Groupb38.BorderColor = System.Drawing.Color.Black
        Me.Groupb38.Controls.Add(Me.Ctrl_dotacions)
        Me.Groupb38.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb38.Location = New System.Drawing.Point(4, 60)
        Me.Groupb38.Name = "Groupb38"
        Me.Groupb38.Size = New System.Drawing.Size(809, 452)
        Me.Groupb38.TabIndex = 158
        Me.Groupb38.TabStop = False
        Me.Groupb38.Text = Nothing
        '
        'Ctrl_dotacions
        '
        Me.Ctrl_dotacions.BackColor = System.Drawing.Color.White
        Me.Ctrl_dotacions.Elementos = Nothing
        Me.Ctrl_dotacions.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ctrl_dotacions.Hai_xeral = False
        Me.Ctrl_dotacions.Idioma = Idiomas.IdiomasUtilidades.Idiomas.espanol
        Me.Ctrl_dotacions.Location = New System.Drawing.Point(9, 28)
        Me.Ctrl_dotacions.Modificado = False
        Me.Ctrl_dotacions.Name = "Ctrl_dotacions"
        Me.Ctrl_dotacions.Size = New System.Drawing.Size(795, 422)
        Me.Ctrl_dotacions.TabIndex = 0
        Me.Ctrl_dotacions.Tipo_de_obra = Tipos_de_datos.Enumerados.Tipo_de_obras.Obra_Existente
        '
        'Label78
        '
        Me.Label78.BackColor = System.Drawing.Color.White
        Me.Label78.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label78.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.ForeColor = System.Drawing.Color.Black
        Me.Label78.Location = New System.Drawing.Point(5, 8)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(807, 40)
        Me.Label78.TabIndex = 28
        Me.Label78.Text = "Dotación de instalaciones de protección contra incendios (artículo 1). Sección SI" & _
            " 4 Detección, control y extinción de incendios"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel23
        '
        Me.Panel23.BackColor = System.Drawing.Color.White
        Me.Panel23.Controls.Add(Me.Groupb78)
        Me.Panel23.Controls.Add(Me.Lbl_P23_titulo)
        Me.Panel23.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel23.ForeColor = System.Drawing.Color.Black
        Me.Panel23.Location = New System.Drawing.Point(8, 32)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(817, 520)
        Me.Panel23.TabIndex = 363
        '
        'Groupb78
        '
        Me.Groupb78.BackColor = System.Drawing.Color.White
        Me.Groupb78.BorderColor = System.Drawing.Color.Black
        Me.Groupb78.Controls.Add(Me.Groupb80)
        Me.Groupb78.Controls.Add(Me.Groupb79)
        Me.Groupb78.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb78.Location = New System.Drawing.Point(4, 60)
        Me.Groupb78.Name = "Groupb78"
        Me.Groupb78.Size = New System.Drawing.Size(809, 456)
        Me.Groupb78.TabIndex = 164
        Me.Groupb78.TabStop = False
        Me.Groupb78.Text = Nothing
        '
        'Groupb80
        '
        Me.Groupb80.BackColor = System.Drawing.Color.White
        Me.Groupb80.BorderColor = System.Drawing.Color.Black
        Me.Groupb80.Controls.Add(Me.Lbl_P23_02)
        Me.Groupb80.Controls.Add(Me.Radio_P23_02_Si)
        Me.Groupb80.Controls.Add(Me.Radio_P23_02_No)
        Me.Groupb80.Controls.Add(Me.Control_advertencia_P23_02)
        Me.Groupb80.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb80.Location = New System.Drawing.Point(8, 278)
        Me.Groupb80.Name = "Groupb80"
        Me.Groupb80.Size = New System.Drawing.Size(380, 122)
        Me.Groupb80.TabIndex = 166
        Me.Groupb80.TabStop = False
        Me.Groupb80.Text = Nothing
        '
        'Lbl_P23_02
        '
        Me.Lbl_P23_02.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P23_02.Location = New System.Drawing.Point(8, 12)
        Me.Lbl_P23_02.Name = "Lbl_P23_02"
        Me.Lbl_P23_02.Size = New System.Drawing.Size(352, 66)
        Me.Lbl_P23_02.TabIndex = 84
        Me.Lbl_P23_02.Text = "¿Las señales existentes son visibles incluso en caso de fallo en el suministro al " & _
            "alumbrado normal ycuando son fotoluminiscentes, sus características de emisión l" & _
            "uminosa cumplen lo establecido en la norma UNE 23035-4:2003?"
        '
        'Radio_P23_02_Si
        '
        Me.Radio_P23_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P23_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P23_02_Si.Checked = True
        Me.Radio_P23_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P23_02_Si.Location = New System.Drawing.Point(16, 84)
        Me.Radio_P23_02_Si.Name = "Radio_P23_02_Si"
        Me.Radio_P23_02_Si.Size = New System.Drawing.Size(305, 17)
        Me.Radio_P23_02_Si.TabIndex = 0
        Me.Radio_P23_02_Si.TabStop = True
        Me.Radio_P23_02_Si.Tag = "1"
        Me.Radio_P23_02_Si.Text = "Si"
        '
        'Radio_P23_02_No
        '
        Me.Radio_P23_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P23_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P23_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P23_02_No.Location = New System.Drawing.Point(16, 100)
        Me.Radio_P23_02_No.Name = "Radio_P23_02_No"
        Me.Radio_P23_02_No.Size = New System.Drawing.Size(305, 17)
        Me.Radio_P23_02_No.TabIndex = 1
        Me.Radio_P23_02_No.Tag = "2"
        Me.Radio_P23_02_No.Text = "No"
        '
        'Control_advertencia_P23_02
        '
        Me.Control_advertencia_P23_02.BackColor = System.Drawing.Color.White
        Me.Control_advertencia_P23_02.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia_P23_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P23_02.Location = New System.Drawing.Point(VALOR_INTERROGACION_1, 93)
        Me.Control_advertencia_P23_02.mensaxe = "ADVERTENCIA: ""Se deben cumplir las condiciones anteriores""."
        Me.Control_advertencia_P23_02.Name = "Control_advertencia_P23_02"
        Me.Control_advertencia_P23_02.Size = New System.Drawing.Size(25, 25)
        Me.Control_advertencia_P23_02.TabIndex = 86
        Me.Control_advertencia_P23_02.Visible = False
        '
        'Groupb79
        '
        Me.Groupb79.BackColor = System.Drawing.Color.White
        Me.Groupb79.BorderColor = System.Drawing.Color.Black
        Me.Groupb79.Controls.Add(Me.Control_advertencia_P23_01)
        Me.Groupb79.Controls.Add(Me.Lbl_P23_05)
        Me.Groupb79.Controls.Add(Me.Lbl_P23_08)
        Me.Groupb79.Controls.Add(Me.Lbl_P23_04)
        Me.Groupb79.Controls.Add(Me.Lbl_P23_07)
        Me.Groupb79.Controls.Add(Me.Lbl_P23_03)
        Me.Groupb79.Controls.Add(Me.Lbl_P23_06)
        Me.Groupb79.Controls.Add(Me.Lbl_P23_01)
        Me.Groupb79.Controls.Add(Me.Radio_P23_01_Si)
        Me.Groupb79.Controls.Add(Me.Radio_P23_01_No)
        Me.Groupb79.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb79.Location = New System.Drawing.Point(8, 20)
        Me.Groupb79.Name = "Groupb79"
        Me.Groupb79.Size = New System.Drawing.Size(380, 258)
        Me.Groupb79.TabIndex = 165
        Me.Groupb79.TabStop = False
        Me.Groupb79.Text = Nothing
        '
        'Control_advertencia_P23_01
        '
        Me.Control_advertencia_P23_01.BackColor = System.Drawing.Color.White
        Me.Control_advertencia_P23_01.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia_P23_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P23_01.Location = New System.Drawing.Point(VALOR_INTERROGACION_1, VALOR_MENSAXE_ADVERTENCIA_5)
        Me.Control_advertencia_P23_01.mensaxe = "ADVERTENCIA: ""Se deben cumplir las condiciones anteriores""."
        Me.Control_advertencia_P23_01.Name = "Control_advertencia_P23_01"
        Me.Control_advertencia_P23_01.Size = New System.Drawing.Size(25, 25)
    End Sub

End Class
