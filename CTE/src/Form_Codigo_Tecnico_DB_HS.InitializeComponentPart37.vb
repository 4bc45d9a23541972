Partial Public Class Form_Codigo_Tecnico_DB_HS
    Inherits formulario_resx.form_resx

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart37()
        '
        'Radio_P42_01_Si_03_No
        '
        Me.Radio_P42_01_Si_03_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P42_01_Si_03_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P42_01_Si_03_No.Name = "Radio_P42_01_Si_03_No"
        Me.Radio_P42_01_Si_03_No.sAdvertencia = "Control_advertencia_P42_03"
        Me.Radio_P42_01_Si_03_No.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P42_01_Si_03_No.TabIndex = 2
        Me.Radio_P42_01_Si_03_No.Tag = "2"
        Me.Radio_P42_01_Si_03_No.Text = "No"
        '
        'TPanel_P42_01_02
        '
        Me.TPanel_P42_01_02.Alto_fijo = 75
        Me.TPanel_P42_01_02.Ancho_fijo = 378
        Me.TPanel_P42_01_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P42_01_02.Controls.Add(Me.Groupb432)
        Me.TPanel_P42_01_02.DATO10 = Nothing
        Me.TPanel_P42_01_02.DATO11 = Nothing
        Me.TPanel_P42_01_02.DATO11a = Nothing
        Me.TPanel_P42_01_02.DATO12 = Nothing
        Me.TPanel_P42_01_02.DATO3 = Nothing
        Me.TPanel_P42_01_02.DATO8 = Nothing
        Me.TPanel_P42_01_02.DATO9 = Nothing
        Me.TPanel_P42_01_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P42_01_02.Location = New System.Drawing.Point(409, 108)
        Me.TPanel_P42_01_02.Name = "TPanel_P42_01_02"
        Me.TPanel_P42_01_02.Size = New System.Drawing.Size(378, 75)
        Me.TPanel_P42_01_02.TabIndex = 152
        Me.TPanel_P42_01_02.Visible = False
        '
        'Groupb432
        '
        Me.Groupb432.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb432.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb432.Controls.Add(Me.Control_advertencia_P42_02)
        Me.Groupb432.Controls.Add(Me.Label416)
        Me.Groupb432.Controls.Add(Me.Radio_P42_01_Si_02_Si)
        Me.Groupb432.Controls.Add(Me.Radio_P42_01_Si_02_No)
        Me.Groupb432.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb432.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb432.Name = "Groupb432"
        Me.Groupb432.Size = New System.Drawing.Size(380, 84)
        Me.Groupb432.TabIndex = 136
        Me.Groupb432.TabStop = False
        Me.Groupb432.Text = Nothing
        '
        'Control_advertencia_P42_02
        '
        Me.Control_advertencia_P42_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P42_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P42_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P42_02.Location = New System.Drawing.Point(352, 56)
        Me.Control_advertencia_P42_02.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones""."
        Me.Control_advertencia_P42_02.Name = "Control_advertencia_P42_02"
        Me.Control_advertencia_P42_02.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P42_02.TabIndex = 5
        Me.Control_advertencia_P42_02.Visible = False
        '
        'Label416
        '
        Me.Label416.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label416.Location = New System.Drawing.Point(8, 12)
        Me.Label416.Name = "Label416"
        Me.Label416.Size = New System.Drawing.Size(342, 30)
        Me.Label416.TabIndex = 0
        Me.Label416.Text = "¿Las piezas del tejado sobresalen 5 cm como mínimo sobre la limahoya?"
        '
        'Radio_P42_01_Si_02_Si
        '
        Me.Radio_P42_01_Si_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P42_01_Si_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P42_01_Si_02_Si.Checked = True
        Me.Radio_P42_01_Si_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P42_01_Si_02_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P42_01_Si_02_Si.Name = "Radio_P42_01_Si_02_Si"
        Me.Radio_P42_01_Si_02_Si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P42_01_Si_02_Si.TabIndex = 3
        Me.Radio_P42_01_Si_02_Si.TabStop = True
        Me.Radio_P42_01_Si_02_Si.Tag = "1"
        Me.Radio_P42_01_Si_02_Si.Text = "Si"
        '
        'Radio_P42_01_Si_02_No
        '
        Me.Radio_P42_01_Si_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P42_01_Si_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P42_01_Si_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P42_01_Si_02_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P42_01_Si_02_No.Name = "Radio_P42_01_Si_02_No"
        Me.Radio_P42_01_Si_02_No.sAdvertencia = "Control_advertencia_P42_02"
        Me.Radio_P42_01_Si_02_No.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P42_01_Si_02_No.TabIndex = 2
        Me.Radio_P42_01_Si_02_No.Tag = "2"
        Me.Radio_P42_01_Si_02_No.Text = "No"
        '
        'TPanel_P42_01_01
        '
        Me.TPanel_P42_01_01.Alto_fijo = 75
        Me.TPanel_P42_01_01.Ancho_fijo = 378
        Me.TPanel_P42_01_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P42_01_01.Controls.Add(Me.Groupb434)
        Me.TPanel_P42_01_01.DATO10 = Nothing
        Me.TPanel_P42_01_01.DATO11 = Nothing
        Me.TPanel_P42_01_01.DATO11a = Nothing
        Me.TPanel_P42_01_01.DATO12 = Nothing
        Me.TPanel_P42_01_01.DATO3 = Nothing
        Me.TPanel_P42_01_01.DATO8 = Nothing
        Me.TPanel_P42_01_01.DATO9 = Nothing
        Me.TPanel_P42_01_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P42_01_01.Location = New System.Drawing.Point(409, 28)
        Me.TPanel_P42_01_01.Name = "TPanel_P42_01_01"
        Me.TPanel_P42_01_01.Size = New System.Drawing.Size(378, 75)
        Me.TPanel_P42_01_01.TabIndex = 150
        Me.TPanel_P42_01_01.Visible = False
        '
        'Groupb434
        '
        Me.Groupb434.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb434.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb434.Controls.Add(Me.Control_advertencia_P42_01)
        Me.Groupb434.Controls.Add(Me.Label421)
        Me.Groupb434.Controls.Add(Me.Radio_P42_01_Si_01_Si)
        Me.Groupb434.Controls.Add(Me.Radio_P42_01_Si_01_No)
        Me.Groupb434.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb434.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb434.Name = "Groupb434"
        Me.Groupb434.Size = New System.Drawing.Size(380, 84)
        Me.Groupb434.TabIndex = 136
        Me.Groupb434.TabStop = False
        Me.Groupb434.Text = Nothing
        '
        'Control_advertencia_P42_01
        '
        Me.Control_advertencia_P42_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P42_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P42_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P42_01.Location = New System.Drawing.Point(352, 56)
        Me.Control_advertencia_P42_01.mensaxe = "ADVERTENCIA: ""Deben disponerse estos elementos""."
        Me.Control_advertencia_P42_01.Name = "Control_advertencia_P42_01"
        Me.Control_advertencia_P42_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P42_01.TabIndex = 5
        Me.Control_advertencia_P42_01.Visible = False
        '
        'Label421
        '
        Me.Label421.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label421.Location = New System.Drawing.Point(8, 12)
        Me.Label421.Name = "Label421"
        Me.Label421.Size = New System.Drawing.Size(342, 30)
        Me.Label421.TabIndex = 0
        Me.Label421.Text = "¿En las limahoyas se dispondrán elementos de protección prefabricados o realizado" & _
        "s in situ?"
        '
        'Radio_P42_01_Si_01_Si
        '
        Me.Radio_P42_01_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P42_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P42_01_Si_01_Si.Checked = True
        Me.Radio_P42_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P42_01_Si_01_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P42_01_Si_01_Si.Name = "Radio_P42_01_Si_01_Si"
        Me.Radio_P42_01_Si_01_Si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P42_01_Si_01_Si.TabIndex = 3
        Me.Radio_P42_01_Si_01_Si.TabStop = True
        Me.Radio_P42_01_Si_01_Si.Tag = "1"
        Me.Radio_P42_01_Si_01_Si.Text = "Si"
        '
        'Radio_P42_01_Si_01_No
        '
        Me.Radio_P42_01_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P42_01_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P42_01_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P42_01_Si_01_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P42_01_Si_01_No.Name = "Radio_P42_01_Si_01_No"
        Me.Radio_P42_01_Si_01_No.sAdvertencia = "Control_advertencia_P42_01"
        Me.Radio_P42_01_Si_01_No.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P42_01_Si_01_No.TabIndex = 2
        Me.Radio_P42_01_Si_01_No.Tag = "2"
        Me.Radio_P42_01_Si_01_No.Text = "No"
        '
        'TPanel_P42_01
        '
        Me.TPanel_P42_01.Alto_fijo = 75
        Me.TPanel_P42_01.Ancho_fijo = 378
        Me.TPanel_P42_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P42_01.Controls.Add(Me.Groupb435)
        Me.TPanel_P42_01.DATO10 = Nothing
        Me.TPanel_P42_01.DATO11 = Nothing
        Me.TPanel_P42_01.DATO11a = Nothing
        Me.TPanel_P42_01.DATO12 = Nothing
        Me.TPanel_P42_01.DATO3 = Nothing
        Me.TPanel_P42_01.DATO8 = Nothing
        Me.TPanel_P42_01.DATO9 = Nothing
        Me.TPanel_P42_01.Location = New System.Drawing.Point(5, 28)
        Me.TPanel_P42_01.Name = "TPanel_P42_01"
        Me.TPanel_P42_01.Size = New System.Drawing.Size(378, 75)
        Me.TPanel_P42_01.TabIndex = 151
        '
        'Groupb435
        '
        Me.Groupb435.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb435.Controls.Add(Me.Label422)
        Me.Groupb435.Controls.Add(Me.Radio_P42_01_Si)
        Me.Groupb435.Controls.Add(Me.Radio_P42_01_No)
        Me.Groupb435.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb435.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb435.Name = "Groupb435"
        Me.Groupb435.Size = New System.Drawing.Size(380, 84)
        Me.Groupb435.TabIndex = 136
        Me.Groupb435.TabStop = False
        Me.Groupb435.Text = Nothing
        '
        'Label422
        '
        Me.Label422.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label422.Location = New System.Drawing.Point(8, 12)
        Me.Label422.Name = "Label422"
        Me.Label422.Size = New System.Drawing.Size(340, 30)
        Me.Label422.TabIndex = 0
        Me.Label422.Text = "¿En el proyecto existen limahoyas?"
        '
        'Radio_P42_01_Si
        '
        Me.Radio_P42_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P42_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P42_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P42_01_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P42_01_Si.Name = "Radio_P42_01_Si"
        Me.Radio_P42_01_Si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P42_01_Si.TabIndex = 3
        Me.Radio_P42_01_Si.Tag = "1"
        Me.Radio_P42_01_Si.Text = "Si"
        '
        'Radio_P42_01_No
        '
        Me.Radio_P42_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P42_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P42_01_No.Checked = True
        Me.Radio_P42_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P42_01_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P42_01_No.Name = "Radio_P42_01_No"
        Me.Radio_P42_01_No.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P42_01_No.TabIndex = 2
        Me.Radio_P42_01_No.TabStop = True
        Me.Radio_P42_01_No.Tag = "2"
        Me.Radio_P42_01_No.Text = "No"
        '
        'Panel_DB_HS_43
        '
        Me.Panel_DB_HS_43.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS_43.Controls.Add(Me.Label420)
        Me.Panel_DB_HS_43.Controls.Add(Me.Groupb436)
        Me.Panel_DB_HS_43.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS_43.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS_43.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS_43.Name = "Panel_DB_HS_43"
        Me.Panel_DB_HS_43.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS_43.TabIndex = 472
        '
        'Label420
        '
        Me.Label420.BackColor = System.Drawing.Color.White
        Me.Label420.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label420.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label420.ForeColor = System.Drawing.Color.Black
        Me.Label420.Location = New System.Drawing.Point(5, 8)
        Me.Label420.Name = "Label420"
        Me.Label420.Size = New System.Drawing.Size(807, 40)
        Me.Label420.TabIndex = 128
        Me.Label420.Text = "Diseño (artículo 2). Sección HS 1 Protección frente a la humedad"
        Me.Label420.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb436
        '
        Me.Groupb436.BackColor = System.Drawing.Color.White
        Me.Groupb436.BorderColor = System.Drawing.Color.Black
        Me.Groupb436.Controls.Add(Me.Groupb437)
        Me.Groupb436.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb436.Location = New System.Drawing.Point(4, 60)
        Me.Groupb436.Name = "Groupb436"
        Me.Groupb436.Size = New System.Drawing.Size(809, 456)
        Me.Groupb436.TabIndex = 139
        Me.Groupb436.TabStop = False
        Me.Groupb436.Text = "Cubiertas (artículo 2.4)"
        '
        'Groupb437
        '
        Me.Groupb437.BackColor = System.Drawing.Color.White
        Me.Groupb437.BorderColor = System.Drawing.Color.Black
        Me.Groupb437.Controls.Add(Me.Groupb438)
        Me.Groupb437.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb437.Location = New System.Drawing.Point(4, 22)
        Me.Groupb437.Name = "Groupb437"
        Me.Groupb437.Size = New System.Drawing.Size(801, 430)
        Me.Groupb437.TabIndex = 142
        Me.Groupb437.TabStop = False
        Me.Groupb437.Text = "Condiciones de los puntos singulares (artículo 2.4.4)"
        '
        'Groupb438
        '
        Me.Groupb438.BorderColor = System.Drawing.Color.Black
        Me.Groupb438.Controls.Add(Me.TPanel_P43_01_03)
        Me.Groupb438.Controls.Add(Me.TPanel_P43_01_02)
        Me.Groupb438.Controls.Add(Me.TPanel_P43_01_01)
        Me.Groupb438.Controls.Add(Me.TPanel_P43_01)
        Me.Groupb438.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb438.Location = New System.Drawing.Point(4, 22)
        Me.Groupb438.Name = "Groupb438"
        Me.Groupb438.Size = New System.Drawing.Size(792, 404)
        Me.Groupb438.TabIndex = 143
        Me.Groupb438.TabStop = False
        Me.Groupb438.Text = "Cubiertas inclinadas (artículo 2.4.4.2)"
        '
        'TPanel_P43_01_03
        '
        Me.TPanel_P43_01_03.Alto_fijo = 199
        Me.TPanel_P43_01_03.Ancho_fijo = 378
        Me.TPanel_P43_01_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P43_01_03.Controls.Add(Me.Groupb439)
        Me.TPanel_P43_01_03.DATO10 = Nothing
        Me.TPanel_P43_01_03.DATO11 = Nothing
        Me.TPanel_P43_01_03.DATO11a = Nothing
        Me.TPanel_P43_01_03.DATO12 = Nothing
        Me.TPanel_P43_01_03.DATO3 = Nothing
        Me.TPanel_P43_01_03.DATO8 = Nothing
        Me.TPanel_P43_01_03.DATO9 = Nothing
        Me.TPanel_P43_01_03.Location = New System.Drawing.Point(409, 198)
        Me.TPanel_P43_01_03.Name = "TPanel_P43_01_03"
        Me.TPanel_P43_01_03.Size = New System.Drawing.Size(379, 199)
        Me.TPanel_P43_01_03.TabIndex = 178
        Me.TPanel_P43_01_03.Visible = False
        '
        'Groupb439
        '
        Me.Groupb439.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb439.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb439.Controls.Add(Me.TPanel_P43_01_03_01)
        Me.Groupb439.Controls.Add(Me.Radio_P43_01_Si_03_Si)
        Me.Groupb439.Controls.Add(Me.Radio_P43_01_Si_03_No)
        Me.Groupb439.Controls.Add(Me.Label428)
        Me.Groupb439.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb439.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb439.Name = "Groupb439"
        Me.Groupb439.Size = New System.Drawing.Size(380, 208)
        Me.Groupb439.TabIndex = 166
        Me.Groupb439.TabStop = False
        Me.Groupb439.Text = Nothing
        '
        'TPanel_P43_01_03_01
        '
        Me.TPanel_P43_01_03_01.Alto_fijo = 105
        Me.TPanel_P43_01_03_01.Ancho_fijo = 358
        Me.TPanel_P43_01_03_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P43_01_03_01.Controls.Add(Me.Groupb443)
        Me.TPanel_P43_01_03_01.DATO10 = Nothing
        Me.TPanel_P43_01_03_01.DATO11 = Nothing
        Me.TPanel_P43_01_03_01.DATO11a = Nothing
        Me.TPanel_P43_01_03_01.DATO12 = Nothing
        Me.TPanel_P43_01_03_01.DATO3 = Nothing
        Me.TPanel_P43_01_03_01.DATO8 = Nothing
        Me.TPanel_P43_01_03_01.DATO9 = Nothing
        Me.TPanel_P43_01_03_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P43_01_03_01.Location = New System.Drawing.Point(18, 78)
        Me.TPanel_P43_01_03_01.Name = "TPanel_P43_01_03_01"
        Me.TPanel_P43_01_03_01.Size = New System.Drawing.Size(358, 105)
        Me.TPanel_P43_01_03_01.TabIndex = 171
        Me.TPanel_P43_01_03_01.Visible = False
        '
        'Groupb443
        '
        Me.Groupb443.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb443.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb443.Controls.Add(Me.Control_advertencia_P43_03)
        Me.Groupb443.Controls.Add(Me.Label423)
        Me.Groupb443.Controls.Add(Me.Radio_P43_01_Si_03_Si_01_Si)
        Me.Groupb443.Controls.Add(Me.Radio_P43_01_Si_03_Si_01_No)
        Me.Groupb443.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb443.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb443.Name = "Groupb443"
        Me.Groupb443.Size = New System.Drawing.Size(360, 114)
        Me.Groupb443.TabIndex = 166
        Me.Groupb443.TabStop = False
        Me.Groupb443.Text = Nothing
        '
        'Control_advertencia_P43_03
        '
        Me.Control_advertencia_P43_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P43_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P43_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P43_03.Location = New System.Drawing.Point(332, 86)
        Me.Control_advertencia_P43_03.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones""."
        Me.Control_advertencia_P43_03.Name = "Control_advertencia_P43_03"
        Me.Control_advertencia_P43_03.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P43_03.TabIndex = 179
        Me.Control_advertencia_P43_03.Visible = False
        '
        'Label423
        '
        Me.Label423.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label423.Location = New System.Drawing.Point(8, 12)
        Me.Label423.Name = "Label423"
        Me.Label423.Size = New System.Drawing.Size(326, 60)
        Me.Label423.TabIndex = 73
        Me.Label423.Text = "¿Cuando no sea posible el solape entre las piezas de una cumbrera en un cambio de" & _
        " dirección o en un encuentro de cumbreras este encuentro se impermeabilizará con" & _
        " piezas especiales o baberos protectores?"
        '
        'Radio_P43_01_Si_03_Si_01_Si
        '
        Me.Radio_P43_01_Si_03_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P43_01_Si_03_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P43_01_Si_03_Si_01_Si.Checked = True
        Me.Radio_P43_01_Si_03_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P43_01_Si_03_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P43_01_Si_03_Si_01_Si.Location = New System.Drawing.Point(16, 74)
        Me.Radio_P43_01_Si_03_Si_01_Si.Name = "Radio_P43_01_Si_03_Si_01_Si"
        Me.Radio_P43_01_Si_03_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P43_01_Si_03_Si_01_Si.TabIndex = 0
        Me.Radio_P43_01_Si_03_Si_01_Si.TabStop = True
        Me.Radio_P43_01_Si_03_Si_01_Si.Tag = "1"
        Me.Radio_P43_01_Si_03_Si_01_Si.Text = "Si"
        '
        'Radio_P43_01_Si_03_Si_01_No
        '
        Me.Radio_P43_01_Si_03_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P43_01_Si_03_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P43_01_Si_03_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P43_01_Si_03_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P43_01_Si_03_Si_01_No.Location = New System.Drawing.Point(16, 90)
        Me.Radio_P43_01_Si_03_Si_01_No.Name = "Radio_P43_01_Si_03_Si_01_No"
        Me.Radio_P43_01_Si_03_Si_01_No.sAdvertencia = "Control_advertencia_P43_03"
        Me.Radio_P43_01_Si_03_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P43_01_Si_03_Si_01_No.TabIndex = 1
        Me.Radio_P43_01_Si_03_Si_01_No.Tag = "2"
        Me.Radio_P43_01_Si_03_Si_01_No.Text = "No"
        '
        'Radio_P43_01_Si_03_Si
        '
        Me.Radio_P43_01_Si_03_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P43_01_Si_03_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P43_01_Si_03_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P43_01_Si_03_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P43_01_Si_03_Si.Location = New System.Drawing.Point(16, 58)
        Me.Radio_P43_01_Si_03_Si.Name = "Radio_P43_01_Si_03_Si"
        Me.Radio_P43_01_Si_03_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P43_01_Si_03_Si.TabIndex = 0
        Me.Radio_P43_01_Si_03_Si.Tag = "1"
        Me.Radio_P43_01_Si_03_Si.Text = "Si"
        '
        'Radio_P43_01_Si_03_No
        '
        Me.Radio_P43_01_Si_03_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P43_01_Si_03_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P43_01_Si_03_No.Checked = True
        Me.Radio_P43_01_Si_03_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P43_01_Si_03_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P43_01_Si_03_No.Location = New System.Drawing.Point(16, 184)
        Me.Radio_P43_01_Si_03_No.Name = "Radio_P43_01_Si_03_No"
        Me.Radio_P43_01_Si_03_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P43_01_Si_03_No.TabIndex = 1
        Me.Radio_P43_01_Si_03_No.TabStop = True
        Me.Radio_P43_01_Si_03_No.Tag = "2"
        Me.Radio_P43_01_Si_03_No.Text = "No"
        '
        'Label428
        '
        Me.Label428.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label428.Location = New System.Drawing.Point(8, 12)
        Me.Label428.Name = "Label428"
        Me.Label428.Size = New System.Drawing.Size(344, 44)
        Me.Label428.TabIndex = 73
        Me.Label428.Text = "¿Existe algún punto en donde no sea posible el solape entre las piezas de una cumb" & _
        "rera en un cambio de dirección o en un encuentro de cumbreras?"
        '
        'TPanel_P43_01_02
        '
        Me.TPanel_P43_01_02.Alto_fijo = 73
        Me.TPanel_P43_01_02.Ancho_fijo = 378
        Me.TPanel_P43_01_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P43_01_02.Controls.Add(Me.Groupb440)
        Me.TPanel_P43_01_02.DATO10 = Nothing
        Me.TPanel_P43_01_02.DATO11 = Nothing
        Me.TPanel_P43_01_02.DATO11a = Nothing
        Me.TPanel_P43_01_02.DATO12 = Nothing
        Me.TPanel_P43_01_02.DATO3 = Nothing
        Me.TPanel_P43_01_02.DATO8 = Nothing
        Me.TPanel_P43_01_02.DATO9 = Nothing
        Me.TPanel_P43_01_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P43_01_02.Location = New System.Drawing.Point(409, 120)
        Me.TPanel_P43_01_02.Name = "TPanel_P43_01_02"
        Me.TPanel_P43_01_02.Size = New System.Drawing.Size(379, 73)
        Me.TPanel_P43_01_02.TabIndex = 152
        Me.TPanel_P43_01_02.Visible = False
        '
        'Groupb440
        '
        Me.Groupb440.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb440.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb440.Controls.Add(Me.Control_advertencia_P43_02)
        Me.Groupb440.Controls.Add(Me.Label424)
        Me.Groupb440.Controls.Add(Me.Radio_P43_01_Si_02_Si)
        Me.Groupb440.Controls.Add(Me.Radio_P43_01_Si_02_No)
        Me.Groupb440.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb440.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb440.Name = "Groupb440"
        Me.Groupb440.Size = New System.Drawing.Size(380, 82)
        Me.Groupb440.TabIndex = 136
        Me.Groupb440.TabStop = False
        Me.Groupb440.Text = Nothing
        '
        'Control_advertencia_P43_02
        '
        Me.Control_advertencia_P43_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P43_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P43_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P43_02.Location = New System.Drawing.Point(352, 54)
        Me.Control_advertencia_P43_02.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones""."
        Me.Control_advertencia_P43_02.Name = "Control_advertencia_P43_02"
        Me.Control_advertencia_P43_02.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P43_02.TabIndex = 5
        Me.Control_advertencia_P43_02.Visible = False
        '
        'Label424
        '
        Me.Label424.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label424.Location = New System.Drawing.Point(8, 12)
        Me.Label424.Name = "Label424"
        Me.Label424.Size = New System.Drawing.Size(342, 30)
        Me.Label424.TabIndex = 0
        Me.Label424.Text = "¿Las piezas del tejado de la última hilada horizontal superior y las de la cumbre" & _
        "ra y la limatesa se fijarán?"
        '
        'Radio_P43_01_Si_02_Si
        '
        Me.Radio_P43_01_Si_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P43_01_Si_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P43_01_Si_02_Si.Checked = True
        Me.Radio_P43_01_Si_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P43_01_Si_02_Si.Location = New System.Drawing.Point(16, 44)
        Me.Radio_P43_01_Si_02_Si.Name = "Radio_P43_01_Si_02_Si"
        Me.Radio_P43_01_Si_02_Si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P43_01_Si_02_Si.TabIndex = 3
        Me.Radio_P43_01_Si_02_Si.TabStop = True
        Me.Radio_P43_01_Si_02_Si.Tag = "1"
        Me.Radio_P43_01_Si_02_Si.Text = "Si"
        '
        'Radio_P43_01_Si_02_No
        '
        Me.Radio_P43_01_Si_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P43_01_Si_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P43_01_Si_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P43_01_Si_02_No.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P43_01_Si_02_No.Name = "Radio_P43_01_Si_02_No"
        Me.Radio_P43_01_Si_02_No.sAdvertencia = "Control_advertencia_P43_02"
        Me.Radio_P43_01_Si_02_No.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P43_01_Si_02_No.TabIndex = 2
        Me.Radio_P43_01_Si_02_No.Tag = "2"
        Me.Radio_P43_01_Si_02_No.Text = "No"
        '
        'TPanel_P43_01_01
        '
        Me.TPanel_P43_01_01.Alto_fijo = 87
        Me.TPanel_P43_01_01.Ancho_fijo = 378
        Me.TPanel_P43_01_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P43_01_01.Controls.Add(Me.Groupb441)
        Me.TPanel_P43_01_01.DATO10 = Nothing
        Me.TPanel_P43_01_01.DATO11 = Nothing
        Me.TPanel_P43_01_01.DATO11a = Nothing
        Me.TPanel_P43_01_01.DATO12 = Nothing
        Me.TPanel_P43_01_01.DATO3 = Nothing
        Me.TPanel_P43_01_01.DATO8 = Nothing
        Me.TPanel_P43_01_01.DATO9 = Nothing
        Me.TPanel_P43_01_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P43_01_01.Location = New System.Drawing.Point(409, 28)
        Me.TPanel_P43_01_01.Name = "TPanel_P43_01_01"
        Me.TPanel_P43_01_01.Size = New System.Drawing.Size(379, 87)
        Me.TPanel_P43_01_01.TabIndex = 150
        Me.TPanel_P43_01_01.Visible = False
        '
        'Groupb441
        '
        Me.Groupb441.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb441.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb441.Controls.Add(Me.Control_advertencia_P43_01)
        Me.Groupb441.Controls.Add(Me.Label425)
        Me.Groupb441.Controls.Add(Me.Radio_P43_01_Si_01_Si)
        Me.Groupb441.Controls.Add(Me.Radio_P43_01_Si_01_No)
        Me.Groupb441.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb441.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb441.Name = "Groupb441"
        Me.Groupb441.Size = New System.Drawing.Size(380, 96)
        Me.Groupb441.TabIndex = 136
        Me.Groupb441.TabStop = False
        Me.Groupb441.Text = Nothing
        '
        'Control_advertencia_P43_01
        '
        Me.Control_advertencia_P43_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P43_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P43_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P43_01.Location = New System.Drawing.Point(352, 68)
        Me.Control_advertencia_P43_01.mensaxe = "ADVERTENCIA: ""Deben disponerse estos elementos""."
        Me.Control_advertencia_P43_01.Name = "Control_advertencia_P43_01"
        Me.Control_advertencia_P43_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P43_01.TabIndex = 5
        Me.Control_advertencia_P43_01.Visible = False
        '
        'Label425
        '
        Me.Label425.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label425.Location = New System.Drawing.Point(8, 12)
        Me.Label425.Name = "Label425"
        Me.Label425.Size = New System.Drawing.Size(352, 44)
        Me.Label425.TabIndex = 0
        Me.Label425.Text = "¿En las cumbreras y limatesas se dispondrán piezas especiales, que solapan 5 cm c" & _
        "omo mínimo sobre las piezas del tejado de ambos faldones?"
        '
        'Radio_P43_01_Si_01_Si
        '
        Me.Radio_P43_01_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P43_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P43_01_Si_01_Si.Checked = True
        Me.Radio_P43_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P43_01_Si_01_Si.Location = New System.Drawing.Point(16, 58)
        Me.Radio_P43_01_Si_01_Si.Name = "Radio_P43_01_Si_01_Si"
        Me.Radio_P43_01_Si_01_Si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P43_01_Si_01_Si.TabIndex = 3
        Me.Radio_P43_01_Si_01_Si.TabStop = True
        Me.Radio_P43_01_Si_01_Si.Tag = "1"
        Me.Radio_P43_01_Si_01_Si.Text = "Si"
        '
        'Radio_P43_01_Si_01_No
        '
        Me.Radio_P43_01_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P43_01_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P43_01_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P43_01_Si_01_No.Location = New System.Drawing.Point(16, 74)
        Me.Radio_P43_01_Si_01_No.Name = "Radio_P43_01_Si_01_No"
        Me.Radio_P43_01_Si_01_No.sAdvertencia = "Control_advertencia_P43_01"
        Me.Radio_P43_01_Si_01_No.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P43_01_Si_01_No.TabIndex = 2
        Me.Radio_P43_01_Si_01_No.Tag = "2"
        Me.Radio_P43_01_Si_01_No.Text = "No"
        '
        'TPanel_P43_01
        '
        Me.TPanel_P43_01.Alto_fijo = 87
        Me.TPanel_P43_01.Ancho_fijo = 378
        Me.TPanel_P43_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P43_01.Controls.Add(Me.Groupb442)
        Me.TPanel_P43_01.DATO10 = Nothing
        Me.TPanel_P43_01.DATO11 = Nothing
        Me.TPanel_P43_01.DATO11a = Nothing
        Me.TPanel_P43_01.DATO12 = Nothing
        Me.TPanel_P43_01.DATO3 = Nothing
        Me.TPanel_P43_01.DATO8 = Nothing
        Me.TPanel_P43_01.DATO9 = Nothing
        Me.TPanel_P43_01.Location = New System.Drawing.Point(5, 28)
        Me.TPanel_P43_01.Name = "TPanel_P43_01"
        Me.TPanel_P43_01.Size = New System.Drawing.Size(379, 87)
        Me.TPanel_P43_01.TabIndex = 151
        '
        'Groupb442
        '
        Me.Groupb442.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb442.Controls.Add(Me.Label426)
        Me.Groupb442.Controls.Add(Me.Radio_P43_01_Si)
        Me.Groupb442.Controls.Add(Me.Radio_P43_01_No)
        Me.Groupb442.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb442.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb442.Name = "Groupb442"
        Me.Groupb442.Size = New System.Drawing.Size(380, 96)
        Me.Groupb442.TabIndex = 136
        Me.Groupb442.TabStop = False
        Me.Groupb442.Text = Nothing
        '
        'Label426
        '
        Me.Label426.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label426.Location = New System.Drawing.Point(8, 12)
        Me.Label426.Name = "Label426"
        Me.Label426.Size = New System.Drawing.Size(340, 30)
        Me.Label426.TabIndex = 0
        Me.Label426.Text = "¿En el proyecto existen cumbreras y/o limatesas? (apartado 2.4.4.2.5)"
        '
        'Radio_P43_01_Si
        '
        Me.Radio_P43_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P43_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P43_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P43_01_Si.Location = New System.Drawing.Point(16, 58)
        Me.Radio_P43_01_Si.Name = "Radio_P43_01_Si"
        Me.Radio_P43_01_Si.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P43_01_Si.TabIndex = 3
        Me.Radio_P43_01_Si.Tag = "1"
        Me.Radio_P43_01_Si.Text = "Si"
        '
        'Radio_P43_01_No
        '
        Me.Radio_P43_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P43_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P43_01_No.Checked = True
        Me.Radio_P43_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P43_01_No.Location = New System.Drawing.Point(16, 74)
        Me.Radio_P43_01_No.Name = "Radio_P43_01_No"
        Me.Radio_P43_01_No.Size = New System.Drawing.Size(308, 17)
        Me.Radio_P43_01_No.TabIndex = 2
        Me.Radio_P43_01_No.TabStop = True
        Me.Radio_P43_01_No.Tag = "2"
        Me.Radio_P43_01_No.Text = "No"
        '
        'Panel_DB_HS_44
        '
        Me.Panel_DB_HS_44.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS_44.Controls.Add(Me.Label427)
        Me.Panel_DB_HS_44.Controls.Add(Me.Groupb444)
        Me.Panel_DB_HS_44.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS_44.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS_44.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS_44.Name = "Panel_DB_HS_44"
        Me.Panel_DB_HS_44.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS_44.TabIndex = 473
        '
        'Label427
        '
        Me.Label427.BackColor = System.Drawing.Color.White
        Me.Label427.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label427.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label427.ForeColor = System.Drawing.Color.Black
        Me.Label427.Location = New System.Drawing.Point(5, 8)
        Me.Label427.Name = "Label427"
        Me.Label427.Size = New System.Drawing.Size(807, 40)
        Me.Label427.TabIndex = 128
        Me.Label427.Text = "Diseño (artículo 2). Sección HS 1 Protección frente a la humedad"
        Me.Label427.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Groupb444
        '
        Me.Groupb444.BackColor = System.Drawing.Color.White
        Me.Groupb444.BorderColor = System.Drawing.Color.Black
    End Sub
End Class
