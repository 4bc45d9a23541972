Partial Class Form_Codigo_Tecnico_DB_SI
    Inherits formulario_resx.form_resx

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        '
        'Control_advertencia_P23_01
        '
        Me.Control_advertencia_P23_01.TabIndex = 87
        Me.Control_advertencia_P23_01.Visible = False
        '
        'Lbl_P23_05
        '
        Me.Lbl_P23_05.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P23_05.Location = New System.Drawing.Point(30, 180)
        Me.Lbl_P23_05.Name = "Lbl_P23_05"
        Me.Lbl_P23_05.Size = New System.Drawing.Size(330, 32)
        Me.Lbl_P23_05.TabIndex = 79
        Me.Lbl_P23_05.Text = " 594 x 594 mm cuando la distancia de observación esté comprendida entre 20 y 30 m." & _
            ""
        '
        'Lbl_P23_08
        '
        Me.Lbl_P23_08.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P23_08.Location = New System.Drawing.Point(12, 180)
        Me.Lbl_P23_08.Name = "Lbl_P23_08"
        Me.Lbl_P23_08.Size = New System.Drawing.Size(18, 16)
        Me.Lbl_P23_08.TabIndex = 78
        Me.Lbl_P23_08.Text = "c)"
        '
        'Lbl_P23_04
        '
        Me.Lbl_P23_04.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P23_04.Location = New System.Drawing.Point(30, 146)
        Me.Lbl_P23_04.Name = "Lbl_P23_04"
        Me.Lbl_P23_04.Size = New System.Drawing.Size(330, 32)
        Me.Lbl_P23_04.TabIndex = 77
        Me.Lbl_P23_04.Text = "420 x 420 mm cuando la distancia de observación esté comprendida entre 10 y 20 m."
        '
        'Lbl_P23_07
        '
        Me.Lbl_P23_07.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P23_07.Location = New System.Drawing.Point(12, 146)
        Me.Lbl_P23_07.Name = "Lbl_P23_07"
        Me.Lbl_P23_07.Size = New System.Drawing.Size(18, 16)
        Me.Lbl_P23_07.TabIndex = 76
        Me.Lbl_P23_07.Text = "b)"
        '
        'Lbl_P23_03
        '
        Me.Lbl_P23_03.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P23_03.Location = New System.Drawing.Point(30, 112)
        Me.Lbl_P23_03.Name = "Lbl_P23_03"
        Me.Lbl_P23_03.Size = New System.Drawing.Size(330, 32)
        Me.Lbl_P23_03.TabIndex = 75
        Me.Lbl_P23_03.Text = "210 x 210 mm cuando la distancia de observación de la señal no exceda de 10 m."
        '
        'Lbl_P23_06
        '
        Me.Lbl_P23_06.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P23_06.Location = New System.Drawing.Point(12, 112)
        Me.Lbl_P23_06.Name = "Lbl_P23_06"
        Me.Lbl_P23_06.Size = New System.Drawing.Size(18, 16)
        Me.Lbl_P23_06.TabIndex = 74
        Me.Lbl_P23_06.Text = "a)"
        '
        'Lbl_P23_01
        '
        Me.Lbl_P23_01.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P23_01.Location = New System.Drawing.Point(8, 12)
        Me.Lbl_P23_01.Name = "Lbl_P23_01"
        Me.Lbl_P23_01.Size = New System.Drawing.Size(358, 96)
        Me.Lbl_P23_01.TabIndex = 73
        Me.Lbl_P23_01.Text = "¿Los medios de protección existentes contra incendios de utilización manual (exti" & _
            "ntores, bocas de incendio, hidrantes exteriores, pulsadores manuales de alarma y" & _
            " dispositivos de disparo de sistemas de extinción) se señalizan mediante señales" & _
            " definidas en la norma UNE 23033-1 con este tamaño? "
        '
        'Radio_P23_01_Si
        '
        Me.Radio_P23_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P23_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P23_01_Si.Checked = True
        Me.Radio_P23_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P23_01_Si.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P23_01_Si.Location = New System.Drawing.Point(16, 218)
        Me.Radio_P23_01_Si.Name = "Radio_P23_01_Si"
        Me.Radio_P23_01_Si.Size = New System.Drawing.Size(305, 20)
        Me.Radio_P23_01_Si.TabIndex = 0
        Me.Radio_P23_01_Si.TabStop = True
        Me.Radio_P23_01_Si.Tag = "1"
        Me.Radio_P23_01_Si.Text = "Si"
        '
        'Radio_P23_01_No
        '
        Me.Radio_P23_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P23_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P23_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P23_01_No.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P23_01_No.Location = New System.Drawing.Point(16, 234)
        Me.Radio_P23_01_No.Name = "Radio_P23_01_No"
        Me.Radio_P23_01_No.Size = New System.Drawing.Size(305, 20)
        Me.Radio_P23_01_No.TabIndex = 1
        Me.Radio_P23_01_No.Tag = "2"
        Me.Radio_P23_01_No.Text = "No"
        '
        'Lbl_P23_titulo
        '
        Me.Lbl_P23_titulo.BackColor = System.Drawing.Color.White
        Me.Lbl_P23_titulo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_P23_titulo.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P23_titulo.ForeColor = System.Drawing.Color.Black
        Me.Lbl_P23_titulo.Location = New System.Drawing.Point(5, 8)
        Me.Lbl_P23_titulo.Name = "Lbl_P23_titulo"
        Me.Lbl_P23_titulo.Size = New System.Drawing.Size(807, 40)
        Me.Lbl_P23_titulo.TabIndex = 28
        Me.Lbl_P23_titulo.Text = "Señalización de las instalaciones manuales de protección contra incendios (artícu" & _
            "lo 2). Sección SI 4 Instalaciones de protección contra incendios"
        Me.Lbl_P23_titulo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel24
        '
        Me.Panel24.BackColor = System.Drawing.Color.White
        Me.Panel24.Controls.Add(Me.Groupb87)
        Me.Panel24.Controls.Add(Me.Lbl_P24_titulo)
        Me.Panel24.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel24.ForeColor = System.Drawing.Color.Black
        Me.Panel24.Location = New System.Drawing.Point(8, 32)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(817, 520)
        Me.Panel24.TabIndex = 364
        '
        'Groupb87
        '
        Me.Groupb87.BackColor = System.Drawing.Color.White
        Me.Groupb87.BorderColor = System.Drawing.Color.Black
        Me.Groupb87.Controls.Add(Me.Pnl_Jus_Inc_Int_Con_Apr_Si_Tra_P24)
        Me.Groupb87.Controls.Add(Me.Groupb89)
        Me.Groupb87.Controls.Add(Me.Pnl_Jus_Inc_Int_Con_Apr_Si_Via_P24)
        Me.Groupb87.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb87.Location = New System.Drawing.Point(4, 60)
        Me.Groupb87.Name = "Groupb87"
        Me.Groupb87.Size = New System.Drawing.Size(809, 456)
        Me.Groupb87.TabIndex = 165
        Me.Groupb87.TabStop = False
        Me.Groupb87.Text = "Aproximación a los edificios"
        '
        'Pnl_Jus_Inc_Int_Con_Apr_Si_Tra_P24
        '
        Me.Pnl_Jus_Inc_Int_Con_Apr_Si_Tra_P24.Alto_fijo = 112
        Me.Pnl_Jus_Inc_Int_Con_Apr_Si_Tra_P24.Ancho_fijo = 379
        Me.Pnl_Jus_Inc_Int_Con_Apr_Si_Tra_P24.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Pnl_Jus_Inc_Int_Con_Apr_Si_Tra_P24.Controls.Add(Me.Groupb90)
        Me.Pnl_Jus_Inc_Int_Con_Apr_Si_Tra_P24.DATO10 = Nothing
        Me.Pnl_Jus_Inc_Int_Con_Apr_Si_Tra_P24.DATO11 = Nothing
        Me.Pnl_Jus_Inc_Int_Con_Apr_Si_Tra_P24.DATO11a = Nothing
        Me.Pnl_Jus_Inc_Int_Con_Apr_Si_Tra_P24.DATO12 = Nothing
        Me.Pnl_Jus_Inc_Int_Con_Apr_Si_Tra_P24.DATO3 = Nothing
        Me.Pnl_Jus_Inc_Int_Con_Apr_Si_Tra_P24.DATO8 = Nothing
        Me.Pnl_Jus_Inc_Int_Con_Apr_Si_Tra_P24.DATO9 = Nothing
        Me.Pnl_Jus_Inc_Int_Con_Apr_Si_Tra_P24.Location = New System.Drawing.Point(424, 182)
        Me.Pnl_Jus_Inc_Int_Con_Apr_Si_Tra_P24.Name = "Pnl_Jus_Inc_Int_Con_Apr_Si_Tra_P24"
        Me.Pnl_Jus_Inc_Int_Con_Apr_Si_Tra_P24.Size = New System.Drawing.Size(379, 112)
        Me.Pnl_Jus_Inc_Int_Con_Apr_Si_Tra_P24.TabIndex = 166
        '
        'Groupb90
        '
        Me.Groupb90.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb90.BorderColor = System.Drawing.Color.Black
        Me.Groupb90.Controls.Add(Me.Control_radio_flat42)
        Me.Groupb90.Controls.Add(Me.Control_radio_flat43)
        Me.Groupb90.Controls.Add(Me.Control_advertencia24)
        Me.Groupb90.Controls.Add(Me.Lbl_P24_04)
        Me.Groupb90.Controls.Add(Me.Radio_P24_03_Si)
        Me.Groupb90.Controls.Add(Me.Radio_P24_03_No)
        Me.Groupb90.Controls.Add(Me.Control_advertencia_P24_02)
        Me.Groupb90.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb90.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb90.Name = "Groupb90"
        Me.Groupb90.Size = New System.Drawing.Size(380, 120)
        Me.Groupb90.TabIndex = 166
        Me.Groupb90.TabStop = False
        Me.Groupb90.Text = Nothing
        '
        'Control_radio_flat42
        '
        Me.Control_radio_flat42.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_radio_flat42.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Control_radio_flat42.ButtonColor = System.Drawing.SystemColors.Control
        Me.Control_radio_flat42.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Control_radio_flat42.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_radio_flat42.ForeColor = System.Drawing.Color.Black
        Me.Control_radio_flat42.Location = New System.Drawing.Point(16, FIN_VALORES_RESISTENCIA_PORTA)
        Me.Control_radio_flat42.Name = "Control_radio_flat42"
        Me.Control_radio_flat42.Size = New System.Drawing.Size(305, 20)
        Me.Control_radio_flat42.TabIndex = 0
        Me.Control_radio_flat42.Tag = "1"
        Me.Control_radio_flat42.Text = "Si"
        '
        'Control_radio_flat43
        '
        Me.Control_radio_flat43.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_radio_flat43.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Control_radio_flat43.ButtonColor = System.Drawing.SystemColors.Control
        Me.Control_radio_flat43.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Control_radio_flat43.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_radio_flat43.ForeColor = System.Drawing.Color.Black
        Me.Control_radio_flat43.Location = New System.Drawing.Point(16, 217)
        Me.Control_radio_flat43.Name = "Control_radio_flat43"
        Me.Control_radio_flat43.Size = New System.Drawing.Size(305, 20)
        Me.Control_radio_flat43.TabIndex = 1
        Me.Control_radio_flat43.Tag = "2"
        Me.Control_radio_flat43.Text = "No"
        '
        'Control_advertencia24
        '
        Me.Control_advertencia24.BackColor = System.Drawing.Color.White
        Me.Control_advertencia24.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia24.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia24.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_advertencia24.Location = New System.Drawing.Point(VALOR_INTERROGACION_1, 213)
        Me.Control_advertencia24.mensaxe = "Se deben cumplir las condiciones anteriores."
        Me.Control_advertencia24.Name = "Control_advertencia24"
        Me.Control_advertencia24.Size = New System.Drawing.Size(25, 25)
        Me.Control_advertencia24.TabIndex = 85
        Me.Control_advertencia24.Visible = False
        '
        'Lbl_P24_04
        '
        Me.Lbl_P24_04.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Lbl_P24_04.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P24_04.Location = New System.Drawing.Point(8, 12)
        Me.Lbl_P24_04.Name = "Lbl_P24_04"
        Me.Lbl_P24_04.Size = New System.Drawing.Size(VALOR_INTERROGACION_1, 64)
        Me.Lbl_P24_04.TabIndex = 130
        Me.Lbl_P24_04.Text = "¿En los tramos curvos, el carril de rodadura quedará delimitado por la traza de u" & _
            "na corona circular cuyos radios mínimos deben ser 5,30 m y 12,50 m, con una anch" & _
            "ura libre para circulación de 7,20 m?"
        '
        'Radio_P24_03_Si
        '
        Me.Radio_P24_03_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P24_03_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P24_03_Si.Checked = True
        Me.Radio_P24_03_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P24_03_Si.Location = New System.Drawing.Point(16, 78)
        Me.Radio_P24_03_Si.Name = "Radio_P24_03_Si"
        Me.Radio_P24_03_Si.Size = New System.Drawing.Size(305, 17)
        Me.Radio_P24_03_Si.TabIndex = 80
        Me.Radio_P24_03_Si.TabStop = True
        Me.Radio_P24_03_Si.Tag = "1"
        Me.Radio_P24_03_Si.Text = "Si"
        '
        'Radio_P24_03_No
        '
        Me.Radio_P24_03_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P24_03_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P24_03_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P24_03_No.Location = New System.Drawing.Point(16, 95)
        Me.Radio_P24_03_No.Name = "Radio_P24_03_No"
        Me.Radio_P24_03_No.Size = New System.Drawing.Size(305, 17)
        Me.Radio_P24_03_No.TabIndex = 81
        Me.Radio_P24_03_No.Tag = "2"
        Me.Radio_P24_03_No.Text = "No"
        '
        'Control_advertencia_P24_02
        '
        Me.Control_advertencia_P24_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P24_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P24_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P24_02.Location = New System.Drawing.Point(VALOR_INTERROGACION_1, 91)
        Me.Control_advertencia_P24_02.mensaxe = "Deben cumplirse las condiciones de aproximación a los edificios."
        Me.Control_advertencia_P24_02.Name = "Control_advertencia_P24_02"
        Me.Control_advertencia_P24_02.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P24_02.TabIndex = 127
        '
        'Groupb89
        '
        Me.Groupb89.BackColor = System.Drawing.Color.White
        Me.Groupb89.BorderColor = System.Drawing.Color.Black
        Me.Groupb89.Controls.Add(Me.Lkl_P24_01)
        Me.Groupb89.Controls.Add(Me.Radio_P24_01_Si)
        Me.Groupb89.Controls.Add(Me.Radio_P24_01_No)
        Me.Groupb89.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb89.Location = New System.Drawing.Point(8, 20)
        Me.Groupb89.Name = "Groupb89"
        Me.Groupb89.Size = New System.Drawing.Size(380, 154)
        Me.Groupb89.TabIndex = 165
        Me.Groupb89.TabStop = False
        Me.Groupb89.Text = Nothing
        '
        'Lkl_P24_01
        '
        Me.Lkl_P24_01.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_P24_01.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_P24_01.LinkColor = System.Drawing.Color.Black
        Me.Lkl_P24_01.Location = New System.Drawing.Point(8, 12)
        Me.Lkl_P24_01.Name = "Lkl_P24_01"
        Me.Lkl_P24_01.Size = New System.Drawing.Size(352, 28)
        Me.Lkl_P24_01.TabIndex = 163
        Me.Lkl_P24_01.TabStop = True
        Me.Lkl_P24_01.Text = "¿La altura de evacuación descendente es mayor de 9 m?"
        '
        'Radio_P24_01_Si
        '
        Me.Radio_P24_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P24_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P24_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P24_01_Si.Location = New System.Drawing.Point(16, 112)
        Me.Radio_P24_01_Si.Name = "Radio_P24_01_Si"
        Me.Radio_P24_01_Si.Size = New System.Drawing.Size(305, 17)
        Me.Radio_P24_01_Si.TabIndex = 0
        Me.Radio_P24_01_Si.Tag = "1"
        Me.Radio_P24_01_Si.Text = "Si"
        '
        'Radio_P24_01_No
        '
        Me.Radio_P24_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P24_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P24_01_No.Checked = True
        Me.Radio_P24_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P24_01_No.Location = New System.Drawing.Point(16, 129)
        Me.Radio_P24_01_No.Name = "Radio_P24_01_No"
        Me.Radio_P24_01_No.Size = New System.Drawing.Size(305, 17)
        Me.Radio_P24_01_No.TabIndex = 1
        Me.Radio_P24_01_No.TabStop = True
        Me.Radio_P24_01_No.Tag = "2"
        Me.Radio_P24_01_No.Text = "No"
        '
        'Pnl_Jus_Inc_Int_Con_Apr_Si_Via_P24
        '
        Me.Pnl_Jus_Inc_Int_Con_Apr_Si_Via_P24.Alto_fijo = 146
        Me.Pnl_Jus_Inc_Int_Con_Apr_Si_Via_P24.Ancho_fijo = 379
        Me.Pnl_Jus_Inc_Int_Con_Apr_Si_Via_P24.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Pnl_Jus_Inc_Int_Con_Apr_Si_Via_P24.Controls.Add(Me.Groupb88)
        Me.Pnl_Jus_Inc_Int_Con_Apr_Si_Via_P24.DATO10 = Nothing
        Me.Pnl_Jus_Inc_Int_Con_Apr_Si_Via_P24.DATO11 = Nothing
        Me.Pnl_Jus_Inc_Int_Con_Apr_Si_Via_P24.DATO11a = Nothing
        Me.Pnl_Jus_Inc_Int_Con_Apr_Si_Via_P24.DATO12 = Nothing
        Me.Pnl_Jus_Inc_Int_Con_Apr_Si_Via_P24.DATO3 = Nothing
        Me.Pnl_Jus_Inc_Int_Con_Apr_Si_Via_P24.DATO8 = Nothing
        Me.Pnl_Jus_Inc_Int_Con_Apr_Si_Via_P24.DATO9 = Nothing
        Me.Pnl_Jus_Inc_Int_Con_Apr_Si_Via_P24.Location = New System.Drawing.Point(424, 28)
        Me.Pnl_Jus_Inc_Int_Con_Apr_Si_Via_P24.Name = "Pnl_Jus_Inc_Int_Con_Apr_Si_Via_P24"
        Me.Pnl_Jus_Inc_Int_Con_Apr_Si_Via_P24.Size = New System.Drawing.Size(379, 146)
        Me.Pnl_Jus_Inc_Int_Con_Apr_Si_Via_P24.TabIndex = 131
        '
        'Groupb88
        '
        Me.Groupb88.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb88.BorderColor = System.Drawing.Color.Black
        Me.Groupb88.Controls.Add(Me.Lbl_P24_07)
        Me.Groupb88.Controls.Add(Me.Lbl_P24_10)
        Me.Groupb88.Controls.Add(Me.Lbl_P24_06)
        Me.Groupb88.Controls.Add(Me.Lbl_P24_09)
        Me.Groupb88.Controls.Add(Me.Lbl_P24_05)
        Me.Groupb88.Controls.Add(Me.Lbl_P24_08)
        Me.Groupb88.Controls.Add(Me.Control_radio_flat30)
        Me.Groupb88.Controls.Add(Me.Control_radio_flat31)
        Me.Groupb88.Controls.Add(Me.Control_advertencia1)
        Me.Groupb88.Controls.Add(Me.Lbl_P24_03)
        Me.Groupb88.Controls.Add(Me.Radio_P24_02_Si)
        Me.Groupb88.Controls.Add(Me.Radio_P24_02_No)
        Me.Groupb88.Controls.Add(Me.Control_advertencia_P24_01)
        Me.Groupb88.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb88.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb88.Name = "Groupb88"
        Me.Groupb88.Size = New System.Drawing.Size(380, 154)
        Me.Groupb88.TabIndex = 166
        Me.Groupb88.TabStop = False
        Me.Groupb88.Text = Nothing
        '
        'Lbl_P24_07
        '
        Me.Lbl_P24_07.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Lbl_P24_07.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P24_07.Location = New System.Drawing.Point(30, 90)
        Me.Lbl_P24_07.Name = "Lbl_P24_07"
        Me.Lbl_P24_07.Size = New System.Drawing.Size(330, 20)
        Me.Lbl_P24_07.TabIndex = 79
        Me.Lbl_P24_07.Text = "Capacidad portante del vial 20 kN/m²."
        '
        'Lbl_P24_10
        '
        Me.Lbl_P24_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Lbl_P24_10.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P24_10.Location = New System.Drawing.Point(12, 90)
        Me.Lbl_P24_10.Name = "Lbl_P24_10"
        Me.Lbl_P24_10.Size = New System.Drawing.Size(18, 16)
        Me.Lbl_P24_10.TabIndex = 78
        Me.Lbl_P24_10.Text = "c)"
        '
        'Lbl_P24_06
        '
        Me.Lbl_P24_06.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Lbl_P24_06.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P24_06.Location = New System.Drawing.Point(30, 70)
        Me.Lbl_P24_06.Name = "Lbl_P24_06"
        Me.Lbl_P24_06.Size = New System.Drawing.Size(330, 20)
        Me.Lbl_P24_06.TabIndex = 77
        Me.Lbl_P24_06.Text = "Altura mínima libre o gálibo 4,5 m."
        '
        'Lbl_P24_09
        '
        Me.Lbl_P24_09.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Lbl_P24_09.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P24_09.Location = New System.Drawing.Point(12, 70)
        Me.Lbl_P24_09.Name = "Lbl_P24_09"
        Me.Lbl_P24_09.Size = New System.Drawing.Size(18, 16)
        Me.Lbl_P24_09.TabIndex = 76
        Me.Lbl_P24_09.Text = "b)"
        '
        'Lbl_P24_05
        '
        Me.Lbl_P24_05.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Lbl_P24_05.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P24_05.Location = New System.Drawing.Point(30, 50)
        Me.Lbl_P24_05.Name = "Lbl_P24_05"
        Me.Lbl_P24_05.Size = New System.Drawing.Size(330, 20)
        Me.Lbl_P24_05.TabIndex = 75
        Me.Lbl_P24_05.Text = "Anchura mínima libre 3,5 m."
        '
        'Lbl_P24_08
        '
        Me.Lbl_P24_08.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Lbl_P24_08.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P24_08.Location = New System.Drawing.Point(12, 50)
        Me.Lbl_P24_08.Name = "Lbl_P24_08"
        Me.Lbl_P24_08.Size = New System.Drawing.Size(18, 16)
        Me.Lbl_P24_08.TabIndex = 74
        Me.Lbl_P24_08.Text = "a)"
        '
        'Control_radio_flat30
        '
        Me.Control_radio_flat30.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Control_radio_flat30.ButtonColor = System.Drawing.SystemColors.Control
        Me.Control_radio_flat30.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Control_radio_flat30.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_radio_flat30.Location = New System.Drawing.Point(16, FIN_VALORES_RESISTENCIA_PORTA)
        Me.Control_radio_flat30.Name = "Control_radio_flat30"
        Me.Control_radio_flat30.Size = New System.Drawing.Size(305, 20)
        Me.Control_radio_flat30.TabIndex = 0
        Me.Control_radio_flat30.Tag = "1"
        Me.Control_radio_flat30.Text = "Si"
        '
        'Control_radio_flat31
        '
        Me.Control_radio_flat31.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Control_radio_flat31.ButtonColor = System.Drawing.SystemColors.Control
        Me.Control_radio_flat31.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Control_radio_flat31.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_radio_flat31.Location = New System.Drawing.Point(16, 217)
        Me.Control_radio_flat31.Name = "Control_radio_flat31"
        Me.Control_radio_flat31.Size = New System.Drawing.Size(305, 20)
        Me.Control_radio_flat31.TabIndex = 1
        Me.Control_radio_flat31.Tag = "2"
        Me.Control_radio_flat31.Text = "No"
        '
        'Control_advertencia1
        '
        Me.Control_advertencia1.BackColor = System.Drawing.Color.White
        Me.Control_advertencia1.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_advertencia1.Location = New System.Drawing.Point(VALOR_INTERROGACION_1, 213)
        Me.Control_advertencia1.mensaxe = "Se deben cumplir las condiciones anteriores."
        Me.Control_advertencia1.Name = "Control_advertencia1"
        Me.Control_advertencia1.Size = New System.Drawing.Size(25, 25)
        Me.Control_advertencia1.TabIndex = 85
        Me.Control_advertencia1.Visible = False
        '
        'Lbl_P24_03
        '
        Me.Lbl_P24_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Lbl_P24_03.Location = New System.Drawing.Point(8, 12)
        Me.Lbl_P24_03.Name = "Lbl_P24_03"
        Me.Lbl_P24_03.Size = New System.Drawing.Size(352, 34)
        Me.Lbl_P24_03.TabIndex = 132
        Me.Lbl_P24_03.Text = "¿Los viales de aproximación de los vehículos de los bomberos a los espacios de ma" & _
            "niobra cumplen las condiciones siguientes?"
        '
        'Radio_P24_02_Si
        '
        Me.Radio_P24_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P24_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P24_02_Si.Checked = True
        Me.Radio_P24_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P24_02_Si.Location = New System.Drawing.Point(16, 112)
        Me.Radio_P24_02_Si.Name = "Radio_P24_02_Si"
        Me.Radio_P24_02_Si.Size = New System.Drawing.Size(305, 17)
        Me.Radio_P24_02_Si.TabIndex = 80
        Me.Radio_P24_02_Si.TabStop = True
        Me.Radio_P24_02_Si.Tag = "1"
        Me.Radio_P24_02_Si.Text = "Si"
        '
        'Radio_P24_02_No
        '
        Me.Radio_P24_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P24_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P24_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P24_02_No.Location = New System.Drawing.Point(16, 129)
        Me.Radio_P24_02_No.Name = "Radio_P24_02_No"
        Me.Radio_P24_02_No.Size = New System.Drawing.Size(305, 17)
        Me.Radio_P24_02_No.TabIndex = 81
        Me.Radio_P24_02_No.Tag = "2"
        Me.Radio_P24_02_No.Text = "No"
        '
        'Control_advertencia_P24_01
        '
        Me.Control_advertencia_P24_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P24_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P24_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P24_01.Location = New System.Drawing.Point(VALOR_INTERROGACION_1, 125)
        Me.Control_advertencia_P24_01.mensaxe = "Deben cumplirse las condiciones de aproximación a los edificios."
        Me.Control_advertencia_P24_01.Name = "Control_advertencia_P24_01"
        Me.Control_advertencia_P24_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P24_01.TabIndex = 127
        '
        'Lbl_P24_titulo
        '
        Me.Lbl_P24_titulo.BackColor = System.Drawing.Color.White
        Me.Lbl_P24_titulo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_P24_titulo.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P24_titulo.ForeColor = System.Drawing.Color.Black
        Me.Lbl_P24_titulo.Location = New System.Drawing.Point(5, 8)
        Me.Lbl_P24_titulo.Name = "Lbl_P24_titulo"
        Me.Lbl_P24_titulo.Size = New System.Drawing.Size(807, 40)
        Me.Lbl_P24_titulo.TabIndex = 28
        Me.Lbl_P24_titulo.Text = "Condiciones de aproximación y entorno (artículo 1). Sección SI 5 Intervención de " & _
            "los bomberos"
        Me.Lbl_P24_titulo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel25
        '
        Me.Panel25.BackColor = System.Drawing.Color.White
        Me.Panel25.Controls.Add(Me.Groupb91)
        Me.Panel25.Controls.Add(Me.Label84)
        Me.Panel25.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel25.ForeColor = System.Drawing.Color.Black
        Me.Panel25.Location = New System.Drawing.Point(8, 32)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Size = New System.Drawing.Size(817, 520)
        Me.Panel25.TabIndex = 365
        '
        'Groupb91
        '
        Me.Groupb91.BackColor = System.Drawing.Color.White
        Me.Groupb91.BorderColor = System.Drawing.Color.Black
        Me.Groupb91.Controls.Add(Me.Pnl_Jus_Inc_Int_Con_Ent_Zon_P2)
        Me.Groupb91.Controls.Add(Me.Pnl_Jus_Inc_Int_Con_Ent_Zon_Si_P25)
        Me.Groupb91.Controls.Add(Me.Pnl_Jus_Inc_Int_Con_Ent_Via_P25)
        Me.Groupb91.Controls.Add(Me.Pnl_Jus_Inc_Int_Con_Ent_Via_Si_P25)
        Me.Groupb91.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb91.Location = New System.Drawing.Point(4, 60)
        Me.Groupb91.Name = "Groupb91"
        Me.Groupb91.Size = New System.Drawing.Size(809, 456)
        Me.Groupb91.TabIndex = 166
        Me.Groupb91.TabStop = False
        Me.Groupb91.Text = "Entorno de los edificios"
        '
        'Pnl_Jus_Inc_Int_Con_Ent_Zon_P2
        '
        Me.Pnl_Jus_Inc_Int_Con_Ent_Zon_P2.BackColor = System.Drawing.Color.White
        Me.Pnl_Jus_Inc_Int_Con_Ent_Zon_P2.BorderColor = System.Drawing.Color.Black
        Me.Pnl_Jus_Inc_Int_Con_Ent_Zon_P2.Controls.Add(Me.Lbl_P25_03)
        Me.Pnl_Jus_Inc_Int_Con_Ent_Zon_P2.Controls.Add(Me.Radio_P25_02_Si)
        Me.Pnl_Jus_Inc_Int_Con_Ent_Zon_P2.Controls.Add(Me.Radio_P25_02_No)
        Me.Pnl_Jus_Inc_Int_Con_Ent_Zon_P2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pnl_Jus_Inc_Int_Con_Ent_Zon_P2.Location = New System.Drawing.Point(8, 110)
        Me.Pnl_Jus_Inc_Int_Con_Ent_Zon_P2.Name = "Pnl_Jus_Inc_Int_Con_Ent_Zon_P2"
        Me.Pnl_Jus_Inc_Int_Con_Ent_Zon_P2.Size = New System.Drawing.Size(380, 90)
        Me.Pnl_Jus_Inc_Int_Con_Ent_Zon_P2.TabIndex = 167
        Me.Pnl_Jus_Inc_Int_Con_Ent_Zon_P2.TabStop = False
        Me.Pnl_Jus_Inc_Int_Con_Ent_Zon_P2.Text = Nothing
        '
        'Lbl_P25_03
        '
        Me.Lbl_P25_03.Location = New System.Drawing.Point(8, 12)
        Me.Lbl_P25_03.Name = "Lbl_P25_03"
        Me.Lbl_P25_03.Size = New System.Drawing.Size(352, 32)
        Me.Lbl_P25_03.TabIndex = 135
        Me.Lbl_P25_03.Text = "¿Existen zonas edificadas limítrofes o interiores a áreas forestales?"
        '
        'Radio_P25_02_Si
        '
        Me.Radio_P25_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P25_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P25_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P25_02_Si.Location = New System.Drawing.Point(16, 48)
        Me.Radio_P25_02_Si.Name = "Radio_P25_02_Si"
        Me.Radio_P25_02_Si.Size = New System.Drawing.Size(305, 17)
        Me.Radio_P25_02_Si.TabIndex = 0
        Me.Radio_P25_02_Si.Tag = "1"
        Me.Radio_P25_02_Si.Text = "Si"
        '
        'Radio_P25_02_No
        '
        Me.Radio_P25_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P25_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P25_02_No.Checked = True
        Me.Radio_P25_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P25_02_No.Location = New System.Drawing.Point(16, 65)
        Me.Radio_P25_02_No.Name = "Radio_P25_02_No"
        Me.Radio_P25_02_No.Size = New System.Drawing.Size(305, 17)
        Me.Radio_P25_02_No.TabIndex = 1
        Me.Radio_P25_02_No.TabStop = True
        Me.Radio_P25_02_No.Tag = "2"
        Me.Radio_P25_02_No.Text = "No"
        '
        'Pnl_Jus_Inc_Int_Con_Ent_Zon_Si_P25
        '
        Me.Pnl_Jus_Inc_Int_Con_Ent_Zon_Si_P25.Alto_fijo = 82
        Me.Pnl_Jus_Inc_Int_Con_Ent_Zon_Si_P25.Ancho_fijo = 379
        Me.Pnl_Jus_Inc_Int_Con_Ent_Zon_Si_P25.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Pnl_Jus_Inc_Int_Con_Ent_Zon_Si_P25.Controls.Add(Me.Groupb93)
        Me.Pnl_Jus_Inc_Int_Con_Ent_Zon_Si_P25.DATO10 = Nothing
        Me.Pnl_Jus_Inc_Int_Con_Ent_Zon_Si_P25.DATO11 = Nothing
        Me.Pnl_Jus_Inc_Int_Con_Ent_Zon_Si_P25.DATO11a = Nothing
        Me.Pnl_Jus_Inc_Int_Con_Ent_Zon_Si_P25.DATO12 = Nothing
        Me.Pnl_Jus_Inc_Int_Con_Ent_Zon_Si_P25.DATO3 = Nothing
        Me.Pnl_Jus_Inc_Int_Con_Ent_Zon_Si_P25.DATO8 = Nothing
        Me.Pnl_Jus_Inc_Int_Con_Ent_Zon_Si_P25.DATO9 = Nothing
        Me.Pnl_Jus_Inc_Int_Con_Ent_Zon_Si_P25.Location = New System.Drawing.Point(424, 118)
        Me.Pnl_Jus_Inc_Int_Con_Ent_Zon_Si_P25.Name = "Pnl_Jus_Inc_Int_Con_Ent_Zon_Si_P25"
        Me.Pnl_Jus_Inc_Int_Con_Ent_Zon_Si_P25.Size = New System.Drawing.Size(379, 82)
        Me.Pnl_Jus_Inc_Int_Con_Ent_Zon_Si_P25.TabIndex = 166
        '
        'Groupb93
        '
        Me.Groupb93.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb93.BorderColor = System.Drawing.Color.Black
        Me.Groupb93.Controls.Add(Me.Radio_P25_04_SiI)
        Me.Groupb93.Controls.Add(Me.Control_radio_flat48)
        Me.Groupb93.Controls.Add(Me.Control_radio_flat49)
        Me.Groupb93.Controls.Add(Me.Control_advertencia25)
        Me.Groupb93.Controls.Add(Me.Lbl_P25_05)
        Me.Groupb93.Controls.Add(Me.Radio_P25_04_No)
        Me.Groupb93.Controls.Add(Me.Control_advertencia_P25_02)
        Me.Groupb93.Controls.Add(Me.Control_informacion_P25_01)
        Me.Groupb93.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb93.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb93.Name = "Groupb93"
        Me.Groupb93.Size = New System.Drawing.Size(380, 90)
        Me.Groupb93.TabIndex = 166
        Me.Groupb93.TabStop = False
        Me.Groupb93.Text = Nothing
        '
        'Radio_P25_04_SiI
        '
        Me.Radio_P25_04_SiI.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P25_04_SiI.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P25_04_SiI.Checked = True
        Me.Radio_P25_04_SiI.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P25_04_SiI.Location = New System.Drawing.Point(16, 48)
        Me.Radio_P25_04_SiI.Name = "Radio_P25_04_SiI"
        Me.Radio_P25_04_SiI.Size = New System.Drawing.Size(305, 17)
        Me.Radio_P25_04_SiI.TabIndex = 137
        Me.Radio_P25_04_SiI.TabStop = True
        Me.Radio_P25_04_SiI.Tag = "1"
        Me.Radio_P25_04_SiI.Text = "Si"
        '
        'Control_radio_flat48
        '
        Me.Control_radio_flat48.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Control_radio_flat48.ButtonColor = System.Drawing.SystemColors.Control
        Me.Control_radio_flat48.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Control_radio_flat48.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_radio_flat48.Location = New System.Drawing.Point(16, FIN_VALORES_RESISTENCIA_PORTA)
        Me.Control_radio_flat48.Name = "Control_radio_flat48"
        Me.Control_radio_flat48.Size = New System.Drawing.Size(305, 20)
        Me.Control_radio_flat48.TabIndex = 0
        Me.Control_radio_flat48.Tag = "1"
        Me.Control_radio_flat48.Text = "Si"
        '
        'Control_radio_flat49
        '
        Me.Control_radio_flat49.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Control_radio_flat49.ButtonColor = System.Drawing.SystemColors.Control
        Me.Control_radio_flat49.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Control_radio_flat49.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_radio_flat49.Location = New System.Drawing.Point(16, 217)
        Me.Control_radio_flat49.Name = "Control_radio_flat49"
        Me.Control_radio_flat49.Size = New System.Drawing.Size(305, 20)
        Me.Control_radio_flat49.TabIndex = 1
        Me.Control_radio_flat49.Tag = "2"
        Me.Control_radio_flat49.Text = "No"
        '
        'Control_advertencia25
        '
        Me.Control_advertencia25.BackColor = System.Drawing.Color.White
        Me.Control_advertencia25.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia25.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia25.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_advertencia25.Location = New System.Drawing.Point(VALOR_INTERROGACION_1, 213)
        Me.Control_advertencia25.mensaxe = "Se deben cumplir las condiciones anteriores."
        Me.Control_advertencia25.Name = "Control_advertencia25"
        Me.Control_advertencia25.Size = New System.Drawing.Size(25, 25)
        Me.Control_advertencia25.TabIndex = 85
        Me.Control_advertencia25.Visible = False
        '
        'Lbl_P25_05
        '
        Me.Lbl_P25_05.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P25_05.Location = New System.Drawing.Point(8, 12)
        Me.Lbl_P25_05.Name = "Lbl_P25_05"
        Me.Lbl_P25_05.Size = New System.Drawing.Size(328, 16)
        Me.Lbl_P25_05.TabIndex = 130
        Me.Lbl_P25_05.Text = "¿Se cumplen estas condiciones? (Ver información)"
        '
        'Radio_P25_04_No
        '
        Me.Radio_P25_04_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P25_04_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P25_04_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P25_04_No.Location = New System.Drawing.Point(16, 65)
        Me.Radio_P25_04_No.Name = "Radio_P25_04_No"
        Me.Radio_P25_04_No.Size = New System.Drawing.Size(305, 17)
        Me.Radio_P25_04_No.TabIndex = 81
    End Sub

End Class
