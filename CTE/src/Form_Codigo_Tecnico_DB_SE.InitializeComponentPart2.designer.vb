Partial Class Form_Codigo_Tecnico_DB_SE
    Inherits formulario_resx.form_resx

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()

        '
        'Groupb3
        '
        Me.Groupb3.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb3.Location = New System.Drawing.Point(4, 16)
        Me.Groupb3.Name = "Groupb3"
        Me.Groupb3.Size = New System.Drawing.Size(809, 496)
        Me.Groupb3.TabIndex = 378
        Me.Groupb3.TabStop = False
        Me.Groupb3.Tag = "1"
        Me.Groupb3.Text = "Cumplimiento del  DB-SE-C. Cimientos."
        '
        'TPanel_P02_01_03
        '
        Me.TPanel_P02_01_03.Alto_fijo = 94
        Me.TPanel_P02_01_03.Ancho_fijo = 379
        Me.TPanel_P02_01_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P02_01_03.Controls.Add(Me.GB_P02_01_03)
        Me.TPanel_P02_01_03.DATO10 = Nothing
        Me.TPanel_P02_01_03.DATO11 = Nothing
        Me.TPanel_P02_01_03.DATO11a = Nothing
        Me.TPanel_P02_01_03.DATO12 = Nothing
        Me.TPanel_P02_01_03.DATO3 = Nothing
        Me.TPanel_P02_01_03.DATO8 = Nothing
        Me.TPanel_P02_01_03.DATO9 = Nothing
        Me.TPanel_P02_01_03.Location = New System.Drawing.Point(420, 228)
        Me.TPanel_P02_01_03.Name = "TPanel_P02_01_03"
        Me.TPanel_P02_01_03.Size = New System.Drawing.Size(379, 94)
        Me.TPanel_P02_01_03.TabIndex = 59
        Me.TPanel_P02_01_03.Tag = "1"
        Me.TPanel_P02_01_03.Visible = False
        '
        'GB_P02_01_03
        '
        Me.GB_P02_01_03.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.GB_P02_01_03.Controls.Add(Me.TPanel_P02_01_03_01)
        Me.GB_P02_01_03.Controls.Add(Me.Radio_P02_01_Si_03_si)
        Me.GB_P02_01_03.Controls.Add(Me.Radio_P02_01_Si_03_no)
        Me.GB_P02_01_03.Controls.Add(Me.Label31)
        Me.GB_P02_01_03.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GB_P02_01_03.Location = New System.Drawing.Point(-1, -8)
        Me.GB_P02_01_03.Name = "GB_P02_01_03"
        Me.GB_P02_01_03.Size = New System.Drawing.Size(380, 102)
        Me.GB_P02_01_03.TabIndex = 138
        Me.GB_P02_01_03.TabStop = False
        Me.GB_P02_01_03.Text = Nothing
        '
        'TPanel_P02_01_03_01
        '
        Me.TPanel_P02_01_03_01.Alto_fijo = 88
        Me.TPanel_P02_01_03_01.Ancho_fijo = 320
        Me.TPanel_P02_01_03_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P02_01_03_01.Controls.Add(Me.Groupb19)
        Me.TPanel_P02_01_03_01.DATO10 = Nothing
        Me.TPanel_P02_01_03_01.DATO11 = Nothing
        Me.TPanel_P02_01_03_01.DATO11a = Nothing
        Me.TPanel_P02_01_03_01.DATO12 = Nothing
        Me.TPanel_P02_01_03_01.DATO3 = Nothing
        Me.TPanel_P02_01_03_01.DATO8 = Nothing
        Me.TPanel_P02_01_03_01.DATO9 = Nothing
        Me.TPanel_P02_01_03_01.Location = New System.Drawing.Point(30, 54)
        Me.TPanel_P02_01_03_01.Name = "TPanel_P02_01_03_01"
        Me.TPanel_P02_01_03_01.Size = New System.Drawing.Size(320, 88)
        Me.TPanel_P02_01_03_01.TabIndex = 72
        Me.TPanel_P02_01_03_01.Tag = "1"
        Me.TPanel_P02_01_03_01.Visible = False
        '
        'Groupb19
        '
        Me.Groupb19.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb19.Controls.Add(Me.Radio_P02_01_Si_03_si_01_si)
        Me.Groupb19.Controls.Add(Me.Radio_P02_01_Si_03_si_01_no)
        Me.Groupb19.Controls.Add(Me.Label30)
        Me.Groupb19.Controls.Add(Me.Control_informacion_pnl02_04)
        Me.Groupb19.Controls.Add(Me.CAdvertencia_P02_04)
        Me.Groupb19.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb19.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb19.Name = "Groupb19"
        Me.Groupb19.Size = New System.Drawing.Size(321, 96)
        Me.Groupb19.TabIndex = 137
        Me.Groupb19.TabStop = False
        Me.Groupb19.Text = Nothing
        '
        'Radio_P02_01_Si_03_si_01_si
        '
        Me.Radio_P02_01_Si_03_si_01_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P02_01_Si_03_si_01_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P02_01_Si_03_si_01_si.Checked = True
        Me.Radio_P02_01_Si_03_si_01_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P02_01_Si_03_si_01_si.Location = New System.Drawing.Point(16, 50)
        Me.Radio_P02_01_Si_03_si_01_si.Name = "Radio_P02_01_Si_03_si_01_si"
        Me.Radio_P02_01_Si_03_si_01_si.Size = New System.Drawing.Size(256, 17)
        Me.Radio_P02_01_Si_03_si_01_si.TabIndex = 68
        Me.Radio_P02_01_Si_03_si_01_si.TabStop = True
        Me.Radio_P02_01_Si_03_si_01_si.Tag = "1"
        Me.Radio_P02_01_Si_03_si_01_si.Text = "Si"
        '
        'Radio_P02_01_Si_03_si_01_no
        '
        Me.Radio_P02_01_Si_03_si_01_no.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P02_01_Si_03_si_01_no.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P02_01_Si_03_si_01_no.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P02_01_Si_03_si_01_no.Location = New System.Drawing.Point(16, 70)
        Me.Radio_P02_01_Si_03_si_01_no.Name = "Radio_P02_01_Si_03_si_01_no"
        Me.Radio_P02_01_Si_03_si_01_no.sAdvertencia = "CAdvertencia_P02_04"
        Me.Radio_P02_01_Si_03_si_01_no.Size = New System.Drawing.Size(256, 17)
        Me.Radio_P02_01_Si_03_si_01_no.TabIndex = 67
        Me.Radio_P02_01_Si_03_si_01_no.Tag = "2"
        Me.Radio_P02_01_Si_03_si_01_no.Text = "No"
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(10, 16)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(262, 30)
        Me.Label30.TabIndex = 64
        Me.Label30.Text = "¿Se cumplen los criterios para cimentaciones profundas?"
        '
        'Control_informacion_pnl02_04
        '
        Me.Control_informacion_pnl02_04.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_pnl02_04.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_pnl02_04.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_pnl02_04.Location = New System.Drawing.Point(286, 14)
        Me.Control_informacion_pnl02_04.Name = "Control_informacion_pnl02_04"
        Me.Control_informacion_pnl02_04.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_pnl02_04.TabIndex = 5
        '
        'CAdvertencia_P02_04
        '
        Me.CAdvertencia_P02_04.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CAdvertencia_P02_04.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CAdvertencia_P02_04.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CAdvertencia_P02_04.Location = New System.Drawing.Point(288, 58)
        Me.CAdvertencia_P02_04.mensaxe = "ADVERTENCIA: ""Se deben cumplir los criterios ""."
        Me.CAdvertencia_P02_04.Name = "CAdvertencia_P02_04"
        Me.CAdvertencia_P02_04.Size = New System.Drawing.Size(24, 24)
        Me.CAdvertencia_P02_04.TabIndex = 4
        Me.CAdvertencia_P02_04.Visible = False
        '
        'Radio_P02_01_Si_03_si
        '
        Me.Radio_P02_01_Si_03_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P02_01_Si_03_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P02_01_Si_03_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P02_01_Si_03_si.Location = New System.Drawing.Point(22, 32)
        Me.Radio_P02_01_Si_03_si.Name = "Radio_P02_01_Si_03_si"
        Me.Radio_P02_01_Si_03_si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P02_01_Si_03_si.TabIndex = 71
        Me.Radio_P02_01_Si_03_si.Tag = "1"
        Me.Radio_P02_01_Si_03_si.Text = "Si"
        '
        'Radio_P02_01_Si_03_no
        '
        Me.Radio_P02_01_Si_03_no.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P02_01_Si_03_no.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P02_01_Si_03_no.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P02_01_Si_03_no.Checked = True
        Me.Radio_P02_01_Si_03_no.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P02_01_Si_03_no.Location = New System.Drawing.Point(22, 72)
        Me.Radio_P02_01_Si_03_no.Name = "Radio_P02_01_Si_03_no"
        Me.Radio_P02_01_Si_03_no.sAdvertencia = "CAdvertencia_P25_03"
        Me.Radio_P02_01_Si_03_no.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P02_01_Si_03_no.TabIndex = 70
        Me.Radio_P02_01_Si_03_no.TabStop = True
        Me.Radio_P02_01_Si_03_no.Tag = "2"
        Me.Radio_P02_01_Si_03_no.Text = "No"
        '
        'Label31
        '
        Me.Label31.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(20, 16)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(328, 18)
        Me.Label31.TabIndex = 64
        Me.Label31.Text = "¿Existen cimentaciones profundas?"
        '
        'TPanel_P02_01_01
        '
        Me.TPanel_P02_01_01.Alto_fijo = 94
        Me.TPanel_P02_01_01.Ancho_fijo = 379
        Me.TPanel_P02_01_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P02_01_01.Controls.Add(Me.Groupb1)
        Me.TPanel_P02_01_01.DATO10 = Nothing
        Me.TPanel_P02_01_01.DATO11 = Nothing
        Me.TPanel_P02_01_01.DATO11a = Nothing
        Me.TPanel_P02_01_01.DATO12 = Nothing
        Me.TPanel_P02_01_01.DATO3 = Nothing
        Me.TPanel_P02_01_01.DATO8 = Nothing
        Me.TPanel_P02_01_01.DATO9 = Nothing
        Me.TPanel_P02_01_01.Location = New System.Drawing.Point(420, 32)
        Me.TPanel_P02_01_01.Name = "TPanel_P02_01_01"
        Me.TPanel_P02_01_01.Size = New System.Drawing.Size(379, 94)
        Me.TPanel_P02_01_01.TabIndex = 58
        Me.TPanel_P02_01_01.Tag = "1"
        Me.TPanel_P02_01_01.Visible = False
        '
        'Groupb1
        '
        Me.Groupb1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb1.Controls.Add(Me.Radio_P02_01_Si_01_si)
        Me.Groupb1.Controls.Add(Me.Radio_P02_01_Si_01_no)
        Me.Groupb1.Controls.Add(Me.Label2)
        Me.Groupb1.Controls.Add(Me.Control_informacion_pnl02_02)
        Me.Groupb1.Controls.Add(Me.CAdvertencia_P02_01)
        Me.Groupb1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb1.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb1.Name = "Groupb1"
        Me.Groupb1.Size = New System.Drawing.Size(380, 102)
        Me.Groupb1.TabIndex = 137
        Me.Groupb1.TabStop = False
        Me.Groupb1.Text = Nothing
        '
        'Radio_P02_01_Si_01_si
        '
        Me.Radio_P02_01_Si_01_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P02_01_Si_01_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P02_01_Si_01_si.Checked = True
        Me.Radio_P02_01_Si_01_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P02_01_Si_01_si.Location = New System.Drawing.Point(18, 50)
        Me.Radio_P02_01_Si_01_si.Name = "Radio_P02_01_Si_01_si"
        Me.Radio_P02_01_Si_01_si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P02_01_Si_01_si.TabIndex = 68
        Me.Radio_P02_01_Si_01_si.TabStop = True
        Me.Radio_P02_01_Si_01_si.Tag = "1"
        Me.Radio_P02_01_Si_01_si.Text = "Si"
        '
        'Radio_P02_01_Si_01_no
        '
        Me.Radio_P02_01_Si_01_no.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P02_01_Si_01_no.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P02_01_Si_01_no.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P02_01_Si_01_no.Location = New System.Drawing.Point(18, 74)
        Me.Radio_P02_01_Si_01_no.Name = "Radio_P02_01_Si_01_no"
        Me.Radio_P02_01_Si_01_no.sAdvertencia = "CAdvertencia_P02_01"
        Me.Radio_P02_01_Si_01_no.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P02_01_Si_01_no.TabIndex = 67
        Me.Radio_P02_01_Si_01_no.Tag = "2"
        Me.Radio_P02_01_Si_01_no.Text = "No"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(12, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(314, 42)
        Me.Label2.TabIndex = 64
        Me.Label2.Text = "¿Se cumplen los criterios de cumplimiento del DB-SE-C. Cimientos?"
        '
        'Control_informacion_pnl02_02
        '
        Me.Control_informacion_pnl02_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_pnl02_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_pnl02_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_pnl02_02.Location = New System.Drawing.Point(344, 14)
        Me.Control_informacion_pnl02_02.Name = "Control_informacion_pnl02_02"
        Me.Control_informacion_pnl02_02.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_pnl02_02.TabIndex = 5
        '
        'CAdvertencia_P02_01
        '
        Me.CAdvertencia_P02_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CAdvertencia_P02_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CAdvertencia_P02_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CAdvertencia_P02_01.Location = New System.Drawing.Point(344, 70)
        Me.CAdvertencia_P02_01.mensaxe = "ADVERTENCIA: ""Se deben cumplir los criterios ""."
        Me.CAdvertencia_P02_01.Name = "CAdvertencia_P02_01"
        Me.CAdvertencia_P02_01.Size = New System.Drawing.Size(24, 24)
        Me.CAdvertencia_P02_01.TabIndex = 65
        Me.CAdvertencia_P02_01.Visible = False
        '
        'TPanel_P02_01
        '
        Me.TPanel_P02_01.Alto_fijo = 76
        Me.TPanel_P02_01.Ancho_fijo = 379
        Me.TPanel_P02_01.BackColor = System.Drawing.Color.White
        Me.TPanel_P02_01.Controls.Add(Me.Groupb4)
        Me.TPanel_P02_01.DATO10 = Nothing
        Me.TPanel_P02_01.DATO11 = Nothing
        Me.TPanel_P02_01.DATO11a = Nothing
        Me.TPanel_P02_01.DATO12 = Nothing
        Me.TPanel_P02_01.DATO3 = Nothing
        Me.TPanel_P02_01.DATO8 = Nothing
        Me.TPanel_P02_01.DATO9 = Nothing
        Me.TPanel_P02_01.Location = New System.Drawing.Point(8, 32)
        Me.TPanel_P02_01.Name = "TPanel_P02_01"
        Me.TPanel_P02_01.Size = New System.Drawing.Size(379, 94)
        Me.TPanel_P02_01.TabIndex = 54
        '
        'Groupb4
        '
        Me.Groupb4.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb4.Controls.Add(Me.Label3)
        Me.Groupb4.Controls.Add(Me.Radio_P02_01_Si)
        Me.Groupb4.Controls.Add(Me.Radio_P02_01_no)
        Me.Groupb4.Controls.Add(Me.Control_informacion_pnl02_01)
        Me.Groupb4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb4.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb4.Name = "Groupb4"
        Me.Groupb4.Size = New System.Drawing.Size(380, 102)
        Me.Groupb4.TabIndex = 136
        Me.Groupb4.TabStop = False
        Me.Groupb4.Text = Nothing
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(8, 12)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(328, 30)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "¿En el proyecto se interviene sobre la sustentación del edificio?"
        '
        'Radio_P02_01_Si
        '
        Me.Radio_P02_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P02_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P02_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P02_01_Si.Location = New System.Drawing.Point(16, 48)
        Me.Radio_P02_01_Si.Name = "Radio_P02_01_Si"
        Me.Radio_P02_01_Si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P02_01_Si.TabIndex = 3
        Me.Radio_P02_01_Si.Tag = "1"
        Me.Radio_P02_01_Si.Text = "Si"
        '
        'Radio_P02_01_no
        '
        Me.Radio_P02_01_no.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P02_01_no.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P02_01_no.Checked = True
        Me.Radio_P02_01_no.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P02_01_no.Location = New System.Drawing.Point(16, 72)
        Me.Radio_P02_01_no.Name = "Radio_P02_01_no"
        Me.Radio_P02_01_no.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P02_01_no.TabIndex = 2
        Me.Radio_P02_01_no.TabStop = True
        Me.Radio_P02_01_no.Tag = "2"
        Me.Radio_P02_01_no.Text = "No"
        '
        'Control_informacion_pnl02_01
        '
        Me.Control_informacion_pnl02_01.BackColor = System.Drawing.Color.White
        Me.Control_informacion_pnl02_01.CorDeFondo = System.Drawing.Color.White
        Me.Control_informacion_pnl02_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_pnl02_01.Location = New System.Drawing.Point(344, 16)
        Me.Control_informacion_pnl02_01.Name = "Control_informacion_pnl02_01"
        Me.Control_informacion_pnl02_01.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_pnl02_01.TabIndex = 66
        Me.Control_informacion_pnl02_01.Visible = False
        '
        'TPanel_P02_01_02
        '
        Me.TPanel_P02_01_02.Alto_fijo = 93
        Me.TPanel_P02_01_02.Ancho_fijo = 379
        Me.TPanel_P02_01_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P02_01_02.Controls.Add(Me.GB_P02_01_02)
        Me.TPanel_P02_01_02.DATO10 = Nothing
        Me.TPanel_P02_01_02.DATO11 = Nothing
        Me.TPanel_P02_01_02.DATO11a = Nothing
        Me.TPanel_P02_01_02.DATO12 = Nothing
        Me.TPanel_P02_01_02.DATO3 = Nothing
        Me.TPanel_P02_01_02.DATO8 = Nothing
        Me.TPanel_P02_01_02.DATO9 = Nothing
        Me.TPanel_P02_01_02.Location = New System.Drawing.Point(420, 130)
        Me.TPanel_P02_01_02.Name = "TPanel_P02_01_02"
        Me.TPanel_P02_01_02.Size = New System.Drawing.Size(379, 93)
        Me.TPanel_P02_01_02.TabIndex = 57
        Me.TPanel_P02_01_02.Tag = "1"
        Me.TPanel_P02_01_02.Visible = False
        '
        'GB_P02_01_02
        '
        Me.GB_P02_01_02.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.GB_P02_01_02.Controls.Add(Me.TPanel_P02_01_02_01)
        Me.GB_P02_01_02.Controls.Add(Me.Radio_P02_01_Si_02_si)
        Me.GB_P02_01_02.Controls.Add(Me.Radio_P02_01_Si_02_no)
        Me.GB_P02_01_02.Controls.Add(Me.Label29)
        Me.GB_P02_01_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GB_P02_01_02.Location = New System.Drawing.Point(-1, -8)
        Me.GB_P02_01_02.Name = "GB_P02_01_02"
        Me.GB_P02_01_02.Size = New System.Drawing.Size(380, 102)
        Me.GB_P02_01_02.TabIndex = 138
        Me.GB_P02_01_02.TabStop = False
        Me.GB_P02_01_02.Text = Nothing
        '
        'TPanel_P02_01_02_01
        '
        Me.TPanel_P02_01_02_01.Alto_fijo = 88
        Me.TPanel_P02_01_02_01.Ancho_fijo = 320
        Me.TPanel_P02_01_02_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P02_01_02_01.Controls.Add(Me.Groupb17)
        Me.TPanel_P02_01_02_01.DATO10 = Nothing
        Me.TPanel_P02_01_02_01.DATO11 = Nothing
        Me.TPanel_P02_01_02_01.DATO11a = Nothing
        Me.TPanel_P02_01_02_01.DATO12 = Nothing
        Me.TPanel_P02_01_02_01.DATO3 = Nothing
        Me.TPanel_P02_01_02_01.DATO8 = Nothing
        Me.TPanel_P02_01_02_01.DATO9 = Nothing
        Me.TPanel_P02_01_02_01.Location = New System.Drawing.Point(30, 54)
        Me.TPanel_P02_01_02_01.Name = "TPanel_P02_01_02_01"
        Me.TPanel_P02_01_02_01.Size = New System.Drawing.Size(320, 88)
        Me.TPanel_P02_01_02_01.TabIndex = 72
        Me.TPanel_P02_01_02_01.Tag = "1"
        Me.TPanel_P02_01_02_01.Visible = False
        '
        'Groupb17
        '
        Me.Groupb17.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb17.Controls.Add(Me.Radio_P02_01_Si_02_si_01_si)
        Me.Groupb17.Controls.Add(Me.Radio_P02_01_Si_02_si_01_no)
        Me.Groupb17.Controls.Add(Me.Label28)
        Me.Groupb17.Controls.Add(Me.Control_informacion_pnl02_03)
        Me.Groupb17.Controls.Add(Me.CAdvertencia_P02_03)
        Me.Groupb17.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb17.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb17.Name = "Groupb17"
        Me.Groupb17.Size = New System.Drawing.Size(321, 96)
        Me.Groupb17.TabIndex = 137
        Me.Groupb17.TabStop = False
        Me.Groupb17.Text = Nothing
        '
        'Radio_P02_01_Si_02_si_01_si
        '
        Me.Radio_P02_01_Si_02_si_01_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P02_01_Si_02_si_01_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P02_01_Si_02_si_01_si.Checked = True
        Me.Radio_P02_01_Si_02_si_01_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P02_01_Si_02_si_01_si.Location = New System.Drawing.Point(16, 50)
        Me.Radio_P02_01_Si_02_si_01_si.Name = "Radio_P02_01_Si_02_si_01_si"
        Me.Radio_P02_01_Si_02_si_01_si.Size = New System.Drawing.Size(256, 17)
        Me.Radio_P02_01_Si_02_si_01_si.TabIndex = 68
        Me.Radio_P02_01_Si_02_si_01_si.TabStop = True
        Me.Radio_P02_01_Si_02_si_01_si.Tag = "1"
        Me.Radio_P02_01_Si_02_si_01_si.Text = "Si"
        '
        'Radio_P02_01_Si_02_si_01_no
        '
        Me.Radio_P02_01_Si_02_si_01_no.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P02_01_Si_02_si_01_no.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P02_01_Si_02_si_01_no.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P02_01_Si_02_si_01_no.Location = New System.Drawing.Point(16, 70)
        Me.Radio_P02_01_Si_02_si_01_no.Name = "Radio_P02_01_Si_02_si_01_no"
        Me.Radio_P02_01_Si_02_si_01_no.sAdvertencia = "CAdvertencia_P02_03"
        Me.Radio_P02_01_Si_02_si_01_no.Size = New System.Drawing.Size(256, 17)
        Me.Radio_P02_01_Si_02_si_01_no.TabIndex = 67
        Me.Radio_P02_01_Si_02_si_01_no.Tag = "2"
        Me.Radio_P02_01_Si_02_si_01_no.Text = "No"
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(10, 16)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(262, 30)
        Me.Label28.TabIndex = 64
        Me.Label28.Text = "¿Se cumplen los criterios para cimentaciones directas?"
        '
        'Control_informacion_pnl02_03
        '
        Me.Control_informacion_pnl02_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_pnl02_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_pnl02_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_pnl02_03.Location = New System.Drawing.Point(286, 14)
        Me.Control_informacion_pnl02_03.Name = "Control_informacion_pnl02_03"
        Me.Control_informacion_pnl02_03.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_pnl02_03.TabIndex = 5
        '
        'CAdvertencia_P02_03
        '
        Me.CAdvertencia_P02_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CAdvertencia_P02_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CAdvertencia_P02_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CAdvertencia_P02_03.Location = New System.Drawing.Point(288, 58)
        Me.CAdvertencia_P02_03.mensaxe = "ADVERTENCIA: ""Se deben cumplir los criterios ""."
        Me.CAdvertencia_P02_03.Name = "CAdvertencia_P02_03"
        Me.CAdvertencia_P02_03.Size = New System.Drawing.Size(24, 24)
        Me.CAdvertencia_P02_03.TabIndex = 4
        Me.CAdvertencia_P02_03.Visible = False
        '
        'Radio_P02_01_Si_02_si
        '
        Me.Radio_P02_01_Si_02_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P02_01_Si_02_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P02_01_Si_02_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P02_01_Si_02_si.Location = New System.Drawing.Point(22, 32)
        Me.Radio_P02_01_Si_02_si.Name = "Radio_P02_01_Si_02_si"
        Me.Radio_P02_01_Si_02_si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P02_01_Si_02_si.TabIndex = 71
        Me.Radio_P02_01_Si_02_si.Tag = "1"
        Me.Radio_P02_01_Si_02_si.Text = "Si"
        '
        'Radio_P02_01_Si_02_no
        '
        Me.Radio_P02_01_Si_02_no.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P02_01_Si_02_no.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P02_01_Si_02_no.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P02_01_Si_02_no.Checked = True
        Me.Radio_P02_01_Si_02_no.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P02_01_Si_02_no.Location = New System.Drawing.Point(22, 72)
        Me.Radio_P02_01_Si_02_no.Name = "Radio_P02_01_Si_02_no"
        Me.Radio_P02_01_Si_02_no.sAdvertencia = "CAdvertencia_P25_03"
        Me.Radio_P02_01_Si_02_no.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P02_01_Si_02_no.TabIndex = 70
        Me.Radio_P02_01_Si_02_no.TabStop = True
        Me.Radio_P02_01_Si_02_no.Tag = "2"
        Me.Radio_P02_01_Si_02_no.Text = "No"
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(20, 16)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(328, 18)
        Me.Label29.TabIndex = 64
        Me.Label29.Text = "¿Existen cimentaciones directas?"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(12, 20)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(328, 18)
        Me.Label7.TabIndex = 64
        Me.Label7.Text = "¿Existen cimentaciones profundas?"
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(0, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(328, 18)
        Me.Label1.TabIndex = 64
        Me.Label1.Text = "¿Existen cimentaciones directas?"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(0, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.TabIndex = 0
        '
        'Panel_DB_SE_2
        '
        Me.Panel_DB_SE_2.Controls.Add(Me.Groupb3)
        Me.Panel_DB_SE_2.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_SE_2.Location = New System.Drawing.Point(8, 36)
        Me.Panel_DB_SE_2.Name = "Panel_DB_SE_2"
        Me.Panel_DB_SE_2.Size = New System.Drawing.Size(817, 516)
        Me.Panel_DB_SE_2.TabIndex = 379
        '
        'Panel_DB_SE_3
        '
        Me.Panel_DB_SE_3.Controls.Add(Me.Groupb11)
        Me.Panel_DB_SE_3.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_SE_3.Location = New System.Drawing.Point(8, 36)
        Me.Panel_DB_SE_3.Name = "Panel_DB_SE_3"
        Me.Panel_DB_SE_3.Size = New System.Drawing.Size(817, 516)
        Me.Panel_DB_SE_3.TabIndex = 380
        '
        'Groupb11
        '
        Me.Groupb11.BackColor = System.Drawing.Color.White
        Me.Groupb11.BorderColor = System.Drawing.Color.Black
        Me.Groupb11.Controls.Add(Me.TPanel_P3_02)
        Me.Groupb11.Controls.Add(Me.TPanel_P3_01)
        Me.Groupb11.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb11.Location = New System.Drawing.Point(4, 16)
        Me.Groupb11.Name = "Groupb11"
        Me.Groupb11.Size = New System.Drawing.Size(809, 496)
        Me.Groupb11.TabIndex = 378
        Me.Groupb11.TabStop = False
        Me.Groupb11.Tag = "1"
        Me.Groupb11.Text = "Cumplimiento del  DB-SE-C. Cimientos (continuación)."
        '
        'TPanel_P3_02
        '
        Me.TPanel_P3_02.Alto_fijo = 80
        Me.TPanel_P3_02.Ancho_fijo = 379
        Me.TPanel_P3_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P3_02.Controls.Add(Me.GB_P3_02)
        Me.TPanel_P3_02.DATO10 = Nothing
        Me.TPanel_P3_02.DATO11 = Nothing
        Me.TPanel_P3_02.DATO11a = Nothing
        Me.TPanel_P3_02.DATO12 = Nothing
        Me.TPanel_P3_02.DATO3 = Nothing
        Me.TPanel_P3_02.DATO8 = Nothing
        Me.TPanel_P3_02.DATO9 = Nothing
        Me.TPanel_P3_02.Location = New System.Drawing.Point(14, 180)
        Me.TPanel_P3_02.Name = "TPanel_P3_02"
        Me.TPanel_P3_02.Size = New System.Drawing.Size(379, 80)
        Me.TPanel_P3_02.TabIndex = 59
        Me.TPanel_P3_02.Tag = "1"
        '
        'GB_P3_02
        '
        Me.GB_P3_02.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.GB_P3_02.Controls.Add(Me.TPanel_P3_02_01)
        Me.GB_P3_02.Controls.Add(Me.Radio_P03_02_Si)
        Me.GB_P3_02.Controls.Add(Me.Radio_P03_02_no)
        Me.GB_P3_02.Controls.Add(Me.Label27)
        Me.GB_P3_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GB_P3_02.Location = New System.Drawing.Point(-1, -8)
        Me.GB_P3_02.Name = "GB_P3_02"
        Me.GB_P3_02.Size = New System.Drawing.Size(380, 88)
        Me.GB_P3_02.TabIndex = 138
        Me.GB_P3_02.TabStop = False
        Me.GB_P3_02.Text = Nothing
        '
        'TPanel_P3_02_01
        '
        Me.TPanel_P3_02_01.Alto_fijo = 88
        Me.TPanel_P3_02_01.Ancho_fijo = 320
        Me.TPanel_P3_02_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P3_02_01.Controls.Add(Me.Groupb15)
        Me.TPanel_P3_02_01.DATO10 = Nothing
        Me.TPanel_P3_02_01.DATO11 = Nothing
        Me.TPanel_P3_02_01.DATO11a = Nothing
        Me.TPanel_P3_02_01.DATO12 = Nothing
        Me.TPanel_P3_02_01.DATO3 = Nothing
        Me.TPanel_P3_02_01.DATO8 = Nothing
        Me.TPanel_P3_02_01.DATO9 = Nothing
        Me.TPanel_P3_02_01.Location = New System.Drawing.Point(30, 54)
        Me.TPanel_P3_02_01.Name = "TPanel_P3_02_01"
        Me.TPanel_P3_02_01.Size = New System.Drawing.Size(320, 88)
        Me.TPanel_P3_02_01.TabIndex = 72
        Me.TPanel_P3_02_01.Tag = "1"
        Me.TPanel_P3_02_01.Visible = False
        '
        'Groupb15
        '
        Me.Groupb15.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb15.Controls.Add(Me.Radio_P03_02_Si_01_si)
        Me.Groupb15.Controls.Add(Me.Radio_P03_02_Si_01_no)
        Me.Groupb15.Controls.Add(Me.Label26)
        Me.Groupb15.Controls.Add(Me.Control_informacion_pnl03_02)
        Me.Groupb15.Controls.Add(Me.CAdvertencia_P03_02)
        Me.Groupb15.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb15.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb15.Name = "Groupb15"
        Me.Groupb15.Size = New System.Drawing.Size(321, 96)
        Me.Groupb15.TabIndex = 137
        Me.Groupb15.TabStop = False
        Me.Groupb15.Text = Nothing
        '
        'Radio_P03_02_Si_01_si
        '
        Me.Radio_P03_02_Si_01_si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P03_02_Si_01_si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P03_02_Si_01_si.Checked = True
        Me.Radio_P03_02_Si_01_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P03_02_Si_01_si.Location = New System.Drawing.Point(16, 50)
        Me.Radio_P03_02_Si_01_si.Name = "Radio_P03_02_Si_01_si"
        Me.Radio_P03_02_Si_01_si.Size = New System.Drawing.Size(256, 17)
        Me.Radio_P03_02_Si_01_si.TabIndex = 68
        Me.Radio_P03_02_Si_01_si.TabStop = True
        Me.Radio_P03_02_Si_01_si.Tag = "1"
        Me.Radio_P03_02_Si_01_si.Text = "Si"
        '
        'Radio_P03_02_Si_01_no
        '
        Me.Radio_P03_02_Si_01_no.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P03_02_Si_01_no.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P03_02_Si_01_no.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P03_02_Si_01_no.Location = New System.Drawing.Point(16, 70)
        Me.Radio_P03_02_Si_01_no.Name = "Radio_P03_02_Si_01_no"
        Me.Radio_P03_02_Si_01_no.sAdvertencia = "CAdvertencia_P03_02"
        Me.Radio_P03_02_Si_01_no.Size = New System.Drawing.Size(256, 17)
        Me.Radio_P03_02_Si_01_no.TabIndex = 67
        Me.Radio_P03_02_Si_01_no.Tag = "2"
        Me.Radio_P03_02_Si_01_no.Text = "No"
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(10, 16)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(262, 30)
        Me.Label26.TabIndex = 64
        Me.Label26.Text = "¿Se cumplen los criterios para acondicionamiento del terreno?"
        '
        'Control_informacion_pnl03_02
        '
        Me.Control_informacion_pnl03_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_pnl03_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_pnl03_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_pnl03_02.Location = New System.Drawing.Point(286, 14)
        Me.Control_informacion_pnl03_02.Name = "Control_informacion_pnl03_02"
        Me.Control_informacion_pnl03_02.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_pnl03_02.TabIndex = 5
        '
        'CAdvertencia_P03_02
        '
        Me.CAdvertencia_P03_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CAdvertencia_P03_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CAdvertencia_P03_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CAdvertencia_P03_02.Location = New System.Drawing.Point(288, 58)
        Me.CAdvertencia_P03_02.mensaxe = "ADVERTENCIA: ""Se deben cumplir los criterios ""."
        Me.CAdvertencia_P03_02.Name = "CAdvertencia_P03_02"
        Me.CAdvertencia_P03_02.Size = New System.Drawing.Size(24, 24)
        Me.CAdvertencia_P03_02.TabIndex = 4
        Me.CAdvertencia_P03_02.Visible = False
        '
        'Radio_P03_02_Si
        '
        Me.Radio_P03_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P03_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P03_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P03_02_Si.Location = New System.Drawing.Point(22, 32)
        Me.Radio_P03_02_Si.Name = "Radio_P03_02_Si"
        Me.Radio_P03_02_Si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P03_02_Si.TabIndex = 71
        Me.Radio_P03_02_Si.Tag = "1"
        Me.Radio_P03_02_Si.Text = "Si"
        '
        'Radio_P03_02_no
        '
        Me.Radio_P03_02_no.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P03_02_no.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P03_02_no.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P03_02_no.Checked = True
        Me.Radio_P03_02_no.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P03_02_no.Location = New System.Drawing.Point(22, 58)
        Me.Radio_P03_02_no.Name = "Radio_P03_02_no"
        Me.Radio_P03_02_no.sAdvertencia = "CAdvertencia_P25_03"
        Me.Radio_P03_02_no.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P03_02_no.TabIndex = 70
        Me.Radio_P03_02_no.TabStop = True
        Me.Radio_P03_02_no.Tag = "2"
        Me.Radio_P03_02_no.Text = "No"
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(20, 16)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(328, 18)
        Me.Label27.TabIndex = 64
        Me.Label27.Text = "¿Existe acondicionamiento del terreno?"
        '
        'TPanel_P3_01
        '
        Me.TPanel_P3_01.Alto_fijo = 80
        Me.TPanel_P3_01.Ancho_fijo = 379
        Me.TPanel_P3_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P3_01.Controls.Add(Me.GB_P3_01)
        Me.TPanel_P3_01.DATO10 = Nothing
        Me.TPanel_P3_01.DATO11 = Nothing
        Me.TPanel_P3_01.DATO11a = Nothing
        Me.TPanel_P3_01.DATO12 = Nothing
        Me.TPanel_P3_01.DATO3 = Nothing
        Me.TPanel_P3_01.DATO8 = Nothing
        Me.TPanel_P3_01.DATO9 = Nothing
    End Sub

End Class
