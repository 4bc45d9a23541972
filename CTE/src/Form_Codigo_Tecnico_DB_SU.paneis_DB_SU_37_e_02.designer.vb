Partial Class Form_Codigo_Tecnico_DB_SU
    Inherits formulario_resx.form_resx

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart20()
        '
        'Label217
        '
        Me.Label217.Location = New System.Drawing.Point(40, 175)
        Me.Label217.Name = "Label217"
        Me.Label217.Size = New System.Drawing.Size(470, 20)
        Me.Label217.TabIndex = 143
        Me.Label217.Text = "Uso del edificio:"
        Me.Label217.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label218
        '
        Me.Label218.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label218.Location = New System.Drawing.Point(40, 200)
        Me.Label218.Name = "Label218"
        Me.Label218.Size = New System.Drawing.Size(470, 20)
        Me.Label218.TabIndex = 142
        Me.Label218.Text = "Coeficiente C4 (tabla 1.4):"
        Me.Label218.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Txt_P36_01_C4
        '
        Me.Txt_P36_01_C4.AutoSize = False
        Me.Txt_P36_01_C4.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Txt_P36_01_C4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_P36_01_C4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_P36_01_C4.Location = New System.Drawing.Point(520, 200)
        Me.Txt_P36_01_C4.Name = "Txt_P36_01_C4"
        Me.Txt_P36_01_C4.ReadOnly = True
        Me.Txt_P36_01_C4.Size = New System.Drawing.Size(250, 20)
        Me.Txt_P36_01_C4.TabIndex = 141
        Me.Txt_P36_01_C4.Tag = "7"
        Me.Txt_P36_01_C4.Text = ""
        Me.Txt_P36_01_C4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Ccf_P36_03_contido_edificio
        '
        Me.Ccf_P36_03_contido_edificio.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Ccf_P36_03_contido_edificio.ButtonColor = System.Drawing.SystemColors.Control
        Me.Ccf_P36_03_contido_edificio.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ccf_P36_03_contido_edificio.Location = New System.Drawing.Point(520, 125)
        Me.Ccf_P36_03_contido_edificio.Name = "Ccf_P36_03_contido_edificio"
        Me.Ccf_P36_03_contido_edificio.Size = New System.Drawing.Size(250, 22)
        Me.Ccf_P36_03_contido_edificio.TabIndex = 140
        Me.Ccf_P36_03_contido_edificio.Tag = "4"
        '
        'Label214
        '
        Me.Label214.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label214.Location = New System.Drawing.Point(40, 125)
        Me.Label214.Name = "Label214"
        Me.Label214.Size = New System.Drawing.Size(470, 20)
        Me.Label214.TabIndex = 139
        Me.Label214.Text = "Contenido del edificio:"
        Me.Label214.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label215
        '
        Me.Label215.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label215.Location = New System.Drawing.Point(40, 150)
        Me.Label215.Name = "Label215"
        Me.Label215.Size = New System.Drawing.Size(470, 20)
        Me.Label215.TabIndex = 138
        Me.Label215.Text = "Coeficiente C3 (tabla 1.3):"
        Me.Label215.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Txt_P36_01_C3
        '
        Me.Txt_P36_01_C3.AutoSize = False
        Me.Txt_P36_01_C3.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Txt_P36_01_C3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_P36_01_C3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_P36_01_C3.Location = New System.Drawing.Point(520, 150)
        Me.Txt_P36_01_C3.Name = "Txt_P36_01_C3"
        Me.Txt_P36_01_C3.ReadOnly = True
        Me.Txt_P36_01_C3.Size = New System.Drawing.Size(250, 20)
        Me.Txt_P36_01_C3.TabIndex = 137
        Me.Txt_P36_01_C3.Tag = "5"
        Me.Txt_P36_01_C3.Text = ""
        Me.Txt_P36_01_C3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Ccf_P36_02_estructura
        '
        Me.Ccf_P36_02_estructura.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Ccf_P36_02_estructura.ButtonColor = System.Drawing.SystemColors.Control
        Me.Ccf_P36_02_estructura.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ccf_P36_02_estructura.Location = New System.Drawing.Point(520, 75)
        Me.Ccf_P36_02_estructura.Name = "Ccf_P36_02_estructura"
        Me.Ccf_P36_02_estructura.Size = New System.Drawing.Size(250, 22)
        Me.Ccf_P36_02_estructura.TabIndex = 136
        Me.Ccf_P36_02_estructura.Tag = "2"
        '
        'Label213
        '
        Me.Label213.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label213.Location = New System.Drawing.Point(40, 75)
        Me.Label213.Name = "Label213"
        Me.Label213.Size = New System.Drawing.Size(470, 20)
        Me.Label213.TabIndex = 135
        Me.Label213.Text = "Tipo de estructura:"
        Me.Label213.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label209
        '
        Me.Label209.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label209.Location = New System.Drawing.Point(40, 100)
        Me.Label209.Name = "Label209"
        Me.Label209.Size = New System.Drawing.Size(470, 20)
        Me.Label209.TabIndex = 132
        Me.Label209.Text = "Coeficiente C2 (tabla 1.2):"
        Me.Label209.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Ccf_P36_01_cuberta
        '
        Me.Ccf_P36_01_cuberta.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Ccf_P36_01_cuberta.ButtonColor = System.Drawing.SystemColors.Control
        Me.Ccf_P36_01_cuberta.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ccf_P36_01_cuberta.Location = New System.Drawing.Point(520, 50)
        Me.Ccf_P36_01_cuberta.Name = "Ccf_P36_01_cuberta"
        Me.Ccf_P36_01_cuberta.Size = New System.Drawing.Size(250, 22)
        Me.Ccf_P36_01_cuberta.TabIndex = 131
        Me.Ccf_P36_01_cuberta.Tag = "1"
        '
        'Txt_P36_01_Na
        '
        Me.Txt_P36_01_Na.AutoSize = False
        Me.Txt_P36_01_Na.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Txt_P36_01_Na.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_P36_01_Na.Location = New System.Drawing.Point(520, 300)
        Me.Txt_P36_01_Na.Name = "Txt_P36_01_Na"
        Me.Txt_P36_01_Na.ReadOnly = True
        Me.Txt_P36_01_Na.Size = New System.Drawing.Size(250, 20)
        Me.Txt_P36_01_Na.TabIndex = 7
        Me.Txt_P36_01_Na.Tag = "10"
        Me.Txt_P36_01_Na.Text = ""
        Me.Txt_P36_01_Na.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_P36_01_C2
        '
        Me.Txt_P36_01_C2.AutoSize = False
        Me.Txt_P36_01_C2.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Txt_P36_01_C2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_P36_01_C2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_P36_01_C2.Location = New System.Drawing.Point(520, 100)
        Me.Txt_P36_01_C2.Name = "Txt_P36_01_C2"
        Me.Txt_P36_01_C2.ReadOnly = True
        Me.Txt_P36_01_C2.Size = New System.Drawing.Size(250, 20)
        Me.Txt_P36_01_C2.TabIndex = 6
        Me.Txt_P36_01_C2.Tag = "3"
        Me.Txt_P36_01_C2.Text = ""
        Me.Txt_P36_01_C2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label210
        '
        Me.Label210.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label210.Location = New System.Drawing.Point(40, 300)
        Me.Label210.Name = "Label210"
        Me.Label210.Size = New System.Drawing.Size(448, 20)
        Me.Label210.TabIndex = 3
        Me.Label210.Text = "Riesgo admisible (Na):"
        '
        'Label211
        '
        Me.Label211.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label211.Location = New System.Drawing.Point(40, 50)
        Me.Label211.Name = "Label211"
        Me.Label211.Size = New System.Drawing.Size(470, 20)
        Me.Label211.TabIndex = 2
        Me.Label211.Text = "Tipo de cubierta:"
        Me.Label211.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_DB_SU_37
        '
        Me.Panel_DB_SU_37.BackColor = System.Drawing.Color.White
        Me.Panel_DB_SU_37.Controls.Add(Me.Label236)
        Me.Panel_DB_SU_37.Controls.Add(Me.Groupb153)
        Me.Panel_DB_SU_37.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_SU_37.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_SU_37.Name = "Panel_DB_SU_37"
        Me.Panel_DB_SU_37.Size = New System.Drawing.Size(817, 532)
        Me.Panel_DB_SU_37.TabIndex = 383
        '
        'Label236
        '
        Me.Label236.BackColor = System.Drawing.Color.White
        Me.Label236.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label236.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label236.ForeColor = System.Drawing.Color.Black
        Me.Label236.Location = New System.Drawing.Point(5, 8)
        Me.Label236.Name = "Label236"
        Me.Label236.Size = New System.Drawing.Size(807, 40)
        Me.Label236.TabIndex = 128
        Me.Label236.Text = "Anexo A y Anexo B."
        Me.Label236.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb153
        '
        Me.Groupb153.BackColor = System.Drawing.Color.White
        Me.Groupb153.BorderColor = System.Drawing.Color.Black
        Me.Groupb153.Controls.Add(Me.Groupb135)
        Me.Groupb153.Controls.Add(Me.TPanel_P37_00)
        Me.Groupb153.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb153.Location = New System.Drawing.Point(4, 60)
        Me.Groupb153.Name = "Groupb153"
        Me.Groupb153.Size = New System.Drawing.Size(809, 456)
        Me.Groupb153.TabIndex = 172
        Me.Groupb153.TabStop = False
        Me.Groupb153.Text = Nothing
        '
        'Groupb135
        '
        Me.Groupb135.BorderColor = System.Drawing.Color.Black
        Me.Groupb135.Controls.Add(Me.Groupb136)
        Me.Groupb135.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb135.Location = New System.Drawing.Point(4, 25)
        Me.Groupb135.Name = "Groupb135"
        Me.Groupb135.Size = New System.Drawing.Size(388, 427)
        Me.Groupb135.TabIndex = 140
        Me.Groupb135.TabStop = False
        Me.Groupb135.Text = "Anexo A"
        '
        'Groupb136
        '
        Me.Groupb136.BorderColor = System.Drawing.Color.Black
        Me.Groupb136.Controls.Add(Me.Radio_P37_01_Si)
        Me.Groupb136.Controls.Add(Me.Radio_P37_01_No)
        Me.Groupb136.Controls.Add(Me.Lkl_P37_04)
        Me.Groupb136.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb136.Location = New System.Drawing.Point(4, 25)
        Me.Groupb136.Name = "Groupb136"
        Me.Groupb136.Size = New System.Drawing.Size(380, 86)
        Me.Groupb136.TabIndex = 136
        Me.Groupb136.TabStop = False
        Me.Groupb136.Text = Nothing
        '
        'Radio_P37_01_Si
        '
        Me.Radio_P37_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P37_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P37_01_Si.Checked = True
        Me.Radio_P37_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P37_01_Si.Location = New System.Drawing.Point(16, 44)
        Me.Radio_P37_01_Si.Name = "Radio_P37_01_Si"
        Me.Radio_P37_01_Si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P37_01_Si.TabIndex = 3
        Me.Radio_P37_01_Si.TabStop = True
        Me.Radio_P37_01_Si.Tag = "1"
        Me.Radio_P37_01_Si.Text = "Si"
        '
        'Radio_P37_01_No
        '
        Me.Radio_P37_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P37_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P37_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P37_01_No.Location = New System.Drawing.Point(16, 61)
        Me.Radio_P37_01_No.Name = "Radio_P37_01_No"
        Me.Radio_P37_01_No.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P37_01_No.TabIndex = 2
        Me.Radio_P37_01_No.Tag = "2"
        Me.Radio_P37_01_No.Text = "No"
        '
        'Lkl_P37_04
        '
        Me.Lkl_P37_04.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_P37_04.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lkl_P37_04.LinkColor = System.Drawing.Color.Black
        Me.Lkl_P37_04.Location = New System.Drawing.Point(8, 12)
        Me.Lkl_P37_04.Name = "Lkl_P37_04"
        Me.Lkl_P37_04.Size = New System.Drawing.Size(352, 16)
        Me.Lkl_P37_04.TabIndex = 137
        Me.Lkl_P37_04.TabStop = True
        Me.Lkl_P37_04.Text = "¿Desea incorporar el Anexo A de Terminología? "
        Me.Lkl_P37_04.VisitedLinkColor = System.Drawing.Color.Black
        '
        'TPanel_P37_00
        '
        Me.TPanel_P37_00.Alto_fijo = 427
        Me.TPanel_P37_00.Ancho_fijo = 387
        Me.TPanel_P37_00.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P37_00.Controls.Add(Me.Groupb133)
        Me.TPanel_P37_00.DATO10 = Nothing
        Me.TPanel_P37_00.DATO11 = Nothing
        Me.TPanel_P37_00.DATO11a = Nothing
        Me.TPanel_P37_00.DATO12 = Nothing
        Me.TPanel_P37_00.DATO3 = Nothing
        Me.TPanel_P37_00.DATO8 = Nothing
        Me.TPanel_P37_00.DATO9 = Nothing
        Me.TPanel_P37_00.Location = New System.Drawing.Point(418, 25)
        Me.TPanel_P37_00.Name = "TPanel_P37_00"
        Me.TPanel_P37_00.Size = New System.Drawing.Size(387, 427)
        Me.TPanel_P37_00.TabIndex = 142
        Me.TPanel_P37_00.Visible = False
        '
        'Groupb133
        '
        Me.Groupb133.BorderColor = System.Drawing.Color.Black
        Me.Groupb133.Controls.Add(Me.TPanel_P37_01)
        Me.Groupb133.Controls.Add(Me.Groupb134)
        Me.Groupb133.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb133.Location = New System.Drawing.Point(-1, 0)
        Me.Groupb133.Name = "Groupb133"
        Me.Groupb133.Size = New System.Drawing.Size(388, 427)
        Me.Groupb133.TabIndex = 141
        Me.Groupb133.TabStop = False
        Me.Groupb133.Text = "Anexo B"
        '
        'TPanel_P37_01
        '
        Me.TPanel_P37_01.Alto_fijo = 107
        Me.TPanel_P37_01.Ancho_fijo = 379
        Me.TPanel_P37_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P37_01.Controls.Add(Me.Groupb137)
        Me.TPanel_P37_01.DATO10 = Nothing
        Me.TPanel_P37_01.DATO11 = Nothing
        Me.TPanel_P37_01.DATO11a = Nothing
        Me.TPanel_P37_01.DATO12 = Nothing
        Me.TPanel_P37_01.DATO3 = Nothing
        Me.TPanel_P37_01.DATO8 = Nothing
        Me.TPanel_P37_01.DATO9 = Nothing
        Me.TPanel_P37_01.Location = New System.Drawing.Point(5, 119)
        Me.TPanel_P37_01.Name = "TPanel_P37_01"
        Me.TPanel_P37_01.Size = New System.Drawing.Size(379, 107)
        Me.TPanel_P37_01.TabIndex = 138
        Me.TPanel_P37_01.Visible = False
        '
        'Groupb137
        '
        Me.Groupb137.BorderColor = System.Drawing.Color.Black
        Me.Groupb137.Controls.Add(Me.Lkl_P37_03)
        Me.Groupb137.Controls.Add(Me.Ckb_P37_03)
        Me.Groupb137.Controls.Add(Me.Lkl_P37_02)
        Me.Groupb137.Controls.Add(Me.Ckb_P37_02)
        Me.Groupb137.Controls.Add(Me.Lkl_P37_01)
        Me.Groupb137.Controls.Add(Me.Ckb_P37_01)
        Me.Groupb137.Controls.Add(Me.Label243)
        Me.Groupb137.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb137.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb137.Name = "Groupb137"
        Me.Groupb137.Size = New System.Drawing.Size(380, 115)
        Me.Groupb137.TabIndex = 137
        Me.Groupb137.TabStop = False
        Me.Groupb137.Text = Nothing
        '
        'Lkl_P37_03
        '
        Me.Lkl_P37_03.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_P37_03.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_P37_03.LinkColor = System.Drawing.Color.Black
        Me.Lkl_P37_03.Location = New System.Drawing.Point(30, 90)
        Me.Lkl_P37_03.Name = "Lkl_P37_03"
        Me.Lkl_P37_03.Size = New System.Drawing.Size(338, 16)
        Me.Lkl_P37_03.TabIndex = 10
        Me.Lkl_P37_03.TabStop = True
        Me.Lkl_P37_03.Text = "Mallado o retícula."
        Me.Lkl_P37_03.VisitedLinkColor = System.Drawing.Color.Black
        '
        'Ckb_P37_03
        '
        Me.Ckb_P37_03.Location = New System.Drawing.Point(16, 92)
        Me.Ckb_P37_03.Name = "Ckb_P37_03"
        Me.Ckb_P37_03.Size = New System.Drawing.Size(16, 16)
        Me.Ckb_P37_03.TabIndex = 9
        Me.Ckb_P37_03.Tag = "3"
        Me.Ckb_P37_03.Text = "CheckBox13"
        Me.Ckb_P37_03.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'Lkl_P37_02
        '
        Me.Lkl_P37_02.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_P37_02.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lkl_P37_02.LinkColor = System.Drawing.Color.Black
        Me.Lkl_P37_02.Location = New System.Drawing.Point(30, 70)
        Me.Lkl_P37_02.Name = "Lkl_P37_02"
        Me.Lkl_P37_02.Size = New System.Drawing.Size(338, 16)
        Me.Lkl_P37_02.TabIndex = 8
        Me.Lkl_P37_02.TabStop = True
        Me.Lkl_P37_02.Text = "Esfera rodante. "
        Me.Lkl_P37_02.VisitedLinkColor = System.Drawing.Color.Black
        '
        'Ckb_P37_02
        '
        Me.Ckb_P37_02.Location = New System.Drawing.Point(16, 72)
        Me.Ckb_P37_02.Name = "Ckb_P37_02"
        Me.Ckb_P37_02.Size = New System.Drawing.Size(16, 16)
        Me.Ckb_P37_02.TabIndex = 7
        Me.Ckb_P37_02.Tag = "2"
        Me.Ckb_P37_02.Text = "CheckBox12"
        Me.Ckb_P37_02.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'Lkl_P37_01
        '
        Me.Lkl_P37_01.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Lkl_P37_01.LinkColor = System.Drawing.Color.Black
        Me.Lkl_P37_01.Location = New System.Drawing.Point(30, 50)
        Me.Lkl_P37_01.Name = "Lkl_P37_01"
        Me.Lkl_P37_01.Size = New System.Drawing.Size(338, 16)
        Me.Lkl_P37_01.TabIndex = 6
        Me.Lkl_P37_01.TabStop = True
        Me.Lkl_P37_01.Text = "Ángulo de protección. "
        Me.Lkl_P37_01.VisitedLinkColor = System.Drawing.Color.Black
        '
        'Ckb_P37_01
        '
        Me.Ckb_P37_01.Location = New System.Drawing.Point(16, 52)
        Me.Ckb_P37_01.Name = "Ckb_P37_01"
        Me.Ckb_P37_01.Size = New System.Drawing.Size(16, 16)
        Me.Ckb_P37_01.TabIndex = 4
        Me.Ckb_P37_01.Tag = "1"
        Me.Ckb_P37_01.Text = "CheckBox11"
        '
        'Label243
        '
        Me.Label243.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label243.Location = New System.Drawing.Point(8, 12)
        Me.Label243.Name = "Label243"
        Me.Label243.Size = New System.Drawing.Size(352, 30)
        Me.Label243.TabIndex = 0
        Me.Label243.Text = "¿Qué método utilizará para calcular el volumen protegido mediante puntas Franklin" & _
            " y mallas conductoras?"
        '
        'Groupb134
        '
        Me.Groupb134.BorderColor = System.Drawing.Color.Black
        Me.Groupb134.Controls.Add(Me.Label241)
        Me.Groupb134.Controls.Add(Me.Radio_P37_02_Si)
        Me.Groupb134.Controls.Add(Me.Radio_P37_02_No)
        Me.Groupb134.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb134.Location = New System.Drawing.Point(4, 25)
        Me.Groupb134.Name = "Groupb134"
        Me.Groupb134.Size = New System.Drawing.Size(380, 86)
        Me.Groupb134.TabIndex = 136
        Me.Groupb134.TabStop = False
        Me.Groupb134.Text = Nothing
        '
        'Label241
        '
        Me.Label241.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label241.Location = New System.Drawing.Point(8, 12)
        Me.Label241.Name = "Label241"
        Me.Label241.Size = New System.Drawing.Size(352, 30)
        Me.Label241.TabIndex = 0
        Me.Label241.Text = "¿Desea incorporar el contenido del anexo B del DB SU?(características del sistema" & _
            " para cada nivel de protección)"
        '
        'Radio_P37_02_Si
        '
        Me.Radio_P37_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P37_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P37_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P37_02_Si.Location = New System.Drawing.Point(16, 44)
        Me.Radio_P37_02_Si.Name = "Radio_P37_02_Si"
        Me.Radio_P37_02_Si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P37_02_Si.TabIndex = 3
        Me.Radio_P37_02_Si.Tag = "1"
        Me.Radio_P37_02_Si.Text = "Si"
        '
        'Radio_P37_02_No
        '
        Me.Radio_P37_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P37_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P37_02_No.Checked = True
        Me.Radio_P37_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P37_02_No.Location = New System.Drawing.Point(16, 61)
        Me.Radio_P37_02_No.Name = "Radio_P37_02_No"
        Me.Radio_P37_02_No.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P37_02_No.TabIndex = 2
        Me.Radio_P37_02_No.TabStop = True
        Me.Radio_P37_02_No.Tag = "2"
        Me.Radio_P37_02_No.Text = "No"
        '
        'Panel_DB_SU_02
        '
        Me.Panel_DB_SU_02.BackColor = System.Drawing.Color.White
        Me.Panel_DB_SU_02.Controls.Add(Me.Groupb154)
        Me.Panel_DB_SU_02.Controls.Add(Me.Lbl_P02_01)
        Me.Panel_DB_SU_02.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_SU_02.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_SU_02.Name = "Panel_DB_SU_02"
        Me.Panel_DB_SU_02.Size = New System.Drawing.Size(817, 532)
        Me.Panel_DB_SU_02.TabIndex = 384
        '
        'Groupb154
        '
        Me.Groupb154.BackColor = System.Drawing.Color.White
        Me.Groupb154.BorderColor = System.Drawing.Color.Black
        Me.Groupb154.Controls.Add(Me.Gbox_P02_01)
        Me.Groupb154.Controls.Add(Me.TPanel_P02_01)
        Me.Groupb154.Controls.Add(Me.TPanel_P02_02)
        Me.Groupb154.Controls.Add(Me.Gbox_P02_02)
        Me.Groupb154.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb154.Location = New System.Drawing.Point(4, 60)
        Me.Groupb154.Name = "Groupb154"
        Me.Groupb154.Size = New System.Drawing.Size(809, 456)
        Me.Groupb154.TabIndex = 174
        Me.Groupb154.TabStop = False
        Me.Groupb154.Text = Nothing
        '
        'Gbox_P02_01
        '
        Me.Gbox_P02_01.BackColor = System.Drawing.Color.White
        Me.Gbox_P02_01.BorderColor = System.Drawing.Color.Black
        Me.Gbox_P02_01.Controls.Add(Me.Lbl_P02_02)
        Me.Gbox_P02_01.Controls.Add(Me.Radio_P02_01_Si)
        Me.Gbox_P02_01.Controls.Add(Me.Radio_P02_01_No)
        Me.Gbox_P02_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Gbox_P02_01.Location = New System.Drawing.Point(8, 25)
        Me.Gbox_P02_01.Name = "Gbox_P02_01"
        Me.Gbox_P02_01.Size = New System.Drawing.Size(380, 86)
        Me.Gbox_P02_01.TabIndex = 137
        Me.Gbox_P02_01.TabStop = False
        Me.Gbox_P02_01.Text = Nothing
        '
        'Lbl_P02_02
        '
        Me.Lbl_P02_02.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P02_02.Location = New System.Drawing.Point(8, 12)
        Me.Lbl_P02_02.Name = "Lbl_P02_02"
        Me.Lbl_P02_02.Size = New System.Drawing.Size(360, 30)
        Me.Lbl_P02_02.TabIndex = 0
        Me.Lbl_P02_02.Text = "¿Existen barreras que delimitan zonas de circulación?"
        '
        'Radio_P02_01_Si
        '
        Me.Radio_P02_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P02_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P02_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P02_01_Si.Location = New System.Drawing.Point(16, 44)
        Me.Radio_P02_01_Si.Name = "Radio_P02_01_Si"
        Me.Radio_P02_01_Si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P02_01_Si.TabIndex = 3
        Me.Radio_P02_01_Si.Tag = "1"
        Me.Radio_P02_01_Si.Text = "Si"
        '
        'Radio_P02_01_No
        '
        Me.Radio_P02_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P02_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P02_01_No.Checked = True
        Me.Radio_P02_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P02_01_No.Location = New System.Drawing.Point(16, 61)
        Me.Radio_P02_01_No.Name = "Radio_P02_01_No"
        Me.Radio_P02_01_No.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P02_01_No.TabIndex = 2
        Me.Radio_P02_01_No.TabStop = True
        Me.Radio_P02_01_No.Tag = "2"
        Me.Radio_P02_01_No.Text = "No"
        '
        'TPanel_P02_01
        '
        Me.TPanel_P02_01.Alto_fijo = 78
        Me.TPanel_P02_01.Ancho_fijo = 379
        Me.TPanel_P02_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P02_01.Controls.Add(Me.Gbox_P02_01_02)
        Me.TPanel_P02_01.DATO10 = Nothing
        Me.TPanel_P02_01.DATO11 = Nothing
        Me.TPanel_P02_01.DATO11a = Nothing
        Me.TPanel_P02_01.DATO12 = Nothing
        Me.TPanel_P02_01.DATO3 = Nothing
        Me.TPanel_P02_01.DATO8 = Nothing
        Me.TPanel_P02_01.DATO9 = Nothing
        Me.TPanel_P02_01.Location = New System.Drawing.Point(422, 33)
        Me.TPanel_P02_01.Name = "TPanel_P02_01"
        Me.TPanel_P02_01.Size = New System.Drawing.Size(379, 78)
        Me.TPanel_P02_01.TabIndex = 138
        Me.TPanel_P02_01.Visible = False
        '
        'Gbox_P02_01_02
        '
        Me.Gbox_P02_01_02.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Gbox_P02_01_02.Controls.Add(Me.CAdvertencia_P02_01)
        Me.Gbox_P02_01_02.Controls.Add(Me.Lbl_P02_02_01)
        Me.Gbox_P02_01_02.Controls.Add(Me.Radio_P02_01_Si_Si)
        Me.Gbox_P02_01_02.Controls.Add(Me.Radio_P02_01_Si_No)
        Me.Gbox_P02_01_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Gbox_P02_01_02.Location = New System.Drawing.Point(-1, -8)
        Me.Gbox_P02_01_02.Name = "Gbox_P02_01_02"
        Me.Gbox_P02_01_02.Size = New System.Drawing.Size(380, 86)
        Me.Gbox_P02_01_02.TabIndex = 136
        Me.Gbox_P02_01_02.TabStop = False
        Me.Gbox_P02_01_02.Text = Nothing
        '
        'CAdvertencia_P02_01
        '
        Me.CAdvertencia_P02_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CAdvertencia_P02_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CAdvertencia_P02_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CAdvertencia_P02_01.Location = New System.Drawing.Point(350, 57)
        Me.CAdvertencia_P02_01.mensaxe = "ADVERTENCIA: ""Las barreras deben tener una altura de 800 mm como mínimo""."
        Me.CAdvertencia_P02_01.Name = "CAdvertencia_P02_01"
        Me.CAdvertencia_P02_01.Size = New System.Drawing.Size(24, 24)
        Me.CAdvertencia_P02_01.TabIndex = 4
        Me.CAdvertencia_P02_01.Visible = False
        '
        'Lbl_P02_02_01
        '
        Me.Lbl_P02_02_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P02_02_01.Location = New System.Drawing.Point(8, 12)
        Me.Lbl_P02_02_01.Name = "Lbl_P02_02_01"
        Me.Lbl_P02_02_01.Size = New System.Drawing.Size(360, 30)
        Me.Lbl_P02_02_01.TabIndex = 0
        Me.Lbl_P02_02_01.Text = "¿Las barreras que delimitan zonas de circulación tendrán una altura de 800 mm com" & _
            "o mínimo?"
        '
        'Radio_P02_01_Si_Si
        '
        Me.Radio_P02_01_Si_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P02_01_Si_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P02_01_Si_Si.Checked = True
        Me.Radio_P02_01_Si_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P02_01_Si_Si.Location = New System.Drawing.Point(16, 44)
        Me.Radio_P02_01_Si_Si.Name = "Radio_P02_01_Si_Si"
        Me.Radio_P02_01_Si_Si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P02_01_Si_Si.TabIndex = 3
        Me.Radio_P02_01_Si_Si.TabStop = True
        Me.Radio_P02_01_Si_Si.Tag = "1"
        Me.Radio_P02_01_Si_Si.Text = "Si"
        '
        'Radio_P02_01_Si_No
        '
        Me.Radio_P02_01_Si_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P02_01_Si_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P02_01_Si_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P02_01_Si_No.Location = New System.Drawing.Point(16, 61)
        Me.Radio_P02_01_Si_No.Name = "Radio_P02_01_Si_No"
        Me.Radio_P02_01_Si_No.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P02_01_Si_No.TabIndex = 2
        Me.Radio_P02_01_Si_No.Tag = "2"
        Me.Radio_P02_01_Si_No.Text = "No"
        '
        'TPanel_P02_02
        '
        Me.TPanel_P02_02.Alto_fijo = 153
        Me.TPanel_P02_02.Ancho_fijo = 379
        Me.TPanel_P02_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P02_02.Controls.Add(Me.Gbox_P02_02_01)
        Me.TPanel_P02_02.DATO10 = Nothing
        Me.TPanel_P02_02.DATO11 = Nothing
        Me.TPanel_P02_02.DATO11a = Nothing
        Me.TPanel_P02_02.DATO12 = Nothing
        Me.TPanel_P02_02.DATO3 = Nothing
        Me.TPanel_P02_02.DATO8 = Nothing
        Me.TPanel_P02_02.DATO9 = Nothing
        Me.TPanel_P02_02.Location = New System.Drawing.Point(422, 119)
        Me.TPanel_P02_02.Name = "TPanel_P02_02"
        Me.TPanel_P02_02.Size = New System.Drawing.Size(379, 153)
        Me.TPanel_P02_02.TabIndex = 139
        Me.TPanel_P02_02.Visible = False
        '
        'Gbox_P02_02_01
        '
        Me.Gbox_P02_02_01.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Gbox_P02_02_01.Controls.Add(Me.CAdvertencia_P02_03)
        Me.Gbox_P02_02_01.Controls.Add(Me.Lbl_P02_03_07)
        Me.Gbox_P02_02_01.Controls.Add(Me.Lbl_P02_03_08)
        Me.Gbox_P02_02_01.Controls.Add(Me.Lbl_P02_03_04)
        Me.Gbox_P02_02_01.Controls.Add(Me.Lbl_P02_03_03)
        Me.Gbox_P02_02_01.Controls.Add(Me.Lbl_P02_03_02)
        Me.Gbox_P02_02_01.Controls.Add(Me.Lbl_P02_03_01)
        Me.Gbox_P02_02_01.Controls.Add(Me.Radio_P02_02_Si_Si)
        Me.Gbox_P02_02_01.Controls.Add(Me.Radio_P02_02_Si_No)
        Me.Gbox_P02_02_01.Controls.Add(Me.Lkl_P02_03)
        Me.Gbox_P02_02_01.Controls.Add(Me.Lkl_P02_02)
        Me.Gbox_P02_02_01.Controls.Add(Me.Lkl_P02_01)
        Me.Gbox_P02_02_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Gbox_P02_02_01.Location = New System.Drawing.Point(-1, -8)
        Me.Gbox_P02_02_01.Name = "Gbox_P02_02_01"
        Me.Gbox_P02_02_01.Size = New System.Drawing.Size(380, 162)
        Me.Gbox_P02_02_01.TabIndex = 136
        Me.Gbox_P02_02_01.TabStop = False
        Me.Gbox_P02_02_01.Text = Nothing
        '
        'CAdvertencia_P02_03
        '
        Me.CAdvertencia_P02_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CAdvertencia_P02_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CAdvertencia_P02_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CAdvertencia_P02_03.Location = New System.Drawing.Point(350, 134)
        Me.CAdvertencia_P02_03.mensaxe = "ADVERTENCIA: ""No se podrá disponer un escalón aislado, ni dos consecutivos, exc" & _
            "epto en los casos nombrados""."
        Me.CAdvertencia_P02_03.Name = "CAdvertencia_P02_03"
        Me.CAdvertencia_P02_03.Size = New System.Drawing.Size(24, 24)
        Me.CAdvertencia_P02_03.TabIndex = 126
        Me.CAdvertencia_P02_03.Visible = False
        '
        'Lbl_P02_03_07
        '
        Me.Lbl_P02_03_07.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P02_03_07.Location = New System.Drawing.Point(16, 102)
        Me.Lbl_P02_03_07.Name = "Lbl_P02_03_07"
        Me.Lbl_P02_03_07.Size = New System.Drawing.Size(16, 16)
        Me.Lbl_P02_03_07.TabIndex = 72
        Me.Lbl_P02_03_07.Text = "d)"
        '
        'Lbl_P02_03_08
        '
        Me.Lbl_P02_03_08.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P02_03_08.Location = New System.Drawing.Point(30, 102)
        Me.Lbl_P02_03_08.Name = "Lbl_P02_03_08"
        Me.Lbl_P02_03_08.Size = New System.Drawing.Size(335, 16)
        Me.Lbl_P02_03_08.TabIndex = 70
        Me.Lbl_P02_03_08.Text = "En el acceso a un estrado o escenario."
        '
        'Lbl_P02_03_04
        '
        Me.Lbl_P02_03_04.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P02_03_04.Location = New System.Drawing.Point(16, 82)
        Me.Lbl_P02_03_04.Name = "Lbl_P02_03_04"
        Me.Lbl_P02_03_04.Size = New System.Drawing.Size(16, 16)
        Me.Lbl_P02_03_04.TabIndex = 68
        Me.Lbl_P02_03_04.Text = "c)"
        '
        'Lbl_P02_03_03
        '
        Me.Lbl_P02_03_03.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P02_03_03.Location = New System.Drawing.Point(16, 50)
        Me.Lbl_P02_03_03.Name = "Lbl_P02_03_03"
        Me.Lbl_P02_03_03.Size = New System.Drawing.Size(16, 16)
        Me.Lbl_P02_03_03.TabIndex = 67
        Me.Lbl_P02_03_03.Text = "b)"
        '
        'Lbl_P02_03_02
        '
        Me.Lbl_P02_03_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P02_03_02.Location = New System.Drawing.Point(16, 32)
        Me.Lbl_P02_03_02.Name = "Lbl_P02_03_02"
        Me.Lbl_P02_03_02.Size = New System.Drawing.Size(16, 16)
        Me.Lbl_P02_03_02.TabIndex = 66
        Me.Lbl_P02_03_02.Text = "a)"
        '
        'Lbl_P02_03_01
        '
        Me.Lbl_P02_03_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_P02_03_01.Location = New System.Drawing.Point(8, 12)
        Me.Lbl_P02_03_01.Name = "Lbl_P02_03_01"
        Me.Lbl_P02_03_01.Size = New System.Drawing.Size(360, 16)
        Me.Lbl_P02_03_01.TabIndex = 0
        Me.Lbl_P02_03_01.Text = "¿Se encuentra en alguno de los siguientes casos?:"
        '
        'Radio_P02_02_Si_Si
        '
        Me.Radio_P02_02_Si_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P02_02_Si_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P02_02_Si_Si.Checked = True
        Me.Radio_P02_02_Si_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P02_02_Si_Si.Location = New System.Drawing.Point(16, 120)
        Me.Radio_P02_02_Si_Si.Name = "Radio_P02_02_Si_Si"
        Me.Radio_P02_02_Si_Si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P02_02_Si_Si.TabIndex = 3
        Me.Radio_P02_02_Si_Si.TabStop = True
        Me.Radio_P02_02_Si_Si.Tag = "1"
        Me.Radio_P02_02_Si_Si.Text = "Si"
        '
        'Radio_P02_02_Si_No
        '
        Me.Radio_P02_02_Si_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P02_02_Si_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P02_02_Si_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P02_02_Si_No.Location = New System.Drawing.Point(16, 138)
        Me.Radio_P02_02_Si_No.Name = "Radio_P02_02_Si_No"
        Me.Radio_P02_02_Si_No.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P02_02_Si_No.TabIndex = 2
    End Sub
End Class
