Partial Public Class Form_Codigo_Tecnico_DB_SI
    Inherits formulario_resx.form_resx

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
            '
            'Panel30
            '
            Me.Panel30.Size = New System.Drawing.Size(817, 520)
            Me.Panel30.TabIndex = 368
            '
            'Groupb98
            '
            Me.Groupb98.BackColor = System.Drawing.Color.White
            Me.Groupb98.BorderColor = System.Drawing.Color.Black
            Me.Groupb98.Controls.Add(Me.Pnl_Jus_Inc_Res_Ele_Cum_P30)
            Me.Groupb98.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Groupb98.Location = New System.Drawing.Point(4, 241)
            Me.Groupb98.Name = "Groupb98"
            Me.Groupb98.Size = New System.Drawing.Size(809, 117)
            Me.Groupb98.TabIndex = 170
            Me.Groupb98.TabStop = False
            Me.Groupb98.Text = "Elementos estructurales secundarios (artículo 4)"
            '
            'Pnl_Jus_Inc_Res_Ele_Cum_P30
            '
            Me.Pnl_Jus_Inc_Res_Ele_Cum_P30.BackColor = System.Drawing.Color.White
            Me.Pnl_Jus_Inc_Res_Ele_Cum_P30.BorderColor = System.Drawing.Color.Black
            Me.Pnl_Jus_Inc_Res_Ele_Cum_P30.Controls.Add(Me.Lbl_P30_05)
            Me.Pnl_Jus_Inc_Res_Ele_Cum_P30.Controls.Add(Me.Radio_P30_03_Si)
            Me.Pnl_Jus_Inc_Res_Ele_Cum_P30.Controls.Add(Me.Radio_P30_03_No)
            Me.Pnl_Jus_Inc_Res_Ele_Cum_P30.Controls.Add(Me.Control_advertencia_P30_02)
            Me.Pnl_Jus_Inc_Res_Ele_Cum_P30.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Pnl_Jus_Inc_Res_Ele_Cum_P30.Location = New System.Drawing.Point(8, 20)
            Me.Pnl_Jus_Inc_Res_Ele_Cum_P30.Name = "Pnl_Jus_Inc_Res_Ele_Cum_P30"
            Me.Pnl_Jus_Inc_Res_Ele_Cum_P30.Size = New System.Drawing.Size(380, 90)
            Me.Pnl_Jus_Inc_Res_Ele_Cum_P30.TabIndex = 165
            Me.Pnl_Jus_Inc_Res_Ele_Cum_P30.TabStop = False
            Me.Pnl_Jus_Inc_Res_Ele_Cum_P30.Text = Nothing
            '
            'Lbl_P30_05
            '
            Me.Lbl_P30_05.Location = New System.Drawing.Point(8, 12)
            Me.Lbl_P30_05.Name = "Lbl_P30_05"
            Me.Lbl_P30_05.Size = New System.Drawing.Size(352, 32)
            Me.Lbl_P30_05.TabIndex = 142
            Me.Lbl_P30_05.Text = "¿Se cumplen las condiciones exigibles a los elementos secundarios?"
            '
            'Radio_P30_03_Si
            '
            Me.Radio_P30_03_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
            Me.Radio_P30_03_Si.ButtonColor = System.Drawing.SystemColors.Control
            Me.Radio_P30_03_Si.Checked = True
            Me.Radio_P30_03_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
            Me.Radio_P30_03_Si.Location = New System.Drawing.Point(16, 48)
            Me.Radio_P30_03_Si.Name = "Radio_P30_03_Si"
            Me.Radio_P30_03_Si.Size = New System.Drawing.Size(305, 17)
            Me.Radio_P30_03_Si.TabIndex = 0
            Me.Radio_P30_03_Si.TabStop = True
            Me.Radio_P30_03_Si.Tag = "1"
            Me.Radio_P30_03_Si.Text = "Si"
            '
            'Radio_P30_03_No
            '
            Me.Radio_P30_03_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
            Me.Radio_P30_03_No.ButtonColor = System.Drawing.SystemColors.Control
            Me.Radio_P30_03_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
            Me.Radio_P30_03_No.Location = New System.Drawing.Point(16, 65)
            Me.Radio_P30_03_No.Name = "Radio_P30_03_No"
            Me.Radio_P30_03_No.Size = New System.Drawing.Size(305, 17)
            Me.Radio_P30_03_No.TabIndex = 1
            Me.Radio_P30_03_No.Tag = "2"
            Me.Radio_P30_03_No.Text = "No"
            '
            'Control_advertencia_P30_02
            '
            Me.Control_advertencia_P30_02.BackColor = System.Drawing.Color.White
            Me.Control_advertencia_P30_02.CorDeFondo = System.Drawing.Color.White
            Me.Control_advertencia_P30_02.Cursor = System.Windows.Forms.Cursors.Hand
            Me.Control_advertencia_P30_02.Location = New System.Drawing.Point(VALOR_INTERROGACION_1, 61)
            Me.Control_advertencia_P30_02.mensaxe = "Estos elementos estructurales deberán ser al menos R-30."
            Me.Control_advertencia_P30_02.Name = "Control_advertencia_P30_02"
            Me.Control_advertencia_P30_02.Size = New System.Drawing.Size(24, 24)
            Me.Control_advertencia_P30_02.TabIndex = 145
            '
            'Groupb97
            '
            Me.Groupb97.BackColor = System.Drawing.Color.White
            Me.Groupb97.BorderColor = System.Drawing.Color.Black
            Me.Groupb97.Controls.Add(Me.Pnl_Jus_Inc_Res_Ele_Ele_P30)
            Me.Groupb97.Controls.Add(Me.Pnl_Jus_Inc_Res_Ele_Est_P30)
            Me.Groupb97.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Groupb97.Location = New System.Drawing.Point(4, 60)
            Me.Groupb97.Name = "Groupb97"
            Me.Groupb97.Size = New System.Drawing.Size(809, 168)
            Me.Groupb97.TabIndex = 169
            Me.Groupb97.TabStop = False
            Me.Groupb97.Text = "Elementos estructurales principales (artículo 3)"
            '
            'Pnl_Jus_Inc_Res_Ele_Ele_P30
            '
            Me.Pnl_Jus_Inc_Res_Ele_Ele_P30.BackColor = System.Drawing.Color.White
            Me.Pnl_Jus_Inc_Res_Ele_Ele_P30.BorderColor = System.Drawing.Color.Black
            Me.Pnl_Jus_Inc_Res_Ele_Ele_P30.Controls.Add(Me.Lbl_P30_03)
            Me.Pnl_Jus_Inc_Res_Ele_Ele_P30.Controls.Add(Me.Control_informacion_P30_01)
            Me.Pnl_Jus_Inc_Res_Ele_Ele_P30.Controls.Add(Me.Radio_P30_02_Si)
            Me.Pnl_Jus_Inc_Res_Ele_Ele_P30.Controls.Add(Me.Radio_P30_02_No)
            Me.Pnl_Jus_Inc_Res_Ele_Ele_P30.Controls.Add(Me.Control_advertencia_P30_01)
            Me.Pnl_Jus_Inc_Res_Ele_Ele_P30.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Pnl_Jus_Inc_Res_Ele_Ele_P30.Location = New System.Drawing.Point(421, 20)
            Me.Pnl_Jus_Inc_Res_Ele_Ele_P30.Name = "Pnl_Jus_Inc_Res_Ele_Ele_P30"
            Me.Pnl_Jus_Inc_Res_Ele_Ele_P30.Size = New System.Drawing.Size(380, 138)
            Me.Pnl_Jus_Inc_Res_Ele_Ele_P30.TabIndex = 166
            Me.Pnl_Jus_Inc_Res_Ele_Ele_P30.TabStop = False
            Me.Pnl_Jus_Inc_Res_Ele_Ele_P30.Text = Nothing
            '
            'Lbl_P30_03
            '
            Me.Lbl_P30_03.Location = New System.Drawing.Point(8, 12)
            Me.Lbl_P30_03.Name = "Lbl_P30_03"
            Me.Lbl_P30_03.Size = New System.Drawing.Size(336, 82)
            Me.Lbl_P30_03.TabIndex = 73
            Me.Lbl_P30_03.Text = "¿Los elementos estructurales de una escalera protegida o de un pasillo protegido " & _
                "que estén contenidos en el recinto de éstos, son como " & _
                "mínimo R-30? (a las escaleras especialmente protegidas no se les exige resisten" & _
                "cia al fuego a los elementos estructurales)"
            '
            'Control_informacion_P30_01
            '
            Me.Control_informacion_P30_01.BackColor = System.Drawing.Color.White
            Me.Control_informacion_P30_01.CorDeFondo = System.Drawing.Color.White
            Me.Control_informacion_P30_01.Cursor = System.Windows.Forms.Cursors.Hand
            Me.Control_informacion_P30_01.Location = New System.Drawing.Point(349, 12)
            Me.Control_informacion_P30_01.Name = "Control_informacion_P30_01"
            Me.Control_informacion_P30_01.Size = New System.Drawing.Size(26, 26)
            Me.Control_informacion_P30_01.TabIndex = 139
            '
            'Radio_P30_02_Si
            '
            Me.Radio_P30_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
            Me.Radio_P30_02_Si.ButtonColor = System.Drawing.SystemColors.Control
            Me.Radio_P30_02_Si.Checked = True
            Me.Radio_P30_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
            Me.Radio_P30_02_Si.Location = New System.Drawing.Point(16, 96)
            Me.Radio_P30_02_Si.Name = "Radio_P30_02_Si"
            Me.Radio_P30_02_Si.Size = New System.Drawing.Size(305, 17)
            Me.Radio_P30_02_Si.TabIndex = 0
            Me.Radio_P30_02_Si.TabStop = True
            Me.Radio_P30_02_Si.Tag = "1"
            Me.Radio_P30_02_Si.Text = "Si"
            '
            'Radio_P30_02_No
            '
            Me.Radio_P30_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
            Me.Radio_P30_02_No.ButtonColor = System.Drawing.SystemColors.Control
            Me.Radio_P30_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
            Me.Radio_P30_02_No.Location = New System.Drawing.Point(16, 113)
            Me.Radio_P30_02_No.Name = "Radio_P30_02_No"
            Me.Radio_P30_02_No.Size = New System.Drawing.Size(305, 17)
            Me.Radio_P30_02_No.TabIndex = 1
            Me.Radio_P30_02_No.Tag = "2"
            Me.Radio_P30_02_No.Text = "No"
            '
            'Control_advertencia_P30_01
            '
            Me.Control_advertencia_P30_01.BackColor = System.Drawing.Color.White
            Me.Control_advertencia_P30_01.CorDeFondo = System.Drawing.Color.White
            Me.Control_advertencia_P30_01.Cursor = System.Windows.Forms.Cursors.Hand
            Me.Control_advertencia_P30_01.Location = New System.Drawing.Point(VALOR_INTERROGACION_1, 109)
            Me.Control_advertencia_P30_01.mensaxe = "Estos elementos estructurales deberán ser al menos R-30."
            Me.Control_advertencia_P30_01.Name = "Control_advertencia_P30_01"
            Me.Control_advertencia_P30_01.Size = New System.Drawing.Size(24, 24)
            Me.Control_advertencia_P30_01.TabIndex = 127
            '
            'Pnl_Jus_Inc_Res_Ele_Est_P30
            '
            Me.Pnl_Jus_Inc_Res_Ele_Est_P30.BackColor = System.Drawing.Color.White
            Me.Pnl_Jus_Inc_Res_Ele_Est_P30.BorderColor = System.Drawing.Color.Black
            Me.Pnl_Jus_Inc_Res_Ele_Est_P30.Controls.Add(Me.Lbl_P30_02)
            Me.Pnl_Jus_Inc_Res_Ele_Est_P30.Controls.Add(Me.Radio_P30_01_Si)
            Me.Pnl_Jus_Inc_Res_Ele_Est_P30.Controls.Add(Me.Radio_P30_01_No)
            Me.Pnl_Jus_Inc_Res_Ele_Est_P30.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Pnl_Jus_Inc_Res_Ele_Est_P30.Location = New System.Drawing.Point(8, 20)
            Me.Pnl_Jus_Inc_Res_Ele_Est_P30.Name = "Pnl_Jus_Inc_Res_Ele_Est_P30"
            Me.Pnl_Jus_Inc_Res_Ele_Est_P30.Size = New System.Drawing.Size(380, 138)
            Me.Pnl_Jus_Inc_Res_Ele_Est_P30.TabIndex = 165
            Me.Pnl_Jus_Inc_Res_Ele_Est_P30.TabStop = False
            Me.Pnl_Jus_Inc_Res_Ele_Est_P30.Text = Nothing
            '
            'Lbl_P30_02
            '
            Me.Lbl_P30_02.Location = New System.Drawing.Point(8, 12)
            Me.Lbl_P30_02.Name = "Lbl_P30_02"
            Me.Lbl_P30_02.Size = New System.Drawing.Size(352, 22)
            Me.Lbl_P30_02.TabIndex = 138
            Me.Lbl_P30_02.Text = "¿Existen estructuras de cubiertas ligeras?"
            '
            'Radio_P30_01_Si
            '
            Me.Radio_P30_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
            Me.Radio_P30_01_Si.ButtonColor = System.Drawing.SystemColors.Control
            Me.Radio_P30_01_Si.Checked = True
            Me.Radio_P30_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
            Me.Radio_P30_01_Si.Location = New System.Drawing.Point(16, 96)
            Me.Radio_P30_01_Si.Name = "Radio_P30_01_Si"
            Me.Radio_P30_01_Si.Size = New System.Drawing.Size(305, 17)
            Me.Radio_P30_01_Si.TabIndex = 0
            Me.Radio_P30_01_Si.TabStop = True
            Me.Radio_P30_01_Si.Tag = "1"
            Me.Radio_P30_01_Si.Text = "Si"
            '
            'Radio_P30_01_No
            '
            Me.Radio_P30_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
            Me.Radio_P30_01_No.ButtonColor = System.Drawing.SystemColors.Control
            Me.Radio_P30_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
            Me.Radio_P30_01_No.Location = New System.Drawing.Point(16, 113)
            Me.Radio_P30_01_No.Name = "Radio_P30_01_No"
            Me.Radio_P30_01_No.Size = New System.Drawing.Size(305, 17)
            Me.Radio_P30_01_No.TabIndex = 1
            Me.Radio_P30_01_No.Tag = "2"
            Me.Radio_P30_01_No.Text = "No"
            '
            'Control_informacion_P30_02
            '
            Me.Control_informacion_P30_02.BackColor = System.Drawing.Color.White
            Me.Control_informacion_P30_02.CorDeFondo = System.Drawing.Color.White
            Me.Control_informacion_P30_02.Cursor = System.Windows.Forms.Cursors.Hand
            Me.Control_informacion_P30_02.Location = New System.Drawing.Point(765, 90)
            Me.Control_informacion_P30_02.Name = "Control_informacion_P30_02"
            Me.Control_informacion_P30_02.Size = New System.Drawing.Size(26, 26)
            Me.Control_informacion_P30_02.TabIndex = 144
            '
            'Lbl_P30_titulo
            '
            Me.Lbl_P30_titulo.BackColor = System.Drawing.Color.White
            Me.Lbl_P30_titulo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Me.Lbl_P30_titulo.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Lbl_P30_titulo.ForeColor = System.Drawing.Color.Black
            Me.Lbl_P30_titulo.Location = New System.Drawing.Point(5, 8)
            Me.Lbl_P30_titulo.Name = "Lbl_P30_titulo"
            Me.Lbl_P30_titulo.Size = New System.Drawing.Size(807, 40)
            Me.Lbl_P30_titulo.TabIndex = 28
            Me.Lbl_P30_titulo.Text = "Elementos estructurales principales (artículo 3) y Elementos estructurales secund" & _
                "arios (artículo 4). Sección SI 6 Resistencia al fuego de la estructura"
            Me.Lbl_P30_titulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
            '
            'Panel31
            '
            Me.Panel31.BackColor = System.Drawing.Color.White
            Me.Panel31.Controls.Add(Me.Groupb100)
            Me.Panel31.Controls.Add(Me.Groupb99)
            Me.Panel31.Controls.Add(Me.Lbl_P31_titulo)
            Me.Panel31.Font = New System.Drawing.Font("Tahoma", 10.0!)
            Me.Panel31.ForeColor = System.Drawing.Color.Black
            Me.Panel31.Location = New System.Drawing.Point(8, 32)
            Me.Panel31.Name = "Panel31"
            Me.Panel31.Size = New System.Drawing.Size(817, 520)
            Me.Panel31.TabIndex = 369
            '
            'Groupb100
            '
            Me.Groupb100.BackColor = System.Drawing.Color.White
            Me.Groupb100.BorderColor = System.Drawing.Color.Black
            Me.Groupb100.Controls.Add(Me.Control_informacion_P31_02)
            Me.Groupb100.Controls.Add(Me.Pnl_Jus_Inc_Res_Res_Cum_P31)
            Me.Groupb100.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Groupb100.Location = New System.Drawing.Point(4, 211)
            Me.Groupb100.Name = "Groupb100"
            Me.Groupb100.Size = New System.Drawing.Size(809, 117)
            Me.Groupb100.TabIndex = 172
            Me.Groupb100.TabStop = False
            Me.Groupb100.Text = "Determinación de la resistencia al fuego (artículo 6)"
            '
            'Control_informacion_P31_02
            '
            Me.Control_informacion_P31_02.BackColor = System.Drawing.Color.White
            Me.Control_informacion_P31_02.CorDeFondo = System.Drawing.Color.White
            Me.Control_informacion_P31_02.Cursor = System.Windows.Forms.Cursors.Hand
            Me.Control_informacion_P31_02.Location = New System.Drawing.Point(780, 12)
            Me.Control_informacion_P31_02.Name = "Control_informacion_P31_02"
            Me.Control_informacion_P31_02.Size = New System.Drawing.Size(26, 26)
            Me.Control_informacion_P31_02.TabIndex = 167
            '
            'Pnl_Jus_Inc_Res_Res_Cum_P31
            '
            Me.Pnl_Jus_Inc_Res_Res_Cum_P31.BackColor = System.Drawing.Color.White
            Me.Pnl_Jus_Inc_Res_Res_Cum_P31.BorderColor = System.Drawing.Color.Black
            Me.Pnl_Jus_Inc_Res_Res_Cum_P31.Controls.Add(Me.Lbl_P31_02)
            Me.Pnl_Jus_Inc_Res_Res_Cum_P31.Controls.Add(Me.Radio_P31_02_Si)
            Me.Pnl_Jus_Inc_Res_Res_Cum_P31.Controls.Add(Me.Radio_P31_02_No)
            Me.Pnl_Jus_Inc_Res_Res_Cum_P31.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Pnl_Jus_Inc_Res_Res_Cum_P31.Location = New System.Drawing.Point(8, 20)
            Me.Pnl_Jus_Inc_Res_Res_Cum_P31.Name = "Pnl_Jus_Inc_Res_Res_Cum_P31"
            Me.Pnl_Jus_Inc_Res_Res_Cum_P31.Size = New System.Drawing.Size(380, 90)
            Me.Pnl_Jus_Inc_Res_Res_Cum_P31.TabIndex = 165
            Me.Pnl_Jus_Inc_Res_Res_Cum_P31.TabStop = False
            Me.Pnl_Jus_Inc_Res_Res_Cum_P31.Text = Nothing
            '
            'Lbl_P31_02
            '
            Me.Lbl_P31_02.Location = New System.Drawing.Point(8, 12)
            Me.Lbl_P31_02.Name = "Lbl_P31_02"
            Me.Lbl_P31_02.Size = New System.Drawing.Size(330, 32)
            Me.Lbl_P31_02.TabIndex = 73
            Me.Lbl_P31_02.Text = "¿Cumple y desea incorporar a la memoria el texto de la Determinación de la resist" & _
                "encia al fuego?"
            '
            'Radio_P31_02_Si
            '
            Me.Radio_P31_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
            Me.Radio_P31_02_Si.ButtonColor = System.Drawing.SystemColors.Control
            Me.Radio_P31_02_Si.Checked = True
            Me.Radio_P31_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
            Me.Radio_P31_02_Si.Location = New System.Drawing.Point(16, 48)
            Me.Radio_P31_02_Si.Name = "Radio_P31_02_Si"
            Me.Radio_P31_02_Si.Size = New System.Drawing.Size(305, 17)
            Me.Radio_P31_02_Si.TabIndex = 0
            Me.Radio_P31_02_Si.TabStop = True
            Me.Radio_P31_02_Si.Tag = "1"
            Me.Radio_P31_02_Si.Text = "Si"
            '
            'Radio_P31_02_No
            '
            Me.Radio_P31_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
            Me.Radio_P31_02_No.ButtonColor = System.Drawing.SystemColors.Control
            Me.Radio_P31_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
            Me.Radio_P31_02_No.Location = New System.Drawing.Point(16, 65)
            Me.Radio_P31_02_No.Name = "Radio_P31_02_No"
            Me.Radio_P31_02_No.Size = New System.Drawing.Size(305, 17)
            Me.Radio_P31_02_No.TabIndex = 1
            Me.Radio_P31_02_No.Tag = "2"
            Me.Radio_P31_02_No.Text = "No"
            '
            'Groupb99
            '
            Me.Groupb99.BackColor = System.Drawing.Color.White
            Me.Groupb99.BorderColor = System.Drawing.Color.Black
            Me.Groupb99.Controls.Add(Me.Control_informacion_P31_01)
            Me.Groupb99.Controls.Add(Me.Pnl_Jus_Inc_Res_Efe_CumPnl_Jus_Inc_Res_Ele_Est_P31)
            Me.Groupb99.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Groupb99.Location = New System.Drawing.Point(4, 60)
            Me.Groupb99.Name = "Groupb99"
            Me.Groupb99.Size = New System.Drawing.Size(809, 134)
            Me.Groupb99.TabIndex = 171
            Me.Groupb99.TabStop = False
            Me.Groupb99.Text = "Determinación de los efectos de las acciones durante el incendio (artículo 5)"
            '
            'Control_informacion_P31_01
            '
            Me.Control_informacion_P31_01.BackColor = System.Drawing.Color.White
            Me.Control_informacion_P31_01.CorDeFondo = System.Drawing.Color.White
            Me.Control_informacion_P31_01.Cursor = System.Windows.Forms.Cursors.Hand
            Me.Control_informacion_P31_01.Location = New System.Drawing.Point(780, 12)
            Me.Control_informacion_P31_01.Name = "Control_informacion_P31_01"
            Me.Control_informacion_P31_01.Size = New System.Drawing.Size(26, 26)
            Me.Control_informacion_P31_01.TabIndex = 166
            '
            'Pnl_Jus_Inc_Res_Efe_CumPnl_Jus_Inc_Res_Ele_Est_P31
            '
            Me.Pnl_Jus_Inc_Res_Efe_CumPnl_Jus_Inc_Res_Ele_Est_P31.BackColor = System.Drawing.Color.White
            Me.Pnl_Jus_Inc_Res_Efe_CumPnl_Jus_Inc_Res_Ele_Est_P31.BorderColor = System.Drawing.Color.Black
            Me.Pnl_Jus_Inc_Res_Efe_CumPnl_Jus_Inc_Res_Ele_Est_P31.Controls.Add(Me.Lbl_P31_01)
            Me.Pnl_Jus_Inc_Res_Efe_CumPnl_Jus_Inc_Res_Ele_Est_P31.Controls.Add(Me.Radio_P31_01_Si)
            Me.Pnl_Jus_Inc_Res_Efe_CumPnl_Jus_Inc_Res_Ele_Est_P31.Controls.Add(Me.Radio_P31_01_No)
            Me.Pnl_Jus_Inc_Res_Efe_CumPnl_Jus_Inc_Res_Ele_Est_P31.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Pnl_Jus_Inc_Res_Efe_CumPnl_Jus_Inc_Res_Ele_Est_P31.Location = New System.Drawing.Point(8, 20)
            Me.Pnl_Jus_Inc_Res_Efe_CumPnl_Jus_Inc_Res_Ele_Est_P31.Name = "Pnl_Jus_Inc_Res_Efe_CumPnl_Jus_Inc_Res_Ele_Est_P31"
            Me.Pnl_Jus_Inc_Res_Efe_CumPnl_Jus_Inc_Res_Ele_Est_P31.Size = New System.Drawing.Size(380, 106)
            Me.Pnl_Jus_Inc_Res_Efe_CumPnl_Jus_Inc_Res_Ele_Est_P31.TabIndex = 165
            Me.Pnl_Jus_Inc_Res_Efe_CumPnl_Jus_Inc_Res_Ele_Est_P31.TabStop = False
            Me.Pnl_Jus_Inc_Res_Efe_CumPnl_Jus_Inc_Res_Ele_Est_P31.Text = Nothing
            '
            'Lbl_P31_01
            '
            Me.Lbl_P31_01.Location = New System.Drawing.Point(8, 12)
            Me.Lbl_P31_01.Name = "Lbl_P31_01"
            Me.Lbl_P31_01.Size = New System.Drawing.Size(330, 50)
            Me.Lbl_P31_01.TabIndex = 138
            Me.Lbl_P31_01.Text = "¿Cumple y desea incorporar a la memoria el texto de la determinación de los efecto" & _
                "s de las acciones durante el incendio?"
            '
            'Radio_P31_01_Si
            '
            Me.Radio_P31_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
            Me.Radio_P31_01_Si.ButtonColor = System.Drawing.SystemColors.Control
            Me.Radio_P31_01_Si.Checked = True
            Me.Radio_P31_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
            Me.Radio_P31_01_Si.Location = New System.Drawing.Point(16, 64)
            Me.Radio_P31_01_Si.Name = "Radio_P31_01_Si"
            Me.Radio_P31_01_Si.Size = New System.Drawing.Size(305, 17)
            Me.Radio_P31_01_Si.TabIndex = 0
            Me.Radio_P31_01_Si.TabStop = True
            Me.Radio_P31_01_Si.Tag = "1"
            Me.Radio_P31_01_Si.Text = "Si"
            '
            'Radio_P31_01_No
            '
            Me.Radio_P31_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
            Me.Radio_P31_01_No.ButtonColor = System.Drawing.SystemColors.Control
            Me.Radio_P31_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
            Me.Radio_P31_01_No.Location = New System.Drawing.Point(16, 81)
            Me.Radio_P31_01_No.Name = "Radio_P31_01_No"
            Me.Radio_P31_01_No.Size = New System.Drawing.Size(305, 17)
            Me.Radio_P31_01_No.TabIndex = 1
            Me.Radio_P31_01_No.Tag = "2"
            Me.Radio_P31_01_No.Text = "No"
            '
            'Lbl_P31_titulo
            '
            Me.Lbl_P31_titulo.BackColor = System.Drawing.Color.White
            Me.Lbl_P31_titulo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Me.Lbl_P31_titulo.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Lbl_P31_titulo.ForeColor = System.Drawing.Color.Black
            Me.Lbl_P31_titulo.Location = New System.Drawing.Point(5, 8)
            Me.Lbl_P31_titulo.Name = "Lbl_P31_titulo"
            Me.Lbl_P31_titulo.Size = New System.Drawing.Size(807, 40)
            Me.Lbl_P31_titulo.TabIndex = 28
            Me.Lbl_P31_titulo.Text = "Determinación de los efectos de las acciones durante el incendio (artículo 5) y " & _
                "Determinación de la resistencia al fuego (artículo 6). Sección SI 6 Resistencia" & _
                " al fuego de la estructura"
            Me.Lbl_P31_titulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
            '
            'Panel28
            '
            Me.Panel28.Controls.Add(Me.Groupb96)
            Me.Panel28.Controls.Add(Me.Label94)
            Me.Panel28.Font = New System.Drawing.Font("Tahoma", 10.0!)
            Me.Panel28.Location = New System.Drawing.Point(8, 32)
            Me.Panel28.Name = "Panel28"
            Me.Panel28.Size = New System.Drawing.Size(817, 520)
            Me.Panel28.TabIndex = 370
            '
            'Groupb96
            '
            Me.Groupb96.BackColor = System.Drawing.Color.White
            Me.Groupb96.BorderColor = System.Drawing.Color.Black
            Me.Groupb96.Controls.Add(Me.Pnl_Jus_Inc_Res_Ele_Met_Tab_P29)
            Me.Groupb96.Controls.Add(Me.Pnl_Jus_Inc_Res_Ele_Met_P28)
            Me.Groupb96.Controls.Add(Me.Pnl_Jus_Inc_Res_Ele_Met_Scs)
            Me.Groupb96.Controls.Add(Me.Txt_P28_09_Tem_Equ_Exp_lume_DB_SI)
            Me.Groupb96.Controls.Add(Me.Lbl_P28_19_tempo_equivalente_DB_SI)
            Me.Groupb96.Controls.Add(Me.Control_advertencia_P28_02)
            Me.Groupb96.Controls.Add(Me.Txt_P28_10_Tem_Equ_Exp_lume_proxecto)
            Me.Groupb96.Controls.Add(Me.Lbl_P28_20_tempo_equivalente_proxecto)
            Me.Groupb96.Controls.Add(Me.Pnl_Jus_Inc_Res_Ele_Met_Cal_P29)
            Me.Groupb96.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Groupb96.Location = New System.Drawing.Point(4, 60)
            Me.Groupb96.Name = "Groupb96"
            Me.Groupb96.Size = New System.Drawing.Size(809, 456)
            Me.Groupb96.TabIndex = 169
            Me.Groupb96.TabStop = False
            Me.Groupb96.Text = Nothing
            '
            'Pnl_Jus_Inc_Res_Ele_Met_Tab_P29
            '
            Me.Pnl_Jus_Inc_Res_Ele_Met_Tab_P29.Alto_fijo = 276
            Me.Pnl_Jus_Inc_Res_Ele_Met_Tab_P29.Ancho_fijo = 792
            Me.Pnl_Jus_Inc_Res_Ele_Met_Tab_P29.AutoScroll = True
            Me.Pnl_Jus_Inc_Res_Ele_Met_Tab_P29.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
            Me.Pnl_Jus_Inc_Res_Ele_Met_Tab_P29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Me.Pnl_Jus_Inc_Res_Ele_Met_Tab_P29.Controls.Add(Me.Txt_P28_nome_sector)
            Me.Pnl_Jus_Inc_Res_Ele_Met_Tab_P29.Controls.Add(Me.Label17)
            Me.Pnl_Jus_Inc_Res_Ele_Met_Tab_P29.Controls.Add(Me.Txt_P28_situacion_sector_05)
            Me.Pnl_Jus_Inc_Res_Ele_Met_Tab_P29.Controls.Add(Me.Ccf_P28_03_Resistencia_05)
            Me.Pnl_Jus_Inc_Res_Ele_Met_Tab_P29.Controls.Add(Me.Control_advertencia_P28_01E)
            Me.Pnl_Jus_Inc_Res_Ele_Met_Tab_P29.Controls.Add(Me.Txt_P28_situacion_sector_04)
            Me.Pnl_Jus_Inc_Res_Ele_Met_Tab_P29.Controls.Add(Me.Ccf_P28_03_Resistencia_04)
            Me.Pnl_Jus_Inc_Res_Ele_Met_Tab_P29.Controls.Add(Me.Control_advertencia_P28_01D)
            Me.Pnl_Jus_Inc_Res_Ele_Met_Tab_P29.Controls.Add(Me.Txt_P28_situacion_sector_03)
            Me.Pnl_Jus_Inc_Res_Ele_Met_Tab_P29.Controls.Add(Me.Ccf_P28_03_Resistencia_03)
            Me.Pnl_Jus_Inc_Res_Ele_Met_Tab_P29.Controls.Add(Me.Control_advertencia_P28_01C)
            Me.Pnl_Jus_Inc_Res_Ele_Met_Tab_P29.Controls.Add(Me.Txt_P28_situacion_sector_02)
            Me.Pnl_Jus_Inc_Res_Ele_Met_Tab_P29.Controls.Add(Me.Ccf_P28_03_Resistencia_02)
            Me.Pnl_Jus_Inc_Res_Ele_Met_Tab_P29.Controls.Add(Me.Control_advertencia_P28_01B)
            Me.Pnl_Jus_Inc_Res_Ele_Met_Tab_P29.Controls.Add(Me.Lbl_P28_Resistencia_01)
            Me.Pnl_Jus_Inc_Res_Ele_Met_Tab_P29.Controls.Add(Me.Txt_P28_situacion_sector_01)
            Me.Pnl_Jus_Inc_Res_Ele_Met_Tab_P29.Controls.Add(Me.Txt_P28_uso_sector)
            Me.Pnl_Jus_Inc_Res_Ele_Met_Tab_P29.Controls.Add(Me.Control_interrogacion_P28_01)
            Me.Pnl_Jus_Inc_Res_Ele_Met_Tab_P29.Controls.Add(Me.Ccf_P28_03_Resistencia_01)
            Me.Pnl_Jus_Inc_Res_Ele_Met_Tab_P29.Controls.Add(Me.Lbl_P28_05)
            Me.Pnl_Jus_Inc_Res_Ele_Met_Tab_P29.Controls.Add(Me.Lbl_P28_04)
            Me.Pnl_Jus_Inc_Res_Ele_Met_Tab_P29.Controls.Add(Me.Lbl_P28_03)
            Me.Pnl_Jus_Inc_Res_Ele_Met_Tab_P29.Controls.Add(Me.Control_advertencia_P28_01A)
            Me.Pnl_Jus_Inc_Res_Ele_Met_Tab_P29.DATO10 = Nothing
            Me.Pnl_Jus_Inc_Res_Ele_Met_Tab_P29.DATO11 = Nothing
            Me.Pnl_Jus_Inc_Res_Ele_Met_Tab_P29.DATO11a = Nothing
            Me.Pnl_Jus_Inc_Res_Ele_Met_Tab_P29.DATO12 = Nothing
            Me.Pnl_Jus_Inc_Res_Ele_Met_Tab_P29.DATO3 = Nothing
            Me.Pnl_Jus_Inc_Res_Ele_Met_Tab_P29.DATO8 = Nothing
            Me.Pnl_Jus_Inc_Res_Ele_Met_Tab_P29.DATO9 = Nothing
            Me.Pnl_Jus_Inc_Res_Ele_Met_Tab_P29.Location = New System.Drawing.Point(8, 152)
            Me.Pnl_Jus_Inc_Res_Ele_Met_Tab_P29.Name = "Pnl_Jus_Inc_Res_Ele_Met_Tab_P29"
            Me.Pnl_Jus_Inc_Res_Ele_Met_Tab_P29.Size = New System.Drawing.Size(792, 276)
            Me.Pnl_Jus_Inc_Res_Ele_Met_Tab_P29.TabIndex = 148
            Me.Pnl_Jus_Inc_Res_Ele_Met_Tab_P29.Visible = False
            '
            'Txt_P28_nome_sector
            '
            Me.Txt_P28_nome_sector.AutoSize = False
            Me.Txt_P28_nome_sector.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
            Me.Txt_P28_nome_sector.BorderStyle = System.Windows.Forms.BorderStyle.None
            Me.Txt_P28_nome_sector.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Txt_P28_nome_sector.Location = New System.Drawing.Point(66, 4)
            Me.Txt_P28_nome_sector.Name = "Txt_P28_nome_sector"
            Me.Txt_P28_nome_sector.ReadOnly = True
            Me.Txt_P28_nome_sector.Size = New System.Drawing.Size(326, 20)
            Me.Txt_P28_nome_sector.TabIndex = 166
            Me.Txt_P28_nome_sector.Text = ""
            '
            'Label17
            '
            Me.Label17.Location = New System.Drawing.Point(8, 4)
            Me.Label17.Name = "Label17"
            Me.Label17.Size = New System.Drawing.Size(54, 20)
            Me.Label17.TabIndex = 165
            Me.Label17.Text = "Sector:"
            Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
            '
            'Txt_P28_situacion_sector_05
            '
            Me.Txt_P28_situacion_sector_05.AutoSize = False
            Me.Txt_P28_situacion_sector_05.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
            Me.Txt_P28_situacion_sector_05.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Me.Txt_P28_situacion_sector_05.Location = New System.Drawing.Point(10, 242)
            Me.Txt_P28_situacion_sector_05.Name = "Txt_P28_situacion_sector_05"
            Me.Txt_P28_situacion_sector_05.ReadOnly = True
            Me.Txt_P28_situacion_sector_05.Size = New System.Drawing.Size(498, 22)
            Me.Txt_P28_situacion_sector_05.TabIndex = 164
            Me.Txt_P28_situacion_sector_05.Text = ""
            '
            'Ccf_P28_03_Resistencia_05
            '
            Me.Ccf_P28_03_Resistencia_05.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
            Me.Ccf_P28_03_Resistencia_05.ButtonColor = System.Drawing.SystemColors.Control
            Me.Ccf_P28_03_Resistencia_05.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Ccf_P28_03_Resistencia_05.Location = New System.Drawing.Point(510, 242)
            Me.Ccf_P28_03_Resistencia_05.Name = "Ccf_P28_03_Resistencia_05"
            Me.Ccf_P28_03_Resistencia_05.Size = New System.Drawing.Size(236, 22)
            Me.Ccf_P28_03_Resistencia_05.TabIndex = 162
            Me.Ccf_P28_03_Resistencia_05.Tag = ""
            '
            'Control_advertencia_P28_01E
            '
            Me.Control_advertencia_P28_01E.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
            Me.Control_advertencia_P28_01E.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
            Me.Control_advertencia_P28_01E.Cursor = System.Windows.Forms.Cursors.Hand
            Me.Control_advertencia_P28_01E.Location = New System.Drawing.Point(764, 242)
            Me.Control_advertencia_P28_01E.mensaxe = "ADVERTENCI: ""No se cumple la resistencia al fuego suficiente de los elementos es" & _
                "tructurales""."
            Me.Control_advertencia_P28_01E.Name = "Control_advertencia_P28_01E"
            Me.Control_advertencia_P28_01E.Size = New System.Drawing.Size(24, 24)
            Me.Control_advertencia_P28_01E.TabIndex = 163
            '
            'Txt_P28_situacion_sector_04
            '
            Me.Txt_P28_situacion_sector_04.AutoSize = False
            Me.Txt_P28_situacion_sector_04.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
            Me.Txt_P28_situacion_sector_04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Me.Txt_P28_situacion_sector_04.Location = New System.Drawing.Point(10, 210)
            Me.Txt_P28_situacion_sector_04.Name = "Txt_P28_situacion_sector_04"
            Me.Txt_P28_situacion_sector_04.ReadOnly = True
            Me.Txt_P28_situacion_sector_04.Size = New System.Drawing.Size(498, 22)
            Me.Txt_P28_situacion_sector_04.TabIndex = 161
            Me.Txt_P28_situacion_sector_04.Text = ""
            '
            'Ccf_P28_03_Resistencia_04
            '
            Me.Ccf_P28_03_Resistencia_04.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
            Me.Ccf_P28_03_Resistencia_04.ButtonColor = System.Drawing.SystemColors.Control
            Me.Ccf_P28_03_Resistencia_04.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Ccf_P28_03_Resistencia_04.Location = New System.Drawing.Point(510, 210)
            Me.Ccf_P28_03_Resistencia_04.Name = "Ccf_P28_03_Resistencia_04"
            Me.Ccf_P28_03_Resistencia_04.Size = New System.Drawing.Size(236, 22)
            Me.Ccf_P28_03_Resistencia_04.TabIndex = 159
            Me.Ccf_P28_03_Resistencia_04.Tag = ""
            '
            'Control_advertencia_P28_01D
            '
            Me.Control_advertencia_P28_01D.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
            Me.Control_advertencia_P28_01D.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
            Me.Control_advertencia_P28_01D.Cursor = System.Windows.Forms.Cursors.Hand
            Me.Control_advertencia_P28_01D.Location = New System.Drawing.Point(764, 210)
            Me.Control_advertencia_P28_01D.mensaxe = "ADVERTENCI: ""No se cumple la resistencia al fuego suficiente de los elementos es" & _
                "tructurales""."
            Me.Control_advertencia_P28_01D.Name = "Control_advertencia_P28_01D"
            Me.Control_advertencia_P28_01D.Size = New System.Drawing.Size(24, 24)
            Me.Control_advertencia_P28_01D.TabIndex = 160
            '
            'Txt_P28_situacion_sector_03
            '
            Me.Txt_P28_situacion_sector_03.AutoSize = False
            Me.Txt_P28_situacion_sector_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
            Me.Txt_P28_situacion_sector_03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Me.Txt_P28_situacion_sector_03.Location = New System.Drawing.Point(10, 176)
            Me.Txt_P28_situacion_sector_03.Name = "Txt_P28_situacion_sector_03"
            Me.Txt_P28_situacion_sector_03.ReadOnly = True
            Me.Txt_P28_situacion_sector_03.Size = New System.Drawing.Size(498, 22)
            Me.Txt_P28_situacion_sector_03.TabIndex = 158
            Me.Txt_P28_situacion_sector_03.Text = ""
            '
            'Ccf_P28_03_Resistencia_03
            '
            Me.Ccf_P28_03_Resistencia_03.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
            Me.Ccf_P28_03_Resistencia_03.ButtonColor = System.Drawing.SystemColors.Control
            Me.Ccf_P28_03_Resistencia_03.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Ccf_P28_03_Resistencia_03.Location = New System.Drawing.Point(510, 176)
            Me.Ccf_P28_03_Resistencia_03.Name = "Ccf_P28_03_Resistencia_03"
            Me.Ccf_P28_03_Resistencia_03.Size = New System.Drawing.Size(236, 22)
            Me.Ccf_P28_03_Resistencia_03.TabIndex = 156
            Me.Ccf_P28_03_Resistencia_03.Tag = ""
            '
            'Control_advertencia_P28_01C
            '
            Me.Control_advertencia_P28_01C.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
            Me.Control_advertencia_P28_01C.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
            Me.Control_advertencia_P28_01C.Cursor = System.Windows.Forms.Cursors.Hand
            Me.Control_advertencia_P28_01C.Location = New System.Drawing.Point(764, 176)
            Me.Control_advertencia_P28_01C.mensaxe = "ADVERTENCI: ""No se cumple la resistencia al fuego suficiente de los elementos es" & _
                "tructurales""."
            Me.Control_advertencia_P28_01C.Name = "Control_advertencia_P28_01C"
            Me.Control_advertencia_P28_01C.Size = New System.Drawing.Size(24, 24)
            Me.Control_advertencia_P28_01C.TabIndex = 157
            '
            'Txt_P28_situacion_sector_02
            '
            Me.Txt_P28_situacion_sector_02.AutoSize = False
            Me.Txt_P28_situacion_sector_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
            Me.Txt_P28_situacion_sector_02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Me.Txt_P28_situacion_sector_02.Location = New System.Drawing.Point(11, 142)
            Me.Txt_P28_situacion_sector_02.Name = "Txt_P28_situacion_sector_02"
            Me.Txt_P28_situacion_sector_02.ReadOnly = True
            Me.Txt_P28_situacion_sector_02.Size = New System.Drawing.Size(498, 22)
            Me.Txt_P28_situacion_sector_02.TabIndex = 155
            Me.Txt_P28_situacion_sector_02.Text = ""
            '
            'Ccf_P28_03_Resistencia_02
            '
            Me.Ccf_P28_03_Resistencia_02.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
            Me.Ccf_P28_03_Resistencia_02.ButtonColor = System.Drawing.SystemColors.Control
            Me.Ccf_P28_03_Resistencia_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Ccf_P28_03_Resistencia_02.Location = New System.Drawing.Point(511, 142)
            Me.Ccf_P28_03_Resistencia_02.Name = "Ccf_P28_03_Resistencia_02"
            Me.Ccf_P28_03_Resistencia_02.Size = New System.Drawing.Size(236, 22)
            Me.Ccf_P28_03_Resistencia_02.TabIndex = 153
            Me.Ccf_P28_03_Resistencia_02.Tag = ""
            '
            'Control_advertencia_P28_01B
            '
            Me.Control_advertencia_P28_01B.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
            Me.Control_advertencia_P28_01B.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
            Me.Control_advertencia_P28_01B.Cursor = System.Windows.Forms.Cursors.Hand
            Me.Control_advertencia_P28_01B.Location = New System.Drawing.Point(764, 142)
            Me.Control_advertencia_P28_01B.mensaxe = "ADVERTENCI: ""No se cumple la resistencia al fuego suficiente de los elementos es" & _
                "tructurales""."
            Me.Control_advertencia_P28_01B.Name = "Control_advertencia_P28_01B"
            Me.Control_advertencia_P28_01B.Size = New System.Drawing.Size(24, 24)
            Me.Control_advertencia_P28_01B.TabIndex = 154
            '
            'Lbl_P28_Resistencia_01
            '
            Me.Lbl_P28_Resistencia_01.Location = New System.Drawing.Point(VALOR_MENSAXE_ADVERTENCIA_P25_02, 32)
            Me.Lbl_P28_Resistencia_01.Name = "Lbl_P28_Resistencia_01"
            Me.Lbl_P28_Resistencia_01.Size = New System.Drawing.Size(352, 20)
            Me.Lbl_P28_Resistencia_01.TabIndex = 152
            Me.Lbl_P28_Resistencia_01.Text = "El uso del sector es de vivienda unifamiliar"
            Me.Lbl_P28_Resistencia_01.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
            '
            'Txt_P28_situacion_sector_01
            '
            Me.Txt_P28_situacion_sector_01.AutoSize = False
            Me.Txt_P28_situacion_sector_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
            Me.Txt_P28_situacion_sector_01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Me.Txt_P28_situacion_sector_01.Location = New System.Drawing.Point(10, 104)
            Me.Txt_P28_situacion_sector_01.Name = "Txt_P28_situacion_sector_01"
            Me.Txt_P28_situacion_sector_01.ReadOnly = True
            Me.Txt_P28_situacion_sector_01.Size = New System.Drawing.Size(498, 22)
            Me.Txt_P28_situacion_sector_01.TabIndex = 151
            Me.Txt_P28_situacion_sector_01.Text = ""
            '
            'Txt_P28_uso_sector
            '
            Me.Txt_P28_uso_sector.AutoSize = False
            Me.Txt_P28_uso_sector.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
            Me.Txt_P28_uso_sector.BorderStyle = System.Windows.Forms.BorderStyle.None
            Me.Txt_P28_uso_sector.Location = New System.Drawing.Point(66, 32)
            Me.Txt_P28_uso_sector.Name = "Txt_P28_uso_sector"
            Me.Txt_P28_uso_sector.ReadOnly = True
            Me.Txt_P28_uso_sector.Size = New System.Drawing.Size(326, 20)
            Me.Txt_P28_uso_sector.TabIndex = 150
            Me.Txt_P28_uso_sector.Text = ""
            '
            'Control_interrogacion_P28_01
            '
            Me.Control_interrogacion_P28_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
            Me.Control_interrogacion_P28_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        End Sub
End Class
