Partial Class Form_Codigo_Tecnico_DB_HS_S4
    Inherits formulario_resx.form_resx

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart25()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form_Codigo_Tecnico_DB_HS_S4))
        '
        'Radio_P48_03_No
        '
        Me.Radio_P48_03_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P48_03_No.Location = New System.Drawing.Point(16, 48)
        Me.Radio_P48_03_No.Name = "Radio_P48_03_No"
        Me.Radio_P48_03_No.sAdvertencia = "Control_advertencia_P48_03"
        Me.Radio_P48_03_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P48_03_No.TabIndex = 1
        Me.Radio_P48_03_No.Tag = "2"
        Me.Radio_P48_03_No.Text = "No"
        '
        'Label146
        '
        Me.Label146.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label146.Location = New System.Drawing.Point(8, 12)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(750, 16)
        Me.Label146.TabIndex = 73
        Me.Label146.Text = "¿El dimensionado de las redes de ACS se ha hecho atendiendo a lo indicado en el p" &
    "unto 4.4 del HS4?"
        '
        'Control_informacion_P48_03
        '
        Me.Control_informacion_P48_03.BackColor = System.Drawing.Color.White
        Me.Control_informacion_P48_03.CorDeFondo = System.Drawing.Color.White
        Me.Control_informacion_P48_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P48_03.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Control_informacion_P48_03.Location = New System.Drawing.Point(762, 12)
        Me.Control_informacion_P48_03.Name = "Control_informacion_P48_03"
        Me.Control_informacion_P48_03.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P48_03.TabIndex = 75
        '
        'Groupb222
        '
        Me.Groupb222.BackColor = System.Drawing.Color.White
        Me.Groupb222.BorderColor = System.Drawing.Color.Black
        Me.Groupb222.Controls.Add(Me.Groupb221)
        Me.Groupb222.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb222.Location = New System.Drawing.Point(4, 168)
        Me.Groupb222.Name = "Groupb222"
        Me.Groupb222.Size = New System.Drawing.Size(809, 114)
        Me.Groupb222.TabIndex = 140
        Me.Groupb222.TabStop = False
        Me.Groupb222.Text = "Dimensionado de las derivaciones a cuartos húmedos y ramales de enlace (artículo 4" &
    ".3)"
        '
        'Groupb221
        '
        Me.Groupb221.BackColor = System.Drawing.Color.White
        Me.Groupb221.BorderColor = System.Drawing.Color.Black
        Me.Groupb221.Controls.Add(Me.Control_informacion_P48_02)
        Me.Groupb221.Controls.Add(Me.Control_advertencia_P48_02)
        Me.Groupb221.Controls.Add(Me.Radio_P48_02_Si)
        Me.Groupb221.Controls.Add(Me.Radio_P48_02_No)
        Me.Groupb221.Controls.Add(Me.Label144)
        Me.Groupb221.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb221.Location = New System.Drawing.Point(8, 20)
        Me.Groupb221.Name = "Groupb221"
        Me.Groupb221.Size = New System.Drawing.Size(793, 86)
        Me.Groupb221.TabIndex = 167
        Me.Groupb221.TabStop = False
        Me.Groupb221.Text = Nothing
        '
        'Control_informacion_P48_02
        '
        Me.Control_informacion_P48_02.BackColor = System.Drawing.Color.White
        Me.Control_informacion_P48_02.CorDeFondo = System.Drawing.Color.White
        Me.Control_informacion_P48_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P48_02.Location = New System.Drawing.Point(762, 12)
        Me.Control_informacion_P48_02.Name = "Control_informacion_P48_02"
        Me.Control_informacion_P48_02.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P48_02.TabIndex = 75
        '
        'Control_advertencia_P48_02
        '
        Me.Control_advertencia_P48_02.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P48_02.BackColor = System.Drawing.Color.White
        Me.Control_advertencia_P48_02.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia_P48_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P48_02.Location = New System.Drawing.Point(764, 58)
        Me.Control_advertencia_P48_02.mensaxe = "ADVERTENCIA: ""Deben seguirse las indicaciones del punto 4.3""."
        Me.Control_advertencia_P48_02.Name = "Control_advertencia_P48_02"
        Me.Control_advertencia_P48_02.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P48_02.TabIndex = 74
        Me.Control_advertencia_P48_02.Visible = False
        '
        'Radio_P48_02_Si
        '
        Me.Radio_P48_02_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Radio_P48_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P48_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P48_02_Si.Checked = True
        Me.Radio_P48_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P48_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P48_02_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P48_02_Si.Name = "Radio_P48_02_Si"
        Me.Radio_P48_02_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P48_02_Si.TabIndex = 0
        Me.Radio_P48_02_Si.TabStop = True
        Me.Radio_P48_02_Si.Tag = "1"
        Me.Radio_P48_02_Si.Text = "Si"
        '
        'Radio_P48_02_No
        '
        Me.Radio_P48_02_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Radio_P48_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P48_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P48_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P48_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P48_02_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P48_02_No.Name = "Radio_P48_02_No"
        Me.Radio_P48_02_No.sAdvertencia = "Control_advertencia_P48_02"
        Me.Radio_P48_02_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P48_02_No.TabIndex = 1
        Me.Radio_P48_02_No.Tag = "2"
        Me.Radio_P48_02_No.Text = "No"
        '
        'Label144
        '
        Me.Label144.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label144.Location = New System.Drawing.Point(8, 12)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(750, 30)
        Me.Label144.TabIndex = 73
        Me.Label144.Text = "¿El dimensionado de las derivaciones a cuartos húmedos y ramales de enlace se ha " &
    "hecho atendiendo a lo indicado en el punto 4.3 del HS4? "
        '
        'Groupb219
        '
        Me.Groupb219.BackColor = System.Drawing.Color.White
        Me.Groupb219.BorderColor = System.Drawing.Color.Black
        Me.Groupb219.Controls.Add(Me.Groupb220)
        Me.Groupb219.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb219.Location = New System.Drawing.Point(4, 60)
        Me.Groupb219.Name = "Groupb219"
        Me.Groupb219.Size = New System.Drawing.Size(809, 100)
        Me.Groupb219.TabIndex = 139
        Me.Groupb219.TabStop = False
        Me.Groupb219.Text = "Dimensionado de las redes de distribución (artículo 4.2)"
        '
        'Groupb220
        '
        Me.Groupb220.BackColor = System.Drawing.Color.White
        Me.Groupb220.BorderColor = System.Drawing.Color.Black
        Me.Groupb220.Controls.Add(Me.Control_informacion_P48_01)
        Me.Groupb220.Controls.Add(Me.Control_advertencia_P48_01)
        Me.Groupb220.Controls.Add(Me.Radio_P48_01_Si)
        Me.Groupb220.Controls.Add(Me.Radio_P48_01_No)
        Me.Groupb220.Controls.Add(Me.Label143)
        Me.Groupb220.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb220.Location = New System.Drawing.Point(8, 20)
        Me.Groupb220.Name = "Groupb220"
        Me.Groupb220.Size = New System.Drawing.Size(793, 72)
        Me.Groupb220.TabIndex = 166
        Me.Groupb220.TabStop = False
        Me.Groupb220.Text = Nothing
        '
        'Control_informacion_P48_01
        '
        Me.Control_informacion_P48_01.BackColor = System.Drawing.Color.White
        Me.Control_informacion_P48_01.CorDeFondo = System.Drawing.Color.White
        Me.Control_informacion_P48_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_informacion_P48_01.Location = New System.Drawing.Point(762, 12)
        Me.Control_informacion_P48_01.Name = "Control_informacion_P48_01"
        Me.Control_informacion_P48_01.Size = New System.Drawing.Size(26, 26)
        Me.Control_informacion_P48_01.TabIndex = 75
        '
        'Control_advertencia_P48_01
        '
        Me.Control_advertencia_P48_01.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P48_01.BackColor = System.Drawing.Color.White
        Me.Control_advertencia_P48_01.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia_P48_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P48_01.Location = New System.Drawing.Point(764, 44)
        Me.Control_advertencia_P48_01.mensaxe = "ADVERTENCIA: ""Deben seguirse las indicaciones del punto 4.2""."
        Me.Control_advertencia_P48_01.Name = "Control_advertencia_P48_01"
        Me.Control_advertencia_P48_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P48_01.TabIndex = 74
        Me.Control_advertencia_P48_01.Visible = False
        '
        'Radio_P48_01_Si
        '
        Me.Radio_P48_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Radio_P48_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P48_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P48_01_Si.Checked = True
        Me.Radio_P48_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P48_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P48_01_Si.Location = New System.Drawing.Point(16, 32)
        Me.Radio_P48_01_Si.Name = "Radio_P48_01_Si"
        Me.Radio_P48_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P48_01_Si.TabIndex = 0
        Me.Radio_P48_01_Si.TabStop = True
        Me.Radio_P48_01_Si.Tag = "1"
        Me.Radio_P48_01_Si.Text = "Si"
        '
        'Radio_P48_01_No
        '
        Me.Radio_P48_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Radio_P48_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P48_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P48_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P48_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P48_01_No.Location = New System.Drawing.Point(16, 48)
        Me.Radio_P48_01_No.Name = "Radio_P48_01_No"
        Me.Radio_P48_01_No.sAdvertencia = "Control_advertencia_P48_01"
        Me.Radio_P48_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P48_01_No.TabIndex = 1
        Me.Radio_P48_01_No.Tag = "2"
        Me.Radio_P48_01_No.Text = "No"
        '
        'Label143
        '
        Me.Label143.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label143.Location = New System.Drawing.Point(8, 12)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(750, 16)
        Me.Label143.TabIndex = 73
        Me.Label143.Text = "¿El dimensionado de las redes de distribución se ha hecho atendiendo a lo indicad" &
    "o en el punto 4.2 del HS4? "
        '
        'Label149
        '
        Me.Label149.BackColor = System.Drawing.Color.White
        Me.Label149.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label149.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label149.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label149.ForeColor = System.Drawing.Color.Black
        Me.Label149.Location = New System.Drawing.Point(5, 8)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(807, 40)
        Me.Label149.TabIndex = 128
        Me.Label149.Text = "Dimensionado (artículo 4). Sección HS 4 Suministro de agua"
        Me.Label149.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel_DB_HS4_49
        '
        Me.Panel_DB_HS4_49.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS4_49.Controls.Add(Me.Groupb227)
        Me.Panel_DB_HS4_49.Controls.Add(Me.Label151)
        Me.Panel_DB_HS4_49.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS4_49.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS4_49.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS4_49.Name = "Panel_DB_HS4_49"
        Me.Panel_DB_HS4_49.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS4_49.TabIndex = 553
        '
        'Groupb227
        '
        Me.Groupb227.BackColor = System.Drawing.Color.White
        Me.Groupb227.BorderColor = System.Drawing.Color.Black
        Me.Groupb227.Controls.Add(Me.Groupb228)
        Me.Groupb227.Controls.Add(Me.Groupb229)
        Me.Groupb227.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb227.Location = New System.Drawing.Point(4, 60)
        Me.Groupb227.Name = "Groupb227"
        Me.Groupb227.Size = New System.Drawing.Size(809, 456)
        Me.Groupb227.TabIndex = 139
        Me.Groupb227.TabStop = False
        Me.Groupb227.Text = "Ejecución (artículo 5.1)"
        '
        'Groupb228
        '
        Me.Groupb228.BackColor = System.Drawing.Color.White
        Me.Groupb228.BorderColor = System.Drawing.Color.Black
        Me.Groupb228.Controls.Add(Me.Control_advertencia_P49_01)
        Me.Groupb228.Controls.Add(Me.Radio_P49_01_Si)
        Me.Groupb228.Controls.Add(Me.Radio_P49_01_No)
        Me.Groupb228.Controls.Add(Me.Label147)
        Me.Groupb228.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb228.Location = New System.Drawing.Point(8, 30)
        Me.Groupb228.Name = "Groupb228"
        Me.Groupb228.Size = New System.Drawing.Size(793, 86)
        Me.Groupb228.TabIndex = 166
        Me.Groupb228.TabStop = False
        Me.Groupb228.Text = Nothing
        '
        'Control_advertencia_P49_01
        '
        Me.Control_advertencia_P49_01.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P49_01.BackColor = System.Drawing.Color.White
        Me.Control_advertencia_P49_01.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia_P49_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P49_01.Location = New System.Drawing.Point(764, 58)
        Me.Control_advertencia_P49_01.mensaxe = "ADVERTENCIA: ""Deben seguirse las indicaciones del punto 5.1.1""."
        Me.Control_advertencia_P49_01.Name = "Control_advertencia_P49_01"
        Me.Control_advertencia_P49_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P49_01.TabIndex = 74
        Me.Control_advertencia_P49_01.Visible = False
        '
        'Radio_P49_01_Si
        '
        Me.Radio_P49_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Radio_P49_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P49_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P49_01_Si.Checked = True
        Me.Radio_P49_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P49_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P49_01_Si.Location = New System.Drawing.Point(16, 46)
        Me.Radio_P49_01_Si.Name = "Radio_P49_01_Si"
        Me.Radio_P49_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P49_01_Si.TabIndex = 0
        Me.Radio_P49_01_Si.TabStop = True
        Me.Radio_P49_01_Si.Tag = "1"
        Me.Radio_P49_01_Si.Text = "Si"
        '
        'Radio_P49_01_No
        '
        Me.Radio_P49_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Radio_P49_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P49_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P49_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P49_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P49_01_No.Location = New System.Drawing.Point(16, 62)
        Me.Radio_P49_01_No.Name = "Radio_P49_01_No"
        Me.Radio_P49_01_No.sAdvertencia = "Control_advertencia_P49_01"
        Me.Radio_P49_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P49_01_No.TabIndex = 1
        Me.Radio_P49_01_No.Tag = "2"
        Me.Radio_P49_01_No.Text = "No"
        '
        'Label147
        '
        Me.Label147.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label147.Location = New System.Drawing.Point(8, 12)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(750, 30)
        Me.Label147.TabIndex = 73
        Me.Label147.Text = "¿La instalación de suministro de agua se ejecutará con sujeción al proyecto, a la" &
    " legislación aplicable, a las normas de la buena construcción y a las instruccio" &
    "nes del director de obra y del director de la ejecución de la obra?  (apartado 5" &
    ".1.1 HS4)"
        '
        'Groupb229
        '
        Me.Groupb229.BackColor = System.Drawing.Color.White
        Me.Groupb229.BorderColor = System.Drawing.Color.Black
        Me.Groupb229.Controls.Add(Me.Lbl_Axuda_P49_01)
        Me.Groupb229.Controls.Add(Me.Control_advertencia_P49_02)
        Me.Groupb229.Controls.Add(Me.Radio_P49_02_Si)
        Me.Groupb229.Controls.Add(Me.Radio_P49_02_No)
        Me.Groupb229.Controls.Add(Me.Label148)
        Me.Groupb229.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb229.Location = New System.Drawing.Point(8, 112)
        Me.Groupb229.Name = "Groupb229"
        Me.Groupb229.Size = New System.Drawing.Size(793, 100)
        Me.Groupb229.TabIndex = 167
        Me.Groupb229.TabStop = False
        Me.Groupb229.Text = Nothing
        '
        'Lbl_Axuda_P49_01
        '
        Me.Lbl_Axuda_P49_01.BackColor = System.Drawing.Color.Transparent
        Me.Lbl_Axuda_P49_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Lbl_Axuda_P49_01.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Axuda_P49_01.ForeColor = System.Drawing.Color.White
        Me.Lbl_Axuda_P49_01.Image = CType(resources.GetObject("Lbl_Axuda_P49_01.Image"), System.Drawing.Image)
        Me.Lbl_Axuda_P49_01.Location = New System.Drawing.Point(764, 12)
        Me.Lbl_Axuda_P49_01.Name = "Lbl_Axuda_P49_01"
        Me.Lbl_Axuda_P49_01.Size = New System.Drawing.Size(26, 26)
        Me.Lbl_Axuda_P49_01.TabIndex = 349
        Me.Lbl_Axuda_P49_01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Control_advertencia_P49_02
        '
        Me.Control_advertencia_P49_02.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P49_02.BackColor = System.Drawing.Color.White
        Me.Control_advertencia_P49_02.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia_P49_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P49_02.Location = New System.Drawing.Point(764, 72)
        Me.Control_advertencia_P49_02.mensaxe = "ADVERTENCIA: ""Deben seguirse las indicaciones del apartado 5.1.1 HS4""."
        Me.Control_advertencia_P49_02.Name = "Control_advertencia_P49_02"
        Me.Control_advertencia_P49_02.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P49_02.TabIndex = 74
        Me.Control_advertencia_P49_02.Visible = False
        '
        'Radio_P49_02_Si
        '
        Me.Radio_P49_02_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Radio_P49_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P49_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P49_02_Si.Checked = True
        Me.Radio_P49_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P49_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P49_02_Si.Location = New System.Drawing.Point(16, 60)
        Me.Radio_P49_02_Si.Name = "Radio_P49_02_Si"
        Me.Radio_P49_02_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P49_02_Si.TabIndex = 0
        Me.Radio_P49_02_Si.TabStop = True
        Me.Radio_P49_02_Si.Tag = "1"
        Me.Radio_P49_02_Si.Text = "Si"
        '
        'Radio_P49_02_No
        '
        Me.Radio_P49_02_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Radio_P49_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P49_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P49_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P49_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P49_02_No.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P49_02_No.Name = "Radio_P49_02_No"
        Me.Radio_P49_02_No.sAdvertencia = "Control_advertencia_P49_02"
        Me.Radio_P49_02_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P49_02_No.TabIndex = 1
        Me.Radio_P49_02_No.Tag = "2"
        Me.Radio_P49_02_No.Text = "No"
        '
        'Label148
        '
        Me.Label148.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label148.Location = New System.Drawing.Point(8, 12)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(750, 44)
        Me.Label148.TabIndex = 73
        Me.Label148.Text = "¿Durante la ejecución e instalación de los materiales, accesorios y productos de " &
    "construcción en la instalación interior, se utilizarán técnicas apropiadas para " &
    "no empeorar el agua suministrada y en ningún caso incumplir los valores paramétr" &
    "icos establecidos en el Anexo I del Real Decreto 140/2003?  (apartado 5.1.2 HS4)"
        '
        'Label151
        '
        Me.Label151.BackColor = System.Drawing.Color.White
        Me.Label151.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label151.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label151.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label151.ForeColor = System.Drawing.Color.Black
        Me.Label151.Location = New System.Drawing.Point(5, 8)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(807, 40)
        Me.Label151.TabIndex = 128
        Me.Label151.Text = "Construcción (artículo 5). Sección HS 4 Suministro de agua"
        Me.Label151.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel_DB_HS4_50
        '
        Me.Panel_DB_HS4_50.BackColor = System.Drawing.Color.White
        Me.Panel_DB_HS4_50.Controls.Add(Me.Groupb230)
        Me.Panel_DB_HS4_50.Controls.Add(Me.Label155)
        Me.Panel_DB_HS4_50.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel_DB_HS4_50.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Panel_DB_HS4_50.Location = New System.Drawing.Point(8, 32)
        Me.Panel_DB_HS4_50.Name = "Panel_DB_HS4_50"
        Me.Panel_DB_HS4_50.Size = New System.Drawing.Size(817, 520)
        Me.Panel_DB_HS4_50.TabIndex = 554
        '
        'Groupb230
        '
        Me.Groupb230.BackColor = System.Drawing.Color.White
        Me.Groupb230.BorderColor = System.Drawing.Color.Black
        Me.Groupb230.Controls.Add(Me.Groupb231)
        Me.Groupb230.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb230.Location = New System.Drawing.Point(4, 60)
        Me.Groupb230.Name = "Groupb230"
        Me.Groupb230.Size = New System.Drawing.Size(809, 456)
        Me.Groupb230.TabIndex = 139
        Me.Groupb230.TabStop = False
        Me.Groupb230.Text = "Ejecución (artículo 5.1)"
        '
        'Groupb231
        '
        Me.Groupb231.BackColor = System.Drawing.Color.White
        Me.Groupb231.BorderColor = System.Drawing.Color.Black
        Me.Groupb231.Controls.Add(Me.Groupb232)
        Me.Groupb231.Controls.Add(Me.Groupb233)
        Me.Groupb231.Controls.Add(Me.TPanel_P50_01)
        Me.Groupb231.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb231.Location = New System.Drawing.Point(4, 22)
        Me.Groupb231.Name = "Groupb231"
        Me.Groupb231.Size = New System.Drawing.Size(801, 430)
        Me.Groupb231.TabIndex = 184
        Me.Groupb231.TabStop = False
        Me.Groupb231.Text = "Ejecución de las redes de tuberías (artículo 5.1.1) (5.1.1.1 Condiciones generale" &
    "s)"
        '
        'Groupb232
        '
        Me.Groupb232.BackColor = System.Drawing.Color.White
        Me.Groupb232.BorderColor = System.Drawing.Color.Black
        Me.Groupb232.Controls.Add(Me.Control_advertencia_P50_01)
        Me.Groupb232.Controls.Add(Me.Radio_P50_01_Si)
        Me.Groupb232.Controls.Add(Me.Radio_P50_01_No)
        Me.Groupb232.Controls.Add(Me.Label150)
        Me.Groupb232.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb232.Location = New System.Drawing.Point(4, 20)
        Me.Groupb232.Name = "Groupb232"
        Me.Groupb232.Size = New System.Drawing.Size(793, 116)
        Me.Groupb232.TabIndex = 166
        Me.Groupb232.TabStop = False
        Me.Groupb232.Text = Nothing
        '
        'Control_advertencia_P50_01
        '
        Me.Control_advertencia_P50_01.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P50_01.BackColor = System.Drawing.Color.White
        Me.Control_advertencia_P50_01.CorDeFondo = System.Drawing.Color.White
        Me.Control_advertencia_P50_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P50_01.Location = New System.Drawing.Point(764, 88)
        Me.Control_advertencia_P50_01.mensaxe = "ADVERTENCIA: ""Deben seguirse las indicaciones del apartado 5.1.1.1.1 HS4""."
        Me.Control_advertencia_P50_01.Name = "Control_advertencia_P50_01"
        Me.Control_advertencia_P50_01.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P50_01.TabIndex = 74
        Me.Control_advertencia_P50_01.Visible = False
        '
        'Radio_P50_01_Si
        '
        Me.Radio_P50_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Radio_P50_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P50_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P50_01_Si.Checked = True
        Me.Radio_P50_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P50_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P50_01_Si.Location = New System.Drawing.Point(16, 76)
        Me.Radio_P50_01_Si.Name = "Radio_P50_01_Si"
        Me.Radio_P50_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P50_01_Si.TabIndex = 0
        Me.Radio_P50_01_Si.TabStop = True
        Me.Radio_P50_01_Si.Tag = "1"
        Me.Radio_P50_01_Si.Text = "Si"
        '
        'Radio_P50_01_No
        '
        Me.Radio_P50_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Radio_P50_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P50_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P50_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P50_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P50_01_No.Location = New System.Drawing.Point(16, 92)
        Me.Radio_P50_01_No.Name = "Radio_P50_01_No"
        Me.Radio_P50_01_No.sAdvertencia = "Control_advertencia_P50_01"
        Me.Radio_P50_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P50_01_No.TabIndex = 1
        Me.Radio_P50_01_No.Tag = "2"
        Me.Radio_P50_01_No.Text = "No"
        '
        'Label150
        '
        Me.Label150.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label150.Location = New System.Drawing.Point(8, 12)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(750, 60)
        Me.Label150.TabIndex = 73
        Me.Label150.Text = "¿La ejecución de las redes de tuberías se realizará de manera que se consigan los" &
    " objetivos previstos en el proyecto sin dañar o deteriorar al resto del edificio," &
    " conservando las características del agua de suministro respecto de su potabilid" &
    "ad, evitando ruidos molestos, procurando las condiciones necesarias para la mayo" &
    "r duración posible de la instalación así como las mejores condiciones para su ma" &
    "ntenimiento y conservación?  (apartado 5.1.1.1.1 HS4) "
        '
        'Groupb233
        '
        Me.Groupb233.BackColor = System.Drawing.Color.White
        Me.Groupb233.BorderColor = System.Drawing.Color.Black
        Me.Groupb233.Controls.Add(Me.Radio_P50_02_Si)
        Me.Groupb233.Controls.Add(Me.Radio_P50_02_No)
        Me.Groupb233.Controls.Add(Me.Label152)
        Me.Groupb233.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb233.Location = New System.Drawing.Point(4, 132)
        Me.Groupb233.Name = "Groupb233"
        Me.Groupb233.Size = New System.Drawing.Size(380, 188)
        Me.Groupb233.TabIndex = 169
        Me.Groupb233.TabStop = False
        Me.Groupb233.Text = Nothing
        '
        'Radio_P50_02_Si
        '
        Me.Radio_P50_02_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P50_02_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P50_02_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P50_02_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P50_02_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P50_02_Si.Location = New System.Drawing.Point(16, 148)
        Me.Radio_P50_02_Si.Name = "Radio_P50_02_Si"
        Me.Radio_P50_02_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P50_02_Si.sPanel = "TPanel_P50_01"
        Me.Radio_P50_02_Si.TabIndex = 0
        Me.Radio_P50_02_Si.Tag = "1"
        Me.Radio_P50_02_Si.Text = "Si"
        '
        'Radio_P50_02_No
        '
        Me.Radio_P50_02_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P50_02_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P50_02_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P50_02_No.Checked = True
        Me.Radio_P50_02_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P50_02_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P50_02_No.Location = New System.Drawing.Point(16, 164)
        Me.Radio_P50_02_No.Name = "Radio_P50_02_No"
        Me.Radio_P50_02_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P50_02_No.TabIndex = 1
        Me.Radio_P50_02_No.TabStop = True
        Me.Radio_P50_02_No.Tag = "2"
        Me.Radio_P50_02_No.Text = "No"
        '
        'Label152
        '
        Me.Label152.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label152.Location = New System.Drawing.Point(8, 12)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(342, 132)
        Me.Label152.TabIndex = 73
        Me.Label152.Text = "¿Existen tuberías ocultas o empotradas?  (apartado 5.1..1.2 HS4)"
        '
        'TPanel_P50_01
        '
        Me.TPanel_P50_01.Alto_fijo = 179
        Me.TPanel_P50_01.Ancho_fijo = 378
        Me.TPanel_P50_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TPanel_P50_01.Controls.Add(Me.Groupb234)
        Me.TPanel_P50_01.DATO10 = Nothing
        Me.TPanel_P50_01.DATO11 = Nothing
        Me.TPanel_P50_01.DATO11a = Nothing
        Me.TPanel_P50_01.DATO12 = Nothing
        Me.TPanel_P50_01.DATO3 = Nothing
        Me.TPanel_P50_01.DATO8 = Nothing
        Me.TPanel_P50_01.DATO9 = Nothing
        Me.TPanel_P50_01.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TPanel_P50_01.Location = New System.Drawing.Point(418, 140)
        Me.TPanel_P50_01.Name = "TPanel_P50_01"
        Me.TPanel_P50_01.Size = New System.Drawing.Size(378, 179)
        Me.TPanel_P50_01.TabIndex = 180
        Me.TPanel_P50_01.Visible = False
        '
        'Groupb234
        '
        Me.Groupb234.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Groupb234.BorderColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Groupb234.Controls.Add(Me.Label153)
        Me.Groupb234.Controls.Add(Me.Radio_P50_02_Si_01_Si)
        Me.Groupb234.Controls.Add(Me.Radio_P50_02_Si_01_No)
        Me.Groupb234.Controls.Add(Me.Control_advertencia_P50_02)
        Me.Groupb234.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groupb234.Location = New System.Drawing.Point(-1, -8)
        Me.Groupb234.Name = "Groupb234"
        Me.Groupb234.Size = New System.Drawing.Size(380, 188)
        Me.Groupb234.TabIndex = 166
        Me.Groupb234.TabStop = False
        Me.Groupb234.Text = Nothing
        '
        'Label153
        '
        Me.Label153.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label153.Location = New System.Drawing.Point(8, 12)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(342, 132)
        Me.Label153.TabIndex = 73
        Me.Label153.Text = "¿Las tuberías ocultas o empotradas discurrirán preferentemente por patinillos o cá" &
    "maras de fábrica realizados al efecto o prefabricados, techos o suelos técnicos," &
    " muros cortina o tabiques técnicos. Si esto no fuera posible, por rozas realizada" &
    "s en paramentos de espesor adecuado, no estando permitido su empotramiento en ta" &
    "biques de ladrillo hueco sencillo. Cuando discurran por conductos, éstos estarán" &
    " debidamente ventilados y contarán con un adecuado sistema de vaciado?  (apartad" &
    "o 5.1.1.1.2 HS4) "
        '
        'Radio_P50_02_Si_01_Si
        '
        Me.Radio_P50_02_Si_01_Si.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P50_02_Si_01_Si.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P50_02_Si_01_Si.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P50_02_Si_01_Si.Checked = True
        Me.Radio_P50_02_Si_01_Si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P50_02_Si_01_Si.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P50_02_Si_01_Si.Location = New System.Drawing.Point(16, 148)
        Me.Radio_P50_02_Si_01_Si.Name = "Radio_P50_02_Si_01_Si"
        Me.Radio_P50_02_Si_01_Si.sAdvertencia = Nothing
        Me.Radio_P50_02_Si_01_Si.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P50_02_Si_01_Si.TabIndex = 0
        Me.Radio_P50_02_Si_01_Si.TabStop = True
        Me.Radio_P50_02_Si_01_Si.Tag = "1"
        Me.Radio_P50_02_Si_01_Si.Text = "Si"
        '
        'Radio_P50_02_Si_01_No
        '
        Me.Radio_P50_02_Si_01_No.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Radio_P50_02_Si_01_No.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.Radio_P50_02_Si_01_No.ButtonColor = System.Drawing.SystemColors.Control
        Me.Radio_P50_02_Si_01_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Radio_P50_02_Si_01_No.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_P50_02_Si_01_No.Location = New System.Drawing.Point(16, 164)
        Me.Radio_P50_02_Si_01_No.Name = "Radio_P50_02_Si_01_No"
        Me.Radio_P50_02_Si_01_No.sAdvertencia = "Control_advertencia_P50_02"
        Me.Radio_P50_02_Si_01_No.Size = New System.Drawing.Size(305, 19)
        Me.Radio_P50_02_Si_01_No.TabIndex = 1
        Me.Radio_P50_02_Si_01_No.Tag = "2"
        Me.Radio_P50_02_Si_01_No.Text = "No"
        '
        'Control_advertencia_P50_02
        '
        Me.Control_advertencia_P50_02.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Control_advertencia_P50_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P50_02.CorDeFondo = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Control_advertencia_P50_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Control_advertencia_P50_02.Location = New System.Drawing.Point(351, 160)
        Me.Control_advertencia_P50_02.mensaxe = "ADVERTENCIA: ""Deben seguirse las indicaciones del apartado 5.1.1.1.2 HS4""."
        Me.Control_advertencia_P50_02.Name = "Control_advertencia_P50_02"
        Me.Control_advertencia_P50_02.Size = New System.Drawing.Size(24, 24)
        Me.Control_advertencia_P50_02.TabIndex = 74
        Me.Control_advertencia_P50_02.Visible = False
        '
        'Label155
        '
        Me.Label155.BackColor = System.Drawing.Color.White
        Me.Label155.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label155.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label155.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label155.ForeColor = System.Drawing.Color.Black
        Me.Label155.Location = New System.Drawing.Point(5, 8)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(807, 40)
        Me.Label155.TabIndex = 128
    End Sub

End Class
