Partial Public Class Form_Codigo_Tecnico_DB_HS_S3
    Inherits formulario_resx.form_resx

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Me.Groupb35.TabStop = False
        Me.Groupb35.Text = Nothing
        Me.Radio_P08_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P08_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P08_01_Si.Checked = True
        Me.Radio_P08_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P08_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P08_01_Si.Location = New System.Drawing.Point(16, 180)
        Me.Radio_P08_01_Si.Name = "Radio_P08_01_Si"
        Me.Radio_P08_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P08_01_Si.TabIndex = 0
        Me.Radio_P08_01_Si.TabStop = True
        Me.Radio_P08_01_Si.Tag = "1"
        Me.Radio_P08_01_Si.Text = "Si"
        Me.Radio_P08_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P08_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P08_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P08_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P08_01_No.Location = New System.Drawing.Point(16, 196)
        Me.Radio_P08_01_No.Name = "Radio_P08_01_No"
        Me.Radio_P08_01_No.sAdvertencia = "Control_advertencia_P08_01"
        Me.Radio_P08_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P08_01_No.TabIndex = 1
        Me.Radio_P08_01_No.Tag = "2"
        Me.Radio_P08_01_No.Text = "No"
        Me.Control_advertencia_P08_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P08_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P08_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P08_01.Location = New System.Drawing.Point(352, 192)
        Me.Control_advertencia_P08_01.mensaxe = "ADVERTENCIA: ""Debe disponerse del sistema complementario""."
        Me.Control_advertencia_P08_01.Name = "Control_advertencia_P08_01"
        Me.Control_advertencia_P08_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P08_01.TabIndex = 74
        Me.Control_advertencia_P08_01.Visible = False
        Me.Label29.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(8, 12)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(348, 60)
        Me.Label29.TabIndex = 73
        Me.Label29.Text = "Las cocinas, comedores, dormitorios y salas de estar deben disponer de un sistema" & _
            " complementario de ventilación natural. Para ello ¿Se dispondrá una ventana exte" & _
            "rior practicable o una puerta exterior? (apartado 3.1.1.2 del HS3)"
        Me.Panel_DB_HS3_09.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS3_09.Controls.Add(Me.Label28)
        Me.Panel_DB_HS3_09.Controls.Add(Me.Groupb32)
        Me.Panel_DB_HS3_09.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS3_09.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS3_09.Name = "Panel_DB_HS3_09"
        Me.Panel_DB_HS3_09.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS3_09.TabIndex = 518
        Me.Label28.BackColor = System.Drawing.Color.White
        Me.Label28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label28.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Black
        Me.Label28.Location = New System.Drawing.Point(5, 8)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(807, 40)
        Me.Label28.TabIndex = 128
        Me.Label28.Text = "Diseño (artículo 3). Sección HS 3 Calidad del aire interior"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Groupb32.BackColor = System.Drawing.Color.White
        Me.Groupb32.BorderColor = System.Drawing.Color.Black
        Me.Groupb32.Controls.Add(Me.Groupb49)
        Me.Groupb32.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb32.Location = New System.Drawing.Point(4, 60)
        Me.Groupb32.Name = "Groupb32"
        Me.Groupb32.Size = New System.Drawing.Size(809, 456)
        Me.Groupb32.TabIndex = 139
        Me.Groupb32.TabStop = False
        Me.Groupb32.Text = "Condiciones generales de los sistemas de ventilación (artículo 3.1)"
        Me.Groupb49.BackColor = System.Drawing.Color.White
        Me.Groupb49.BorderColor = System.Drawing.Color.Black
        Me.Groupb49.Controls.Add(Me.Groupb40)
        Me.Groupb49.Controls.Add(Me.TPanel_P09_01)
        Me.Groupb49.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb49.Location = New System.Drawing.Point(4, 22)
        Me.Groupb49.Name = "Groupb49"
        Me.Groupb49.Size = New System.Drawing.Size(801, 430)
        Me.Groupb49.TabIndex = 190
        Me.Groupb49.TabStop = False
        Me.Groupb49.Text = "Almacenes de residuos (artículo 3.1.2)"
        Me.Groupb40.BackColor = System.Drawing.Color.White
        Me.Groupb40.BorderColor = System.Drawing.Color.Black
        Me.Groupb40.Controls.Add(Me.Radio_P09_01_Si)
        Me.Groupb40.Controls.Add(Me.Radio_P09_01_No)
        Me.Groupb40.Controls.Add(Me.Label35)
        Me.Groupb40.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb40.Location = New System.Drawing.Point(4, 20)
        Me.Groupb40.Name = "Groupb40"
        Me.Groupb40.Size = New System.Drawing.Size(378, 94)
        Me.Groupb40.TabIndex = 166
        Me.Groupb40.TabStop = False
        Me.Groupb40.Text = Nothing
        Me.Radio_P09_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P09_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P09_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P09_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P09_01_Si.Location = New System.Drawing.Point(16, 54)
        Me.Radio_P09_01_Si.Name = "Radio_P09_01_Si"
        Me.Radio_P09_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P09_01_Si.TabIndex = 0
        Me.Radio_P09_01_Si.Tag = "1"
        Me.Radio_P09_01_Si.Text = "Si"
        Me.Radio_P09_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P09_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P09_01_No.Checked = True
        Me.Radio_P09_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P09_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P09_01_No.Location = New System.Drawing.Point(16, 70)
        Me.Radio_P09_01_No.Name = "Radio_P09_01_No"
        Me.Radio_P09_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P09_01_No.TabIndex = 1
        Me.Radio_P09_01_No.TabStop = True
        Me.Radio_P09_01_No.Tag = "2"
        Me.Radio_P09_01_No.Text = "No"
        Me.Label35.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(8, 12)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(342, 30)
        Me.Label35.TabIndex = 73
        Me.Label35.Text = "¿En el proyecto existen Almacenes de residuos?"
        Me.TPanel_P09_01.Alto_fijo = 85
        Me.TPanel_P09_01.Ancho_fijo = 378
        Me.TPanel_P09_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P09_01.Controls.Add(Me.Groupb36)
        Me.TPanel_P09_01.DATO10 = Nothing
        Me.TPanel_P09_01.DATO11 = Nothing
        Me.TPanel_P09_01.DATO11a = Nothing
        Me.TPanel_P09_01.DATO12 = Nothing
        Me.TPanel_P09_01.DATO3 = Nothing
        Me.TPanel_P09_01.DATO8 = Nothing
        Me.TPanel_P09_01.DATO9 = Nothing
        Me.TPanel_P09_01.Location = New System.Drawing.Point(418, 28)
        Me.TPanel_P09_01.Name = "TPanel_P09_01"
        Me.TPanel_P09_01.Size = New System.Drawing.Size(378, 85)
        Me.TPanel_P09_01.TabIndex = 188
        Me.TPanel_P09_01.Visible = False
        Me.Groupb36.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb36.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb36.Controls.Add(Me.Control_informacion_P09_01)
        Me.Groupb36.Controls.Add(Me.LinkLabel3)
        Me.Groupb36.Controls.Add(Me.Ckb_P09_03)
        Me.Groupb36.Controls.Add(Me.LinkLabel1)
        Me.Groupb36.Controls.Add(Me.Ckb_P09_02)
        Me.Groupb36.Controls.Add(Me.LinkLabel2)
        Me.Groupb36.Controls.Add(Me.Ckb_P09_01)
        Me.Groupb36.Controls.Add(Me.Label32)
        Me.Groupb36.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb36.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb36.Name = "Groupb36"
        Me.Groupb36.Size = New System.Drawing.Size(380, 94)
        Me.Groupb36.TabIndex = 166
        Me.Groupb36.TabStop = False
        Me.Groupb36.Text = Nothing
        Me.Control_informacion_P09_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P09_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P09_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P09_01.Location = New System.Drawing.Point(350, 12)
        Me.Control_informacion_P09_01.Name = "Control_informacion_P09_01"
        Me.Control_informacion_P09_01.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P09_01.TabIndex = 89
        Me.LinkLabel3.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(48, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.LinkLabel3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel3.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
        Me.LinkLabel3.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel3.Location = New System.Drawing.Point(32, 72)
        Me.LinkLabel3.Name = "LinkLabel3"
        Me.LinkLabel3.Size = New System.Drawing.Size(294, 16)
        Me.LinkLabel3.TabIndex = 88
        Me.LinkLabel3.Text = "Mecánico"
        Me.LinkLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Ckb_P09_03.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ckb_P09_03.Location = New System.Drawing.Point(16, 72)
        Me.Ckb_P09_03.Name = "Ckb_P09_03"
        Me.Ckb_P09_03.Size = New System.Drawing.Size(16, 18)
        Me.Ckb_P09_03.TabIndex = 87
        Me.Ckb_P09_03.Tag = "1"
        Me.LinkLabel1.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(48, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.LinkLabel1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel1.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
        Me.LinkLabel1.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel1.Location = New System.Drawing.Point(32, 52)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(294, 16)
        Me.LinkLabel1.TabIndex = 86
        Me.LinkLabel1.Text = "Híbrida"
        Me.LinkLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Ckb_P09_02.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ckb_P09_02.Location = New System.Drawing.Point(16, 52)
        Me.Ckb_P09_02.Name = "Ckb_P09_02"
        Me.Ckb_P09_02.Size = New System.Drawing.Size(16, 18)
        Me.Ckb_P09_02.TabIndex = 85
        Me.Ckb_P09_02.Tag = "1"
        Me.LinkLabel2.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(48, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.LinkLabel2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel2.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
        Me.LinkLabel2.LinkColor = System.Drawing.Color.Black
        Me.LinkLabel2.Location = New System.Drawing.Point(32, 32)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(294, 16)
        Me.LinkLabel2.TabIndex = 84
        Me.LinkLabel2.Text = "Natural"
        Me.LinkLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Ckb_P09_01.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ckb_P09_01.Location = New System.Drawing.Point(16, 32)
        Me.Ckb_P09_01.Name = "Ckb_P09_01"
        Me.Ckb_P09_01.Size = New System.Drawing.Size(16, 18)
        Me.Ckb_P09_01.TabIndex = 83
        Me.Ckb_P09_01.Tag = "1"
        Me.Label32.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(8, 12)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(342, 16)
        Me.Label32.TabIndex = 73
        Me.Label32.Text = "¿Cómo será el sistema de ventilación?"
        Me.Panel_DB_HS3_10.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS3_10.Controls.Add(Me.Label30)
        Me.Panel_DB_HS3_10.Controls.Add(Me.Groupb37)
        Me.Panel_DB_HS3_10.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS3_10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS3_10.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS3_10.Name = "Panel_DB_HS3_10"
        Me.Panel_DB_HS3_10.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS3_10.TabIndex = 519
        Me.Label30.BackColor = System.Drawing.Color.White
        Me.Label30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label30.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.Black
        Me.Label30.Location = New System.Drawing.Point(5, 8)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(807, 40)
        Me.Label30.TabIndex = 128
        Me.Label30.Text = "Diseño (artículo 3). Sección HS 3 Calidad del aire interior"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Groupb37.BackColor = System.Drawing.Color.White
        Me.Groupb37.BorderColor = System.Drawing.Color.Black
        Me.Groupb37.Controls.Add(Me.Groupb38)
        Me.Groupb37.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb37.Location = New System.Drawing.Point(4, 60)
        Me.Groupb37.Name = "Groupb37"
        Me.Groupb37.Size = New System.Drawing.Size(809, 456)
        Me.Groupb37.TabIndex = 139
        Me.Groupb37.TabStop = False
        Me.Groupb37.Text = "Condiciones generales de los sistemas de ventilación (artículo 3.1)"
        Me.Groupb38.BackColor = System.Drawing.Color.White
        Me.Groupb38.BorderColor = System.Drawing.Color.Black
        Me.Groupb38.Controls.Add(Me.TPanel_P10_01_01)
        Me.Groupb38.Controls.Add(Me.TPanel_P10_02_01)
        Me.Groupb38.Controls.Add(Me.TPanel_P10_01)
        Me.Groupb38.Controls.Add(Me.TPanel_P10_02)
        Me.Groupb38.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb38.Location = New System.Drawing.Point(4, 22)
        Me.Groupb38.Name = "Groupb38"
        Me.Groupb38.Size = New System.Drawing.Size(801, 430)
        Me.Groupb38.TabIndex = 167
        Me.Groupb38.TabStop = False
        Me.Groupb38.Text = "Almacenes de residuos (artículo 3.1.2) (3.1.2.1 Medios de ventilación natural)"
        Me.TPanel_P10_01_01.Alto_fijo = 91
        Me.TPanel_P10_01_01.Ancho_fijo = 378
        Me.TPanel_P10_01_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P10_01_01.Controls.Add(Me.Groupb42)
        Me.TPanel_P10_01_01.DATO10 = Nothing
        Me.TPanel_P10_01_01.DATO11 = Nothing
        Me.TPanel_P10_01_01.DATO11a = Nothing
        Me.TPanel_P10_01_01.DATO12 = Nothing
        Me.TPanel_P10_01_01.DATO3 = Nothing
        Me.TPanel_P10_01_01.DATO8 = Nothing
        Me.TPanel_P10_01_01.DATO9 = Nothing
        Me.TPanel_P10_01_01.Location = New System.Drawing.Point(419, 28)
        Me.TPanel_P10_01_01.Name = "TPanel_P10_01_01"
        Me.TPanel_P10_01_01.Size = New System.Drawing.Size(378, 91)
        Me.TPanel_P10_01_01.TabIndex = 184
        Me.TPanel_P10_01_01.Visible = False
        Me.Groupb42.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb42.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb42.Controls.Add(Me.Radio_P10_01_Si_01_Si)
        Me.Groupb42.Controls.Add(Me.Radio_P10_01_Si_01_No)
        Me.Groupb42.Controls.Add(Me.Control_advertencia_P10_01)
        Me.Groupb42.Controls.Add(Me.Label37)
        Me.Groupb42.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb42.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb42.Name = "Groupb42"
        Me.Groupb42.Size = New System.Drawing.Size(380, 100)
        Me.Groupb42.TabIndex = 166
        Me.Groupb42.TabStop = False
        Me.Groupb42.Text = Nothing
        Me.Radio_P10_01_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P10_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P10_01_Si_01_Si.Checked = True
        Me.Radio_P10_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P10_01_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P10_01_Si_01_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P10_01_Si_01_Si.Name = "Radio_P10_01_Si_01_Si"
        Me.Radio_P10_01_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P10_01_Si_01_Si.TabIndex = 0
        Me.Radio_P10_01_Si_01_Si.TabStop = True
        Me.Radio_P10_01_Si_01_Si.Tag = "1"
        Me.Radio_P10_01_Si_01_Si.Text = "Si"
        Me.Radio_P10_01_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P10_01_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P10_01_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P10_01_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P10_01_Si_01_No.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P10_01_Si_01_No.Name = "Radio_P10_01_Si_01_No"
        Me.Radio_P10_01_Si_01_No.sAdvertencia = "Control_advertencia_P10_01"
        Me.Radio_P10_01_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P10_01_Si_01_No.TabIndex = 1
        Me.Radio_P10_01_Si_01_No.Tag = "2"
        Me.Radio_P10_01_Si_01_No.Text = "No"
        Me.Control_advertencia_P10_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P10_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P10_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P10_01.Location = New System.Drawing.Point(352, 72)
        Me.Control_advertencia_P10_01.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones""."
        Me.Control_advertencia_P10_01.Name = "Control_advertencia_P10_01"
        Me.Control_advertencia_P10_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P10_01.TabIndex = 74
        Me.Control_advertencia_P10_01.Visible = False
        Me.Label37.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(8, 12)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(342, 44)
        Me.Label37.TabIndex = 73
        Me.Label37.Text = "¿Las aberturas mixtas se dispondrán al menos en dos partes opuestas del cerramien" & _
            "to, de tal forma que ningún punto de la zona diste más de 15 m de la abertura má" & _
            "s próxima?"
        Me.TPanel_P10_02_01.Alto_fijo = 91
        Me.TPanel_P10_02_01.Ancho_fijo = 378
        Me.TPanel_P10_02_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P10_02_01.Controls.Add(Me.Groupb43)
        Me.TPanel_P10_02_01.DATO10 = Nothing
        Me.TPanel_P10_02_01.DATO11 = Nothing
        Me.TPanel_P10_02_01.DATO11a = Nothing
        Me.TPanel_P10_02_01.DATO12 = Nothing
        Me.TPanel_P10_02_01.DATO3 = Nothing
        Me.TPanel_P10_02_01.DATO8 = Nothing
        Me.TPanel_P10_02_01.DATO9 = Nothing
        Me.TPanel_P10_02_01.Location = New System.Drawing.Point(419, 124)
        Me.TPanel_P10_02_01.Name = "TPanel_P10_02_01"
        Me.TPanel_P10_02_01.Size = New System.Drawing.Size(378, 91)
        Me.TPanel_P10_02_01.TabIndex = 183
        Me.TPanel_P10_02_01.Visible = False
        Me.Groupb43.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb43.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb43.Controls.Add(Me.Radio_P10_02_Si_01_Si)
        Me.Groupb43.Controls.Add(Me.Radio_P10_02_Si_01_No)
        Me.Groupb43.Controls.Add(Me.Control_advertencia_P10_02)
        Me.Groupb43.Controls.Add(Me.Label38)
        Me.Groupb43.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb43.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb43.Name = "Groupb43"
        Me.Groupb43.Size = New System.Drawing.Size(380, 100)
        Me.Groupb43.TabIndex = 166
        Me.Groupb43.TabStop = False
        Me.Groupb43.Text = Nothing
        Me.Radio_P10_02_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P10_02_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P10_02_Si_01_Si.Checked = True
        Me.Radio_P10_02_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P10_02_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P10_02_Si_01_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P10_02_Si_01_Si.Name = "Radio_P10_02_Si_01_Si"
        Me.Radio_P10_02_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P10_02_Si_01_Si.TabIndex = 0
        Me.Radio_P10_02_Si_01_Si.TabStop = True
        Me.Radio_P10_02_Si_01_Si.Tag = "1"
        Me.Radio_P10_02_Si_01_Si.Text = "Si"
        Me.Radio_P10_02_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P10_02_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P10_02_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P10_02_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P10_02_Si_01_No.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P10_02_Si_01_No.Name = "Radio_P10_02_Si_01_No"
        Me.Radio_P10_02_Si_01_No.sAdvertencia = "Control_advertencia_P10_02"
        Me.Radio_P10_02_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P10_02_Si_01_No.TabIndex = 1
        Me.Radio_P10_02_Si_01_No.Tag = "2"
        Me.Radio_P10_02_Si_01_No.Text = "No"
        Me.Control_advertencia_P10_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P10_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P10_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P10_02.Location = New System.Drawing.Point(352, 72)
        Me.Control_advertencia_P10_02.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones  (apartado 3.1.2.1.2 del HS3)""."
        Me.Control_advertencia_P10_02.Name = "Control_advertencia_P10_02"
        Me.Control_advertencia_P10_02.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P10_02.TabIndex = 74
        Me.Control_advertencia_P10_02.Visible = False
        Me.Label38.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(8, 12)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(344, 44)
        Me.Label38.TabIndex = 73
        Me.Label38.Text = "¿Las aberturas de admisión y extracción, estarán comunicadas directamente con el " & _
            "exterior y la separación vertical entre ellas será como mínimo 1,5 m?"
        Me.TPanel_P10_01.Alto_fijo = 91
        Me.TPanel_P10_01.Ancho_fijo = 378
        Me.TPanel_P10_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P10_01.Controls.Add(Me.Groupb44)
        Me.TPanel_P10_01.DATO10 = Nothing
        Me.TPanel_P10_01.DATO11 = Nothing
        Me.TPanel_P10_01.DATO11a = Nothing
        Me.TPanel_P10_01.DATO12 = Nothing
        Me.TPanel_P10_01.DATO3 = Nothing
        Me.TPanel_P10_01.DATO8 = Nothing
        Me.TPanel_P10_01.DATO9 = Nothing
        Me.TPanel_P10_01.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P10_01.Location = New System.Drawing.Point(5, 28)
        Me.TPanel_P10_01.Name = "TPanel_P10_01"
        Me.TPanel_P10_01.Size = New System.Drawing.Size(378, 91)
        Me.TPanel_P10_01.TabIndex = 182
        Me.Groupb44.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb44.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb44.Controls.Add(Me.Control_informacion_P10_01)
        Me.Groupb44.Controls.Add(Me.Radio_P10_01_Si)
        Me.Groupb44.Controls.Add(Me.Radio_P10_01_No)
        Me.Groupb44.Controls.Add(Me.Label39)
        Me.Groupb44.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb44.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb44.Name = "Groupb44"
        Me.Groupb44.Size = New System.Drawing.Size(380, 100)
        Me.Groupb44.TabIndex = 166
        Me.Groupb44.TabStop = False
        Me.Groupb44.Text = Nothing
        Me.Control_informacion_P10_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P10_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P10_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P10_01.Location = New System.Drawing.Point(350, 12)
        Me.Control_informacion_P10_01.Name = "Control_informacion_P10_01"
        Me.Control_informacion_P10_01.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P10_01.TabIndex = 74
        Me.Radio_P10_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P10_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P10_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P10_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P10_01_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P10_01_Si.Name = "Radio_P10_01_Si"
        Me.Radio_P10_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P10_01_Si.sPanel = "TPanel_P10_01_01"
        Me.Radio_P10_01_Si.TabIndex = 0
        Me.Radio_P10_01_Si.Tag = "1"
        Me.Radio_P10_01_Si.Text = "Si"
        Me.Radio_P10_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P10_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P10_01_No.Checked = True
        Me.Radio_P10_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P10_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P10_01_No.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P10_01_No.Name = "Radio_P10_01_No"
        Me.Radio_P10_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P10_01_No.TabIndex = 1
        Me.Radio_P10_01_No.TabStop = True
        Me.Radio_P10_01_No.Tag = "2"
        Me.Radio_P10_01_No.Text = "No"
        Me.Label39.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(8, 12)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(342, 44)
        Me.Label39.TabIndex = 73
        Me.Label39.Text = "¿El almacén se ventila a través de aberturas mixtas? (apartado 3.1.2.1 del HS3)"
        Me.TPanel_P10_02.Alto_fijo = 91
        Me.TPanel_P10_02.Ancho_fijo = 378
        Me.TPanel_P10_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P10_02.Controls.Add(Me.Groupb45)
        Me.TPanel_P10_02.DATO10 = Nothing
        Me.TPanel_P10_02.DATO11 = Nothing
        Me.TPanel_P10_02.DATO11a = Nothing
        Me.TPanel_P10_02.DATO12 = Nothing
        Me.TPanel_P10_02.DATO3 = Nothing
        Me.TPanel_P10_02.DATO8 = Nothing
        Me.TPanel_P10_02.DATO9 = Nothing
        Me.TPanel_P10_02.Location = New System.Drawing.Point(5, 124)
        Me.TPanel_P10_02.Name = "TPanel_P10_02"
        Me.TPanel_P10_02.Size = New System.Drawing.Size(378, 91)
        Me.TPanel_P10_02.TabIndex = 179
        Me.Groupb45.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb45.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb45.Controls.Add(Me.Control_informacion_P10_02)
        Me.Groupb45.Controls.Add(Me.Radio_P10_02_Si)
        Me.Groupb45.Controls.Add(Me.Radio_P10_02_No)
        Me.Groupb45.Controls.Add(Me.Label40)
        Me.Groupb45.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb45.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb45.Name = "Groupb45"
        Me.Groupb45.Size = New System.Drawing.Size(380, 100)
        Me.Groupb45.TabIndex = 166
        Me.Groupb45.TabStop = False
        Me.Groupb45.Text = Nothing
        Me.Control_informacion_P10_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P10_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_informacion_P10_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P10_02.Location = New System.Drawing.Point(350, 12)
        Me.Control_informacion_P10_02.Name = "Control_informacion_P10_02"
        Me.Control_informacion_P10_02.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P10_02.TabIndex = 74
        Me.Radio_P10_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P10_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P10_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P10_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P10_02_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P10_02_Si.Name = "Radio_P10_02_Si"
        Me.Radio_P10_02_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P10_02_Si.sPanel = "TPanel_P10_02_01"
        Me.Radio_P10_02_Si.TabIndex = 0
        Me.Radio_P10_02_Si.Tag = "1"
        Me.Radio_P10_02_Si.Text = "Si"
        Me.Radio_P10_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P10_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P10_02_No.Checked = True
        Me.Radio_P10_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P10_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P10_02_No.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P10_02_No.Name = "Radio_P10_02_No"
        Me.Radio_P10_02_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P10_02_No.TabIndex = 1
        Me.Radio_P10_02_No.TabStop = True
        Me.Radio_P10_02_No.Tag = "2"
        Me.Radio_P10_02_No.Text = "No"
        Me.Label40.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(8, 12)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(342, 44)
        Me.Label40.TabIndex = 73
        Me.Label40.Text = "¿El almacén se ventila a través de aberturas de admisión y extracción? (apartado " & _
            "3.1.2.1.2 del HS3)"
        Me.Panel_DB_HS3_11.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS3_11.Controls.Add(Me.Label34)
        Me.Panel_DB_HS3_11.Controls.Add(Me.Groupb39)
        Me.Panel_DB_HS3_11.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS3_11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS3_11.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS3_11.Name = "Panel_DB_HS3_11"
        Me.Panel_DB_HS3_11.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS3_11.TabIndex = 520
        Me.Label34.BackColor = System.Drawing.Color.White
        Me.Label34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label34.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.Black
        Me.Label34.Location = New System.Drawing.Point(5, 8)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(807, 40)
        Me.Label34.TabIndex = 128
        Me.Label34.Text = "Diseño (artículo 3). Sección HS 3 Calidad del aire interior"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Groupb39.BackColor = System.Drawing.Color.White
        Me.Groupb39.BorderColor = System.Drawing.Color.Black
        Me.Groupb39.Controls.Add(Me.Groupb41)
        Me.Groupb39.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb39.Location = New System.Drawing.Point(4, 60)
        Me.Groupb39.Name = "Groupb39"
        Me.Groupb39.Size = New System.Drawing.Size(809, 456)
        Me.Groupb39.TabIndex = 139
        Me.Groupb39.TabStop = False
        Me.Groupb39.Text = "Condiciones generales de los sistemas de ventilación (artículo 3.1)"
        Me.Groupb41.BackColor = System.Drawing.Color.White
        Me.Groupb41.BorderColor = System.Drawing.Color.Black
        Me.Groupb41.Controls.Add(Me.TPanel_P11_02_03)
        Me.Groupb41.Controls.Add(Me.TPanel_P11_02_02)
        Me.Groupb41.Controls.Add(Me.TPanel_P11_01_01)
        Me.Groupb41.Controls.Add(Me.TPanel_P11_02_01)
        Me.Groupb41.Controls.Add(Me.TPanel_P11_01)
        Me.Groupb41.Controls.Add(Me.TPanel_P11_02)
        Me.Groupb41.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb41.Location = New System.Drawing.Point(4, 22)
        Me.Groupb41.Name = "Groupb41"
        Me.Groupb41.Size = New System.Drawing.Size(801, 430)
        Me.Groupb41.TabIndex = 167
        Me.Groupb41.TabStop = False
        Me.Groupb41.Text = "Almacenes de residuos (artículo 3.1.2) (3.1.2.2 Medios de ventilación híbrida)"
        Me.TPanel_P11_02_03.Alto_fijo = 63
        Me.TPanel_P11_02_03.Ancho_fijo = 378
        Me.TPanel_P11_02_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
    End Sub

End Class
