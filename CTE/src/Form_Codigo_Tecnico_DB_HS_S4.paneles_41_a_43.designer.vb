Partial Class Form_Codigo_Tecnico_DB_HS_S4
    Inherits formulario_resx.form_resx

#Region "Código generado por el Diseñador de Windows Forms "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart21()
        Me.Groupb176.Location = New System.Drawing.Point(4, 20)
        Me.Groupb176.Name = "Groupb176"
        Me.Groupb176.Size = New System.Drawing.Size(793, 100)
        Me.Groupb176.TabIndex = 166
        Me.Groupb176.TabStop = False
        Me.Groupb176.Text = Nothing
        Me.Control_advertencia_P40_01.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P40_01.BackColor = System.Drawing.Color.White
        Me.Control_advertencia_P40_01.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia_P40_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P40_01.Location = New System.Drawing.Point(764, 72)
        Me.Control_advertencia_P40_01.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones (apartado 3.3.3 HS4)""."
        Me.Control_advertencia_P40_01.Name = "Control_advertencia_P40_01"
        Me.Control_advertencia_P40_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P40_01.TabIndex = 74
        Me.Control_advertencia_P40_01.Visible = False
        Me.Radio_P40_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Radio_P40_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P40_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P40_01_Si.Checked = True
        Me.Radio_P40_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P40_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P40_01_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P40_01_Si.Name = "Radio_P40_01_Si"
        Me.Radio_P40_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P40_01_Si.TabIndex = 0
        Me.Radio_P40_01_Si.TabStop = True
        Me.Radio_P40_01_Si.Tag = "1"
        Me.Radio_P40_01_Si.Text = "Si"
        Me.Radio_P40_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Radio_P40_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P40_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P40_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P40_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P40_01_No.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P40_01_No.Name = "Radio_P40_01_No"
        Me.Radio_P40_01_No.sAdvertencia = "Control_advertencia_P40_01"
        Me.Radio_P40_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P40_01_No.TabIndex = 1
        Me.Radio_P40_01_No.Tag = "2"
        Me.Radio_P40_01_No.Text = "No"
        Me.Label101.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label101.Location = New System.Drawing.Point(8, 12)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(750, 44)
        Me.Label101.TabIndex = 73
        Me.Label101.Text = "¿En los depósitos cerrados aunque estén en comunicación con la atmósfera, el tubo" & _
        " de alimentación desembocará 40 mm por encima del nivel máximo del agua, o sea p" & _
        "or encima del punto más alto de la boca del aliviadero y este aliviadero tendrá " & _
        "una capacidad suficiente para evacuar un caudal doble del máximo previsto de ent" & _
        "rada de agua? (apartado 3.3.3 HS4)"
        Me.Label107.BackColor = System.Drawing.Color.White
        Me.Label107.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label107.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label107.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label107.ForeColor = System.Drawing.Color.Black
        Me.Label107.Location = New System.Drawing.Point(5, 8)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(807, 40)
        Me.Label107.TabIndex = 128
        Me.Label107.Text = "Diseño (artículo 3). Sección HS 4 Suministro de agua"
        Me.Label107.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Panel_DB_HS4_41.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS4_41.Controls.Add(Me.Groupb177)
        Me.Panel_DB_HS4_41.Controls.Add(Me.Label109)
        Me.Panel_DB_HS4_41.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS4_41.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS4_41.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS4_41.Name = "Panel_DB_HS4_41"
        Me.Panel_DB_HS4_41.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS4_41.TabIndex = 545
        Me.Groupb177.BackColor = System.Drawing.Color.White
        Me.Groupb177.BorderColor = System.Drawing.Color.Black
        Me.Groupb177.Controls.Add(Me.Groupb178)
        Me.Groupb177.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb177.Location = New System.Drawing.Point(4, 60)
        Me.Groupb177.Name = "Groupb177"
        Me.Groupb177.Size = New System.Drawing.Size(809, 456)
        Me.Groupb177.TabIndex = 139
        Me.Groupb177.TabStop = False
        Me.Groupb177.Text = "Protección contra retornos (artículo 3.3)"
        Me.Groupb178.BackColor = System.Drawing.Color.White
        Me.Groupb178.BorderColor = System.Drawing.Color.Black
        Me.Groupb178.Controls.Add(Me.Groupb179)
        Me.Groupb178.Controls.Add(Me.Groupb180)
        Me.Groupb178.Controls.Add(Me.TPanel_P41_02)
        Me.Groupb178.Controls.Add(Me.TPanel_P41_01)
        Me.Groupb178.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb178.Location = New System.Drawing.Point(4, 22)
        Me.Groupb178.Name = "Groupb178"
        Me.Groupb178.Size = New System.Drawing.Size(801, 430)
        Me.Groupb178.TabIndex = 184
        Me.Groupb178.TabStop = False
        Me.Groupb178.Text = "Derivaciones de uso colectivo (artículo 3.3.4)"
        Me.Groupb179.BackColor = System.Drawing.Color.White
        Me.Groupb179.BorderColor = System.Drawing.Color.Black
        Me.Groupb179.Controls.Add(Me.Control_advertencia_P41_01)
        Me.Groupb179.Controls.Add(Me.Radio_P41_01_Si)
        Me.Groupb179.Controls.Add(Me.Radio_P41_01_No)
        Me.Groupb179.Controls.Add(Me.Label102)
        Me.Groupb179.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb179.Location = New System.Drawing.Point(4, 20)
        Me.Groupb179.Name = "Groupb179"
        Me.Groupb179.Size = New System.Drawing.Size(793, 86)
        Me.Groupb179.TabIndex = 166
        Me.Groupb179.TabStop = False
        Me.Groupb179.Text = Nothing
        Me.Control_advertencia_P41_01.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P41_01.BackColor = System.Drawing.Color.White
        Me.Control_advertencia_P41_01.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia_P41_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P41_01.Location = New System.Drawing.Point(764, 58)
        Me.Control_advertencia_P41_01.mensaxe = "ADVERTENCIA: ""Deben cumplirse las condiciones (apartado 3.3.4.1 HS4)""."
        Me.Control_advertencia_P41_01.Name = "Control_advertencia_P41_01"
        Me.Control_advertencia_P41_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P41_01.TabIndex = 74
        Me.Control_advertencia_P41_01.Visible = False
        Me.Radio_P41_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Radio_P41_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P41_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P41_01_Si.Checked = True
        Me.Radio_P41_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P41_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P41_01_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P41_01_Si.Name = "Radio_P41_01_Si"
        Me.Radio_P41_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P41_01_Si.TabIndex = 0
        Me.Radio_P41_01_Si.TabStop = True
        Me.Radio_P41_01_Si.Tag = "1"
        Me.Radio_P41_01_Si.Text = "Si"
        Me.Radio_P41_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Radio_P41_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P41_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P41_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P41_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P41_01_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P41_01_No.Name = "Radio_P41_01_No"
        Me.Radio_P41_01_No.sAdvertencia = "Control_advertencia_P41_01"
        Me.Radio_P41_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P41_01_No.TabIndex = 1
        Me.Radio_P41_01_No.Tag = "2"
        Me.Radio_P41_01_No.Text = "No"
        Me.Label102.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label102.Location = New System.Drawing.Point(8, 12)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(750, 30)
        Me.Label102.TabIndex = 73
        Me.Label102.Text = "¿Los tubos de alimentación que no estén destinados exclusivamente a necesidades d" & _
        "omésticas estarán provistos de un dispositivo antirretorno y una purga de contro" & _
        "l? (apartado 3.3.4.1 HS4)"
        Me.Groupb180.BackColor = System.Drawing.Color.White
        Me.Groupb180.BorderColor = System.Drawing.Color.Black
        Me.Groupb180.Controls.Add(Me.Radio_P41_02_Si)
        Me.Groupb180.Controls.Add(Me.Radio_P41_02_No)
        Me.Groupb180.Controls.Add(Me.Label108)
        Me.Groupb180.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb180.Location = New System.Drawing.Point(4, 102)
        Me.Groupb180.Name = "Groupb180"
        Me.Groupb180.Size = New System.Drawing.Size(380, 100)
        Me.Groupb180.TabIndex = 169
        Me.Groupb180.TabStop = False
        Me.Groupb180.Text = Nothing
        Me.Radio_P41_02_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P41_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P41_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P41_02_Si.Checked = True
        Me.Radio_P41_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P41_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P41_02_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P41_02_Si.Name = "Radio_P41_02_Si"
        Me.Radio_P41_02_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P41_02_Si.sPanel = "TPanel_P41_01"
        Me.Radio_P41_02_Si.TabIndex = 0
        Me.Radio_P41_02_Si.TabStop = True
        Me.Radio_P41_02_Si.Tag = "1"
        Me.Radio_P41_02_Si.Text = "Si"
        Me.Radio_P41_02_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P41_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P41_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P41_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P41_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P41_02_No.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P41_02_No.Name = "Radio_P41_02_No"
        Me.Radio_P41_02_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P41_02_No.sPanel = "TPanel_P41_02"
        Me.Radio_P41_02_No.TabIndex = 1
        Me.Radio_P41_02_No.Tag = "2"
        Me.Radio_P41_02_No.Text = "No"
        Me.Label108.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label108.Location = New System.Drawing.Point(8, 12)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(348, 30)
        Me.Label108.TabIndex = 73
        Me.Label108.Text = "¿Las derivaciones de uso colectivo de los edificios son una instalación única en " & _
        "el edificio? (apartado 3.3.4.2 HS4)"
        Me.TPanel_P41_02.Alto_fijo = CType(91, Short)
        Me.TPanel_P41_02.Ancho_fijo = CType(378, Short)
        Me.TPanel_P41_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P41_02.Controls.Add(Me.Groupb182)
        Me.TPanel_P41_02.DATO10 = Nothing
        Me.TPanel_P41_02.DATO11 = Nothing
        Me.TPanel_P41_02.DATO11a = Nothing
        Me.TPanel_P41_02.DATO12 = Nothing
        Me.TPanel_P41_02.DATO3 = Nothing
        Me.TPanel_P41_02.DATO8 = Nothing
        Me.TPanel_P41_02.DATO9 = Nothing
        Me.TPanel_P41_02.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P41_02.Location = New System.Drawing.Point(418, 110)
        Me.TPanel_P41_02.Name = "TPanel_P41_02"
        Me.TPanel_P41_02.Size = New System.Drawing.Size(378, 91)
        Me.TPanel_P41_02.TabIndex = 180
        Me.TPanel_P41_02.Visible = False
        Me.Groupb182.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb182.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb182.Controls.Add(Me.Label110)
        Me.Groupb182.Controls.Add(Me.Radio_P41_02_No_01_Si)
        Me.Groupb182.Controls.Add(Me.Radio_P41_02_No_01_No)
        Me.Groupb182.Controls.Add(Me.Control_advertencia_P41_02)
        Me.Groupb182.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb182.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb182.Name = "Groupb182"
        Me.Groupb182.Size = New System.Drawing.Size(380, 100)
        Me.Groupb182.TabIndex = 166
        Me.Groupb182.TabStop = False
        Me.Groupb182.Text = Nothing
        Me.Label110.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label110.Location = New System.Drawing.Point(8, 12)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(348, 44)
        Me.Label110.TabIndex = 73
        Me.Label110.Text = "¿Las derivaciones de uso colectivo de los edificios se conectan directamente a la" & _
        " red pública de distribución? (apartado 3.3.4.2 HS4)"
        Me.Radio_P41_02_No_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P41_02_No_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P41_02_No_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P41_02_No_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P41_02_No_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P41_02_No_01_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P41_02_No_01_Si.Name = "Radio_P41_02_No_01_Si"
        Me.Radio_P41_02_No_01_Si.sAdvertencia = "Control_advertencia_P41_02"
        Me.Radio_P41_02_No_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P41_02_No_01_Si.TabIndex = 0
        Me.Radio_P41_02_No_01_Si.Tag = "1"
        Me.Radio_P41_02_No_01_Si.Text = "Si"
        Me.Radio_P41_02_No_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P41_02_No_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P41_02_No_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P41_02_No_01_No.Checked = True
        Me.Radio_P41_02_No_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P41_02_No_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P41_02_No_01_No.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P41_02_No_01_No.Name = "Radio_P41_02_No_01_No"
        Me.Radio_P41_02_No_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P41_02_No_01_No.TabIndex = 1
        Me.Radio_P41_02_No_01_No.TabStop = True
        Me.Radio_P41_02_No_01_No.Tag = "2"
        Me.Radio_P41_02_No_01_No.Text = "No"
        Me.Control_advertencia_P41_02.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P41_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P41_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P41_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P41_02.Location = New System.Drawing.Point(351, 72)
        Me.Control_advertencia_P41_02.mensaxe = "ADVERTENCIA: ""Las derivaciones de uso colectivo de los edificios no pueden conec" & _
        "tarse directamente a la red pública de distribución, salvo que fuera una instala" & _
        "ción única en el edificio. (apartado 3.3.4.2 HS4)""."
        Me.Control_advertencia_P41_02.Name = "Control_advertencia_P41_02"
        Me.Control_advertencia_P41_02.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P41_02.TabIndex = 74
        Me.Control_advertencia_P41_02.Visible = False
        Me.TPanel_P41_01.Alto_fijo = CType(91, Short)
        Me.TPanel_P41_01.Ancho_fijo = CType(378, Short)
        Me.TPanel_P41_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P41_01.Controls.Add(Me.Groupb181)
        Me.TPanel_P41_01.DATO10 = Nothing
        Me.TPanel_P41_01.DATO11 = Nothing
        Me.TPanel_P41_01.DATO11a = Nothing
        Me.TPanel_P41_01.DATO12 = Nothing
        Me.TPanel_P41_01.DATO3 = Nothing
        Me.TPanel_P41_01.DATO8 = Nothing
        Me.TPanel_P41_01.DATO9 = Nothing
        Me.TPanel_P41_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P41_01.Location = New System.Drawing.Point(418, 110)
        Me.TPanel_P41_01.Name = "TPanel_P41_01"
        Me.TPanel_P41_01.Size = New System.Drawing.Size(378, 91)
        Me.TPanel_P41_01.TabIndex = 179
        Me.Groupb181.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb181.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb181.Controls.Add(Me.Label106)
        Me.Groupb181.Controls.Add(Me.Radio_P41_02_Si_01_Si)
        Me.Groupb181.Controls.Add(Me.Radio_P41_02_Si_01_No)
        Me.Groupb181.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb181.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb181.Name = "Groupb181"
        Me.Groupb181.Size = New System.Drawing.Size(380, 100)
        Me.Groupb181.TabIndex = 166
        Me.Groupb181.TabStop = False
        Me.Groupb181.Text = Nothing
        Me.Label106.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label106.Location = New System.Drawing.Point(8, 12)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(348, 44)
        Me.Label106.TabIndex = 73
        Me.Label106.Text = "¿Las derivaciones de uso colectivo de los edificios se conectan directamente a la" & _
        " red pública de distribución? (apartado 3.3.4.2 HS4)"
        Me.Radio_P41_02_Si_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P41_02_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P41_02_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P41_02_Si_01_Si.Checked = True
        Me.Radio_P41_02_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P41_02_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P41_02_Si_01_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P41_02_Si_01_Si.Name = "Radio_P41_02_Si_01_Si"
        Me.Radio_P41_02_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P41_02_Si_01_Si.TabIndex = 0
        Me.Radio_P41_02_Si_01_Si.TabStop = True
        Me.Radio_P41_02_Si_01_Si.Tag = "1"
        Me.Radio_P41_02_Si_01_Si.Text = "Si"
        Me.Radio_P41_02_Si_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P41_02_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P41_02_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P41_02_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P41_02_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P41_02_Si_01_No.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P41_02_Si_01_No.Name = "Radio_P41_02_Si_01_No"
        Me.Radio_P41_02_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P41_02_Si_01_No.TabIndex = 1
        Me.Radio_P41_02_Si_01_No.Tag = "2"
        Me.Radio_P41_02_Si_01_No.Text = "No"
        Me.Label109.BackColor = System.Drawing.Color.White
        Me.Label109.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label109.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label109.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label109.ForeColor = System.Drawing.Color.Black
        Me.Label109.Location = New System.Drawing.Point(5, 8)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(807, 40)
        Me.Label109.TabIndex = 128
        Me.Label109.Text = "Diseño (artículo 3). Sección HS 4 Suministro de agua"
        Me.Label109.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Panel_DB_HS4_42.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS4_42.Controls.Add(Me.Groupb183)
        Me.Panel_DB_HS4_42.Controls.Add(Me.Label114)
        Me.Panel_DB_HS4_42.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS4_42.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS4_42.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS4_42.Name = "Panel_DB_HS4_42"
        Me.Panel_DB_HS4_42.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS4_42.TabIndex = 546
        Me.Groupb183.BackColor = System.Drawing.Color.White
        Me.Groupb183.BorderColor = System.Drawing.Color.Black
        Me.Groupb183.Controls.Add(Me.Groupb184)
        Me.Groupb183.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb183.Location = New System.Drawing.Point(4, 60)
        Me.Groupb183.Name = "Groupb183"
        Me.Groupb183.Size = New System.Drawing.Size(809, 456)
        Me.Groupb183.TabIndex = 139
        Me.Groupb183.TabStop = False
        Me.Groupb183.Text = "Protección contra retornos (artículo 3.3)"
        Me.Groupb184.BackColor = System.Drawing.Color.White
        Me.Groupb184.BorderColor = System.Drawing.Color.Black
        Me.Groupb184.Controls.Add(Me.Groupb185)
        Me.Groupb184.Controls.Add(Me.Groupb186)
        Me.Groupb184.Controls.Add(Me.TPanel_P42_01)
        Me.Groupb184.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb184.Location = New System.Drawing.Point(4, 22)
        Me.Groupb184.Name = "Groupb184"
        Me.Groupb184.Size = New System.Drawing.Size(801, 430)
        Me.Groupb184.TabIndex = 184
        Me.Groupb184.TabStop = False
        Me.Groupb184.Text = "Conexión de calderas (artículo 3.3.5)"
        Me.Groupb185.BackColor = System.Drawing.Color.White
        Me.Groupb185.BorderColor = System.Drawing.Color.Black
        Me.Groupb185.Controls.Add(Me.Control_advertencia_P42_01)
        Me.Groupb185.Controls.Add(Me.Radio_P42_01_Si)
        Me.Groupb185.Controls.Add(Me.Radio_P42_01_No)
        Me.Groupb185.Controls.Add(Me.Label111)
        Me.Groupb185.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb185.Location = New System.Drawing.Point(4, 20)
        Me.Groupb185.Name = "Groupb185"
        Me.Groupb185.Size = New System.Drawing.Size(793, 86)
        Me.Groupb185.TabIndex = 166
        Me.Groupb185.TabStop = False
        Me.Groupb185.Text = Nothing
        Me.Control_advertencia_P42_01.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P42_01.BackColor = System.Drawing.Color.White
        Me.Control_advertencia_P42_01.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia_P42_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P42_01.Location = New System.Drawing.Point(764, 58)
        Me.Control_advertencia_P42_01.mensaxe = "ADVERTENCIA: ""(apartado 3.3.5 HS4)""."
        Me.Control_advertencia_P42_01.Name = "Control_advertencia_P42_01"
        Me.Control_advertencia_P42_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P42_01.TabIndex = 74
        Me.Control_advertencia_P42_01.Visible = False
        Me.Radio_P42_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Radio_P42_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P42_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P42_01_Si.Checked = True
        Me.Radio_P42_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P42_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P42_01_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P42_01_Si.Name = "Radio_P42_01_Si"
        Me.Radio_P42_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P42_01_Si.TabIndex = 0
        Me.Radio_P42_01_Si.TabStop = True
        Me.Radio_P42_01_Si.Tag = "1"
        Me.Radio_P42_01_Si.Text = "Si"
        Me.Radio_P42_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Radio_P42_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P42_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P42_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P42_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P42_01_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P42_01_No.Name = "Radio_P42_01_No"
        Me.Radio_P42_01_No.sAdvertencia = "Control_advertencia_P42_01"
        Me.Radio_P42_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P42_01_No.TabIndex = 1
        Me.Radio_P42_01_No.Tag = "2"
        Me.Radio_P42_01_No.Text = "No"
        Me.Label111.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label111.Location = New System.Drawing.Point(8, 12)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(750, 30)
        Me.Label111.TabIndex = 73
        Me.Label111.Text = "¿Cualquier dispositivo o aparato de alimentación que se utilice partirá de un dep" & _
        "ósito y  no se empalmarán directamente a la red pública de distribución? (aparta" & _
        "do 3.3.5 HS4)"
        Me.Groupb186.BackColor = System.Drawing.Color.White
        Me.Groupb186.BorderColor = System.Drawing.Color.Black
        Me.Groupb186.Controls.Add(Me.Radio_P42_02_Si)
        Me.Groupb186.Controls.Add(Me.Radio_P42_02_No)
        Me.Groupb186.Controls.Add(Me.Label113)
        Me.Groupb186.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb186.Location = New System.Drawing.Point(4, 102)
        Me.Groupb186.Name = "Groupb186"
        Me.Groupb186.Size = New System.Drawing.Size(380, 86)
        Me.Groupb186.TabIndex = 169
        Me.Groupb186.TabStop = False
        Me.Groupb186.Text = Nothing
        Me.Radio_P42_02_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P42_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P42_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P42_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P42_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P42_02_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P42_02_Si.Name = "Radio_P42_02_Si"
        Me.Radio_P42_02_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P42_02_Si.sPanel = "TPanel_P42_01"
        Me.Radio_P42_02_Si.TabIndex = 0
        Me.Radio_P42_02_Si.Tag = "1"
        Me.Radio_P42_02_Si.Text = "Si"
        Me.Radio_P42_02_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P42_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P42_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P42_02_No.Checked = True
        Me.Radio_P42_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P42_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P42_02_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P42_02_No.Name = "Radio_P42_02_No"
        Me.Radio_P42_02_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P42_02_No.TabIndex = 1
        Me.Radio_P42_02_No.TabStop = True
        Me.Radio_P42_02_No.Tag = "2"
        Me.Radio_P42_02_No.Text = "No"
        Me.Label113.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label113.Location = New System.Drawing.Point(8, 12)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(342, 30)
        Me.Label113.TabIndex = 73
        Me.Label113.Text = "¿Existen calderas de vapor o de agua caliente con sobrepresión? (apartado 3.3.5 H" & _
        "S4)"
        Me.TPanel_P42_01.Alto_fijo = CType(77, Short)
        Me.TPanel_P42_01.Ancho_fijo = CType(378, Short)
        Me.TPanel_P42_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P42_01.Controls.Add(Me.Groupb187)
        Me.TPanel_P42_01.DATO10 = Nothing
        Me.TPanel_P42_01.DATO11 = Nothing
        Me.TPanel_P42_01.DATO11a = Nothing
        Me.TPanel_P42_01.DATO12 = Nothing
        Me.TPanel_P42_01.DATO3 = Nothing
        Me.TPanel_P42_01.DATO8 = Nothing
        Me.TPanel_P42_01.DATO9 = Nothing
        Me.TPanel_P42_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P42_01.Location = New System.Drawing.Point(418, 110)
        Me.TPanel_P42_01.Name = "TPanel_P42_01"
        Me.TPanel_P42_01.Size = New System.Drawing.Size(378, 77)
        Me.TPanel_P42_01.TabIndex = 179
        Me.TPanel_P42_01.Visible = False
        Me.Groupb187.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb187.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb187.Controls.Add(Me.Label112)
        Me.Groupb187.Controls.Add(Me.Radio_P42_02_Si_01_Si)
        Me.Groupb187.Controls.Add(Me.Radio_P42_02_Si_01_No)
        Me.Groupb187.Controls.Add(Me.Control_advertencia_P42_02)
        Me.Groupb187.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb187.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb187.Name = "Groupb187"
        Me.Groupb187.Size = New System.Drawing.Size(380, 86)
        Me.Groupb187.TabIndex = 166
        Me.Groupb187.TabStop = False
        Me.Groupb187.Text = Nothing
        Me.Label112.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label112.Location = New System.Drawing.Point(8, 12)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(348, 30)
        Me.Label112.TabIndex = 73
        Me.Label112.Text = "¿Las calderas se empalmarán directamente a la red pública de distribución? (apart" & _
        "ado 3.3.5 HS4)"
        Me.Radio_P42_02_Si_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P42_02_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P42_02_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P42_02_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P42_02_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P42_02_Si_01_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P42_02_Si_01_Si.Name = "Radio_P42_02_Si_01_Si"
        Me.Radio_P42_02_Si_01_Si.sAdvertencia = "Control_advertencia_P42_02"
        Me.Radio_P42_02_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P42_02_Si_01_Si.TabIndex = 0
        Me.Radio_P42_02_Si_01_Si.Tag = "1"
        Me.Radio_P42_02_Si_01_Si.Text = "Si"
        Me.Radio_P42_02_Si_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P42_02_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P42_02_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P42_02_Si_01_No.Checked = True
        Me.Radio_P42_02_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P42_02_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P42_02_Si_01_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P42_02_Si_01_No.Name = "Radio_P42_02_Si_01_No"
        Me.Radio_P42_02_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P42_02_Si_01_No.TabIndex = 1
        Me.Radio_P42_02_Si_01_No.TabStop = True
        Me.Radio_P42_02_Si_01_No.Tag = "2"
        Me.Radio_P42_02_Si_01_No.Text = "No"
        Me.Control_advertencia_P42_02.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P42_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P42_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P42_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P42_02.Location = New System.Drawing.Point(351, 58)
        Me.Control_advertencia_P42_02.mensaxe = "ADVERTENCIA: ""Las calderas de vapor o de agua caliente con sobrepresión no se emp" & _
        "almarán directamente a la red pública de distribución (apartado 3.3.5 HS4)""."
        Me.Control_advertencia_P42_02.Name = "Control_advertencia_P42_02"
        Me.Control_advertencia_P42_02.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P42_02.TabIndex = 74
        Me.Control_advertencia_P42_02.Visible = False
        Me.Label114.BackColor = System.Drawing.Color.White
        Me.Label114.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label114.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label114.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label114.ForeColor = System.Drawing.Color.Black
        Me.Label114.Location = New System.Drawing.Point(5, 8)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(807, 40)
        Me.Label114.TabIndex = 128
        Me.Label114.Text = "Diseño (artículo 3). Sección HS 4 Suministro de agua"
        Me.Label114.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Panel_DB_HS4_43.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS4_43.Controls.Add(Me.Groupb188)
        Me.Panel_DB_HS4_43.Controls.Add(Me.Label118)
        Me.Panel_DB_HS4_43.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS4_43.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS4_43.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS4_43.Name = "Panel_DB_HS4_43"
        Me.Panel_DB_HS4_43.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS4_43.TabIndex = 547
        Me.Groupb188.BackColor = System.Drawing.Color.White
        Me.Groupb188.BorderColor = System.Drawing.Color.Black
        Me.Groupb188.Controls.Add(Me.Groupb189)
    End Sub

#End Region

End Class
