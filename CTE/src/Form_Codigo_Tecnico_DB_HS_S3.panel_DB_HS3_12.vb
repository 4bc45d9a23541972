Partial Public Class Form_Codigo_Tecnico_DB_HS_S3

 Inherits formulario_resx.form_resx

  <System.Diagnostics.DebuggerStepThrough()> _
  Private Sub InitializeComponentPart8()

    Me.TPanel_P11_02_03.Controls.Add(Me.Groupb52)
    Me.TPanel_P11_02_03.DATO10 = Nothing
    Me.TPanel_P11_02_03.DATO11 = Nothing
    Me.TPanel_P11_02_03.DATO11a = Nothing
    Me.TPanel_P11_02_03.DATO12 = Nothing
    Me.TPanel_P11_02_03.DATO3 = Nothing
    Me.TPanel_P11_02_03.DATO8 = Nothing
    Me.TPanel_P11_02_03.DATO9 = Nothing
    Me.TPanel_P11_02_03.Location = New System.Drawing.Point(419, 288)
    Me.TPanel_P11_02_03.Name = "TPanel_P11_02_03"
    Me.TPanel_P11_02_03.Size = New System.Drawing.Size(378, 63)
    Me.TPanel_P11_02_03.TabIndex = 186
    Me.TPanel_P11_02_03.Visible = False
    '
    'Groupb52
    '
    Me.Groupb52.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
    Me.Groupb52.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
    Me.Groupb52.Controls.Add(Me.Control_informacion_P11_04)
    Me.Groupb52.Controls.Add(Me.Radio_P11_02_Si_03_Si)
    Me.Groupb52.Controls.Add(Me.Radio_P11_02_Si_03_No)
    Me.Groupb52.Controls.Add(Me.Control_advertencia_P11_04)
    Me.Groupb52.Controls.Add(Me.Label45)
    Me.Groupb52.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Groupb52.Location = New System.Drawing.Point(-1, -8)
    Me.Groupb52.Name = "Groupb52"
    Me.Groupb52.Size = New System.Drawing.Size(380, 72)
    Me.Groupb52.TabIndex = 166
    Me.Groupb52.TabStop = False
    Me.Groupb52.Text = Nothing
    '
    'Control_informacion_P11_04
    '
    Me.Control_informacion_P11_04.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
    Me.Control_informacion_P11_04.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
    Me.Control_informacion_P11_04.Cursor = System.Windows.Forms.Cursors.Hand
    Me.Control_informacion_P11_04.Location = New System.Drawing.Point(350, 12)
    Me.Control_informacion_P11_04.Name = "Control_informacion_P11_04"
    Me.Control_informacion_P11_04.Size = New System.Drawing.Size(26, 26)
    Me.Control_informacion_P11_04.TabIndex = 75
    '
    'Radio_P11_02_Si_03_Si
    '
    Me.Radio_P11_02_Si_03_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
    Me.Radio_P11_02_Si_03_Si.ButtonColor = System.Drawing.SystemColors.Control
    Me.Radio_P11_02_Si_03_Si.Checked = True
    Me.Radio_P11_02_Si_03_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.Radio_P11_02_Si_03_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Radio_P11_02_Si_03_Si.Location = New System.Drawing.Point(16, 32)
    Me.Radio_P11_02_Si_03_Si.Name = "Radio_P11_02_Si_03_Si"
    Me.Radio_P11_02_Si_03_Si.Size = New System.Drawing.Size(305, 19)
    Me.Radio_P11_02_Si_03_Si.TabIndex = 0
    Me.Radio_P11_02_Si_03_Si.TabStop = True
    Me.Radio_P11_02_Si_03_Si.Tag = "1"
    Me.Radio_P11_02_Si_03_Si.Text = "Si"
    '
    'Radio_P11_02_Si_03_No
    '
    Me.Radio_P11_02_Si_03_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
    Me.Radio_P11_02_Si_03_No.ButtonColor = System.Drawing.SystemColors.Control
    Me.Radio_P11_02_Si_03_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.Radio_P11_02_Si_03_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Radio_P11_02_Si_03_No.Location = New System.Drawing.Point(16, 48)
    Me.Radio_P11_02_Si_03_No.Name = "Radio_P11_02_Si_03_No"
    Me.Radio_P11_02_Si_03_No.sAdvertencia = "Control_advertencia_P11_04"
    Me.Radio_P11_02_Si_03_No.Size = New System.Drawing.Size(305, 19)
    Me.Radio_P11_02_Si_03_No.TabIndex = 1
    Me.Radio_P11_02_Si_03_No.Tag = "2"
    Me.Radio_P11_02_Si_03_No.Text = "No"
    '
    'Control_advertencia_P11_04
    '
    Me.Control_advertencia_P11_04.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
    Me.Control_advertencia_P11_04.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
    Me.Control_advertencia_P11_04.Cursor = System.Windows.Forms.Cursors.Hand
    Me.Control_advertencia_P11_04.Location = New System.Drawing.Point(352, 44)
    Me.Control_advertencia_P11_04.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones""."
    Me.Control_advertencia_P11_04.Name = "Control_advertencia_P11_04"
    Me.Control_advertencia_P11_04.Size = New System.Drawing.Size(24, 24)
    Me.Control_advertencia_P11_04.TabIndex = 74
    Me.Control_advertencia_P11_04.Visible = False
    '
    'Label45
    '
    Me.Label45.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label45.Location = New System.Drawing.Point(8, 12)
    Me.Label45.Name = "Label45"
    Me.Label45.Size = New System.Drawing.Size(342, 16)
    Me.Label45.TabIndex = 73
    Me.Label45.Text = "¿Se dispondrán aberturas de paso entre los compartimentos?"
    '
    'TPanel_P11_02_02
    '
    Me.TPanel_P11_02_02.Alto_fijo = 91
    Me.TPanel_P11_02_02.Ancho_fijo = 378
    Me.TPanel_P11_02_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
    Me.TPanel_P11_02_02.Controls.Add(Me.Groupb51)
    Me.TPanel_P11_02_02.DATO10 = Nothing
    Me.TPanel_P11_02_02.DATO11 = Nothing
    Me.TPanel_P11_02_02.DATO11a = Nothing
    Me.TPanel_P11_02_02.DATO12 = Nothing
    Me.TPanel_P11_02_02.DATO3 = Nothing
    Me.TPanel_P11_02_02.DATO8 = Nothing
    Me.TPanel_P11_02_02.DATO9 = Nothing
    Me.TPanel_P11_02_02.Location = New System.Drawing.Point(419, 192)
    Me.TPanel_P11_02_02.Name = "TPanel_P11_02_02"
    Me.TPanel_P11_02_02.Size = New System.Drawing.Size(378, 91)
    Me.TPanel_P11_02_02.TabIndex = 185
    Me.TPanel_P11_02_02.Visible = False
    '
    'Groupb51
    '
    Me.Groupb51.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
    Me.Groupb51.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
    Me.Groupb51.Controls.Add(Me.Control_informacion_P11_03)
    Me.Groupb51.Controls.Add(Me.Radio_P11_02_Si_02_Si)
    Me.Groupb51.Controls.Add(Me.Radio_P11_02_Si_02_No)
    Me.Groupb51.Controls.Add(Me.Control_advertencia_P11_03)
    Me.Groupb51.Controls.Add(Me.Label44)
    Me.Groupb51.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Groupb51.Location = New System.Drawing.Point(-1, -8)
    Me.Groupb51.Name = "Groupb51"
    Me.Groupb51.Size = New System.Drawing.Size(380, 100)
    Me.Groupb51.TabIndex = 166
    Me.Groupb51.TabStop = False
    Me.Groupb51.Text = Nothing
    '
    'Control_informacion_P11_03
    '
    Me.Control_informacion_P11_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
    Me.Control_informacion_P11_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
    Me.Control_informacion_P11_03.Cursor = System.Windows.Forms.Cursors.Hand
    Me.Control_informacion_P11_03.Location = New System.Drawing.Point(350, 12)
    Me.Control_informacion_P11_03.Name = "Control_informacion_P11_03"
    Me.Control_informacion_P11_03.Size = New System.Drawing.Size(26, 26)
    Me.Control_informacion_P11_03.TabIndex = 75
    '
    'Radio_P11_02_Si_02_Si
    '
    Me.Radio_P11_02_Si_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
    Me.Radio_P11_02_Si_02_Si.ButtonColor = System.Drawing.SystemColors.Control
    Me.Radio_P11_02_Si_02_Si.Checked = True
    Me.Radio_P11_02_Si_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.Radio_P11_02_Si_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Radio_P11_02_Si_02_Si.Location = New System.Drawing.Point(16, 60)
    Me.Radio_P11_02_Si_02_Si.Name = "Radio_P11_02_Si_02_Si"
    Me.Radio_P11_02_Si_02_Si.Size = New System.Drawing.Size(305, 19)
    Me.Radio_P11_02_Si_02_Si.TabIndex = 0
    Me.Radio_P11_02_Si_02_Si.TabStop = True
    Me.Radio_P11_02_Si_02_Si.Tag = "1"
    Me.Radio_P11_02_Si_02_Si.Text = "Si"
    '
    'Radio_P11_02_Si_02_No
    '
    Me.Radio_P11_02_Si_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
    Me.Radio_P11_02_Si_02_No.ButtonColor = System.Drawing.SystemColors.Control
    Me.Radio_P11_02_Si_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.Radio_P11_02_Si_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Radio_P11_02_Si_02_No.Location = New System.Drawing.Point(16, 76)
    Me.Radio_P11_02_Si_02_No.Name = "Radio_P11_02_Si_02_No"
    Me.Radio_P11_02_Si_02_No.sAdvertencia = "Control_advertencia_P11_03"
    Me.Radio_P11_02_Si_02_No.Size = New System.Drawing.Size(305, 19)
    Me.Radio_P11_02_Si_02_No.TabIndex = 1
    Me.Radio_P11_02_Si_02_No.Tag = "2"
    Me.Radio_P11_02_Si_02_No.Text = "No"
    '
    'Control_advertencia_P11_03
    '
    Me.Control_advertencia_P11_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
    Me.Control_advertencia_P11_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
    Me.Control_advertencia_P11_03.Cursor = System.Windows.Forms.Cursors.Hand
    Me.Control_advertencia_P11_03.Location = New System.Drawing.Point(352, 72)
    Me.Control_advertencia_P11_03.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones""."
    Me.Control_advertencia_P11_03.Name = "Control_advertencia_P11_03"
    Me.Control_advertencia_P11_03.Size = New System.Drawing.Size(24, 24)
    Me.Control_advertencia_P11_03.TabIndex = 74
    Me.Control_advertencia_P11_03.Visible = False
    '
    'Label44
    '
    Me.Label44.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label44.Location = New System.Drawing.Point(8, 12)
    Me.Label44.Name = "Label44"
    Me.Label44.Size = New System.Drawing.Size(342, 44)
    Me.Label44.TabIndex = 73
    Me.Label44.Text = "¿Se dispondrá la abertura de admisión en el otro (u otros) compartimentos? (los q" & _
    "ue no son  el compartimento más contaminado) (apartado 3.1.2.2.2 del HS3)"
    '
    'TPanel_P11_01_01
    '
    Me.TPanel_P11_01_01.Alto_fijo = 77
    Me.TPanel_P11_01_01.Ancho_fijo = 378
    Me.TPanel_P11_01_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
    Me.TPanel_P11_01_01.Controls.Add(Me.Groupb46)
    Me.TPanel_P11_01_01.DATO10 = Nothing
    Me.TPanel_P11_01_01.DATO11 = Nothing
    Me.TPanel_P11_01_01.DATO11a = Nothing
    Me.TPanel_P11_01_01.DATO12 = Nothing
    Me.TPanel_P11_01_01.DATO3 = Nothing
    Me.TPanel_P11_01_01.DATO8 = Nothing
    Me.TPanel_P11_01_01.DATO9 = Nothing
    Me.TPanel_P11_01_01.Location = New System.Drawing.Point(419, 28)
    Me.TPanel_P11_01_01.Name = "TPanel_P11_01_01"
    Me.TPanel_P11_01_01.Size = New System.Drawing.Size(378, 77)
    Me.TPanel_P11_01_01.TabIndex = 184
    Me.TPanel_P11_01_01.Visible = False
    '
    'Groupb46
    '
    Me.Groupb46.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
    Me.Groupb46.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
    Me.Groupb46.Controls.Add(Me.Radio_P11_01_Si_01_Si)
    Me.Groupb46.Controls.Add(Me.Radio_P11_01_Si_01_No)
    Me.Groupb46.Controls.Add(Me.Control_advertencia_P11_01)
    Me.Groupb46.Controls.Add(Me.Label36)
    Me.Groupb46.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Groupb46.Location = New System.Drawing.Point(-1, -8)
    Me.Groupb46.Name = "Groupb46"
    Me.Groupb46.Size = New System.Drawing.Size(380, 86)
    Me.Groupb46.TabIndex = 166
    Me.Groupb46.TabStop = False
    Me.Groupb46.Text = Nothing
    '
    'Radio_P11_01_Si_01_Si
    '
    Me.Radio_P11_01_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
    Me.Radio_P11_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
    Me.Radio_P11_01_Si_01_Si.Checked = True
    Me.Radio_P11_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.Radio_P11_01_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Radio_P11_01_Si_01_Si.Location = New System.Drawing.Point(16, 46)
    Me.Radio_P11_01_Si_01_Si.Name = "Radio_P11_01_Si_01_Si"
    Me.Radio_P11_01_Si_01_Si.Size = New System.Drawing.Size(305, 19)
    Me.Radio_P11_01_Si_01_Si.TabIndex = 0
    Me.Radio_P11_01_Si_01_Si.TabStop = True
    Me.Radio_P11_01_Si_01_Si.Tag = "1"
    Me.Radio_P11_01_Si_01_Si.Text = "Si"
    '
    'Radio_P11_01_Si_01_No
    '
    Me.Radio_P11_01_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
    Me.Radio_P11_01_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
    Me.Radio_P11_01_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.Radio_P11_01_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Radio_P11_01_Si_01_No.Location = New System.Drawing.Point(16, 62)
    Me.Radio_P11_01_Si_01_No.Name = "Radio_P11_01_Si_01_No"
    Me.Radio_P11_01_Si_01_No.sAdvertencia = "Control_advertencia_P11_01"
    Me.Radio_P11_01_Si_01_No.Size = New System.Drawing.Size(305, 19)
    Me.Radio_P11_01_Si_01_No.TabIndex = 1
    Me.Radio_P11_01_Si_01_No.Tag = "2"
    Me.Radio_P11_01_Si_01_No.Text = "No"
    '
    'Control_advertencia_P11_01
    '
    Me.Control_advertencia_P11_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
    Me.Control_advertencia_P11_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
    Me.Control_advertencia_P11_01.Cursor = System.Windows.Forms.Cursors.Hand
    Me.Control_advertencia_P11_01.Location = New System.Drawing.Point(352, 58)
    Me.Control_advertencia_P11_01.mensaxe = "ADVERTENCIA: ""Los conductos de admisión no pueden superar esa longitud""."
    Me.Control_advertencia_P11_01.Name = "Control_advertencia_P11_01"
    Me.Control_advertencia_P11_01.Size = New System.Drawing.Size(24, 24)
    Me.Control_advertencia_P11_01.TabIndex = 74
    Me.Control_advertencia_P11_01.Visible = False
    '
    'Label36
    '
    Me.Label36.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label36.Location = New System.Drawing.Point(8, 12)
    Me.Label36.Name = "Label36"
    Me.Label36.Size = New System.Drawing.Size(342, 30)
    Me.Label36.TabIndex = 73
    Me.Label36.Text = "¿Las aberturas de admisión se comunican directamente con el exterior?"
    '
    'TPanel_P11_02_01
    '
    Me.TPanel_P11_02_01.Alto_fijo = 77
    Me.TPanel_P11_02_01.Ancho_fijo = 378
    Me.TPanel_P11_02_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
    Me.TPanel_P11_02_01.Controls.Add(Me.Groupb47)
    Me.TPanel_P11_02_01.DATO10 = Nothing
    Me.TPanel_P11_02_01.DATO11 = Nothing
    Me.TPanel_P11_02_01.DATO11a = Nothing
    Me.TPanel_P11_02_01.DATO12 = Nothing
    Me.TPanel_P11_02_01.DATO3 = Nothing
    Me.TPanel_P11_02_01.DATO8 = Nothing
    Me.TPanel_P11_02_01.DATO9 = Nothing
    Me.TPanel_P11_02_01.Location = New System.Drawing.Point(419, 110)
    Me.TPanel_P11_02_01.Name = "TPanel_P11_02_01"
    Me.TPanel_P11_02_01.Size = New System.Drawing.Size(378, 77)
    Me.TPanel_P11_02_01.TabIndex = 183
    Me.TPanel_P11_02_01.Visible = False
    '
    'Groupb47
    '
    Me.Groupb47.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
    Me.Groupb47.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
    Me.Groupb47.Controls.Add(Me.Control_informacion_P11_02)
    Me.Groupb47.Controls.Add(Me.Radio_P11_02_Si_01_Si)
    Me.Groupb47.Controls.Add(Me.Radio_P11_02_Si_01_No)
    Me.Groupb47.Controls.Add(Me.Control_advertencia_P11_02)
    Me.Groupb47.Controls.Add(Me.Label41)
    Me.Groupb47.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Groupb47.Location = New System.Drawing.Point(-1, -8)
    Me.Groupb47.Name = "Groupb47"
    Me.Groupb47.Size = New System.Drawing.Size(380, 86)
    Me.Groupb47.TabIndex = 166
    Me.Groupb47.TabStop = False
    Me.Groupb47.Text = Nothing
    '
    'Control_informacion_P11_02
    '
    Me.Control_informacion_P11_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
    Me.Control_informacion_P11_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
    Me.Control_informacion_P11_02.Cursor = System.Windows.Forms.Cursors.Hand
    Me.Control_informacion_P11_02.Location = New System.Drawing.Point(350, 12)
    Me.Control_informacion_P11_02.Name = "Control_informacion_P11_02"
    Me.Control_informacion_P11_02.Size = New System.Drawing.Size(26, 26)
    Me.Control_informacion_P11_02.TabIndex = 75
    '
    'Radio_P11_02_Si_01_Si
    '
    Me.Radio_P11_02_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
    Me.Radio_P11_02_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
    Me.Radio_P11_02_Si_01_Si.Checked = True
    Me.Radio_P11_02_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.Radio_P11_02_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Radio_P11_02_Si_01_Si.Location = New System.Drawing.Point(16, 46)
    Me.Radio_P11_02_Si_01_Si.Name = "Radio_P11_02_Si_01_Si"
    Me.Radio_P11_02_Si_01_Si.Size = New System.Drawing.Size(305, 19)
    Me.Radio_P11_02_Si_01_Si.TabIndex = 0
    Me.Radio_P11_02_Si_01_Si.TabStop = True
    Me.Radio_P11_02_Si_01_Si.Tag = "1"
    Me.Radio_P11_02_Si_01_Si.Text = "Si"
    '
    'Radio_P11_02_Si_01_No
    '
    Me.Radio_P11_02_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
    Me.Radio_P11_02_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
    Me.Radio_P11_02_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.Radio_P11_02_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Radio_P11_02_Si_01_No.Location = New System.Drawing.Point(16, 62)
    Me.Radio_P11_02_Si_01_No.Name = "Radio_P11_02_Si_01_No"
    Me.Radio_P11_02_Si_01_No.sAdvertencia = "Control_advertencia_P11_02"
    Me.Radio_P11_02_Si_01_No.Size = New System.Drawing.Size(305, 19)
    Me.Radio_P11_02_Si_01_No.TabIndex = 1
    Me.Radio_P11_02_Si_01_No.Tag = "2"
    Me.Radio_P11_02_Si_01_No.Text = "No"
    '
    'Control_advertencia_P11_02
    '
    Me.Control_advertencia_P11_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
    Me.Control_advertencia_P11_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
    Me.Control_advertencia_P11_02.Cursor = System.Windows.Forms.Cursors.Hand
    Me.Control_advertencia_P11_02.Location = New System.Drawing.Point(352, 58)
    Me.Control_advertencia_P11_02.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones""."
    Me.Control_advertencia_P11_02.Name = "Control_advertencia_P11_02"
    Me.Control_advertencia_P11_02.Size = New System.Drawing.Size(24, 24)
    Me.Control_advertencia_P11_02.TabIndex = 74
    Me.Control_advertencia_P11_02.Visible = False
    '
    'Label41
    '
    Me.Label41.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label41.Location = New System.Drawing.Point(8, 12)
    Me.Label41.Name = "Label41"
    Me.Label41.Size = New System.Drawing.Size(342, 30)
    Me.Label41.TabIndex = 73
    Me.Label41.Text = "¿Se dispondrá la abertura de extracción en el compartimento más contaminado? (apa" & _
    "rtado 3.1.2.2.2 del HS3)"
    '
    'TPanel_P11_01
    '
    Me.TPanel_P11_01.Alto_fijo = 77
    Me.TPanel_P11_01.Ancho_fijo = 378
    Me.TPanel_P11_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
    Me.TPanel_P11_01.Controls.Add(Me.Groupb48)
    Me.TPanel_P11_01.DATO10 = Nothing
    Me.TPanel_P11_01.DATO11 = Nothing
    Me.TPanel_P11_01.DATO11a = Nothing
    Me.TPanel_P11_01.DATO12 = Nothing
    Me.TPanel_P11_01.DATO3 = Nothing
    Me.TPanel_P11_01.DATO8 = Nothing
    Me.TPanel_P11_01.DATO9 = Nothing
    Me.TPanel_P11_01.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TPanel_P11_01.Location = New System.Drawing.Point(5, 28)
    Me.TPanel_P11_01.Name = "TPanel_P11_01"
    Me.TPanel_P11_01.Size = New System.Drawing.Size(378, 77)
    Me.TPanel_P11_01.TabIndex = 182
    '
    'Groupb48
    '
    Me.Groupb48.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
    Me.Groupb48.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
    Me.Groupb48.Controls.Add(Me.Control_informacion_P11_01)
    Me.Groupb48.Controls.Add(Me.Radio_P11_01_Si)
    Me.Groupb48.Controls.Add(Me.Radio_P11_01_No)
    Me.Groupb48.Controls.Add(Me.Label42)
    Me.Groupb48.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Groupb48.Location = New System.Drawing.Point(-1, -8)
    Me.Groupb48.Name = "Groupb48"
    Me.Groupb48.Size = New System.Drawing.Size(380, 86)
    Me.Groupb48.TabIndex = 166
    Me.Groupb48.TabStop = False
    Me.Groupb48.Text = Nothing
    '
    'Control_informacion_P11_01
    '
    Me.Control_informacion_P11_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
    Me.Control_informacion_P11_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
    Me.Control_informacion_P11_01.Cursor = System.Windows.Forms.Cursors.Hand
    Me.Control_informacion_P11_01.Location = New System.Drawing.Point(350, 12)
    Me.Control_informacion_P11_01.Name = "Control_informacion_P11_01"
    Me.Control_informacion_P11_01.Size = New System.Drawing.Size(26, 26)
    Me.Control_informacion_P11_01.TabIndex = 74
    '
    'Radio_P11_01_Si
    '
    Me.Radio_P11_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
    Me.Radio_P11_01_Si.ButtonColor = System.Drawing.SystemColors.Control
    Me.Radio_P11_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.Radio_P11_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Radio_P11_01_Si.Location = New System.Drawing.Point(16, 46)
    Me.Radio_P11_01_Si.Name = "Radio_P11_01_Si"
    Me.Radio_P11_01_Si.Size = New System.Drawing.Size(305, 19)
    Me.Radio_P11_01_Si.sPanel = "TPanel_P11_01_01"
    Me.Radio_P11_01_Si.TabIndex = 0
    Me.Radio_P11_01_Si.Tag = "1"
    Me.Radio_P11_01_Si.Text = "Si"
    '
    'Radio_P11_01_No
    '
    Me.Radio_P11_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
    Me.Radio_P11_01_No.ButtonColor = System.Drawing.SystemColors.Control
    Me.Radio_P11_01_No.Checked = True
    Me.Radio_P11_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.Radio_P11_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Radio_P11_01_No.Location = New System.Drawing.Point(16, 62)
    Me.Radio_P11_01_No.Name = "Radio_P11_01_No"
    Me.Radio_P11_01_No.Size = New System.Drawing.Size(305, 19)
    Me.Radio_P11_01_No.TabIndex = 1
    Me.Radio_P11_01_No.TabStop = True
    Me.Radio_P11_01_No.Tag = "2"
    Me.Radio_P11_01_No.Text = "No"
    '
    'Label42
    '
    Me.Label42.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label42.Location = New System.Drawing.Point(8, 12)
    Me.Label42.Name = "Label42"
    Me.Label42.Size = New System.Drawing.Size(342, 30)
    Me.Label42.TabIndex = 73
    Me.Label42.Text = "¿Se disponen aberturas de admisión? (apartado 3.1.2.2.1 del HS3)"
    '
    'TPanel_P11_02
    '
    Me.TPanel_P11_02.Alto_fijo = 77
    Me.TPanel_P11_02.Ancho_fijo = 378
    Me.TPanel_P11_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
    Me.TPanel_P11_02.Controls.Add(Me.Groupb50)
    Me.TPanel_P11_02.DATO10 = Nothing
    Me.TPanel_P11_02.DATO11 = Nothing
    Me.TPanel_P11_02.DATO11a = Nothing
    Me.TPanel_P11_02.DATO12 = Nothing
    Me.TPanel_P11_02.DATO3 = Nothing
    Me.TPanel_P11_02.DATO8 = Nothing
    Me.TPanel_P11_02.DATO9 = Nothing
    Me.TPanel_P11_02.Location = New System.Drawing.Point(5, 110)
    Me.TPanel_P11_02.Name = "TPanel_P11_02"
    Me.TPanel_P11_02.Size = New System.Drawing.Size(378, 77)
    Me.TPanel_P11_02.TabIndex = 179
    '
    'Groupb50
    '
    Me.Groupb50.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
    Me.Groupb50.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
    Me.Groupb50.Controls.Add(Me.Radio_P11_02_Si)
    Me.Groupb50.Controls.Add(Me.Radio_P11_02_No)
    Me.Groupb50.Controls.Add(Me.Label43)
    Me.Groupb50.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Groupb50.Location = New System.Drawing.Point(-1, -8)
    Me.Groupb50.Name = "Groupb50"
    Me.Groupb50.Size = New System.Drawing.Size(380, 86)
    Me.Groupb50.TabIndex = 166
    Me.Groupb50.TabStop = False
    Me.Groupb50.Text = Nothing
    '
    'Radio_P11_02_Si
    '
    Me.Radio_P11_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
    Me.Radio_P11_02_Si.ButtonColor = System.Drawing.SystemColors.Control
    Me.Radio_P11_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.Radio_P11_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Radio_P11_02_Si.Location = New System.Drawing.Point(16, 46)
    Me.Radio_P11_02_Si.Name = "Radio_P11_02_Si"
    Me.Radio_P11_02_Si.Size = New System.Drawing.Size(305, 19)
    Me.Radio_P11_02_Si.TabIndex = 0
    Me.Radio_P11_02_Si.Tag = "1"
    Me.Radio_P11_02_Si.Text = "Si"
    '
    'Radio_P11_02_No
    '
    Me.Radio_P11_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
    Me.Radio_P11_02_No.ButtonColor = System.Drawing.SystemColors.Control
    Me.Radio_P11_02_No.Checked = True
    Me.Radio_P11_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.Radio_P11_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Radio_P11_02_No.Location = New System.Drawing.Point(16, 62)
    Me.Radio_P11_02_No.Name = "Radio_P11_02_No"
    Me.Radio_P11_02_No.Size = New System.Drawing.Size(305, 19)
    Me.Radio_P11_02_No.TabIndex = 1
    Me.Radio_P11_02_No.TabStop = True
    Me.Radio_P11_02_No.Tag = "2"
    Me.Radio_P11_02_No.Text = "No"
    '
    'Label43
    '
    Me.Label43.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label43.Location = New System.Drawing.Point(8, 12)
    Me.Label43.Name = "Label43"
    Me.Label43.Size = New System.Drawing.Size(342, 30)
    Me.Label43.TabIndex = 73
    Me.Label43.Text = "¿Existe algún almacén compartimentado? "
    '
    'Panel_DB_HS3_12
    '
    Me.Panel_DB_HS3_12.BackColor = System.Drawing.Color.White
    Me.Panel_DB_HS3_12.Controls.Add(Me.Label46)
    Me.Panel_DB_HS3_12.Controls.Add(Me.Groupb53)
    Me.Panel_DB_HS3_12.Font = New System.Drawing.Font("Tahoma", 10.0!)
    Me.Panel_DB_HS3_12.ImeMode = System.Windows.Forms.ImeMode.NoControl
    Me.Panel_DB_HS3_12.Location = New System.Drawing.Point(8, 32)
    Me.Panel_DB_HS3_12.Name = "Panel_DB_HS3_12"
    Me.Panel_DB_HS3_12.Size = New System.Drawing.Size(817, 520)
    Me.Panel_DB_HS3_12.TabIndex = 521
    '
    'Label46
    '
    Me.Label46.BackColor = System.Drawing.Color.White
    Me.Label46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Label46.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label46.ForeColor = System.Drawing.Color.Black
    Me.Label46.Location = New System.Drawing.Point(5, 8)
    Me.Label46.Name = "Label46"
    Me.Label46.Size = New System.Drawing.Size(807, 40)
    Me.Label46.TabIndex = 128
    Me.Label46.Text = "Diseño (artículo 3). Sección HS 3 Calidad del aire interior"
    Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'Groupb53
    '
    Me.Groupb53.BackColor = System.Drawing.Color.White
    Me.Groupb53.BorderColor = System.Drawing.Color.Black
    Me.Groupb53.Controls.Add(Me.Groupb54)
    Me.Groupb53.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Groupb53.Location = New System.Drawing.Point(4, 60)
    Me.Groupb53.Name = "Groupb53"
    Me.Groupb53.Size = New System.Drawing.Size(809, 456)
    Me.Groupb53.TabIndex = 139
    Me.Groupb53.TabStop = False
    Me.Groupb53.Text = "Condiciones generales de los sistemas de ventilación (artículo 3.1)"
    '
    'Groupb54
    '
    Me.Groupb54.BackColor = System.Drawing.Color.White
    Me.Groupb54.BorderColor = System.Drawing.Color.Black
    Me.Groupb54.Controls.Add(Me.TPanel_P12_01_02)
    Me.Groupb54.Controls.Add(Me.TPanel_P12_01_01)
    Me.Groupb54.Controls.Add(Me.TPanel_P12_01)
    Me.Groupb54.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Groupb54.Location = New System.Drawing.Point(4, 22)
    Me.Groupb54.Name = "Groupb54"
    Me.Groupb54.Size = New System.Drawing.Size(801, 430)
    Me.Groupb54.TabIndex = 167
    Me.Groupb54.TabStop = False
    Me.Groupb54.Text = "Almacenes de residuos (artículo 3.1.2) (3.1.2.2 Medios de ventilación híbrida)"
    '
    'TPanel_P12_01_02
    '
    Me.TPanel_P12_01_02.Alto_fijo = 77
    Me.TPanel_P12_01_02.Ancho_fijo = 378
    Me.TPanel_P12_01_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
    Me.TPanel_P12_01_02.Controls.Add(Me.Groupb56)
    Me.TPanel_P12_01_02.DATO10 = Nothing
    Me.TPanel_P12_01_02.DATO11 = Nothing
    Me.TPanel_P12_01_02.DATO11a = Nothing
    Me.TPanel_P12_01_02.DATO12 = Nothing
    Me.TPanel_P12_01_02.DATO3 = Nothing
    Me.TPanel_P12_01_02.DATO8 = Nothing
    Me.TPanel_P12_01_02.DATO9 = Nothing
    Me.TPanel_P12_01_02.Location = New System.Drawing.Point(419, 110)
    Me.TPanel_P12_01_02.Name = "TPanel_P12_01_02"
    Me.TPanel_P12_01_02.Size = New System.Drawing.Size(378, 77)
    Me.TPanel_P12_01_02.TabIndex = 185
    Me.TPanel_P12_01_02.Visible = False
    '
    'Groupb56
    '
    Me.Groupb56.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
    Me.Groupb56.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
    Me.Groupb56.Controls.Add(Me.Control_informacion_P12_03)
    Me.Groupb56.Controls.Add(Me.Radio_P12_01_Si_02_Si)
    Me.Groupb56.Controls.Add(Me.Radio_P12_01_Si_02_No)
    Me.Groupb56.Controls.Add(Me.Control_advertencia_P12_02)
    Me.Groupb56.Controls.Add(Me.Label50)
    Me.Groupb56.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Groupb56.Location = New System.Drawing.Point(-1, -8)
    Me.Groupb56.Name = "Groupb56"
    Me.Groupb56.Size = New System.Drawing.Size(380, 86)
    Me.Groupb56.TabIndex = 166
    Me.Groupb56.TabStop = False
    Me.Groupb56.Text = Nothing
    '
    'Control_informacion_P12_03
    '
    Me.Control_informacion_P12_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
    Me.Control_informacion_P12_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
    Me.Control_informacion_P12_03.Cursor = System.Windows.Forms.Cursors.Hand
    Me.Control_informacion_P12_03.Location = New System.Drawing.Point(350, 12)
    Me.Control_informacion_P12_03.Name = "Control_informacion_P12_03"
    Me.Control_informacion_P12_03.Size = New System.Drawing.Size(26, 26)
    Me.Control_informacion_P12_03.TabIndex = 75
    '
    'Radio_P12_01_Si_02_Si
    '
    Me.Radio_P12_01_Si_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
    Me.Radio_P12_01_Si_02_Si.ButtonColor = System.Drawing.SystemColors.Control
    Me.Radio_P12_01_Si_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.Radio_P12_01_Si_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Radio_P12_01_Si_02_Si.Location = New System.Drawing.Point(16, 46)
    Me.Radio_P12_01_Si_02_Si.Name = "Radio_P12_01_Si_02_Si"
    Me.Radio_P12_01_Si_02_Si.sAdvertencia = "Control_advertencia_P12_02"
    Me.Radio_P12_01_Si_02_Si.Size = New System.Drawing.Size(305, 19)
    Me.Radio_P12_01_Si_02_Si.TabIndex = 0
    Me.Radio_P12_01_Si_02_Si.Tag = "1"
    Me.Radio_P12_01_Si_02_Si.Text = "Si"
    '
    'Radio_P12_01_Si_02_No
    '
    Me.Radio_P12_01_Si_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
    Me.Radio_P12_01_Si_02_No.ButtonColor = System.Drawing.SystemColors.Control
    Me.Radio_P12_01_Si_02_No.Checked = True
    Me.Radio_P12_01_Si_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.Radio_P12_01_Si_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Radio_P12_01_Si_02_No.Location = New System.Drawing.Point(16, 62)
    Me.Radio_P12_01_Si_02_No.Name = "Radio_P12_01_Si_02_No"
    Me.Radio_P12_01_Si_02_No.Size = New System.Drawing.Size(305, 19)
    Me.Radio_P12_01_Si_02_No.TabIndex = 1
    Me.Radio_P12_01_Si_02_No.TabStop = True
    Me.Radio_P12_01_Si_02_No.Tag = "2"
    Me.Radio_P12_01_Si_02_No.Text = "No"
    '
    'Control_advertencia_P12_02
    '
    Me.Control_advertencia_P12_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
    Me.Control_advertencia_P12_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
    Me.Control_advertencia_P12_02.Cursor = System.Windows.Forms.Cursors.Hand
    Me.Control_advertencia_P12_02.Location = New System.Drawing.Point(352, 58)
    Me.Control_advertencia_P12_02.mensaxe = "ADVERTENCIA: ""Los conductos de extracción no pueden compartirse con locales de o" & _
    "tro uso (apartado 3.1.2.2.4 del HS3)""."
    Me.Control_advertencia_P12_02.Name = "Control_advertencia_P12_02"
    Me.Control_advertencia_P12_02.Size = New System.Drawing.Size(24, 24)
    Me.Control_advertencia_P12_02.TabIndex = 74
    Me.Control_advertencia_P12_02.Visible = False
    '
    'Label50
    '
    Me.Label50.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label50.Location = New System.Drawing.Point(8, 12)
    Me.Label50.Name = "Label50"
    Me.Label50.Size = New System.Drawing.Size(342, 30)
    Me.Label50.TabIndex = 73
    Me.Label50.Text = "¿Los conductos de extracción se comparten con locales de otros usos? (apartado 3." & _
    "1.2.2.4 del HS3)"
    '
    'TPanel_P12_01_01
    '
    Me.TPanel_P12_01_01.Alto_fijo = 77
    Me.TPanel_P12_01_01.Ancho_fijo = 378
    Me.TPanel_P12_01_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
    Me.TPanel_P12_01_01.Controls.Add(Me.Groupb58)
    Me.TPanel_P12_01_01.DATO10 = Nothing
    Me.TPanel_P12_01_01.DATO11 = Nothing
    Me.TPanel_P12_01_01.DATO11a = Nothing
    Me.TPanel_P12_01_01.DATO12 = Nothing
    Me.TPanel_P12_01_01.DATO3 = Nothing
    Me.TPanel_P12_01_01.DATO8 = Nothing
    Me.TPanel_P12_01_01.DATO9 = Nothing
    Me.TPanel_P12_01_01.Location = New System.Drawing.Point(419, 28)
    Me.TPanel_P12_01_01.Name = "TPanel_P12_01_01"
    Me.TPanel_P12_01_01.Size = New System.Drawing.Size(378, 77)
    Me.TPanel_P12_01_01.TabIndex = 183
    Me.TPanel_P12_01_01.Visible = False
    '
    'Groupb58
    '
    Me.Groupb58.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
    Me.Groupb58.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
    Me.Groupb58.Controls.Add(Me.Control_informacion_P12_02)
    Me.Groupb58.Controls.Add(Me.Radio_P12_01_Si_01_Si)
    Me.Groupb58.Controls.Add(Me.Radio_P12_01_Si_01_No)
    Me.Groupb58.Controls.Add(Me.Control_advertencia_P12_01)
    Me.Groupb58.Controls.Add(Me.Label53)
    Me.Groupb58.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Groupb58.Location = New System.Drawing.Point(-1, -8)
    Me.Groupb58.Name = "Groupb58"
    Me.Groupb58.Size = New System.Drawing.Size(380, 86)
    Me.Groupb58.TabIndex = 166
    Me.Groupb58.TabStop = False
    Me.Groupb58.Text = Nothing
    '
    'Control_informacion_P12_02
    '
    Me.Control_informacion_P12_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
    Me.Control_informacion_P12_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
    Me.Control_informacion_P12_02.Cursor = System.Windows.Forms.Cursors.Hand
    Me.Control_informacion_P12_02.Location = New System.Drawing.Point(350, 12)
    Me.Control_informacion_P12_02.Name = "Control_informacion_P12_02"
    Me.Control_informacion_P12_02.Size = New System.Drawing.Size(26, 26)
    Me.Control_informacion_P12_02.TabIndex = 75
    '
    'Radio_P12_01_Si_01_Si
    '
    Me.Radio_P12_01_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
    Me.Radio_P12_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
    Me.Radio_P12_01_Si_01_Si.Checked = True
    Me.Radio_P12_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat

  End Sub

End Class
