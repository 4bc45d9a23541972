Partial Class Form_Codigo_Tecnico_DB_HS
    Inherits formulario_resx.form_resx

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart27()
        '
        'Radio_P2202_01_No
        '
        Me.Radio_P2202_01_No.Name = "Radio_P2202_01_No"
        Me.Radio_P2202_01_No.sAdvertencia = "Control_advertencia_P2202_01"
        Me.Radio_P2202_01_No.Size = New System.Drawing.Size(305, 20)
        Me.Radio_P2202_01_No.TabIndex = 1
        Me.Radio_P2202_01_No.Tag = "2"
        Me.Radio_P2202_01_No.Text = "No"
        '
        'Panel_DB_HS_23
        '
        Me.Panel_DB_HS_23.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS_23.Controls.Add(Me.Label280)
        Me.Panel_DB_HS_23.Controls.Add(Me.Groupb297)
        Me.Panel_DB_HS_23.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS_23.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS_23.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS_23.Name = "Panel_DB_HS_23"
        Me.Panel_DB_HS_23.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS_23.TabIndex = 451
        '
        'Label280
        '
        Me.Label280.BackColor = System.Drawing.Color.White
        Me.Label280.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label280.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label280.ForeColor = System.Drawing.Color.Black
        Me.Label280.Location = New System.Drawing.Point(5, 8)
        Me.Label280.Name = "Label280"
        Me.Label280.Size = New System.Drawing.Size(807, 40)
        Me.Label280.TabIndex = 128
        Me.Label280.Text = "Diseño (artículo 2). Sección HS 1 Protección frente a la humedad"
        Me.Label280.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb297
        '
        Me.Groupb297.BackColor = System.Drawing.Color.White
        Me.Groupb297.BorderColor = System.Drawing.Color.Black
        Me.Groupb297.Controls.Add(Me.Groupb298)
        Me.Groupb297.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb297.Location = New System.Drawing.Point(4, 60)
        Me.Groupb297.Name = "Groupb297"
        Me.Groupb297.Size = New System.Drawing.Size(809, 456)
        Me.Groupb297.TabIndex = 139
        Me.Groupb297.TabStop = False
        Me.Groupb297.Text = "Cubiertas (artículo 2.4)"
        '
        'Groupb298
        '
        Me.Groupb298.BorderColor = System.Drawing.Color.Black
        Me.Groupb298.Controls.Add(Me.Groupb299)
        Me.Groupb298.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb298.Location = New System.Drawing.Point(4, 22)
        Me.Groupb298.Name = "Groupb298"
        Me.Groupb298.Size = New System.Drawing.Size(801, 430)
        Me.Groupb298.TabIndex = 147
        Me.Groupb298.TabStop = False
        Me.Groupb298.Text = "Condiciones de los componentes (artículo 2.4.3)"
        '
        'Groupb299
        '
        Me.Groupb299.BorderColor = System.Drawing.Color.Black
        Me.Groupb299.Controls.Add(Me.TPanel_P23_01)
        Me.Groupb299.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb299.Location = New System.Drawing.Point(4, 22)
        Me.Groupb299.Name = "Groupb299"
        Me.Groupb299.Size = New System.Drawing.Size(792, 404)
        Me.Groupb299.TabIndex = 145
        Me.Groupb299.TabStop = False
        Me.Groupb299.Text = "Capa de protección (artículo 2.4.3.5)"
        '
        'TPanel_P23_01
        '
        Me.TPanel_P23_01.Alto_fijo = 193
        Me.TPanel_P23_01.Ancho_fijo = 378
        Me.TPanel_P23_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P23_01.Controls.Add(Me.Groupb301)
        Me.TPanel_P23_01.DATO10 = Nothing
        Me.TPanel_P23_01.DATO11 = Nothing
        Me.TPanel_P23_01.DATO11a = Nothing
        Me.TPanel_P23_01.DATO12 = Nothing
        Me.TPanel_P23_01.DATO3 = Nothing
        Me.TPanel_P23_01.DATO8 = Nothing
        Me.TPanel_P23_01.DATO9 = Nothing
        Me.TPanel_P23_01.Location = New System.Drawing.Point(5, 28)
        Me.TPanel_P23_01.Name = "TPanel_P23_01"
        Me.TPanel_P23_01.Size = New System.Drawing.Size(378, 193)
        Me.TPanel_P23_01.TabIndex = 182
        '
        'Groupb301
        '
        Me.Groupb301.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb301.BorderColor = System.Drawing.Color.Black
        Me.Groupb301.Controls.Add(Me.TPanel_P23_01_01)
        Me.Groupb301.Controls.Add(Me.Label301)
        Me.Groupb301.Controls.Add(Me.Radio_P23_01_Si)
        Me.Groupb301.Controls.Add(Me.Radio_P23_01_No)
        Me.Groupb301.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb301.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb301.Name = "Groupb301"
        Me.Groupb301.Size = New System.Drawing.Size(380, 202)
        Me.Groupb301.TabIndex = 166
        Me.Groupb301.TabStop = False
        Me.Groupb301.Text = Nothing
        '
        'TPanel_P23_01_01
        '
        Me.TPanel_P23_01_01.Alto_fijo = 119
        Me.TPanel_P23_01_01.Ancho_fijo = 358
        Me.TPanel_P23_01_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P23_01_01.Controls.Add(Me.Groupb302)
        Me.TPanel_P23_01_01.DATO10 = Nothing
        Me.TPanel_P23_01_01.DATO11 = Nothing
        Me.TPanel_P23_01_01.DATO11a = Nothing
        Me.TPanel_P23_01_01.DATO12 = Nothing
        Me.TPanel_P23_01_01.DATO3 = Nothing
        Me.TPanel_P23_01_01.DATO8 = Nothing
        Me.TPanel_P23_01_01.DATO9 = Nothing
        Me.TPanel_P23_01_01.Location = New System.Drawing.Point(18, 56)
        Me.TPanel_P23_01_01.Name = "TPanel_P23_01_01"
        Me.TPanel_P23_01_01.Size = New System.Drawing.Size(358, 119)
        Me.TPanel_P23_01_01.TabIndex = 181
        Me.TPanel_P23_01_01.Visible = False
        '
        'Groupb302
        '
        Me.Groupb302.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb302.BorderColor = System.Drawing.Color.Black
        Me.Groupb302.Controls.Add(Me.Ckb_P23_04)
        Me.Groupb302.Controls.Add(Me.Ckb_P23_02)
        Me.Groupb302.Controls.Add(Me.Ckb_P23_03)
        Me.Groupb302.Controls.Add(Me.Ckb_P23_01)
        Me.Groupb302.Controls.Add(Me.Label281)
        Me.Groupb302.Controls.Add(Me.Control_advertencia_P23_01)
        Me.Groupb302.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb302.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb302.Name = "Groupb302"
        Me.Groupb302.Size = New System.Drawing.Size(360, 128)
        Me.Groupb302.TabIndex = 166
        Me.Groupb302.TabStop = False
        Me.Groupb302.Text = Nothing
        '
        'Ckb_P23_04
        '
        Me.Ckb_P23_04.Location = New System.Drawing.Point(16, 104)
        Me.Ckb_P23_04.Name = "Ckb_P23_04"
        Me.Ckb_P23_04.Size = New System.Drawing.Size(320, 20)
        Me.Ckb_P23_04.TabIndex = 178
        Me.Ckb_P23_04.Tag = "4"
        Me.Ckb_P23_04.Text = "Otros materiales de características análogas"
        '
        'Ckb_P23_02
        '
        Me.Ckb_P23_02.Location = New System.Drawing.Point(16, 56)
        Me.Ckb_P23_02.Name = "Ckb_P23_02"
        Me.Ckb_P23_02.Size = New System.Drawing.Size(320, 20)
        Me.Ckb_P23_02.TabIndex = 177
        Me.Ckb_P23_02.Tag = "2"
        Me.Ckb_P23_02.Text = "Capa de hormigón"
        '
        'Ckb_P23_03
        '
        Me.Ckb_P23_03.Location = New System.Drawing.Point(16, 80)
        Me.Ckb_P23_03.Name = "Ckb_P23_03"
        Me.Ckb_P23_03.Size = New System.Drawing.Size(320, 20)
        Me.Ckb_P23_03.TabIndex = 176
        Me.Ckb_P23_03.Tag = "3"
        Me.Ckb_P23_03.Text = "Adoquinado"
        '
        'Ckb_P23_01
        '
        Me.Ckb_P23_01.Location = New System.Drawing.Point(16, 32)
        Me.Ckb_P23_01.Name = "Ckb_P23_01"
        Me.Ckb_P23_01.Size = New System.Drawing.Size(310, 20)
        Me.Ckb_P23_01.TabIndex = 175
        Me.Ckb_P23_01.Tag = "1"
        Me.Ckb_P23_01.Text = "Aglomerado asfáltico"
        '
        'Label281
        '
        Me.Label281.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label281.Location = New System.Drawing.Point(8, 12)
        Me.Label281.Name = "Label281"
        Me.Label281.Size = New System.Drawing.Size(310, 16)
        Me.Label281.TabIndex = 73
        Me.Label281.Text = "¿De que son las capas de rodadura?"
        '
        'Control_advertencia_P23_01
        '
        Me.Control_advertencia_P23_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P23_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P23_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P23_01.Location = New System.Drawing.Point(330, 14)
        Me.Control_advertencia_P23_01.mensaxe = "ADVERTENCIA: ""Debes escoger al menos una opción""."
        Me.Control_advertencia_P23_01.Name = "Control_advertencia_P23_01"
        Me.Control_advertencia_P23_01.Size = New System.Drawing.Size(25, 25)
        Me.Control_advertencia_P23_01.TabIndex = 182
        '
        'Label301
        '
        Me.Label301.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label301.Location = New System.Drawing.Point(8, 12)
        Me.Label301.Name = "Label301"
        Me.Label301.Size = New System.Drawing.Size(336, 20)
        Me.Label301.TabIndex = 73
        Me.Label301.Text = "¿Existen capas de rodadura? (apartado 2.4.3.5.4)"
        '
        'Radio_P23_01_Si
        '
        Me.Radio_P23_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P23_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P23_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P23_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P23_01_Si.Location = New System.Drawing.Point(16, 36)
        Me.Radio_P23_01_Si.Name = "Radio_P23_01_Si"
        Me.Radio_P23_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P23_01_Si.TabIndex = 0
        Me.Radio_P23_01_Si.Tag = "1"
        Me.Radio_P23_01_Si.Text = "Si"
        '
        'Radio_P23_01_No
        '
        Me.Radio_P23_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P23_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P23_01_No.Checked = True
        Me.Radio_P23_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P23_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P23_01_No.Location = New System.Drawing.Point(16, 178)
        Me.Radio_P23_01_No.Name = "Radio_P23_01_No"
        Me.Radio_P23_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P23_01_No.TabIndex = 1
        Me.Radio_P23_01_No.TabStop = True
        Me.Radio_P23_01_No.Tag = "2"
        Me.Radio_P23_01_No.Text = "No"
        '
        'Panel_DB_HS_23_01
        '
        Me.Panel_DB_HS_23_01.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS_23_01.Controls.Add(Me.Label303)
        Me.Panel_DB_HS_23_01.Controls.Add(Me.Groupb303)
        Me.Panel_DB_HS_23_01.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS_23_01.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS_23_01.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS_23_01.Name = "Panel_DB_HS_23_01"
        Me.Panel_DB_HS_23_01.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS_23_01.TabIndex = 452
        '
        'Label303
        '
        Me.Label303.BackColor = System.Drawing.Color.White
        Me.Label303.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label303.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label303.ForeColor = System.Drawing.Color.Black
        Me.Label303.Location = New System.Drawing.Point(5, 8)
        Me.Label303.Name = "Label303"
        Me.Label303.Size = New System.Drawing.Size(807, 40)
        Me.Label303.TabIndex = 128
        Me.Label303.Text = "Diseño (artículo 2). Sección HS 1 Protección frente a la humedad"
        Me.Label303.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb303
        '
        Me.Groupb303.BackColor = System.Drawing.Color.White
        Me.Groupb303.BorderColor = System.Drawing.Color.Black
        Me.Groupb303.Controls.Add(Me.Groupb304)
        Me.Groupb303.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb303.Location = New System.Drawing.Point(4, 60)
        Me.Groupb303.Name = "Groupb303"
        Me.Groupb303.Size = New System.Drawing.Size(809, 456)
        Me.Groupb303.TabIndex = 139
        Me.Groupb303.TabStop = False
        Me.Groupb303.Text = "Cubiertas (artículo 2.4)"
        '
        'Groupb304
        '
        Me.Groupb304.BorderColor = System.Drawing.Color.Black
        Me.Groupb304.Controls.Add(Me.Groupb305)
        Me.Groupb304.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb304.Location = New System.Drawing.Point(4, 22)
        Me.Groupb304.Name = "Groupb304"
        Me.Groupb304.Size = New System.Drawing.Size(801, 430)
        Me.Groupb304.TabIndex = 147
        Me.Groupb304.TabStop = False
        Me.Groupb304.Text = "Condiciones de los componentes (artículo 2.4.3)"
        '
        'Groupb305
        '
        Me.Groupb305.BorderColor = System.Drawing.Color.Black
        Me.Groupb305.Controls.Add(Me.TPanel_P2301_02)
        Me.Groupb305.Controls.Add(Me.TPanel_P2301_02_01)
        Me.Groupb305.Controls.Add(Me.TPanel_P2301_01_01)
        Me.Groupb305.Controls.Add(Me.TPanel_P2301_01)
        Me.Groupb305.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb305.Location = New System.Drawing.Point(4, 22)
        Me.Groupb305.Name = "Groupb305"
        Me.Groupb305.Size = New System.Drawing.Size(792, 404)
        Me.Groupb305.TabIndex = 144
        Me.Groupb305.TabStop = False
        Me.Groupb305.Text = "Capa de protección (artículo 2.4.3.5)"
        '
        'TPanel_P2301_02
        '
        Me.TPanel_P2301_02.Alto_fijo = 165
        Me.TPanel_P2301_02.Ancho_fijo = 378
        Me.TPanel_P2301_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P2301_02.Controls.Add(Me.Groupb306)
        Me.TPanel_P2301_02.DATO10 = Nothing
        Me.TPanel_P2301_02.DATO11 = Nothing
        Me.TPanel_P2301_02.DATO11a = Nothing
        Me.TPanel_P2301_02.DATO12 = Nothing
        Me.TPanel_P2301_02.DATO3 = Nothing
        Me.TPanel_P2301_02.DATO8 = Nothing
        Me.TPanel_P2301_02.DATO9 = Nothing
        Me.TPanel_P2301_02.Location = New System.Drawing.Point(6, 110)
        Me.TPanel_P2301_02.Name = "TPanel_P2301_02"
        Me.TPanel_P2301_02.Size = New System.Drawing.Size(378, 165)
        Me.TPanel_P2301_02.TabIndex = 157
        '
        'Groupb306
        '
        Me.Groupb306.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb306.BorderColor = System.Drawing.Color.Black
        Me.Groupb306.Controls.Add(Me.Label304)
        Me.Groupb306.Controls.Add(Me.Radio_P2301_02_Si)
        Me.Groupb306.Controls.Add(Me.Radio_P2301_02_No)
        Me.Groupb306.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb306.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb306.Name = "Groupb306"
        Me.Groupb306.Size = New System.Drawing.Size(380, 174)
        Me.Groupb306.TabIndex = 166
        Me.Groupb306.TabStop = False
        Me.Groupb306.Text = Nothing
        '
        'Label304
        '
        Me.Label304.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label304.Location = New System.Drawing.Point(8, 12)
        Me.Label304.Name = "Label304"
        Me.Label304.Size = New System.Drawing.Size(344, 112)
        Me.Label304.TabIndex = 73
        Me.Label304.Text = "¿El aglomerado asfáltico se vierte sobre una capa de mortero dispuesta sobre la i" & _
            "mpermeabilización?"
        '
        'Radio_P2301_02_Si
        '
        Me.Radio_P2301_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P2301_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P2301_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P2301_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P2301_02_Si.Location = New System.Drawing.Point(16, 134)
        Me.Radio_P2301_02_Si.Name = "Radio_P2301_02_Si"
        Me.Radio_P2301_02_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P2301_02_Si.sPanel = "TPanel_P2301_02_01"
        Me.Radio_P2301_02_Si.TabIndex = 0
        Me.Radio_P2301_02_Si.Tag = "1"
        Me.Radio_P2301_02_Si.Text = "Si"
        '
        'Radio_P2301_02_No
        '
        Me.Radio_P2301_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P2301_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P2301_02_No.Checked = True
        Me.Radio_P2301_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P2301_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P2301_02_No.Location = New System.Drawing.Point(16, 150)
        Me.Radio_P2301_02_No.Name = "Radio_P2301_02_No"
        Me.Radio_P2301_02_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P2301_02_No.TabIndex = 1
        Me.Radio_P2301_02_No.TabStop = True
        Me.Radio_P2301_02_No.Tag = "2"
        Me.Radio_P2301_02_No.Text = "No"
        '
        'TPanel_P2301_02_01
        '
        Me.TPanel_P2301_02_01.Alto_fijo = 165
        Me.TPanel_P2301_02_01.Ancho_fijo = 378
        Me.TPanel_P2301_02_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P2301_02_01.Controls.Add(Me.Groupb307)
        Me.TPanel_P2301_02_01.DATO10 = Nothing
        Me.TPanel_P2301_02_01.DATO11 = Nothing
        Me.TPanel_P2301_02_01.DATO11a = Nothing
        Me.TPanel_P2301_02_01.DATO12 = Nothing
        Me.TPanel_P2301_02_01.DATO3 = Nothing
        Me.TPanel_P2301_02_01.DATO8 = Nothing
        Me.TPanel_P2301_02_01.DATO9 = Nothing
        Me.TPanel_P2301_02_01.Location = New System.Drawing.Point(409, 110)
        Me.TPanel_P2301_02_01.Name = "TPanel_P2301_02_01"
        Me.TPanel_P2301_02_01.Size = New System.Drawing.Size(378, 165)
        Me.TPanel_P2301_02_01.TabIndex = 156
        Me.TPanel_P2301_02_01.Visible = False
        '
        'Groupb307
        '
        Me.Groupb307.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb307.BorderColor = System.Drawing.Color.Black
        Me.Groupb307.Controls.Add(Me.Control_advertencia_P2301_02)
        Me.Groupb307.Controls.Add(Me.Label306)
        Me.Groupb307.Controls.Add(Me.Radio_P2301_02_Si_01_Si)
        Me.Groupb307.Controls.Add(Me.Radio_P2301_02_Si_01_No)
        Me.Groupb307.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb307.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb307.Name = "Groupb307"
        Me.Groupb307.Size = New System.Drawing.Size(380, 174)
        Me.Groupb307.TabIndex = 166
        Me.Groupb307.TabStop = False
        Me.Groupb307.Text = Nothing
        '
        'Control_advertencia_P2301_02
        '
        Me.Control_advertencia_P2301_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P2301_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P2301_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P2301_02.Location = New System.Drawing.Point(350, 144)
        Me.Control_advertencia_P2301_02.mensaxe = "ADVERTENCIA: ""Cuando el aglomerado asfáltico se vierta en caliente directamente so" & _
            "bre la impermeabilización, el espesor mínimo de la capa de aglomerado debe ser 8 " & _
            "cm. (apartado 2.4.3.5.4.2)""."
        Me.Control_advertencia_P2301_02.Name = "Control_advertencia_P2301_02"
        Me.Control_advertencia_P2301_02.Size = New System.Drawing.Size(25, 25)
        Me.Control_advertencia_P2301_02.TabIndex = 87
        Me.Control_advertencia_P2301_02.Visible = False
        '
        'Label306
        '
        Me.Label306.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label306.Location = New System.Drawing.Point(8, 12)
        Me.Label306.Name = "Label306"
        Me.Label306.Size = New System.Drawing.Size(342, 118)
        Me.Label306.TabIndex = 73
        Me.Label306.Text = "¿Cuándo el aglomerado asfáltico se vierte sobre una capa de mortero dispuesta sob" & _
            "re la impermeabilización, se interpondrá entre estas dos capas una capa separado" & _
            "ra para evitar la adherencia entre ellas de 4 cm de espesor como máximo y armada" & _
            " de tal manera que se evite su figuración. Esta capa de mortero debe aplicarse s" & _
            "obre el impermeabilizante en los puntos singulares que estén impermeabilizados?"
        '
        'Radio_P2301_02_Si_01_Si
        '
        Me.Radio_P2301_02_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P2301_02_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P2301_02_Si_01_Si.Checked = True
        Me.Radio_P2301_02_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P2301_02_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P2301_02_Si_01_Si.Location = New System.Drawing.Point(16, 134)
        Me.Radio_P2301_02_Si_01_Si.Name = "Radio_P2301_02_Si_01_Si"
        Me.Radio_P2301_02_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P2301_02_Si_01_Si.TabIndex = 0
        Me.Radio_P2301_02_Si_01_Si.TabStop = True
        Me.Radio_P2301_02_Si_01_Si.Tag = "1"
        Me.Radio_P2301_02_Si_01_Si.Text = "Si"
        '
        'Radio_P2301_02_Si_01_No
        '
        Me.Radio_P2301_02_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P2301_02_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P2301_02_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P2301_02_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P2301_02_Si_01_No.Location = New System.Drawing.Point(16, 150)
        Me.Radio_P2301_02_Si_01_No.Name = "Radio_P2301_02_Si_01_No"
        Me.Radio_P2301_02_Si_01_No.sAdvertencia = "Control_advertencia_P2301_02"
        Me.Radio_P2301_02_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P2301_02_Si_01_No.TabIndex = 1
        Me.Radio_P2301_02_Si_01_No.Tag = "2"
        Me.Radio_P2301_02_Si_01_No.Text = "No"
        '
        'TPanel_P2301_01_01
        '
        Me.TPanel_P2301_01_01.Alto_fijo = 77
        Me.TPanel_P2301_01_01.Ancho_fijo = 378
        Me.TPanel_P2301_01_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P2301_01_01.Controls.Add(Me.Groupb308)
        Me.TPanel_P2301_01_01.DATO10 = Nothing
        Me.TPanel_P2301_01_01.DATO11 = Nothing
        Me.TPanel_P2301_01_01.DATO11a = Nothing
        Me.TPanel_P2301_01_01.DATO12 = Nothing
        Me.TPanel_P2301_01_01.DATO3 = Nothing
        Me.TPanel_P2301_01_01.DATO8 = Nothing
        Me.TPanel_P2301_01_01.DATO9 = Nothing
        Me.TPanel_P2301_01_01.Location = New System.Drawing.Point(409, 28)
        Me.TPanel_P2301_01_01.Name = "TPanel_P2301_01_01"
        Me.TPanel_P2301_01_01.Size = New System.Drawing.Size(378, 77)
        Me.TPanel_P2301_01_01.TabIndex = 155
        Me.TPanel_P2301_01_01.Visible = False
        '
        'Groupb308
        '
        Me.Groupb308.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb308.BorderColor = System.Drawing.Color.Black
        Me.Groupb308.Controls.Add(Me.Control_advertencia_P2301_01)
        Me.Groupb308.Controls.Add(Me.Label307)
        Me.Groupb308.Controls.Add(Me.Radio_P2301_01_Si_01_Si)
        Me.Groupb308.Controls.Add(Me.Radio_P2301_01_Si_01_No)
        Me.Groupb308.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb308.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb308.Name = "Groupb308"
        Me.Groupb308.Size = New System.Drawing.Size(380, 86)
        Me.Groupb308.TabIndex = 166
        Me.Groupb308.TabStop = False
        Me.Groupb308.Text = Nothing
        '
        'Control_advertencia_P2301_01
        '
        Me.Control_advertencia_P2301_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P2301_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P2301_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P2301_01.Location = New System.Drawing.Point(350, 56)
        Me.Control_advertencia_P2301_01.mensaxe = "ADVERTENCIA: ""Cuando el aglomerado asfáltico se vierta en caliente directamente so" & _
            "bre la impermeabilización, el espesor mínimo de la capa de aglomerado debe ser 8 " & _
            "cm. (apartado 2.4.3.5.4.2)""."
        Me.Control_advertencia_P2301_01.Name = "Control_advertencia_P2301_01"
        Me.Control_advertencia_P2301_01.Size = New System.Drawing.Size(25, 25)
        Me.Control_advertencia_P2301_01.TabIndex = 87
        Me.Control_advertencia_P2301_01.Visible = False
        '
        'Label307
        '
        Me.Label307.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label307.Location = New System.Drawing.Point(8, 12)
        Me.Label307.Name = "Label307"
        Me.Label307.Size = New System.Drawing.Size(338, 30)
        Me.Label307.TabIndex = 73
        Me.Label307.Text = "¿El espesor mínimo de la capa de aglomerado será al menos de 8 cm?"
        '
        'Radio_P2301_01_Si_01_Si
        '
        Me.Radio_P2301_01_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P2301_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P2301_01_Si_01_Si.Checked = True
        Me.Radio_P2301_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P2301_01_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P2301_01_Si_01_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P2301_01_Si_01_Si.Name = "Radio_P2301_01_Si_01_Si"
        Me.Radio_P2301_01_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P2301_01_Si_01_Si.TabIndex = 0
        Me.Radio_P2301_01_Si_01_Si.TabStop = True
        Me.Radio_P2301_01_Si_01_Si.Tag = "1"
        Me.Radio_P2301_01_Si_01_Si.Text = "Si"
        '
        'Radio_P2301_01_Si_01_No
        '
        Me.Radio_P2301_01_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P2301_01_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P2301_01_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P2301_01_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P2301_01_Si_01_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P2301_01_Si_01_No.Name = "Radio_P2301_01_Si_01_No"
        Me.Radio_P2301_01_Si_01_No.sAdvertencia = "Control_advertencia_P2301_01"
        Me.Radio_P2301_01_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P2301_01_Si_01_No.TabIndex = 1
        Me.Radio_P2301_01_Si_01_No.Tag = "2"
        Me.Radio_P2301_01_Si_01_No.Text = "No"
        '
        'TPanel_P2301_01
        '
        Me.TPanel_P2301_01.Alto_fijo = 77
        Me.TPanel_P2301_01.Ancho_fijo = 378
        Me.TPanel_P2301_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P2301_01.Controls.Add(Me.Groupb309)
        Me.TPanel_P2301_01.DATO10 = Nothing
        Me.TPanel_P2301_01.DATO11 = Nothing
        Me.TPanel_P2301_01.DATO11a = Nothing
        Me.TPanel_P2301_01.DATO12 = Nothing
        Me.TPanel_P2301_01.DATO3 = Nothing
        Me.TPanel_P2301_01.DATO8 = Nothing
        Me.TPanel_P2301_01.DATO9 = Nothing
        Me.TPanel_P2301_01.Location = New System.Drawing.Point(5, 28)
        Me.TPanel_P2301_01.Name = "TPanel_P2301_01"
        Me.TPanel_P2301_01.Size = New System.Drawing.Size(378, 77)
        Me.TPanel_P2301_01.TabIndex = 153
        '
        'Groupb309
        '
        Me.Groupb309.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb309.BorderColor = System.Drawing.Color.Black
        Me.Groupb309.Controls.Add(Me.Label308)
        Me.Groupb309.Controls.Add(Me.Radio_P2301_01_Si)
        Me.Groupb309.Controls.Add(Me.Radio_P2301_01_No)
        Me.Groupb309.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb309.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb309.Name = "Groupb309"
        Me.Groupb309.Size = New System.Drawing.Size(380, 86)
        Me.Groupb309.TabIndex = 166
        Me.Groupb309.TabStop = False
        Me.Groupb309.Text = Nothing
        '
        'Label308
        '
        Me.Label308.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label308.Location = New System.Drawing.Point(8, 12)
        Me.Label308.Name = "Label308"
        Me.Label308.Size = New System.Drawing.Size(340, 30)
        Me.Label308.TabIndex = 73
        Me.Label308.Text = "¿El aglomerado asfáltico se vierte en caliente directamente sobre la impermeabiliz" & _
            "ación?"
        '
        'Radio_P2301_01_Si
        '
        Me.Radio_P2301_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P2301_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P2301_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P2301_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P2301_01_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P2301_01_Si.Name = "Radio_P2301_01_Si"
        Me.Radio_P2301_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P2301_01_Si.sPanel = "TPanel_P2301_01_01"
        Me.Radio_P2301_01_Si.TabIndex = 0
        Me.Radio_P2301_01_Si.Tag = "1"
        Me.Radio_P2301_01_Si.Text = "Si"
        '
        'Radio_P2301_01_No
        '
        Me.Radio_P2301_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P2301_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P2301_01_No.Checked = True
        Me.Radio_P2301_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P2301_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P2301_01_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P2301_01_No.Name = "Radio_P2301_01_No"
        Me.Radio_P2301_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P2301_01_No.TabIndex = 1
        Me.Radio_P2301_01_No.TabStop = True
        Me.Radio_P2301_01_No.Tag = "2"
        Me.Radio_P2301_01_No.Text = "No"
        '
        'Panel_DB_HS_24
        '
        Me.Panel_DB_HS_24.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS_24.Controls.Add(Me.Label309)
        Me.Panel_DB_HS_24.Controls.Add(Me.Groupb310)
        Me.Panel_DB_HS_24.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS_24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS_24.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS_24.Name = "Panel_DB_HS_24"
        Me.Panel_DB_HS_24.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS_24.TabIndex = 453
        '
        'Label309
        '
        Me.Label309.BackColor = System.Drawing.Color.White
        Me.Label309.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label309.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label309.ForeColor = System.Drawing.Color.Black
        Me.Label309.Location = New System.Drawing.Point(5, 8)
        Me.Label309.Name = "Label309"
        Me.Label309.Size = New System.Drawing.Size(807, 40)
        Me.Label309.TabIndex = 128
        Me.Label309.Text = "Diseño (artículo 2). Sección HS 1 Protección frente a la humedad"
        Me.Label309.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb310
        '
        Me.Groupb310.BackColor = System.Drawing.Color.White
        Me.Groupb310.BorderColor = System.Drawing.Color.Black
        Me.Groupb310.Controls.Add(Me.Groupb311)
        Me.Groupb310.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb310.Location = New System.Drawing.Point(4, 60)
        Me.Groupb310.Name = "Groupb310"
        Me.Groupb310.Size = New System.Drawing.Size(809, 456)
        Me.Groupb310.TabIndex = 139
        Me.Groupb310.TabStop = False
        Me.Groupb310.Text = "Cubiertas (artículo 2.4)"
        '
        'Groupb311
        '
        Me.Groupb311.BorderColor = System.Drawing.Color.Black
        Me.Groupb311.Controls.Add(Me.Groupb312)
        Me.Groupb311.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb311.Location = New System.Drawing.Point(4, 22)
        Me.Groupb311.Name = "Groupb311"
        Me.Groupb311.Size = New System.Drawing.Size(801, 430)
        Me.Groupb311.TabIndex = 147
        Me.Groupb311.TabStop = False
        Me.Groupb311.Text = "Condiciones de los componentes (artículo 2.4.3)"
        '
        'Groupb312
        '
        Me.Groupb312.BorderColor = System.Drawing.Color.Black
        Me.Groupb312.Controls.Add(Me.TPanel_P24_01_03)
        Me.Groupb312.Controls.Add(Me.TPanel_P24_01_02)
        Me.Groupb312.Controls.Add(Me.TPanel_P24_01_01)
        Me.Groupb312.Controls.Add(Me.TPanel_P24_01)
        Me.Groupb312.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb312.Location = New System.Drawing.Point(4, 22)
        Me.Groupb312.Name = "Groupb312"
        Me.Groupb312.Size = New System.Drawing.Size(792, 404)
        Me.Groupb312.TabIndex = 144
        Me.Groupb312.TabStop = False
        Me.Groupb312.Text = "Capa de protección (artículo 2.4.3.5)"
        '
        'TPanel_P24_01_03
        '
        Me.TPanel_P24_01_03.Alto_fijo = 121
        Me.TPanel_P24_01_03.Ancho_fijo = 378
        Me.TPanel_P24_01_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P24_01_03.Controls.Add(Me.Groupb313)
        Me.TPanel_P24_01_03.DATO10 = Nothing
        Me.TPanel_P24_01_03.DATO11 = Nothing
        Me.TPanel_P24_01_03.DATO11a = Nothing
        Me.TPanel_P24_01_03.DATO12 = Nothing
        Me.TPanel_P24_01_03.DATO3 = Nothing
        Me.TPanel_P24_01_03.DATO8 = Nothing
        Me.TPanel_P24_01_03.DATO9 = Nothing
        Me.TPanel_P24_01_03.Location = New System.Drawing.Point(409, 222)
        Me.TPanel_P24_01_03.Name = "TPanel_P24_01_03"
        Me.TPanel_P24_01_03.Size = New System.Drawing.Size(379, 121)
        Me.TPanel_P24_01_03.TabIndex = 157
        Me.TPanel_P24_01_03.Visible = False
        '
        'Groupb313
        '
        Me.Groupb313.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb313.BorderColor = System.Drawing.Color.Black
        Me.Groupb313.Controls.Add(Me.Control_advertencia_P24_03)
        Me.Groupb313.Controls.Add(Me.Label310)
        Me.Groupb313.Controls.Add(Me.Radio_P24_01_Si_03_Si)
        Me.Groupb313.Controls.Add(Me.Radio_P24_01_Si_03_No)
        Me.Groupb313.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb313.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb313.Name = "Groupb313"
        Me.Groupb313.Size = New System.Drawing.Size(380, 130)
        Me.Groupb313.TabIndex = 166
        Me.Groupb313.TabStop = False
        Me.Groupb313.Text = Nothing
        '
        'Control_advertencia_P24_03
        '
        Me.Control_advertencia_P24_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P24_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P24_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P24_03.Location = New System.Drawing.Point(350, 100)
        Me.Control_advertencia_P24_03.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones""."
        Me.Control_advertencia_P24_03.Name = "Control_advertencia_P24_03"
        Me.Control_advertencia_P24_03.Size = New System.Drawing.Size(25, 25)
        Me.Control_advertencia_P24_03.TabIndex = 87
        Me.Control_advertencia_P24_03.Visible = False
        '
        'Label310
        '
        Me.Label310.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label310.Location = New System.Drawing.Point(8, 12)
        Me.Label310.Name = "Label310"
        Me.Label310.Size = New System.Drawing.Size(342, 74)
        Me.Label310.TabIndex = 73
    End Sub

End Class
