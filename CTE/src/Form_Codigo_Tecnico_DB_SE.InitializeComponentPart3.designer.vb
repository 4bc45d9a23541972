Partial Public Class Form_Codigo_Tecnico_DB_SE
    Inherits formulario_resx.form_resx

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'TPanel_P3_01
        '
        Me.TPanel_P3_01.Location = New System.Drawing.Point(14, 50)
        Me.TPanel_P3_01.Name = "TPanel_P3_01"
        Me.TPanel_P3_01.Size = New System.Drawing.Size(379, 80)
        Me.TPanel_P3_01.TabIndex = 57
        Me.TPanel_P3_01.Tag = "1"
        '
        'GB_P3_01
        '
        Me.GB_P3_01.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.GB_P3_01.Controls.Add(Me.TPanel_P3_01_01)
        Me.GB_P3_01.Controls.Add(Me.Radio_P03_01_Si)
        Me.GB_P3_01.Controls.Add(Me.Radio_P03_01_no)
        Me.GB_P3_01.Controls.Add(Me.Label13)
        Me.GB_P3_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GB_P3_01.Location = New System.Drawing.Point(-1, -8)
        Me.GB_P3_01.Name = "GB_P3_01"
        Me.GB_P3_01.Size = New System.Drawing.Size(380, 88)
        Me.GB_P3_01.TabIndex = 137
        Me.GB_P3_01.TabStop = False
        Me.GB_P3_01.Text = Nothing
        '
        'TPanel_P3_01_01
        '
        Me.TPanel_P3_01_01.Alto_fijo = 88
        Me.TPanel_P3_01_01.Ancho_fijo = 320
        Me.TPanel_P3_01_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P3_01_01.Controls.Add(Me.Groupb12)
        Me.TPanel_P3_01_01.DATO10 = Nothing
        Me.TPanel_P3_01_01.DATO11 = Nothing
        Me.TPanel_P3_01_01.DATO11a = Nothing
        Me.TPanel_P3_01_01.DATO12 = Nothing
        Me.TPanel_P3_01_01.DATO3 = Nothing
        Me.TPanel_P3_01_01.DATO8 = Nothing
        Me.TPanel_P3_01_01.DATO9 = Nothing
        Me.TPanel_P3_01_01.Location = New System.Drawing.Point(30, 54)
        Me.TPanel_P3_01_01.Name = "TPanel_P3_01_01"
        Me.TPanel_P3_01_01.Size = New System.Drawing.Size(320, 88)
        Me.TPanel_P3_01_01.TabIndex = 72
        Me.TPanel_P3_01_01.Tag = "1"
        Me.TPanel_P3_01_01.Visible = False
        '
        'Groupb12
        '
        Me.Groupb12.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb12.Controls.Add(Me.Radio_P03_01_Si_01_si)
        Me.Groupb12.Controls.Add(Me.Radio_P03_01_Si_01_no)
        Me.Groupb12.Controls.Add(Me.Label25)
        Me.Groupb12.Controls.Add(Me.Control_informacion_pnl03_01)
        Me.Groupb12.Controls.Add(Me.CAdvertencia_P03_01)
        Me.Groupb12.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb12.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb12.Name = "Groupb12"
        Me.Groupb12.Size = New System.Drawing.Size(321, 96)
        Me.Groupb12.TabIndex = 137
        Me.Groupb12.TabStop = False
        Me.Groupb12.Text = Nothing
        '
        'Radio_P03_01_Si_01_si
        '
        Me.Radio_P03_01_Si_01_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P03_01_Si_01_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P03_01_Si_01_si.Checked = True
        Me.Radio_P03_01_Si_01_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P03_01_Si_01_si.Location = New System.Drawing.Point(16, 50)
        Me.Radio_P03_01_Si_01_si.Name = "Radio_P03_01_Si_01_si"
        Me.Radio_P03_01_Si_01_si.Size = New System.Drawing.Size(256, 17)
        Me.Radio_P03_01_Si_01_si.TabIndex = 68
        Me.Radio_P03_01_Si_01_si.TabStop = True
        Me.Radio_P03_01_Si_01_si.Tag = "1"
        Me.Radio_P03_01_Si_01_si.Text = "Si"
        '
        'Radio_P03_01_Si_01_no
        '
        Me.Radio_P03_01_Si_01_no.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P03_01_Si_01_no.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P03_01_Si_01_no.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P03_01_Si_01_no.Location = New System.Drawing.Point(16, 70)
        Me.Radio_P03_01_Si_01_no.Name = "Radio_P03_01_Si_01_no"
        Me.Radio_P03_01_Si_01_no.sAdvertencia = "CAdvertencia_P03_01"
        Me.Radio_P03_01_Si_01_no.Size = New System.Drawing.Size(256, 17)
        Me.Radio_P03_01_Si_01_no.TabIndex = 67
        Me.Radio_P03_01_Si_01_no.Tag = "2"
        Me.Radio_P03_01_Si_01_no.Text = "No"
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(10, 16)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(262, 30)
        Me.Label25.TabIndex = 64
        Me.Label25.Text = "¿Se cumplen los criterios para elementos de contención?"
        '
        'Control_informacion_pnl03_01
        '
        Me.Control_informacion_pnl03_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_pnl03_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_pnl03_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_pnl03_01.Location = New System.Drawing.Point(286, 14)
        Me.Control_informacion_pnl03_01.Name = "Control_informacion_pnl03_01"
        Me.Control_informacion_pnl03_01.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_pnl03_01.TabIndex = 5
        '
        'CAdvertencia_P03_01
        '
        Me.CAdvertencia_P03_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CAdvertencia_P03_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CAdvertencia_P03_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CAdvertencia_P03_01.Location = New System.Drawing.Point(288, 58)
        Me.CAdvertencia_P03_01.mensaxe = "ADVERTENCIA: ""Se deben cumplir los criterios ""."
        Me.CAdvertencia_P03_01.Name = "CAdvertencia_P03_01"
        Me.CAdvertencia_P03_01.Size = New System.Drawing.Size(24, 24)
        Me.CAdvertencia_P03_01.TabIndex = 4
        Me.CAdvertencia_P03_01.Visible = False
        '
        'Radio_P03_01_Si
        '
        Me.Radio_P03_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P03_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P03_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P03_01_Si.Location = New System.Drawing.Point(22, 32)
        Me.Radio_P03_01_Si.Name = "Radio_P03_01_Si"
        Me.Radio_P03_01_Si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P03_01_Si.TabIndex = 71
        Me.Radio_P03_01_Si.Tag = "1"
        Me.Radio_P03_01_Si.Text = "Si"
        '
        'Radio_P03_01_no
        '
        Me.Radio_P03_01_no.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P03_01_no.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P03_01_no.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P03_01_no.Checked = True
        Me.Radio_P03_01_no.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P03_01_no.Location = New System.Drawing.Point(22, 58)
        Me.Radio_P03_01_no.Name = "Radio_P03_01_no"
        Me.Radio_P03_01_no.sAdvertencia = "CAdvertencia_P25_03"
        Me.Radio_P03_01_no.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P03_01_no.TabIndex = 70
        Me.Radio_P03_01_no.TabStop = True
        Me.Radio_P03_01_no.Tag = "2"
        Me.Radio_P03_01_no.Text = "No"
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(20, 16)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(328, 18)
        Me.Label13.TabIndex = 64
        Me.Label13.Text = "¿Existen elementos de contención?"
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(20, 16)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(328, 18)
        Me.Label9.TabIndex = 64
        Me.Label9.Text = "¿Se interviene sobre el acondicionamiento del terreno?"
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(10, 16)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(262, 30)
        Me.Label10.TabIndex = 64
        Me.Label10.Text = "¿Se cumplen los criterios para acondicionamiento del terreno?"
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(10, 16)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(262, 30)
        Me.Label14.TabIndex = 64
        Me.Label14.Text = "¿Se cumplen los criterios para elementos de contención?"
        '
        'Panel_DB_SE_4
        '
        Me.Panel_DB_SE_4.Controls.Add(Me.Groupb14)
        Me.Panel_DB_SE_4.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_SE_4.Location = New System.Drawing.Point(8, 36)
        Me.Panel_DB_SE_4.Name = "Panel_DB_SE_4"
        Me.Panel_DB_SE_4.Size = New System.Drawing.Size(817, 516)
        Me.Panel_DB_SE_4.TabIndex = 381
        '
        'Groupb14
        '
        Me.Groupb14.BackColor = System.Drawing.Color.White
        Me.Groupb14.BorderColor = System.Drawing.Color.Black
        Me.Groupb14.Controls.Add(Me.TPanel_P4_02)
        Me.Groupb14.Controls.Add(Me.TPanel_P4_01)
        Me.Groupb14.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb14.Location = New System.Drawing.Point(4, 16)
        Me.Groupb14.Name = "Groupb14"
        Me.Groupb14.Size = New System.Drawing.Size(809, 496)
        Me.Groupb14.TabIndex = 378
        Me.Groupb14.TabStop = False
        Me.Groupb14.Tag = "1"
        Me.Groupb14.Text = "Cumplimiento del  DB-SE-C. Cimientos (continuación)."
        '
        'TPanel_P4_02
        '
        Me.TPanel_P4_02.Alto_fijo = 80
        Me.TPanel_P4_02.Ancho_fijo = 379
        Me.TPanel_P4_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P4_02.Controls.Add(Me.GB_P4_02)
        Me.TPanel_P4_02.DATO10 = Nothing
        Me.TPanel_P4_02.DATO11 = Nothing
        Me.TPanel_P4_02.DATO11a = Nothing
        Me.TPanel_P4_02.DATO12 = Nothing
        Me.TPanel_P4_02.DATO3 = Nothing
        Me.TPanel_P4_02.DATO8 = Nothing
        Me.TPanel_P4_02.DATO9 = Nothing
        Me.TPanel_P4_02.Location = New System.Drawing.Point(14, 180)
        Me.TPanel_P4_02.Name = "TPanel_P4_02"
        Me.TPanel_P4_02.Size = New System.Drawing.Size(379, 80)
        Me.TPanel_P4_02.TabIndex = 59
        Me.TPanel_P4_02.Tag = "1"
        '
        'GB_P4_02
        '
        Me.GB_P4_02.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.GB_P4_02.Controls.Add(Me.Radio_P04_02_si)
        Me.GB_P4_02.Controls.Add(Me.Radio_P04_02_no)
        Me.GB_P4_02.Controls.Add(Me.Label11)
        Me.GB_P4_02.Controls.Add(Me.TPanel_P4_02_01)
        Me.GB_P4_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GB_P4_02.Location = New System.Drawing.Point(-1, -8)
        Me.GB_P4_02.Name = "GB_P4_02"
        Me.GB_P4_02.Size = New System.Drawing.Size(380, 88)
        Me.GB_P4_02.TabIndex = 137
        Me.GB_P4_02.TabStop = False
        Me.GB_P4_02.Text = Nothing
        '
        'Radio_P04_02_si
        '
        Me.Radio_P04_02_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P04_02_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P04_02_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P04_02_si.Location = New System.Drawing.Point(22, 32)
        Me.Radio_P04_02_si.Name = "Radio_P04_02_si"
        Me.Radio_P04_02_si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P04_02_si.TabIndex = 71
        Me.Radio_P04_02_si.Tag = "1"
        Me.Radio_P04_02_si.Text = "Si"
        '
        'Radio_P04_02_no
        '
        Me.Radio_P04_02_no.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P04_02_no.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P04_02_no.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P04_02_no.Checked = True
        Me.Radio_P04_02_no.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P04_02_no.Location = New System.Drawing.Point(22, 58)
        Me.Radio_P04_02_no.Name = "Radio_P04_02_no"
        Me.Radio_P04_02_no.sAdvertencia = "CAdvertencia_P25_03"
        Me.Radio_P04_02_no.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P04_02_no.TabIndex = 70
        Me.Radio_P04_02_no.TabStop = True
        Me.Radio_P04_02_no.Tag = "2"
        Me.Radio_P04_02_no.Text = "No"
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(20, 16)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(328, 18)
        Me.Label11.TabIndex = 64
        Me.Label11.Text = "¿Se proyectan anclajes al terreno?"
        '
        'TPanel_P4_02_01
        '
        Me.TPanel_P4_02_01.Alto_fijo = 88
        Me.TPanel_P4_02_01.Ancho_fijo = 320
        Me.TPanel_P4_02_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P4_02_01.Controls.Add(Me.GB_P4_02_01)
        Me.TPanel_P4_02_01.DATO10 = Nothing
        Me.TPanel_P4_02_01.DATO11 = Nothing
        Me.TPanel_P4_02_01.DATO11a = Nothing
        Me.TPanel_P4_02_01.DATO12 = Nothing
        Me.TPanel_P4_02_01.DATO3 = Nothing
        Me.TPanel_P4_02_01.DATO8 = Nothing
        Me.TPanel_P4_02_01.DATO9 = Nothing
        Me.TPanel_P4_02_01.Location = New System.Drawing.Point(30, 52)
        Me.TPanel_P4_02_01.Name = "TPanel_P4_02_01"
        Me.TPanel_P4_02_01.Size = New System.Drawing.Size(320, 88)
        Me.TPanel_P4_02_01.TabIndex = 59
        Me.TPanel_P4_02_01.Tag = "1"
        Me.TPanel_P4_02_01.Visible = False
        '
        'GB_P4_02_01
        '
        Me.GB_P4_02_01.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.GB_P4_02_01.Controls.Add(Me.Radio_P04_02_si_01_si)
        Me.GB_P4_02_01.Controls.Add(Me.Radio_P04_02_si_01_no)
        Me.GB_P4_02_01.Controls.Add(Me.Label12)
        Me.GB_P4_02_01.Controls.Add(Me.Control_informacion_pnl04_02)
        Me.GB_P4_02_01.Controls.Add(Me.CAdvertencia_P04_02)
        Me.GB_P4_02_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GB_P4_02_01.Location = New System.Drawing.Point(-1, -8)
        Me.GB_P4_02_01.Name = "GB_P4_02_01"
        Me.GB_P4_02_01.Size = New System.Drawing.Size(321, 96)
        Me.GB_P4_02_01.TabIndex = 137
        Me.GB_P4_02_01.TabStop = False
        Me.GB_P4_02_01.Text = Nothing
        '
        'Radio_P04_02_si_01_si
        '
        Me.Radio_P04_02_si_01_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P04_02_si_01_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P04_02_si_01_si.Checked = True
        Me.Radio_P04_02_si_01_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P04_02_si_01_si.Location = New System.Drawing.Point(16, 50)
        Me.Radio_P04_02_si_01_si.Name = "Radio_P04_02_si_01_si"
        Me.Radio_P04_02_si_01_si.Size = New System.Drawing.Size(256, 17)
        Me.Radio_P04_02_si_01_si.TabIndex = 68
        Me.Radio_P04_02_si_01_si.TabStop = True
        Me.Radio_P04_02_si_01_si.Tag = "1"
        Me.Radio_P04_02_si_01_si.Text = "Si"
        '
        'Radio_P04_02_si_01_no
        '
        Me.Radio_P04_02_si_01_no.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P04_02_si_01_no.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P04_02_si_01_no.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P04_02_si_01_no.Location = New System.Drawing.Point(16, 70)
        Me.Radio_P04_02_si_01_no.Name = "Radio_P04_02_si_01_no"
        Me.Radio_P04_02_si_01_no.sAdvertencia = "CAdvertencia_P04_02"
        Me.Radio_P04_02_si_01_no.Size = New System.Drawing.Size(256, 17)
        Me.Radio_P04_02_si_01_no.TabIndex = 67
        Me.Radio_P04_02_si_01_no.Tag = "2"
        Me.Radio_P04_02_si_01_no.Text = "No"
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(10, 16)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(262, 30)
        Me.Label12.TabIndex = 64
        Me.Label12.Text = "¿Se cumplen los criterios para anclajes al terreno?"
        '
        'Control_informacion_pnl04_02
        '
        Me.Control_informacion_pnl04_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_pnl04_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_pnl04_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_pnl04_02.Location = New System.Drawing.Point(286, 14)
        Me.Control_informacion_pnl04_02.Name = "Control_informacion_pnl04_02"
        Me.Control_informacion_pnl04_02.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_pnl04_02.TabIndex = 5
        '
        'CAdvertencia_P04_02
        '
        Me.CAdvertencia_P04_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CAdvertencia_P04_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CAdvertencia_P04_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CAdvertencia_P04_02.Location = New System.Drawing.Point(288, 58)
        Me.CAdvertencia_P04_02.mensaxe = "ADVERTENCIA: ""Se deben cumplir los criterios ""."
        Me.CAdvertencia_P04_02.Name = "CAdvertencia_P04_02"
        Me.CAdvertencia_P04_02.Size = New System.Drawing.Size(24, 24)
        Me.CAdvertencia_P04_02.TabIndex = 4
        Me.CAdvertencia_P04_02.Visible = False
        '
        'TPanel_P4_01
        '
        Me.TPanel_P4_01.Alto_fijo = 80
        Me.TPanel_P4_01.Ancho_fijo = 379
        Me.TPanel_P4_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P4_01.Controls.Add(Me.GB_P4_01)
        Me.TPanel_P4_01.DATO10 = Nothing
        Me.TPanel_P4_01.DATO11 = Nothing
        Me.TPanel_P4_01.DATO11a = Nothing
        Me.TPanel_P4_01.DATO12 = Nothing
        Me.TPanel_P4_01.DATO3 = Nothing
        Me.TPanel_P4_01.DATO8 = Nothing
        Me.TPanel_P4_01.DATO9 = Nothing
        Me.TPanel_P4_01.Location = New System.Drawing.Point(14, 38)
        Me.TPanel_P4_01.Name = "TPanel_P4_01"
        Me.TPanel_P4_01.Size = New System.Drawing.Size(379, 80)
        Me.TPanel_P4_01.TabIndex = 57
        Me.TPanel_P4_01.Tag = "1"
        '
        'GB_P4_01
        '
        Me.GB_P4_01.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.GB_P4_01.Controls.Add(Me.Radio_P04_01_si)
        Me.GB_P4_01.Controls.Add(Me.Radio_P04_01_no)
        Me.GB_P4_01.Controls.Add(Me.Label15)
        Me.GB_P4_01.Controls.Add(Me.TPanel_P4_01_01)
        Me.GB_P4_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GB_P4_01.Location = New System.Drawing.Point(-1, -8)
        Me.GB_P4_01.Name = "GB_P4_01"
        Me.GB_P4_01.Size = New System.Drawing.Size(380, 88)
        Me.GB_P4_01.TabIndex = 137
        Me.GB_P4_01.TabStop = False
        Me.GB_P4_01.Text = Nothing
        '
        'Radio_P04_01_si
        '
        Me.Radio_P04_01_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P04_01_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P04_01_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P04_01_si.Location = New System.Drawing.Point(22, 32)
        Me.Radio_P04_01_si.Name = "Radio_P04_01_si"
        Me.Radio_P04_01_si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P04_01_si.TabIndex = 71
        Me.Radio_P04_01_si.Tag = "1"
        Me.Radio_P04_01_si.Text = "Si"
        '
        'Radio_P04_01_no
        '
        Me.Radio_P04_01_no.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P04_01_no.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P04_01_no.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P04_01_no.Checked = True
        Me.Radio_P04_01_no.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P04_01_no.Location = New System.Drawing.Point(22, 58)
        Me.Radio_P04_01_no.Name = "Radio_P04_01_no"
        Me.Radio_P04_01_no.sAdvertencia = "CAdvertencia_P25_03"
        Me.Radio_P04_01_no.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P04_01_no.TabIndex = 70
        Me.Radio_P04_01_no.TabStop = True
        Me.Radio_P04_01_no.Tag = "2"
        Me.Radio_P04_01_no.Text = "No"
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(20, 16)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(328, 18)
        Me.Label15.TabIndex = 64
        Me.Label15.Text = "¿Se realiza mejora o refuerzo del terreno?"
        '
        'TPanel_P4_01_01
        '
        Me.TPanel_P4_01_01.Alto_fijo = 88
        Me.TPanel_P4_01_01.Ancho_fijo = 320
        Me.TPanel_P4_01_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P4_01_01.Controls.Add(Me.GB_P4_01_01)
        Me.TPanel_P4_01_01.DATO10 = Nothing
        Me.TPanel_P4_01_01.DATO11 = Nothing
        Me.TPanel_P4_01_01.DATO11a = Nothing
        Me.TPanel_P4_01_01.DATO12 = Nothing
        Me.TPanel_P4_01_01.DATO3 = Nothing
        Me.TPanel_P4_01_01.DATO8 = Nothing
        Me.TPanel_P4_01_01.DATO9 = Nothing
        Me.TPanel_P4_01_01.Location = New System.Drawing.Point(30, 52)
        Me.TPanel_P4_01_01.Name = "TPanel_P4_01_01"
        Me.TPanel_P4_01_01.Size = New System.Drawing.Size(320, 88)
        Me.TPanel_P4_01_01.TabIndex = 59
        Me.TPanel_P4_01_01.Tag = "1"
        Me.TPanel_P4_01_01.Visible = False
        '
        'GB_P4_01_01
        '
        Me.GB_P4_01_01.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.GB_P4_01_01.Controls.Add(Me.Control_informacion_pnl04_01)
        Me.GB_P4_01_01.Controls.Add(Me.Radio_P04_01_si_01_si)
        Me.GB_P4_01_01.Controls.Add(Me.Radio_P04_01_si_01_no)
        Me.GB_P4_01_01.Controls.Add(Me.Label16)
        Me.GB_P4_01_01.Controls.Add(Me.CAdvertencia_P04_01)
        Me.GB_P4_01_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GB_P4_01_01.Location = New System.Drawing.Point(-1, -8)
        Me.GB_P4_01_01.Name = "GB_P4_01_01"
        Me.GB_P4_01_01.Size = New System.Drawing.Size(321, 96)
        Me.GB_P4_01_01.TabIndex = 137
        Me.GB_P4_01_01.TabStop = False
        Me.GB_P4_01_01.Text = Nothing
        '
        'Control_informacion_pnl04_01
        '
        Me.Control_informacion_pnl04_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_pnl04_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_pnl04_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_pnl04_01.Location = New System.Drawing.Point(286, 14)
        Me.Control_informacion_pnl04_01.Name = "Control_informacion_pnl04_01"
        Me.Control_informacion_pnl04_01.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_pnl04_01.TabIndex = 5
        '
        'Radio_P04_01_si_01_si
        '
        Me.Radio_P04_01_si_01_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P04_01_si_01_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P04_01_si_01_si.Checked = True
        Me.Radio_P04_01_si_01_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P04_01_si_01_si.Location = New System.Drawing.Point(16, 50)
        Me.Radio_P04_01_si_01_si.Name = "Radio_P04_01_si_01_si"
        Me.Radio_P04_01_si_01_si.Size = New System.Drawing.Size(256, 17)
        Me.Radio_P04_01_si_01_si.TabIndex = 68
        Me.Radio_P04_01_si_01_si.TabStop = True
        Me.Radio_P04_01_si_01_si.Tag = "1"
        Me.Radio_P04_01_si_01_si.Text = "Si"
        '
        'Radio_P04_01_si_01_no
        '
        Me.Radio_P04_01_si_01_no.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P04_01_si_01_no.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P04_01_si_01_no.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P04_01_si_01_no.Location = New System.Drawing.Point(16, 70)
        Me.Radio_P04_01_si_01_no.Name = "Radio_P04_01_si_01_no"
        Me.Radio_P04_01_si_01_no.sAdvertencia = "CAdvertencia_P04_01"
        Me.Radio_P04_01_si_01_no.Size = New System.Drawing.Size(256, 17)
        Me.Radio_P04_01_si_01_no.TabIndex = 67
        Me.Radio_P04_01_si_01_no.Tag = "2"
        Me.Radio_P04_01_si_01_no.Text = "No"
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(10, 16)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(262, 30)
        Me.Label16.TabIndex = 64
        Me.Label16.Text = "¿Se cumplen los criterios para mejora o refuerzo del terreno?"
        '
        'CAdvertencia_P04_01
        '
        Me.CAdvertencia_P04_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CAdvertencia_P04_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CAdvertencia_P04_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CAdvertencia_P04_01.Location = New System.Drawing.Point(288, 58)
        Me.CAdvertencia_P04_01.mensaxe = "ADVERTENCIA: ""Se deben cumplir los criterios ""."
        Me.CAdvertencia_P04_01.Name = "CAdvertencia_P04_01"
        Me.CAdvertencia_P04_01.Size = New System.Drawing.Size(24, 24)
        Me.CAdvertencia_P04_01.TabIndex = 4
        Me.CAdvertencia_P04_01.Visible = False
        '
        'Panel_DB_SE_5
        '
        Me.Panel_DB_SE_5.Controls.Add(Me.Groupb22)
        Me.Panel_DB_SE_5.Controls.Add(Me.Groupb21)
        Me.Panel_DB_SE_5.Controls.Add(Me.Groupb27)
        Me.Panel_DB_SE_5.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_SE_5.Location = New System.Drawing.Point(8, 36)
        Me.Panel_DB_SE_5.Name = "Panel_DB_SE_5"
        Me.Panel_DB_SE_5.Size = New System.Drawing.Size(817, 516)
        Me.Panel_DB_SE_5.TabIndex = 382
        '
        'Groupb22
        '
        Me.Groupb22.BackColor = System.Drawing.Color.White
        Me.Groupb22.BorderColor = System.Drawing.Color.Black
        Me.Groupb22.Controls.Add(Me.TPanel_P5_02_01)
        Me.Groupb22.Controls.Add(Me.TPanel_P5_02)
        Me.Groupb22.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb22.Location = New System.Drawing.Point(4, 172)
        Me.Groupb22.Name = "Groupb22"
        Me.Groupb22.Size = New System.Drawing.Size(809, 136)
        Me.Groupb22.TabIndex = 379
        Me.Groupb22.TabStop = False
        Me.Groupb22.Tag = "1"
        Me.Groupb22.Text = "Cumplimiento del  DB-SE-F. Fábrica."
        '
        'TPanel_P5_02_01
        '
        Me.TPanel_P5_02_01.Alto_fijo = 94
        Me.TPanel_P5_02_01.Ancho_fijo = 379
        Me.TPanel_P5_02_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P5_02_01.Controls.Add(Me.Groupb23)
        Me.TPanel_P5_02_01.DATO10 = Nothing
        Me.TPanel_P5_02_01.DATO11 = Nothing
        Me.TPanel_P5_02_01.DATO11a = Nothing
        Me.TPanel_P5_02_01.DATO12 = Nothing
        Me.TPanel_P5_02_01.DATO3 = Nothing
        Me.TPanel_P5_02_01.DATO8 = Nothing
        Me.TPanel_P5_02_01.DATO9 = Nothing
        Me.TPanel_P5_02_01.Location = New System.Drawing.Point(420, 32)
        Me.TPanel_P5_02_01.Name = "TPanel_P5_02_01"
        Me.TPanel_P5_02_01.Size = New System.Drawing.Size(379, 94)
        Me.TPanel_P5_02_01.TabIndex = 58
        Me.TPanel_P5_02_01.Tag = "1"
        Me.TPanel_P5_02_01.Visible = False
        '
        'Groupb23
        '
        Me.Groupb23.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb23.Controls.Add(Me.Radio_P05_02_si_01_si)
        Me.Groupb23.Controls.Add(Me.Radio_P05_02_si_01_no)
        Me.Groupb23.Controls.Add(Me.Label17)
        Me.Groupb23.Controls.Add(Me.CAdvertencia_P05_02)
        Me.Groupb23.Controls.Add(Me.Control_informacion_pnl05_02)
        Me.Groupb23.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb23.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb23.Name = "Groupb23"
        Me.Groupb23.Size = New System.Drawing.Size(380, 102)
        Me.Groupb23.TabIndex = 137
        Me.Groupb23.TabStop = False
        Me.Groupb23.Text = Nothing
        '
        'Radio_P05_02_si_01_si
        '
        Me.Radio_P05_02_si_01_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P05_02_si_01_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P05_02_si_01_si.Checked = True
        Me.Radio_P05_02_si_01_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P05_02_si_01_si.Location = New System.Drawing.Point(18, 50)
        Me.Radio_P05_02_si_01_si.Name = "Radio_P05_02_si_01_si"
        Me.Radio_P05_02_si_01_si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P05_02_si_01_si.TabIndex = 68
        Me.Radio_P05_02_si_01_si.TabStop = True
        Me.Radio_P05_02_si_01_si.Tag = "1"
        Me.Radio_P05_02_si_01_si.Text = "Si"
        '
        'Radio_P05_02_si_01_no
        '
        Me.Radio_P05_02_si_01_no.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P05_02_si_01_no.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P05_02_si_01_no.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P05_02_si_01_no.Location = New System.Drawing.Point(18, 74)
        Me.Radio_P05_02_si_01_no.Name = "Radio_P05_02_si_01_no"
        Me.Radio_P05_02_si_01_no.sAdvertencia = "CAdvertencia_P05_02"
        Me.Radio_P05_02_si_01_no.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P05_02_si_01_no.TabIndex = 67
        Me.Radio_P05_02_si_01_no.Tag = "2"
        Me.Radio_P05_02_si_01_no.Text = "No"
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(12, 16)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(314, 32)
        Me.Label17.TabIndex = 64
        Me.Label17.Text = "¿Se cumplen los criterios de cumplimiento del DB-SE-F. Fábrica?"
        '
        'CAdvertencia_P05_02
        '
        Me.CAdvertencia_P05_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CAdvertencia_P05_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CAdvertencia_P05_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CAdvertencia_P05_02.Location = New System.Drawing.Point(346, 70)
        Me.CAdvertencia_P05_02.mensaxe = "ADVERTENCIA: ""Se deben cumplir los criterios ""."
        Me.CAdvertencia_P05_02.Name = "CAdvertencia_P05_02"
        Me.CAdvertencia_P05_02.Size = New System.Drawing.Size(24, 24)
        Me.CAdvertencia_P05_02.TabIndex = 4
        Me.CAdvertencia_P05_02.Visible = False
        '
        'Control_informacion_pnl05_02
        '
        Me.Control_informacion_pnl05_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_pnl05_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_pnl05_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_pnl05_02.Location = New System.Drawing.Point(346, 16)
        Me.Control_informacion_pnl05_02.Name = "Control_informacion_pnl05_02"
        Me.Control_informacion_pnl05_02.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_pnl05_02.TabIndex = 66
        '
        'TPanel_P5_02
        '
        Me.TPanel_P5_02.Alto_fijo = 76
        Me.TPanel_P5_02.Ancho_fijo = 379
        Me.TPanel_P5_02.BackColor = System.Drawing.Color.White
        Me.TPanel_P5_02.Controls.Add(Me.Groupb26)
        Me.TPanel_P5_02.DATO10 = Nothing
        Me.TPanel_P5_02.DATO11 = Nothing
        Me.TPanel_P5_02.DATO11a = Nothing
        Me.TPanel_P5_02.DATO12 = Nothing
        Me.TPanel_P5_02.DATO3 = Nothing
        Me.TPanel_P5_02.DATO8 = Nothing
        Me.TPanel_P5_02.DATO9 = Nothing
        Me.TPanel_P5_02.Location = New System.Drawing.Point(8, 32)
        Me.TPanel_P5_02.Name = "TPanel_P5_02"
        Me.TPanel_P5_02.Size = New System.Drawing.Size(379, 94)
        Me.TPanel_P5_02.TabIndex = 54
        '
        'Groupb26
        '
        Me.Groupb26.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb26.Controls.Add(Me.Label18)
        Me.Groupb26.Controls.Add(Me.Radio_P05_02_si)
        Me.Groupb26.Controls.Add(Me.Radio_P05_02_no)
        Me.Groupb26.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb26.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb26.Name = "Groupb26"
        Me.Groupb26.Size = New System.Drawing.Size(380, 102)
        Me.Groupb26.TabIndex = 136
        Me.Groupb26.TabStop = False
        Me.Groupb26.Text = Nothing
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(8, 12)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(328, 28)
        Me.Label18.TabIndex = 0
        Me.Label18.Text = "¿Se proyectan estructuras de fábrica?"
        '
        'Radio_P05_02_si
        '
        Me.Radio_P05_02_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P05_02_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P05_02_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P05_02_si.Location = New System.Drawing.Point(16, 48)
        Me.Radio_P05_02_si.Name = "Radio_P05_02_si"
        Me.Radio_P05_02_si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P05_02_si.TabIndex = 3
        Me.Radio_P05_02_si.Tag = "1"
        Me.Radio_P05_02_si.Text = "Si"
        '
        'Radio_P05_02_no
        '
        Me.Radio_P05_02_no.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P05_02_no.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P05_02_no.Checked = True
        Me.Radio_P05_02_no.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P05_02_no.Location = New System.Drawing.Point(16, 72)
        Me.Radio_P05_02_no.Name = "Radio_P05_02_no"
        Me.Radio_P05_02_no.sAdvertencia = "CAdvertencia_P25_03"
        Me.Radio_P05_02_no.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P05_02_no.TabIndex = 2
        Me.Radio_P05_02_no.TabStop = True
        Me.Radio_P05_02_no.Tag = "2"
        Me.Radio_P05_02_no.Text = "No"
        '
        'Groupb21
        '
        Me.Groupb21.BackColor = System.Drawing.Color.White
        Me.Groupb21.BorderColor = System.Drawing.Color.Black
        Me.Groupb21.Controls.Add(Me.TPanel_P5_01_01)
        Me.Groupb21.Controls.Add(Me.TPanel_P5_01)
        Me.Groupb21.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb21.Location = New System.Drawing.Point(4, 16)
        Me.Groupb21.Name = "Groupb21"
        Me.Groupb21.Size = New System.Drawing.Size(809, 136)
        Me.Groupb21.TabIndex = 378
        Me.Groupb21.TabStop = False
        Me.Groupb21.Tag = "1"
        Me.Groupb21.Text = "Cumplimiento del  DB-SE-A. Acero."
        '
        'TPanel_P5_01_01
        '
        Me.TPanel_P5_01_01.Alto_fijo = 94
        Me.TPanel_P5_01_01.Ancho_fijo = 379
        Me.TPanel_P5_01_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P5_01_01.Controls.Add(Me.Groupb24)
        Me.TPanel_P5_01_01.DATO10 = Nothing
        Me.TPanel_P5_01_01.DATO11 = Nothing
        Me.TPanel_P5_01_01.DATO11a = Nothing
        Me.TPanel_P5_01_01.DATO12 = Nothing
        Me.TPanel_P5_01_01.DATO3 = Nothing
        Me.TPanel_P5_01_01.DATO8 = Nothing
        Me.TPanel_P5_01_01.DATO9 = Nothing
        Me.TPanel_P5_01_01.Location = New System.Drawing.Point(420, 32)
        Me.TPanel_P5_01_01.Name = "TPanel_P5_01_01"
        Me.TPanel_P5_01_01.Size = New System.Drawing.Size(379, 94)
        Me.TPanel_P5_01_01.TabIndex = 58
        Me.TPanel_P5_01_01.Tag = "1"
        Me.TPanel_P5_01_01.Visible = False
        '
        'Groupb24
        '
        Me.Groupb24.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb24.Controls.Add(Me.Radio_P05_01_si_01_si)
    End Sub

End Class
