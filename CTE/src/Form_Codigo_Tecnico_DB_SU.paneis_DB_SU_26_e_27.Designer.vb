Partial Public Class Form_Codigo_Tecnico_DB_SU
    Inherits formulario_resx.form_resx
  <System.Diagnostics.DebuggerStepThrough()> _
  Private Sub InitializeComponentPart15()
    Me.Groupb76.Controls.Add(Me.Label136)
    Me.Groupb76.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Groupb76.Location = New System.Drawing.Point(-1, -8)
    Me.Groupb76.Name = "Groupb76"
    Me.Groupb76.Size = New System.Drawing.Size(380, 156)
    Me.Groupb76.TabIndex = 137
    Me.Groupb76.TabStop = False
    Me.Groupb76.Text = Nothing
    '
    'CAdvertencia_P25_03
    '
    Me.CAdvertencia_P25_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
    Me.CAdvertencia_P25_03.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
    Me.CAdvertencia_P25_03.Cursor = System.Windows.Forms.Cursors.Hand
    Me.CAdvertencia_P25_03.Location = New System.Drawing.Point(352, 127)
    Me.CAdvertencia_P25_03.mensaxe = "ADVERTENCIA: ""Se deben cumplir las características de la instalación""."
    Me.CAdvertencia_P25_03.Name = "CAdvertencia_P25_03"
    Me.CAdvertencia_P25_03.Size = New System.Drawing.Size(24, 24)
    Me.CAdvertencia_P25_03.TabIndex = 4
    Me.CAdvertencia_P25_03.Visible = False
    '
    'Radio_P25_01_Si_02_Si
    '
    Me.Radio_P25_01_Si_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
    Me.Radio_P25_01_Si_02_Si.ButtonColor = System.Drawing.SystemColors.Control
    Me.Radio_P25_01_Si_02_Si.Checked = True
    Me.Radio_P25_01_Si_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.Radio_P25_01_Si_02_Si.Location = New System.Drawing.Point(16, 114)
    Me.Radio_P25_01_Si_02_Si.Name = "Radio_P25_01_Si_02_Si"
    Me.Radio_P25_01_Si_02_Si.Size = New System.Drawing.Size(308, 17)
    Me.Radio_P25_01_Si_02_Si.TabIndex = 3
    Me.Radio_P25_01_Si_02_Si.TabStop = True
    Me.Radio_P25_01_Si_02_Si.Tag = "1"
    Me.Radio_P25_01_Si_02_Si.Text = "Si"
    '
    'Radio_P25_01_Si_02_No
    '
    Me.Radio_P25_01_Si_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
    Me.Radio_P25_01_Si_02_No.ButtonColor = System.Drawing.SystemColors.Control
    Me.Radio_P25_01_Si_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.Radio_P25_01_Si_02_No.Location = New System.Drawing.Point(16, 131)
    Me.Radio_P25_01_Si_02_No.Name = "Radio_P25_01_Si_02_No"
    Me.Radio_P25_01_Si_02_No.Size = New System.Drawing.Size(308, 17)
    Me.Radio_P25_01_Si_02_No.TabIndex = 2
    Me.Radio_P25_01_Si_02_No.Tag = "2"
    Me.Radio_P25_01_Si_02_No.Text = "No"
    '
    'Label136
    '
    Me.Label136.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label136.Location = New System.Drawing.Point(8, 12)
    Me.Label136.Name = "Label136"
    Me.Label136.Size = New System.Drawing.Size(360, 100)
    Me.Label136.TabIndex = 0
    Me.Label136.Text = "¿La instalación será fija, estará provista de fuente propia de energía y debe en" & _
        "trar  automáticamente en funcionamiento al producirse un fallo de alimentación e" & _
        "n la instalación de alumbrado normal en las zonas cubiertas por el alumbrado de " & _
        "emergencia? (Se considera como fallo de alimentación el descenso de la tensión d" & _
        "e alimentación por debajo del 70% de su valor nominal)"
    '
    'CInformacion_P25_01
    '
    Me.CInformacion_P25_01.BackColor = System.Drawing.Color.White
    Me.CInformacion_P25_01.CorDeFondo = System.Drawing.Color.White
    Me.CInformacion_P25_01.Cursor = System.Windows.Forms.Cursors.Hand
    Me.CInformacion_P25_01.Location = New System.Drawing.Point(769, 24)
    Me.CInformacion_P25_01.Name = "CInformacion_P25_01"
    Me.CInformacion_P25_01.Size = New System.Drawing.Size(26, 26)
    Me.CInformacion_P25_01.TabIndex = 56
    '
    'TPanel_P25_02
    '
    Me.TPanel_P25_02.Alto_fijo = 76
    Me.TPanel_P25_02.Ancho_fijo = 379
    Me.TPanel_P25_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
    Me.TPanel_P25_02.Controls.Add(Me.Groupb83)
    Me.TPanel_P25_02.DATO10 = Nothing
    Me.TPanel_P25_02.DATO11 = Nothing
    Me.TPanel_P25_02.DATO11a = Nothing
    Me.TPanel_P25_02.DATO12 = Nothing
    Me.TPanel_P25_02.DATO3 = Nothing
    Me.TPanel_P25_02.DATO8 = Nothing
    Me.TPanel_P25_02.DATO9 = Nothing
    Me.TPanel_P25_02.Location = New System.Drawing.Point(423, 58)
    Me.TPanel_P25_02.Name = "TPanel_P25_02"
    Me.TPanel_P25_02.Size = New System.Drawing.Size(379, 76)
    Me.TPanel_P25_02.TabIndex = 54
    Me.TPanel_P25_02.Visible = False
    '
    'Groupb83
    '
    Me.Groupb83.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
    Me.Groupb83.Controls.Add(Me.CInformacion_P25_02)
    Me.Groupb83.Controls.Add(Me.CAdvertencia_P25_02)
    Me.Groupb83.Controls.Add(Me.Label141)
    Me.Groupb83.Controls.Add(Me.Radio_P25_01_Si_01_Si)
    Me.Groupb83.Controls.Add(Me.Radio_P25_01_Si_01_No)
    Me.Groupb83.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Groupb83.Location = New System.Drawing.Point(-1, -8)
    Me.Groupb83.Name = "Groupb83"
    Me.Groupb83.Size = New System.Drawing.Size(380, 84)
    Me.Groupb83.TabIndex = 136
    Me.Groupb83.TabStop = False
    Me.Groupb83.Text = Nothing
    '
    'CInformacion_P25_02
    '
    Me.CInformacion_P25_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
    Me.CInformacion_P25_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
    Me.CInformacion_P25_02.Cursor = System.Windows.Forms.Cursors.Hand
    Me.CInformacion_P25_02.Location = New System.Drawing.Point(348, 12)
    Me.CInformacion_P25_02.Name = "CInformacion_P25_02"
    Me.CInformacion_P25_02.Size = New System.Drawing.Size(26, 26)
    Me.CInformacion_P25_02.TabIndex = 5
    '
    'CAdvertencia_P25_02
    '
    Me.CAdvertencia_P25_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
    Me.CAdvertencia_P25_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
    Me.CAdvertencia_P25_02.Cursor = System.Windows.Forms.Cursors.Hand
    Me.CAdvertencia_P25_02.Location = New System.Drawing.Point(350, 55)
    Me.CAdvertencia_P25_02.mensaxe = "ADVERTENCIA: ""Las luminarias deben cumplir todas las condiciones""."
    Me.CAdvertencia_P25_02.Name = "CAdvertencia_P25_02"
    Me.CAdvertencia_P25_02.Size = New System.Drawing.Size(24, 24)
    Me.CAdvertencia_P25_02.TabIndex = 4
    Me.CAdvertencia_P25_02.Visible = False
    '
    'Label141
    '
    Me.Label141.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label141.Location = New System.Drawing.Point(8, 12)
    Me.Label141.Name = "Label141"
    Me.Label141.Size = New System.Drawing.Size(328, 30)
    Me.Label141.TabIndex = 0
    Me.Label141.Text = "¿Las luminarias cumplirán las siguientes condiciones? (Ver info)"
    '
    'Radio_P25_01_Si_01_Si
    '
    Me.Radio_P25_01_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
    Me.Radio_P25_01_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
    Me.Radio_P25_01_Si_01_Si.Checked = True
    Me.Radio_P25_01_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.Radio_P25_01_Si_01_Si.Location = New System.Drawing.Point(16, 42)
    Me.Radio_P25_01_Si_01_Si.Name = "Radio_P25_01_Si_01_Si"
    Me.Radio_P25_01_Si_01_Si.Size = New System.Drawing.Size(308, 17)
    Me.Radio_P25_01_Si_01_Si.TabIndex = 3
    Me.Radio_P25_01_Si_01_Si.TabStop = True
    Me.Radio_P25_01_Si_01_Si.Tag = "1"
    Me.Radio_P25_01_Si_01_Si.Text = "Si"
    '
    'Radio_P25_01_Si_01_No
    '
    Me.Radio_P25_01_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
    Me.Radio_P25_01_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
    Me.Radio_P25_01_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.Radio_P25_01_Si_01_No.Location = New System.Drawing.Point(16, 59)
    Me.Radio_P25_01_Si_01_No.Name = "Radio_P25_01_Si_01_No"
    Me.Radio_P25_01_Si_01_No.Size = New System.Drawing.Size(308, 17)
    Me.Radio_P25_01_Si_01_No.TabIndex = 2
    Me.Radio_P25_01_Si_01_No.Tag = "2"
    Me.Radio_P25_01_Si_01_No.Text = "No"
    '
    'Ckb_P25_01
    '
    Me.Ckb_P25_01.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Ckb_P25_01.Location = New System.Drawing.Point(8, 25)
    Me.Ckb_P25_01.Name = "Ckb_P25_01"
    Me.Ckb_P25_01.Size = New System.Drawing.Size(568, 20)
    Me.Ckb_P25_01.TabIndex = 55
    Me.Ckb_P25_01.Tag = "1"
    Me.Ckb_P25_01.Text = "Seleccione si existe alguna zona o elemento que necesite alumbrado de emergencia." & _
        ""
    '
    'TPanel_P25_01
    '
    Me.TPanel_P25_01.Alto_fijo = 76
    Me.TPanel_P25_01.Ancho_fijo = 379
    Me.TPanel_P25_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
    Me.TPanel_P25_01.Controls.Add(Me.Groupb80)
    Me.TPanel_P25_01.DATO10 = Nothing
    Me.TPanel_P25_01.DATO11 = Nothing
    Me.TPanel_P25_01.DATO11a = Nothing
    Me.TPanel_P25_01.DATO12 = Nothing
    Me.TPanel_P25_01.DATO3 = Nothing
    Me.TPanel_P25_01.DATO8 = Nothing
    Me.TPanel_P25_01.DATO9 = Nothing
    Me.TPanel_P25_01.Location = New System.Drawing.Point(8, 58)
    Me.TPanel_P25_01.Name = "TPanel_P25_01"
    Me.TPanel_P25_01.Size = New System.Drawing.Size(379, 76)
    Me.TPanel_P25_01.TabIndex = 53
    Me.TPanel_P25_01.Tag = "1"
    Me.TPanel_P25_01.Visible = False
    '
    'Groupb80
    '
    Me.Groupb80.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
    Me.Groupb80.Controls.Add(Me.Label138)
    Me.Groupb80.Controls.Add(Me.Radio_P25_01_Si)
    Me.Groupb80.Controls.Add(Me.Radio_P25_01_No)
    Me.Groupb80.Controls.Add(Me.CAdvertencia_P25_01)
    Me.Groupb80.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Groupb80.Location = New System.Drawing.Point(-1, -8)
    Me.Groupb80.Name = "Groupb80"
    Me.Groupb80.Size = New System.Drawing.Size(380, 84)
    Me.Groupb80.TabIndex = 130
    Me.Groupb80.TabStop = False
    Me.Groupb80.Tag = "1"
    Me.Groupb80.Text = Nothing
    '
    'Label138
    '
    Me.Label138.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
    Me.Label138.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label138.Location = New System.Drawing.Point(8, 12)
    Me.Label138.Name = "Label138"
    Me.Label138.Size = New System.Drawing.Size(332, 30)
    Me.Label138.TabIndex = 0
    Me.Label138.Text = "¿Se dispondrá alumbrado de emergencia?"
    '
    'Radio_P25_01_Si
    '
    Me.Radio_P25_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
    Me.Radio_P25_01_Si.ButtonColor = System.Drawing.SystemColors.Control
    Me.Radio_P25_01_Si.Checked = True
    Me.Radio_P25_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.Radio_P25_01_Si.Location = New System.Drawing.Point(16, 42)
    Me.Radio_P25_01_Si.Name = "Radio_P25_01_Si"
    Me.Radio_P25_01_Si.Size = New System.Drawing.Size(328, 17)
    Me.Radio_P25_01_Si.TabIndex = 3
    Me.Radio_P25_01_Si.TabStop = True
    Me.Radio_P25_01_Si.Tag = "1"
    Me.Radio_P25_01_Si.Text = "Si"
    '
    'Radio_P25_01_No
    '
    Me.Radio_P25_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
    Me.Radio_P25_01_No.ButtonColor = System.Drawing.SystemColors.Control
    Me.Radio_P25_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.Radio_P25_01_No.Location = New System.Drawing.Point(16, 59)
    Me.Radio_P25_01_No.Name = "Radio_P25_01_No"
    Me.Radio_P25_01_No.Size = New System.Drawing.Size(328, 17)
    Me.Radio_P25_01_No.TabIndex = 2
    Me.Radio_P25_01_No.Tag = "2"
    Me.Radio_P25_01_No.Text = "No"
    '
    'CAdvertencia_P25_01
    '
    Me.CAdvertencia_P25_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
    Me.CAdvertencia_P25_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
    Me.CAdvertencia_P25_01.Cursor = System.Windows.Forms.Cursors.Hand
    Me.CAdvertencia_P25_01.Location = New System.Drawing.Point(350, 55)
    Me.CAdvertencia_P25_01.mensaxe = "ADVERTENCIA: ""Se debe disponer de alumbrado de emergencia""."
    Me.CAdvertencia_P25_01.Name = "CAdvertencia_P25_01"
    Me.CAdvertencia_P25_01.Size = New System.Drawing.Size(24, 24)
    Me.CAdvertencia_P25_01.TabIndex = 4
    Me.CAdvertencia_P25_01.Visible = False
    '
    'Label135
    '
    Me.Label135.BackColor = System.Drawing.Color.White
    Me.Label135.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Label135.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label135.ForeColor = System.Drawing.Color.Black
    Me.Label135.Location = New System.Drawing.Point(5, 8)
    Me.Label135.Name = "Label135"
    Me.Label135.Size = New System.Drawing.Size(807, 40)
    Me.Label135.TabIndex = 128
    Me.Label135.Text = "Alumbrado de emergencia (artículo 2). Sección SU 4 Seguridad frente al riesgo cau" & _
        "sado por iluminación inadecuada"
    Me.Label135.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'Panel_DB_SU_26
    '
    Me.Panel_DB_SU_26.BackColor = System.Drawing.Color.White
    Me.Panel_DB_SU_26.Controls.Add(Me.Groupb149)
    Me.Panel_DB_SU_26.Controls.Add(Me.Label140)
    Me.Panel_DB_SU_26.Font = New System.Drawing.Font("Tahoma", 10.0!)
    Me.Panel_DB_SU_26.Location = New System.Drawing.Point(8, 32)
    Me.Panel_DB_SU_26.Name = "Panel_DB_SU_26"
    Me.Panel_DB_SU_26.Size = New System.Drawing.Size(817, 532)
    Me.Panel_DB_SU_26.TabIndex = 370
    '
    'Groupb149
    '
    Me.Groupb149.BackColor = System.Drawing.Color.White
    Me.Groupb149.BorderColor = System.Drawing.Color.Black
    Me.Groupb149.Controls.Add(Me.TPanel_P26_01)
    Me.Groupb149.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Groupb149.Location = New System.Drawing.Point(4, 60)
    Me.Groupb149.Name = "Groupb149"
    Me.Groupb149.Size = New System.Drawing.Size(809, 456)
    Me.Groupb149.TabIndex = 169
    Me.Groupb149.TabStop = False
    Me.Groupb149.Text = "Dotación (artículo 2.1) (Continuación)"
    '
    'TPanel_P26_01
    '
    Me.TPanel_P26_01.Alto_fijo = 260
    Me.TPanel_P26_01.Ancho_fijo = 797
    Me.TPanel_P26_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
    Me.TPanel_P26_01.Controls.Add(Me.Groupb82)
    Me.TPanel_P26_01.DATO10 = Nothing
    Me.TPanel_P26_01.DATO11 = Nothing
    Me.TPanel_P26_01.DATO11a = Nothing
    Me.TPanel_P26_01.DATO12 = Nothing
    Me.TPanel_P26_01.DATO3 = Nothing
    Me.TPanel_P26_01.DATO8 = Nothing
    Me.TPanel_P26_01.DATO9 = Nothing
    Me.TPanel_P26_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TPanel_P26_01.Location = New System.Drawing.Point(8, 33)
    Me.TPanel_P26_01.Name = "TPanel_P26_01"
    Me.TPanel_P26_01.Size = New System.Drawing.Size(797, 260)
    Me.TPanel_P26_01.TabIndex = 135
    '
    'Groupb82
    '
    Me.Groupb82.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
    Me.Groupb82.BorderColor = System.Drawing.Color.Black
    Me.Groupb82.Controls.Add(Me.Label154)
    Me.Groupb82.Controls.Add(Me.Label150)
    Me.Groupb82.Controls.Add(Me.Label146)
    Me.Groupb82.Controls.Add(Me.LinkLabel25)
    Me.Groupb82.Controls.Add(Me.LinkLabel26)
    Me.Groupb82.Controls.Add(Me.LinkLabel27)
    Me.Groupb82.Controls.Add(Me.Label147)
    Me.Groupb82.Controls.Add(Me.Label148)
    Me.Groupb82.Controls.Add(Me.Label149)
    Me.Groupb82.Controls.Add(Me.Label151)
    Me.Groupb82.Controls.Add(Me.Label153)
    Me.Groupb82.Controls.Add(Me.Radio_P26_01_Si)
    Me.Groupb82.Controls.Add(Me.Radio_P26_01_No)
    Me.Groupb82.Controls.Add(Me.CAdvertencia_P26_01)
    Me.Groupb82.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Groupb82.Location = New System.Drawing.Point(-1, -8)
    Me.Groupb82.Name = "Groupb82"
    Me.Groupb82.Size = New System.Drawing.Size(798, 268)
    Me.Groupb82.TabIndex = 133
    Me.Groupb82.TabStop = False
    Me.Groupb82.Text = Nothing
    '
    'Label154
    '
    Me.Label154.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label154.Location = New System.Drawing.Point(16, 47)
    Me.Label154.Name = "Label154"
    Me.Label154.Size = New System.Drawing.Size(16, 16)
    Me.Label154.TabIndex = 136
    Me.Label154.Text = "a)"
    Me.Label154.Visible = False
    '
    'Label150
    '
    Me.Label150.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label150.Location = New System.Drawing.Point(16, 94)
    Me.Label150.Name = "Label150"
    Me.Label150.Size = New System.Drawing.Size(16, 16)
    Me.Label150.TabIndex = 138
    Me.Label150.Text = "b)"
    Me.Label150.Visible = False
    '
    'Label146
    '
    Me.Label146.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label146.Location = New System.Drawing.Point(30, 148)
    Me.Label146.Name = "Label146"
    Me.Label146.Size = New System.Drawing.Size(760, 44)
    Me.Label146.TabIndex = 128
    Me.Label146.Text = "Los niveles de iluminación establecidos deben obtenerse considerando nulo el fact" & _
        "or de reflexión sobre paredes y techos y contemplando un factor de mantenimiento" & _
        " que englobe la reducción del rendimiento luminoso debido a la suciedad de las l" & _
        "uminarias y al envejecimiento de las lámparas."
    '
    'LinkLabel25
    '
    Me.LinkLabel25.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
    Me.LinkLabel25.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LinkLabel25.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
    Me.LinkLabel25.LinkColor = System.Drawing.Color.Black
    Me.LinkLabel25.Location = New System.Drawing.Point(30, 128)
    Me.LinkLabel25.Name = "LinkLabel25"
    Me.LinkLabel25.Size = New System.Drawing.Size(760, 16)
    Me.LinkLabel25.TabIndex = 131
    Me.LinkLabel25.Text = "A lo largo de la línea central de una vía de evacuación, la relación entre la ilu" & _
        "minancia máxima y la mínima no debe ser mayor que 40:1."
    '
    'LinkLabel26
    '
    Me.LinkLabel26.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
    Me.LinkLabel26.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LinkLabel26.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
    Me.LinkLabel26.LinkColor = System.Drawing.Color.Black
    Me.LinkLabel26.Location = New System.Drawing.Point(30, 94)
    Me.LinkLabel26.Name = "LinkLabel26"
    Me.LinkLabel26.Size = New System.Drawing.Size(760, 30)
    Me.LinkLabel26.TabIndex = 130
    Me.LinkLabel26.Text = "En los puntos en los que estén situados los equipos de seguridad, las instalacion" & _
        "es de protección contra incendios de utilización manual y los cuadros de distribu" & _
        "ción del alumbrado, la iluminancia horizontal será de 5 Iux, como mínimo."
    '
    'LinkLabel27
    '
    Me.LinkLabel27.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
    Me.LinkLabel27.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LinkLabel27.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
    Me.LinkLabel27.LinkColor = System.Drawing.Color.Black
    Me.LinkLabel27.Location = New System.Drawing.Point(30, 47)
    Me.LinkLabel27.Name = "LinkLabel27"
    Me.LinkLabel27.Size = New System.Drawing.Size(760, 44)
    Me.LinkLabel27.TabIndex = 129
    Me.LinkLabel27.Text = "En las vías de evacuación cuya anchura no exceda de 2 m, la iluminancia horizonta" & _
        "l en el suelo debe ser, como mínimo, 1 lux a lo largo del eje central y 0,5 lux " & _
        "en la banda central que comprende al menos la mitad de la anchura de la vía. Las" & _
        " vías de evacuación con anchura superior a 2 m pueden ser tratadas como varias b" & _
        "andas de 2 m de anchura, como máximo."
    '
    'Label147
    '
    Me.Label147.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label147.Location = New System.Drawing.Point(30, 196)
    Me.Label147.Name = "Label147"
    Me.Label147.Size = New System.Drawing.Size(760, 30)
    Me.Label147.TabIndex = 127
    Me.Label147.Text = "Con el fin de identificar los colores de seguridad de las señales, el valor mínimo" & _
        " del índice de rendimiento cromático Ra de las lámparas será 40."
    '
    'Label148
    '
    Me.Label148.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label148.Location = New System.Drawing.Point(16, 148)
    Me.Label148.Name = "Label148"
    Me.Label148.Size = New System.Drawing.Size(16, 16)
    Me.Label148.TabIndex = 140
    Me.Label148.Text = "d)"
    Me.Label148.Visible = False
    '
    'Label149
    '
    Me.Label149.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label149.Location = New System.Drawing.Point(16, 196)
    Me.Label149.Name = "Label149"
    Me.Label149.Size = New System.Drawing.Size(16, 16)
    Me.Label149.TabIndex = 139
    Me.Label149.Text = "e)"
    Me.Label149.Visible = False
    '
    'Label151
    '
    Me.Label151.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label151.Location = New System.Drawing.Point(16, 128)
    Me.Label151.Name = "Label151"
    Me.Label151.Size = New System.Drawing.Size(15, 16)
    Me.Label151.TabIndex = 137
    Me.Label151.Text = "c)"
    Me.Label151.Visible = False
    '
    'Label153
    '
    Me.Label153.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label153.Location = New System.Drawing.Point(8, 12)
    Me.Label153.Name = "Label153"
    Me.Label153.Size = New System.Drawing.Size(780, 30)
    Me.Label153.TabIndex = 126
    Me.Label153.Text = "¿La instalación cumplirá las condiciones de servicio que se indican a continuació" & _
        "n durante una hora, como mínimo, a partir del instante en que tenga lugar el fal" & _
        "lo?"
    '
    'Radio_P26_01_Si
    '
    Me.Radio_P26_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
    Me.Radio_P26_01_Si.ButtonColor = System.Drawing.SystemColors.Control
    Me.Radio_P26_01_Si.Checked = True
    Me.Radio_P26_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.Radio_P26_01_Si.Location = New System.Drawing.Point(16, 226)
    Me.Radio_P26_01_Si.Name = "Radio_P26_01_Si"
    Me.Radio_P26_01_Si.Size = New System.Drawing.Size(308, 17)
    Me.Radio_P26_01_Si.TabIndex = 66
    Me.Radio_P26_01_Si.TabStop = True
    Me.Radio_P26_01_Si.Tag = "1"
    Me.Radio_P26_01_Si.Text = "Si"
    '
    'Radio_P26_01_No
    '
    Me.Radio_P26_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
    Me.Radio_P26_01_No.ButtonColor = System.Drawing.SystemColors.Control
    Me.Radio_P26_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.Radio_P26_01_No.Location = New System.Drawing.Point(16, 243)
    Me.Radio_P26_01_No.Name = "Radio_P26_01_No"
    Me.Radio_P26_01_No.Size = New System.Drawing.Size(308, 17)
    Me.Radio_P26_01_No.TabIndex = 64
    Me.Radio_P26_01_No.Tag = "2"
    Me.Radio_P26_01_No.Text = "No"
    '
    'CAdvertencia_P26_01
    '
    Me.CAdvertencia_P26_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
    Me.CAdvertencia_P26_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
    Me.CAdvertencia_P26_01.Cursor = System.Windows.Forms.Cursors.Hand
    Me.CAdvertencia_P26_01.Location = New System.Drawing.Point(768, 239)
    Me.CAdvertencia_P26_01.mensaxe = "ADVERTENCIA: ""Se deben cumplir las características de la instalación""."
    Me.CAdvertencia_P26_01.Name = "CAdvertencia_P26_01"
    Me.CAdvertencia_P26_01.Size = New System.Drawing.Size(24, 24)
    Me.CAdvertencia_P26_01.TabIndex = 4
    Me.CAdvertencia_P26_01.Visible = False
    '
    'Label140
    '
    Me.Label140.BackColor = System.Drawing.Color.White
    Me.Label140.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Label140.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label140.ForeColor = System.Drawing.Color.Black
    Me.Label140.Location = New System.Drawing.Point(5, 8)
    Me.Label140.Name = "Label140"
    Me.Label140.Size = New System.Drawing.Size(807, 40)
    Me.Label140.TabIndex = 128
    Me.Label140.Text = "Alumbrado de emergencia (artículo 2). Sección SU 4 Seguridad frente al riesgo cau" & _
        "sado por iluminación inadecuada"
    Me.Label140.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'Panel_DB_SU_27
    '
    Me.Panel_DB_SU_27.BackColor = System.Drawing.Color.White
    Me.Panel_DB_SU_27.Controls.Add(Me.Groupb150)
    Me.Panel_DB_SU_27.Controls.Add(Me.Label156)
    Me.Panel_DB_SU_27.Font = New System.Drawing.Font("Tahoma", 10.0!)
    Me.Panel_DB_SU_27.Location = New System.Drawing.Point(8, 32)
    Me.Panel_DB_SU_27.Name = "Panel_DB_SU_27"
    Me.Panel_DB_SU_27.Size = New System.Drawing.Size(817, 532)
    Me.Panel_DB_SU_27.TabIndex = 371
    '
    'Groupb150
    '
    Me.Groupb150.BackColor = System.Drawing.Color.White
    Me.Groupb150.BorderColor = System.Drawing.Color.Black
    Me.Groupb150.Controls.Add(Me.TPanel_P27_02)
    Me.Groupb150.Controls.Add(Me.TPanel_P27_01)
    Me.Groupb150.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Groupb150.Location = New System.Drawing.Point(4, 60)
    Me.Groupb150.Name = "Groupb150"
    Me.Groupb150.Size = New System.Drawing.Size(809, 456)
    Me.Groupb150.TabIndex = 170
    Me.Groupb150.TabStop = False
    Me.Groupb150.Text = "Dotación (artículo 2.1) (Continuación)"
    '
    'TPanel_P27_02
    '
    Me.TPanel_P27_02.Alto_fijo = 78
    Me.TPanel_P27_02.Ancho_fijo = 793
    Me.TPanel_P27_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
    Me.TPanel_P27_02.Controls.Add(Me.Groupb87)
    Me.TPanel_P27_02.DATO10 = Nothing
    Me.TPanel_P27_02.DATO11 = Nothing
    Me.TPanel_P27_02.DATO11a = Nothing
    Me.TPanel_P27_02.DATO12 = Nothing
    Me.TPanel_P27_02.DATO3 = Nothing
    Me.TPanel_P27_02.DATO8 = Nothing
    Me.TPanel_P27_02.DATO9 = Nothing
    Me.TPanel_P27_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TPanel_P27_02.Location = New System.Drawing.Point(8, 225)
    Me.TPanel_P27_02.Name = "TPanel_P27_02"
    Me.TPanel_P27_02.Size = New System.Drawing.Size(793, 78)
    Me.TPanel_P27_02.TabIndex = 135
    '
    'Groupb87
    '
    Me.Groupb87.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
    Me.Groupb87.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
    Me.Groupb87.Controls.Add(Me.Label173)
    Me.Groupb87.Controls.Add(Me.CAdvertencia_P27_02)
    Me.Groupb87.Controls.Add(Me.Radio_P27_02_No)
    Me.Groupb87.Controls.Add(Me.Radio_P27_02_Si)
    Me.Groupb87.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Groupb87.Location = New System.Drawing.Point(-1, -8)
    Me.Groupb87.Name = "Groupb87"
    Me.Groupb87.Size = New System.Drawing.Size(794, 86)
    Me.Groupb87.TabIndex = 60
    Me.Groupb87.TabStop = False
    Me.Groupb87.Text = Nothing
    '
    'Label173
    '
    Me.Label173.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label173.Location = New System.Drawing.Point(8, 12)
    Me.Label173.Name = "Label173"
    Me.Label173.Size = New System.Drawing.Size(780, 30)
    Me.Label173.TabIndex = 0
    Me.Label173.Text = "¿La instalación cumplirá las condiciones de servicio que se indican a continuació" & _
        "n durante una hora, como mínimo, a partir del instante en que tenga lugar el fal" & _
        "lo?"
    '
    'CAdvertencia_P27_02
    '
    Me.CAdvertencia_P27_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
    Me.CAdvertencia_P27_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
    Me.CAdvertencia_P27_02.Cursor = System.Windows.Forms.Cursors.Hand
    Me.CAdvertencia_P27_02.Location = New System.Drawing.Point(764, 57)
    Me.CAdvertencia_P27_02.mensaxe = "ADVERTENCIA: ""Se deben cumplir las características de la instalación""."
    Me.CAdvertencia_P27_02.Name = "CAdvertencia_P27_02"
    Me.CAdvertencia_P27_02.Size = New System.Drawing.Size(24, 24)
    Me.CAdvertencia_P27_02.TabIndex = 128
    Me.CAdvertencia_P27_02.Visible = False
    '
    'Radio_P27_02_No
    '
    Me.Radio_P27_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
    Me.Radio_P27_02_No.ButtonColor = System.Drawing.SystemColors.Control
    Me.Radio_P27_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.Radio_P27_02_No.Location = New System.Drawing.Point(16, 61)
    Me.Radio_P27_02_No.Name = "Radio_P27_02_No"
    Me.Radio_P27_02_No.Size = New System.Drawing.Size(312, 17)
    Me.Radio_P27_02_No.TabIndex = 126
    Me.Radio_P27_02_No.Tag = "2"
    Me.Radio_P27_02_No.Text = "No"
    '
    'Radio_P27_02_Si
    '
    Me.Radio_P27_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
    Me.Radio_P27_02_Si.ButtonColor = System.Drawing.SystemColors.Control
    Me.Radio_P27_02_Si.Checked = True
    Me.Radio_P27_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.Radio_P27_02_Si.Location = New System.Drawing.Point(16, 44)
    Me.Radio_P27_02_Si.Name = "Radio_P27_02_Si"
    Me.Radio_P27_02_Si.Size = New System.Drawing.Size(304, 17)
    Me.Radio_P27_02_Si.TabIndex = 127
    Me.Radio_P27_02_Si.TabStop = True
    Me.Radio_P27_02_Si.Tag = "1"
    Me.Radio_P27_02_Si.Text = "Si"
    '
    'TPanel_P27_01
    '
    Me.TPanel_P27_01.Alto_fijo = 184
    Me.TPanel_P27_01.Ancho_fijo = 793
    Me.TPanel_P27_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
    Me.TPanel_P27_01.Controls.Add(Me.Groupb86)
    Me.TPanel_P27_01.DATO10 = Nothing
    Me.TPanel_P27_01.DATO11 = Nothing
    Me.TPanel_P27_01.DATO11a = Nothing
    Me.TPanel_P27_01.DATO12 = Nothing
    Me.TPanel_P27_01.DATO3 = Nothing
    Me.TPanel_P27_01.DATO8 = Nothing
    Me.TPanel_P27_01.DATO9 = Nothing
    Me.TPanel_P27_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TPanel_P27_01.Location = New System.Drawing.Point(8, 33)
    Me.TPanel_P27_01.Name = "TPanel_P27_01"
    Me.TPanel_P27_01.Size = New System.Drawing.Size(793, 184)
    Me.TPanel_P27_01.TabIndex = 53
    '
    'Groupb86
    '
    Me.Groupb86.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
    Me.Groupb86.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
    Me.Groupb86.Controls.Add(Me.CInformacion_P27_01)
    Me.Groupb86.Controls.Add(Me.Label167)
    Me.Groupb86.Controls.Add(Me.Label168)
    Me.Groupb86.Controls.Add(Me.Label169)
    Me.Groupb86.Controls.Add(Me.LinkLabel31)
    Me.Groupb86.Controls.Add(Me.LinkLabel32)
    Me.Groupb86.Controls.Add(Me.LinkLabel33)
    Me.Groupb86.Controls.Add(Me.Label170)
    Me.Groupb86.Controls.Add(Me.Label171)
    Me.Groupb86.Controls.Add(Me.Label172)
    Me.Groupb86.Controls.Add(Me.Radio_P27_01_Si)
    Me.Groupb86.Controls.Add(Me.Radio_P27_01_No)
    Me.Groupb86.Controls.Add(Me.CAdvertencia_P27_01)
    Me.Groupb86.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Groupb86.Location = New System.Drawing.Point(-1, -8)
    Me.Groupb86.Name = "Groupb86"
    Me.Groupb86.Size = New System.Drawing.Size(794, 192)
    Me.Groupb86.TabIndex = 134
    Me.Groupb86.TabStop = False
    Me.Groupb86.Text = Nothing
    '
    'CInformacion_P27_01
    '
    Me.CInformacion_P27_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
    Me.CInformacion_P27_01.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
    Me.CInformacion_P27_01.Cursor = System.Windows.Forms.Cursors.Hand
    Me.CInformacion_P27_01.Location = New System.Drawing.Point(766, 12)
    Me.CInformacion_P27_01.Name = "CInformacion_P27_01"
    Me.CInformacion_P27_01.Size = New System.Drawing.Size(26, 26)
    Me.CInformacion_P27_01.TabIndex = 141
    '
    'Label167
    '
    Me.Label167.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label167.Location = New System.Drawing.Point(16, 47)
    Me.Label167.Name = "Label167"
    Me.Label167.Size = New System.Drawing.Size(16, 16)
    Me.Label167.TabIndex = 136
    Me.Label167.Text = "a)"
    Me.Label167.Visible = False
    '
    'Label168
    '
    Me.Label168.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label168.Location = New System.Drawing.Point(16, 80)
    Me.Label168.Name = "Label168"
    Me.Label168.Size = New System.Drawing.Size(16, 16)
    Me.Label168.TabIndex = 138
    Me.Label168.Text = "b)"
    Me.Label168.Visible = False
    '
    'Label169
    '
    Me.Label169.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label169.Location = New System.Drawing.Point(30, 132)
    Me.Label169.Name = "Label169"
    Me.Label169.Size = New System.Drawing.Size(760, 16)
    Me.Label169.TabIndex = 128
    Me.Label169.Text = "Las señales de seguridad deben estar iluminadas al menos al 50% de la iluminancia" & _
        " requerida, al cabo de 5 s, y al 100% al cabo de 60 s."
    '
    'LinkLabel31
    '
    Me.LinkLabel31.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
    Me.LinkLabel31.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LinkLabel31.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
    Me.LinkLabel31.LinkColor = System.Drawing.Color.Black
    Me.LinkLabel31.Location = New System.Drawing.Point(30, 113)
    Me.LinkLabel31.Name = "LinkLabel31"
    Me.LinkLabel31.Size = New System.Drawing.Size(760, 16)
    Me.LinkLabel31.TabIndex = 131
    Me.LinkLabel31.Text = "La relación entre la luminancia Lblanca, y la luminancia Lcolor >10, no será meno" & _
        "r que 5:1 ni mayor que 15:1."
    '
    'LinkLabel32
    '
    Me.LinkLabel32.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
    Me.LinkLabel32.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LinkLabel32.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
    Me.LinkLabel32.LinkColor = System.Drawing.Color.Black
    Me.LinkLabel32.Location = New System.Drawing.Point(30, 80)
    Me.LinkLabel32.Name = "LinkLabel32"
    Me.LinkLabel32.Size = New System.Drawing.Size(760, 30)
    Me.LinkLabel32.TabIndex = 130
    Me.LinkLabel32.Text = "La relación de la luminancia máxima a la mínima dentro del color blanco o de segu" & _
        "ridad no debe ser mayor de 10:1, debiéndose evitar variaciones importantes entre" & _
        " puntos adyacentes."
    '
    'LinkLabel33
    '
    Me.LinkLabel33.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
    Me.LinkLabel33.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LinkLabel33.LinkArea = New System.Windows.Forms.LinkArea(0, 0)
    Me.LinkLabel33.LinkColor = System.Drawing.Color.Black
  End Sub
End Class
